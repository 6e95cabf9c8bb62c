Partial Class frmPeriodensystemKurz
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.

    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart6()
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label84.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(784, 271)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(19, 14)
        Me.Label84.TabIndex = 1102
        Me.Label84.Text = "43"
        '
        'bt43
        '
        Me.bt43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt43.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt43.Location = New System.Drawing.Point(780, 267)
        Me.bt43.Name = "bt43"
        Me.bt43.Size = New System.Drawing.Size(55, 40)
        Me.bt43.TabIndex = 42
        Me.bt43.Tag = "Tc"
        Me.bt43.Text = "Tc"
        Me.bt43.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt43.UseVisualStyleBackColor = False
        '
        'lbl105b
        '
        Me.lbl105b.AutoSize = True
        Me.lbl105b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl105b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl105b.Location = New System.Drawing.Point(565, 449)
        Me.lbl105b.Name = "lbl105b"
        Me.lbl105b.Size = New System.Drawing.Size(34, 14)
        Me.lbl105b.TabIndex = 1100
        Me.lbl105b.Text = "1,008"
        Me.lbl105b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label92.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(562, 430)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(25, 14)
        Me.Label92.TabIndex = 1099
        Me.Label92.Text = "105"
        '
        'bt105
        '
        Me.bt105.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt105.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt105.Location = New System.Drawing.Point(560, 427)
        Me.bt105.Name = "bt105"
        Me.bt105.Size = New System.Drawing.Size(55, 40)
        Me.bt105.TabIndex = 104
        Me.bt105.Text = "Ha"
        Me.bt105.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt105.UseVisualStyleBackColor = False
        '
        'lbl24b
        '
        Me.lbl24b.AutoSize = True
        Me.lbl24b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl24b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl24b.Location = New System.Drawing.Point(674, 208)
        Me.lbl24b.Name = "lbl24b"
        Me.lbl24b.Size = New System.Drawing.Size(40, 14)
        Me.lbl24b.TabIndex = 1097
        Me.lbl24b.Text = "51,996"
        Me.lbl24b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label98.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(674, 191)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(19, 14)
        Me.Label98.TabIndex = 1096
        Me.Label98.Text = "24"
        '
        'bt24
        '
        Me.bt24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt24.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt24.Location = New System.Drawing.Point(670, 187)
        Me.bt24.Name = "bt24"
        Me.bt24.Size = New System.Drawing.Size(55, 40)
        Me.bt24.TabIndex = 23
        Me.bt24.Text = "Cr"
        Me.bt24.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt24.UseVisualStyleBackColor = False
        '
        'lbl74b
        '
        Me.lbl74b.AutoSize = True
        Me.lbl74b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl74b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl74b.Location = New System.Drawing.Point(674, 369)
        Me.lbl74b.Name = "lbl74b"
        Me.lbl74b.Size = New System.Drawing.Size(40, 14)
        Me.lbl74b.TabIndex = 1094
        Me.lbl74b.Text = "22,989"
        Me.lbl74b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(674, 351)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(19, 14)
        Me.Label100.TabIndex = 1093
        Me.Label100.Text = "74"
        '
        'bt74
        '
        Me.bt74.AccessibleName = "bt74"
        Me.bt74.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt74.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt74.Location = New System.Drawing.Point(670, 347)
        Me.bt74.Name = "bt74"
        Me.bt74.Size = New System.Drawing.Size(55, 40)
        Me.bt74.TabIndex = 73
        Me.bt74.Text = "W"
        Me.bt74.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt74.UseVisualStyleBackColor = False
        '
        'lbl106b
        '
        Me.lbl106b.AutoSize = True
        Me.lbl106b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl106b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl106b.Location = New System.Drawing.Point(675, 449)
        Me.lbl106b.Name = "lbl106b"
        Me.lbl106b.Size = New System.Drawing.Size(40, 14)
        Me.lbl106b.TabIndex = 1091
        Me.lbl106b.Text = "22,989"
        Me.lbl106b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label102.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(673, 430)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(25, 14)
        Me.Label102.TabIndex = 1090
        Me.Label102.Text = "106"
        '
        'bt106
        '
        Me.bt106.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt106.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt106.Location = New System.Drawing.Point(670, 427)
        Me.bt106.Name = "bt106"
        Me.bt106.Size = New System.Drawing.Size(55, 40)
        Me.bt106.TabIndex = 105
        Me.bt106.Text = "Sg"
        Me.bt106.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt106.UseVisualStyleBackColor = False
        '
        'lbl42b
        '
        Me.lbl42b.AutoSize = True
        Me.lbl42b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl42b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl42b.Location = New System.Drawing.Point(675, 289)
        Me.lbl42b.Name = "lbl42b"
        Me.lbl42b.Size = New System.Drawing.Size(40, 14)
        Me.lbl42b.TabIndex = 1088
        Me.lbl42b.Text = "22,989"
        Me.lbl42b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label104.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(674, 271)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(19, 14)
        Me.Label104.TabIndex = 1087
        Me.Label104.Text = "42"
        '
        'bt42
        '
        Me.bt42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt42.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt42.Location = New System.Drawing.Point(670, 267)
        Me.bt42.Name = "bt42"
        Me.bt42.Size = New System.Drawing.Size(55, 40)
        Me.bt42.TabIndex = 41
        Me.bt42.Text = "Mo"
        Me.bt42.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt42.UseVisualStyleBackColor = False
        '
        'lbl23b
        '
        Me.lbl23b.AutoSize = True
        Me.lbl23b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl23b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23b.Location = New System.Drawing.Point(564, 208)
        Me.lbl23b.Name = "lbl23b"
        Me.lbl23b.Size = New System.Drawing.Size(34, 14)
        Me.lbl23b.TabIndex = 1085
        Me.lbl23b.Text = "50,94"
        Me.lbl23b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label106.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(563, 191)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(19, 14)
        Me.Label106.TabIndex = 1084
        Me.Label106.Text = "23"
        '
        'bt23
        '
        Me.bt23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt23.Location = New System.Drawing.Point(560, 187)
        Me.bt23.Name = "bt23"
        Me.bt23.Size = New System.Drawing.Size(55, 40)
        Me.bt23.TabIndex = 22
        Me.bt23.Text = "V"
        Me.bt23.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt23.UseVisualStyleBackColor = False
        '
        'lbl73b
        '
        Me.lbl73b.AutoSize = True
        Me.lbl73b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl73b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl73b.Location = New System.Drawing.Point(565, 369)
        Me.lbl73b.Name = "lbl73b"
        Me.lbl73b.Size = New System.Drawing.Size(40, 14)
        Me.lbl73b.TabIndex = 1082
        Me.lbl73b.Text = "180,95"
        Me.lbl73b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label108.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(564, 351)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(19, 14)
        Me.Label108.TabIndex = 1081
        Me.Label108.Text = "73"
        '
        'bt73
        '
        Me.bt73.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt73.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt73.Location = New System.Drawing.Point(560, 347)
        Me.bt73.Name = "bt73"
        Me.bt73.Size = New System.Drawing.Size(55, 40)
        Me.bt73.TabIndex = 72
        Me.bt73.Text = "Ta"
        Me.bt73.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt73.UseVisualStyleBackColor = False
        '
        'lbl41b
        '
        Me.lbl41b.AutoSize = True
        Me.lbl41b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl41b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl41b.Location = New System.Drawing.Point(565, 289)
        Me.lbl41b.Name = "lbl41b"
        Me.lbl41b.Size = New System.Drawing.Size(34, 14)
        Me.lbl41b.TabIndex = 1079
        Me.lbl41b.Text = "92,91"
        Me.lbl41b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label112.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(564, 271)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(19, 14)
        Me.Label112.TabIndex = 1078
        Me.Label112.Text = "41"
        '
        'bt41
        '
        Me.bt41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt41.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt41.Location = New System.Drawing.Point(560, 267)
        Me.bt41.Name = "bt41"
        Me.bt41.Size = New System.Drawing.Size(55, 40)
        Me.bt41.TabIndex = 40
        Me.bt41.Text = "Nb"
        Me.bt41.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt41.UseVisualStyleBackColor = False
        '
        'lbl89b
        '
        Me.lbl89b.AutoSize = True
        Me.lbl89b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl89b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl89b.Location = New System.Drawing.Point(344, 449)
        Me.lbl89b.Name = "lbl89b"
        Me.lbl89b.Size = New System.Drawing.Size(34, 14)
        Me.lbl89b.TabIndex = 1076
        Me.lbl89b.Text = "1,008"
        Me.lbl89b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(342, 430)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(27, 14)
        Me.Label36.TabIndex = 1075
        Me.Label36.Text = "89**"
        '
        'bt89
        '
        Me.bt89.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt89.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt89.Location = New System.Drawing.Point(340, 427)
        Me.bt89.Name = "bt89"
        Me.bt89.Size = New System.Drawing.Size(55, 40)
        Me.bt89.TabIndex = 88
        Me.bt89.Text = "Ac"
        Me.bt89.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt89.UseVisualStyleBackColor = False
        '
        'lbl22b
        '
        Me.lbl22b.AutoSize = True
        Me.lbl22b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl22b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22b.Location = New System.Drawing.Point(454, 208)
        Me.lbl22b.Name = "lbl22b"
        Me.lbl22b.Size = New System.Drawing.Size(34, 14)
        Me.lbl22b.TabIndex = 1073
        Me.lbl22b.Text = "47,90"
        Me.lbl22b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(453, 191)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(19, 14)
        Me.Label40.TabIndex = 1072
        Me.Label40.Text = "22"
        '
        'bt22
        '
        Me.bt22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt22.Location = New System.Drawing.Point(450, 187)
        Me.bt22.Name = "bt22"
        Me.bt22.Size = New System.Drawing.Size(55, 40)
        Me.bt22.TabIndex = 21
        Me.bt22.Text = "Ti"
        Me.bt22.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt22.UseVisualStyleBackColor = False
        '
        'lbl72b
        '
        Me.lbl72b.AutoSize = True
        Me.lbl72b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl72b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl72b.Location = New System.Drawing.Point(455, 369)
        Me.lbl72b.Name = "lbl72b"
        Me.lbl72b.Size = New System.Drawing.Size(40, 14)
        Me.lbl72b.TabIndex = 1070
        Me.lbl72b.Text = "178,49"
        Me.lbl72b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(454, 351)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(19, 14)
        Me.Label42.TabIndex = 1069
        Me.Label42.Text = "72"
        '
        'bt72
        '
        Me.bt72.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt72.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt72.Location = New System.Drawing.Point(450, 347)
        Me.bt72.Name = "bt72"
        Me.bt72.Size = New System.Drawing.Size(55, 40)
        Me.bt72.TabIndex = 71
        Me.bt72.Text = "Hf"
        Me.bt72.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt72.UseVisualStyleBackColor = False
        '
        'lbl104b
        '
        Me.lbl104b.AutoSize = True
        Me.lbl104b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl104b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl104b.Location = New System.Drawing.Point(454, 449)
        Me.lbl104b.Name = "lbl104b"
        Me.lbl104b.Size = New System.Drawing.Size(33, 14)
        Me.lbl104b.TabIndex = 1067
        Me.lbl104b.Text = "[260]"
        Me.lbl104b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(454, 430)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(25, 14)
        Me.Label44.TabIndex = 1066
        Me.Label44.Text = "104"
        '
        'bt104
        '
        Me.bt104.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt104.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt104.Location = New System.Drawing.Point(450, 427)
        Me.bt104.Name = "bt104"
        Me.bt104.Size = New System.Drawing.Size(55, 40)
        Me.bt104.TabIndex = 103
        Me.bt104.Text = "Rf"
        Me.bt104.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt104.UseVisualStyleBackColor = False
        '
        'lbl40b
        '
        Me.lbl40b.AutoSize = True
        Me.lbl40b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl40b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl40b.Location = New System.Drawing.Point(455, 289)
        Me.lbl40b.Name = "lbl40b"
        Me.lbl40b.Size = New System.Drawing.Size(34, 14)
        Me.lbl40b.TabIndex = 1064
        Me.lbl40b.Text = "91,22"
        Me.lbl40b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl40a
        '
        Me.lbl40a.AutoSize = True
        Me.lbl40a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl40a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl40a.Location = New System.Drawing.Point(454, 271)
        Me.lbl40a.Name = "lbl40a"
        Me.lbl40a.Size = New System.Drawing.Size(19, 14)
        Me.lbl40a.TabIndex = 1063
        Me.lbl40a.Text = "40"
        '
        'bt40
        '
        Me.bt40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt40.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt40.Location = New System.Drawing.Point(450, 267)
        Me.bt40.Name = "bt40"
        Me.bt40.Size = New System.Drawing.Size(55, 40)
        Me.bt40.TabIndex = 39
        Me.bt40.Text = "Zr"
        Me.bt40.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt40.UseVisualStyleBackColor = False
        '
        'lbl57b
        '
        Me.lbl57b.AutoSize = True
        Me.lbl57b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl57b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl57b.Location = New System.Drawing.Point(344, 368)
        Me.lbl57b.Name = "lbl57b"
        Me.lbl57b.Size = New System.Drawing.Size(40, 14)
        Me.lbl57b.TabIndex = 1058
        Me.lbl57b.Text = "22,989"
        Me.lbl57b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(344, 351)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(23, 14)
        Me.Label50.TabIndex = 1057
        Me.Label50.Text = "57*"
        '
        'bt57
        '
        Me.bt57.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt57.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt57.Location = New System.Drawing.Point(340, 347)
        Me.bt57.Name = "bt57"
        Me.bt57.Size = New System.Drawing.Size(55, 40)
        Me.bt57.TabIndex = 56
        Me.bt57.Text = "La"
        Me.bt57.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt57.UseVisualStyleBackColor = False
        '
        'lbl39b
        '
        Me.lbl39b.AutoSize = True
        Me.lbl39b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl39b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl39b.Location = New System.Drawing.Point(344, 289)
        Me.lbl39b.Name = "lbl39b"
        Me.lbl39b.Size = New System.Drawing.Size(40, 14)
        Me.lbl39b.TabIndex = 1055
        Me.lbl39b.Text = "22,989"
        Me.lbl39b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(344, 271)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(19, 14)
        Me.Label54.TabIndex = 1054
        Me.Label54.Text = "39"
        '
        'bt39
        '
        Me.bt39.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt39.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt39.Location = New System.Drawing.Point(340, 267)
        Me.bt39.Name = "bt39"
        Me.bt39.Size = New System.Drawing.Size(55, 40)
        Me.bt39.TabIndex = 38
        Me.bt39.Text = "Y"
        Me.bt39.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt39.UseVisualStyleBackColor = False
        '
        'lbl58b
        '
        Me.lbl58b.AutoSize = True
        Me.lbl58b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl58b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl58b.Location = New System.Drawing.Point(289, 556)
        Me.lbl58b.Name = "lbl58b"
        Me.lbl58b.Size = New System.Drawing.Size(40, 14)
        Me.lbl58b.TabIndex = 1049
        Me.lbl58b.Text = "22,989"
        Me.lbl58b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl58a
        '
        Me.lbl58a.AutoSize = True
        Me.lbl58a.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl58a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl58a.Location = New System.Drawing.Point(289, 538)
        Me.lbl58a.Name = "lbl58a"
        Me.lbl58a.Size = New System.Drawing.Size(19, 14)
        Me.lbl58a.TabIndex = 1048
        Me.lbl58a.Text = "58"
        '
        'bt58
        '
        Me.bt58.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt58.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt58.Location = New System.Drawing.Point(285, 534)
        Me.bt58.Name = "bt58"
        Me.bt58.Size = New System.Drawing.Size(55, 40)
        Me.bt58.TabIndex = 57
        Me.bt58.Text = "Ce"
        Me.bt58.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt58.UseVisualStyleBackColor = False
        '
        'lblBa
        '
        Me.lblBa.AutoSize = True
        Me.lblBa.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblBa.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBa.Location = New System.Drawing.Point(179, 351)
        Me.lblBa.Name = "lblBa"
        Me.lblBa.Size = New System.Drawing.Size(19, 14)
        Me.lblBa.TabIndex = 1042
        Me.lblBa.Text = "56"
        '
        'lbl88b
        '
        Me.lbl88b.AutoSize = True
        Me.lbl88b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl88b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl88b.Location = New System.Drawing.Point(180, 449)
        Me.lbl88b.Name = "lbl88b"
        Me.lbl88b.Size = New System.Drawing.Size(33, 14)
        Me.lbl88b.TabIndex = 1040
        Me.lbl88b.Text = "[226]"
        Me.lbl88b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(179, 431)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(19, 14)
        Me.Label24.TabIndex = 1039
        Me.Label24.Text = "88"
        '
        'bt88
        '
        Me.bt88.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt88.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt88.Location = New System.Drawing.Point(175, 427)
        Me.bt88.Name = "bt88"
        Me.bt88.Size = New System.Drawing.Size(55, 40)
        Me.bt88.TabIndex = 87
        Me.bt88.Text = "Ra"
        Me.bt88.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt88.UseVisualStyleBackColor = False
        '
        'lbl19b
        '
        Me.lbl19b.AutoSize = True
        Me.lbl19b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl19b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19b.Location = New System.Drawing.Point(70, 208)
        Me.lbl19b.Name = "lbl19b"
        Me.lbl19b.Size = New System.Drawing.Size(34, 14)
        Me.lbl19b.TabIndex = 1034
        Me.lbl19b.Text = "39,10"
        Me.lbl19b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lbl19a
        '
        Me.lbl19a.AutoSize = True
        Me.lbl19a.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl19a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19a.Location = New System.Drawing.Point(70, 191)
        Me.lbl19a.Name = "lbl19a"
        Me.lbl19a.Size = New System.Drawing.Size(19, 14)
        Me.lbl19a.TabIndex = 1033
        Me.lbl19a.Text = "19"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditElementeToolStripMenuItem, Me.EntdeckerDerElementeToolStripMenuItem, Me.InfoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1064, 24)
        Me.MenuStrip1.TabIndex = 1396
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Label283
        '
        Me.Label283.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.Location = New System.Drawing.Point(2, 59)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(70, 22)
        Me.Label283.TabIndex = 1368
        Me.Label283.Text = "Periode"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(381, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 19)
        Me.Label2.TabIndex = 1010
        Me.Label2.Text = "Kurzperiodensytem"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(268, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(410, 32)
        Me.Label1.TabIndex = 1009
        Me.Label1.Text = "Periodensystem der Elemente"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(120, 67)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(55, 40)
        Me.Button2.TabIndex = 1400
        Me.Button2.TabStop = False
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = False
        '
        'frmPeriodensystemKurz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1064, 644)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Button90)
        Me.Controls.Add(Me.Button91)
        Me.Controls.Add(Me.Button92)
        Me.Controls.Add(Me.Button93)
        Me.Controls.Add(Me.Button94)
        Me.Controls.Add(Me.Button95)
        Me.Controls.Add(Me.Button96)
        Me.Controls.Add(Me.Button97)
        Me.Controls.Add(Me.Button88)
        Me.Controls.Add(Me.Button89)
        Me.Controls.Add(Me.Button80)
        Me.Controls.Add(Me.Button81)
        Me.Controls.Add(Me.Button82)
        Me.Controls.Add(Me.Button83)
        Me.Controls.Add(Me.Button84)
        Me.Controls.Add(Me.Button85)
        Me.Controls.Add(Me.Button86)
        Me.Controls.Add(Me.Button87)
        Me.Controls.Add(Me.Button77)
        Me.Controls.Add(Me.Button78)
        Me.Controls.Add(Me.Button79)
        Me.Controls.Add(Me.Button68)
        Me.Controls.Add(Me.Button69)
        Me.Controls.Add(Me.Button70)
        Me.Controls.Add(Me.Button71)
        Me.Controls.Add(Me.Button72)
        Me.Controls.Add(Me.Button73)
        Me.Controls.Add(Me.Button74)
        Me.Controls.Add(Me.Button75)
        Me.Controls.Add(Me.Button76)
        Me.Controls.Add(Me.Button60)
        Me.Controls.Add(Me.Button61)
        Me.Controls.Add(Me.Button62)
        Me.Controls.Add(Me.Button63)
        Me.Controls.Add(Me.Button64)
        Me.Controls.Add(Me.Button65)
        Me.Controls.Add(Me.Button66)
        Me.Controls.Add(Me.Button67)
        Me.Controls.Add(Me.Button59)
        Me.Controls.Add(Me.Button51)
        Me.Controls.Add(Me.Button52)
        Me.Controls.Add(Me.Button53)
        Me.Controls.Add(Me.Button54)
        Me.Controls.Add(Me.Button55)
        Me.Controls.Add(Me.Button56)
        Me.Controls.Add(Me.Button57)
        Me.Controls.Add(Me.Button58)
        Me.Controls.Add(Me.Button50)
        Me.Controls.Add(Me.Button43)
        Me.Controls.Add(Me.Button44)
        Me.Controls.Add(Me.Button45)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.Button47)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.Button49)
        Me.Controls.Add(Me.Button42)
        Me.Controls.Add(Me.Button41)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lbl112b)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label290)
        Me.Controls.Add(Me.Label289)
        Me.Controls.Add(Me.Label288)
        Me.Controls.Add(Me.Label287)
        Me.Controls.Add(Me.Label286)
        Me.Controls.Add(Me.Label285)
        Me.Controls.Add(Me.Label284)
        Me.Controls.Add(Me.Label282)
        Me.Controls.Add(Me.Label281)
        Me.Controls.Add(Me.Label275)
        Me.Controls.Add(Me.Label274)
        Me.Controls.Add(Me.lbl103b)
        Me.Controls.Add(Me.Label247)
        Me.Controls.Add(Me.bt103)
        Me.Controls.Add(Me.lbl102b)
        Me.Controls.Add(Me.Label249)
        Me.Controls.Add(Me.bt102)
        Me.Controls.Add(Me.lbl98b)
        Me.Controls.Add(Me.Label251)
        Me.Controls.Add(Me.bt98)
        Me.Controls.Add(Me.lbl100b)
        Me.Controls.Add(Me.Label253)
        Me.Controls.Add(Me.bt100)
        Me.Controls.Add(Me.lbl101b)
        Me.Controls.Add(Me.Label255)
        Me.Controls.Add(Me.bt101)
        Me.Controls.Add(Me.lbl99b)
        Me.Controls.Add(Me.Label257)
        Me.Controls.Add(Me.bt99)
        Me.Controls.Add(Me.lbl97b)
        Me.Controls.Add(Me.Label259)
        Me.Controls.Add(Me.bt97)
        Me.Controls.Add(Me.lbl96b)
        Me.Controls.Add(Me.Label261)
        Me.Controls.Add(Me.bt96)
        Me.Controls.Add(Me.lbl92b)
        Me.Controls.Add(Me.Label263)
        Me.Controls.Add(Me.bt92)
        Me.Controls.Add(Me.lbl94b)
        Me.Controls.Add(Me.Label265)
        Me.Controls.Add(Me.bt94)
        Me.Controls.Add(Me.lbl95b)
        Me.Controls.Add(Me.Label267)
        Me.Controls.Add(Me.bt95)
        Me.Controls.Add(Me.lbl91b)
        Me.Controls.Add(Me.Label269)
        Me.Controls.Add(Me.bt91)
        Me.Controls.Add(Me.lbl93b)
        Me.Controls.Add(Me.Label271)
        Me.Controls.Add(Me.bt93)
        Me.Controls.Add(Me.lbl90b)
        Me.Controls.Add(Me.Label273)
        Me.Controls.Add(Me.bt90)
        Me.Controls.Add(Me.lbl71b)
        Me.Controls.Add(Me.Label235)
        Me.Controls.Add(Me.bt71)
        Me.Controls.Add(Me.lbl70b)
        Me.Controls.Add(Me.Label237)
        Me.Controls.Add(Me.bt70)
        Me.Controls.Add(Me.lbl66b)
        Me.Controls.Add(Me.Label239)
        Me.Controls.Add(Me.bt66)
        Me.Controls.Add(Me.lbl68b)
        Me.Controls.Add(Me.Label241)
        Me.Controls.Add(Me.bt68)
        Me.Controls.Add(Me.lbl69b)
        Me.Controls.Add(Me.Label243)
        Me.Controls.Add(Me.bt69)
        Me.Controls.Add(Me.lbl67b)
        Me.Controls.Add(Me.Label245)
        Me.Controls.Add(Me.bt67)
        Me.Controls.Add(Me.lbl14b)
        Me.Controls.Add(Me.lbl14a)
        Me.Controls.Add(Me.bt14)
        Me.Controls.Add(Me.lbl13b)
        Me.Controls.Add(Me.lbl13a)
        Me.Controls.Add(Me.bt13)
        Me.Controls.Add(Me.lbl6b)
        Me.Controls.Add(Me.lbl6)
        Me.Controls.Add(Me.bt6)
        Me.Controls.Add(Me.lbl5b)
        Me.Controls.Add(Me.lbl5a)
        Me.Controls.Add(Me.bt5)
        Me.Controls.Add(Me.Label225)
        Me.Controls.Add(Me.lbl15a)
        Me.Controls.Add(Me.lbl8b)
        Me.Controls.Add(Me.lbl8a)
        Me.Controls.Add(Me.bt8)
        Me.Controls.Add(Me.lbl2b)
        Me.Controls.Add(Me.lbl2a)
        Me.Controls.Add(Me.bt2)
        Me.Controls.Add(Me.lbl10b)
        Me.Controls.Add(Me.lbl10a)
        Me.Controls.Add(Me.bt10)
        Me.Controls.Add(Me.lbl7b)
        Me.Controls.Add(Me.lbl7a)
        Me.Controls.Add(Me.bt7)
        Me.Controls.Add(Me.lbl65b)
        Me.Controls.Add(Me.Label198)
        Me.Controls.Add(Me.bt65)
        Me.Controls.Add(Me.lbl9b)
        Me.Controls.Add(Me.lbl9a)
        Me.Controls.Add(Me.bt9)
        Me.Controls.Add(Me.lbl18b)
        Me.Controls.Add(Me.lbl18a)
        Me.Controls.Add(Me.bt18)
        Me.Controls.Add(Me.lbl54b)
        Me.Controls.Add(Me.Label204)
        Me.Controls.Add(Me.bt54)
        Me.Controls.Add(Me.lbl36b)
        Me.Controls.Add(Me.Label206)
        Me.Controls.Add(Me.bt36)
        Me.Controls.Add(Me.lbl17b)
        Me.Controls.Add(Me.lbl17a)
        Me.Controls.Add(Me.bt17)
        Me.Controls.Add(Me.lbl53b)
        Me.Controls.Add(Me.Label210)
        Me.Controls.Add(Me.bt53)
        Me.Controls.Add(Me.lbl35b)
        Me.Controls.Add(Me.Label212)
        Me.Controls.Add(Me.bt35)
        Me.Controls.Add(Me.lbl16b)
        Me.Controls.Add(Me.lbl16a)
        Me.Controls.Add(Me.bt16)
        Me.Controls.Add(Me.lbl52b)
        Me.Controls.Add(Me.Label216)
        Me.Controls.Add(Me.bt52)
        Me.Controls.Add(Me.lbl34b)
        Me.Controls.Add(Me.Label218)
        Me.Controls.Add(Me.bt34)
        Me.Controls.Add(Me.lbl15b)
        Me.Controls.Add(Me.bt15)
        Me.Controls.Add(Me.lbl51b)
        Me.Controls.Add(Me.Label221)
        Me.Controls.Add(Me.bt51)
        Me.Controls.Add(Me.lbl33b)
        Me.Controls.Add(Me.Label223)
        Me.Controls.Add(Me.bt33)
        Me.Controls.Add(Me.lbl64b)
        Me.Controls.Add(Me.Label155)
        Me.Controls.Add(Me.bt64)
        Me.Controls.Add(Me.lbl60b)
        Me.Controls.Add(Me.Label157)
    End Sub

End Class
