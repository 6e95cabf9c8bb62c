Partial Class frmPeriodensystemKurz
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'bt56
        '
        Me.bt56.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt56.Location = New System.Drawing.Point(175, 347)
        Me.bt56.Name = "bt56"
        Me.bt56.Size = New System.Drawing.Size(55, 40)
        Me.bt56.TabIndex = 55
        Me.bt56.Text = "Ba"
        Me.bt56.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt56, "Barium")
        Me.bt56.UseVisualStyleBackColor = False
        '
        'lbl38b
        '
        Me.lbl38b.AutoSize = True
        Me.lbl38b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl38b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl38b.Location = New System.Drawing.Point(182, 289)
        Me.lbl38b.Name = "lbl38b"
        Me.lbl38b.Size = New System.Drawing.Size(34, 14)
        Me.lbl38b.TabIndex = 1037
        Me.lbl38b.Text = "87,62"
        Me.lbl38b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl38b, "Strontium")
        '
        'lblSr
        '
        Me.lblSr.AutoSize = True
        Me.lblSr.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblSr.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSr.Location = New System.Drawing.Point(179, 271)
        Me.lblSr.Name = "lblSr"
        Me.lblSr.Size = New System.Drawing.Size(19, 14)
        Me.lblSr.TabIndex = 1036
        Me.lblSr.Text = "38"
        Me.ToolTip.SetToolTip(Me.lblSr, "Strontium")
        '
        'bt38
        '
        Me.bt38.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt38.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt38.Location = New System.Drawing.Point(175, 267)
        Me.bt38.Name = "bt38"
        Me.bt38.Size = New System.Drawing.Size(55, 40)
        Me.bt38.TabIndex = 37
        Me.bt38.Text = "Sr"
        Me.bt38.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt38, "Strontium")
        Me.bt38.UseVisualStyleBackColor = False
        '
        'bt19
        '
        Me.bt19.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt19.Location = New System.Drawing.Point(65, 187)
        Me.bt19.Name = "bt19"
        Me.bt19.Size = New System.Drawing.Size(55, 40)
        Me.bt19.TabIndex = 18
        Me.bt19.Text = "K"
        Me.bt19.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt19, "Kalium")
        Me.bt19.UseVisualStyleBackColor = False
        '
        'lbl55b
        '
        Me.lbl55b.AutoSize = True
        Me.lbl55b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl55b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl55b.Location = New System.Drawing.Point(70, 369)
        Me.lbl55b.Name = "lbl55b"
        Me.lbl55b.Size = New System.Drawing.Size(40, 14)
        Me.lbl55b.TabIndex = 1031
        Me.lbl55b.Text = "132,91"
        Me.lbl55b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl55b, "Zäsium")
        '
        'lblCs
        '
        Me.lblCs.AutoSize = True
        Me.lblCs.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblCs.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCs.Location = New System.Drawing.Point(70, 351)
        Me.lblCs.Name = "lblCs"
        Me.lblCs.Size = New System.Drawing.Size(19, 14)
        Me.lblCs.TabIndex = 1030
        Me.lblCs.Text = "55"
        Me.ToolTip.SetToolTip(Me.lblCs, "Zäsium")
        '
        'bt55
        '
        Me.bt55.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt55.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt55.Location = New System.Drawing.Point(65, 347)
        Me.bt55.Name = "bt55"
        Me.bt55.Size = New System.Drawing.Size(55, 40)
        Me.bt55.TabIndex = 54
        Me.bt55.Text = "Cs"
        Me.bt55.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt55, "Zäsium")
        Me.bt55.UseVisualStyleBackColor = False
        '
        'lbl12b
        '
        Me.lbl12b.AutoSize = True
        Me.lbl12b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl12b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12b.Location = New System.Drawing.Point(179, 169)
        Me.lbl12b.Name = "lbl12b"
        Me.lbl12b.Size = New System.Drawing.Size(34, 14)
        Me.lbl12b.TabIndex = 11
        Me.lbl12b.Text = "24,31"
        Me.lbl12b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl12b, "Magnesium")
        '
        'lbl12a
        '
        Me.lbl12a.AutoSize = True
        Me.lbl12a.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl12a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12a.Location = New System.Drawing.Point(179, 151)
        Me.lbl12a.Name = "lbl12a"
        Me.lbl12a.Size = New System.Drawing.Size(19, 14)
        Me.lbl12a.TabIndex = 1027
        Me.lbl12a.Text = "12"
        Me.ToolTip.SetToolTip(Me.lbl12a, "Magnesium")
        '
        'bt12
        '
        Me.bt12.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt12.Location = New System.Drawing.Point(175, 147)
        Me.bt12.Name = "bt12"
        Me.bt12.Size = New System.Drawing.Size(55, 40)
        Me.bt12.TabIndex = 11
        Me.bt12.Text = "Mg"
        Me.bt12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt12, "Magnesium")
        Me.bt12.UseVisualStyleBackColor = False
        '
        'lbl37b
        '
        Me.lbl37b.AutoSize = True
        Me.lbl37b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl37b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl37b.Location = New System.Drawing.Point(69, 289)
        Me.lbl37b.Name = "lbl37b"
        Me.lbl37b.Size = New System.Drawing.Size(34, 14)
        Me.lbl37b.TabIndex = 1025
        Me.lbl37b.Text = "85,47"
        Me.lbl37b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl37b, "Rubidium")
        '
        'lblRb
        '
        Me.lblRb.AutoSize = True
        Me.lblRb.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblRb.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRb.Location = New System.Drawing.Point(70, 271)
        Me.lblRb.Name = "lblRb"
        Me.lblRb.Size = New System.Drawing.Size(19, 14)
        Me.lblRb.TabIndex = 1024
        Me.lblRb.Text = "37"
        Me.ToolTip.SetToolTip(Me.lblRb, "Rubidium")
        '
        'bt37
        '
        Me.bt37.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt37.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt37.Location = New System.Drawing.Point(65, 267)
        Me.bt37.Name = "bt37"
        Me.bt37.Size = New System.Drawing.Size(55, 40)
        Me.bt37.TabIndex = 36
        Me.bt37.Text = "Rb"
        Me.bt37.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt37, "Rubidium")
        Me.bt37.UseVisualStyleBackColor = False
        '
        'lbl1b
        '
        Me.lbl1b.AutoSize = True
        Me.lbl1b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl1b.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1b.Location = New System.Drawing.Point(72, 88)
        Me.lbl1b.Name = "lbl1b"
        Me.lbl1b.Size = New System.Drawing.Size(30, 15)
        Me.lbl1b.TabIndex = 1022
        Me.lbl1b.Text = "1,008"
        Me.lbl1b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl1b, "Wasserstoff")
        '
        'lbl1a
        '
        Me.lbl1a.AutoSize = True
        Me.lbl1a.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl1a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1a.Location = New System.Drawing.Point(70, 72)
        Me.lbl1a.Name = "lbl1a"
        Me.lbl1a.Size = New System.Drawing.Size(13, 14)
        Me.lbl1a.TabIndex = 1021
        Me.lbl1a.Text = "1"
        Me.ToolTip.SetToolTip(Me.lbl1a, "Wasserstoff")
        '
        'bt1
        '
        Me.bt1.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt1.Location = New System.Drawing.Point(65, 67)
        Me.bt1.Name = "bt1"
        Me.bt1.Size = New System.Drawing.Size(55, 40)
        Me.bt1.TabIndex = 0
        Me.bt1.Text = "H"
        Me.bt1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt1, "Wasserstoff")
        Me.bt1.UseVisualStyleBackColor = False
        '
        'lbl11b
        '
        Me.lbl11b.AutoSize = True
        Me.lbl11b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl11b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11b.Location = New System.Drawing.Point(69, 169)
        Me.lbl11b.Name = "lbl11b"
        Me.lbl11b.Size = New System.Drawing.Size(40, 14)
        Me.lbl11b.TabIndex = 10
        Me.lbl11b.Text = "22,989"
        Me.lbl11b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl11b, "Natrium")
        '
        'lbl11a
        '
        Me.lbl11a.AutoSize = True
        Me.lbl11a.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl11a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11a.Location = New System.Drawing.Point(70, 151)
        Me.lbl11a.Name = "lbl11a"
        Me.lbl11a.Size = New System.Drawing.Size(18, 14)
        Me.lbl11a.TabIndex = 1018
        Me.lbl11a.Text = "11"
        Me.ToolTip.SetToolTip(Me.lbl11a, "Natrium")
        '
        'bt11
        '
        Me.bt11.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt11.Location = New System.Drawing.Point(65, 147)
        Me.bt11.Name = "bt11"
        Me.bt11.Size = New System.Drawing.Size(55, 40)
        Me.bt11.TabIndex = 10
        Me.bt11.Text = "Na"
        Me.bt11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt11, "Natrium")
        Me.bt11.UseVisualStyleBackColor = False
        '
        'lbl4b
        '
        Me.lbl4b.AutoSize = True
        Me.lbl4b.BackColor = System.Drawing.Color.Yellow
        Me.lbl4b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4b.Location = New System.Drawing.Point(179, 129)
        Me.lbl4b.Name = "lbl4b"
        Me.lbl4b.Size = New System.Drawing.Size(28, 14)
        Me.lbl4b.TabIndex = 1016
        Me.lbl4b.Text = "9,01"
        Me.lbl4b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl4b, "Beryllium")
        '
        'lbl4a
        '
        Me.lbl4a.AutoSize = True
        Me.lbl4a.BackColor = System.Drawing.Color.Yellow
        Me.lbl4a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4a.Location = New System.Drawing.Point(179, 111)
        Me.lbl4a.Name = "lbl4a"
        Me.lbl4a.Size = New System.Drawing.Size(13, 14)
        Me.lbl4a.TabIndex = 1015
        Me.lbl4a.Text = "4"
        Me.ToolTip.SetToolTip(Me.lbl4a, "Beryllium")
        '
        'bt4
        '
        Me.bt4.BackColor = System.Drawing.Color.Yellow
        Me.bt4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt4.Location = New System.Drawing.Point(175, 107)
        Me.bt4.Name = "bt4"
        Me.bt4.Size = New System.Drawing.Size(55, 40)
        Me.bt4.TabIndex = 3
        Me.bt4.Text = "Be"
        Me.bt4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt4, "Beryllium")
        Me.bt4.UseVisualStyleBackColor = False
        '
        'lbl3b
        '
        Me.lbl3b.AutoSize = True
        Me.lbl3b.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl3b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3b.Location = New System.Drawing.Point(72, 129)
        Me.lbl3b.Name = "lbl3b"
        Me.lbl3b.Size = New System.Drawing.Size(28, 14)
        Me.lbl3b.TabIndex = 1013
        Me.lbl3b.Text = "6,94"
        Me.lbl3b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip.SetToolTip(Me.lbl3b, "Lithium")
        '
        'lbl3a
        '
        Me.lbl3a.AutoSize = True
        Me.lbl3a.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl3a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3a.Location = New System.Drawing.Point(70, 111)
        Me.lbl3a.Name = "lbl3a"
        Me.lbl3a.Size = New System.Drawing.Size(13, 14)
        Me.lbl3a.TabIndex = 1012
        Me.lbl3a.Text = "3"
        Me.ToolTip.SetToolTip(Me.lbl3a, "Lithium")
        '
        'bt3
        '
        Me.bt3.BackColor = System.Drawing.Color.RoyalBlue
        Me.bt3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt3.Location = New System.Drawing.Point(65, 107)
        Me.bt3.Name = "bt3"
        Me.bt3.Size = New System.Drawing.Size(55, 40)
        Me.bt3.TabIndex = 2
        Me.bt3.Text = "Li"
        Me.bt3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.bt3, "Lithium")
        Me.bt3.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(286, 516)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 13)
        Me.Label7.TabIndex = 1376
        Me.Label7.Text = "*Lanthanide"
        Me.ToolTip.SetToolTip(Me.Label7, "Periode 1")
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label64.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(148, 517)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(105, 19)
        Me.Label64.TabIndex = 1392
        Me.Label64.Text = "Ordnungszahl"
        Me.ToolTip.SetToolTip(Me.Label64, "Periode 1")
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label67.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(146, 618)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(139, 19)
        Me.Label67.TabIndex = 1393
        Me.Label67.Text = "relative Atommasse"
        Me.ToolTip.SetToolTip(Me.Label67, "Periode 1")
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(3, 514)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 32)
        Me.Label33.TabIndex = 1384
        Me.Label33.Text = "Eigenschaften der Oxide:"
        Me.ToolTip.SetToolTip(Me.Label33, "Periode 1")
        '
        'EntdeckerDerElementeToolStripMenuItem
        '
        Me.EntdeckerDerElementeToolStripMenuItem.Name = "EntdeckerDerElementeToolStripMenuItem"
        Me.EntdeckerDerElementeToolStripMenuItem.Size = New System.Drawing.Size(143, 20)
        Me.EntdeckerDerElementeToolStripMenuItem.Text = "Entdecker der Elemente"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(206, 565)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(18, 4)
        Me.Label25.TabIndex = 1509
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(155, 599)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(4, 15)
        Me.Label23.TabIndex = 1508
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(156, 535)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(4, 18)
        Me.Label22.TabIndex = 1507
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.Color.White
        Me.Button90.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button90.Location = New System.Drawing.Point(175, 467)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(55, 45)
        Me.Button90.TabIndex = 1506
        Me.Button90.TabStop = False
        Me.Button90.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button90.UseVisualStyleBackColor = False
        '
        'Button91
        '
        Me.Button91.BackColor = System.Drawing.Color.White
        Me.Button91.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button91.Location = New System.Drawing.Point(1000, 467)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(55, 45)
        Me.Button91.TabIndex = 1505
        Me.Button91.TabStop = False
        Me.Button91.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button91.UseVisualStyleBackColor = False
        '
        'Button92
        '
        Me.Button92.BackColor = System.Drawing.Color.White
        Me.Button92.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button92.Location = New System.Drawing.Point(945, 467)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(55, 45)
        Me.Button92.TabIndex = 1504
        Me.Button92.TabStop = False
        Me.Button92.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button92.UseVisualStyleBackColor = False
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.Color.White
        Me.Button93.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button93.Location = New System.Drawing.Point(890, 467)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(55, 45)
        Me.Button93.TabIndex = 1503
        Me.Button93.TabStop = False
        Me.Button93.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button93.UseVisualStyleBackColor = False
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.Color.White
        Me.Button94.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button94.Location = New System.Drawing.Point(560, 467)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(55, 45)
        Me.Button94.TabIndex = 1502
        Me.Button94.TabStop = False
        Me.Button94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button94.UseVisualStyleBackColor = False
        '
        'Button95
        '
        Me.Button95.BackColor = System.Drawing.Color.White
        Me.Button95.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button95.Location = New System.Drawing.Point(340, 467)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(55, 45)
        Me.Button95.TabIndex = 1501
        Me.Button95.TabStop = False
        Me.Button95.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button95.UseVisualStyleBackColor = False
        '
        'Button96
        '
        Me.Button96.BackColor = System.Drawing.Color.White
        Me.Button96.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button96.Location = New System.Drawing.Point(450, 467)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(55, 45)
        Me.Button96.TabIndex = 1500
        Me.Button96.TabStop = False
        Me.Button96.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button96.UseVisualStyleBackColor = False
        '
        'Button97
        '
        Me.Button97.BackColor = System.Drawing.Color.White
        Me.Button97.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button97.Location = New System.Drawing.Point(65, 467)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(55, 45)
        Me.Button97.TabIndex = 1499
        Me.Button97.TabStop = False
        Me.Button97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button97.UseVisualStyleBackColor = False
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.White
        Me.Button88.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button88.Location = New System.Drawing.Point(670, 467)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(55, 45)
        Me.Button88.TabIndex = 1498
        Me.Button88.TabStop = False
        Me.Button88.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.Color.White
        Me.Button89.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button89.Location = New System.Drawing.Point(780, 467)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(55, 45)
        Me.Button89.TabIndex = 1497
        Me.Button89.TabStop = False
        Me.Button89.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button89.UseVisualStyleBackColor = False
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.White
        Me.Button80.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button80.Location = New System.Drawing.Point(120, 427)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(55, 40)
        Me.Button80.TabIndex = 1496
        Me.Button80.TabStop = False
        Me.Button80.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.Color.White
        Me.Button81.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button81.Location = New System.Drawing.Point(230, 427)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(55, 40)
        Me.Button81.TabIndex = 1495
        Me.Button81.TabStop = False
        Me.Button81.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.Color.White
        Me.Button82.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button82.Location = New System.Drawing.Point(835, 427)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(55, 40)
        Me.Button82.TabIndex = 1494
        Me.Button82.TabStop = False
        Me.Button82.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button82.UseVisualStyleBackColor = False
        '
        'Button83
        '
        Me.Button83.BackColor = System.Drawing.Color.White
        Me.Button83.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button83.Location = New System.Drawing.Point(725, 427)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(55, 40)
        Me.Button83.TabIndex = 1493
        Me.Button83.TabStop = False
        Me.Button83.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button83.UseVisualStyleBackColor = False
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.Color.White
        Me.Button84.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button84.Location = New System.Drawing.Point(615, 427)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(55, 40)
        Me.Button84.TabIndex = 1492
        Me.Button84.TabStop = False
        Me.Button84.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button84.UseVisualStyleBackColor = False
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.Color.White
        Me.Button85.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button85.Location = New System.Drawing.Point(505, 427)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(55, 40)
        Me.Button85.TabIndex = 1491
        Me.Button85.TabStop = False
        Me.Button85.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button85.UseVisualStyleBackColor = False
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.White
        Me.Button86.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button86.Location = New System.Drawing.Point(395, 427)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(55, 40)
        Me.Button86.TabIndex = 1490
        Me.Button86.TabStop = False
        Me.Button86.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button86.UseVisualStyleBackColor = False
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.White
        Me.Button87.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button87.Location = New System.Drawing.Point(285, 427)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(55, 40)
        Me.Button87.TabIndex = 1489
        Me.Button87.TabStop = False
        Me.Button87.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.White
        Me.Button77.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button77.Location = New System.Drawing.Point(1000, 67)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(55, 40)
        Me.Button77.TabIndex = 1488
        Me.Button77.TabStop = False
        Me.Button77.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button77.UseVisualStyleBackColor = False
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.White
        Me.Button78.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button78.Location = New System.Drawing.Point(945, 67)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(55, 40)
        Me.Button78.TabIndex = 1487
        Me.Button78.TabStop = False
        Me.Button78.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.White
        Me.Button79.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button79.Location = New System.Drawing.Point(890, 67)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(55, 40)
        Me.Button79.TabIndex = 1486
        Me.Button79.TabStop = False
        Me.Button79.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.White
        Me.Button68.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button68.Location = New System.Drawing.Point(175, 387)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(55, 40)
        Me.Button68.TabIndex = 1485
        Me.Button68.TabStop = False
        Me.Button68.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.White
        Me.Button69.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button69.Location = New System.Drawing.Point(1000, 387)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(55, 40)
        Me.Button69.TabIndex = 1484
        Me.Button69.TabStop = False
        Me.Button69.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.White
        Me.Button70.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button70.Location = New System.Drawing.Point(945, 387)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(55, 40)
        Me.Button70.TabIndex = 1483
        Me.Button70.TabStop = False
        Me.Button70.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.White
        Me.Button71.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button71.Location = New System.Drawing.Point(890, 387)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(55, 40)
        Me.Button71.TabIndex = 1482
        Me.Button71.TabStop = False
        Me.Button71.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.White
        Me.Button72.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button72.Location = New System.Drawing.Point(780, 387)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(55, 40)
        Me.Button72.TabIndex = 1481
        Me.Button72.TabStop = False
        Me.Button72.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.White
        Me.Button73.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button73.Location = New System.Drawing.Point(670, 387)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(55, 40)
        Me.Button73.TabIndex = 1480
        Me.Button73.TabStop = False
        Me.Button73.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.White
        Me.Button74.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button74.Location = New System.Drawing.Point(560, 387)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(55, 40)
        Me.Button74.TabIndex = 1479
        Me.Button74.TabStop = False
        Me.Button74.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.White
        Me.Button75.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button75.Location = New System.Drawing.Point(340, 387)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(55, 40)
        Me.Button75.TabIndex = 1478
        Me.Button75.TabStop = False
        Me.Button75.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button75.UseVisualStyleBackColor = False
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.Color.White
        Me.Button76.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button76.Location = New System.Drawing.Point(450, 387)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(55, 40)
        Me.Button76.TabIndex = 1477
        Me.Button76.TabStop = False
        Me.Button76.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button76.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.White
        Me.Button60.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button60.Location = New System.Drawing.Point(120, 347)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(55, 40)
        Me.Button60.TabIndex = 1476
        Me.Button60.TabStop = False
        Me.Button60.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.White
        Me.Button61.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.Location = New System.Drawing.Point(230, 347)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(55, 40)
        Me.Button61.TabIndex = 1475
        Me.Button61.TabStop = False
        Me.Button61.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.White
        Me.Button62.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.Location = New System.Drawing.Point(835, 347)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(55, 40)
        Me.Button62.TabIndex = 1474
        Me.Button62.TabStop = False
        Me.Button62.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.White
        Me.Button63.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.Location = New System.Drawing.Point(725, 347)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(55, 40)
        Me.Button63.TabIndex = 1473
        Me.Button63.TabStop = False
        Me.Button63.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.White
        Me.Button64.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button64.Location = New System.Drawing.Point(615, 347)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(55, 40)
        Me.Button64.TabIndex = 1472
        Me.Button64.TabStop = False
        Me.Button64.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.White
        Me.Button65.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.Location = New System.Drawing.Point(505, 347)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(55, 40)
        Me.Button65.TabIndex = 1471
        Me.Button65.TabStop = False
        Me.Button65.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.White
        Me.Button66.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button66.Location = New System.Drawing.Point(395, 347)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(55, 40)
        Me.Button66.TabIndex = 1470
        Me.Button66.TabStop = False
        Me.Button66.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.White
        Me.Button67.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button67.Location = New System.Drawing.Point(285, 347)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(55, 40)
        Me.Button67.TabIndex = 1469
        Me.Button67.TabStop = False
        Me.Button67.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.White
        Me.Button59.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button59.Location = New System.Drawing.Point(175, 307)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(55, 40)
        Me.Button59.TabIndex = 1468
        Me.Button59.TabStop = False
        Me.Button59.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.White
        Me.Button51.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.Location = New System.Drawing.Point(1000, 307)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(55, 40)
        Me.Button51.TabIndex = 1467
        Me.Button51.TabStop = False
        Me.Button51.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.White
        Me.Button52.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.Location = New System.Drawing.Point(945, 307)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(55, 40)
        Me.Button52.TabIndex = 1466
        Me.Button52.TabStop = False
        Me.Button52.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.White
        Me.Button53.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.Location = New System.Drawing.Point(890, 307)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(55, 40)
        Me.Button53.TabIndex = 1465
        Me.Button53.TabStop = False
        Me.Button53.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.White
        Me.Button54.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.Location = New System.Drawing.Point(780, 307)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(55, 40)
        Me.Button54.TabIndex = 1464
        Me.Button54.TabStop = False
        Me.Button54.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.White
        Me.Button55.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.Location = New System.Drawing.Point(670, 307)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(55, 40)
        Me.Button55.TabIndex = 1463
        Me.Button55.TabStop = False
        Me.Button55.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.White
        Me.Button56.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.Location = New System.Drawing.Point(560, 307)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(55, 40)
        Me.Button56.TabIndex = 1462
        Me.Button56.TabStop = False
        Me.Button56.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.White
        Me.Button57.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button57.Location = New System.Drawing.Point(340, 308)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(55, 40)
        Me.Button57.TabIndex = 1461
        Me.Button57.TabStop = False
        Me.Button57.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.White
        Me.Button58.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.Location = New System.Drawing.Point(450, 307)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(55, 40)
        Me.Button58.TabIndex = 1460
        Me.Button58.TabStop = False
        Me.Button58.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.White
        Me.Button50.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.Location = New System.Drawing.Point(120, 267)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(55, 40)
        Me.Button50.TabIndex = 1459
        Me.Button50.TabStop = False
        Me.Button50.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.White
        Me.Button43.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.Location = New System.Drawing.Point(230, 267)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(55, 40)
        Me.Button43.TabIndex = 1458
        Me.Button43.TabStop = False
        Me.Button43.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.White
        Me.Button44.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.Location = New System.Drawing.Point(835, 267)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(55, 40)
        Me.Button44.TabIndex = 1457
        Me.Button44.TabStop = False
        Me.Button44.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.White
        Me.Button45.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.Location = New System.Drawing.Point(725, 267)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(55, 40)
        Me.Button45.TabIndex = 1456
        Me.Button45.TabStop = False
        Me.Button45.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.White
        Me.Button46.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.Location = New System.Drawing.Point(615, 267)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(55, 40)
        Me.Button46.TabIndex = 1455
        Me.Button46.TabStop = False
        Me.Button46.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.White
        Me.Button47.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.Location = New System.Drawing.Point(505, 267)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(55, 40)
        Me.Button47.TabIndex = 1454
        Me.Button47.TabStop = False
        Me.Button47.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.White
        Me.Button48.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.Location = New System.Drawing.Point(395, 267)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(55, 40)
        Me.Button48.TabIndex = 1453
        Me.Button48.TabStop = False
        Me.Button48.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.White
        Me.Button49.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.Location = New System.Drawing.Point(285, 267)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(55, 40)
        Me.Button49.TabIndex = 1452
        Me.Button49.TabStop = False
        Me.Button49.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.White
        Me.Button42.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.Location = New System.Drawing.Point(65, 387)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(55, 40)
        Me.Button42.TabIndex = 1451
        Me.Button42.TabStop = False
        Me.Button42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.White
        Me.Button41.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.Location = New System.Drawing.Point(65, 307)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(55, 40)
        Me.Button41.TabIndex = 1450
        Me.Button41.TabStop = False
        Me.Button41.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.White
        Me.Button38.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.Location = New System.Drawing.Point(1000, 227)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(55, 40)
        Me.Button38.TabIndex = 1449
        Me.Button38.TabStop = False
        Me.Button38.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.White
        Me.Button39.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.Location = New System.Drawing.Point(945, 227)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(55, 40)
        Me.Button39.TabIndex = 1448
        Me.Button39.TabStop = False
        Me.Button39.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.White
    End Sub
End Class
