Partial Class frmDreiecke
    Inherits System.Windows.Forms.Form

    'WICHTIG: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDreiecke))
        Me.btOben = New System.Windows.Forms.Button()
        Me.btUnten = New System.Windows.Forms.Button()
        Me.btRechts = New System.Windows.Forms.Button()
        Me.btLinks = New System.Windows.Forms.Button()
        Me.btPlus = New System.Windows.Forms.Button()
        Me.btMinus = New System.Windows.Forms.Button()
        Me.lblC = New System.Windows.Forms.Label()
        Me.lblB = New System.Windows.Forms.Label()
        Me.lblA = New System.Windows.Forms.Label()
        Me.lblNewColor = New System.Windows.Forms.Label()
        Me.btNormal = New System.Windows.Forms.Button()
        Me.btSchriftfarbe = New System.Windows.Forms.Button()
        Me.lblReg = New System.Windows.Forms.Label()
        Me.cbMSC = New System.Windows.Forms.CheckBox()
        Me.cbMSB = New System.Windows.Forms.CheckBox()
        Me.cbMSA = New System.Windows.Forms.CheckBox()
        Me.lblColMS = New System.Windows.Forms.Label()
        Me.btStart = New System.Windows.Forms.Button()
        Me.btGut = New System.Windows.Forms.Button()
        Me.btSchlecht = New System.Windows.Forms.Button()
        Me.btHelp = New System.Windows.Forms.Button()
        Me.btColorReset = New System.Windows.Forms.Button()
        Me.btBackground = New System.Windows.Forms.Button()
        Me.btClear = New System.Windows.Forms.Button()
        Me.cbEinheit = New System.Windows.Forms.ComboBox()
        Me.txtShiftY = New System.Windows.Forms.TextBox()
        Me.txtShiftX = New System.Windows.Forms.TextBox()
        Me.cbShift = New System.Windows.Forms.CheckBox()
        Me.ob2 = New System.Windows.Forms.RadioButton()
        Me.ob1 = New System.Windows.Forms.RadioButton()
        Me.lblVariante = New System.Windows.Forms.Label()
        Me.cbSHB = New System.Windows.Forms.CheckBox()
        Me.cbSHA = New System.Windows.Forms.CheckBox()
        Me.cbRI = New System.Windows.Forms.CheckBox()
        Me.cbRU = New System.Windows.Forms.CheckBox()
        Me.cbWHC = New System.Windows.Forms.CheckBox()
        Me.cbWHB = New System.Windows.Forms.CheckBox()
        Me.cbWHA = New System.Windows.Forms.CheckBox()
        Me.cbHC = New System.Windows.Forms.CheckBox()
        Me.cbHB = New System.Windows.Forms.CheckBox()
        Me.cbHA = New System.Windows.Forms.CheckBox()
        Me.lbl23 = New System.Windows.Forms.Label()
        Me.lbl22 = New System.Windows.Forms.Label()
        Me.lbl21 = New System.Windows.Forms.Label()
        Me.txtSHC = New System.Windows.Forms.TextBox()
        Me.cbSHC = New System.Windows.Forms.CheckBox()
        Me.lbl20 = New System.Windows.Forms.Label()
        Me.txtSHB = New System.Windows.Forms.TextBox()
        Me.lbl19 = New System.Windows.Forms.Label()
        Me.txtSHA = New System.Windows.Forms.TextBox()
        Me.lbl18 = New System.Windows.Forms.Label()
        Me.txtWHC = New System.Windows.Forms.TextBox()
        Me.lbl17 = New System.Windows.Forms.Label()
        Me.txtWHB = New System.Windows.Forms.TextBox()
        Me.lbl16 = New System.Windows.Forms.Label()
        Me.txtWHA = New System.Windows.Forms.TextBox()
        Me.lbl15 = New System.Windows.Forms.Label()
        Me.txtRI = New System.Windows.Forms.TextBox()
        Me.lbl14 = New System.Windows.Forms.Label()
        Me.txtRU = New System.Windows.Forms.TextBox()
        Me.lbl13 = New System.Windows.Forms.Label()
        Me.txtFA = New System.Windows.Forms.TextBox()
        Me.lbl12 = New System.Windows.Forms.Label()
        Me.txtUU = New System.Windows.Forms.TextBox()
        Me.lbl11 = New System.Windows.Forms.Label()
        Me.txtHC = New System.Windows.Forms.TextBox()
        Me.lbl10 = New System.Windows.Forms.Label()
        Me.txtHB = New System.Windows.Forms.TextBox()
        Me.lbl9 = New System.Windows.Forms.Label()
        Me.txtHA = New System.Windows.Forms.TextBox()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.txtWC = New System.Windows.Forms.TextBox()
        Me.cbWC = New System.Windows.Forms.CheckBox()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.txtWB = New System.Windows.Forms.TextBox()
        Me.cbWB = New System.Windows.Forms.CheckBox()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.txtWA = New System.Windows.Forms.TextBox()
        Me.cbWA = New System.Windows.Forms.CheckBox()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.lbl8a = New System.Windows.Forms.Label()
        Me.txtSC = New System.Windows.Forms.TextBox()
        Me.cbSC = New System.Windows.Forms.CheckBox()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.txtSB = New System.Windows.Forms.TextBox()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.cbSA = New System.Windows.Forms.CheckBox()
        Me.lblZaehler = New System.Windows.Forms.Label()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtSA = New System.Windows.Forms.TextBox()
        Me.cbSB = New System.Windows.Forms.CheckBox()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.lblBG = New System.Windows.Forms.PictureBox()
        Me.lbl7a = New System.Windows.Forms.Label()
        Me.lbl6a = New System.Windows.Forms.Label()
        Me.lbl5a = New System.Windows.Forms.Label()
        Me.lblSHC = New System.Windows.Forms.Label()
        Me.lblSHB = New System.Windows.Forms.Label()
        Me.lblSHA = New System.Windows.Forms.Label()
        Me.lblWHC = New System.Windows.Forms.Label()
        Me.lblWHB = New System.Windows.Forms.Label()
        Me.lblWHA = New System.Windows.Forms.Label()
        Me.lblRI = New System.Windows.Forms.Label()
        Me.lblRU = New System.Windows.Forms.Label()
        Me.lblFA = New System.Windows.Forms.Label()
        Me.lblUU = New System.Windows.Forms.Label()
        Me.lblHC = New System.Windows.Forms.Label()
        Me.lblHB = New System.Windows.Forms.Label()
        Me.lblHA = New System.Windows.Forms.Label()
        Me.lblWC = New System.Windows.Forms.Label()
        Me.lblWB = New System.Windows.Forms.Label()
        Me.lblWA = New System.Windows.Forms.Label()
        Me.lblSc = New System.Windows.Forms.Label()
        Me.lblSb = New System.Windows.Forms.Label()
        Me.lblSa = New System.Windows.Forms.Label()
        CType(Me.lblBG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btOben
        '
        Me.btOben.BackColor = System.Drawing.Color.Lime
        Me.btOben.Font = New System.Drawing.Font("Wingdings", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btOben.Location = New System.Drawing.Point(909, 542)
        Me.btOben.Name = "btOben"
        Me.btOben.Size = New System.Drawing.Size(16, 16)
        Me.btOben.TabIndex = 375
        Me.btOben.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip.SetToolTip(Me.btOben, "Verschiebt nach oben")
        Me.btOben.UseVisualStyleBackColor = False
        '
        'btUnten
        '
        Me.btUnten.BackColor = System.Drawing.Color.Red
        Me.btUnten.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btUnten.Location = New System.Drawing.Point(894, 542)
        Me.btUnten.Name = "btUnten"
        Me.btUnten.Size = New System.Drawing.Size(16, 16)
        Me.btUnten.TabIndex = 374
        Me.btUnten.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip.SetToolTip(Me.btUnten, "Verschiebt unten")
        Me.btUnten.UseVisualStyleBackColor = False
        '
        'btRechts
        '
        Me.btRechts.BackColor = System.Drawing.Color.Lime
        Me.btRechts.Font = New System.Drawing.Font("Wingdings", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btRechts.Location = New System.Drawing.Point(909, 523)
        Me.btRechts.Name = "btRechts"
        Me.btRechts.Size = New System.Drawing.Size(16, 16)
        Me.btRechts.TabIndex = 373
        Me.btRechts.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip.SetToolTip(Me.btRechts, "Verschiebt nach rechts")
        Me.btRechts.UseVisualStyleBackColor = False
        '
        'btLinks
        '
        Me.btLinks.BackColor = System.Drawing.Color.Red
        Me.btLinks.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btLinks.Location = New System.Drawing.Point(894, 523)
        Me.btLinks.Name = "btLinks"
        Me.btLinks.Size = New System.Drawing.Size(16, 16)
        Me.btLinks.TabIndex = 372
        Me.btLinks.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip.SetToolTip(Me.btLinks, "Verschiebt nach links")
        Me.btLinks.UseVisualStyleBackColor = False
        '
        'btPlus
        '
        Me.btPlus.BackColor = System.Drawing.Color.Lime
        Me.btPlus.Font = New System.Drawing.Font("Wingdings", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btPlus.Location = New System.Drawing.Point(795, 557)
        Me.btPlus.Name = "btPlus"
        Me.btPlus.Size = New System.Drawing.Size(16, 16)
        Me.btPlus.TabIndex = 371
        Me.btPlus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip.SetToolTip(Me.btPlus, "Vergrößert die Grafik")
        Me.btPlus.UseVisualStyleBackColor = False
        '
        'btMinus
        '
        Me.btMinus.BackColor = System.Drawing.Color.Red
        Me.btMinus.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btMinus.Location = New System.Drawing.Point(765, 557)
        Me.btMinus.Name = "btMinus"
        Me.btMinus.Size = New System.Drawing.Size(16, 16)
        Me.btMinus.TabIndex = 370
        Me.btMinus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip.SetToolTip(Me.btMinus, "Verkleinert die Grafik")
        Me.btMinus.UseVisualStyleBackColor = False
        '
        'lblC
        '
        Me.lblC.BackColor = System.Drawing.Color.Black
        Me.lblC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC.ForeColor = System.Drawing.Color.DimGray
        Me.lblC.Location = New System.Drawing.Point(138, 446)
        Me.lblC.Name = "lblC"
        Me.lblC.Size = New System.Drawing.Size(19, 19)
        Me.lblC.TabIndex = 366
        Me.lblC.Text = "C"
        Me.lblC.Visible = False
        '
        'lblB
        '
        Me.lblB.BackColor = System.Drawing.Color.Black
        Me.lblB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB.ForeColor = System.Drawing.Color.DimGray
        Me.lblB.Location = New System.Drawing.Point(98, 446)
        Me.lblB.Name = "lblB"
        Me.lblB.Size = New System.Drawing.Size(19, 19)
        Me.lblB.TabIndex = 365
        Me.lblB.Text = "B"
        Me.lblB.Visible = False
        '
        'lblA
        '
        Me.lblA.BackColor = System.Drawing.Color.Black
        Me.lblA.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA.ForeColor = System.Drawing.Color.DimGray
        Me.lblA.Location = New System.Drawing.Point(57, 446)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(19, 19)
        Me.lblA.TabIndex = 364
        Me.lblA.Text = "A"
        Me.lblA.Visible = False
        '
        'lblNewColor
        '
        Me.lblNewColor.Location = New System.Drawing.Point(767, 552)
        Me.lblNewColor.Name = "lblNewColor"
        Me.lblNewColor.Size = New System.Drawing.Size(78, 16)
        Me.lblNewColor.TabIndex = 369
        Me.lblNewColor.Visible = False
        '
        'btNormal
        '
        Me.btNormal.BackColor = System.Drawing.Color.Yellow
        Me.btNormal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNormal.Location = New System.Drawing.Point(8, 517)
        Me.btNormal.Name = "btNormal"
        Me.btNormal.Size = New System.Drawing.Size(87, 24)
        Me.btNormal.TabIndex = 368
        Me.btNormal.Text = "Normalgröße"
        Me.ToolTip.SetToolTip(Me.btNormal, "setzt auf Normalgröße zurück")
        Me.btNormal.UseVisualStyleBackColor = False
        '
        'btSchriftfarbe
        '
        Me.btSchriftfarbe.BackColor = System.Drawing.Color.Silver
        Me.btSchriftfarbe.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSchriftfarbe.Location = New System.Drawing.Point(261, 517)
        Me.btSchriftfarbe.Name = "btSchriftfarbe"
        Me.btSchriftfarbe.Size = New System.Drawing.Size(58, 45)
        Me.btSchriftfarbe.TabIndex = 367
        Me.btSchriftfarbe.Text = "Schrift farbe"
        Me.ToolTip.SetToolTip(Me.btSchriftfarbe, "Setzt die Schriftfarbe der drei Eckpunkte")
        Me.btSchriftfarbe.UseVisualStyleBackColor = False
        '
        'lblReg
        '
        Me.lblReg.AutoSize = True
        Me.lblReg.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReg.ForeColor = System.Drawing.Color.Gray
        Me.lblReg.Location = New System.Drawing.Point(5, 546)
        Me.lblReg.Name = "lblReg"
        Me.lblReg.Size = New System.Drawing.Size(89, 15)
        Me.lblReg.TabIndex = 363
        Me.lblReg.Text = " ©  SELVIRIO  2017"
        '
        'cbMSC
        '
        Me.cbMSC.AutoSize = True
        Me.cbMSC.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.cbMSC.Location = New System.Drawing.Point(211, 543)
        Me.cbMSC.Name = "cbMSC"
        Me.cbMSC.Size = New System.Drawing.Size(48, 17)
        Me.cbMSC.TabIndex = 362
        Me.cbMSC.Text = "MSc"
        Me.ToolTip.SetToolTip(Me.cbMSC, "Wenn aktiv, wird die Mittelsenkrechte auf c angezeigt")
        Me.cbMSC.UseVisualStyleBackColor = False
        '
        'cbMSB
        '
        Me.cbMSB.AutoSize = True
        Me.cbMSB.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.cbMSB.Location = New System.Drawing.Point(161, 543)
        Me.cbMSB.Name = "cbMSB"
        Me.cbMSB.Size = New System.Drawing.Size(48, 17)
        Me.cbMSB.TabIndex = 361
        Me.cbMSB.Text = "MSb"
        Me.ToolTip.SetToolTip(Me.cbMSB, "Wenn aktiv, wird die Mittelsenkrechte auf b angezeigt")
        Me.cbMSB.UseVisualStyleBackColor = False
        '
        'cbMSA
        '
        Me.cbMSA.AutoSize = True
        Me.cbMSA.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.cbMSA.Location = New System.Drawing.Point(111, 543)
        Me.cbMSA.Name = "cbMSA"
        Me.cbMSA.Size = New System.Drawing.Size(48, 17)
        Me.cbMSA.TabIndex = 360
        Me.cbMSA.Text = "MSa"
        Me.ToolTip.SetToolTip(Me.cbMSA, "Wenn aktiv, wird die Mittelsenkrechte auf a angezeigt")
        Me.cbMSA.UseVisualStyleBackColor = False
        '
        'lblColMS
        '
        Me.lblColMS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColMS.Location = New System.Drawing.Point(116, 513)
        Me.lblColMS.Name = "lblColMS"
        Me.lblColMS.Size = New System.Drawing.Size(137, 31)
        Me.lblColMS.TabIndex = 359
        Me.lblColMS.Text = "Anzeige und Farbe der Mittelsenkrechten"
        Me.lblColMS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblColMS, "Doppelclick auf diesen Text ändert die Farbe der Mittelsenkrechnten")
        '
        'btStart
        '
        Me.btStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btStart.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btStart.Location = New System.Drawing.Point(643, 517)
        Me.btStart.Name = "btStart"
        Me.btStart.Size = New System.Drawing.Size(114, 45)
        Me.btStart.TabIndex = 358
        Me.btStart.Text = "Start"
        Me.ToolTip.SetToolTip(Me.btStart, "Startet die Berechnung und grafische Darstellung")
        Me.btStart.UseVisualStyleBackColor = False
        '
        'btGut
        '
        Me.btGut.BackColor = System.Drawing.Color.Lime
        Me.btGut.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btGut.Location = New System.Drawing.Point(446, 517)
        Me.btGut.Name = "btGut"
        Me.btGut.Size = New System.Drawing.Size(45, 45)
        Me.btGut.TabIndex = 357
        Me.btGut.Text = "gut"
        Me.ToolTip.SetToolTip(Me.btGut, "Speichert die gegebenen und berechneten Größen in der Datei Ergebnisse.txt als gu" &
        "t ab")
        Me.btGut.UseVisualStyleBackColor = False
        '
        'btSchlecht
        '
        Me.btSchlecht.BackColor = System.Drawing.Color.Red
        Me.btSchlecht.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSchlecht.Location = New System.Drawing.Point(491, 517)
        Me.btSchlecht.Name = "btSchlecht"
        Me.btSchlecht.Size = New System.Drawing.Size(62, 45)
        Me.btSchlecht.TabIndex = 356
        Me.btSchlecht.Text = "schlecht"
        Me.ToolTip.SetToolTip(Me.btSchlecht, "Speichert die gegebenen und berechneten Größen in der Datei Ergebnisse.txt als sc" &
        "hlecht ab")
        Me.btSchlecht.UseVisualStyleBackColor = False
        '
        'btHelp
        '
        Me.btHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btHelp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHelp.Location = New System.Drawing.Point(553, 517)
        Me.btHelp.Name = "btHelp"
        Me.btHelp.Size = New System.Drawing.Size(45, 45)
        Me.btHelp.TabIndex = 355
        Me.btHelp.Text = "Hilfe"
        Me.ToolTip.SetToolTip(Me.btHelp, "Ruft dieHilfedatei für dieses Programm auf")
        Me.btHelp.UseVisualStyleBackColor = False
        '
        'btColorReset
        '
        Me.btColorReset.BackColor = System.Drawing.Color.HotPink
        Me.btColorReset.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btColorReset.Location = New System.Drawing.Point(401, 517)
        Me.btColorReset.Name = "btColorReset"
        Me.btColorReset.Size = New System.Drawing.Size(45, 45)
        Me.btColorReset.TabIndex = 354
        Me.btColorReset.Text = "Color reset"
        Me.ToolTip.SetToolTip(Me.btColorReset, "Setzt alle Farben auf standard zurück")
        Me.btColorReset.UseVisualStyleBackColor = False
        '
        'btBackground
        '
        Me.btBackground.BackColor = System.Drawing.Color.Silver
        Me.btBackground.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btBackground.Location = New System.Drawing.Point(319, 517)
        Me.btBackground.Name = "btBackground"
        Me.btBackground.Size = New System.Drawing.Size(82, 45)
        Me.btBackground.TabIndex = 353
        Me.btBackground.Text = "Hintergrundfarbe"
        Me.ToolTip.SetToolTip(Me.btBackground, "Setzt die Hintergrundfarbe der Zeichenfläche")
        Me.btBackground.UseVisualStyleBackColor = False
        '
        'btClear
        '
        Me.btClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btClear.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btClear.Location = New System.Drawing.Point(598, 517)
        Me.btClear.Name = "btClear"
        Me.btClear.Size = New System.Drawing.Size(45, 45)
        Me.btClear.TabIndex = 352
        Me.btClear.Text = "C"
        Me.ToolTip.SetToolTip(Me.btClear, "Löscht alle Ergebnisse und die grafische Darstellung")
        Me.btClear.UseVisualStyleBackColor = False
        '
        'cbEinheit
        '
        Me.cbEinheit.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEinheit.FormattingEnabled = True
        Me.cbEinheit.Items.AddRange(New Object() {" m", " cm", " mm", " dm", " km"})
        Me.cbEinheit.Location = New System.Drawing.Point(863, 494)
        Me.cbEinheit.Name = "cbEinheit"
        Me.cbEinheit.Size = New System.Drawing.Size(62, 24)
        Me.cbEinheit.TabIndex = 347
        Me.cbEinheit.Text = "m"
        Me.ToolTip.SetToolTip(Me.cbEinheit, "Hier kann die Maßeinheit geändert werden (ohne Einfluß auf die Berechnung)")
        '
        'txtShiftY
        '
        Me.txtShiftY.BackColor = System.Drawing.Color.White
        Me.txtShiftY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShiftY.Location = New System.Drawing.Point(863, 541)
        Me.txtShiftY.Name = "txtShiftY"
        Me.txtShiftY.Size = New System.Drawing.Size(31, 20)
        Me.txtShiftY.TabIndex = 336
        Me.txtShiftY.Text = "0"
        '
        'txtShiftX
        '
        Me.txtShiftX.BackColor = System.Drawing.Color.White
        Me.txtShiftX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShiftX.Location = New System.Drawing.Point(863, 520)
        Me.txtShiftX.Name = "txtShiftX"
        Me.txtShiftX.Size = New System.Drawing.Size(31, 20)
        Me.txtShiftX.TabIndex = 334
        Me.txtShiftX.Text = "0"
        '
        'cbShift
        '
        Me.cbShift.AutoSize = True
        Me.cbShift.Location = New System.Drawing.Point(937, 499)
        Me.cbShift.Name = "cbShift"
        Me.cbShift.Size = New System.Drawing.Size(15, 14)
        Me.cbShift.TabIndex = 351
        Me.ToolTip.SetToolTip(Me.cbShift, "Verschiebt den Umkreis nach oben oder unten (einfach probieren, bis der Umkreis  " &
        "alle drei Eckpunkte berührt.")
        Me.cbShift.UseVisualStyleBackColor = True
        '
        'ob2
        '
        Me.ob2.AutoSize = True
        Me.ob2.Location = New System.Drawing.Point(953, 544)
        Me.ob2.Name = "ob2"
        Me.ob2.Size = New System.Drawing.Size(14, 13)
        Me.ob2.TabIndex = 350
        Me.ob2.TabStop = True
        Me.ToolTip.SetToolTip(Me.ob2, "Variante 2 wird berechnet.")
        Me.ob2.UseVisualStyleBackColor = True
        Me.ob2.Visible = False
        '
        'ob1
        '
        Me.ob1.AutoSize = True
        Me.ob1.Location = New System.Drawing.Point(931, 544)
        Me.ob1.Name = "ob1"
        Me.ob1.Size = New System.Drawing.Size(14, 13)
        Me.ob1.TabIndex = 349
        Me.ob1.TabStop = True
        Me.ToolTip.SetToolTip(Me.ob1, "Variante 1 wird berechnet.")
        Me.ob1.UseVisualStyleBackColor = True
        Me.ob1.Visible = False
        '
        'lblVariante
        '
        Me.lblVariante.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVariante.ForeColor = System.Drawing.Color.Red
        Me.lblVariante.Location = New System.Drawing.Point(921, 513)
        Me.lblVariante.Name = "lblVariante"
        Me.lblVariante.Size = New System.Drawing.Size(57, 30)
        Me.lblVariante.TabIndex = 348
        Me.lblVariante.Text = "Variante wählen"
        Me.lblVariante.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVariante.Visible = False
        '
        'cbSHB
        '
        Me.cbSHB.AutoSize = True
        Me.cbSHB.Location = New System.Drawing.Point(845, 446)
        Me.cbSHB.Name = "cbSHB"
        Me.cbSHB.Size = New System.Drawing.Size(15, 14)
        Me.cbSHB.TabIndex = 346
        Me.cbSHB.UseVisualStyleBackColor = True
        '
        'cbSHA
        '
        Me.cbSHA.AutoSize = True
        Me.cbSHA.Location = New System.Drawing.Point(845, 424)
        Me.cbSHA.Name = "cbSHA"
        Me.cbSHA.Size = New System.Drawing.Size(15, 14)
        Me.cbSHA.TabIndex = 345
        Me.cbSHA.UseVisualStyleBackColor = True
        '
        'cbRI
        '
        Me.cbRI.AutoSize = True
        Me.cbRI.Location = New System.Drawing.Point(845, 318)
        Me.cbRI.Name = "cbRI"
        Me.cbRI.Size = New System.Drawing.Size(15, 14)
        Me.cbRI.TabIndex = 344
        Me.cbRI.UseVisualStyleBackColor = True
        '
        'cbRU
        '
        Me.cbRU.AutoSize = True
        Me.cbRU.Location = New System.Drawing.Point(845, 296)
        Me.cbRU.Name = "cbRU"
        Me.cbRU.Size = New System.Drawing.Size(15, 14)
        Me.cbRU.TabIndex = 343
        Me.cbRU.UseVisualStyleBackColor = True
        '
        'cbWHC
        '
        Me.cbWHC.AutoSize = True
        Me.cbWHC.Location = New System.Drawing.Point(845, 395)
        Me.cbWHC.Name = "cbWHC"
        Me.cbWHC.Size = New System.Drawing.Size(15, 14)
        Me.cbWHC.TabIndex = 342
        Me.cbWHC.UseVisualStyleBackColor = True
        '
        'cbWHB
        '
        Me.cbWHB.AutoSize = True
        Me.cbWHB.Location = New System.Drawing.Point(845, 373)
        Me.cbWHB.Name = "cbWHB"
        Me.cbWHB.Size = New System.Drawing.Size(15, 14)
        Me.cbWHB.TabIndex = 341
        Me.cbWHB.UseVisualStyleBackColor = True
        '
        'cbWHA
        '
        Me.cbWHA.AutoSize = True
        Me.cbWHA.Location = New System.Drawing.Point(845, 349)
        Me.cbWHA.Name = "cbWHA"
        Me.cbWHA.Size = New System.Drawing.Size(15, 14)
        Me.cbWHA.TabIndex = 340
        Me.cbWHA.UseVisualStyleBackColor = True
        '
        'cbHC
        '
        Me.cbHC.AutoSize = True
        Me.cbHC.Location = New System.Drawing.Point(845, 219)
        Me.cbHC.Name = "cbHC"
        Me.cbHC.Size = New System.Drawing.Size(15, 14)
        Me.cbHC.TabIndex = 339
        Me.cbHC.UseVisualStyleBackColor = True
        '
        'cbHB
        '
        Me.cbHB.AutoSize = True
        Me.cbHB.Location = New System.Drawing.Point(845, 196)
        Me.cbHB.Name = "cbHB"
        Me.cbHB.Size = New System.Drawing.Size(15, 14)
        Me.cbHB.TabIndex = 338
        Me.cbHB.UseVisualStyleBackColor = True
        '
        'cbHA
        '
        Me.cbHA.AutoSize = True
        Me.cbHA.Location = New System.Drawing.Point(845, 173)
        Me.cbHA.Name = "cbHA"
        Me.cbHA.Size = New System.Drawing.Size(15, 14)
        Me.cbHA.TabIndex = 337
        Me.cbHA.UseVisualStyleBackColor = True
        '
        'lbl23
        '
        Me.lbl23.AutoSize = True
        Me.lbl23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23.Location = New System.Drawing.Point(759, 541)
        Me.lbl23.Name = "lbl23"
        Me.lbl23.Size = New System.Drawing.Size(96, 14)
        Me.lbl23.TabIndex = 335
        Me.lbl23.Text = "Shift nacht oben"
        '
        'lbl22
        '
        Me.lbl22.AutoSize = True
        Me.lbl22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22.Location = New System.Drawing.Point(759, 520)
        Me.lbl22.Name = "lbl22"
        Me.lbl22.Size = New System.Drawing.Size(100, 14)
        Me.lbl22.TabIndex = 333
        Me.lbl22.Text = "Shift nach rechts"
        '
        'lbl21
        '
        Me.lbl21.AutoSize = True
        Me.lbl21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21.Location = New System.Drawing.Point(759, 498)
        Me.lbl21.Name = "lbl21"
        Me.lbl21.Size = New System.Drawing.Size(79, 16)
        Me.lbl21.TabIndex = 332
        Me.lbl21.Text = "Maßeinheit"
        '
        'txtSHC
        '
        Me.txtSHC.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.txtSHC.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSHC.Location = New System.Drawing.Point(862, 466)
        Me.txtSHC.Name = "txtSHC"
        Me.txtSHC.Size = New System.Drawing.Size(88, 22)
        Me.txtSHC.TabIndex = 330
        Me.ToolTip.SetToolTip(Me.txtSHC, "Mit Doppelklick kann die Farbe geändert werden")
        '
        'cbSHC
        '
        Me.cbSHC.AutoSize = True
        Me.cbSHC.Location = New System.Drawing.Point(845, 469)
        Me.cbSHC.Name = "cbSHC"
        Me.cbSHC.Size = New System.Drawing.Size(15, 14)
        Me.cbSHC.TabIndex = 329
        Me.cbSHC.UseVisualStyleBackColor = True
        '
        'lbl20
        '
        Me.lbl20.AutoSize = True
        Me.lbl20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20.Location = New System.Drawing.Point(759, 466)
        Me.lbl20.Name = "lbl20"
        Me.lbl20.Size = New System.Drawing.Size(73, 16)
        Me.lbl20.TabIndex = 328
        Me.lbl20.Text = "Länge shc"
        '
        'txtSHB
        '
        Me.txtSHB.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.txtSHB.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSHB.Location = New System.Drawing.Point(862, 443)
        Me.txtSHB.Name = "txtSHB"
        Me.txtSHB.Size = New System.Drawing.Size(88, 22)
        Me.txtSHB.TabIndex = 326
        Me.ToolTip.SetToolTip(Me.txtSHB, "Mit Doppelklick kann die Farbe geändert werden")
        '
        'lbl19
        '
        Me.lbl19.AutoSize = True
        Me.lbl19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19.Location = New System.Drawing.Point(759, 443)
        Me.lbl19.Name = "lbl19"
        Me.lbl19.Size = New System.Drawing.Size(74, 16)
        Me.lbl19.TabIndex = 325
        Me.lbl19.Text = "Länge shb"
        '
        'txtSHA
        '
        Me.txtSHA.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.txtSHA.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSHA.Location = New System.Drawing.Point(862, 420)
        Me.txtSHA.Name = "txtSHA"
        Me.txtSHA.Size = New System.Drawing.Size(88, 22)
        Me.txtSHA.TabIndex = 323
        Me.ToolTip.SetToolTip(Me.txtSHA, "Mit Doppelklick kann die Farbe geändert werden")
        '
        'lbl18
        '
        Me.lbl18.AutoSize = True
        Me.lbl18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18.Location = New System.Drawing.Point(759, 420)
        Me.lbl18.Name = "lbl18"
        Me.lbl18.Size = New System.Drawing.Size(74, 16)
        Me.lbl18.TabIndex = 322
        Me.lbl18.Text = "Länge sha"
        '
        'txtWHC
        '
        Me.txtWHC.BackColor = System.Drawing.Color.LightPink
        Me.txtWHC.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWHC.Location = New System.Drawing.Point(862, 391)
        Me.txtWHC.Name = "txtWHC"
        Me.txtWHC.Size = New System.Drawing.Size(88, 22)
        Me.txtWHC.TabIndex = 320
        Me.ToolTip.SetToolTip(Me.txtWHC, "Mit Doppelklick kann die Farbe geändert werden")
        '
        'lbl17
        '
        Me.lbl17.AutoSize = True
        Me.lbl17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17.Location = New System.Drawing.Point(759, 391)
        Me.lbl17.Name = "lbl17"
        Me.lbl17.Size = New System.Drawing.Size(78, 16)
        Me.lbl17.TabIndex = 319
        Me.lbl17.Text = "Länge whc"
        '
        'txtWHB
        '
        Me.txtWHB.BackColor = System.Drawing.Color.LightPink
        Me.txtWHB.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWHB.Location = New System.Drawing.Point(862, 368)
        Me.txtWHB.Name = "txtWHB"
        Me.txtWHB.Size = New System.Drawing.Size(88, 22)
        Me.txtWHB.TabIndex = 317
        Me.ToolTip.SetToolTip(Me.txtWHB, "Mit Doppelklick kann die Farbe geändert werden")
        '
        'lbl16
        '
        Me.lbl16.AutoSize = True
        Me.lbl16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16.Location = New System.Drawing.Point(759, 368)
        Me.lbl16.Name = "lbl16"
        Me.lbl16.Size = New System.Drawing.Size(79, 16)
        Me.lbl16.TabIndex = 316
        Me.lbl16.Text = "Länge whb"
        '
        'txtWHA
        '
        Me.txtWHA.BackColor = System.Drawing.Color.LightPink
        Me.txtWHA.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWHA.Location = New System.Drawing.Point(862, 345)
        Me.txtWHA.Name = "txtWHA"
        Me.txtWHA.Size = New System.Drawing.Size(88, 22)
        Me.txtWHA.TabIndex = 314
        Me.ToolTip.SetToolTip(Me.txtWHA, "Mit Doppelklick kann die Farbe geändert werden")
        '
        'lbl15
        '
        Me.lbl15.AutoSize = True
        Me.lbl15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15.Location = New System.Drawing.Point(759, 345)
        Me.lbl15.Name = "lbl15"
        Me.lbl15.Size = New System.Drawing.Size(79, 16)
        Me.lbl15.TabIndex = 313
        Me.lbl15.Text = "Länge wha"
        '
        'txtRI
        '
        Me.txtRI.BackColor = System.Drawing.Color.Fuchsia
        Me.txtRI.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRI.Location = New System.Drawing.Point(862, 314)
        Me.txtRI.Name = "txtRI"
        Me.txtRI.Size = New System.Drawing.Size(88, 22)
        Me.txtRI.TabIndex = 311
        Me.ToolTip.SetToolTip(Me.txtRI, "Mit Doppelklick kann die Farbe geändert werden")
        '
        'lbl14
        '
        Me.lbl14.AutoSize = True
        Me.lbl14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14.Location = New System.Drawing.Point(759, 314)
        Me.lbl14.Name = "lbl14"
        Me.lbl14.Size = New System.Drawing.Size(63, 16)
        Me.lbl14.TabIndex = 310
        Me.lbl14.Text = "Inkreis ri"
        '
        'txtRU
        '
        Me.txtRU.AccessibleDescription = ""
        Me.txtRU.BackColor = System.Drawing.Color.Yellow
        Me.txtRU.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRU.Location = New System.Drawing.Point(862, 291)
        Me.txtRU.Name = "txtRU"
        Me.txtRU.Size = New System.Drawing.Size(88, 22)
        Me.txtRU.TabIndex = 308
        Me.ToolTip.SetToolTip(Me.txtRU, "Mit Doppelklick kann die Farbe geändert werden")
        '
        'lbl13
        '
        Me.lbl13.AutoSize = True
        Me.lbl13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13.Location = New System.Drawing.Point(759, 291)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Size = New System.Drawing.Size(76, 16)
        Me.lbl13.TabIndex = 307
        Me.lbl13.Text = "Umkreis ru"
        '
        'txtFA
        '
        Me.txtFA.BackColor = System.Drawing.Color.White
        Me.txtFA.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFA.Location = New System.Drawing.Point(862, 268)
        Me.txtFA.Name = "txtFA"
        Me.txtFA.Size = New System.Drawing.Size(88, 22)
        Me.txtFA.TabIndex = 305
        '
        'lbl12
        '
        Me.lbl12.AutoSize = True
        Me.lbl12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12.Location = New System.Drawing.Point(759, 268)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(64, 16)
        Me.lbl12.TabIndex = 304
        Me.lbl12.Text = "Fläche A"
        '
        'txtUU
        '
        Me.txtUU.BackColor = System.Drawing.Color.White
        Me.txtUU.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUU.Location = New System.Drawing.Point(862, 245)
        Me.txtUU.Name = "txtUU"
        Me.txtUU.Size = New System.Drawing.Size(88, 22)
        Me.txtUU.TabIndex = 302
        '
        'lbl11
        '
        Me.lbl11.AutoSize = True
        Me.lbl11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11.Location = New System.Drawing.Point(759, 245)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(69, 16)
        Me.lbl11.TabIndex = 301
        Me.lbl11.Text = "Umfang u"
        '
        'txtHC
        '
        Me.txtHC.BackColor = System.Drawing.Color.Aqua
        Me.txtHC.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHC.Location = New System.Drawing.Point(862, 215)
        Me.txtHC.Name = "txtHC"
        Me.txtHC.Size = New System.Drawing.Size(88, 22)
        Me.txtHC.TabIndex = 299
        Me.ToolTip.SetToolTip(Me.txtHC, "Mit Doppelklick kann die Farbe geändert werden")
        '
        'lbl10
        '
        Me.lbl10.AutoSize = True
        Me.lbl10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10.Location = New System.Drawing.Point(759, 215)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(60, 16)
        Me.lbl10.TabIndex = 298
        Me.lbl10.Text = "Höhe hc"
        '
        'txtHB
        '
        Me.txtHB.BackColor = System.Drawing.Color.Aqua
        Me.txtHB.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHB.Location = New System.Drawing.Point(862, 192)
        Me.txtHB.Name = "txtHB"
        Me.txtHB.Size = New System.Drawing.Size(88, 22)
        Me.txtHB.TabIndex = 296
        Me.ToolTip.SetToolTip(Me.txtHB, "Mit Doppelklick kann die Farbe geändert werden")
        '
        'lbl9
        '
        Me.lbl9.AutoSize = True
        Me.lbl9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9.Location = New System.Drawing.Point(759, 191)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(61, 16)
        Me.lbl9.TabIndex = 295
        Me.lbl9.Text = "Höhe hb"
        '
        'txtHA
        '
        Me.txtHA.BackColor = System.Drawing.Color.Aqua
        Me.txtHA.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHA.Location = New System.Drawing.Point(862, 169)
        Me.txtHA.Name = "txtHA"
        Me.txtHA.Size = New System.Drawing.Size(88, 22)
        Me.txtHA.TabIndex = 293
        Me.ToolTip.SetToolTip(Me.txtHA, "Mit Doppelklick kann die Farbe geändert werden")
        '
        'lbl8
        '
        Me.lbl8.AutoSize = True
        Me.lbl8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8.Location = New System.Drawing.Point(759, 169)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(61, 16)
        Me.lbl8.TabIndex = 292
        Me.lbl8.Text = "Höhe ha"
        '
        'txtWC
        '
        Me.txtWC.BackColor = System.Drawing.Color.White
        Me.txtWC.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWC.Location = New System.Drawing.Point(862, 140)
        Me.txtWC.Name = "txtWC"
        Me.txtWC.Size = New System.Drawing.Size(88, 22)
        Me.txtWC.TabIndex = 288
        '
        'cbWC
        '
        Me.cbWC.AutoSize = True
        Me.cbWC.Location = New System.Drawing.Point(845, 144)
        Me.cbWC.Name = "cbWC"
        Me.cbWC.Size = New System.Drawing.Size(15, 14)
        Me.cbWC.TabIndex = 287
        Me.cbWC.UseVisualStyleBackColor = True
        '
        'lbl7
        '
        Me.lbl7.AutoSize = True
        Me.lbl7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7.Location = New System.Drawing.Point(759, 140)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(52, 16)
        Me.lbl7.TabIndex = 286
        Me.lbl7.Text = "Winkel"
        '
        'txtWB
        '
        Me.txtWB.BackColor = System.Drawing.Color.White
        Me.txtWB.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWB.Location = New System.Drawing.Point(862, 117)
        Me.txtWB.Name = "txtWB"
        Me.txtWB.Size = New System.Drawing.Size(88, 22)
        Me.txtWB.TabIndex = 284
        '
        'cbWB
        '
        Me.cbWB.AutoSize = True
        Me.cbWB.Location = New System.Drawing.Point(845, 121)
        Me.cbWB.Name = "cbWB"
        Me.cbWB.Size = New System.Drawing.Size(15, 14)
        Me.cbWB.TabIndex = 283
        Me.cbWB.UseVisualStyleBackColor = True
        '
        'lbl6
        '
        Me.lbl6.AutoSize = True
        Me.lbl6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.Location = New System.Drawing.Point(759, 117)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(52, 16)
        Me.lbl6.TabIndex = 282
        Me.lbl6.Text = "Winkel"
        '
        'txtWA
        '
        Me.txtWA.BackColor = System.Drawing.Color.White
        Me.txtWA.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWA.Location = New System.Drawing.Point(862, 94)
        Me.txtWA.Name = "txtWA"
        Me.txtWA.Size = New System.Drawing.Size(88, 22)
        Me.txtWA.TabIndex = 280
        '
        'cbWA
        '
        Me.cbWA.AutoSize = True
        Me.cbWA.Location = New System.Drawing.Point(845, 98)
        Me.cbWA.Name = "cbWA"
        Me.cbWA.Size = New System.Drawing.Size(15, 14)
        Me.cbWA.TabIndex = 279
        Me.cbWA.UseVisualStyleBackColor = True
        '
        'lbl5
        '
        Me.lbl5.AutoSize = True
        Me.lbl5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.Location = New System.Drawing.Point(759, 94)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(52, 16)
        Me.lbl5.TabIndex = 277
        Me.lbl5.Text = "Winkel"
        '
        'lbl8a
        '
        Me.lbl8a.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbl8a.Location = New System.Drawing.Point(759, 165)
        Me.lbl8a.Name = "lbl8a"
        Me.lbl8a.Size = New System.Drawing.Size(222, 2)
        Me.lbl8a.TabIndex = 276
        '
        'txtSC
        '
        Me.txtSC.BackColor = System.Drawing.Color.MediumTurquoise
        Me.txtSC.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSC.Location = New System.Drawing.Point(862, 71)
        Me.txtSC.Name = "txtSC"
        Me.txtSC.Size = New System.Drawing.Size(88, 22)
        Me.txtSC.TabIndex = 274
        Me.ToolTip.SetToolTip(Me.txtSC, "Mit Doppelklick kann die Farbe geändert werden")
        '
        'cbSC
        '
        Me.cbSC.AutoSize = True
        Me.cbSC.Location = New System.Drawing.Point(845, 75)
        Me.cbSC.Name = "cbSC"
        Me.cbSC.Size = New System.Drawing.Size(15, 14)
        Me.cbSC.TabIndex = 273
        Me.cbSC.UseVisualStyleBackColor = True
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.lbl4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.Location = New System.Drawing.Point(759, 71)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(52, 16)
        Me.lbl4.TabIndex = 272
        Me.lbl4.Text = "Seite c"
        '
        'txtSB
        '
        Me.txtSB.BackColor = System.Drawing.Color.Lime
        Me.txtSB.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSB.Location = New System.Drawing.Point(862, 48)
        Me.txtSB.Name = "txtSB"
        Me.txtSB.Size = New System.Drawing.Size(88, 22)
        Me.txtSB.TabIndex = 270
        Me.ToolTip.SetToolTip(Me.txtSB, "Mit Doppelklick kann die Farbe geändert werden")
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.lbl3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.Location = New System.Drawing.Point(759, 48)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(53, 16)
        Me.lbl3.TabIndex = 268
        Me.lbl3.Text = "Seite b"
        '
        'cbSA
        '
        Me.cbSA.AutoSize = True
        Me.cbSA.Location = New System.Drawing.Point(845, 29)
        Me.cbSA.Name = "cbSA"
        Me.cbSA.Size = New System.Drawing.Size(15, 14)
        Me.cbSA.TabIndex = 265
        Me.cbSA.UseVisualStyleBackColor = True
        '
        'lblZaehler
        '
        Me.lblZaehler.AutoSize = True
        Me.lblZaehler.Location = New System.Drawing.Point(825, 28)
        Me.lblZaehler.Name = "lblZaehler"
        Me.lblZaehler.Size = New System.Drawing.Size(13, 13)
        Me.lblZaehler.TabIndex = 264
        Me.lblZaehler.Text = "0"
        Me.lblZaehler.Visible = False
        '
        'txtSA
        '
        Me.txtSA.BackColor = System.Drawing.Color.Red
        Me.txtSA.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSA.Location = New System.Drawing.Point(862, 25)
        Me.txtSA.Name = "txtSA"
        Me.txtSA.Size = New System.Drawing.Size(88, 22)
        Me.txtSA.TabIndex = 266
        Me.ToolTip.SetToolTip(Me.txtSA, "Mit Doppelklick kann die Farbe geändert werden")
        '
        'cbSB
        '
        Me.cbSB.AutoSize = True
        Me.cbSB.Location = New System.Drawing.Point(845, 52)
        Me.cbSB.Name = "cbSB"
        Me.cbSB.Size = New System.Drawing.Size(15, 14)
        Me.cbSB.TabIndex = 269
        Me.cbSB.UseVisualStyleBackColor = True
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.Location = New System.Drawing.Point(759, 25)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(53, 16)
        Me.lbl2.TabIndex = 263
        Me.lbl2.Text = "Seite a"
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.Location = New System.Drawing.Point(759, 6)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(218, 16)
        Me.lbl1.TabIndex = 262
        Me.lbl1.Text = "Bitte 3 Eingabefelder auswählen:"
        '
        'lblBG
        '
        Me.lblBG.BackColor = System.Drawing.Color.Black
        Me.lblBG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBG.Location = New System.Drawing.Point(7, 6)
        Me.lblBG.Name = "lblBG"
        Me.lblBG.Size = New System.Drawing.Size(750, 500)
        Me.lblBG.TabIndex = 261
        Me.lblBG.TabStop = False
        '
        'lbl7a
        '
        Me.lbl7a.AutoSize = True
        Me.lbl7a.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lbl7a.Location = New System.Drawing.Point(807, 138)
        Me.lbl7a.Name = "lbl7a"
        Me.lbl7a.Size = New System.Drawing.Size(17, 20)
        Me.lbl7a.TabIndex = 291
        Me.lbl7a.Text = "g"
        '
        'lbl6a
        '
        Me.lbl6a.AutoSize = True
        Me.lbl6a.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lbl6a.Location = New System.Drawing.Point(807, 115)
        Me.lbl6a.Name = "lbl6a"
        Me.lbl6a.Size = New System.Drawing.Size(20, 20)
        Me.lbl6a.TabIndex = 290
        Me.lbl6a.Text = "b"
        '
        'lbl5a
        '
        Me.lbl5a.AutoSize = True
        Me.lbl5a.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lbl5a.Location = New System.Drawing.Point(807, 92)
        Me.lbl5a.Name = "lbl5a"
        Me.lbl5a.Size = New System.Drawing.Size(21, 20)
        Me.lbl5a.TabIndex = 278
        Me.lbl5a.Text = "a"
        '
        'lblSHC
        '
        Me.lblSHC.AutoSize = True
        Me.lblSHC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSHC.Location = New System.Drawing.Point(949, 466)
        Me.lblSHC.Name = "lblSHC"
        Me.lblSHC.Size = New System.Drawing.Size(20, 16)
        Me.lblSHC.TabIndex = 331
        Me.lblSHC.Text = "m"
        '
        'lblSHB
        '
        Me.lblSHB.AutoSize = True
        Me.lblSHB.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSHB.Location = New System.Drawing.Point(949, 443)
        Me.lblSHB.Name = "lblSHB"
        Me.lblSHB.Size = New System.Drawing.Size(20, 16)
        Me.lblSHB.TabIndex = 327
        Me.lblSHB.Text = "m"
        '
        'lblSHA
        '
        Me.lblSHA.AutoSize = True
        Me.lblSHA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSHA.Location = New System.Drawing.Point(949, 420)
        Me.lblSHA.Name = "lblSHA"
        Me.lblSHA.Size = New System.Drawing.Size(20, 16)
        Me.lblSHA.TabIndex = 324
        Me.lblSHA.Text = "m"
        '
        'lblWHC
        '
        Me.lblWHC.AutoSize = True
        Me.lblWHC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWHC.Location = New System.Drawing.Point(949, 391)
        Me.lblWHC.Name = "lblWHC"
        Me.lblWHC.Size = New System.Drawing.Size(20, 16)
        Me.lblWHC.TabIndex = 321
        Me.lblWHC.Text = "m"
        '
        'lblWHB
        '
        Me.lblWHB.AutoSize = True
        Me.lblWHB.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWHB.Location = New System.Drawing.Point(949, 368)
        Me.lblWHB.Name = "lblWHB"
        Me.lblWHB.Size = New System.Drawing.Size(20, 16)
        Me.lblWHB.TabIndex = 318
        Me.lblWHB.Text = "m"
        '
        'lblWHA
        '
        Me.lblWHA.AutoSize = True
        Me.lblWHA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWHA.Location = New System.Drawing.Point(949, 345)
        Me.lblWHA.Name = "lblWHA"
        Me.lblWHA.Size = New System.Drawing.Size(20, 16)
        Me.lblWHA.TabIndex = 315
        Me.lblWHA.Text = "m"
        '
        'lblRI
        '
        Me.lblRI.AutoSize = True
        Me.lblRI.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRI.Location = New System.Drawing.Point(949, 314)
        Me.lblRI.Name = "lblRI"
        Me.lblRI.Size = New System.Drawing.Size(20, 16)
        Me.lblRI.TabIndex = 312
        Me.lblRI.Text = "m"
        '
        'lblRU
        '
        Me.lblRU.AutoSize = True
        Me.lblRU.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRU.Location = New System.Drawing.Point(949, 291)
        Me.lblRU.Name = "lblRU"
        Me.lblRU.Size = New System.Drawing.Size(20, 16)
        Me.lblRU.TabIndex = 309
        Me.lblRU.Text = "m"
        '
        'lblFA
        '
        Me.lblFA.AutoSize = True
        Me.lblFA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFA.Location = New System.Drawing.Point(949, 268)
        Me.lblFA.Name = "lblFA"
        Me.lblFA.Size = New System.Drawing.Size(24, 16)
        Me.lblFA.TabIndex = 306
        Me.lblFA.Text = "m²"
        '
        'lblUU
        '
        Me.lblUU.AutoSize = True
        Me.lblUU.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUU.Location = New System.Drawing.Point(949, 245)
        Me.lblUU.Name = "lblUU"
        Me.lblUU.Size = New System.Drawing.Size(20, 16)
        Me.lblUU.TabIndex = 303
        Me.lblUU.Text = "m"
        '
        'lblHC
        '
        Me.lblHC.AutoSize = True
        Me.lblHC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHC.Location = New System.Drawing.Point(949, 215)
        Me.lblHC.Name = "lblHC"
        Me.lblHC.Size = New System.Drawing.Size(20, 16)
        Me.lblHC.TabIndex = 300
        Me.lblHC.Text = "m"
        '
        'lblHB
        '
        Me.lblHB.AutoSize = True
        Me.lblHB.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHB.Location = New System.Drawing.Point(949, 191)
        Me.lblHB.Name = "lblHB"
        Me.lblHB.Size = New System.Drawing.Size(20, 16)
        Me.lblHB.TabIndex = 297
        Me.lblHB.Text = "m"
        '
        'lblHA
        '
        Me.lblHA.AutoSize = True
        Me.lblHA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHA.Location = New System.Drawing.Point(949, 169)
        Me.lblHA.Name = "lblHA"
        Me.lblHA.Size = New System.Drawing.Size(20, 16)
        Me.lblHA.TabIndex = 294
        Me.lblHA.Text = "m"
        '
        'lblWC
        '
        Me.lblWC.AutoSize = True
        Me.lblWC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWC.Location = New System.Drawing.Point(949, 140)
        Me.lblWC.Name = "lblWC"
        Me.lblWC.Size = New System.Drawing.Size(13, 16)
        Me.lblWC.TabIndex = 289
        Me.lblWC.Text = "°"
        '
        'lblWB
        '
        Me.lblWB.AutoSize = True
        Me.lblWB.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWB.Location = New System.Drawing.Point(949, 117)
        Me.lblWB.Name = "lblWB"
        Me.lblWB.Size = New System.Drawing.Size(13, 16)
        Me.lblWB.TabIndex = 285
        Me.lblWB.Text = "°"
        '
        'lblWA
        '
        Me.lblWA.AutoSize = True
        Me.lblWA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWA.Location = New System.Drawing.Point(949, 94)
        Me.lblWA.Name = "lblWA"
        Me.lblWA.Size = New System.Drawing.Size(13, 16)
        Me.lblWA.TabIndex = 281
        Me.lblWA.Text = "°"
        '
        'lblSc
        '
        Me.lblSc.AutoSize = True
        Me.lblSc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSc.Location = New System.Drawing.Point(949, 71)
        Me.lblSc.Name = "lblSc"
        Me.lblSc.Size = New System.Drawing.Size(20, 16)
        Me.lblSc.TabIndex = 275
        Me.lblSc.Text = "m"
        '
        'lblSb
        '
        Me.lblSb.AutoSize = True
        Me.lblSb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSb.Location = New System.Drawing.Point(949, 48)
        Me.lblSb.Name = "lblSb"
        Me.lblSb.Size = New System.Drawing.Size(20, 16)
        Me.lblSb.TabIndex = 271
        Me.lblSb.Text = "m"
        '
        'lblSa
        '
        Me.lblSa.AutoSize = True
        Me.lblSa.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSa.Location = New System.Drawing.Point(949, 25)
        Me.lblSa.Name = "lblSa"
        Me.lblSa.Size = New System.Drawing.Size(20, 16)
        Me.lblSa.TabIndex = 267
        Me.lblSa.Text = "m"
        '
        'frmDreiecke
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(986, 579)
        Me.Controls.Add(Me.btOben)
        Me.Controls.Add(Me.btUnten)
        Me.Controls.Add(Me.btRechts)
        Me.Controls.Add(Me.btLinks)
        Me.Controls.Add(Me.btPlus)
        Me.Controls.Add(Me.btMinus)
        Me.Controls.Add(Me.lblC)
        Me.Controls.Add(Me.lblB)
        Me.Controls.Add(Me.lblA)
        Me.Controls.Add(Me.lblNewColor)
        Me.Controls.Add(Me.btNormal)
        Me.Controls.Add(Me.btSchriftfarbe)
        Me.Controls.Add(Me.lblReg)
        Me.Controls.Add(Me.cbMSC)
        Me.Controls.Add(Me.cbMSB)
        Me.Controls.Add(Me.cbMSA)
        Me.Controls.Add(Me.lblColMS)
        Me.Controls.Add(Me.btStart)
        Me.Controls.Add(Me.btGut)
        Me.Controls.Add(Me.btSchlecht)
        Me.Controls.Add(Me.btHelp)
        Me.Controls.Add(Me.btColorReset)
        Me.Controls.Add(Me.btBackground)
        Me.Controls.Add(Me.btClear)
        Me.Controls.Add(Me.cbEinheit)
        Me.Controls.Add(Me.txtShiftY)
        Me.Controls.Add(Me.txtShiftX)
        Me.Controls.Add(Me.cbShift)
        Me.Controls.Add(Me.ob2)
        Me.Controls.Add(Me.ob1)
        Me.Controls.Add(Me.lblVariante)
        Me.Controls.Add(Me.cbSHB)
        Me.Controls.Add(Me.cbSHA)
        Me.Controls.Add(Me.cbRI)
        Me.Controls.Add(Me.cbRU)
        Me.Controls.Add(Me.cbWHC)
        Me.Controls.Add(Me.cbWHB)
        Me.Controls.Add(Me.cbWHA)
        Me.Controls.Add(Me.cbHC)
        Me.Controls.Add(Me.cbHB)
        Me.Controls.Add(Me.cbHA)
        Me.Controls.Add(Me.txtSHC)
        Me.Controls.Add(Me.cbSHC)
        Me.Controls.Add(Me.txtSHB)
        Me.Controls.Add(Me.txtSHA)
        Me.Controls.Add(Me.txtWHC)
        Me.Controls.Add(Me.txtWHB)
        Me.Controls.Add(Me.txtWHA)
        Me.Controls.Add(Me.txtRI)
        Me.Controls.Add(Me.txtRU)
        Me.Controls.Add(Me.txtFA)
        Me.Controls.Add(Me.txtUU)
        Me.Controls.Add(Me.txtHC)
        Me.Controls.Add(Me.txtHB)
        Me.Controls.Add(Me.txtHA)
        Me.Controls.Add(Me.txtWC)
        Me.Controls.Add(Me.cbWC)
        Me.Controls.Add(Me.txtWB)
        Me.Controls.Add(Me.cbWB)
        Me.Controls.Add(Me.txtWA)
        Me.Controls.Add(Me.cbWA)
        Me.Controls.Add(Me.txtSC)
        Me.Controls.Add(Me.cbSC)
        Me.Controls.Add(Me.txtSB)
        Me.Controls.Add(Me.cbSA)
        Me.Controls.Add(Me.lblZaehler)
        Me.Controls.Add(Me.cbSB)
        Me.Controls.Add(Me.txtSA)
        Me.Controls.Add(Me.lblBG)
        Me.Controls.Add(Me.lbl7a)
        Me.Controls.Add(Me.lbl6a)
        Me.Controls.Add(Me.lbl5a)
        Me.Controls.Add(Me.lblSHC)
        Me.Controls.Add(Me.lblSHB)
        Me.Controls.Add(Me.lblSHA)
        Me.Controls.Add(Me.lblWHC)
        Me.Controls.Add(Me.lblWHB)
        Me.Controls.Add(Me.lblWHA)
        Me.Controls.Add(Me.lblRI)
        Me.Controls.Add(Me.lblRU)
        Me.Controls.Add(Me.lblFA)
        Me.Controls.Add(Me.lblUU)
        Me.Controls.Add(Me.lblHC)
        Me.Controls.Add(Me.lblHB)
        Me.Controls.Add(Me.lblHA)
        Me.Controls.Add(Me.lblWC)
        Me.Controls.Add(Me.lblWB)
        Me.Controls.Add(Me.lblWA)
        Me.Controls.Add(Me.lblSc)
        Me.Controls.Add(Me.lblSb)
        Me.Controls.Add(Me.lblSa)
        Me.Controls.Add(Me.lbl23)
        Me.Controls.Add(Me.lbl22)
        Me.Controls.Add(Me.lbl21)
        Me.Controls.Add(Me.lbl20)
        Me.Controls.Add(Me.lbl19)
        Me.Controls.Add(Me.lbl18)
        Me.Controls.Add(Me.lbl17)
        Me.Controls.Add(Me.lbl16)
        Me.Controls.Add(Me.lbl15)
        Me.Controls.Add(Me.lbl14)
        Me.Controls.Add(Me.lbl13)
        Me.Controls.Add(Me.lbl12)
        Me.Controls.Add(Me.lbl11)
        Me.Controls.Add(Me.lbl10)
        Me.Controls.Add(Me.lbl9)
        Me.Controls.Add(Me.lbl8)
        Me.Controls.Add(Me.lbl7)
        Me.Controls.Add(Me.lbl6)
        Me.Controls.Add(Me.lbl5)
        Me.Controls.Add(Me.lbl8a)
        Me.Controls.Add(Me.lbl4)
        Me.Controls.Add(Me.lbl3)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.lbl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1002, 618)
        Me.Name = "frmDreiecke"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Berechnungen am Dreieck"
        CType(Me.lblBG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
