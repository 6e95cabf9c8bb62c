Partial Class frmPeriodensystemKurz
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.bt84.Size = New System.Drawing.Size(55, 40)
        Me.bt84.TabIndex = 83
        Me.bt84.Text = "Po"
        Me.bt84.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt84.UseVisualStyleBackColor = False
        '
        'lbl116b
        '
        Me.lbl116b.AutoSize = True
        Me.lbl116b.BackColor = System.Drawing.Color.Yellow
        Me.lbl116b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl116b.Location = New System.Drawing.Point(620, 493)
        Me.lbl116b.Name = "lbl116b"
        Me.lbl116b.Size = New System.Drawing.Size(40, 14)
        Me.lbl116b.TabIndex = 1203
        Me.lbl116b.Text = "22,989"
        Me.lbl116b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.BackColor = System.Drawing.Color.Yellow
        Me.Label183.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(619, 471)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(24, 14)
        Me.Label183.TabIndex = 1202
        Me.Label183.Text = "116"
        '
        'bt116
        '
        Me.bt116.BackColor = System.Drawing.Color.Yellow
        Me.bt116.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt116.Location = New System.Drawing.Point(615, 467)
        Me.bt116.Name = "bt116"
        Me.bt116.Size = New System.Drawing.Size(55, 45)
        Me.bt116.TabIndex = 115
        Me.bt116.Text = "Lv"
        Me.bt116.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt116.UseVisualStyleBackColor = False
        '
        'lbl83b
        '
        Me.lbl83b.AutoSize = True
        Me.lbl83b.BackColor = System.Drawing.Color.Yellow
        Me.lbl83b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl83b.Location = New System.Drawing.Point(511, 408)
        Me.lbl83b.Name = "lbl83b"
        Me.lbl83b.Size = New System.Drawing.Size(34, 14)
        Me.lbl83b.TabIndex = 1200
        Me.lbl83b.Text = "1,008"
        Me.lbl83b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'bt83
        '
        Me.bt83.BackColor = System.Drawing.Color.Yellow
        Me.bt83.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt83.Location = New System.Drawing.Point(505, 387)
        Me.bt83.Name = "bt83"
        Me.bt83.Size = New System.Drawing.Size(55, 40)
        Me.bt83.TabIndex = 82
        Me.bt83.Text = "Bi"
        Me.bt83.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt83.UseVisualStyleBackColor = False
        '
        'lbl115b
        '
        Me.lbl115b.AutoSize = True
        Me.lbl115b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl115b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl115b.Location = New System.Drawing.Point(509, 493)
        Me.lbl115b.Name = "lbl115b"
        Me.lbl115b.Size = New System.Drawing.Size(40, 14)
        Me.lbl115b.TabIndex = 1198
        Me.lbl115b.Text = "22,989"
        Me.lbl115b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label188.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(509, 471)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(24, 14)
        Me.Label188.TabIndex = 1197
        Me.Label188.Text = "115"
        '
        'bt115
        '
        Me.bt115.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt115.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt115.Location = New System.Drawing.Point(505, 467)
        Me.bt115.Name = "bt115"
        Me.bt115.Size = New System.Drawing.Size(55, 45)
        Me.bt115.TabIndex = 114
        Me.bt115.Text = "Uup"
        Me.bt115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt115.UseVisualStyleBackColor = False
        '
        'lbl82b
        '
        Me.lbl82b.AutoSize = True
        Me.lbl82b.BackColor = System.Drawing.Color.Yellow
        Me.lbl82b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl82b.Location = New System.Drawing.Point(400, 408)
        Me.lbl82b.Name = "lbl82b"
        Me.lbl82b.Size = New System.Drawing.Size(34, 14)
        Me.lbl82b.TabIndex = 1195
        Me.lbl82b.Text = "1,008"
        Me.lbl82b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Yellow
        Me.Label120.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(399, 392)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(19, 14)
        Me.Label120.TabIndex = 1194
        Me.Label120.Text = "82"
        '
        'bt82
        '
        Me.bt82.BackColor = System.Drawing.Color.Yellow
        Me.bt82.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt82.Location = New System.Drawing.Point(395, 387)
        Me.bt82.Name = "bt82"
        Me.bt82.Size = New System.Drawing.Size(55, 40)
        Me.bt82.TabIndex = 81
        Me.bt82.Text = "Pb"
        Me.bt82.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt82.UseVisualStyleBackColor = False
        '
        'lbl114b
        '
        Me.lbl114b.AutoSize = True
        Me.lbl114b.BackColor = System.Drawing.Color.Yellow
        Me.lbl114b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl114b.Location = New System.Drawing.Point(400, 493)
        Me.lbl114b.Name = "lbl114b"
        Me.lbl114b.Size = New System.Drawing.Size(40, 14)
        Me.lbl114b.TabIndex = 1192
        Me.lbl114b.Text = "22,989"
        Me.lbl114b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Yellow
        Me.Label124.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(399, 471)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(24, 14)
        Me.Label124.TabIndex = 1191
        Me.Label124.Text = "114"
        '
        'bt114
        '
        Me.bt114.BackColor = System.Drawing.Color.Yellow
        Me.bt114.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt114.Location = New System.Drawing.Point(395, 467)
        Me.bt114.Name = "bt114"
        Me.bt114.Size = New System.Drawing.Size(55, 45)
        Me.bt114.TabIndex = 113
        Me.bt114.Text = "Fl"
        Me.bt114.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt114.UseVisualStyleBackColor = False
        '
        'lbl81b
        '
        Me.lbl81b.AutoSize = True
        Me.lbl81b.BackColor = System.Drawing.Color.Yellow
        Me.lbl81b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl81b.Location = New System.Drawing.Point(290, 408)
        Me.lbl81b.Name = "lbl81b"
        Me.lbl81b.Size = New System.Drawing.Size(34, 14)
        Me.lbl81b.TabIndex = 1189
        Me.lbl81b.Text = "1,008"
        Me.lbl81b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.Yellow
        Me.Label126.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(289, 392)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(19, 14)
        Me.Label126.TabIndex = 1188
        Me.Label126.Text = "81"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'bt81
        '
        Me.bt81.BackColor = System.Drawing.Color.Yellow
        Me.bt81.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt81.Location = New System.Drawing.Point(285, 387)
        Me.bt81.Name = "bt81"
        Me.bt81.Size = New System.Drawing.Size(55, 40)
        Me.bt81.TabIndex = 80
        Me.bt81.Text = "Tl"
        Me.bt81.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt81.UseVisualStyleBackColor = False
        '
        'lbl113b
        '
        Me.lbl113b.AutoSize = True
        Me.lbl113b.BackColor = System.Drawing.Color.Yellow
        Me.lbl113b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl113b.Location = New System.Drawing.Point(290, 494)
        Me.lbl113b.Name = "lbl113b"
        Me.lbl113b.Size = New System.Drawing.Size(40, 14)
        Me.lbl113b.TabIndex = 1186
        Me.lbl113b.Text = "22,989"
        Me.lbl113b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl113a
        '
        Me.lbl113a.AutoSize = True
        Me.lbl113a.BackColor = System.Drawing.Color.Yellow
        Me.lbl113a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl113a.Location = New System.Drawing.Point(288, 470)
        Me.lbl113a.Name = "lbl113a"
        Me.lbl113a.Size = New System.Drawing.Size(24, 14)
        Me.lbl113a.TabIndex = 1185
        Me.lbl113a.Text = "113"
        '
        'bt113
        '
        Me.bt113.BackColor = System.Drawing.Color.Yellow
        Me.bt113.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt113.Location = New System.Drawing.Point(285, 467)
        Me.bt113.Name = "bt113"
        Me.bt113.Size = New System.Drawing.Size(55, 45)
        Me.bt113.TabIndex = 112
        Me.bt113.Tag = ""
        Me.bt113.Text = "Uut"
        Me.bt113.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt113.UseVisualStyleBackColor = False
        '
        'lbl80b
        '
        Me.lbl80b.AutoSize = True
        Me.lbl80b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl80b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl80b.Location = New System.Drawing.Point(234, 408)
        Me.lbl80b.Name = "lbl80b"
        Me.lbl80b.Size = New System.Drawing.Size(34, 14)
        Me.lbl80b.TabIndex = 1183
        Me.lbl80b.Text = "1,008"
        Me.lbl80b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label132.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(234, 392)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(19, 14)
        Me.Label132.TabIndex = 1182
        Me.Label132.Text = "80"
        '
        'bt80
        '
        Me.bt80.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt80.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt80.Location = New System.Drawing.Point(230, 387)
        Me.bt80.Name = "bt80"
        Me.bt80.Size = New System.Drawing.Size(55, 40)
        Me.bt80.TabIndex = 79
        Me.bt80.Text = "Hg"
        Me.bt80.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt80.UseVisualStyleBackColor = False
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label135.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(236, 507)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(0, 14)
        Me.Label135.TabIndex = 1180
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label136.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(233, 470)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(24, 14)
        Me.Label136.TabIndex = 1179
        Me.Label136.Text = "112"
        '
        'bt112
        '
        Me.bt112.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt112.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt112.Location = New System.Drawing.Point(230, 467)
        Me.bt112.Name = "bt112"
        Me.bt112.Size = New System.Drawing.Size(55, 45)
        Me.bt112.TabIndex = 111
        Me.bt112.Tag = "Cn"
        Me.bt112.Text = "Cn"
        Me.bt112.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt112.UseVisualStyleBackColor = False
        '
        'lbl79b
        '
        Me.lbl79b.AutoSize = True
        Me.lbl79b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl79b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl79b.Location = New System.Drawing.Point(124, 408)
        Me.lbl79b.Name = "lbl79b"
        Me.lbl79b.Size = New System.Drawing.Size(34, 14)
        Me.lbl79b.TabIndex = 1177
        Me.lbl79b.Text = "1,008"
        Me.lbl79b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label138.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(124, 392)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(19, 14)
        Me.Label138.TabIndex = 1176
        Me.Label138.Text = "79"
        '
        'bt79
        '
        Me.bt79.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt79.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt79.Location = New System.Drawing.Point(120, 387)
        Me.bt79.Name = "bt79"
        Me.bt79.Size = New System.Drawing.Size(55, 40)
        Me.bt79.TabIndex = 78
        Me.bt79.Text = "Au"
        Me.bt79.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt79.UseVisualStyleBackColor = False
        '
        'lbl111b
        '
        Me.lbl111b.AutoSize = True
        Me.lbl111b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl111b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl111b.Location = New System.Drawing.Point(124, 493)
        Me.lbl111b.Name = "lbl111b"
        Me.lbl111b.Size = New System.Drawing.Size(40, 14)
        Me.lbl111b.TabIndex = 1174
        Me.lbl111b.Text = "22,989"
        Me.lbl111b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label142.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(124, 470)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(23, 14)
        Me.Label142.TabIndex = 1173
        Me.Label142.Text = "111"
        '
        'bt111
        '
        Me.bt111.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt111.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt111.Location = New System.Drawing.Point(120, 467)
        Me.bt111.Name = "bt111"
        Me.bt111.Size = New System.Drawing.Size(55, 45)
        Me.bt111.TabIndex = 110
        Me.bt111.Text = "Rg"
        Me.bt111.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt111.UseVisualStyleBackColor = False
        '
        'lbl78b
        '
        Me.lbl78b.AutoSize = True
        Me.lbl78b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl78b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl78b.Location = New System.Drawing.Point(1003, 369)
        Me.lbl78b.Name = "lbl78b"
        Me.lbl78b.Size = New System.Drawing.Size(34, 14)
        Me.lbl78b.TabIndex = 1171
        Me.lbl78b.Text = "1,008"
        Me.lbl78b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label144.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(1004, 351)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(19, 14)
        Me.Label144.TabIndex = 1170
        Me.Label144.Text = "78"
        '
        'bt78
        '
        Me.bt78.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt78.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt78.Location = New System.Drawing.Point(1000, 347)
        Me.bt78.Name = "bt78"
        Me.bt78.Size = New System.Drawing.Size(55, 40)
        Me.bt78.TabIndex = 77
        Me.bt78.Text = "Pt"
        Me.bt78.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt78.UseVisualStyleBackColor = False
        '
        'lbl110b
        '
        Me.lbl110b.AutoSize = True
        Me.lbl110b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl110b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl110b.Location = New System.Drawing.Point(1003, 449)
        Me.lbl110b.Name = "lbl110b"
        Me.lbl110b.Size = New System.Drawing.Size(40, 14)
        Me.lbl110b.TabIndex = 1168
        Me.lbl110b.Text = "22,989"
        Me.lbl110b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label148.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(1004, 430)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(24, 14)
        Me.Label148.TabIndex = 1167
        Me.Label148.Text = "110"
        '
        'bt110
        '
        Me.bt110.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt110.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt110.Location = New System.Drawing.Point(1000, 427)
        Me.bt110.Name = "bt110"
        Me.bt110.Size = New System.Drawing.Size(55, 40)
        Me.bt110.TabIndex = 109
        Me.bt110.Text = "Ds"
        Me.bt110.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt110.UseVisualStyleBackColor = False
        '
        'lbl77b
        '
        Me.lbl77b.AutoSize = True
        Me.lbl77b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl77b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl77b.Location = New System.Drawing.Point(948, 369)
        Me.lbl77b.Name = "lbl77b"
        Me.lbl77b.Size = New System.Drawing.Size(34, 14)
        Me.lbl77b.TabIndex = 1165
        Me.lbl77b.Text = "1,008"
        Me.lbl77b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'bt77
        '
        Me.bt77.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt77.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt77.Location = New System.Drawing.Point(945, 347)
        Me.bt77.Name = "bt77"
        Me.bt77.Size = New System.Drawing.Size(55, 40)
        Me.bt77.TabIndex = 76
        Me.bt77.Text = "Ir"
        Me.bt77.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt77.UseVisualStyleBackColor = False
        '
        'lbl109b
        '
        Me.lbl109b.AutoSize = True
        Me.lbl109b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl109b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl109b.Location = New System.Drawing.Point(948, 449)
        Me.lbl109b.Name = "lbl109b"
        Me.lbl109b.Size = New System.Drawing.Size(40, 14)
        Me.lbl109b.TabIndex = 1163
        Me.lbl109b.Text = "22,989"
        Me.lbl109b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label153.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(949, 430)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(25, 14)
        Me.Label153.TabIndex = 1162
        Me.Label153.Text = "109"
        '
        'bt109
        '
        Me.bt109.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt109.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt109.Location = New System.Drawing.Point(945, 427)
        Me.bt109.Name = "bt109"
        Me.bt109.Size = New System.Drawing.Size(55, 40)
        Me.bt109.TabIndex = 108
        Me.bt109.Text = "Mt"
        Me.bt109.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt109.UseVisualStyleBackColor = False
        '
        'lbl50b
        '
        Me.lbl50b.AutoSize = True
        Me.lbl50b.BackColor = System.Drawing.Color.Yellow
        Me.lbl50b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl50b.Location = New System.Drawing.Point(400, 329)
        Me.lbl50b.Name = "lbl50b"
        Me.lbl50b.Size = New System.Drawing.Size(40, 14)
        Me.lbl50b.TabIndex = 1160
        Me.lbl50b.Text = "22,989"
        Me.lbl50b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Yellow
        Me.Label82.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(399, 312)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(19, 14)
        Me.Label82.TabIndex = 1159
        Me.Label82.Text = "50"
        '
        'bt50
        '
        Me.bt50.BackColor = System.Drawing.Color.Yellow
        Me.bt50.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt50.Location = New System.Drawing.Point(395, 307)
        Me.bt50.Name = "bt50"
        Me.bt50.Size = New System.Drawing.Size(55, 40)
        Me.bt50.TabIndex = 49
        Me.bt50.Text = "Sn"
        Me.bt50.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt50.UseVisualStyleBackColor = False
        '
        'lbl49b
        '
        Me.lbl49b.AutoSize = True
        Me.lbl49b.BackColor = System.Drawing.Color.Yellow
        Me.lbl49b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl49b.Location = New System.Drawing.Point(289, 329)
        Me.lbl49b.Name = "lbl49b"
        Me.lbl49b.Size = New System.Drawing.Size(40, 14)
        Me.lbl49b.TabIndex = 1157
        Me.lbl49b.Text = "22,989"
        Me.lbl49b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Yellow
        Me.Label86.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(292, 312)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(19, 14)
        Me.Label86.TabIndex = 1156
        Me.Label86.Text = "49"
        '
        'bt49
        '
        Me.bt49.BackColor = System.Drawing.Color.Yellow
        Me.bt49.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt49.Location = New System.Drawing.Point(285, 307)
        Me.bt49.Name = "bt49"
        Me.bt49.Size = New System.Drawing.Size(55, 40)
        Me.bt49.TabIndex = 48
        Me.bt49.Text = "In"
        Me.bt49.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt49.UseVisualStyleBackColor = False
        '
        'lbl32b
        '
        Me.lbl32b.AutoSize = True
        Me.lbl32b.BackColor = System.Drawing.Color.Yellow
        Me.lbl32b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl32b.Location = New System.Drawing.Point(399, 249)
        Me.lbl32b.Name = "lbl32b"
        Me.lbl32b.Size = New System.Drawing.Size(34, 14)
        Me.lbl32b.TabIndex = 1154
        Me.lbl32b.Text = "72,59"
        Me.lbl32b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Yellow
        Me.Label88.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(399, 231)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(19, 14)
        Me.Label88.TabIndex = 1153
        Me.Label88.Text = "32"
        '
        'bt32
        '
        Me.bt32.BackColor = System.Drawing.Color.Yellow
        Me.bt32.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt32.Location = New System.Drawing.Point(395, 227)
        Me.bt32.Name = "bt32"
        Me.bt32.Size = New System.Drawing.Size(55, 40)
        Me.bt32.TabIndex = 31
        Me.bt32.Text = "Ge"
        Me.bt32.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt32.UseVisualStyleBackColor = False
        '
        'lbl31b
        '
        Me.lbl31b.AutoSize = True
        Me.lbl31b.BackColor = System.Drawing.Color.Yellow
        Me.lbl31b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl31b.Location = New System.Drawing.Point(289, 249)
        Me.lbl31b.Name = "lbl31b"
        Me.lbl31b.Size = New System.Drawing.Size(34, 14)
        Me.lbl31b.TabIndex = 1151
        Me.lbl31b.Text = "69,72"
        Me.lbl31b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Yellow
        Me.Label90.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(291, 231)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(19, 14)
        Me.Label90.TabIndex = 1150
        Me.Label90.Text = "31"
        '
        'bt31
        '
        Me.bt31.BackColor = System.Drawing.Color.Yellow
        Me.bt31.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt31.Location = New System.Drawing.Point(286, 227)
        Me.bt31.Name = "bt31"
        Me.bt31.Size = New System.Drawing.Size(55, 40)
        Me.bt31.TabIndex = 30
        Me.bt31.Text = "Ga"
        Me.bt31.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt31.UseVisualStyleBackColor = False
        '
        'lbl48b
        '
        Me.lbl48b.AutoSize = True
        Me.lbl48b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl48b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl48b.Location = New System.Drawing.Point(233, 329)
        Me.lbl48b.Name = "lbl48b"
        Me.lbl48b.Size = New System.Drawing.Size(40, 14)
        Me.lbl48b.TabIndex = 1148
        Me.lbl48b.Text = "22,989"
        Me.lbl48b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label110.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(234, 312)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(19, 14)
        Me.Label110.TabIndex = 1147
        Me.Label110.Text = "48"
        '
        'bt48
        '
        Me.bt48.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt48.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt48.Location = New System.Drawing.Point(230, 307)
        Me.bt48.Name = "bt48"
        Me.bt48.Size = New System.Drawing.Size(55, 40)
        Me.bt48.TabIndex = 47
        Me.bt48.Text = "Cd"
        Me.bt48.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt48.UseVisualStyleBackColor = False
        '
        'lbl47b
        '
        Me.lbl47b.AutoSize = True
        Me.lbl47b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl47b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl47b.Location = New System.Drawing.Point(122, 329)
        Me.lbl47b.Name = "lbl47b"
        Me.lbl47b.Size = New System.Drawing.Size(40, 14)
        Me.lbl47b.TabIndex = 1145
        Me.lbl47b.Text = "22,989"
        Me.lbl47b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label114.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(124, 312)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(19, 14)
        Me.Label114.TabIndex = 1144
        Me.Label114.Text = "47"
        '
        'lbl30b
        '
        Me.lbl30b.AutoSize = True
        Me.lbl30b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl30b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl30b.Location = New System.Drawing.Point(232, 249)
        Me.lbl30b.Name = "lbl30b"
        Me.lbl30b.Size = New System.Drawing.Size(34, 14)
        Me.lbl30b.TabIndex = 1142
        Me.lbl30b.Text = "65,37"
        Me.lbl30b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label116.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(234, 231)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(19, 14)
        Me.Label116.TabIndex = 1141
        Me.Label116.Text = "30"
        '
        'bt30
        '
        Me.bt30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt30.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt30.Location = New System.Drawing.Point(230, 227)
        Me.bt30.Name = "bt30"
        Me.bt30.Size = New System.Drawing.Size(55, 40)
        Me.bt30.TabIndex = 29
        Me.bt30.Text = "Zn"
        Me.bt30.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt30.UseVisualStyleBackColor = False
        '
        'lbl29b
        '
        Me.lbl29b.AutoSize = True
        Me.lbl29b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl29b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl29b.Location = New System.Drawing.Point(123, 249)
        Me.lbl29b.Name = "lbl29b"
        Me.lbl29b.Size = New System.Drawing.Size(34, 14)
        Me.lbl29b.TabIndex = 1139
        Me.lbl29b.Text = "63,54"
        Me.lbl29b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label118.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(123, 231)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(19, 14)
        Me.Label118.TabIndex = 1138
        Me.Label118.Text = "29"
        '
        'bt29
        '
        Me.bt29.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt29.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt29.Location = New System.Drawing.Point(120, 227)
        Me.bt29.Name = "bt29"
        Me.bt29.Size = New System.Drawing.Size(55, 40)
        Me.bt29.TabIndex = 28
        Me.bt29.Text = "Cu"
        Me.bt29.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt29.UseVisualStyleBackColor = False
        '
        'lbl46b
        '
        Me.lbl46b.AutoSize = True
        Me.lbl46b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl46b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl46b.Location = New System.Drawing.Point(1004, 289)
        Me.lbl46b.Name = "lbl46b"
        Me.lbl46b.Size = New System.Drawing.Size(40, 14)
        Me.lbl46b.TabIndex = 1136
        Me.lbl46b.Text = "22,989"
        Me.lbl46b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(1004, 271)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(19, 14)
        Me.Label52.TabIndex = 1135
        Me.Label52.Text = "46"
        '
        'lbl45b
        '
        Me.lbl45b.AutoSize = True
        Me.lbl45b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl45b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl45b.Location = New System.Drawing.Point(949, 289)
        Me.lbl45b.Name = "lbl45b"
        Me.lbl45b.Size = New System.Drawing.Size(40, 14)
        Me.lbl45b.TabIndex = 1133
        Me.lbl45b.Text = "22,989"
        Me.lbl45b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(949, 271)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(19, 14)
        Me.Label56.TabIndex = 1132
        Me.Label56.Text = "45"
        '
        'lbl28b
        '
        Me.lbl28b.AutoSize = True
        Me.lbl28b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl28b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl28b.Location = New System.Drawing.Point(1003, 208)
        Me.lbl28b.Name = "lbl28b"
        Me.lbl28b.Size = New System.Drawing.Size(34, 14)
        Me.lbl28b.TabIndex = 1130
        Me.lbl28b.Text = "58,71"
        Me.lbl28b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(1003, 191)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(19, 14)
        Me.Label58.TabIndex = 1129
        Me.Label58.Text = "28"
        '
        'bt28
        '
        Me.bt28.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt28.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt28.Location = New System.Drawing.Point(1000, 187)
        Me.bt28.Name = "bt28"
        Me.bt28.Size = New System.Drawing.Size(55, 40)
        Me.bt28.TabIndex = 27
        Me.bt28.Text = "Ni"
        Me.bt28.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt28.UseVisualStyleBackColor = False
        '
        'lbl27b
        '
        Me.lbl27b.AutoSize = True
        Me.lbl27b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl27b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl27b.Location = New System.Drawing.Point(948, 208)
        Me.lbl27b.Name = "lbl27b"
        Me.lbl27b.Size = New System.Drawing.Size(34, 14)
        Me.lbl27b.TabIndex = 1127
        Me.lbl27b.Text = "58,93"
        Me.lbl27b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(948, 191)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(19, 14)
        Me.Label60.TabIndex = 1126
        Me.Label60.Text = "27"
        '
        'bt27
        '
        Me.bt27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt27.Location = New System.Drawing.Point(945, 187)
        Me.bt27.Name = "bt27"
        Me.bt27.Size = New System.Drawing.Size(55, 40)
        Me.bt27.TabIndex = 26
        Me.bt27.Text = "Co"
        Me.bt27.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt27.UseVisualStyleBackColor = False
        '
        'lbl107b
        '
        Me.lbl107b.AutoSize = True
        Me.lbl107b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl107b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl107b.Location = New System.Drawing.Point(785, 449)
        Me.lbl107b.Name = "lbl107b"
        Me.lbl107b.Size = New System.Drawing.Size(34, 14)
        Me.lbl107b.TabIndex = 1124
        Me.lbl107b.Text = "1,008"
        Me.lbl107b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(783, 430)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(25, 14)
        Me.Label66.TabIndex = 1123
        Me.Label66.Text = "107"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'bt107
        '
        Me.bt107.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt107.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt107.Location = New System.Drawing.Point(780, 427)
        Me.bt107.Name = "bt107"
        Me.bt107.Size = New System.Drawing.Size(55, 40)
        Me.bt107.TabIndex = 106
        Me.bt107.Text = "Ns"
        Me.bt107.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt107.UseVisualStyleBackColor = False
        '
        'lbl26b
        '
        Me.lbl26b.AutoSize = True
        Me.lbl26b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl26b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl26b.Location = New System.Drawing.Point(895, 208)
        Me.lbl26b.Name = "lbl26b"
        Me.lbl26b.Size = New System.Drawing.Size(34, 14)
        Me.lbl26b.TabIndex = 1121
        Me.lbl26b.Text = "55,85"
        Me.lbl26b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(894, 191)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(19, 14)
        Me.Label70.TabIndex = 1120
        Me.Label70.Text = "26"
        '
        'bt26
        '
        Me.bt26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt26.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt26.Location = New System.Drawing.Point(890, 187)
        Me.bt26.Name = "bt26"
        Me.bt26.Size = New System.Drawing.Size(55, 40)
        Me.bt26.TabIndex = 25
        Me.bt26.Text = "Fe"
        Me.bt26.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt26.UseVisualStyleBackColor = False
        '
        'lbl76b
        '
        Me.lbl76b.AutoSize = True
        Me.lbl76b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl76b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl76b.Location = New System.Drawing.Point(895, 369)
        Me.lbl76b.Name = "lbl76b"
        Me.lbl76b.Size = New System.Drawing.Size(40, 14)
        Me.lbl76b.TabIndex = 1118
        Me.lbl76b.Text = "22,989"
        Me.lbl76b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(894, 351)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(19, 14)
        Me.Label72.TabIndex = 1117
        Me.Label72.Text = "76"
        '
        'bt76
        '
        Me.bt76.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt76.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt76.Location = New System.Drawing.Point(890, 347)
        Me.bt76.Name = "bt76"
        Me.bt76.Size = New System.Drawing.Size(55, 40)
        Me.bt76.TabIndex = 75
        Me.bt76.Text = "Os"
        Me.bt76.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt76.UseVisualStyleBackColor = False
        '
        'lbl108b
        '
        Me.lbl108b.AutoSize = True
        Me.lbl108b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl108b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl108b.Location = New System.Drawing.Point(894, 449)
        Me.lbl108b.Name = "lbl108b"
        Me.lbl108b.Size = New System.Drawing.Size(40, 14)
        Me.lbl108b.TabIndex = 1115
        Me.lbl108b.Text = "22,989"
        Me.lbl108b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(893, 430)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(25, 14)
        Me.Label74.TabIndex = 1114
        Me.Label74.Text = "108"
        '
        'bt108
        '
        Me.bt108.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt108.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt108.Location = New System.Drawing.Point(890, 427)
        Me.bt108.Name = "bt108"
        Me.bt108.Size = New System.Drawing.Size(55, 40)
        Me.bt108.TabIndex = 107
        Me.bt108.Text = "Hs"
        Me.bt108.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt108.UseVisualStyleBackColor = False
        '
        'lbl44b
        '
        Me.lbl44b.AutoSize = True
        Me.lbl44b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl44b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl44b.Location = New System.Drawing.Point(895, 289)
        Me.lbl44b.Name = "lbl44b"
        Me.lbl44b.Size = New System.Drawing.Size(40, 14)
        Me.lbl44b.TabIndex = 1112
        Me.lbl44b.Text = "22,989"
        Me.lbl44b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(894, 271)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(19, 14)
        Me.Label76.TabIndex = 1111
        Me.Label76.Text = "44"
        '
        'lbl25b
        '
        Me.lbl25b.AutoSize = True
        Me.lbl25b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl25b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25b.Location = New System.Drawing.Point(783, 208)
        Me.lbl25b.Name = "lbl25b"
        Me.lbl25b.Size = New System.Drawing.Size(34, 14)
        Me.lbl25b.TabIndex = 1109
        Me.lbl25b.Text = "54,94"
        Me.lbl25b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label78.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(783, 191)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(19, 14)
        Me.Label78.TabIndex = 1108
        Me.Label78.Text = "25"
        '
        'bt25
        '
        Me.bt25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt25.Location = New System.Drawing.Point(780, 187)
        Me.bt25.Name = "bt25"
        Me.bt25.Size = New System.Drawing.Size(55, 40)
        Me.bt25.TabIndex = 24
        Me.bt25.Text = "Mn"
        Me.bt25.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt25.UseVisualStyleBackColor = False
        '
        'lbl75b
        '
        Me.lbl75b.AutoSize = True
        Me.lbl75b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl75b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl75b.Location = New System.Drawing.Point(785, 369)
        Me.lbl75b.Name = "lbl75b"
        Me.lbl75b.Size = New System.Drawing.Size(40, 14)
        Me.lbl75b.TabIndex = 1106
        Me.lbl75b.Text = "22,989"
        Me.lbl75b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(784, 351)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(19, 14)
        Me.Label80.TabIndex = 1105
        Me.Label80.Text = "75"
        '
        'bt75
        '
        Me.bt75.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt75.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt75.Location = New System.Drawing.Point(780, 347)
        Me.bt75.Name = "bt75"
        Me.bt75.Size = New System.Drawing.Size(55, 40)
        Me.bt75.TabIndex = 74
        Me.bt75.Text = "Re"
        Me.bt75.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt75.UseVisualStyleBackColor = False
        '
        'lbl43b
        '
        Me.lbl43b.AutoSize = True
        Me.lbl43b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl43b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl43b.Location = New System.Drawing.Point(785, 289)
        Me.lbl43b.Name = "lbl43b"
        Me.lbl43b.Size = New System.Drawing.Size(40, 14)
        Me.lbl43b.TabIndex = 1103
        Me.lbl43b.Text = "22,989"
        Me.lbl43b.TextAlign = System.Drawing.ContentAlignment.BottomRight
    End Sub

End Class
