Partial Class frmPeriodensystem
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'bt82
        '
        Me.bt82.UseVisualStyleBackColor = False
        '
        'lbl114b
        '
        Me.lbl114b.AutoSize = True
        Me.lbl114b.BackColor = System.Drawing.Color.Yellow
        Me.lbl114b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl114b.Location = New System.Drawing.Point(720, 407)
        Me.lbl114b.Name = "lbl114b"
        Me.lbl114b.Size = New System.Drawing.Size(40, 14)
        Me.lbl114b.TabIndex = 260
        Me.lbl114b.Text = "22,989"
        Me.lbl114b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Yellow
        Me.Label124.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(719, 379)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(24, 14)
        Me.Label124.TabIndex = 259
        Me.Label124.Text = "114"
        '
        'bt114
        '
        Me.bt114.BackColor = System.Drawing.Color.Yellow
        Me.bt114.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt114.Location = New System.Drawing.Point(715, 375)
        Me.bt114.Name = "bt114"
        Me.bt114.Size = New System.Drawing.Size(50, 50)
        Me.bt114.TabIndex = 113
        Me.bt114.Text = "Fl"
        Me.bt114.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt114.UseVisualStyleBackColor = False
        '
        'lbl81b
        '
        Me.lbl81b.AutoSize = True
        Me.lbl81b.BackColor = System.Drawing.Color.Yellow
        Me.lbl81b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl81b.Location = New System.Drawing.Point(670, 357)
        Me.lbl81b.Name = "lbl81b"
        Me.lbl81b.Size = New System.Drawing.Size(34, 14)
        Me.lbl81b.TabIndex = 257
        Me.lbl81b.Text = "1,008"
        Me.lbl81b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.Yellow
        Me.Label126.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(670, 328)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(19, 14)
        Me.Label126.TabIndex = 256
        Me.Label126.Text = "81"
        '
        'bt81
        '
        Me.bt81.BackColor = System.Drawing.Color.Yellow
        Me.bt81.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt81.Location = New System.Drawing.Point(665, 325)
        Me.bt81.Name = "bt81"
        Me.bt81.Size = New System.Drawing.Size(50, 50)
        Me.bt81.TabIndex = 80
        Me.bt81.Text = "Tl"
        Me.bt81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt81.UseVisualStyleBackColor = False
        '
        'lbl113b
        '
        Me.lbl113b.AutoSize = True
        Me.lbl113b.BackColor = System.Drawing.Color.Yellow
        Me.lbl113b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl113b.Location = New System.Drawing.Point(670, 407)
        Me.lbl113b.Name = "lbl113b"
        Me.lbl113b.Size = New System.Drawing.Size(40, 14)
        Me.lbl113b.TabIndex = 251
        Me.lbl113b.Text = "22,989"
        Me.lbl113b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl113a
        '
        Me.lbl113a.AutoSize = True
        Me.lbl113a.BackColor = System.Drawing.Color.Yellow
        Me.lbl113a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl113a.Location = New System.Drawing.Point(669, 378)
        Me.lbl113a.Name = "lbl113a"
        Me.lbl113a.Size = New System.Drawing.Size(24, 14)
        Me.lbl113a.TabIndex = 250
        Me.lbl113a.Text = "113"
        '
        'bt113
        '
        Me.bt113.BackColor = System.Drawing.Color.Yellow
        Me.bt113.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt113.Location = New System.Drawing.Point(665, 375)
        Me.bt113.Name = "bt113"
        Me.bt113.Size = New System.Drawing.Size(50, 50)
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
        Me.lbl80b.Location = New System.Drawing.Point(619, 357)
        Me.lbl80b.Name = "lbl80b"
        Me.lbl80b.Size = New System.Drawing.Size(34, 14)
        Me.lbl80b.TabIndex = 248
        Me.lbl80b.Text = "1,008"
        Me.lbl80b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label132.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(619, 328)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(19, 14)
        Me.Label132.TabIndex = 247
        Me.Label132.Text = "80"
        '
        'bt80
        '
        Me.bt80.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt80.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt80.Location = New System.Drawing.Point(615, 325)
        Me.bt80.Name = "bt80"
        Me.bt80.Size = New System.Drawing.Size(50, 50)
        Me.bt80.TabIndex = 79
        Me.bt80.Text = "Hg"
        Me.bt80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt80.UseVisualStyleBackColor = False
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label135.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(619, 407)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(0, 14)
        Me.Label135.TabIndex = 242
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label136.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(617, 378)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(24, 14)
        Me.Label136.TabIndex = 241
        Me.Label136.Text = "112"
        '
        'bt112
        '
        Me.bt112.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt112.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt112.Location = New System.Drawing.Point(615, 375)
        Me.bt112.Name = "bt112"
        Me.bt112.Size = New System.Drawing.Size(50, 50)
        Me.bt112.TabIndex = 111
        Me.bt112.Tag = "Cn"
        Me.bt112.Text = "Cn"
        Me.bt112.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt112.UseVisualStyleBackColor = False
        '
        'lbl79b
        '
        Me.lbl79b.AutoSize = True
        Me.lbl79b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl79b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl79b.Location = New System.Drawing.Point(569, 357)
        Me.lbl79b.Name = "lbl79b"
        Me.lbl79b.Size = New System.Drawing.Size(34, 14)
        Me.lbl79b.TabIndex = 239
        Me.lbl79b.Text = "1,008"
        Me.lbl79b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label138.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(569, 328)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(19, 14)
        Me.Label138.TabIndex = 238
        Me.Label138.Text = "79"
        '
        'bt79
        '
        Me.bt79.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt79.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt79.Location = New System.Drawing.Point(565, 325)
        Me.bt79.Name = "bt79"
        Me.bt79.Size = New System.Drawing.Size(50, 50)
        Me.bt79.TabIndex = 78
        Me.bt79.Text = "Au"
        Me.bt79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt79.UseVisualStyleBackColor = False
        '
        'lbl111b
        '
        Me.lbl111b.AutoSize = True
        Me.lbl111b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl111b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl111b.Location = New System.Drawing.Point(569, 407)
        Me.lbl111b.Name = "lbl111b"
        Me.lbl111b.Size = New System.Drawing.Size(40, 14)
        Me.lbl111b.TabIndex = 233
        Me.lbl111b.Text = "22,989"
        Me.lbl111b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label142.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(569, 378)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(23, 14)
        Me.Label142.TabIndex = 232
        Me.Label142.Text = "111"
        '
        'bt111
        '
        Me.bt111.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt111.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt111.Location = New System.Drawing.Point(565, 375)
        Me.bt111.Name = "bt111"
        Me.bt111.Size = New System.Drawing.Size(50, 50)
        Me.bt111.TabIndex = 110
        Me.bt111.Text = "Rg"
        Me.bt111.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt111.UseVisualStyleBackColor = False
        '
        'lbl78b
        '
        Me.lbl78b.AutoSize = True
        Me.lbl78b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl78b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl78b.Location = New System.Drawing.Point(518, 357)
        Me.lbl78b.Name = "lbl78b"
        Me.lbl78b.Size = New System.Drawing.Size(34, 14)
        Me.lbl78b.TabIndex = 230
        Me.lbl78b.Text = "1,008"
        Me.lbl78b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label144.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(518, 328)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(19, 14)
        Me.Label144.TabIndex = 229
        Me.Label144.Text = "78"
        '
        'bt78
        '
        Me.bt78.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt78.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt78.Location = New System.Drawing.Point(515, 325)
        Me.bt78.Name = "bt78"
        Me.bt78.Size = New System.Drawing.Size(50, 50)
        Me.bt78.TabIndex = 77
        Me.bt78.Text = "Pt"
        Me.bt78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt78.UseVisualStyleBackColor = False
        '
        'lbl110b
        '
        Me.lbl110b.AutoSize = True
        Me.lbl110b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl110b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl110b.Location = New System.Drawing.Point(518, 407)
        Me.lbl110b.Name = "lbl110b"
        Me.lbl110b.Size = New System.Drawing.Size(40, 14)
        Me.lbl110b.TabIndex = 224
        Me.lbl110b.Text = "22,989"
        Me.lbl110b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label148.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(519, 378)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(24, 14)
        Me.Label148.TabIndex = 223
        Me.Label148.Text = "110"
        '
        'bt110
        '
        Me.bt110.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt110.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt110.Location = New System.Drawing.Point(515, 375)
        Me.bt110.Name = "bt110"
        Me.bt110.Size = New System.Drawing.Size(50, 50)
        Me.bt110.TabIndex = 109
        Me.bt110.Text = "Ds"
        Me.bt110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt110.UseVisualStyleBackColor = False
        '
        'lbl77b
        '
        Me.lbl77b.AutoSize = True
        Me.lbl77b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl77b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl77b.Location = New System.Drawing.Point(468, 357)
        Me.lbl77b.Name = "lbl77b"
        Me.lbl77b.Size = New System.Drawing.Size(34, 14)
        Me.lbl77b.TabIndex = 221
        Me.lbl77b.Text = "1,008"
        Me.lbl77b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'bt77
        '
        Me.bt77.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt77.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt77.Location = New System.Drawing.Point(465, 325)
        Me.bt77.Name = "bt77"
        Me.bt77.Size = New System.Drawing.Size(50, 50)
        Me.bt77.TabIndex = 76
        Me.bt77.Text = "Ir"
        Me.bt77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt77.UseVisualStyleBackColor = False
        '
        'lbl109b
        '
        Me.lbl109b.AutoSize = True
        Me.lbl109b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl109b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl109b.Location = New System.Drawing.Point(468, 407)
        Me.lbl109b.Name = "lbl109b"
        Me.lbl109b.Size = New System.Drawing.Size(40, 14)
        Me.lbl109b.TabIndex = 216
        Me.lbl109b.Text = "22,989"
        Me.lbl109b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label153.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(469, 378)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(25, 14)
        Me.Label153.TabIndex = 215
        Me.Label153.Text = "109"
        '
        'bt109
        '
        Me.bt109.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt109.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt109.Location = New System.Drawing.Point(465, 375)
        Me.bt109.Name = "bt109"
        Me.bt109.Size = New System.Drawing.Size(50, 50)
        Me.bt109.TabIndex = 108
        Me.bt109.Text = "Mt"
        Me.bt109.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt109.UseVisualStyleBackColor = False
        '
        'lbl64b
        '
        Me.lbl64b.AutoSize = True
        Me.lbl64b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl64b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl64b.Location = New System.Drawing.Point(569, 481)
        Me.lbl64b.Name = "lbl64b"
        Me.lbl64b.Size = New System.Drawing.Size(34, 14)
        Me.lbl64b.TabIndex = 319
        Me.lbl64b.Text = "1,008"
        Me.lbl64b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label155.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(569, 451)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(19, 14)
        Me.Label155.TabIndex = 318
        Me.Label155.Text = "64"
        '
        'bt64
        '
        Me.bt64.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt64.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt64.Location = New System.Drawing.Point(565, 447)
        Me.bt64.Name = "bt64"
        Me.bt64.Size = New System.Drawing.Size(50, 50)
        Me.bt64.TabIndex = 63
        Me.bt64.Text = "Gd"
        Me.bt64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt64.UseVisualStyleBackColor = False
        '
        'lbl60b
        '
        Me.lbl60b.AutoSize = True
        Me.lbl60b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl60b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl60b.Location = New System.Drawing.Point(367, 481)
        Me.lbl60b.Name = "lbl60b"
        Me.lbl60b.Size = New System.Drawing.Size(40, 14)
        Me.lbl60b.TabIndex = 316
        Me.lbl60b.Text = "22,989"
        Me.lbl60b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label157.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(367, 451)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(19, 14)
        Me.Label157.TabIndex = 315
        Me.Label157.Text = "60"
        '
        'bt60
        '
        Me.bt60.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt60.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt60.Location = New System.Drawing.Point(365, 447)
        Me.bt60.Name = "bt60"
        Me.bt60.Size = New System.Drawing.Size(50, 50)
        Me.bt60.TabIndex = 59
        Me.bt60.Text = "Nd"
        Me.bt60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt60.UseVisualStyleBackColor = False
        '
        'lbl62b
        '
        Me.lbl62b.AutoSize = True
        Me.lbl62b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl62b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl62b.Location = New System.Drawing.Point(468, 481)
        Me.lbl62b.Name = "lbl62b"
        Me.lbl62b.Size = New System.Drawing.Size(40, 14)
        Me.lbl62b.TabIndex = 313
        Me.lbl62b.Text = "22,989"
        Me.lbl62b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label159.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(468, 451)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(19, 14)
        Me.Label159.TabIndex = 312
        Me.Label159.Text = "62"
        '
        'bt62
        '
        Me.bt62.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt62.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt62.Location = New System.Drawing.Point(465, 447)
        Me.bt62.Name = "bt62"
        Me.bt62.Size = New System.Drawing.Size(50, 50)
        Me.bt62.TabIndex = 61
        Me.bt62.Text = "Sm"
        Me.bt62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt62.UseVisualStyleBackColor = False
        '
        'lbl63b
        '
        Me.lbl63b.AutoSize = True
        Me.lbl63b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl63b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl63b.Location = New System.Drawing.Point(518, 481)
        Me.lbl63b.Name = "lbl63b"
        Me.lbl63b.Size = New System.Drawing.Size(34, 14)
        Me.lbl63b.TabIndex = 310
        Me.lbl63b.Text = "1,008"
        Me.lbl63b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label161.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(518, 451)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(19, 14)
        Me.Label161.TabIndex = 309
        Me.Label161.Text = "63"
        '
        'bt63
        '
        Me.bt63.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt63.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt63.Location = New System.Drawing.Point(515, 447)
        Me.bt63.Name = "bt63"
        Me.bt63.Size = New System.Drawing.Size(50, 50)
        Me.bt63.TabIndex = 62
        Me.bt63.Text = "Eu"
        Me.bt63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt63.UseVisualStyleBackColor = False
        '
        'lbl59b
        '
        Me.lbl59b.AutoSize = True
        Me.lbl59b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl59b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl59b.Location = New System.Drawing.Point(317, 481)
        Me.lbl59b.Name = "lbl59b"
        Me.lbl59b.Size = New System.Drawing.Size(40, 14)
        Me.lbl59b.TabIndex = 307
        Me.lbl59b.Text = "22,989"
        Me.lbl59b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label163.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(317, 451)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(19, 14)
        Me.Label163.TabIndex = 306
        Me.Label163.Text = "59"
        '
        'bt59
        '
        Me.bt59.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt59.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt59.Location = New System.Drawing.Point(315, 447)
        Me.bt59.Name = "bt59"
        Me.bt59.Size = New System.Drawing.Size(50, 50)
        Me.bt59.TabIndex = 58
        Me.bt59.Text = "Pr"
        Me.bt59.UseVisualStyleBackColor = False
        '
        'lbl61b
        '
        Me.lbl61b.AutoSize = True
        Me.lbl61b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl61b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl61b.Location = New System.Drawing.Point(419, 481)
        Me.lbl61b.Name = "lbl61b"
        Me.lbl61b.Size = New System.Drawing.Size(40, 14)
        Me.lbl61b.TabIndex = 304
        Me.lbl61b.Text = "22,989"
        Me.lbl61b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label165.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(419, 451)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(19, 14)
        Me.Label165.TabIndex = 303
        Me.Label165.Text = "61"
        '
        'bt61
        '
        Me.bt61.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt61.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt61.Location = New System.Drawing.Point(415, 447)
        Me.bt61.Name = "bt61"
        Me.bt61.Size = New System.Drawing.Size(50, 50)
        Me.bt61.TabIndex = 60
        Me.bt61.Text = "Pm"
        Me.bt61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt61.UseVisualStyleBackColor = False
        '
        'lbl86b
        '
        Me.lbl86b.AutoSize = True
        Me.lbl86b.BackColor = System.Drawing.Color.Silver
        Me.lbl86b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl86b.Location = New System.Drawing.Point(920, 357)
        Me.lbl86b.Name = "lbl86b"
        Me.lbl86b.Size = New System.Drawing.Size(34, 14)
        Me.lbl86b.TabIndex = 301
        Me.lbl86b.Text = "1,008"
        Me.lbl86b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.Silver
        Me.Label167.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(920, 329)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(19, 14)
        Me.Label167.TabIndex = 300
        Me.Label167.Text = "86"
        '
        'bt86
        '
        Me.bt86.BackColor = System.Drawing.Color.Silver
        Me.bt86.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt86.Location = New System.Drawing.Point(915, 325)
        Me.bt86.Name = "bt86"
        Me.bt86.Size = New System.Drawing.Size(50, 50)
        Me.bt86.TabIndex = 85
        Me.bt86.Text = "Rn"
        Me.bt86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt86.UseVisualStyleBackColor = False
        '
        'lbl118b
        '
        Me.lbl118b.AutoSize = True
        Me.lbl118b.BackColor = System.Drawing.Color.Silver
        Me.lbl118b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl118b.Location = New System.Drawing.Point(920, 407)
        Me.lbl118b.Name = "lbl118b"
        Me.lbl118b.Size = New System.Drawing.Size(40, 14)
        Me.lbl118b.TabIndex = 295
        Me.lbl118b.Text = "22,989"
        Me.lbl118b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.BackColor = System.Drawing.Color.Silver
        Me.Label171.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(919, 379)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(24, 14)
        Me.Label171.TabIndex = 294
        Me.Label171.Text = "118"
        '
        'bt118
        '
        Me.bt118.BackColor = System.Drawing.Color.Silver
        Me.bt118.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt118.Location = New System.Drawing.Point(915, 375)
        Me.bt118.Name = "bt118"
        Me.bt118.Size = New System.Drawing.Size(50, 50)
        Me.bt118.TabIndex = 117
        Me.bt118.Text = "Uuo"
        Me.bt118.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt118.UseVisualStyleBackColor = False
        '
        'lbl85b
        '
        Me.lbl85b.AutoSize = True
        Me.lbl85b.BackColor = System.Drawing.Color.Red
        Me.lbl85b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl85b.Location = New System.Drawing.Point(870, 357)
        Me.lbl85b.Name = "lbl85b"
        Me.lbl85b.Size = New System.Drawing.Size(34, 14)
        Me.lbl85b.TabIndex = 292
        Me.lbl85b.Text = "1,008"
        Me.lbl85b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.Red
        Me.Label173.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(870, 329)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(19, 14)
        Me.Label173.TabIndex = 291
        Me.Label173.Text = "85"
        '
        'bt85
        '
        Me.bt85.BackColor = System.Drawing.Color.Red
        Me.bt85.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt85.Location = New System.Drawing.Point(865, 325)
        Me.bt85.Name = "bt85"
        Me.bt85.Size = New System.Drawing.Size(50, 50)
        Me.bt85.TabIndex = 84
        Me.bt85.Text = "At"
        Me.bt85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt85.UseVisualStyleBackColor = False
        '
        'lbl117b
        '
        Me.lbl117b.AutoSize = True
        Me.lbl117b.BackColor = System.Drawing.Color.Red
        Me.lbl117b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl117b.Location = New System.Drawing.Point(870, 407)
        Me.lbl117b.Name = "lbl117b"
        Me.lbl117b.Size = New System.Drawing.Size(40, 14)
        Me.lbl117b.TabIndex = 286
        Me.lbl117b.Text = "22,989"
        Me.lbl117b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.Color.Red
        Me.Label177.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(869, 379)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(24, 14)
        Me.Label177.TabIndex = 285
        Me.Label177.Text = "117"
        '
        'bt117
        '
        Me.bt117.BackColor = System.Drawing.Color.Red
        Me.bt117.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt117.Location = New System.Drawing.Point(865, 375)
        Me.bt117.Name = "bt117"
        Me.bt117.Size = New System.Drawing.Size(50, 50)
        Me.bt117.TabIndex = 116
        Me.bt117.Text = "Uus"
        Me.bt117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt117.UseVisualStyleBackColor = False
        '
        'lbl84b
        '
        Me.lbl84b.AutoSize = True
        Me.lbl84b.BackColor = System.Drawing.Color.Yellow
        Me.lbl84b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl84b.Location = New System.Drawing.Point(820, 357)
        Me.lbl84b.Name = "lbl84b"
        Me.lbl84b.Size = New System.Drawing.Size(34, 14)
        Me.lbl84b.TabIndex = 283
        Me.lbl84b.Text = "1,008"
        Me.lbl84b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.BackColor = System.Drawing.Color.Yellow
        Me.Label179.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(820, 328)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(19, 14)
        Me.Label179.TabIndex = 282
        Me.Label179.Text = "84"
        '
        'bt84
        '
        Me.bt84.BackColor = System.Drawing.Color.Yellow
        Me.bt84.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt84.Location = New System.Drawing.Point(815, 325)
        Me.bt84.Name = "bt84"
        Me.bt84.Size = New System.Drawing.Size(50, 50)
        Me.bt84.TabIndex = 83
        Me.bt84.Text = "Po"
        Me.bt84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt84.UseVisualStyleBackColor = False
        '
        'lbl116b
        '
        Me.lbl116b.AutoSize = True
        Me.lbl116b.BackColor = System.Drawing.Color.Yellow
        Me.lbl116b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl116b.Location = New System.Drawing.Point(820, 407)
        Me.lbl116b.Name = "lbl116b"
        Me.lbl116b.Size = New System.Drawing.Size(40, 14)
        Me.lbl116b.TabIndex = 277
        Me.lbl116b.Text = "22,989"
        Me.lbl116b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.BackColor = System.Drawing.Color.Yellow
        Me.Label183.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(819, 379)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(24, 14)
        Me.Label183.TabIndex = 276
        Me.Label183.Text = "116"
        '
        'bt116
        '
        Me.bt116.BackColor = System.Drawing.Color.Yellow
        Me.bt116.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt116.Location = New System.Drawing.Point(815, 375)
        Me.bt116.Name = "bt116"
        Me.bt116.Size = New System.Drawing.Size(50, 50)
        Me.bt116.TabIndex = 115
        Me.bt116.Text = "Lv"
        Me.bt116.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt116.UseVisualStyleBackColor = False
        '
        'lbl83b
        '
        Me.lbl83b.AutoSize = True
        Me.lbl83b.BackColor = System.Drawing.Color.Yellow
        Me.lbl83b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl83b.Location = New System.Drawing.Point(770, 357)
        Me.lbl83b.Name = "lbl83b"
        Me.lbl83b.Size = New System.Drawing.Size(34, 14)
        Me.lbl83b.TabIndex = 274
        Me.lbl83b.Text = "1,008"
        Me.lbl83b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'bt83
        '
        Me.bt83.BackColor = System.Drawing.Color.Yellow
        Me.bt83.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt83.Location = New System.Drawing.Point(765, 325)
        Me.bt83.Name = "bt83"
        Me.bt83.Size = New System.Drawing.Size(50, 50)
        Me.bt83.TabIndex = 82
        Me.bt83.Text = "Bi"
        Me.bt83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt83.UseVisualStyleBackColor = False
        '
        'lbl115b
        '
        Me.lbl115b.AutoSize = True
        Me.lbl115b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl115b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl115b.Location = New System.Drawing.Point(770, 407)
        Me.lbl115b.Name = "lbl115b"
        Me.lbl115b.Size = New System.Drawing.Size(40, 14)
        Me.lbl115b.TabIndex = 269
        Me.lbl115b.Text = "22,989"
        Me.lbl115b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label188.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(769, 379)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(24, 14)
        Me.Label188.TabIndex = 268
        Me.Label188.Text = "115"
        '
        'bt115
        '
        Me.bt115.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt115.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt115.Location = New System.Drawing.Point(765, 375)
        Me.bt115.Name = "bt115"
        Me.bt115.Size = New System.Drawing.Size(50, 50)
        Me.bt115.TabIndex = 114
        Me.bt115.Text = "Uup"
        Me.bt115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt115.UseVisualStyleBackColor = False
        '
        'lbl8b
        '
        Me.lbl8b.AutoSize = True
        Me.lbl8b.BackColor = System.Drawing.Color.Red
        Me.lbl8b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8b.Location = New System.Drawing.Point(820, 157)
        Me.lbl8b.Name = "lbl8b"
        Me.lbl8b.Size = New System.Drawing.Size(40, 14)
        Me.lbl8b.TabIndex = 372
        Me.lbl8b.Text = "15,999"
        Me.lbl8b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl8a
        '
        Me.lbl8a.AutoSize = True
        Me.lbl8a.BackColor = System.Drawing.Color.Red
        Me.lbl8a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8a.Location = New System.Drawing.Point(820, 129)
        Me.lbl8a.Name = "lbl8a"
        Me.lbl8a.Size = New System.Drawing.Size(13, 14)
        Me.lbl8a.TabIndex = 371
        Me.lbl8a.Text = "8"
        '
        'bt8
        '
        Me.bt8.BackColor = System.Drawing.Color.Red
        Me.bt8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt8.Location = New System.Drawing.Point(815, 125)
        Me.bt8.Name = "bt8"
        Me.bt8.Size = New System.Drawing.Size(50, 50)
        Me.bt8.TabIndex = 7
        Me.bt8.Text = "O"
        Me.bt8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt8, "Sauerstoff")
        Me.bt8.UseVisualStyleBackColor = False
        '
        'lbl2b
        '
        Me.lbl2b.AutoSize = True
        Me.lbl2b.BackColor = System.Drawing.Color.Silver
        Me.lbl2b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2b.Location = New System.Drawing.Point(920, 108)
        Me.lbl2b.Name = "lbl2b"
        Me.lbl2b.Size = New System.Drawing.Size(34, 14)
        Me.lbl2b.TabIndex = 369
        Me.lbl2b.Text = "4,003"
        Me.lbl2b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl2b, "Helium")
        '
        'lbl2a
        '
        Me.lbl2a.AutoSize = True
        Me.lbl2a.BackColor = System.Drawing.Color.Silver
        Me.lbl2a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2a.Location = New System.Drawing.Point(920, 80)
        Me.lbl2a.Name = "lbl2a"
        Me.lbl2a.Size = New System.Drawing.Size(13, 14)
        Me.lbl2a.TabIndex = 368
        Me.lbl2a.Text = "2"
        Me.ToolTip.SetToolTip(Me.lbl2a, "Helium")
        '
        'bt2
        '
        Me.bt2.BackColor = System.Drawing.Color.Silver
        Me.bt2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2.Location = New System.Drawing.Point(915, 75)
        Me.bt2.Name = "bt2"
        Me.bt2.Size = New System.Drawing.Size(50, 50)
        Me.bt2.TabIndex = 1
        Me.bt2.Text = "He"
        Me.bt2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt2, "Helium")
        Me.bt2.UseVisualStyleBackColor = False
        '
        'lbl10b
        '
        Me.lbl10b.AutoSize = True
        Me.lbl10b.BackColor = System.Drawing.Color.Silver
        Me.lbl10b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10b.Location = New System.Drawing.Point(920, 157)
        Me.lbl10b.Name = "lbl10b"
        Me.lbl10b.Size = New System.Drawing.Size(34, 14)
        Me.lbl10b.TabIndex = 366
        Me.lbl10b.Text = "20,18"
        Me.lbl10b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl10a
        '
        Me.lbl10a.AutoSize = True
        Me.lbl10a.BackColor = System.Drawing.Color.Silver
        Me.lbl10a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10a.Location = New System.Drawing.Point(920, 129)
        Me.lbl10a.Name = "lbl10a"
        Me.lbl10a.Size = New System.Drawing.Size(19, 14)
        Me.lbl10a.TabIndex = 365
        Me.lbl10a.Text = "10"
        '
        'bt10
        '
        Me.bt10.BackColor = System.Drawing.Color.Silver
        Me.bt10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt10.Location = New System.Drawing.Point(915, 125)
        Me.bt10.Name = "bt10"
        Me.bt10.Size = New System.Drawing.Size(50, 50)
        Me.bt10.TabIndex = 9
        Me.bt10.Text = "Ne"
        Me.bt10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt10, "Neon")
        Me.bt10.UseVisualStyleBackColor = False
        '
        'lbl7b
        '
        Me.lbl7b.AutoSize = True
        Me.lbl7b.BackColor = System.Drawing.Color.Red
        Me.lbl7b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7b.Location = New System.Drawing.Point(770, 157)
        Me.lbl7b.Name = "lbl7b"
        Me.lbl7b.Size = New System.Drawing.Size(40, 14)
        Me.lbl7b.TabIndex = 363
        Me.lbl7b.Text = "14,007"
        Me.lbl7b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl7a
        '
        Me.lbl7a.AutoSize = True
        Me.lbl7a.BackColor = System.Drawing.Color.Red
        Me.lbl7a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7a.Location = New System.Drawing.Point(770, 129)
        Me.lbl7a.Name = "lbl7a"
        Me.lbl7a.Size = New System.Drawing.Size(13, 14)
        Me.lbl7a.TabIndex = 362
        Me.lbl7a.Text = "7"
        '
        'bt7
        '
        Me.bt7.BackColor = System.Drawing.Color.Red
        Me.bt7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt7.Location = New System.Drawing.Point(765, 125)
        Me.bt7.Name = "bt7"
        Me.bt7.Size = New System.Drawing.Size(50, 50)
        Me.bt7.TabIndex = 6
        Me.bt7.Text = "N"
        Me.bt7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt7, "Stickstoff")
        Me.bt7.UseVisualStyleBackColor = False
        '
        'lbl65b
        '
        Me.lbl65b.AutoSize = True
        Me.lbl65b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl65b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl65b.Location = New System.Drawing.Point(619, 481)
        Me.lbl65b.Name = "lbl65b"
        Me.lbl65b.Size = New System.Drawing.Size(40, 14)
        Me.lbl65b.TabIndex = 360
        Me.lbl65b.Text = "22,989"
        Me.lbl65b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label198.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(619, 451)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(19, 14)
        Me.Label198.TabIndex = 359
        Me.Label198.Text = "65"
        '
        'bt65
        '
        Me.bt65.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt65.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt65.Location = New System.Drawing.Point(615, 447)
        Me.bt65.Name = "bt65"
        Me.bt65.Size = New System.Drawing.Size(50, 50)
        Me.bt65.TabIndex = 64
        Me.bt65.Text = "Tb"
        Me.bt65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt65.UseVisualStyleBackColor = False
        '
        'lbl9b
        '
        Me.lbl9b.AutoSize = True
        Me.lbl9b.BackColor = System.Drawing.Color.Red
        Me.lbl9b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9b.Location = New System.Drawing.Point(870, 157)
        Me.lbl9b.Name = "lbl9b"
        Me.lbl9b.Size = New System.Drawing.Size(40, 14)
        Me.lbl9b.TabIndex = 357
        Me.lbl9b.Text = "18,998"
        Me.lbl9b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl9a
        '
        Me.lbl9a.AutoSize = True
        Me.lbl9a.BackColor = System.Drawing.Color.Red
        Me.lbl9a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9a.Location = New System.Drawing.Point(870, 129)
        Me.lbl9a.Name = "lbl9a"
        Me.lbl9a.Size = New System.Drawing.Size(13, 14)
        Me.lbl9a.TabIndex = 356
        Me.lbl9a.Text = "9"
        '
        'bt9
        '
        Me.bt9.BackColor = System.Drawing.Color.Red
        Me.bt9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt9.Location = New System.Drawing.Point(865, 125)
        Me.bt9.Name = "bt9"
        Me.bt9.Size = New System.Drawing.Size(50, 50)
        Me.bt9.TabIndex = 8
        Me.bt9.Text = "F"
        Me.bt9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt9, "Fluor")
        Me.bt9.UseVisualStyleBackColor = False
        '
        'lbl18b
        '
        Me.lbl18b.AutoSize = True
        Me.lbl18b.BackColor = System.Drawing.Color.Silver
        Me.lbl18b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18b.Location = New System.Drawing.Point(920, 207)
        Me.lbl18b.Name = "lbl18b"
        Me.lbl18b.Size = New System.Drawing.Size(34, 14)
        Me.lbl18b.TabIndex = 354
        Me.lbl18b.Text = "1,008"
        Me.lbl18b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl18a
        '
        Me.lbl18a.AutoSize = True
        Me.lbl18a.BackColor = System.Drawing.Color.Silver
        Me.lbl18a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18a.Location = New System.Drawing.Point(920, 180)
        Me.lbl18a.Name = "lbl18a"
        Me.lbl18a.Size = New System.Drawing.Size(19, 14)
        Me.lbl18a.TabIndex = 353
        Me.lbl18a.Text = "18"
        '
        'bt18
        '
        Me.bt18.BackColor = System.Drawing.Color.Silver
        Me.bt18.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt18.Location = New System.Drawing.Point(915, 175)
        Me.bt18.Name = "bt18"
        Me.bt18.Size = New System.Drawing.Size(50, 50)
        Me.bt18.TabIndex = 17
        Me.bt18.Text = "Ar"
        Me.bt18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.bt18, "Argon")
        Me.bt18.UseVisualStyleBackColor = False
        '
        'lbl54b
        '
        Me.lbl54b.AutoSize = True
        Me.lbl54b.BackColor = System.Drawing.Color.Silver
        Me.lbl54b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl54b.Location = New System.Drawing.Point(920, 307)
        Me.lbl54b.Name = "lbl54b"
        Me.lbl54b.Size = New System.Drawing.Size(40, 14)
        Me.lbl54b.TabIndex = 351
        Me.lbl54b.Text = "22,989"
        Me.lbl54b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.BackColor = System.Drawing.Color.Silver
        Me.Label204.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(920, 279)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(19, 14)
        Me.Label204.TabIndex = 350
        Me.Label204.Text = "54"
        '
        'bt54
        '
        Me.bt54.BackColor = System.Drawing.Color.Silver
        Me.bt54.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt54.Location = New System.Drawing.Point(915, 275)
        Me.bt54.Name = "bt54"

    End Sub


End Class
