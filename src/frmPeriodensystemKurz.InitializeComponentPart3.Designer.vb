Partial Class frmPeriodensystemKurz
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Button40
        '
        Me.Button40.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.Location = New System.Drawing.Point(890, 227)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(55, 40)
        Me.Button40.TabIndex = 1447
        Me.Button40.TabStop = False
        Me.Button40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.White
        Me.Button37.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.Location = New System.Drawing.Point(780, 227)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(55, 40)
        Me.Button37.TabIndex = 1446
        Me.Button37.TabStop = False
        Me.Button37.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.White
        Me.Button36.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.Location = New System.Drawing.Point(670, 227)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(55, 40)
        Me.Button36.TabIndex = 1445
        Me.Button36.TabStop = False
        Me.Button36.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.White
        Me.Button35.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.Location = New System.Drawing.Point(560, 227)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(55, 40)
        Me.Button35.TabIndex = 1444
        Me.Button35.TabStop = False
        Me.Button35.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.White
        Me.Button34.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.Location = New System.Drawing.Point(340, 227)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(55, 40)
        Me.Button34.TabIndex = 1443
        Me.Button34.TabStop = False
        Me.Button34.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.White
        Me.Button33.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.Location = New System.Drawing.Point(175, 227)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(55, 40)
        Me.Button33.TabIndex = 1442
        Me.Button33.TabStop = False
        Me.Button33.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.White
        Me.Button32.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(450, 227)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(55, 40)
        Me.Button32.TabIndex = 1441
        Me.Button32.TabStop = False
        Me.Button32.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.White
        Me.Button31.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.Location = New System.Drawing.Point(1000, 107)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(55, 40)
        Me.Button31.TabIndex = 1440
        Me.Button31.TabStop = False
        Me.Button31.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.White
        Me.Button29.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.Location = New System.Drawing.Point(945, 147)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(55, 40)
        Me.Button29.TabIndex = 1439
        Me.Button29.TabStop = False
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.White
        Me.Button30.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.Location = New System.Drawing.Point(1000, 147)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(55, 40)
        Me.Button30.TabIndex = 1438
        Me.Button30.TabStop = False
        Me.Button30.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.White
        Me.Button28.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.Location = New System.Drawing.Point(230, 187)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(55, 40)
        Me.Button28.TabIndex = 1437
        Me.Button28.TabStop = False
        Me.Button28.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.White
        Me.Button21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.Location = New System.Drawing.Point(945, 107)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(55, 40)
        Me.Button21.TabIndex = 1436
        Me.Button21.TabStop = False
        Me.Button21.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.White
        Me.Button22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.Location = New System.Drawing.Point(835, 187)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(55, 40)
        Me.Button22.TabIndex = 1435
        Me.Button22.TabStop = False
        Me.Button22.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.White
        Me.Button23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.Location = New System.Drawing.Point(725, 187)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(55, 40)
        Me.Button23.TabIndex = 1434
        Me.Button23.TabStop = False
        Me.Button23.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.White
        Me.Button24.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.Location = New System.Drawing.Point(615, 187)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(55, 40)
        Me.Button24.TabIndex = 1433
        Me.Button24.TabStop = False
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.White
        Me.Button25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.Location = New System.Drawing.Point(505, 187)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(55, 40)
        Me.Button25.TabIndex = 1432
        Me.Button25.TabStop = False
        Me.Button25.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.White
        Me.Button26.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.Location = New System.Drawing.Point(395, 187)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(55, 40)
        Me.Button26.TabIndex = 1431
        Me.Button26.TabStop = False
        Me.Button26.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.White
        Me.Button27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.Location = New System.Drawing.Point(285, 187)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(55, 40)
        Me.Button27.TabIndex = 1430
        Me.Button27.TabStop = False
        Me.Button27.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.White
        Me.Button14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(890, 147)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(55, 40)
        Me.Button14.TabIndex = 1429
        Me.Button14.TabStop = False
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.White
        Me.Button15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(780, 147)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(55, 40)
        Me.Button15.TabIndex = 1428
        Me.Button15.TabStop = False
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.White
        Me.Button16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(670, 147)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(55, 40)
        Me.Button16.TabIndex = 1427
        Me.Button16.TabStop = False
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.White
        Me.Button17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(560, 147)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(55, 40)
        Me.Button17.TabIndex = 1426
        Me.Button17.TabStop = False
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.White
        Me.Button18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(450, 147)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(55, 40)
        Me.Button18.TabIndex = 1425
        Me.Button18.TabStop = False
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.White
        Me.Button19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(340, 147)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(55, 40)
        Me.Button19.TabIndex = 1424
        Me.Button19.TabStop = False
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.White
        Me.Button20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(230, 147)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(55, 40)
        Me.Button20.TabIndex = 1423
        Me.Button20.TabStop = False
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(728, 91)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(101, 13)
        Me.Label20.TabIndex = 1422
        Me.Label20.Text = "Hauptgr.   Nebengr."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(619, 90)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(101, 13)
        Me.Label10.TabIndex = 1420
        Me.Label10.Text = "Hauptgr.   Nebengr."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(509, 91)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 13)
        Me.Label6.TabIndex = 1418
        Me.Label6.Text = "Hauptgr.   Nebengr."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(398, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 13)
        Me.Label4.TabIndex = 1416
        Me.Label4.Text = "Hauptgr.   Nebengr."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(834, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 13)
        Me.Label3.TabIndex = 1414
        Me.Label3.Text = "Hauptgr.    Nebengruppe"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.White
        Me.Button10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(890, 107)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(55, 40)
        Me.Button10.TabIndex = 1413
        Me.Button10.TabStop = False
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.White
        Me.Button11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(780, 107)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(55, 40)
        Me.Button11.TabIndex = 1412
        Me.Button11.TabStop = False
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.White
        Me.Button12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(670, 107)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(55, 40)
        Me.Button12.TabIndex = 1411
        Me.Button12.TabStop = False
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.White
        Me.Button13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(560, 107)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(55, 40)
        Me.Button13.TabIndex = 1410
        Me.Button13.TabStop = False
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.White
        Me.Button9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(450, 107)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(55, 40)
        Me.Button9.TabIndex = 1409
        Me.Button9.TabStop = False
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(289, 91)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(101, 13)
        Me.Label13.TabIndex = 1408
        Me.Label13.Text = "Hauptgr.   Nebengr."
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.White
        Me.Button8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(340, 107)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(55, 40)
        Me.Button8.TabIndex = 1406
        Me.Button8.TabStop = False
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Button7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(230, 107)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(55, 40)
        Me.Button7.TabIndex = 1405
        Me.Button7.TabStop = False
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(65, 227)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(55, 40)
        Me.Button6.TabIndex = 1404
        Me.Button6.TabStop = False
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(120, 187)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(55, 40)
        Me.Button5.TabIndex = 1403
        Me.Button5.TabStop = False
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(120, 147)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(55, 40)
        Me.Button4.TabIndex = 1402
        Me.Button4.TabStop = False
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(120, 107)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(55, 40)
        Me.Button3.TabIndex = 1401
        Me.Button3.TabStop = False
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(176, 91)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 13)
        Me.Label12.TabIndex = 1399
        Me.Label12.Text = "Hauptgr.    Nebengr."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(66, 53)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 13)
        Me.Label11.TabIndex = 1398
        Me.Label11.Text = "Hauptgr.    Nebengr."
        '
        'lbl112b
        '
        Me.lbl112b.AutoSize = True
        Me.lbl112b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl112b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl112b.Location = New System.Drawing.Point(234, 493)
        Me.lbl112b.Name = "lbl112b"
        Me.lbl112b.Size = New System.Drawing.Size(40, 14)
        Me.lbl112b.TabIndex = 1397
        Me.lbl112b.Text = "22,989"
        Me.lbl112b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label93.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(949, 351)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(19, 14)
        Me.Label93.TabIndex = 1395
        Me.Label93.Text = "77"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Red
        Me.Label62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(153, 577)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(40, 14)
        Me.Label62.TabIndex = 1391
        Me.Label62.Text = "15,999"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Red
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(153, 561)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(13, 14)
        Me.Label63.TabIndex = 1390
        Me.Label63.Text = "8"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(149, 556)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(55, 40)
        Me.Button1.TabIndex = 1389
        Me.Button1.TabStop = False
        Me.Button1.Text = "O"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Silver
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(6, 620)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(33, 15)
        Me.Label31.TabIndex = 1383
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Red
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Location = New System.Drawing.Point(6, 606)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(33, 15)
        Me.Label32.TabIndex = 1382
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(6, 592)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(33, 15)
        Me.Label17.TabIndex = 1381
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Yellow
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(6, 578)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(33, 15)
        Me.Label18.TabIndex = 1380
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(6, 564)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(33, 15)
        Me.Label16.TabIndex = 1379
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(6, 549)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(33, 15)
        Me.Label15.TabIndex = 1378
        '
        'Label282
        '
        Me.Label282.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.Location = New System.Drawing.Point(2, 34)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(70, 22)
        Me.Label282.TabIndex = 1367
        Me.Label282.Text = "Gruppe"
        '
        'lbl103b
        '
        Me.lbl103b.AutoSize = True
        Me.lbl103b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl103b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl103b.Location = New System.Drawing.Point(1005, 617)
        Me.lbl103b.Name = "lbl103b"
        Me.lbl103b.Size = New System.Drawing.Size(40, 14)
        Me.lbl103b.TabIndex = 1363
        Me.lbl103b.Text = "22,989"
        Me.lbl103b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label247.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.Location = New System.Drawing.Point(1003, 598)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(25, 14)
        Me.Label247.TabIndex = 1362
        Me.Label247.Text = "103"
        '
        'bt103
        '
        Me.bt103.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt103.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt103.Location = New System.Drawing.Point(1000, 594)
        Me.bt103.Name = "bt103"
        Me.bt103.Size = New System.Drawing.Size(55, 40)
        Me.bt103.TabIndex = 102
        Me.bt103.Text = "Lr"
        Me.bt103.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt103.UseVisualStyleBackColor = False
        '
        'lbl102b
        '
        Me.lbl102b.AutoSize = True
        Me.lbl102b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl102b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl102b.Location = New System.Drawing.Point(949, 617)
        Me.lbl102b.Name = "lbl102b"
        Me.lbl102b.Size = New System.Drawing.Size(34, 14)
        Me.lbl102b.TabIndex = 1360
        Me.lbl102b.Text = "1,008"
        Me.lbl102b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label249.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.Location = New System.Drawing.Point(947, 598)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(25, 14)
        Me.Label249.TabIndex = 1359
        Me.Label249.Text = "102"
        '
        'bt102
        '
        Me.bt102.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt102.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt102.Location = New System.Drawing.Point(945, 594)
        Me.bt102.Name = "bt102"
        Me.bt102.Size = New System.Drawing.Size(55, 40)
        Me.bt102.TabIndex = 101
        Me.bt102.Text = "No"
        Me.bt102.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt102.UseVisualStyleBackColor = False
        '
        'lbl98b
        '
        Me.lbl98b.AutoSize = True
        Me.lbl98b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl98b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl98b.Location = New System.Drawing.Point(729, 617)
        Me.lbl98b.Name = "lbl98b"
        Me.lbl98b.Size = New System.Drawing.Size(40, 14)
        Me.lbl98b.TabIndex = 1357
        Me.lbl98b.Text = "22,989"
        Me.lbl98b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label251.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(729, 598)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(19, 14)
        Me.Label251.TabIndex = 1356
        Me.Label251.Text = "98"
        '
        'bt98
        '
        Me.bt98.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt98.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt98.Location = New System.Drawing.Point(725, 594)
        Me.bt98.Name = "bt98"
        Me.bt98.Size = New System.Drawing.Size(55, 40)
        Me.bt98.TabIndex = 97
        Me.bt98.Text = "Cf"
        Me.bt98.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt98.UseVisualStyleBackColor = False
        '
        'lbl100b
        '
        Me.lbl100b.AutoSize = True
        Me.lbl100b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl100b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl100b.Location = New System.Drawing.Point(840, 617)
        Me.lbl100b.Name = "lbl100b"
        Me.lbl100b.Size = New System.Drawing.Size(40, 14)
        Me.lbl100b.TabIndex = 1354
        Me.lbl100b.Text = "22,989"
        Me.lbl100b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label253.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(837, 598)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(25, 14)
        Me.Label253.TabIndex = 1353
        Me.Label253.Text = "100"
        '
        'bt100
        '
        Me.bt100.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt100.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt100.Location = New System.Drawing.Point(835, 594)
        Me.bt100.Name = "bt100"
        Me.bt100.Size = New System.Drawing.Size(55, 40)
        Me.bt100.TabIndex = 99
        Me.bt100.Text = "Fm"
        Me.bt100.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt100.UseVisualStyleBackColor = False
        '
        'lbl101b
        '
        Me.lbl101b.AutoSize = True
        Me.lbl101b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl101b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl101b.Location = New System.Drawing.Point(894, 617)
        Me.lbl101b.Name = "lbl101b"
        Me.lbl101b.Size = New System.Drawing.Size(34, 14)
        Me.lbl101b.TabIndex = 1351
        Me.lbl101b.Text = "1,008"
        Me.lbl101b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label255.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(893, 598)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(25, 14)
        Me.Label255.TabIndex = 1350
        Me.Label255.Text = "101"
        '
        'bt101
        '
        Me.bt101.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt101.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt101.Location = New System.Drawing.Point(890, 594)
        Me.bt101.Name = "bt101"
        Me.bt101.Size = New System.Drawing.Size(55, 40)
        Me.bt101.TabIndex = 100
        Me.bt101.Text = "Md"
        Me.bt101.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt101.UseVisualStyleBackColor = False
        '
        'lbl99b
        '
        Me.lbl99b.AutoSize = True
        Me.lbl99b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl99b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl99b.Location = New System.Drawing.Point(784, 617)
        Me.lbl99b.Name = "lbl99b"
        Me.lbl99b.Size = New System.Drawing.Size(40, 14)
        Me.lbl99b.TabIndex = 1348
        Me.lbl99b.Text = "22,989"
        Me.lbl99b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label257.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(784, 598)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(19, 14)
        Me.Label257.TabIndex = 1347
        Me.Label257.Text = "99"
        '
        'bt99
        '
        Me.bt99.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt99.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt99.Location = New System.Drawing.Point(780, 594)
        Me.bt99.Name = "bt99"
        Me.bt99.Size = New System.Drawing.Size(55, 40)
        Me.bt99.TabIndex = 98
        Me.bt99.Text = "Es"
        Me.bt99.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt99.UseVisualStyleBackColor = False
        '
        'lbl97b
        '
        Me.lbl97b.AutoSize = True
        Me.lbl97b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl97b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl97b.Location = New System.Drawing.Point(674, 617)
        Me.lbl97b.Name = "lbl97b"
        Me.lbl97b.Size = New System.Drawing.Size(40, 14)
        Me.lbl97b.TabIndex = 1345
        Me.lbl97b.Text = "22,989"
        Me.lbl97b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label259.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.Location = New System.Drawing.Point(673, 598)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(19, 14)
        Me.Label259.TabIndex = 1344
        Me.Label259.Text = "97"
        '
        'bt97
        '
        Me.bt97.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt97.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt97.Location = New System.Drawing.Point(670, 594)
        Me.bt97.Name = "bt97"
        Me.bt97.Size = New System.Drawing.Size(55, 40)
        Me.bt97.TabIndex = 96
        Me.bt97.Text = "Bk"
        Me.bt97.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt97.UseVisualStyleBackColor = False
        '
        'lbl96b
        '
        Me.lbl96b.AutoSize = True
        Me.lbl96b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl96b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl96b.Location = New System.Drawing.Point(620, 617)
        Me.lbl96b.Name = "lbl96b"
        Me.lbl96b.Size = New System.Drawing.Size(34, 14)
        Me.lbl96b.TabIndex = 1342
        Me.lbl96b.Text = "1,008"
        Me.lbl96b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label261.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.Location = New System.Drawing.Point(619, 598)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(19, 14)
        Me.Label261.TabIndex = 1341
        Me.Label261.Text = "96"
        '
        'bt96
        '
        Me.bt96.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt96.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt96.Location = New System.Drawing.Point(615, 594)
        Me.bt96.Name = "bt96"
        Me.bt96.Size = New System.Drawing.Size(55, 40)
        Me.bt96.TabIndex = 95
        Me.bt96.Text = "Cm"
        Me.bt96.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt96.UseVisualStyleBackColor = False
        '
        'lbl92b
        '
        Me.lbl92b.AutoSize = True
        Me.lbl92b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl92b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl92b.Location = New System.Drawing.Point(399, 617)
        Me.lbl92b.Name = "lbl92b"
        Me.lbl92b.Size = New System.Drawing.Size(40, 14)
        Me.lbl92b.TabIndex = 1339
        Me.lbl92b.Text = "22,989"
        Me.lbl92b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label263.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.Location = New System.Drawing.Point(399, 598)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(19, 14)
        Me.Label263.TabIndex = 1338
        Me.Label263.Text = "92"
        '
        'bt92
        '
        Me.bt92.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt92.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt92.Location = New System.Drawing.Point(395, 594)
        Me.bt92.Name = "bt92"
        Me.bt92.Size = New System.Drawing.Size(55, 40)
        Me.bt92.TabIndex = 91
        Me.bt92.Text = "U"
        Me.bt92.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt92.UseVisualStyleBackColor = False
        '
        'lbl94b
        '
        Me.lbl94b.AutoSize = True
        Me.lbl94b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl94b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl94b.Location = New System.Drawing.Point(510, 617)
        Me.lbl94b.Name = "lbl94b"
        Me.lbl94b.Size = New System.Drawing.Size(40, 14)
        Me.lbl94b.TabIndex = 1336
        Me.lbl94b.Text = "22,989"
        Me.lbl94b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label265.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.Location = New System.Drawing.Point(509, 598)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(19, 14)
        Me.Label265.TabIndex = 1335
        Me.Label265.Text = "94"
        '
        'bt94
        '
        Me.bt94.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt94.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt94.Location = New System.Drawing.Point(505, 594)
        Me.bt94.Name = "bt94"
        Me.bt94.Size = New System.Drawing.Size(55, 40)
        Me.bt94.TabIndex = 93
        Me.bt94.Text = "Pu"
        Me.bt94.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt94.UseVisualStyleBackColor = False
        '
        'lbl95b
        '
        Me.lbl95b.AutoSize = True
        Me.lbl95b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl95b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl95b.Location = New System.Drawing.Point(564, 617)
        Me.lbl95b.Name = "lbl95b"
        Me.lbl95b.Size = New System.Drawing.Size(34, 14)
        Me.lbl95b.TabIndex = 1333
        Me.lbl95b.Text = "1,008"
        Me.lbl95b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label267.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.Location = New System.Drawing.Point(564, 598)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(19, 14)
        Me.Label267.TabIndex = 1332
        Me.Label267.Text = "95"
        '
        'bt95
        '
        Me.bt95.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt95.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt95.Location = New System.Drawing.Point(560, 594)
        Me.bt95.Name = "bt95"
        Me.bt95.Size = New System.Drawing.Size(55, 40)
        Me.bt95.TabIndex = 94
        Me.bt95.Text = "Am"
        Me.bt95.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt95.UseVisualStyleBackColor = False
        '
        'lbl91b
        '
        Me.lbl91b.AutoSize = True
        Me.lbl91b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl91b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl91b.Location = New System.Drawing.Point(344, 617)
        Me.lbl91b.Name = "lbl91b"
        Me.lbl91b.Size = New System.Drawing.Size(40, 14)
        Me.lbl91b.TabIndex = 1330
        Me.lbl91b.Text = "22,989"
        Me.lbl91b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label269.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label269.Location = New System.Drawing.Point(344, 598)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(19, 14)
        Me.Label269.TabIndex = 1329
        Me.Label269.Text = "91"
        '
        'bt91
        '
        Me.bt91.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt91.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt91.Location = New System.Drawing.Point(340, 594)
        Me.bt91.Name = "bt91"
        Me.bt91.Size = New System.Drawing.Size(55, 40)
        Me.bt91.TabIndex = 90
        Me.bt91.Text = "Pa"
        Me.bt91.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt91.UseVisualStyleBackColor = False
        '
        'lbl93b
        '
        Me.lbl93b.AutoSize = True
        Me.lbl93b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl93b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl93b.Location = New System.Drawing.Point(454, 617)
        Me.lbl93b.Name = "lbl93b"
        Me.lbl93b.Size = New System.Drawing.Size(40, 14)
        Me.lbl93b.TabIndex = 1327
        Me.lbl93b.Text = "22,989"
        Me.lbl93b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label271.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.Location = New System.Drawing.Point(454, 598)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(19, 14)
        Me.Label271.TabIndex = 1326
        Me.Label271.Text = "93"
        '
        'bt93
        '
        Me.bt93.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt93.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt93.Location = New System.Drawing.Point(450, 594)
        Me.bt93.Name = "bt93"
        Me.bt93.Size = New System.Drawing.Size(55, 40)
        Me.bt93.TabIndex = 92
        Me.bt93.Text = "Np"
        Me.bt93.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt93.UseVisualStyleBackColor = False
        '
        'lbl90b
        '
        Me.lbl90b.AutoSize = True
        Me.lbl90b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl90b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl90b.Location = New System.Drawing.Point(289, 617)
        Me.lbl90b.Name = "lbl90b"
        Me.lbl90b.Size = New System.Drawing.Size(40, 14)
        Me.lbl90b.TabIndex = 1324
        Me.lbl90b.Text = "22,989"
        Me.lbl90b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label273.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.Location = New System.Drawing.Point(288, 598)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(19, 14)
        Me.Label273.TabIndex = 1323
        Me.Label273.Text = "90"
        '
        'bt90
        '
        Me.bt90.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt90.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt90.Location = New System.Drawing.Point(285, 594)
        Me.bt90.Name = "bt90"
        Me.bt90.Size = New System.Drawing.Size(55, 40)
        Me.bt90.TabIndex = 89
        Me.bt90.Text = "Th"
        Me.bt90.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.bt90.UseVisualStyleBackColor = False
        '
        'lbl71b
        '
        Me.lbl71b.AutoSize = True
        Me.lbl71b.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl71b.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl71b.Location = New System.Drawing.Point(1004, 556)
        Me.lbl71b.Name = "lbl71b"
        Me.lbl71b.Size = New System.Drawing.Size(40, 14)
        Me.lbl71b.TabIndex = 1321
        Me.lbl71b.Text = "22,989"
        Me.lbl71b.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label235.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(1003, 538)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(19, 14)
        Me.Label235.TabIndex = 1320
        Me.Label235.Text = "71"
        '
        'bt71
        '
        Me.bt71.BackColor = System.Drawing.Color.PaleTurquoise
        Me.bt71.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt71.Location = New System.Drawing.Point(1000, 534)
        Me.bt71.Name = "bt71"

    End Sub

End Class
