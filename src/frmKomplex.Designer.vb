Partial Class frmKomplex
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    '        Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    '        Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKomplex))
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cbEinhRL = New System.Windows.Forms.ComboBox()
        Me.lblRXL = New System.Windows.Forms.Label()
        Me.txtRXL = New System.Windows.Forms.TextBox()
        Me.cbEinhRC = New System.Windows.Forms.ComboBox()
        Me.lblRXC = New System.Windows.Forms.Label()
        Me.txtRXC = New System.Windows.Forms.TextBox()
        Me.cbEinhRR = New System.Windows.Forms.ComboBox()
        Me.lblRXR = New System.Windows.Forms.Label()
        Me.txtRXR = New System.Windows.Forms.TextBox()
        Me.btC = New System.Windows.Forms.Button()
        Me.cbEinhL = New System.Windows.Forms.ComboBox()
        Me.lblXL = New System.Windows.Forms.Label()
        Me.txtL = New System.Windows.Forms.TextBox()
        Me.cbEinhC = New System.Windows.Forms.ComboBox()
        Me.lblXC = New System.Windows.Forms.Label()
        Me.txtC = New System.Windows.Forms.TextBox()
        Me.cbEinhR = New System.Windows.Forms.ComboBox()
        Me.lblXR = New System.Windows.Forms.Label()
        Me.txtR = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbEinhF = New System.Windows.Forms.ComboBox()
        Me.lblKF = New System.Windows.Forms.Label()
        Me.txtF = New System.Windows.Forms.TextBox()
        Me.btMinus = New System.Windows.Forms.Button()
        Me.btMal = New System.Windows.Forms.Button()
        Me.btDurch = New System.Windows.Forms.Button()
        Me.btPlus = New System.Windows.Forms.Button()
        Me.btH3 = New System.Windows.Forms.Button()
        Me.btHn = New System.Windows.Forms.Button()
        Me.bt1DurchX = New System.Windows.Forms.Button()
        Me.btH2 = New System.Windows.Forms.Button()
        Me.btKonKom = New System.Windows.Forms.Button()
        Me.btPM = New System.Windows.Forms.Button()
        Me.btAbsBetrag = New System.Windows.Forms.Button()
        Me.btGleich = New System.Windows.Forms.Button()
        Me.btKomma = New System.Windows.Forms.Button()
        Me.btBS = New System.Windows.Forms.Button()
        Me.btJ = New System.Windows.Forms.Button()
        Me.btVZPlus = New System.Windows.Forms.Button()
        Me.btVZMinus = New System.Windows.Forms.Button()
        Me.txtResult = New System.Windows.Forms.TextBox()
        Me.btMemMinus8 = New System.Windows.Forms.Button()
        Me.btMemR8 = New System.Windows.Forms.Button()
        Me.btMemX8 = New System.Windows.Forms.Button()
        Me.btMemC8 = New System.Windows.Forms.Button()
        Me.btMemPlus8 = New System.Windows.Forms.Button()
        Me.btMemMinus7 = New System.Windows.Forms.Button()
        Me.btMemR7 = New System.Windows.Forms.Button()
        Me.btMemX7 = New System.Windows.Forms.Button()
        Me.btMemC7 = New System.Windows.Forms.Button()
        Me.btMemPlus7 = New System.Windows.Forms.Button()
        Me.txtMem8 = New System.Windows.Forms.TextBox()
        Me.txtMem7 = New System.Windows.Forms.TextBox()
        Me.btHilfe = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btMemMinus6 = New System.Windows.Forms.Button()
        Me.btMemR6 = New System.Windows.Forms.Button()
        Me.btMemX6 = New System.Windows.Forms.Button()
        Me.btMemC6 = New System.Windows.Forms.Button()
        Me.btMemPlus6 = New System.Windows.Forms.Button()
        Me.btMemMinus5 = New System.Windows.Forms.Button()
        Me.btMemR5 = New System.Windows.Forms.Button()
        Me.btMemX5 = New System.Windows.Forms.Button()
        Me.btMemC5 = New System.Windows.Forms.Button()
        Me.btMemPlus5 = New System.Windows.Forms.Button()
        Me.btMemMinus4 = New System.Windows.Forms.Button()
        Me.btMemR4 = New System.Windows.Forms.Button()
        Me.btMemX4 = New System.Windows.Forms.Button()
        Me.btMemC4 = New System.Windows.Forms.Button()
        Me.btMemPlus4 = New System.Windows.Forms.Button()
        Me.btMemMinus3 = New System.Windows.Forms.Button()
        Me.btMemR3 = New System.Windows.Forms.Button()
        Me.btMemX3 = New System.Windows.Forms.Button()
        Me.btMemC3 = New System.Windows.Forms.Button()
        Me.btMemPlus3 = New System.Windows.Forms.Button()
        Me.btMemMinus2 = New System.Windows.Forms.Button()
        Me.btMemR2 = New System.Windows.Forms.Button()
        Me.btMemX2 = New System.Windows.Forms.Button()
        Me.btMemC2 = New System.Windows.Forms.Button()
        Me.btMemPlus2 = New System.Windows.Forms.Button()
        Me.btMemMinus1 = New System.Windows.Forms.Button()
        Me.btMemR1 = New System.Windows.Forms.Button()
        Me.btMemX1 = New System.Windows.Forms.Button()
        Me.btMemC1 = New System.Windows.Forms.Button()
        Me.btMemPlus1 = New System.Windows.Forms.Button()
        Me.txtMem6 = New System.Windows.Forms.TextBox()
        Me.txtMem5 = New System.Windows.Forms.TextBox()
        Me.txtMem4 = New System.Windows.Forms.TextBox()
        Me.txtMem3 = New System.Windows.Forms.TextBox()
        Me.txtMem2 = New System.Windows.Forms.TextBox()
        Me.txtMem1 = New System.Windows.Forms.TextBox()
        Me.txtSK1 = New System.Windows.Forms.TextBox()
        Me.txtJ1 = New System.Windows.Forms.TextBox()
        Me.txtJ2 = New System.Windows.Forms.TextBox()
        Me.txtJS = New System.Windows.Forms.TextBox()
        Me.txtRS = New System.Windows.Forms.TextBox()
        Me.txtRSJS = New System.Windows.Forms.TextBox()
        Me.txtR2 = New System.Windows.Forms.TextBox()
        Me.txtSK2 = New System.Windows.Forms.TextBox()
        Me.txtR1 = New System.Windows.Forms.TextBox()
        Me.bt3 = New System.Windows.Forms.Button()
        Me.bt2 = New System.Windows.Forms.Button()
        Me.bt0 = New System.Windows.Forms.Button()
        Me.bt1 = New System.Windows.Forms.Button()
        Me.bt6 = New System.Windows.Forms.Button()
        Me.bt5 = New System.Windows.Forms.Button()
        Me.bt4 = New System.Windows.Forms.Button()
        Me.bt9 = New System.Windows.Forms.Button()
        Me.bt8 = New System.Windows.Forms.Button()
        Me.bt7 = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Silver
        Me.Label21.Location = New System.Drawing.Point(699, 358)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(110, 16)
        Me.Label21.TabIndex = 276
        Me.Label21.Text = "© SELVIRIO 2017"
        Me.ToolTip.SetToolTip(Me.Label21, "R")
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(444, 61)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(358, 16)
        Me.Label19.TabIndex = 275
        Me.Label19.Text = "Umrechnung der realen R, C und L in komplexe Werte:"
        Me.ToolTip.SetToolTip(Me.Label19, "R")
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(445, 214)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(358, 16)
        Me.Label17.TabIndex = 274
        Me.Label17.Text = "Umrechnung der komplexen Werte in reale R, C und L:"
        Me.ToolTip.SetToolTip(Me.Label17, "R")
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(586, 241)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 19)
        Me.Label15.TabIndex = 270
        Me.Label15.Text = "R   ="
        Me.ToolTip.SetToolTip(Me.Label15, "R")
        '
        'cbEinhRL
        '
        Me.cbEinhRL.BackColor = System.Drawing.SystemColors.Control
        Me.cbEinhRL.Enabled = False
        Me.cbEinhRL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEinhRL.FormattingEnabled = True
        Me.cbEinhRL.Items.AddRange(New Object() {"H", "mH", "µH", "nH", "pH"})
        Me.cbEinhRL.Location = New System.Drawing.Point(726, 290)
        Me.cbEinhRL.Name = "cbEinhRL"
        Me.cbEinhRL.Size = New System.Drawing.Size(77, 27)
        Me.cbEinhRL.TabIndex = 268
        Me.cbEinhRL.Text = "H"
        Me.ToolTip.SetToolTip(Me.cbEinhRL, "Einheit der Induktivität wählen")
        '
        'lblRXL
        '
        Me.lblRXL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRXL.Location = New System.Drawing.Point(630, 293)
        Me.lblRXL.Name = "lblRXL"
        Me.lblRXL.Size = New System.Drawing.Size(94, 19)
        Me.lblRXL.TabIndex = 267
        Me.ToolTip.SetToolTip(Me.lblRXL, "XL immer in Ohm")
        '
        'txtRXL
        '
        Me.txtRXL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRXL.Location = New System.Drawing.Point(486, 292)
        Me.txtRXL.Name = "txtRXL"
        Me.txtRXL.Size = New System.Drawing.Size(95, 26)
        Me.txtRXL.TabIndex = 266
        Me.ToolTip.SetToolTip(Me.txtRXL, "Doppelklick holt den Wert von X")
        '
        'cbEinhRC
        '
        Me.cbEinhRC.BackColor = System.Drawing.SystemColors.Control
        Me.cbEinhRC.Enabled = False
        Me.cbEinhRC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEinhRC.FormattingEnabled = True
        Me.cbEinhRC.Items.AddRange(New Object() {"F", "mF", "µF", "nF", "pF"})
        Me.cbEinhRC.Location = New System.Drawing.Point(726, 263)
        Me.cbEinhRC.Name = "cbEinhRC"
        Me.cbEinhRC.Size = New System.Drawing.Size(77, 27)
        Me.cbEinhRC.TabIndex = 264
        Me.cbEinhRC.Text = "F"
        Me.ToolTip.SetToolTip(Me.cbEinhRC, "Einheit derKapazität wählen")
        '
        'lblRXC
        '
        Me.lblRXC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRXC.Location = New System.Drawing.Point(630, 266)
        Me.lblRXC.Name = "lblRXC"
        Me.lblRXC.Size = New System.Drawing.Size(94, 19)
        Me.lblRXC.TabIndex = 263
        Me.ToolTip.SetToolTip(Me.lblRXC, "XC immer in Ohm")
        '
        'txtRXC
        '
        Me.txtRXC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRXC.Location = New System.Drawing.Point(486, 266)
        Me.txtRXC.Name = "txtRXC"
        Me.txtRXC.Size = New System.Drawing.Size(95, 26)
        Me.txtRXC.TabIndex = 262
        Me.ToolTip.SetToolTip(Me.txtRXC, "Doppelklick holt den Wert von X")
        '
        'cbEinhRR
        '
        Me.cbEinhRR.BackColor = System.Drawing.SystemColors.Control
        Me.cbEinhRR.Enabled = False
        Me.cbEinhRR.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEinhRR.FormattingEnabled = True
        Me.cbEinhRR.Items.AddRange(New Object() {"Ohm", "kOhm", "MOhm"})
        Me.cbEinhRR.Location = New System.Drawing.Point(726, 238)
        Me.cbEinhRR.Name = "cbEinhRR"
        Me.cbEinhRR.Size = New System.Drawing.Size(77, 27)
        Me.cbEinhRR.TabIndex = 260
        Me.cbEinhRR.Text = "Ohm"
        Me.ToolTip.SetToolTip(Me.cbEinhRR, "Einheit des ohmschen Widerstands wählen")
        '
        'lblRXR
        '
        Me.lblRXR.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRXR.Location = New System.Drawing.Point(630, 241)
        Me.lblRXR.Name = "lblRXR"
        Me.lblRXR.Size = New System.Drawing.Size(94, 19)
        Me.lblRXR.TabIndex = 259
        Me.ToolTip.SetToolTip(Me.lblRXR, "XR immer in Ohm")
        '
        'txtRXR
        '
        Me.txtRXR.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRXR.Location = New System.Drawing.Point(486, 240)
        Me.txtRXR.Name = "txtRXR"
        Me.txtRXR.Size = New System.Drawing.Size(95, 26)
        Me.txtRXR.TabIndex = 257
        Me.ToolTip.SetToolTip(Me.txtRXR, "Doppelklick holt den Wert von X")
        '
        'btC
        '
        Me.btC.BackColor = System.Drawing.Color.Red
        Me.btC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btC.Location = New System.Drawing.Point(397, 271)
        Me.btC.Name = "btC"
        Me.btC.Size = New System.Drawing.Size(38, 100)
        Me.btC.TabIndex = 254
        Me.btC.Text = "C"
        Me.ToolTip.SetToolTip(Me.btC, "Löscht X und alle Register. M-Speicher bleiben erhalten.")
        Me.btC.UseVisualStyleBackColor = False
        '
        'cbEinhL
        '
        Me.cbEinhL.BackColor = System.Drawing.SystemColors.Control
        Me.cbEinhL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEinhL.FormattingEnabled = True
        Me.cbEinhL.Items.AddRange(New Object() {"H", "mH", "µH", "nH", "pH"})
        Me.cbEinhL.Location = New System.Drawing.Point(585, 160)
        Me.cbEinhL.Name = "cbEinhL"
        Me.cbEinhL.Size = New System.Drawing.Size(77, 27)
        Me.cbEinhL.TabIndex = 239
        Me.cbEinhL.Text = "H"
        Me.ToolTip.SetToolTip(Me.cbEinhL, "Einheit der Induktivität wählen")
        '
        'lblXL
        '
        Me.lblXL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXL.Location = New System.Drawing.Point(705, 162)
        Me.lblXL.Name = "lblXL"
        Me.lblXL.Size = New System.Drawing.Size(94, 19)
        Me.lblXL.TabIndex = 238
        Me.ToolTip.SetToolTip(Me.lblXL, "Doppelklick bringt den Wert in das große Eingabenfeld  X (oben)")
        '
        'txtL
        '
        Me.txtL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtL.Location = New System.Drawing.Point(487, 160)
        Me.txtL.Name = "txtL"
        Me.txtL.Size = New System.Drawing.Size(95, 26)
        Me.txtL.TabIndex = 237
        Me.ToolTip.SetToolTip(Me.txtL, "Bitte Frequenz eingeben")
        '
        'cbEinhC
        '
        Me.cbEinhC.BackColor = System.Drawing.SystemColors.Control
        Me.cbEinhC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEinhC.FormattingEnabled = True
        Me.cbEinhC.Items.AddRange(New Object() {"F", "mF", "µF", "nF", "pF"})
        Me.cbEinhC.Location = New System.Drawing.Point(585, 133)
        Me.cbEinhC.Name = "cbEinhC"
        Me.cbEinhC.Size = New System.Drawing.Size(77, 27)
        Me.cbEinhC.TabIndex = 235
        Me.cbEinhC.Text = "F"
        Me.ToolTip.SetToolTip(Me.cbEinhC, "Einheit derKapazität wählen")
        '
        'lblXC
        '
        Me.lblXC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXC.Location = New System.Drawing.Point(705, 135)
        Me.lblXC.Name = "lblXC"
        Me.lblXC.Size = New System.Drawing.Size(94, 19)
        Me.lblXC.TabIndex = 234
        Me.ToolTip.SetToolTip(Me.lblXC, "Doppelklick bringt den Wert in das große Eingabenfeld  X (oben)")
        '
        'txtC
        '
        Me.txtC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC.Location = New System.Drawing.Point(487, 134)
        Me.txtC.Name = "txtC"
        Me.txtC.Size = New System.Drawing.Size(95, 26)
        Me.txtC.TabIndex = 233
        Me.ToolTip.SetToolTip(Me.txtC, "Bitte Frequenz eingeben")
        '
        'cbEinhR
        '
        Me.cbEinhR.BackColor = System.Drawing.SystemColors.Control
        Me.cbEinhR.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEinhR.FormattingEnabled = True
        Me.cbEinhR.Items.AddRange(New Object() {"Ohm", "kOhm", "MOhm"})
        Me.cbEinhR.Location = New System.Drawing.Point(585, 108)
        Me.cbEinhR.Name = "cbEinhR"
        Me.cbEinhR.Size = New System.Drawing.Size(77, 27)
        Me.cbEinhR.TabIndex = 231
        Me.cbEinhR.Text = "Ohm"
        Me.ToolTip.SetToolTip(Me.cbEinhR, "Einheit des ohmschen Widerstands wählen")
        '
        'lblXR
        '
        Me.lblXR.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXR.Location = New System.Drawing.Point(705, 110)
        Me.lblXR.Name = "lblXR"
        Me.lblXR.Size = New System.Drawing.Size(94, 19)
        Me.lblXR.TabIndex = 230
        Me.ToolTip.SetToolTip(Me.lblXR, "Doppelklick bringt den Wert in das große Eingabenfeld  X (oben)")
        '
        'txtR
        '
        Me.txtR.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR.Location = New System.Drawing.Point(487, 108)
        Me.txtR.Name = "txtR"
        Me.txtR.Size = New System.Drawing.Size(95, 26)
        Me.txtR.TabIndex = 228
        Me.ToolTip.SetToolTip(Me.txtR, "Bitte Frequenz eingeben")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(443, 111)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 19)
        Me.Label5.TabIndex = 227
        Me.Label5.Text = "R   ="
        Me.ToolTip.SetToolTip(Me.Label5, "R")
        '
        'cbEinhF
        '
        Me.cbEinhF.BackColor = System.Drawing.SystemColors.Control
        Me.cbEinhF.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEinhF.FormattingEnabled = True
        Me.cbEinhF.Items.AddRange(New Object() {"Hz", "kHz", "MHz", "GHz"})
        Me.cbEinhF.Location = New System.Drawing.Point(585, 82)
        Me.cbEinhF.Name = "cbEinhF"
        Me.cbEinhF.Size = New System.Drawing.Size(77, 27)
        Me.cbEinhF.TabIndex = 226
        Me.cbEinhF.Tag = ""
        Me.cbEinhF.Text = "Hz"
        Me.ToolTip.SetToolTip(Me.cbEinhF, "Einheit der Frequenz wählen")
        '
        'lblKF
        '
        Me.lblKF.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKF.Location = New System.Drawing.Point(705, 84)
        Me.lblKF.Name = "lblKF"
        Me.lblKF.Size = New System.Drawing.Size(94, 22)
        Me.lblKF.TabIndex = 225
        Me.ToolTip.SetToolTip(Me.lblKF, "Kreisfrequenz immer in Hz")
        '
        'txtF
        '
        Me.txtF.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF.Location = New System.Drawing.Point(487, 82)
        Me.txtF.Name = "txtF"
        Me.txtF.Size = New System.Drawing.Size(95, 26)
        Me.txtF.TabIndex = 223
        Me.ToolTip.SetToolTip(Me.txtF, "Bitte Frequenz eingeben")
        '
        'btMinus
        '
        Me.btMinus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btMinus.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMinus.Location = New System.Drawing.Point(284, 346)
        Me.btMinus.Name = "btMinus"
        Me.btMinus.Size = New System.Drawing.Size(55, 25)
        Me.btMinus.TabIndex = 221
        Me.btMinus.Text = "-"
        Me.btMinus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip.SetToolTip(Me.btMinus, "Subtraktion")
        Me.btMinus.UseVisualStyleBackColor = False
        '
        'btMal
        '
        Me.btMal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btMal.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMal.Location = New System.Drawing.Point(228, 321)
        Me.btMal.Name = "btMal"
        Me.btMal.Size = New System.Drawing.Size(55, 25)
        Me.btMal.TabIndex = 220
        Me.btMal.Text = "*"
        Me.btMal.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip.SetToolTip(Me.btMal, "Multiplikation")
        Me.btMal.UseVisualStyleBackColor = False
        '
        'btDurch
        '
        Me.btDurch.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btDurch.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btDurch.Location = New System.Drawing.Point(228, 346)
        Me.btDurch.Name = "btDurch"
        Me.btDurch.Size = New System.Drawing.Size(55, 25)
        Me.btDurch.TabIndex = 219
        Me.btDurch.Text = "/"
        Me.ToolTip.SetToolTip(Me.btDurch, "Division")
        Me.btDurch.UseVisualStyleBackColor = False
        '
        'btPlus
        '
        Me.btPlus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPlus.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPlus.Location = New System.Drawing.Point(284, 321)
        Me.btPlus.Name = "btPlus"
        Me.btPlus.Size = New System.Drawing.Size(55, 25)
        Me.btPlus.TabIndex = 218
        Me.btPlus.Text = "+"
        Me.ToolTip.SetToolTip(Me.btPlus, "Addition")
        Me.btPlus.UseVisualStyleBackColor = False
        '
        'btH3
        '
        Me.btH3.BackColor = System.Drawing.Color.Aqua
        Me.btH3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btH3.Location = New System.Drawing.Point(228, 296)
        Me.btH3.Name = "btH3"
        Me.btH3.Size = New System.Drawing.Size(55, 25)
        Me.btH3.TabIndex = 217
        Me.btH3.Text = "X³"
        Me.ToolTip.SetToolTip(Me.btH3, "Bildet die dritte Potenz von X")
        Me.btH3.UseVisualStyleBackColor = False
        '
        'btHn
        '
        Me.btHn.BackColor = System.Drawing.Color.Aqua
        Me.btHn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHn.Location = New System.Drawing.Point(284, 296)
        Me.btHn.Name = "btHn"
        Me.btHn.Size = New System.Drawing.Size(55, 25)
        Me.btHn.TabIndex = 216
        Me.btHn.Text = "X^n"
        Me.ToolTip.SetToolTip(Me.btHn, "Bildet die n-te Potenz von X, n = reell")
        Me.btHn.UseVisualStyleBackColor = False
        '
        'bt1DurchX
        '
        Me.bt1DurchX.BackColor = System.Drawing.Color.Aqua
        Me.bt1DurchX.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt1DurchX.Location = New System.Drawing.Point(340, 296)
        Me.bt1DurchX.Name = "bt1DurchX"
        Me.bt1DurchX.Size = New System.Drawing.Size(55, 25)
        Me.bt1DurchX.TabIndex = 215
        Me.bt1DurchX.Text = "1/X"
        Me.ToolTip.SetToolTip(Me.bt1DurchX, "Bildet den Kehrwert von X")
        Me.bt1DurchX.UseVisualStyleBackColor = False
        '
        'btH2
        '
        Me.btH2.BackColor = System.Drawing.Color.Aqua
        Me.btH2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btH2.Location = New System.Drawing.Point(172, 296)
        Me.btH2.Name = "btH2"
        Me.btH2.Size = New System.Drawing.Size(55, 25)
        Me.btH2.TabIndex = 214
        Me.btH2.Text = "X²"
        Me.ToolTip.SetToolTip(Me.btH2, "Bildet das Quadrat von X")
        Me.btH2.UseVisualStyleBackColor = False
        '
        'btKonKom
        '
        Me.btKonKom.AccessibleDescription = ""
        Me.btKonKom.BackColor = System.Drawing.Color.Aqua
        Me.btKonKom.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKonKom.Location = New System.Drawing.Point(284, 271)
        Me.btKonKom.Name = "btKonKom"
        Me.btKonKom.Size = New System.Drawing.Size(55, 25)
        Me.btKonKom.TabIndex = 213
        Me.btKonKom.Text = "X*"
        Me.ToolTip.SetToolTip(Me.btKonKom, "Konjugiert komplexer Wert von X (wechselt das Vorzeichen vom Imaginärteil)")
        Me.btKonKom.UseVisualStyleBackColor = False
        '
        'btPM
        '
        Me.btPM.BackColor = System.Drawing.Color.Aqua
        Me.btPM.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPM.Location = New System.Drawing.Point(340, 271)
        Me.btPM.Name = "btPM"
        Me.btPM.Size = New System.Drawing.Size(55, 25)
        Me.btPM.TabIndex = 212
        Me.btPM.Text = "±"
        Me.ToolTip.SetToolTip(Me.btPM, "Wechselt das Vorzeichen vom Realteil von X")
        Me.btPM.UseVisualStyleBackColor = False
        '
        'btAbsBetrag
        '
        Me.btAbsBetrag.AccessibleDescription = ""
        Me.btAbsBetrag.BackColor = System.Drawing.Color.Aqua
        Me.btAbsBetrag.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAbsBetrag.Location = New System.Drawing.Point(228, 271)
        Me.btAbsBetrag.Name = "btAbsBetrag"
        Me.btAbsBetrag.Size = New System.Drawing.Size(55, 25)
        Me.btAbsBetrag.TabIndex = 210
        Me.btAbsBetrag.Text = "|X|"
        Me.ToolTip.SetToolTip(Me.btAbsBetrag, "Absoluter Betrag der komplexen Größe X")
        Me.btAbsBetrag.UseVisualStyleBackColor = False
        '
        'btGleich
        '
        Me.btGleich.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btGleich.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btGleich.Location = New System.Drawing.Point(172, 321)
        Me.btGleich.Name = "btGleich"
        Me.btGleich.Size = New System.Drawing.Size(55, 51)
        Me.btGleich.TabIndex = 255
        Me.btGleich.Text = "="
        Me.ToolTip.SetToolTip(Me.btGleich, "Schließt eine Rechenoperation (+ - * / x^n) ab.")
        Me.btGleich.UseVisualStyleBackColor = False
        '
        'btKomma
        '
        Me.btKomma.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btKomma.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKomma.Location = New System.Drawing.Point(60, 346)
        Me.btKomma.Name = "btKomma"
        Me.btKomma.Size = New System.Drawing.Size(55, 25)
        Me.btKomma.TabIndex = 301
        Me.btKomma.Text = ","
        Me.btKomma.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip.SetToolTip(Me.btKomma, "Dezimaltrenner")
        Me.btKomma.UseVisualStyleBackColor = False
        '
        'btBS
        '
        Me.btBS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btBS.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btBS.Location = New System.Drawing.Point(340, 321)
        Me.btBS.Name = "btBS"
        Me.btBS.Size = New System.Drawing.Size(55, 50)
        Me.btBS.TabIndex = 292
        Me.btBS.Text = "BS"
        Me.ToolTip.SetToolTip(Me.btBS, "Löscht das letzte Zeichen von X")
        Me.btBS.UseVisualStyleBackColor = False
        '
        'btJ
        '
        Me.btJ.BackColor = System.Drawing.Color.Yellow
        Me.btJ.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btJ.Location = New System.Drawing.Point(172, 271)
        Me.btJ.Name = "btJ"
        Me.btJ.Size = New System.Drawing.Size(55, 25)
        Me.btJ.TabIndex = 290
        Me.btJ.Text = "j"
        Me.ToolTip.SetToolTip(Me.btJ, "imaginäre Einheit j")
        Me.btJ.UseVisualStyleBackColor = False
        '
        'btVZPlus
        '
        Me.btVZPlus.AccessibleDescription = ""
        Me.btVZPlus.BackColor = System.Drawing.Color.Yellow
        Me.btVZPlus.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVZPlus.Location = New System.Drawing.Point(116, 346)
        Me.btVZPlus.Name = "btVZPlus"
        Me.btVZPlus.Size = New System.Drawing.Size(27, 25)
        Me.btVZPlus.TabIndex = 303
        Me.btVZPlus.Text = "+"
        Me.ToolTip.SetToolTip(Me.btVZPlus, "Nur Vorzeichen Plus für Real- und/oder Imaginärteil")
        Me.btVZPlus.UseVisualStyleBackColor = False
        '
        'btVZMinus
        '
        Me.btVZMinus.AccessibleDescription = ""
        Me.btVZMinus.BackColor = System.Drawing.Color.Yellow
        Me.btVZMinus.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVZMinus.Location = New System.Drawing.Point(144, 346)
        Me.btVZMinus.Name = "btVZMinus"
        Me.btVZMinus.Size = New System.Drawing.Size(27, 25)
        Me.btVZMinus.TabIndex = 304
        Me.btVZMinus.Text = "-"
        Me.ToolTip.SetToolTip(Me.btVZMinus, "Nur Vorzeichen Minus für Real- und/oder Imaginärteil")
        Me.btVZMinus.UseVisualStyleBackColor = False
        '
        'txtResult
        '
        Me.txtResult.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtResult.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult.Location = New System.Drawing.Point(4, 4)
        Me.txtResult.Name = "txtResult"
        Me.txtResult.Size = New System.Drawing.Size(799, 48)
        Me.txtResult.TabIndex = 173
        Me.ToolTip.SetToolTip(Me.txtResult, "Eingabenfeld X")
        '
        'btMemMinus8
        '
        Me.btMemMinus8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btMemMinus8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemMinus8.Location = New System.Drawing.Point(275, 238)
        Me.btMemMinus8.Name = "btMemMinus8"
        Me.btMemMinus8.Size = New System.Drawing.Size(38, 26)
        Me.btMemMinus8.TabIndex = 289
        Me.btMemMinus8.Text = "M-"
        Me.btMemMinus8.UseVisualStyleBackColor = False
        '
        'btMemR8
        '
        Me.btMemR8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btMemR8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemR8.Location = New System.Drawing.Point(313, 238)
        Me.btMemR8.Name = "btMemR8"
        Me.btMemR8.Size = New System.Drawing.Size(38, 26)
        Me.btMemR8.TabIndex = 288
        Me.btMemR8.Text = "MR"
        Me.btMemR8.UseVisualStyleBackColor = False
        '
        'btMemX8
        '
        Me.btMemX8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btMemX8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemX8.Location = New System.Drawing.Point(351, 238)
        Me.btMemX8.Name = "btMemX8"
        Me.btMemX8.Size = New System.Drawing.Size(46, 26)
        Me.btMemX8.TabIndex = 287
        Me.btMemX8.Text = "M-X"
        Me.btMemX8.UseVisualStyleBackColor = False
        '
        'btMemC8
        '
        Me.btMemC8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btMemC8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemC8.Location = New System.Drawing.Point(397, 238)
        Me.btMemC8.Name = "btMemC8"
        Me.btMemC8.Size = New System.Drawing.Size(38, 26)
        Me.btMemC8.TabIndex = 286
        Me.btMemC8.Text = "MC"
        Me.btMemC8.UseVisualStyleBackColor = False
        '
        'btMemPlus8
        '
        Me.btMemPlus8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btMemPlus8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemPlus8.Location = New System.Drawing.Point(237, 238)
        Me.btMemPlus8.Name = "btMemPlus8"
        Me.btMemPlus8.Size = New System.Drawing.Size(38, 26)
        Me.btMemPlus8.TabIndex = 285
        Me.btMemPlus8.Text = "M+"
        Me.btMemPlus8.UseVisualStyleBackColor = False
        '
        'btMemMinus7
        '
        Me.btMemMinus7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMemMinus7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemMinus7.Location = New System.Drawing.Point(275, 212)
        Me.btMemMinus7.Name = "btMemMinus7"
        Me.btMemMinus7.Size = New System.Drawing.Size(38, 26)
        Me.btMemMinus7.TabIndex = 284
        Me.btMemMinus7.Text = "M-"
        Me.btMemMinus7.UseVisualStyleBackColor = False
        '
        'btMemR7
        '
        Me.btMemR7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMemR7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemR7.Location = New System.Drawing.Point(313, 212)
        Me.btMemR7.Name = "btMemR7"
        Me.btMemR7.Size = New System.Drawing.Size(38, 26)
        Me.btMemR7.TabIndex = 283
        Me.btMemR7.Text = "MR"
        Me.btMemR7.UseVisualStyleBackColor = False
        '
        'btMemX7
        '
        Me.btMemX7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMemX7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemX7.Location = New System.Drawing.Point(351, 212)
        Me.btMemX7.Name = "btMemX7"
        Me.btMemX7.Size = New System.Drawing.Size(46, 26)
        Me.btMemX7.TabIndex = 282
        Me.btMemX7.Text = "M-X"
        Me.btMemX7.UseVisualStyleBackColor = False
        '
        'btMemC7
        '
        Me.btMemC7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMemC7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemC7.Location = New System.Drawing.Point(397, 212)
        Me.btMemC7.Name = "btMemC7"
        Me.btMemC7.Size = New System.Drawing.Size(38, 26)
        Me.btMemC7.TabIndex = 281
        Me.btMemC7.Text = "MC"
        Me.btMemC7.UseVisualStyleBackColor = False
        '
        'btMemPlus7
        '
        Me.btMemPlus7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMemPlus7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemPlus7.Location = New System.Drawing.Point(237, 212)
        Me.btMemPlus7.Name = "btMemPlus7"
        Me.btMemPlus7.Size = New System.Drawing.Size(38, 26)
        Me.btMemPlus7.TabIndex = 280
        Me.btMemPlus7.Text = "M+"
        Me.btMemPlus7.UseVisualStyleBackColor = False
        '
        'txtMem8
        '
        Me.txtMem8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtMem8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMem8.Location = New System.Drawing.Point(4, 238)
        Me.txtMem8.Name = "txtMem8"
        Me.txtMem8.Size = New System.Drawing.Size(231, 26)
        Me.txtMem8.TabIndex = 279
        '
        'txtMem7
        '
        Me.txtMem7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMem7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMem7.Location = New System.Drawing.Point(4, 212)
        Me.txtMem7.Name = "txtMem7"
        Me.txtMem7.Size = New System.Drawing.Size(231, 26)
        Me.txtMem7.TabIndex = 278
        '
        'btHilfe
        '
        Me.btHilfe.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btHilfe.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHilfe.Location = New System.Drawing.Point(487, 339)
        Me.btHilfe.Name = "btHilfe"
        Me.btHilfe.Size = New System.Drawing.Size(95, 32)
        Me.btHilfe.TabIndex = 277
        Me.btHilfe.Text = "Hilfe"
        Me.btHilfe.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(459, 301)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 14)
        Me.Label3.TabIndex = 273
        Me.Label3.Text = "L"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(445, 295)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 19)
        Me.Label6.TabIndex = 272
        Me.Label6.Text = "X   ="
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(444, 269)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 19)
        Me.Label9.TabIndex = 271
        Me.Label9.Text = "Xc ="
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(456, 300)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(0, 14)
        Me.Label16.TabIndex = 269
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(588, 295)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 19)
        Me.Label18.TabIndex = 265
        Me.Label18.Text = "L   ="
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(585, 267)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(42, 19)
        Me.Label20.TabIndex = 261
        Me.Label20.Text = "C   ="
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Symbol", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label22.Location = New System.Drawing.Point(586, 237)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(0, 23)
        Me.Label22.TabIndex = 258
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(681, 168)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(14, 14)
        Me.Label13.TabIndex = 244
        Me.Label13.Text = "L"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(667, 163)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 19)
        Me.Label14.TabIndex = 243
        Me.Label14.Text = "X   ="
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(667, 135)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(42, 19)
        Me.Label10.TabIndex = 242
        Me.Label10.Text = "Xc ="
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(457, 168)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(0, 14)
        Me.Label12.TabIndex = 240
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(445, 163)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 19)
        Me.Label11.TabIndex = 236
        Me.Label11.Text = "L   ="
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(443, 136)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 19)
        Me.Label8.TabIndex = 232
        Me.Label8.Text = "C   ="
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Symbol", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label4.Location = New System.Drawing.Point(667, 106)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 23)
        Me.Label4.TabIndex = 229
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Symbol", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label2.Location = New System.Drawing.Point(667, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 23)
        Me.Label2.TabIndex = 224
        Me.Label2.Text = "w ="
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(443, 85)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 19)
        Me.Label1.TabIndex = 222
        Me.Label1.Text = "f     ="
        '
        'btMemMinus6
        '
        Me.btMemMinus6.BackColor = System.Drawing.Color.Cyan
        Me.btMemMinus6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemMinus6.Location = New System.Drawing.Point(275, 186)
        Me.btMemMinus6.Name = "btMemMinus6"
        Me.btMemMinus6.Size = New System.Drawing.Size(38, 26)
        Me.btMemMinus6.TabIndex = 209
        Me.btMemMinus6.Text = "M-"
        Me.btMemMinus6.UseVisualStyleBackColor = False
        '
        'btMemR6
        '
        Me.btMemR6.BackColor = System.Drawing.Color.Cyan
        Me.btMemR6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemR6.Location = New System.Drawing.Point(313, 186)
        Me.btMemR6.Name = "btMemR6"
        Me.btMemR6.Size = New System.Drawing.Size(38, 26)
        Me.btMemR6.TabIndex = 208
        Me.btMemR6.Text = "MR"
        Me.btMemR6.UseVisualStyleBackColor = False
        '
        'btMemX6
        '
        Me.btMemX6.BackColor = System.Drawing.Color.Cyan
        Me.btMemX6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemX6.Location = New System.Drawing.Point(351, 186)
        Me.btMemX6.Name = "btMemX6"
        Me.btMemX6.Size = New System.Drawing.Size(46, 26)
        Me.btMemX6.TabIndex = 207
        Me.btMemX6.Text = "M-X"
        Me.btMemX6.UseVisualStyleBackColor = False
        '
        'btMemC6
        '
        Me.btMemC6.BackColor = System.Drawing.Color.Cyan
        Me.btMemC6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemC6.Location = New System.Drawing.Point(397, 186)
        Me.btMemC6.Name = "btMemC6"
        Me.btMemC6.Size = New System.Drawing.Size(38, 26)
        Me.btMemC6.TabIndex = 206
        Me.btMemC6.Text = "MC"
        Me.btMemC6.UseVisualStyleBackColor = False
        '
        'btMemPlus6
        '
        Me.btMemPlus6.BackColor = System.Drawing.Color.Cyan
        Me.btMemPlus6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemPlus6.Location = New System.Drawing.Point(237, 186)
        Me.btMemPlus6.Name = "btMemPlus6"
        Me.btMemPlus6.Size = New System.Drawing.Size(38, 26)
        Me.btMemPlus6.TabIndex = 205
        Me.btMemPlus6.Text = "M+"
        Me.btMemPlus6.UseVisualStyleBackColor = False
        '
        'btMemMinus5
        '
        Me.btMemMinus5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btMemMinus5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemMinus5.Location = New System.Drawing.Point(275, 160)
        Me.btMemMinus5.Name = "btMemMinus5"
        Me.btMemMinus5.Size = New System.Drawing.Size(38, 26)
        Me.btMemMinus5.TabIndex = 204
        Me.btMemMinus5.Text = "M-"
        Me.btMemMinus5.UseVisualStyleBackColor = False
        '
        'btMemR5
        '
        Me.btMemR5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btMemR5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemR5.Location = New System.Drawing.Point(313, 160)
        Me.btMemR5.Name = "btMemR5"
        Me.btMemR5.Size = New System.Drawing.Size(38, 26)
        Me.btMemR5.TabIndex = 203
        Me.btMemR5.Text = "MR"
        Me.btMemR5.UseVisualStyleBackColor = False
        '
        'btMemX5
        '
        Me.btMemX5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btMemX5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemX5.Location = New System.Drawing.Point(351, 160)
        Me.btMemX5.Name = "btMemX5"
        Me.btMemX5.Size = New System.Drawing.Size(46, 26)
        Me.btMemX5.TabIndex = 202
        Me.btMemX5.Text = "M-X"
        Me.btMemX5.UseVisualStyleBackColor = False
        '
        'btMemC5
        '
        Me.btMemC5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btMemC5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemC5.Location = New System.Drawing.Point(397, 160)
        Me.btMemC5.Name = "btMemC5"
        Me.btMemC5.Size = New System.Drawing.Size(38, 26)
        Me.btMemC5.TabIndex = 201
        Me.btMemC5.Text = "MC"
        Me.btMemC5.UseVisualStyleBackColor = False
        '
        'btMemPlus5
        '
        Me.btMemPlus5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btMemPlus5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemPlus5.Location = New System.Drawing.Point(237, 160)
        Me.btMemPlus5.Name = "btMemPlus5"
        Me.btMemPlus5.Size = New System.Drawing.Size(38, 26)
        Me.btMemPlus5.TabIndex = 200
        Me.btMemPlus5.Text = "M+"
        Me.btMemPlus5.UseVisualStyleBackColor = False
        '
        'btMemMinus4
        '
        Me.btMemMinus4.BackColor = System.Drawing.Color.LightCyan
        Me.btMemMinus4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemMinus4.Location = New System.Drawing.Point(275, 134)
        Me.btMemMinus4.Name = "btMemMinus4"
        Me.btMemMinus4.Size = New System.Drawing.Size(38, 26)
        Me.btMemMinus4.TabIndex = 199
        Me.btMemMinus4.Text = "M-"
        Me.btMemMinus4.UseVisualStyleBackColor = False
        '
        'btMemR4
        '
        Me.btMemR4.BackColor = System.Drawing.Color.LightCyan
        Me.btMemR4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemR4.Location = New System.Drawing.Point(313, 134)
        Me.btMemR4.Name = "btMemR4"
        Me.btMemR4.Size = New System.Drawing.Size(38, 26)
        Me.btMemR4.TabIndex = 198
        Me.btMemR4.Text = "MR"
        Me.btMemR4.UseVisualStyleBackColor = False
        '
        'btMemX4
        '
        Me.btMemX4.BackColor = System.Drawing.Color.LightCyan
        Me.btMemX4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemX4.Location = New System.Drawing.Point(351, 134)
        Me.btMemX4.Name = "btMemX4"
        Me.btMemX4.Size = New System.Drawing.Size(46, 26)
        Me.btMemX4.TabIndex = 197
        Me.btMemX4.Text = "M-X"
        Me.btMemX4.UseVisualStyleBackColor = False
        '
        'btMemC4
        '
        Me.btMemC4.BackColor = System.Drawing.Color.LightCyan
        Me.btMemC4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemC4.Location = New System.Drawing.Point(397, 134)
        Me.btMemC4.Name = "btMemC4"
        Me.btMemC4.Size = New System.Drawing.Size(38, 26)
        Me.btMemC4.TabIndex = 196
        Me.btMemC4.Text = "MC"
        Me.btMemC4.UseVisualStyleBackColor = False
        '
        'btMemPlus4
        '
        Me.btMemPlus4.BackColor = System.Drawing.Color.LightCyan
        Me.btMemPlus4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemPlus4.Location = New System.Drawing.Point(237, 134)
        Me.btMemPlus4.Name = "btMemPlus4"
        Me.btMemPlus4.Size = New System.Drawing.Size(38, 26)
        Me.btMemPlus4.TabIndex = 195
        Me.btMemPlus4.Text = "M+"
        Me.btMemPlus4.UseVisualStyleBackColor = False
        '
        'btMemMinus3
        '
        Me.btMemMinus3.BackColor = System.Drawing.Color.Lime
        Me.btMemMinus3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemMinus3.Location = New System.Drawing.Point(275, 108)
        Me.btMemMinus3.Name = "btMemMinus3"
        Me.btMemMinus3.Size = New System.Drawing.Size(38, 26)
        Me.btMemMinus3.TabIndex = 194
        Me.btMemMinus3.Text = "M-"
        Me.btMemMinus3.UseVisualStyleBackColor = False
        '
        'btMemR3
        '
        Me.btMemR3.BackColor = System.Drawing.Color.Lime
        Me.btMemR3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemR3.Location = New System.Drawing.Point(313, 108)
        Me.btMemR3.Name = "btMemR3"
        Me.btMemR3.Size = New System.Drawing.Size(38, 26)
        Me.btMemR3.TabIndex = 193
        Me.btMemR3.Text = "MR"
        Me.btMemR3.UseVisualStyleBackColor = False
        '
        'btMemX3
        '
        Me.btMemX3.BackColor = System.Drawing.Color.Lime
        Me.btMemX3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemX3.Location = New System.Drawing.Point(351, 108)
        Me.btMemX3.Name = "btMemX3"
        Me.btMemX3.Size = New System.Drawing.Size(46, 26)
        Me.btMemX3.TabIndex = 192
        Me.btMemX3.Text = "M-X"
        Me.btMemX3.UseVisualStyleBackColor = False
        '
        'btMemC3
        '
        Me.btMemC3.BackColor = System.Drawing.Color.Lime
        Me.btMemC3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemC3.Location = New System.Drawing.Point(397, 108)
        Me.btMemC3.Name = "btMemC3"
        Me.btMemC3.Size = New System.Drawing.Size(38, 26)
        Me.btMemC3.TabIndex = 191
        Me.btMemC3.Text = "MC"
        Me.btMemC3.UseVisualStyleBackColor = False
        '
        'btMemPlus3
        '
        Me.btMemPlus3.BackColor = System.Drawing.Color.Lime
        Me.btMemPlus3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemPlus3.Location = New System.Drawing.Point(237, 108)
        Me.btMemPlus3.Name = "btMemPlus3"
        Me.btMemPlus3.Size = New System.Drawing.Size(38, 26)
        Me.btMemPlus3.TabIndex = 190
        Me.btMemPlus3.Text = "M+"
        Me.btMemPlus3.UseVisualStyleBackColor = False
        '
        'btMemMinus2
        '
        Me.btMemMinus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btMemMinus2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemMinus2.Location = New System.Drawing.Point(275, 82)
        Me.btMemMinus2.Name = "btMemMinus2"
        Me.btMemMinus2.Size = New System.Drawing.Size(38, 26)
        Me.btMemMinus2.TabIndex = 189
        Me.btMemMinus2.Text = "M-"
        Me.btMemMinus2.UseVisualStyleBackColor = False
        '
        'btMemR2
        '
        Me.btMemR2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btMemR2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemR2.Location = New System.Drawing.Point(313, 82)
        Me.btMemR2.Name = "btMemR2"
        Me.btMemR2.Size = New System.Drawing.Size(38, 26)
        Me.btMemR2.TabIndex = 188
        Me.btMemR2.Text = "MR"
        Me.btMemR2.UseVisualStyleBackColor = False
        '
        'btMemX2
        '
        Me.btMemX2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btMemX2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemX2.Location = New System.Drawing.Point(351, 82)
        Me.btMemX2.Name = "btMemX2"
        Me.btMemX2.Size = New System.Drawing.Size(46, 26)
        Me.btMemX2.TabIndex = 187
        Me.btMemX2.Text = "M-X"
        Me.btMemX2.UseVisualStyleBackColor = False
        '
        'btMemC2
        '
        Me.btMemC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btMemC2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemC2.Location = New System.Drawing.Point(397, 82)
        Me.btMemC2.Name = "btMemC2"
        Me.btMemC2.Size = New System.Drawing.Size(38, 26)
        Me.btMemC2.TabIndex = 186
        Me.btMemC2.Text = "MC"
        Me.btMemC2.UseVisualStyleBackColor = False
        '
        'btMemPlus2
        '
        Me.btMemPlus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btMemPlus2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemPlus2.Location = New System.Drawing.Point(237, 82)
        Me.btMemPlus2.Name = "btMemPlus2"
        Me.btMemPlus2.Size = New System.Drawing.Size(38, 26)
        Me.btMemPlus2.TabIndex = 185
        Me.btMemPlus2.Text = "M+"
        Me.btMemPlus2.UseVisualStyleBackColor = False
        '
        'btMemMinus1
        '
        Me.btMemMinus1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMemMinus1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemMinus1.Location = New System.Drawing.Point(275, 56)
        Me.btMemMinus1.Name = "btMemMinus1"
        Me.btMemMinus1.Size = New System.Drawing.Size(38, 26)
        Me.btMemMinus1.TabIndex = 184
        Me.btMemMinus1.Text = "M-"
        Me.btMemMinus1.UseVisualStyleBackColor = False
        '
        'btMemR1
        '
        Me.btMemR1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMemR1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemR1.Location = New System.Drawing.Point(313, 56)
        Me.btMemR1.Name = "btMemR1"
        Me.btMemR1.Size = New System.Drawing.Size(38, 26)
        Me.btMemR1.TabIndex = 183
        Me.btMemR1.Text = "MR"
        Me.btMemR1.UseVisualStyleBackColor = False
        '
        'btMemX1
        '
        Me.btMemX1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMemX1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemX1.Location = New System.Drawing.Point(351, 56)
        Me.btMemX1.Name = "btMemX1"
        Me.btMemX1.Size = New System.Drawing.Size(46, 26)
        Me.btMemX1.TabIndex = 182
        Me.btMemX1.Text = "M-X"
        Me.btMemX1.UseVisualStyleBackColor = False
        '
        'btMemC1
        '
        Me.btMemC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMemC1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemC1.Location = New System.Drawing.Point(397, 56)
        Me.btMemC1.Name = "btMemC1"
        Me.btMemC1.Size = New System.Drawing.Size(38, 26)
        Me.btMemC1.TabIndex = 181
        Me.btMemC1.Text = "MC"
        Me.btMemC1.UseVisualStyleBackColor = False
        '
        'btMemPlus1
        '
        Me.btMemPlus1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMemPlus1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMemPlus1.Location = New System.Drawing.Point(237, 56)
        Me.btMemPlus1.Name = "btMemPlus1"
        Me.btMemPlus1.Size = New System.Drawing.Size(38, 26)
        Me.btMemPlus1.TabIndex = 180
        Me.btMemPlus1.Text = "M+"
        Me.btMemPlus1.UseVisualStyleBackColor = False
        '
        'txtMem6
        '
        Me.txtMem6.BackColor = System.Drawing.Color.Cyan
        Me.txtMem6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMem6.Location = New System.Drawing.Point(4, 186)
        Me.txtMem6.Name = "txtMem6"
        Me.txtMem6.Size = New System.Drawing.Size(231, 26)
        Me.txtMem6.TabIndex = 179
        '
        'txtMem5
        '
        Me.txtMem5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMem5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMem5.Location = New System.Drawing.Point(4, 160)
        Me.txtMem5.Name = "txtMem5"
        Me.txtMem5.Size = New System.Drawing.Size(231, 26)
        Me.txtMem5.TabIndex = 178
        '
        'txtMem4
        '
        Me.txtMem4.BackColor = System.Drawing.Color.LightCyan
        Me.txtMem4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMem4.Location = New System.Drawing.Point(4, 134)
        Me.txtMem4.Name = "txtMem4"
        Me.txtMem4.Size = New System.Drawing.Size(231, 26)
        Me.txtMem4.TabIndex = 177
        '
        'txtMem3
        '
        Me.txtMem3.BackColor = System.Drawing.Color.Lime
        Me.txtMem3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMem3.Location = New System.Drawing.Point(4, 108)
        Me.txtMem3.Name = "txtMem3"
        Me.txtMem3.Size = New System.Drawing.Size(231, 26)
        Me.txtMem3.TabIndex = 176
        '
        'txtMem2
        '
        Me.txtMem2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtMem2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMem2.Location = New System.Drawing.Point(4, 82)
        Me.txtMem2.Name = "txtMem2"
        Me.txtMem2.Size = New System.Drawing.Size(231, 26)
        Me.txtMem2.TabIndex = 175
        '
        'txtMem1
        '
        Me.txtMem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMem1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMem1.Location = New System.Drawing.Point(4, 56)
        Me.txtMem1.Name = "txtMem1"
        Me.txtMem1.Size = New System.Drawing.Size(231, 26)
        Me.txtMem1.TabIndex = 174
        '
        'txtSK1
        '
        Me.txtSK1.Location = New System.Drawing.Point(430, 195)
        Me.txtSK1.Name = "txtSK1"
        Me.txtSK1.Size = New System.Drawing.Size(132, 20)
        Me.txtSK1.TabIndex = 245
        Me.txtSK1.Visible = False
        '
        'txtJ1
        '
        Me.txtJ1.Location = New System.Drawing.Point(300, 210)
        Me.txtJ1.Name = "txtJ1"
        Me.txtJ1.Size = New System.Drawing.Size(132, 20)
        Me.txtJ1.TabIndex = 247
        Me.txtJ1.Visible = False
        '
        'txtJ2
        '
        Me.txtJ2.Location = New System.Drawing.Point(714, 252)
        Me.txtJ2.Name = "txtJ2"
        Me.txtJ2.Size = New System.Drawing.Size(132, 20)
        Me.txtJ2.TabIndex = 250
        Me.txtJ2.Visible = False
        '
        'txtJS
        '
        Me.txtJS.AcceptsTab = True
        Me.txtJS.Location = New System.Drawing.Point(714, 305)
        Me.txtJS.Name = "txtJS"
        Me.txtJS.Size = New System.Drawing.Size(95, 20)
        Me.txtJS.TabIndex = 253
        Me.txtJS.Visible = False
        '
        'txtRS
        '
        Me.txtRS.Location = New System.Drawing.Point(568, 305)
        Me.txtRS.Name = "txtRS"
        Me.txtRS.Size = New System.Drawing.Size(132, 20)
        Me.txtRS.TabIndex = 252
        Me.txtRS.Visible = False
        '
        'txtRSJS
        '
        Me.txtRSJS.Location = New System.Drawing.Point(430, 301)
        Me.txtRSJS.Name = "txtRSJS"
        Me.txtRSJS.Size = New System.Drawing.Size(132, 20)
        Me.txtRSJS.TabIndex = 251
        Me.txtRSJS.Visible = False
        '
        'txtR2
        '
        Me.txtR2.Location = New System.Drawing.Point(576, 252)
        Me.txtR2.Name = "txtR2"
        Me.txtR2.Size = New System.Drawing.Size(132, 20)
        Me.txtR2.TabIndex = 249
        Me.txtR2.Visible = False
        '
        'txtSK2
        '
        Me.txtSK2.Location = New System.Drawing.Point(438, 252)
        Me.txtSK2.Name = "txtSK2"
        Me.txtSK2.Size = New System.Drawing.Size(132, 20)
        Me.txtSK2.TabIndex = 248
        Me.txtSK2.Visible = False
        '
        'txtR1
        '
        Me.txtR1.Location = New System.Drawing.Point(576, 195)
        Me.txtR1.Name = "txtR1"
        Me.txtR1.Size = New System.Drawing.Size(132, 20)
        Me.txtR1.TabIndex = 246
        Me.txtR1.Visible = False
        '
        'bt3
        '
        Me.bt3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt3.Location = New System.Drawing.Point(116, 321)
        Me.bt3.Name = "bt3"
        Me.bt3.Size = New System.Drawing.Size(55, 25)
        Me.bt3.TabIndex = 302
        Me.bt3.Text = "3"
        Me.bt3.UseVisualStyleBackColor = False
        '
        'bt2
        '
        Me.bt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2.Location = New System.Drawing.Point(60, 321)
        Me.bt2.Name = "bt2"
        Me.bt2.Size = New System.Drawing.Size(55, 25)
        Me.bt2.TabIndex = 300
        Me.bt2.Text = "2"
        Me.bt2.UseVisualStyleBackColor = False
        '
        'bt0
        '
        Me.bt0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt0.Location = New System.Drawing.Point(4, 346)
        Me.bt0.Name = "bt0"
        Me.bt0.Size = New System.Drawing.Size(55, 25)
        Me.bt0.TabIndex = 299
        Me.bt0.Text = "0"
        Me.bt0.UseVisualStyleBackColor = False
        '
        'bt1
        '
        Me.bt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt1.Location = New System.Drawing.Point(4, 321)
        Me.bt1.Name = "bt1"
        Me.bt1.Size = New System.Drawing.Size(55, 25)
        Me.bt1.TabIndex = 298
        Me.bt1.Text = "1"
        Me.bt1.UseVisualStyleBackColor = False
        '
        'bt6
        '
        Me.bt6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt6.Location = New System.Drawing.Point(116, 296)
        Me.bt6.Name = "bt6"
        Me.bt6.Size = New System.Drawing.Size(55, 25)
        Me.bt6.TabIndex = 297
        Me.bt6.Text = "6"
        Me.bt6.UseVisualStyleBackColor = False
        '
        'bt5
        '
        Me.bt5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt5.Location = New System.Drawing.Point(60, 296)
        Me.bt5.Name = "bt5"
        Me.bt5.Size = New System.Drawing.Size(55, 25)
        Me.bt5.TabIndex = 296
        Me.bt5.Text = "5"
        Me.bt5.UseVisualStyleBackColor = False
        '
        'bt4
        '
        Me.bt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt4.Location = New System.Drawing.Point(4, 296)
        Me.bt4.Name = "bt4"
        Me.bt4.Size = New System.Drawing.Size(55, 25)
        Me.bt4.TabIndex = 295
        Me.bt4.Text = "4"
        Me.bt4.UseVisualStyleBackColor = False
        '
        'bt9
        '
        Me.bt9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt9.Location = New System.Drawing.Point(116, 271)
        Me.bt9.Name = "bt9"
        Me.bt9.Size = New System.Drawing.Size(55, 25)
        Me.bt9.TabIndex = 294
        Me.bt9.Text = "9"
        Me.bt9.UseVisualStyleBackColor = False
        '
        'bt8
        '
        Me.bt8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt8.Location = New System.Drawing.Point(60, 271)
        Me.bt8.Name = "bt8"
        Me.bt8.Size = New System.Drawing.Size(55, 25)
        Me.bt8.TabIndex = 293
        Me.bt8.Text = "8"
        Me.bt8.UseVisualStyleBackColor = False
        '
        'bt7
        '
        Me.bt7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt7.Location = New System.Drawing.Point(4, 271)
        Me.bt7.Name = "bt7"
        Me.bt7.Size = New System.Drawing.Size(55, 25)
        Me.bt7.TabIndex = 291
        Me.bt7.Text = "7"
        Me.bt7.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(681, 115)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(14, 14)
        Me.Label24.TabIndex = 306
        Me.Label24.Text = "R"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(667, 110)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(41, 19)
        Me.Label25.TabIndex = 305
        Me.Label25.Text = "X   ="
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(458, 247)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 14)
        Me.Label7.TabIndex = 308
        Me.Label7.Text = "R"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(444, 242)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(41, 19)
        Me.Label23.TabIndex = 307
        Me.Label23.Text = "X   ="
        '
        'frmKomplex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(810, 377)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.btVZMinus)
        Me.Controls.Add(Me.btVZPlus)
        Me.Controls.Add(Me.bt3)
        Me.Controls.Add(Me.btKomma)
        Me.Controls.Add(Me.bt2)
        Me.Controls.Add(Me.bt0)
        Me.Controls.Add(Me.bt1)
        Me.Controls.Add(Me.bt6)
        Me.Controls.Add(Me.bt5)
        Me.Controls.Add(Me.bt4)
        Me.Controls.Add(Me.bt9)
        Me.Controls.Add(Me.bt8)
        Me.Controls.Add(Me.btBS)
        Me.Controls.Add(Me.bt7)
        Me.Controls.Add(Me.btJ)
        Me.Controls.Add(Me.btMemMinus8)
        Me.Controls.Add(Me.btMemR8)
        Me.Controls.Add(Me.btMemX8)
        Me.Controls.Add(Me.btMemC8)
        Me.Controls.Add(Me.btMemPlus8)
        Me.Controls.Add(Me.btMemMinus7)
        Me.Controls.Add(Me.btMemR7)
        Me.Controls.Add(Me.btMemX7)
        Me.Controls.Add(Me.btMemC7)
        Me.Controls.Add(Me.btMemPlus7)
        Me.Controls.Add(Me.txtMem8)
        Me.Controls.Add(Me.txtMem7)
        Me.Controls.Add(Me.btHilfe)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.cbEinhRL)
        Me.Controls.Add(Me.lblRXL)
        Me.Controls.Add(Me.txtRXL)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.cbEinhRC)
        Me.Controls.Add(Me.lblRXC)
        Me.Controls.Add(Me.txtRXC)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.cbEinhRR)
        Me.Controls.Add(Me.lblRXR)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.txtRXR)
        Me.Controls.Add(Me.btGleich)
        Me.Controls.Add(Me.btC)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cbEinhL)
        Me.Controls.Add(Me.lblXL)
        Me.Controls.Add(Me.txtL)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cbEinhC)
        Me.Controls.Add(Me.lblXC)
        Me.Controls.Add(Me.txtC)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cbEinhR)
        Me.Controls.Add(Me.lblXR)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtR)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cbEinhF)
        Me.Controls.Add(Me.lblKF)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtF)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btMinus)
        Me.Controls.Add(Me.btMal)
        Me.Controls.Add(Me.btDurch)
        Me.Controls.Add(Me.btPlus)
        Me.Controls.Add(Me.btH3)
        Me.Controls.Add(Me.btHn)
        Me.Controls.Add(Me.bt1DurchX)
        Me.Controls.Add(Me.btH2)
        Me.Controls.Add(Me.btKonKom)
        Me.Controls.Add(Me.btPM)
        Me.Controls.Add(Me.btAbsBetrag)
        Me.Controls.Add(Me.btMemMinus6)
        Me.Controls.Add(Me.btMemR6)
        Me.Controls.Add(Me.btMemX6)
        Me.Controls.Add(Me.btMemC6)
        Me.Controls.Add(Me.btMemPlus6)
        Me.Controls.Add(Me.btMemMinus5)
        Me.Controls.Add(Me.btMemR5)
        Me.Controls.Add(Me.btMemX5)
        Me.Controls.Add(Me.btMemC5)
        Me.Controls.Add(Me.btMemPlus5)
        Me.Controls.Add(Me.btMemMinus4)
        Me.Controls.Add(Me.btMemR4)
        Me.Controls.Add(Me.btMemX4)
        Me.Controls.Add(Me.btMemC4)
        Me.Controls.Add(Me.btMemPlus4)
        Me.Controls.Add(Me.btMemMinus3)
        Me.Controls.Add(Me.btMemR3)
        Me.Controls.Add(Me.btMemX3)
        Me.Controls.Add(Me.btMemC3)
        Me.Controls.Add(Me.btMemPlus3)
        Me.Controls.Add(Me.btMemMinus2)
        Me.Controls.Add(Me.btMemR2)
        Me.Controls.Add(Me.btMemX2)
        Me.Controls.Add(Me.btMemC2)
        Me.Controls.Add(Me.btMemPlus2)
        Me.Controls.Add(Me.btMemMinus1)
        Me.Controls.Add(Me.btMemR1)
        Me.Controls.Add(Me.btMemX1)
        Me.Controls.Add(Me.btMemC1)
        Me.Controls.Add(Me.btMemPlus1)
        Me.Controls.Add(Me.txtMem6)
        Me.Controls.Add(Me.txtMem5)
        Me.Controls.Add(Me.txtMem4)
        Me.Controls.Add(Me.txtMem3)
        Me.Controls.Add(Me.txtMem2)
        Me.Controls.Add(Me.txtMem1)
        Me.Controls.Add(Me.txtResult)
        Me.Controls.Add(Me.txtSK1)
        Me.Controls.Add(Me.txtJ1)
        Me.Controls.Add(Me.txtJ2)
        Me.Controls.Add(Me.txtJS)
        Me.Controls.Add(Me.txtRS)
        Me.Controls.Add(Me.txtRSJS)
        Me.Controls.Add(Me.txtR2)
        Me.Controls.Add(Me.txtSK2)
        Me.Controls.Add(Me.txtR1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmKomplex"
        Me.Text = "Rechnen mit komplexen Zahlen - Berechnungen im Wechselstromkreis"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
