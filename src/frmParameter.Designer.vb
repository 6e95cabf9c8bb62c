Partial Class frmParameter
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmParameter))
        Me.ColorDialog = New System.Windows.Forms.ColorDialog()
        Me.txtIX1 = New System.Windows.Forms.ComboBox()
        Me.btAlleZ = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cbFunktionenP = New System.Windows.Forms.ComboBox()
        Me.btCFkt = New System.Windows.Forms.Button()
        Me.btCFKTp = New System.Windows.Forms.Button()
        Me.txtF = New System.Windows.Forms.TextBox()
        Me.txtPFp = New System.Windows.Forms.TextBox()
        Me.btCF = New System.Windows.Forms.Button()
        Me.txtPCp = New System.Windows.Forms.TextBox()
        Me.btCC = New System.Windows.Forms.Button()
        Me.txtPAp = New System.Windows.Forms.TextBox()
        Me.btCA = New System.Windows.Forms.Button()
        Me.txtPGp = New System.Windows.Forms.TextBox()
        Me.btCG = New System.Windows.Forms.Button()
        Me.txtPDp = New System.Windows.Forms.TextBox()
        Me.btCD = New System.Windows.Forms.Button()
        Me.txtPBp = New System.Windows.Forms.TextBox()
        Me.btCB = New System.Windows.Forms.Button()
        Me.cbSpeichernP = New System.Windows.Forms.Button()
        Me.btPM = New System.Windows.Forms.Button()
        Me.btCF6 = New System.Windows.Forms.Button()
        Me.txtFkt3yp = New System.Windows.Forms.TextBox()
        Me.btCF5 = New System.Windows.Forms.Button()
        Me.btFKT3p = New System.Windows.Forms.Button()
        Me.txtFkt3xp = New System.Windows.Forms.TextBox()
        Me.lblF3p = New System.Windows.Forms.Label()
        Me.btCF4 = New System.Windows.Forms.Button()
        Me.txtFkt2yp = New System.Windows.Forms.TextBox()
        Me.btCF3 = New System.Windows.Forms.Button()
        Me.btFKT2p = New System.Windows.Forms.Button()
        Me.txtFkt2xp = New System.Windows.Forms.TextBox()
        Me.lblF2p = New System.Windows.Forms.Label()
        Me.btCF2 = New System.Windows.Forms.Button()
        Me.txtFkt1yp = New System.Windows.Forms.TextBox()
        Me.btCF1 = New System.Windows.Forms.Button()
        Me.btFKT1P = New System.Windows.Forms.Button()
        Me.txtFkt1xp = New System.Windows.Forms.TextBox()
        Me.lblF1p = New System.Windows.Forms.Label()
        Me.txtYA = New System.Windows.Forms.ComboBox()
        Me.txtXA = New System.Windows.Forms.ComboBox()
        Me.btHilfslinien = New System.Windows.Forms.Button()
        Me.txtIY2 = New System.Windows.Forms.ComboBox()
        Me.txtIY1 = New System.Windows.Forms.ComboBox()
        Me.txtIX2 = New System.Windows.Forms.ComboBox()
        Me.lblFHA = New System.Windows.Forms.Label()
        Me.btReset = New System.Windows.Forms.Button()
        Me.lblHGF = New System.Windows.Forms.Label()
        Me.cbAHC = New System.Windows.Forms.Button()
        Me.cbBackC = New System.Windows.Forms.Button()
        Me.lblBG = New System.Windows.Forms.PictureBox()
        Me.cbF1 = New System.Windows.Forms.CheckBox()
        Me.cbf2 = New System.Windows.Forms.CheckBox()
        Me.cbF3 = New System.Windows.Forms.CheckBox()
        Me.cbF4 = New System.Windows.Forms.CheckBox()
        Me.btCF8 = New System.Windows.Forms.Button()
        Me.txtFkt4yp = New System.Windows.Forms.TextBox()
        Me.btCF7 = New System.Windows.Forms.Button()
        Me.btFKT4p = New System.Windows.Forms.Button()
        Me.txtFkt4xp = New System.Windows.Forms.TextBox()
        Me.lblF4p = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txtStrich = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtIntervall = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btVarB = New System.Windows.Forms.Button()
        Me.btVarA = New System.Windows.Forms.Button()
        Me.btVarC = New System.Windows.Forms.Button()
        Me.btVarG = New System.Windows.Forms.Button()
        Me.btVarF = New System.Windows.Forms.Button()
        Me.btC = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.rbF = New System.Windows.Forms.RadioButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.rbC = New System.Windows.Forms.RadioButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.rbA = New System.Windows.Forms.RadioButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.rbG = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.rbD = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.rbB = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btPI = New System.Windows.Forms.Button()
        Me.btE = New System.Windows.Forms.Button()
        Me.btINT = New System.Windows.Forms.Button()
        Me.btFIX = New System.Windows.Forms.Button()
        Me.btBS = New System.Windows.Forms.Button()
        Me.btATN = New System.Windows.Forms.Button()
        Me.btSGN = New System.Windows.Forms.Button()
        Me.btSIN = New System.Windows.Forms.Button()
        Me.btCOS = New System.Windows.Forms.Button()
        Me.btTAN = New System.Windows.Forms.Button()
        Me.btABS = New System.Windows.Forms.Button()
        Me.btKZ = New System.Windows.Forms.Button()
        Me.btKA = New System.Windows.Forms.Button()
        Me.btSQR = New System.Windows.Forms.Button()
        Me.btMal = New System.Windows.Forms.Button()
        Me.btPlus = New System.Windows.Forms.Button()
        Me.btLOG = New System.Windows.Forms.Button()
        Me.btDurch = New System.Windows.Forms.Button()
        Me.btMinus = New System.Windows.Forms.Button()
        Me.btEXP = New System.Windows.Forms.Button()
        Me.btHoch = New System.Windows.Forms.Button()
        Me.btVarT = New System.Windows.Forms.Button()
        Me.bt9 = New System.Windows.Forms.Button()
        Me.bt8 = New System.Windows.Forms.Button()
        Me.bt7 = New System.Windows.Forms.Button()
        Me.bt6 = New System.Windows.Forms.Button()
        Me.bt5 = New System.Windows.Forms.Button()
        Me.bt4 = New System.Windows.Forms.Button()
        Me.bt3 = New System.Windows.Forms.Button()
        Me.bt2 = New System.Windows.Forms.Button()
        Me.bt1 = New System.Windows.Forms.Button()
        Me.btKom = New System.Windows.Forms.Button()
        Me.bt0 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btHelp = New System.Windows.Forms.Button()
        Me.ob3xp = New System.Windows.Forms.RadioButton()
        Me.ob2xp = New System.Windows.Forms.RadioButton()
        Me.ob1xp = New System.Windows.Forms.RadioButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblPo = New System.Windows.Forms.Label()
        Me.lblZoom = New System.Windows.Forms.Label()
        Me.lblZ = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ob3yp = New System.Windows.Forms.RadioButton()
        Me.ob1yp = New System.Windows.Forms.RadioButton()
        Me.ob2yp = New System.Windows.Forms.RadioButton()
        Me.txtZ1p = New System.Windows.Forms.TextBox()
        Me.txtZ2p = New System.Windows.Forms.TextBox()
        Me.txtZ3p = New System.Windows.Forms.TextBox()
        Me.txtZ4p = New System.Windows.Forms.TextBox()
        Me.ob4yp = New System.Windows.Forms.RadioButton()
        Me.ob4xp = New System.Windows.Forms.RadioButton()
        Me.btVarD = New System.Windows.Forms.Button()
        Me.lblWarten = New System.Windows.Forms.Label()
        CType(Me.lblBG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtIX1
        '
        Me.txtIX1.FormattingEnabled = True
        Me.txtIX1.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "-1", "-2", "-3", "-4", "-5", "-10", "-20", "-50", "-100"})
        Me.txtIX1.Location = New System.Drawing.Point(65, 40)
        Me.txtIX1.Name = "txtIX1"
        Me.txtIX1.Size = New System.Drawing.Size(60, 21)
        Me.txtIX1.TabIndex = 335
        Me.txtIX1.Text = "-10"
        Me.ToolTip1.SetToolTip(Me.txtIX1, "Untere X-Grenze der Zeichenfläche")
        '
        'btAlleZ
        '
        Me.btAlleZ.BackColor = System.Drawing.Color.Aqua
        Me.btAlleZ.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAlleZ.Location = New System.Drawing.Point(366, 5)
        Me.btAlleZ.Name = "btAlleZ"
        Me.btAlleZ.Size = New System.Drawing.Size(34, 34)
        Me.btAlleZ.TabIndex = 490
        Me.btAlleZ.Text = "aZ"
        Me.ToolTip1.SetToolTip(Me.btAlleZ, "Zeichnet alle Funktionen neu")
        Me.btAlleZ.UseVisualStyleBackColor = False
        '
        'cbFunktionenP
        '
        Me.cbFunktionenP.BackColor = System.Drawing.Color.Silver
        Me.cbFunktionenP.FormattingEnabled = True
        Me.cbFunktionenP.Location = New System.Drawing.Point(510, 367)
        Me.cbFunktionenP.Name = "cbFunktionenP"
        Me.cbFunktionenP.Size = New System.Drawing.Size(371, 21)
        Me.cbFunktionenP.TabIndex = 474
        Me.ToolTip1.SetToolTip(Me.cbFunktionenP, "Auswahlfenster für gespeicherte Funktionen")
        '
        'btCFkt
        '
        Me.btCFkt.BackColor = System.Drawing.Color.Red
        Me.btCFkt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCFkt.Location = New System.Drawing.Point(400, 5)
        Me.btCFkt.Name = "btCFkt"
        Me.btCFkt.Size = New System.Drawing.Size(34, 34)
        Me.btCFkt.TabIndex = 489
        Me.btCFkt.Text = "CF"
        Me.ToolTip1.SetToolTip(Me.btCFkt, "Löscht alle Funktionsbilder")
        Me.btCFkt.UseVisualStyleBackColor = False
        '
        'btCFKTp
        '
        Me.btCFKTp.BackColor = System.Drawing.Color.Fuchsia
        Me.btCFKTp.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCFKTp.Location = New System.Drawing.Point(887, 363)
        Me.btCFKTp.Name = "btCFKTp"
        Me.btCFKTp.Size = New System.Drawing.Size(37, 28)
        Me.btCFKTp.TabIndex = 476
        Me.btCFKTp.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCFKTp, "Löscht die aktuell ausgewählte Funktion")
        Me.btCFKTp.UseVisualStyleBackColor = False
        '
        'txtF
        '
        Me.txtF.BackColor = System.Drawing.Color.Silver
        Me.txtF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF.Location = New System.Drawing.Point(439, 395)
        Me.txtF.Multiline = True
        Me.txtF.Name = "txtF"
        Me.txtF.Size = New System.Drawing.Size(249, 40)
        Me.txtF.TabIndex = 471
        Me.ToolTip1.SetToolTip(Me.txtF, "Bearbeitungsfenster. Doppelklick überträgt den Text in das aktivierte Funktionsfe" & _
        "ld")
        '
        'txtPFp
        '
        Me.txtPFp.BackColor = System.Drawing.Color.Silver
        Me.txtPFp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPFp.Location = New System.Drawing.Point(828, 484)
        Me.txtPFp.Name = "txtPFp"
        Me.txtPFp.Size = New System.Drawing.Size(76, 20)
        Me.txtPFp.TabIndex = 464
        Me.ToolTip1.SetToolTip(Me.txtPFp, "Parameter F")
        '
        'btCF
        '
        Me.btCF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCF.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF.Location = New System.Drawing.Point(904, 483)
        Me.btCF.Name = "btCF"
        Me.btCF.Size = New System.Drawing.Size(20, 22)
        Me.btCF.TabIndex = 463
        Me.btCF.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF, "Löscht den Parameter F")
        Me.btCF.UseVisualStyleBackColor = False
        '
        'txtPCp
        '
        Me.txtPCp.BackColor = System.Drawing.Color.Silver
        Me.txtPCp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPCp.Location = New System.Drawing.Point(828, 442)
        Me.txtPCp.Name = "txtPCp"
        Me.txtPCp.Size = New System.Drawing.Size(76, 20)
        Me.txtPCp.TabIndex = 460
        Me.ToolTip1.SetToolTip(Me.txtPCp, "Parameter C")
        '
        'btCC
        '
        Me.btCC.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCC.Location = New System.Drawing.Point(904, 441)
        Me.btCC.Name = "btCC"
        Me.btCC.Size = New System.Drawing.Size(20, 22)
        Me.btCC.TabIndex = 459
        Me.btCC.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCC, "Löscht den Parameter C")
        Me.btCC.UseVisualStyleBackColor = False
        '
        'txtPAp
        '
        Me.txtPAp.BackColor = System.Drawing.Color.Silver
        Me.txtPAp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPAp.Location = New System.Drawing.Point(828, 400)
        Me.txtPAp.Name = "txtPAp"
        Me.txtPAp.Size = New System.Drawing.Size(76, 20)
        Me.txtPAp.TabIndex = 456
        Me.ToolTip1.SetToolTip(Me.txtPAp, "Parameter A")
        '
        'btCA
        '
        Me.btCA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCA.Location = New System.Drawing.Point(904, 399)
        Me.btCA.Name = "btCA"
        Me.btCA.Size = New System.Drawing.Size(20, 22)
        Me.btCA.TabIndex = 455
        Me.btCA.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCA, "Löscht den Parameter A")
        Me.btCA.UseVisualStyleBackColor = False
        '
        'txtPGp
        '
        Me.txtPGp.BackColor = System.Drawing.Color.Silver
        Me.txtPGp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPGp.Location = New System.Drawing.Point(828, 505)
        Me.txtPGp.Name = "txtPGp"
        Me.txtPGp.Size = New System.Drawing.Size(76, 20)
        Me.txtPGp.TabIndex = 452
        Me.ToolTip1.SetToolTip(Me.txtPGp, "Parameter G")
        '
        'btCG
        '
        Me.btCG.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCG.Location = New System.Drawing.Point(904, 503)
        Me.btCG.Name = "btCG"
        Me.btCG.Size = New System.Drawing.Size(20, 22)
        Me.btCG.TabIndex = 451
        Me.btCG.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCG, "Löscht den Parameter G")
        Me.btCG.UseVisualStyleBackColor = False
        '
        'txtPDp
        '
        Me.txtPDp.BackColor = System.Drawing.Color.Silver
        Me.txtPDp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPDp.Location = New System.Drawing.Point(828, 463)
        Me.txtPDp.Name = "txtPDp"
        Me.txtPDp.Size = New System.Drawing.Size(76, 20)
        Me.txtPDp.TabIndex = 448
        Me.ToolTip1.SetToolTip(Me.txtPDp, "Parameter D")
        '
        'btCD
        '
        Me.btCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCD.Location = New System.Drawing.Point(904, 461)
        Me.btCD.Name = "btCD"
        Me.btCD.Size = New System.Drawing.Size(20, 22)
        Me.btCD.TabIndex = 447
        Me.btCD.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCD, "Löscht den Parameter D")
        Me.btCD.UseVisualStyleBackColor = False
        '
        'txtPBp
        '
        Me.txtPBp.BackColor = System.Drawing.Color.Silver
        Me.txtPBp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPBp.Location = New System.Drawing.Point(828, 421)
        Me.txtPBp.Name = "txtPBp"
        Me.txtPBp.Size = New System.Drawing.Size(76, 20)
        Me.txtPBp.TabIndex = 444
        Me.ToolTip1.SetToolTip(Me.txtPBp, "Parameter B")
        '
        'btCB
        '
        Me.btCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCB.Location = New System.Drawing.Point(904, 419)
        Me.btCB.Name = "btCB"
        Me.btCB.Size = New System.Drawing.Size(20, 22)
        Me.btCB.TabIndex = 421
        Me.btCB.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCB, "Löscht den Parameter B")
        Me.btCB.UseVisualStyleBackColor = False
        '
        'cbSpeichernP
        '
        Me.cbSpeichernP.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbSpeichernP.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpeichernP.Location = New System.Drawing.Point(689, 395)
        Me.cbSpeichernP.Name = "cbSpeichernP"
        Me.cbSpeichernP.Size = New System.Drawing.Size(100, 40)
        Me.cbSpeichernP.TabIndex = 418
        Me.cbSpeichernP.Text = "Speichern"
        Me.ToolTip1.SetToolTip(Me.cbSpeichernP, "Speichert die Funktion im Feld links")
        Me.cbSpeichernP.UseVisualStyleBackColor = False
        '
        'btPM
        '
        Me.btPM.BackColor = System.Drawing.Color.Silver
        Me.btPM.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPM.Location = New System.Drawing.Point(439, 503)
        Me.btPM.Name = "btPM"
        Me.btPM.Size = New System.Drawing.Size(22, 22)
        Me.btPM.TabIndex = 386
        Me.btPM.Text = "±"
        Me.ToolTip1.SetToolTip(Me.btPM, "Wechselt das Vorzeichen in den aktivierten Feldern A bis G")
        Me.btPM.UseVisualStyleBackColor = False
        '
        'btCF6
        '
        Me.btCF6.BackColor = System.Drawing.Color.Red
        Me.btCF6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF6.Location = New System.Drawing.Point(887, 247)
        Me.btCF6.Name = "btCF6"
        Me.btCF6.Size = New System.Drawing.Size(37, 38)
        Me.btCF6.TabIndex = 383
        Me.btCF6.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF6, "Löscht den 6. Funktionsstring")
        Me.btCF6.UseVisualStyleBackColor = False
        '
        'txtFkt3yp
        '
        Me.txtFkt3yp.BackColor = System.Drawing.Color.Silver
        Me.txtFkt3yp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFkt3yp.Location = New System.Drawing.Point(481, 247)
        Me.txtFkt3yp.Multiline = True
        Me.txtFkt3yp.Name = "txtFkt3yp"
        Me.txtFkt3yp.Size = New System.Drawing.Size(361, 38)
        Me.txtFkt3yp.TabIndex = 381
        Me.ToolTip1.SetToolTip(Me.txtFkt3yp, "y-Anteil der 3. Funktion. Doppelklick überträgt die Funktion in das Bearbeitungsf" & _
        "enster")
        '
        'btCF5
        '
        Me.btCF5.BackColor = System.Drawing.Color.Red
        Me.btCF5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF5.Location = New System.Drawing.Point(887, 208)
        Me.btCF5.Name = "btCF5"
        Me.btCF5.Size = New System.Drawing.Size(37, 38)
        Me.btCF5.TabIndex = 378
        Me.btCF5.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF5, "Löscht den 5. Funktionsstring")
        Me.btCF5.UseVisualStyleBackColor = False
        '
        'btFKT3p
        '
        Me.btFKT3p.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btFKT3p.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btFKT3p.Location = New System.Drawing.Point(847, 209)
        Me.btFKT3p.Name = "btFKT3p"
        Me.btFKT3p.Size = New System.Drawing.Size(34, 76)
        Me.btFKT3p.TabIndex = 377
        Me.btFKT3p.Text = "Z"
        Me.ToolTip1.SetToolTip(Me.btFKT3p, "Zeichnet die 3. Parameter- Funktion")
        Me.btFKT3p.UseVisualStyleBackColor = False
        '
        'txtFkt3xp
        '
        Me.txtFkt3xp.BackColor = System.Drawing.Color.Silver
        Me.txtFkt3xp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFkt3xp.Location = New System.Drawing.Point(481, 209)
        Me.txtFkt3xp.Multiline = True
        Me.txtFkt3xp.Name = "txtFkt3xp"
        Me.txtFkt3xp.Size = New System.Drawing.Size(361, 38)
        Me.txtFkt3xp.TabIndex = 376
        Me.ToolTip1.SetToolTip(Me.txtFkt3xp, "x-Anteil der 3. Funktion. Doppelklick überträgt die Funktion in das Bearbeitungsf" & _
        "enster")
        '
        'lblF3p
        '
        Me.lblF3p.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblF3p.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF3p.ForeColor = System.Drawing.Color.Black
        Me.lblF3p.Location = New System.Drawing.Point(466, 209)
        Me.lblF3p.Name = "lblF3p"
        Me.lblF3p.Size = New System.Drawing.Size(10, 76)
        Me.lblF3p.TabIndex = 374
        Me.ToolTip1.SetToolTip(Me.lblF3p, "Farbe der 5. Funktion")
        '
        'btCF4
        '
        Me.btCF4.BackColor = System.Drawing.Color.Red
        Me.btCF4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF4.Location = New System.Drawing.Point(887, 168)
        Me.btCF4.Name = "btCF4"
        Me.btCF4.Size = New System.Drawing.Size(37, 38)
        Me.btCF4.TabIndex = 373
        Me.btCF4.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF4, "Löscht den 4. Funktionsstring")
        Me.btCF4.UseVisualStyleBackColor = False
        '
        'txtFkt2yp
        '
        Me.txtFkt2yp.BackColor = System.Drawing.Color.Silver
        Me.txtFkt2yp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFkt2yp.Location = New System.Drawing.Point(481, 168)
        Me.txtFkt2yp.Multiline = True
        Me.txtFkt2yp.Name = "txtFkt2yp"
        Me.txtFkt2yp.Size = New System.Drawing.Size(361, 38)
        Me.txtFkt2yp.TabIndex = 371
        Me.ToolTip1.SetToolTip(Me.txtFkt2yp, "y-Anteil der 2. Funktion. Doppelklick überträgt die Funktion in das Bearbeitungsf" & _
        "enster")
        '
        'btCF3
        '
        Me.btCF3.BackColor = System.Drawing.Color.Red
        Me.btCF3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF3.Location = New System.Drawing.Point(887, 130)
        Me.btCF3.Name = "btCF3"
        Me.btCF3.Size = New System.Drawing.Size(37, 38)
        Me.btCF3.TabIndex = 368
        Me.btCF3.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF3, "Löscht den 3. Funktionsstring")
        Me.btCF3.UseVisualStyleBackColor = False
        '
        'btFKT2p
        '
        Me.btFKT2p.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btFKT2p.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btFKT2p.Location = New System.Drawing.Point(847, 130)
        Me.btFKT2p.Name = "btFKT2p"
        Me.btFKT2p.Size = New System.Drawing.Size(34, 76)
        Me.btFKT2p.TabIndex = 367
        Me.btFKT2p.Text = "Z"
        Me.ToolTip1.SetToolTip(Me.btFKT2p, "Zeichnet die 2. Parameter-Funktion")
        Me.btFKT2p.UseVisualStyleBackColor = False
        '
        'txtFkt2xp
        '
        Me.txtFkt2xp.BackColor = System.Drawing.Color.Silver
        Me.txtFkt2xp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFkt2xp.Location = New System.Drawing.Point(481, 130)
        Me.txtFkt2xp.Multiline = True
        Me.txtFkt2xp.Name = "txtFkt2xp"
        Me.txtFkt2xp.Size = New System.Drawing.Size(361, 38)
        Me.txtFkt2xp.TabIndex = 366
        Me.ToolTip1.SetToolTip(Me.txtFkt2xp, "x-Anteil der 2. Funktion. Doppelklick überträgt die Funktion in das Bearbeitungsf" & _
        "enster")
        '
        'lblF2p
        '
        Me.lblF2p.BackColor = System.Drawing.Color.Gold
        Me.lblF2p.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF2p.ForeColor = System.Drawing.Color.Black
        Me.lblF2p.Location = New System.Drawing.Point(465, 130)
        Me.lblF2p.Name = "lblF2p"
        Me.lblF2p.Size = New System.Drawing.Size(10, 76)
        Me.lblF2p.TabIndex = 364
        Me.ToolTip1.SetToolTip(Me.lblF2p, "Farbe der 3. Funktion")
        '
        'btCF2
        '
        Me.btCF2.BackColor = System.Drawing.Color.Red
        Me.btCF2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF2.Location = New System.Drawing.Point(887, 89)
        Me.btCF2.Name = "btCF2"
        Me.btCF2.Size = New System.Drawing.Size(37, 38)
        Me.btCF2.TabIndex = 363
        Me.btCF2.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF2, "Löscht den 2. Funktionsstring")
        Me.btCF2.UseVisualStyleBackColor = False
        '
        'txtFkt1yp
        '
        Me.txtFkt1yp.BackColor = System.Drawing.Color.Silver
        Me.txtFkt1yp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFkt1yp.Location = New System.Drawing.Point(481, 89)
        Me.txtFkt1yp.Multiline = True
        Me.txtFkt1yp.Name = "txtFkt1yp"
        Me.txtFkt1yp.Size = New System.Drawing.Size(361, 38)
        Me.txtFkt1yp.TabIndex = 361
        Me.ToolTip1.SetToolTip(Me.txtFkt1yp, "y-Anteil der 1. Funktion. Doppelklick überträgt die Funktion in das Bearbeitungsf" & _
        "enster")
        '
        'btCF1
        '
        Me.btCF1.BackColor = System.Drawing.Color.Red
        Me.btCF1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF1.Location = New System.Drawing.Point(887, 51)
        Me.btCF1.Name = "btCF1"
        Me.btCF1.Size = New System.Drawing.Size(37, 38)
        Me.btCF1.TabIndex = 358
        Me.btCF1.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF1, "Löscht den 1. Funktionsstring")
        Me.btCF1.UseVisualStyleBackColor = False
        '
        'btFKT1P
        '
        Me.btFKT1P.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btFKT1P.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btFKT1P.Location = New System.Drawing.Point(847, 51)
        Me.btFKT1P.Name = "btFKT1P"
        Me.btFKT1P.Size = New System.Drawing.Size(34, 78)
        Me.btFKT1P.TabIndex = 357
        Me.btFKT1P.Text = "Z"
        Me.ToolTip1.SetToolTip(Me.btFKT1P, "Zeichnet die 1. Parameter-Funktion")
        Me.btFKT1P.UseVisualStyleBackColor = False
        '
        'txtFkt1xp
        '
        Me.txtFkt1xp.BackColor = System.Drawing.Color.Silver
        Me.txtFkt1xp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFkt1xp.Location = New System.Drawing.Point(481, 51)
        Me.txtFkt1xp.Multiline = True
        Me.txtFkt1xp.Name = "txtFkt1xp"
        Me.txtFkt1xp.Size = New System.Drawing.Size(361, 38)
        Me.txtFkt1xp.TabIndex = 356
        Me.txtFkt1xp.Tag = ""
        Me.ToolTip1.SetToolTip(Me.txtFkt1xp, "x-Anteil der 1. Funktion. Doppelklick überträgt die Funktion in das Bearbeitungsf" & _
        "enster")
        '
        'lblF1p
        '
        Me.lblF1p.BackColor = System.Drawing.Color.Red
        Me.lblF1p.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF1p.ForeColor = System.Drawing.Color.Black
        Me.lblF1p.Location = New System.Drawing.Point(465, 51)
        Me.lblF1p.Name = "lblF1p"
        Me.lblF1p.Size = New System.Drawing.Size(10, 76)
        Me.lblF1p.TabIndex = 351
        Me.ToolTip1.SetToolTip(Me.lblF1p, "Farbe der 1. Funktion")
        '
        'txtYA
        '
        Me.txtYA.FormattingEnabled = True
        Me.txtYA.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "0,5", "0,25", "0,1", "0,05", "0,01", "2Pi", "Pi", "Pi/2", "Pi/3", "Pi/4", "Pi/6"})
        Me.txtYA.Location = New System.Drawing.Point(372, 62)
        Me.txtYA.Name = "txtYA"
        Me.txtYA.Size = New System.Drawing.Size(61, 21)
        Me.txtYA.TabIndex = 346
        Me.txtYA.Text = "1"
        Me.ToolTip1.SetToolTip(Me.txtYA, "Abstand der Hilfslinien in y-Richtung")
        '
        'txtXA
        '
        Me.txtXA.FormattingEnabled = True
        Me.txtXA.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "0,5", "0,25", "0,1", "0,05", "0,01", "2Pi", "Pi", "Pi/2", "Pi/3", "Pi/4", "Pi/6"})
        Me.txtXA.Location = New System.Drawing.Point(262, 62)
        Me.txtXA.Name = "txtXA"
        Me.txtXA.Size = New System.Drawing.Size(67, 21)
        Me.txtXA.TabIndex = 344
        Me.txtXA.Text = "1"
        Me.ToolTip1.SetToolTip(Me.txtXA, "Abstand der Hilfslinien in x-Richtung")
        '
        'btHilfslinien
        '
        Me.btHilfslinien.Location = New System.Drawing.Point(262, 40)
        Me.btHilfslinien.Name = "btHilfslinien"
        Me.btHilfslinien.Size = New System.Drawing.Size(172, 22)
        Me.btHilfslinien.TabIndex = 342
        Me.btHilfslinien.Text = "Hilfslinien AUS"
        Me.ToolTip1.SetToolTip(Me.btHilfslinien, "Schaltet die Hilfslinien und Achsen ein und aus und löcht die Funktionsbilder")
        Me.btHilfslinien.UseVisualStyleBackColor = True
        '
        'txtIY2
        '
        Me.txtIY2.FormattingEnabled = True
        Me.txtIY2.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "-1", "-2", "-3", "-4", "-5", "-10", "-20", "-50", "-100"})
        Me.txtIY2.Location = New System.Drawing.Point(167, 62)
        Me.txtIY2.Name = "txtIY2"
        Me.txtIY2.Size = New System.Drawing.Size(53, 21)
        Me.txtIY2.TabIndex = 341
        Me.txtIY2.Text = "10"
        Me.ToolTip1.SetToolTip(Me.txtIY2, "Obere Y-Grenze der Zeichenfläche")
        '
        'txtIY1
        '
        Me.txtIY1.FormattingEnabled = True
        Me.txtIY1.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "-1", "-2", "-3", "-4", "-5", "-10", "-20", "-50", "-100"})
        Me.txtIY1.Location = New System.Drawing.Point(65, 62)
        Me.txtIY1.Name = "txtIY1"
        Me.txtIY1.Size = New System.Drawing.Size(60, 21)
        Me.txtIY1.TabIndex = 339
        Me.txtIY1.Text = "-10"
        Me.ToolTip1.SetToolTip(Me.txtIY1, "Untere Y-Grenze der Zeichenfläche")
        '
        'txtIX2
        '
        Me.txtIX2.FormattingEnabled = True
        Me.txtIX2.Items.AddRange(New Object() {"100", "50", "20", "10", "5", "4", "3", "2", "1", "-1", "-2", "-3", "-4", "-5", "-10", "-20", "-50", "-100"})
        Me.txtIX2.Location = New System.Drawing.Point(167, 40)
        Me.txtIX2.Name = "txtIX2"
        Me.txtIX2.Size = New System.Drawing.Size(53, 21)
        Me.txtIX2.TabIndex = 337
        Me.txtIX2.Text = "10"
        Me.ToolTip1.SetToolTip(Me.txtIX2, "Obere X-Grenze der Zeichenfläche")
        '
        'lblFHA
        '
        Me.lblFHA.BackColor = System.Drawing.Color.Black
        Me.lblFHA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHA.ForeColor = System.Drawing.Color.Black
        Me.lblFHA.Location = New System.Drawing.Point(243, 5)
        Me.lblFHA.Name = "lblFHA"
        Me.lblFHA.Size = New System.Drawing.Size(12, 34)
        Me.lblFHA.TabIndex = 332
        Me.ToolTip1.SetToolTip(Me.lblFHA, "Farbe der Achsen und Hilfslinienlinien")
        '
        'btReset
        '
        Me.btReset.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btReset.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btReset.Location = New System.Drawing.Point(259, 5)
        Me.btReset.Name = "btReset"
        Me.btReset.Size = New System.Drawing.Size(34, 34)
        Me.btReset.TabIndex = 333
        Me.btReset.Text = "R"
        Me.ToolTip1.SetToolTip(Me.btReset, "Setzt die Vergrößerung auf 1 zurück.")
        Me.btReset.UseVisualStyleBackColor = False
        '
        'lblHGF
        '
        Me.lblHGF.BackColor = System.Drawing.Color.White
        Me.lblHGF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHGF.Location = New System.Drawing.Point(113, 5)
        Me.lblHGF.Name = "lblHGF"
        Me.lblHGF.Size = New System.Drawing.Size(12, 34)
        Me.lblHGF.TabIndex = 331
        Me.ToolTip1.SetToolTip(Me.lblHGF, "Hintergrundfarbe der Zeichenfläche")
        '
        'cbAHC
        '
        Me.cbAHC.Location = New System.Drawing.Point(131, 5)
        Me.cbAHC.Name = "cbAHC"
        Me.cbAHC.Size = New System.Drawing.Size(108, 34)
        Me.cbAHC.TabIndex = 330
        Me.cbAHC.Text = "Farbe der Achsen und Hilfslinien"
        Me.ToolTip1.SetToolTip(Me.cbAHC, "Farbe der Achsen und Hilfslinien")
        Me.cbAHC.UseVisualStyleBackColor = True
        '
        'cbBackC
        '
        Me.cbBackC.Location = New System.Drawing.Point(4, 5)
        Me.cbBackC.Name = "cbBackC"
        Me.cbBackC.Size = New System.Drawing.Size(104, 34)
        Me.cbBackC.TabIndex = 329
        Me.cbBackC.Text = "Hintergrundfarbe der Zeichenfläche"
        Me.ToolTip1.SetToolTip(Me.cbBackC, "Hintergrundfarbe der Zeichenfläche")
        Me.cbBackC.UseVisualStyleBackColor = True
        '
        'lblBG
        '
        Me.lblBG.BackColor = System.Drawing.Color.White
        Me.lblBG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBG.Location = New System.Drawing.Point(2, 93)
        Me.lblBG.Name = "lblBG"
        Me.lblBG.Size = New System.Drawing.Size(430, 430)
        Me.lblBG.TabIndex = 350
        Me.lblBG.TabStop = False
        Me.ToolTip1.SetToolTip(Me.lblBG, "Rechts- oder Linksklick gibt die Koordinaten des angeklickten Punktes zurück.")
        '
        'cbF1
        '
        Me.cbF1.AutoSize = True
        Me.cbF1.Location = New System.Drawing.Point(445, 113)
        Me.cbF1.Name = "cbF1"
        Me.cbF1.Size = New System.Drawing.Size(15, 14)
        Me.cbF1.TabIndex = 494
        Me.ToolTip1.SetToolTip(Me.cbF1, "Wenn gesetzt, nur positive T")
        Me.cbF1.UseVisualStyleBackColor = True
        '
        'cbf2
        '
        Me.cbf2.AutoSize = True
        Me.cbf2.Location = New System.Drawing.Point(445, 192)
        Me.cbf2.Name = "cbf2"
        Me.cbf2.Size = New System.Drawing.Size(15, 14)
        Me.cbf2.TabIndex = 495
        Me.ToolTip1.SetToolTip(Me.cbf2, "Wenn gesetzt, nur positive T")
        Me.cbf2.UseVisualStyleBackColor = True
        '
        'cbF3
        '
        Me.cbF3.AutoSize = True
        Me.cbF3.Location = New System.Drawing.Point(446, 271)
        Me.cbF3.Name = "cbF3"
        Me.cbF3.Size = New System.Drawing.Size(15, 14)
        Me.cbF3.TabIndex = 496
        Me.ToolTip1.SetToolTip(Me.cbF3, "Wenn gesetzt, nur positive T")
        Me.cbF3.UseVisualStyleBackColor = True
        '
        'cbF4
        '
        Me.cbF4.AutoSize = True
        Me.cbF4.Location = New System.Drawing.Point(445, 350)
        Me.cbF4.Name = "cbF4"
        Me.cbF4.Size = New System.Drawing.Size(15, 14)
        Me.cbF4.TabIndex = 506
        Me.ToolTip1.SetToolTip(Me.cbF4, "Wenn gesetzt, nur positive T")
        Me.cbF4.UseVisualStyleBackColor = True
        '
        'btCF8
        '
        Me.btCF8.BackColor = System.Drawing.Color.Red
        Me.btCF8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF8.Location = New System.Drawing.Point(887, 326)
        Me.btCF8.Name = "btCF8"
        Me.btCF8.Size = New System.Drawing.Size(37, 38)
        Me.btCF8.TabIndex = 504
        Me.btCF8.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF8, "Löscht den 8. Funktionsstring")
        Me.btCF8.UseVisualStyleBackColor = False
        '
        'txtFkt4yp
        '
        Me.txtFkt4yp.BackColor = System.Drawing.Color.Silver
        Me.txtFkt4yp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFkt4yp.Location = New System.Drawing.Point(480, 326)
        Me.txtFkt4yp.Multiline = True
        Me.txtFkt4yp.Name = "txtFkt4yp"
        Me.txtFkt4yp.Size = New System.Drawing.Size(361, 38)
        Me.txtFkt4yp.TabIndex = 503
        Me.ToolTip1.SetToolTip(Me.txtFkt4yp, "y-Anteil der 4. Funktion. Doppelklick überträgt die Funktion in das Bearbeitungsf" & _
        "enster")
        '
        'btCF7
        '
        Me.btCF7.BackColor = System.Drawing.Color.Red
        Me.btCF7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCF7.Location = New System.Drawing.Point(887, 287)
        Me.btCF7.Name = "btCF7"
        Me.btCF7.Size = New System.Drawing.Size(37, 38)
        Me.btCF7.TabIndex = 501
        Me.btCF7.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCF7, "Löscht den 7. Funktionsstring")
        Me.btCF7.UseVisualStyleBackColor = False
        '
        'btFKT4p
        '
        Me.btFKT4p.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btFKT4p.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btFKT4p.Location = New System.Drawing.Point(847, 288)
        Me.btFKT4p.Name = "btFKT4p"
        Me.btFKT4p.Size = New System.Drawing.Size(34, 76)
        Me.btFKT4p.TabIndex = 500
        Me.btFKT4p.Text = "Z"
        Me.ToolTip1.SetToolTip(Me.btFKT4p, "Zeichnet die 4. Parameter-Funktion")
        Me.btFKT4p.UseVisualStyleBackColor = False
        '
        'txtFkt4xp
        '
        Me.txtFkt4xp.BackColor = System.Drawing.Color.Silver
        Me.txtFkt4xp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFkt4xp.Location = New System.Drawing.Point(480, 288)
        Me.txtFkt4xp.Multiline = True
        Me.txtFkt4xp.Name = "txtFkt4xp"
        Me.txtFkt4xp.Size = New System.Drawing.Size(361, 38)
        Me.txtFkt4xp.TabIndex = 499
        Me.ToolTip1.SetToolTip(Me.txtFkt4xp, "x-Anteil der 4. Funktion. Doppelklick überträgt die Funktion in das Bearbeitungsf" & _
        "enster")
        '
        'lblF4p
        '
        Me.lblF4p.BackColor = System.Drawing.Color.Blue
        Me.lblF4p.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblF4p.ForeColor = System.Drawing.Color.Black
        Me.lblF4p.Location = New System.Drawing.Point(465, 288)
        Me.lblF4p.Name = "lblF4p"
        Me.lblF4p.Size = New System.Drawing.Size(10, 76)
        Me.lblF4p.TabIndex = 497
        Me.ToolTip1.SetToolTip(Me.lblF4p, "Farbe der 5. Funktion")
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'txtStrich
        '
        Me.txtStrich.FormattingEnabled = True
        Me.txtStrich.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.txtStrich.Location = New System.Drawing.Point(804, 25)
        Me.txtStrich.Name = "txtStrich"
        Me.txtStrich.Size = New System.Drawing.Size(38, 21)
        Me.txtStrich.TabIndex = 486
        Me.txtStrich.Text = "2"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(715, 23)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 22)
        Me.Label21.TabIndex = 488
        Me.Label21.Text = "Strichstärke:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtIntervall
        '
        Me.txtIntervall.FormattingEnabled = True
        Me.txtIntervall.Items.AddRange(New Object() {"500", "1000", "2000", "3000", "4000", "5000"})
        Me.txtIntervall.Location = New System.Drawing.Point(659, 25)
        Me.txtIntervall.Name = "txtIntervall"
        Me.txtIntervall.Size = New System.Drawing.Size(51, 21)
        Me.txtIntervall.TabIndex = 485
        Me.txtIntervall.Text = "2000"
        Me.txtIntervall.Visible = False
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(592, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(74, 22)
        Me.Label20.TabIndex = 487
        Me.Label20.Text = "Intervalle:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Visible = False
        '
        'btVarB
        '
        Me.btVarB.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarB.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarB.Location = New System.Drawing.Point(723, 436)
        Me.btVarB.Name = "btVarB"
        Me.btVarB.Size = New System.Drawing.Size(22, 22)
        Me.btVarB.TabIndex = 484
        Me.btVarB.Text = "B"
        Me.btVarB.UseVisualStyleBackColor = False
        '
        'btVarA
        '
        Me.btVarA.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarA.Location = New System.Drawing.Point(701, 436)
        Me.btVarA.Name = "btVarA"
        Me.btVarA.Size = New System.Drawing.Size(22, 22)
        Me.btVarA.TabIndex = 483
        Me.btVarA.Text = "A"
        Me.btVarA.UseVisualStyleBackColor = False
        '
        'btVarC
        '
        Me.btVarC.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarC.Location = New System.Drawing.Point(745, 436)
        Me.btVarC.Name = "btVarC"
        Me.btVarC.Size = New System.Drawing.Size(22, 22)
        Me.btVarC.TabIndex = 481
        Me.btVarC.Text = "C"
        Me.btVarC.UseVisualStyleBackColor = False
        '
        'btVarG
        '
        Me.btVarG.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarG.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarG.Location = New System.Drawing.Point(745, 458)
        Me.btVarG.Name = "btVarG"
        Me.btVarG.Size = New System.Drawing.Size(22, 22)
        Me.btVarG.TabIndex = 480
        Me.btVarG.Text = "G"
        Me.btVarG.UseVisualStyleBackColor = False
        '
        'btVarF
        '
        Me.btVarF.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarF.Location = New System.Drawing.Point(723, 458)
        Me.btVarF.Name = "btVarF"
        Me.btVarF.Size = New System.Drawing.Size(22, 22)
        Me.btVarF.TabIndex = 479
        Me.btVarF.Tag = ""
        Me.btVarF.Text = "F"
        Me.btVarF.UseVisualStyleBackColor = False
        '
        'btC
        '
        Me.btC.BackColor = System.Drawing.Color.Red
        Me.btC.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btC.Location = New System.Drawing.Point(701, 481)
        Me.btC.Name = "btC"
        Me.btC.Size = New System.Drawing.Size(88, 44)
        Me.btC.TabIndex = 477
        Me.btC.Text = "C"
        Me.btC.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(437, 364)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(75, 28)
        Me.Label19.TabIndex = 475
        Me.Label19.Text = "Gespeicherte Funktionen:"
        '
        'rbF
        '
        Me.rbF.AutoSize = True
        Me.rbF.Location = New System.Drawing.Point(797, 488)
        Me.rbF.Name = "rbF"
        Me.rbF.Size = New System.Drawing.Size(14, 13)
        Me.rbF.TabIndex = 466
        Me.rbF.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(809, 487)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 14)
        Me.Label14.TabIndex = 465
        Me.Label14.Text = "F="
        '
        'rbC
        '
        Me.rbC.AutoSize = True
        Me.rbC.Location = New System.Drawing.Point(797, 446)
        Me.rbC.Name = "rbC"
        Me.rbC.Size = New System.Drawing.Size(14, 13)
        Me.rbC.TabIndex = 462
        Me.rbC.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(809, 445)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 14)
        Me.Label15.TabIndex = 461
        Me.Label15.Text = "C="
        '
        'rbA
        '
        Me.rbA.AutoSize = True
        Me.rbA.Location = New System.Drawing.Point(797, 405)
        Me.rbA.Name = "rbA"
        Me.rbA.Size = New System.Drawing.Size(14, 13)
        Me.rbA.TabIndex = 458
        Me.rbA.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(809, 403)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(21, 14)
        Me.Label16.TabIndex = 457
        Me.Label16.Text = "A="
        '
        'rbG
        '
        Me.rbG.AutoSize = True
        Me.rbG.Location = New System.Drawing.Point(797, 508)
        Me.rbG.Name = "rbG"
        Me.rbG.Size = New System.Drawing.Size(14, 13)
        Me.rbG.TabIndex = 454
        Me.rbG.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(809, 507)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 14)
        Me.Label13.TabIndex = 453
        Me.Label13.Text = "G="
        '
        'rbD
        '
        Me.rbD.AutoSize = True
        Me.rbD.Location = New System.Drawing.Point(797, 467)
        Me.rbD.Name = "rbD"
        Me.rbD.Size = New System.Drawing.Size(14, 13)
        Me.rbD.TabIndex = 450
        Me.rbD.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(809, 466)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 14)
        Me.Label12.TabIndex = 449
        Me.Label12.Text = "D="
        '
        'rbB
        '
        Me.rbB.AutoSize = True
        Me.rbB.Location = New System.Drawing.Point(797, 427)
        Me.rbB.Name = "rbB"
        Me.rbB.Size = New System.Drawing.Size(14, 13)
        Me.rbB.TabIndex = 446
        Me.rbB.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(809, 425)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 14)
        Me.Label9.TabIndex = 445
        Me.Label9.Text = "B="
        '
        'btPI
        '
        Me.btPI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPI.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPI.Location = New System.Drawing.Point(625, 458)
        Me.btPI.Name = "btPI"
        Me.btPI.Size = New System.Drawing.Size(76, 22)
        Me.btPI.TabIndex = 420
        Me.btPI.Text = "Pi=4*ATN(1)"
        Me.btPI.UseVisualStyleBackColor = False
        '
        'btE
        '
        Me.btE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btE.Location = New System.Drawing.Point(625, 481)
        Me.btE.Name = "btE"
        Me.btE.Size = New System.Drawing.Size(76, 22)
        Me.btE.TabIndex = 419
        Me.btE.Text = "e = EXP(1)"
        Me.btE.UseVisualStyleBackColor = False
        '
        'btINT
        '
        Me.btINT.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btINT.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btINT.Location = New System.Drawing.Point(625, 436)
        Me.btINT.Name = "btINT"
        Me.btINT.Size = New System.Drawing.Size(38, 22)
        Me.btINT.TabIndex = 417
        Me.btINT.Text = "INT"
        Me.btINT.UseVisualStyleBackColor = False
        '
        'btFIX
        '
        Me.btFIX.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btFIX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btFIX.Location = New System.Drawing.Point(663, 436)
        Me.btFIX.Name = "btFIX"
        Me.btFIX.Size = New System.Drawing.Size(38, 22)
        Me.btFIX.TabIndex = 416
        Me.btFIX.Text = "FIX"
        Me.btFIX.UseVisualStyleBackColor = False
        '
        'btBS
        '
        Me.btBS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btBS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btBS.Location = New System.Drawing.Point(663, 503)
        Me.btBS.Name = "btBS"
        Me.btBS.Size = New System.Drawing.Size(38, 22)
        Me.btBS.TabIndex = 415
        Me.btBS.Text = "BS"
        Me.btBS.UseVisualStyleBackColor = False
        '
        'btATN
        '
        Me.btATN.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btATN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btATN.Location = New System.Drawing.Point(625, 503)
        Me.btATN.Name = "btATN"
        Me.btATN.Size = New System.Drawing.Size(38, 22)
        Me.btATN.TabIndex = 414
        Me.btATN.Text = "ATN"
        Me.btATN.UseVisualStyleBackColor = False
        '
        'btSGN
        '
        Me.btSGN.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btSGN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSGN.Location = New System.Drawing.Point(587, 436)
        Me.btSGN.Name = "btSGN"
        Me.btSGN.Size = New System.Drawing.Size(38, 22)
        Me.btSGN.TabIndex = 413
        Me.btSGN.Text = "SGN"
        Me.btSGN.UseVisualStyleBackColor = False
        '
        'btSIN
        '
        Me.btSIN.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btSIN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSIN.Location = New System.Drawing.Point(587, 458)
        Me.btSIN.Name = "btSIN"
        Me.btSIN.Size = New System.Drawing.Size(38, 22)
        Me.btSIN.TabIndex = 412
        Me.btSIN.Text = "SIN"
        Me.btSIN.UseVisualStyleBackColor = False
        '
        'btCOS
        '
        Me.btCOS.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btCOS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCOS.Location = New System.Drawing.Point(587, 481)
        Me.btCOS.Name = "btCOS"
        Me.btCOS.Size = New System.Drawing.Size(38, 22)
        Me.btCOS.TabIndex = 411
        Me.btCOS.Text = "COS"
        Me.btCOS.UseVisualStyleBackColor = False
        '
        'btTAN
        '
        Me.btTAN.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btTAN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btTAN.Location = New System.Drawing.Point(587, 503)
        Me.btTAN.Name = "btTAN"
        Me.btTAN.Size = New System.Drawing.Size(38, 22)
        Me.btTAN.TabIndex = 410
        Me.btTAN.Text = "TAN"
        Me.btTAN.UseVisualStyleBackColor = False
        '
        'btABS
        '
        Me.btABS.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btABS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btABS.Location = New System.Drawing.Point(549, 436)
        Me.btABS.Name = "btABS"
        Me.btABS.Size = New System.Drawing.Size(38, 22)
        Me.btABS.TabIndex = 409
        Me.btABS.Text = "ABS"
        Me.btABS.UseVisualStyleBackColor = False
        '
        'btKZ
        '
        Me.btKZ.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btKZ.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKZ.Location = New System.Drawing.Point(527, 436)
        Me.btKZ.Name = "btKZ"
        Me.btKZ.Size = New System.Drawing.Size(22, 22)
        Me.btKZ.TabIndex = 408
        Me.btKZ.Text = ")"
        Me.btKZ.UseVisualStyleBackColor = False
        '
        'btKA
        '
        Me.btKA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btKA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKA.Location = New System.Drawing.Point(505, 436)
        Me.btKA.Name = "btKA"
        Me.btKA.Size = New System.Drawing.Size(22, 22)
        Me.btKA.TabIndex = 407
        Me.btKA.Text = "("
        Me.btKA.UseVisualStyleBackColor = False
        '
        'btSQR
        '
        Me.btSQR.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btSQR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSQR.Location = New System.Drawing.Point(549, 458)
        Me.btSQR.Name = "btSQR"
        Me.btSQR.Size = New System.Drawing.Size(38, 22)
        Me.btSQR.TabIndex = 406
        Me.btSQR.Text = "SQR"
        Me.btSQR.UseVisualStyleBackColor = False
        '
        'btMal
        '
        Me.btMal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMal.Location = New System.Drawing.Point(527, 458)
        Me.btMal.Name = "btMal"
        Me.btMal.Size = New System.Drawing.Size(22, 22)
        Me.btMal.TabIndex = 405
        Me.btMal.Text = "*"
        Me.btMal.UseVisualStyleBackColor = False
        '
        'btPlus
        '
        Me.btPlus.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btPlus.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPlus.Location = New System.Drawing.Point(505, 458)
        Me.btPlus.Name = "btPlus"
        Me.btPlus.Size = New System.Drawing.Size(22, 22)
        Me.btPlus.TabIndex = 404
        Me.btPlus.Text = "+"
        Me.btPlus.UseVisualStyleBackColor = False
        '
        'btLOG
        '
        Me.btLOG.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btLOG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLOG.Location = New System.Drawing.Point(549, 481)
        Me.btLOG.Name = "btLOG"
        Me.btLOG.Size = New System.Drawing.Size(38, 22)
        Me.btLOG.TabIndex = 403
        Me.btLOG.Text = "LOG"
        Me.btLOG.UseVisualStyleBackColor = False
        '
        'btDurch
        '
        Me.btDurch.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btDurch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btDurch.Location = New System.Drawing.Point(527, 481)
        Me.btDurch.Name = "btDurch"
        Me.btDurch.Size = New System.Drawing.Size(22, 22)
        Me.btDurch.TabIndex = 402
        Me.btDurch.Text = "/"
        Me.btDurch.UseVisualStyleBackColor = False
        '
        'btMinus
        '
        Me.btMinus.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMinus.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMinus.Location = New System.Drawing.Point(505, 481)
        Me.btMinus.Name = "btMinus"
        Me.btMinus.Size = New System.Drawing.Size(22, 22)
        Me.btMinus.TabIndex = 401
        Me.btMinus.Text = "-"
        Me.btMinus.UseVisualStyleBackColor = False
        '
        'btEXP
        '
        Me.btEXP.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btEXP.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btEXP.Location = New System.Drawing.Point(549, 503)
        Me.btEXP.Name = "btEXP"
        Me.btEXP.Size = New System.Drawing.Size(38, 22)
        Me.btEXP.TabIndex = 400
        Me.btEXP.Text = "EXP"
        Me.btEXP.UseVisualStyleBackColor = False
        '
        'btHoch
        '
        Me.btHoch.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btHoch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHoch.Location = New System.Drawing.Point(527, 503)
        Me.btHoch.Name = "btHoch"
        Me.btHoch.Size = New System.Drawing.Size(22, 22)
        Me.btHoch.TabIndex = 399
        Me.btHoch.Text = "^"
        Me.btHoch.UseVisualStyleBackColor = False
        '
        'btVarT
        '
        Me.btVarT.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarT.Location = New System.Drawing.Point(505, 503)
        Me.btVarT.Name = "btVarT"
        Me.btVarT.Size = New System.Drawing.Size(22, 22)
        Me.btVarT.TabIndex = 398
        Me.btVarT.Text = "T"
        Me.btVarT.UseVisualStyleBackColor = False
        '
        'bt9
        '
        Me.bt9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt9.Location = New System.Drawing.Point(483, 436)
        Me.bt9.Name = "bt9"
        Me.bt9.Size = New System.Drawing.Size(22, 22)
        Me.bt9.TabIndex = 397
        Me.bt9.Text = "9"
        Me.bt9.UseVisualStyleBackColor = False
        '
        'bt8
        '
        Me.bt8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt8.Location = New System.Drawing.Point(461, 436)
        Me.bt8.Name = "bt8"
        Me.bt8.Size = New System.Drawing.Size(22, 22)
        Me.bt8.TabIndex = 396
        Me.bt8.Text = "8"
        Me.bt8.UseVisualStyleBackColor = False
        '
        'bt7
        '
        Me.bt7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt7.Location = New System.Drawing.Point(439, 436)
        Me.bt7.Name = "bt7"
        Me.bt7.Size = New System.Drawing.Size(22, 22)
        Me.bt7.TabIndex = 395
        Me.bt7.Text = "7"
        Me.bt7.UseVisualStyleBackColor = False
        '
        'bt6
        '
        Me.bt6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt6.Location = New System.Drawing.Point(483, 458)
        Me.bt6.Name = "bt6"
        Me.bt6.Size = New System.Drawing.Size(22, 22)
        Me.bt6.TabIndex = 394
        Me.bt6.Text = "6"
        Me.bt6.UseVisualStyleBackColor = False
        '
        'bt5
        '
        Me.bt5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt5.Location = New System.Drawing.Point(461, 458)
        Me.bt5.Name = "bt5"
        Me.bt5.Size = New System.Drawing.Size(22, 22)
        Me.bt5.TabIndex = 393
        Me.bt5.Text = "5"
        Me.bt5.UseVisualStyleBackColor = False
        '
        'bt4
        '
        Me.bt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt4.Location = New System.Drawing.Point(439, 458)
        Me.bt4.Name = "bt4"
        Me.bt4.Size = New System.Drawing.Size(22, 22)
        Me.bt4.TabIndex = 392
        Me.bt4.Text = "4"
        Me.bt4.UseVisualStyleBackColor = False
        '
        'bt3
        '
        Me.bt3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt3.Location = New System.Drawing.Point(483, 481)
        Me.bt3.Name = "bt3"
        Me.bt3.Size = New System.Drawing.Size(22, 22)
        Me.bt3.TabIndex = 391
        Me.bt3.Text = "3"
        Me.bt3.UseVisualStyleBackColor = False
        '
        'bt2
        '
        Me.bt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2.Location = New System.Drawing.Point(461, 481)
        Me.bt2.Name = "bt2"
        Me.bt2.Size = New System.Drawing.Size(22, 22)
        Me.bt2.TabIndex = 390
        Me.bt2.Text = "2"
        Me.bt2.UseVisualStyleBackColor = False
        '
        'bt1
        '
        Me.bt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt1.Location = New System.Drawing.Point(439, 481)
        Me.bt1.Name = "bt1"
        Me.bt1.Size = New System.Drawing.Size(22, 22)
        Me.bt1.TabIndex = 389
        Me.bt1.Text = "1"
        Me.bt1.UseVisualStyleBackColor = False
        '
        'btKom
        '
        Me.btKom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btKom.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKom.Location = New System.Drawing.Point(483, 503)
        Me.btKom.Name = "btKom"
        Me.btKom.Size = New System.Drawing.Size(22, 22)
        Me.btKom.TabIndex = 388
        Me.btKom.Text = "."
        Me.btKom.UseVisualStyleBackColor = False
        '
        'bt0
        '
        Me.bt0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bt0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt0.Location = New System.Drawing.Point(461, 503)
        Me.bt0.Name = "bt0"
        Me.bt0.Size = New System.Drawing.Size(22, 22)
        Me.bt0.TabIndex = 387
        Me.bt0.Text = "0"
        Me.bt0.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(439, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(129, 27)
        Me.Label10.TabIndex = 353
        Me.Label10.Text = "Der gewählte Punkt         hat folgende Koordinaten:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(816, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 15)
        Me.Label1.TabIndex = 385
        Me.Label1.Text = "© XX0ABC 2017"
        '
        'btHelp
        '
        Me.btHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btHelp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHelp.Location = New System.Drawing.Point(847, 20)
        Me.btHelp.Name = "btHelp"
        Me.btHelp.Size = New System.Drawing.Size(77, 25)
        Me.btHelp.TabIndex = 384
        Me.btHelp.Text = "Hilfe"
        Me.btHelp.UseVisualStyleBackColor = False
        '
        'ob3xp
        '
        Me.ob3xp.AutoSize = True
        Me.ob3xp.Location = New System.Drawing.Point(445, 218)
        Me.ob3xp.Name = "ob3xp"
        Me.ob3xp.Size = New System.Drawing.Size(14, 13)
        Me.ob3xp.TabIndex = 375
        Me.ob3xp.UseVisualStyleBackColor = True
        '
        'ob2xp
        '
        Me.ob2xp.AutoSize = True
        Me.ob2xp.Location = New System.Drawing.Point(445, 141)
        Me.ob2xp.Name = "ob2xp"
        Me.ob2xp.Size = New System.Drawing.Size(14, 13)
        Me.ob2xp.TabIndex = 365
        Me.ob2xp.UseVisualStyleBackColor = True
        '
        'ob1xp
        '
        Me.ob1xp.AutoSize = True
        Me.ob1xp.Checked = True
        Me.ob1xp.Location = New System.Drawing.Point(445, 64)
        Me.ob1xp.Name = "ob1xp"
        Me.ob1xp.Size = New System.Drawing.Size(14, 13)
        Me.ob1xp.TabIndex = 355
        Me.ob1xp.TabStop = True
        Me.ob1xp.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(437, 27)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 22)
        Me.Label11.TabIndex = 354
        Me.Label11.Text = "Funktionsfelder:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPo
        '
        Me.lblPo.Location = New System.Drawing.Point(565, 6)
        Me.lblPo.Name = "lblPo"
        Me.lblPo.Size = New System.Drawing.Size(228, 15)
        Me.lblPo.TabIndex = 352
        '
        'lblZoom
        '
        Me.lblZoom.Location = New System.Drawing.Point(294, 25)
        Me.lblZoom.Name = "lblZoom"
        Me.lblZoom.Size = New System.Drawing.Size(68, 13)
        Me.lblZoom.TabIndex = 349
        Me.lblZoom.Text = "1"
        Me.lblZoom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZ
        '
        Me.lblZ.Location = New System.Drawing.Point(294, 11)
        Me.lblZ.Name = "lblZ"
        Me.lblZ.Size = New System.Drawing.Size(68, 13)
        Me.lblZ.TabIndex = 348
        Me.lblZ.Text = "Zoomfaktor"
        Me.lblZ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(221, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 347
        Me.Label8.Text = "Hilfsl.:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(221, 65)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 13)
        Me.Label7.TabIndex = 343
        Me.Label7.Text = "X-Abst.:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(125, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 15)
        Me.Label4.TabIndex = 340
        Me.Label4.Text = "<=y<="
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(1, 65)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 338
        Me.Label5.Text = "Werteber.:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(126, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 15)
        Me.Label3.TabIndex = 336
        Me.Label3.Text = "<=x<="
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 13)
        Me.Label2.TabIndex = 334
        Me.Label2.Text = "Def.Bereich:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(328, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 14)
        Me.Label6.TabIndex = 345
        Me.Label6.Text = "Y-Abst.:"
        '
        'ob3yp
        '
        Me.ob3yp.AutoSize = True
        Me.ob3yp.Location = New System.Drawing.Point(445, 256)
        Me.ob3yp.Name = "ob3yp"
        Me.ob3yp.Size = New System.Drawing.Size(14, 13)
        Me.ob3yp.TabIndex = 380
        Me.ob3yp.UseVisualStyleBackColor = True
        '
        'ob1yp
        '
        Me.ob1yp.AutoSize = True
        Me.ob1yp.Location = New System.Drawing.Point(445, 100)
        Me.ob1yp.Name = "ob1yp"
        Me.ob1yp.Size = New System.Drawing.Size(14, 13)
        Me.ob1yp.TabIndex = 360
        Me.ob1yp.UseVisualStyleBackColor = True
        '
        'ob2yp
        '
        Me.ob2yp.AutoSize = True
        Me.ob2yp.Location = New System.Drawing.Point(445, 177)
        Me.ob2yp.Name = "ob2yp"
        Me.ob2yp.Size = New System.Drawing.Size(14, 13)
        Me.ob2yp.TabIndex = 370
        Me.ob2yp.UseVisualStyleBackColor = True
        '
        'txtZ1p
        '
        Me.txtZ1p.Location = New System.Drawing.Point(439, 79)
        Me.txtZ1p.Name = "txtZ1p"
        Me.txtZ1p.Size = New System.Drawing.Size(25, 20)
        Me.txtZ1p.TabIndex = 491
        Me.txtZ1p.Text = "1"
        '
        'txtZ2p
        '
        Me.txtZ2p.Location = New System.Drawing.Point(439, 156)
        Me.txtZ2p.Name = "txtZ2p"
        Me.txtZ2p.Size = New System.Drawing.Size(25, 20)
        Me.txtZ2p.TabIndex = 492
        Me.txtZ2p.Text = "1"
        '
        'txtZ3p
        '
        Me.txtZ3p.Location = New System.Drawing.Point(440, 233)
        Me.txtZ3p.Name = "txtZ3p"
        Me.txtZ3p.Size = New System.Drawing.Size(25, 20)
        Me.txtZ3p.TabIndex = 493
        Me.txtZ3p.Text = "1"
        '
        'txtZ4p
        '
        Me.txtZ4p.Location = New System.Drawing.Point(439, 312)
        Me.txtZ4p.Name = "txtZ4p"
        Me.txtZ4p.Size = New System.Drawing.Size(25, 20)
        Me.txtZ4p.TabIndex = 505
        Me.txtZ4p.Text = "1"
        '
        'ob4yp
        '
        Me.ob4yp.AutoSize = True
        Me.ob4yp.Location = New System.Drawing.Point(444, 335)
        Me.ob4yp.Name = "ob4yp"
        Me.ob4yp.Size = New System.Drawing.Size(14, 13)
        Me.ob4yp.TabIndex = 502
        Me.ob4yp.UseVisualStyleBackColor = True
        '
        'ob4xp
        '
        Me.ob4xp.AutoSize = True
        Me.ob4xp.Location = New System.Drawing.Point(444, 296)
        Me.ob4xp.Name = "ob4xp"
        Me.ob4xp.Size = New System.Drawing.Size(14, 13)
        Me.ob4xp.TabIndex = 498
        Me.ob4xp.UseVisualStyleBackColor = True
        '
        'btVarD
        '
        Me.btVarD.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVarD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVarD.Location = New System.Drawing.Point(767, 436)
        Me.btVarD.Name = "btVarD"
        Me.btVarD.Size = New System.Drawing.Size(22, 22)
        Me.btVarD.TabIndex = 482
        Me.btVarD.Text = "D"
        Me.btVarD.UseVisualStyleBackColor = False
        '
        'lblWarten
        '
        Me.lblWarten.AutoSize = True
        Me.lblWarten.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarten.ForeColor = System.Drawing.Color.Red
        Me.lblWarten.Location = New System.Drawing.Point(594, 26)
        Me.lblWarten.Name = "lblWarten"
        Me.lblWarten.Size = New System.Drawing.Size(112, 19)
        Me.lblWarten.TabIndex = 507
        Me.lblWarten.Text = "Bitte warten..."
        Me.lblWarten.Visible = False
        '
        'frmParameter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(936, 530)
        Me.Controls.Add(Me.lblWarten)
        Me.Controls.Add(Me.rbF)
        Me.Controls.Add(Me.txtPFp)
        Me.Controls.Add(Me.btCF)
        Me.Controls.Add(Me.rbC)
        Me.Controls.Add(Me.txtPCp)
        Me.Controls.Add(Me.btCC)
        Me.Controls.Add(Me.rbA)
        Me.Controls.Add(Me.txtPAp)
        Me.Controls.Add(Me.btCA)
        Me.Controls.Add(Me.rbG)
        Me.Controls.Add(Me.txtPGp)
        Me.Controls.Add(Me.btCG)
        Me.Controls.Add(Me.rbD)
        Me.Controls.Add(Me.txtPDp)
        Me.Controls.Add(Me.btCD)
        Me.Controls.Add(Me.rbB)
        Me.Controls.Add(Me.txtPBp)
        Me.Controls.Add(Me.btCB)
        Me.Controls.Add(Me.cbF4)
        Me.Controls.Add(Me.txtZ4p)
        Me.Controls.Add(Me.btCF8)
        Me.Controls.Add(Me.txtFkt4yp)
        Me.Controls.Add(Me.ob4yp)
        Me.Controls.Add(Me.btCF7)
        Me.Controls.Add(Me.btFKT4p)
        Me.Controls.Add(Me.txtFkt4xp)
        Me.Controls.Add(Me.ob4xp)
        Me.Controls.Add(Me.lblF4p)
        Me.Controls.Add(Me.cbF3)
        Me.Controls.Add(Me.cbf2)
        Me.Controls.Add(Me.cbF1)
        Me.Controls.Add(Me.txtZ3p)
        Me.Controls.Add(Me.txtZ2p)
        Me.Controls.Add(Me.txtZ1p)
        Me.Controls.Add(Me.txtIX1)
        Me.Controls.Add(Me.btAlleZ)
        Me.Controls.Add(Me.cbFunktionenP)
        Me.Controls.Add(Me.btCFkt)
        Me.Controls.Add(Me.txtStrich)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtIntervall)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.btVarB)
        Me.Controls.Add(Me.btVarA)
        Me.Controls.Add(Me.btVarD)
        Me.Controls.Add(Me.btVarC)
        Me.Controls.Add(Me.btVarG)
        Me.Controls.Add(Me.btVarF)
        Me.Controls.Add(Me.btC)
        Me.Controls.Add(Me.btCFKTp)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtF)
        Me.Controls.Add(Me.btPI)
        Me.Controls.Add(Me.btE)
        Me.Controls.Add(Me.cbSpeichernP)
        Me.Controls.Add(Me.btINT)
        Me.Controls.Add(Me.btFIX)
        Me.Controls.Add(Me.btBS)
        Me.Controls.Add(Me.btATN)
        Me.Controls.Add(Me.btSGN)
        Me.Controls.Add(Me.btSIN)
        Me.Controls.Add(Me.btCOS)
        Me.Controls.Add(Me.btTAN)
        Me.Controls.Add(Me.btABS)
        Me.Controls.Add(Me.btKZ)
        Me.Controls.Add(Me.btKA)
        Me.Controls.Add(Me.btSQR)
        Me.Controls.Add(Me.btMal)
        Me.Controls.Add(Me.btPlus)
        Me.Controls.Add(Me.btLOG)
        Me.Controls.Add(Me.btDurch)
        Me.Controls.Add(Me.btMinus)
        Me.Controls.Add(Me.btEXP)
        Me.Controls.Add(Me.btHoch)
        Me.Controls.Add(Me.btVarT)
        Me.Controls.Add(Me.bt9)
        Me.Controls.Add(Me.bt8)
        Me.Controls.Add(Me.bt7)
        Me.Controls.Add(Me.bt6)
        Me.Controls.Add(Me.bt5)
        Me.Controls.Add(Me.bt4)
        Me.Controls.Add(Me.bt3)
        Me.Controls.Add(Me.bt2)
        Me.Controls.Add(Me.bt1)
        Me.Controls.Add(Me.btKom)
        Me.Controls.Add(Me.bt0)
        Me.Controls.Add(Me.btPM)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btHelp)
        Me.Controls.Add(Me.btCF6)
        Me.Controls.Add(Me.txtFkt3yp)
        Me.Controls.Add(Me.ob3yp)
        Me.Controls.Add(Me.btCF5)
        Me.Controls.Add(Me.btFKT3p)
        Me.Controls.Add(Me.txtFkt3xp)
        Me.Controls.Add(Me.ob3xp)
        Me.Controls.Add(Me.lblF3p)
        Me.Controls.Add(Me.btCF4)
        Me.Controls.Add(Me.txtFkt2yp)
        Me.Controls.Add(Me.ob2yp)
        Me.Controls.Add(Me.btCF3)
        Me.Controls.Add(Me.btFKT2p)
        Me.Controls.Add(Me.txtFkt2xp)
        Me.Controls.Add(Me.ob2xp)
        Me.Controls.Add(Me.lblF2p)
        Me.Controls.Add(Me.btCF2)
        Me.Controls.Add(Me.txtFkt1yp)
        Me.Controls.Add(Me.ob1yp)
        Me.Controls.Add(Me.btCF1)
        Me.Controls.Add(Me.btFKT1P)
        Me.Controls.Add(Me.txtFkt1xp)
        Me.Controls.Add(Me.ob1xp)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblPo)
        Me.Controls.Add(Me.lblF1p)
        Me.Controls.Add(Me.lblBG)
        Me.Controls.Add(Me.lblZoom)
        Me.Controls.Add(Me.lblZ)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtYA)
        Me.Controls.Add(Me.txtXA)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btHilfslinien)
        Me.Controls.Add(Me.txtIY2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtIY1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtIX2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblFHA)
        Me.Controls.Add(Me.btReset)
        Me.Controls.Add(Me.lblHGF)
        Me.Controls.Add(Me.cbAHC)
        Me.Controls.Add(Me.cbBackC)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label9)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmParameter"
        Me.Text = "Funktionen in Parameterdarstellung    x,y = f(t)"
        CType(Me.lblBG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
