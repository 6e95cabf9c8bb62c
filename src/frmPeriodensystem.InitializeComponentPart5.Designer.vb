Partial Class frmPeriodensystem
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.bt91.Size = New System.Drawing.Size(50, 50)
        Me.bt91.TabIndex = 90
        Me.bt91.Text = "Pa"
        Me.bt91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt91.UseVisualStyleBackColor = False
        '
        'lbl93b
        '
        Me.lbl93b.AutoSize = True
        Me.lbl93b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl93b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl93b.Location = New System.Drawing.Point(419, 549)
        Me.lbl93b.Name = "lbl93b"
        Me.lbl93b.Size = New System.Drawing.Size(40, 14)
        Me.lbl93b.TabIndex = 410
        Me.lbl93b.Text = "22,989"
        Me.lbl93b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label271.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.Location = New System.Drawing.Point(419, 521)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(19, 14)
        Me.Label271.TabIndex = 409
        Me.Label271.Text = "93"
        '
        'bt93
        '
        Me.bt93.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt93.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt93.Location = New System.Drawing.Point(415, 517)
        Me.bt93.Name = "bt93"
        Me.bt93.Size = New System.Drawing.Size(50, 50)
        Me.bt93.TabIndex = 92
        Me.bt93.Text = "Np"
        Me.bt93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt93.UseVisualStyleBackColor = False
        '
        'lbl90b
        '
        Me.lbl90b.AutoSize = True
        Me.lbl90b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl90b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl90b.Location = New System.Drawing.Point(267, 549)
        Me.lbl90b.Name = "lbl90b"
        Me.lbl90b.Size = New System.Drawing.Size(40, 14)
        Me.lbl90b.TabIndex = 407
        Me.lbl90b.Text = "22,989"
        Me.lbl90b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label273.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.Location = New System.Drawing.Point(267, 521)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(19, 14)
        Me.Label273.TabIndex = 406
        Me.Label273.Text = "90"
        '
        'bt90
        '
        Me.bt90.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt90.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt90.Location = New System.Drawing.Point(265, 517)
        Me.bt90.Name = "bt90"
        Me.bt90.Size = New System.Drawing.Size(50, 50)
        Me.bt90.TabIndex = 89
        Me.bt90.Text = "Th"
        Me.bt90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt90.UseVisualStyleBackColor = False
        '
        'Label274
        '
        Me.Label274.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.Location = New System.Drawing.Point(78, 35)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(25, 39)
        Me.Label274.TabIndex = 447
        Me.Label274.Text = " I. H"
        Me.ToolTip.SetToolTip(Me.Label274, "1. Hauptgruppe")
        '
        'Label275
        '
        Me.Label275.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label275.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.Location = New System.Drawing.Point(128, 86)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(25, 39)
        Me.Label275.TabIndex = 448
        Me.Label275.Text = "II. H"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label275, "2. Hauptgruppe")
        '
        'Label276
        '
        Me.Label276.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.Location = New System.Drawing.Point(180, 182)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(25, 39)
        Me.Label276.TabIndex = 449
        Me.Label276.Text = "III. N"
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label276, "3. Nebengruppe")
        '
        'Label277
        '
        Me.Label277.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(226, 184)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(35, 39)
        Me.Label277.TabIndex = 450
        Me.Label277.Text = "IV. N"
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label277, "4. Nebengruppe")
        '
        'Label191
        '
        Me.Label191.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(775, 86)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(31, 39)
        Me.Label191.TabIndex = 459
        Me.Label191.Text = "V. H"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label191, "5. Hauptgruppe")
        '
        'Label192
        '
        Me.Label192.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(726, 86)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(29, 39)
        Me.Label192.TabIndex = 458
        Me.Label192.Text = "IV. H"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label192, "4. Hauptgruppe")
        '
        'Label278
        '
        Me.Label278.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.Location = New System.Drawing.Point(674, 86)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(31, 39)
        Me.Label278.TabIndex = 457
        Me.Label278.Text = " III. H"
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label278, "3. Hauptgruppe")
        '
        'Label279
        '
        Me.Label279.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label279.Location = New System.Drawing.Point(871, 86)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(38, 39)
        Me.Label279.TabIndex = 461
        Me.Label279.Text = "VII. H"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label279, "7. Hauptgruppe")
        '
        'Label280
        '
        Me.Label280.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.Location = New System.Drawing.Point(826, 86)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(29, 39)
        Me.Label280.TabIndex = 460
        Me.Label280.Text = "VI. H"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label280, "6. Hauptgruppe")
        '
        'Label281
        '
        Me.Label281.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(919, 35)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(38, 39)
        Me.Label281.TabIndex = 462
        Me.Label281.Text = "VIII.   H"
        Me.ToolTip.SetToolTip(Me.Label281, "8. Hauptgruppe")
        '
        'Label284
        '
        Me.Label284.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label284.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.Location = New System.Drawing.Point(37, 91)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(25, 19)
        Me.Label284.TabIndex = 465
        Me.Label284.Text = "1"
        Me.ToolTip.SetToolTip(Me.Label284, "Periode 1")
        '
        'Label285
        '
        Me.Label285.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label285.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.Location = New System.Drawing.Point(37, 141)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(25, 19)
        Me.Label285.TabIndex = 466
        Me.Label285.Text = "2"
        Me.ToolTip.SetToolTip(Me.Label285, "Periode 2")
        '
        'Label286
        '
        Me.Label286.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label286.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.Location = New System.Drawing.Point(37, 190)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(25, 19)
        Me.Label286.TabIndex = 467
        Me.Label286.Text = "3"
        Me.ToolTip.SetToolTip(Me.Label286, "Periode 3")
        '
        'Label287
        '
        Me.Label287.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label287.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.Location = New System.Drawing.Point(37, 239)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(25, 19)
        Me.Label287.TabIndex = 468
        Me.Label287.Text = "4"
        Me.ToolTip.SetToolTip(Me.Label287, "Periode 4")
        '
        'Label288
        '
        Me.Label288.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label288.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label288.Location = New System.Drawing.Point(37, 288)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(25, 19)
        Me.Label288.TabIndex = 469
        Me.Label288.Text = "5"
        Me.ToolTip.SetToolTip(Me.Label288, "Periode 5")
        '
        'Label289
        '
        Me.Label289.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label289.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label289.Location = New System.Drawing.Point(37, 337)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(25, 19)
        Me.Label289.TabIndex = 470
        Me.Label289.Text = "6"
        Me.ToolTip.SetToolTip(Me.Label289, "Periode 6")
        '
        'Label290
        '
        Me.Label290.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label290.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.Location = New System.Drawing.Point(37, 386)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(25, 19)
        Me.Label290.TabIndex = 471
        Me.Label290.Text = "7"
        Me.ToolTip.SetToolTip(Me.Label290, "Periode 7")
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(264, 430)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 19)
        Me.Label7.TabIndex = 472
        Me.Label7.Text = "*Lanthanide"
        Me.ToolTip.SetToolTip(Me.Label7, "Periode 1")
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(264, 499)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 19)
        Me.Label8.TabIndex = 473
        Me.Label8.Text = "**Aktinide"
        Me.ToolTip.SetToolTip(Me.Label8, "Periode 1")
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(274, 185)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 39)
        Me.Label3.TabIndex = 451
        Me.Label3.Text = " V. N"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label3, "5. Nebengruppe")
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(323, 186)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 39)
        Me.Label4.TabIndex = 452
        Me.Label4.Text = "VI. N"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label4, "6. Nebengruppe")
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(372, 185)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 39)
        Me.Label5.TabIndex = 453
        Me.Label5.Text = "VII. N"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label5, "7. Nebengruppe")
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(467, 185)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 39)
        Me.Label6.TabIndex = 454
        Me.Label6.Text = "VIII. N"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label6, "8. Nebengruppe")
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(565, 186)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 39)
        Me.Label9.TabIndex = 455
        Me.Label9.Text = "    I.    N"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label9, "1. Nebengruppe")
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(624, 185)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 39)
        Me.Label10.TabIndex = 456
        Me.Label10.Text = " II.   N"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Label10, "2. Nebengruppe")
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(7, 442)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 35)
        Me.Label33.TabIndex = 480
        Me.Label33.Text = "Eigenschaften der Oxide:"
        Me.ToolTip.SetToolTip(Me.Label33, "Periode 1")
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(45, 481)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(58, 19)
        Me.Label34.TabIndex = 481
        Me.Label34.Text = "basisch"
        Me.ToolTip.SetToolTip(Me.Label34, "Periode 1")
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(46, 511)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(70, 19)
        Me.Label37.TabIndex = 482
        Me.Label37.Text = "amphoter"
        Me.ToolTip.SetToolTip(Me.Label37, "Periode 1")
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(45, 534)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(44, 19)
        Me.Label38.TabIndex = 483
        Me.Label38.Text = "sauer"
        Me.ToolTip.SetToolTip(Me.Label38, "Periode 1")
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label61.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(45, 549)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(69, 19)
        Me.Label61.TabIndex = 484
        Me.Label61.Text = "Edelgase"
        Me.ToolTip.SetToolTip(Me.Label61, "Periode 1")
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label64.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(129, 458)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(105, 19)
        Me.Label64.TabIndex = 488
        Me.Label64.Text = "Ordnungszahl"
        Me.ToolTip.SetToolTip(Me.Label64, "Periode 1")
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label67.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(124, 550)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(139, 19)
        Me.Label67.TabIndex = 489
        Me.Label67.Text = "relative Atommasse"
        Me.ToolTip.SetToolTip(Me.Label67, "Periode 1")
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label68.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(202, 504)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(57, 19)
        Me.Label68.TabIndex = 490
        Me.Label68.Text = "Symbol"
        Me.ToolTip.SetToolTip(Me.Label68, "Periode 1")
        '
        'Label282
        '
        Me.Label282.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.Location = New System.Drawing.Point(1, 43)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(70, 22)
        Me.Label282.TabIndex = 463
        Me.Label282.Text = "Gruppe"
        '
        'Label283
        '
        Me.Label283.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.Location = New System.Drawing.Point(2, 62)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(70, 22)
        Me.Label283.TabIndex = 464
        Me.Label283.Text = "Periode"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(10, 475)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(33, 15)
        Me.Label15.TabIndex = 474
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(10, 490)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(33, 15)
        Me.Label16.TabIndex = 475
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(10, 520)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(33, 15)
        Me.Label17.TabIndex = 477
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Yellow
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(10, 505)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(33, 15)
        Me.Label18.TabIndex = 476
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Silver
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(10, 550)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(33, 15)
        Me.Label31.TabIndex = 479
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Red
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Location = New System.Drawing.Point(10, 535)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(33, 15)
        Me.Label32.TabIndex = 478
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Red
        Me.Label62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(145, 521)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(40, 14)
        Me.Label62.TabIndex = 487
        Me.Label62.Text = "15,999"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Red
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(143, 494)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(13, 14)
        Me.Label63.TabIndex = 486
        Me.Label63.Text = "8"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(139, 489)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(50, 50)
        Me.Button1.TabIndex = 485
        Me.Button1.TabStop = False
        Me.Button1.Text = "O"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label93.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(468, 329)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(19, 14)
        Me.Label93.TabIndex = 492
        Me.Label93.Text = "77"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditElementeToolStripMenuItem, Me.EntdeckerDerElementeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(969, 24)
        Me.MenuStrip1.TabIndex = 493
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'EditElementeToolStripMenuItem
        '
        Me.EditElementeToolStripMenuItem.Name = "EditElementeToolStripMenuItem"
        Me.EditElementeToolStripMenuItem.Size = New System.Drawing.Size(214, 20)
        Me.EditElementeToolStripMenuItem.Text = "Eigenschaften der Elemente editieren"
        '
        'EntdeckerDerElementeToolStripMenuItem
        '
        Me.EntdeckerDerElementeToolStripMenuItem.Name = "EntdeckerDerElementeToolStripMenuItem"
        Me.EntdeckerDerElementeToolStripMenuItem.Size = New System.Drawing.Size(143, 20)
        Me.EntdeckerDerElementeToolStripMenuItem.Text = "Entdecker der Elemente"
        '
        'lbl112b
        '
        Me.lbl112b.AutoSize = True
        Me.lbl112b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl112b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl112b.Location = New System.Drawing.Point(619, 407)
        Me.lbl112b.Name = "lbl112b"
        Me.lbl112b.Size = New System.Drawing.Size(40, 14)
        Me.lbl112b.TabIndex = 494
        Me.lbl112b.Text = "22,989"
        Me.lbl112b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'FileSystemWatcher1
        '
        Me.FileSystemWatcher1.EnableRaisingEvents = True
        Me.FileSystemWatcher1.SynchronizingObject = Me
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(148, 475)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(2, 13)
        Me.Label11.TabIndex = 495
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(160, 539)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(2, 13)
        Me.Label12.TabIndex = 496
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(190, 513)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label13.Size = New System.Drawing.Size(13, 2)
        Me.Label13.TabIndex = 497
        '
        'frmPeriodensystem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(969, 570)
        Me.Controls.Add(Me.Label13)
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
        Me.Controls.Add(Me.Label280)
        Me.Controls.Add(Me.Label191)
        Me.Controls.Add(Me.Label192)
        Me.Controls.Add(Me.Label278)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label277)
        Me.Controls.Add(Me.Label276)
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
        Me.Controls.Add(Me.bt60)
        Me.Controls.Add(Me.lbl62b)
        Me.Controls.Add(Me.Label159)
        Me.Controls.Add(Me.bt62)
        Me.Controls.Add(Me.lbl63b)
        Me.Controls.Add(Me.Label161)

    End Sub
End Class
