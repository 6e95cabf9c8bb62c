Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.SELVIRIO2015ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblStatVorhY = New System.Windows.Forms.Label()
        Me.lblStatVorhX = New System.Windows.Forms.Label()
        Me.btCXY = New System.Windows.Forms.Button()
        Me.btRXY = New System.Windows.Forms.Button()
        Me.btSummeXY = New System.Windows.Forms.Button()
        Me.btRGY = New System.Windows.Forms.Button()
        Me.btRGX = New System.Windows.Forms.Button()
        Me.cbXYin = New System.Windows.Forms.CheckBox()
        Me.cbYin = New System.Windows.Forms.CheckBox()
        Me.cbXin = New System.Windows.Forms.CheckBox()
        Me.btMWY = New System.Windows.Forms.Button()
        Me.btSummeYY = New System.Windows.Forms.Button()
        Me.btSummeY = New System.Windows.Forms.Button()
        Me.btMWX = New System.Windows.Forms.Button()
        Me.btSummeXX = New System.Windows.Forms.Button()
        Me.btSummeX = New System.Windows.Forms.Button()
        Me.btNY = New System.Windows.Forms.Button()
        Me.btSAbwY = New System.Windows.Forms.Button()
        Me.btVY = New System.Windows.Forms.Button()
        Me.btNX = New System.Windows.Forms.Button()
        Me.btBh = New System.Windows.Forms.Button()
        Me.btAh = New System.Windows.Forms.Button()
        Me.btInXY = New System.Windows.Forms.Button()
        Me.txtSTOMult = New System.Windows.Forms.TextBox()
        Me.btSAbwX = New System.Windows.Forms.Button()
        Me.btVX = New System.Windows.Forms.Button()
        Me.btInX = New System.Windows.Forms.Button()
        Me.btCY = New System.Windows.Forms.Button()
        Me.btInY = New System.Windows.Forms.Button()
        Me.btCX = New System.Windows.Forms.Button()
        Me.bt2DEC = New System.Windows.Forms.Button()
        Me.bt2HEX = New System.Windows.Forms.Button()
        Me.btDh = New System.Windows.Forms.Button()
        Me.btFh = New System.Windows.Forms.Button()
        Me.btEh = New System.Windows.Forms.Button()
        Me.btCh = New System.Windows.Forms.Button()
        Me.bt2OCT = New System.Windows.Forms.Button()
        Me.bt2BIN = New System.Windows.Forms.Button()
        Me.btRom = New System.Windows.Forms.Button()
        Me.btKreisF = New System.Windows.Forms.Button()
        Me.btKreisU = New System.Windows.Forms.Button()
        Me.btKugelAo = New System.Windows.Forms.Button()
        Me.btKugelV = New System.Windows.Forms.Button()
        Me.btKonstsnt = New System.Windows.Forms.Button()
        Me.btLinGlSy = New System.Windows.Forms.Button()
        Me.btKW2PS = New System.Windows.Forms.Button()
        Me.btKurvendiskus = New System.Windows.Forms.Button()
        Me.btIntegral = New System.Windows.Forms.Button()
        Me.btKMH2MS = New System.Windows.Forms.Button()
        Me.btPS2KW = New System.Windows.Forms.Button()
        Me.btKM2MI = New System.Windows.Forms.Button()
        Me.btMI2KM = New System.Windows.Forms.Button()
        Me.btMS2KMH = New System.Windows.Forms.Button()
        Me.btL2Gal = New System.Windows.Forms.Button()
        Me.btGal2L = New System.Windows.Forms.Button()
        Me.btC2F = New System.Windows.Forms.Button()
        Me.btF2C = New System.Windows.Forms.Button()
        Me.btM2Yard = New System.Windows.Forms.Button()
        Me.btYard2M = New System.Windows.Forms.Button()
        Me.btCM2Inch = New System.Windows.Forms.Button()
        Me.btInch2CM = New System.Windows.Forms.Button()
        Me.txtSTOGes = New System.Windows.Forms.TextBox()
        Me.btM2Feet = New System.Windows.Forms.Button()
        Me.btFeet2M = New System.Windows.Forms.Button()
        Me.btGMS2Deg = New System.Windows.Forms.Button()
        Me.btDeg2GMS = New System.Windows.Forms.Button()
        Me.btM3X = New System.Windows.Forms.Button()
        Me.btM3C = New System.Windows.Forms.Button()
        Me.btM3R = New System.Windows.Forms.Button()
        Me.btM3M = New System.Windows.Forms.Button()
        Me.btM3P = New System.Windows.Forms.Button()
        Me.btM2X = New System.Windows.Forms.Button()
        Me.btM2C = New System.Windows.Forms.Button()
        Me.btM2R = New System.Windows.Forms.Button()
        Me.btM2M = New System.Windows.Forms.Button()
        Me.btM2P = New System.Windows.Forms.Button()
        Me.btM1X = New System.Windows.Forms.Button()
        Me.btM1C = New System.Windows.Forms.Button()
        Me.btM1R = New System.Windows.Forms.Button()
        Me.btM1M = New System.Windows.Forms.Button()
        Me.txtM3 = New System.Windows.Forms.TextBox()
        Me.txtM2 = New System.Windows.Forms.TextBox()
        Me.txtM1 = New System.Windows.Forms.TextBox()
        Me.txtInput = New System.Windows.Forms.TextBox()
        Me.btM1P = New System.Windows.Forms.Button()
        Me.btLb2Kg = New System.Windows.Forms.Button()
        Me.btKGzuLB = New System.Windows.Forms.Button()
        Me.btACothX = New System.Windows.Forms.Button()
        Me.btCothX = New System.Windows.Forms.Button()
        Me.btTanhX = New System.Windows.Forms.Button()
        Me.btACoshX = New System.Windows.Forms.Button()
        Me.btCoshX = New System.Windows.Forms.Button()
        Me.btASinhX = New System.Windows.Forms.Button()
        Me.btSinhX = New System.Windows.Forms.Button()
        Me.btATanX = New System.Windows.Forms.Button()
        Me.btACosX = New System.Windows.Forms.Button()
        Me.btASinX = New System.Windows.Forms.Button()
        Me.btTanX = New System.Windows.Forms.Button()
        Me.btCosX = New System.Windows.Forms.Button()
        Me.btSinX = New System.Windows.Forms.Button()
        Me.btXFak = New System.Windows.Forms.Button()
        Me.btLgX = New System.Windows.Forms.Button()
        Me.bt10hX = New System.Windows.Forms.Button()
        Me.btLnX = New System.Windows.Forms.Button()
        Me.btEhX = New System.Windows.Forms.Button()
        Me.btCUR = New System.Windows.Forms.Button()
        Me.btXhY = New System.Windows.Forms.Button()
        Me.btReziprok = New System.Windows.Forms.Button()
        Me.btSQR = New System.Windows.Forms.Button()
        Me.btKubik = New System.Windows.Forms.Button()
        Me.btQuadrat = New System.Windows.Forms.Button()
        Me.btBS = New System.Windows.Forms.Button()
        Me.lblStatVorhXY = New System.Windows.Forms.Label()
        Me.btM4X = New System.Windows.Forms.Button()
        Me.btM4C = New System.Windows.Forms.Button()
        Me.btM4R = New System.Windows.Forms.Button()
        Me.btM4M = New System.Windows.Forms.Button()
        Me.btM4P = New System.Windows.Forms.Button()
        Me.txtM4 = New System.Windows.Forms.TextBox()
        Me.btKubGlei = New System.Windows.Forms.Button()
        Me.btQuadGlei = New System.Windows.Forms.Button()
        Me.btDatenwolke = New System.Windows.Forms.Button()
        Me.btFunktionen = New System.Windows.Forms.Button()
        Me.lblZW = New System.Windows.Forms.Label()
        Me.btATanhX = New System.Windows.Forms.Button()
        Me.btProzent = New System.Windows.Forms.Button()
        Me.btDeg2Rad = New System.Windows.Forms.Button()
        Me.btRad2Deg = New System.Windows.Forms.Button()
        Me.txtRadDeg = New System.Windows.Forms.Label()
        Me.btXuberY = New System.Windows.Forms.Button()
        Me.btE = New System.Windows.Forms.Button()
        Me.btPi = New System.Windows.Forms.Button()
        Me.btPM = New System.Windows.Forms.Button()
        Me.btPlus = New System.Windows.Forms.Button()
        Me.btMinus = New System.Windows.Forms.Button()
        Me.btGleich = New System.Windows.Forms.Button()
        Me.btKomma = New System.Windows.Forms.Button()
        Me.btDurch = New System.Windows.Forms.Button()
        Me.btMal = New System.Windows.Forms.Button()
        Me.btC = New System.Windows.Forms.Button()
        Me.btSharp = New System.Windows.Forms.Button()
        Me.txtDez = New System.Windows.Forms.Label()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnwendungSchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menXtxtLaden = New System.Windows.Forms.ToolStripMenuItem()
        Me.menYtxtLaden = New System.Windows.Forms.ToolStripMenuItem()
        Me.menXYtxtLaden = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PeriodensystemDerChemischenElementeLangperiodensystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PeriodensystemDerElementeKurzperiodensystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menDatenwolke = New System.Windows.Forms.ToolStripMenuItem()
        Me.menUmrechnungen = New System.Windows.Forms.ToolStripMenuItem()
        Me.AusgewählteEigenschaftenEinigerStoffeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadionuklideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FunktionenInParameterdarstellungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FunktionenMitLogarithmischGeteiltenAchsenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RechnenMitKomplexenZahlenBerechnungenImWechselstromkreisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinearesGleichungssystemMit3GleichungenUnd3UnbekanntenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinearesGleichungssystemMitBisZu6GleichungenUnd6UnbekanntenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BerechnungenAmDreieckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrundlagenDerMatrizenrechnungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SELVIRIO2015ToolStripMenuItem
        '
        Me.SELVIRIO2015ToolStripMenuItem.ForeColor = System.Drawing.Color.Gray
        Me.SELVIRIO2015ToolStripMenuItem.Name = "SELVIRIO2015ToolStripMenuItem"
        Me.SELVIRIO2015ToolStripMenuItem.Size = New System.Drawing.Size(139, 20)
        Me.SELVIRIO2015ToolStripMenuItem.Text = "         © SELVIRIO 2018"
        '
        'lblStatVorhY
        '
        Me.lblStatVorhY.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblStatVorhY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStatVorhY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatVorhY.Location = New System.Drawing.Point(651, 29)
        Me.lblStatVorhY.Name = "lblStatVorhY"
        Me.lblStatVorhY.Size = New System.Drawing.Size(14, 14)
        Me.lblStatVorhY.TabIndex = 305
        Me.lblStatVorhY.Text = "Y"
        Me.lblStatVorhY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblStatVorhY, "Aktives Feld zeigt an, dass Daten im Statistikspeicher Y vorhanden sind")
        Me.lblStatVorhY.UseCompatibleTextRendering = True
        Me.lblStatVorhY.Visible = False
        '
        'lblStatVorhX
        '
        Me.lblStatVorhX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblStatVorhX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStatVorhX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatVorhX.Location = New System.Drawing.Point(446, 29)
        Me.lblStatVorhX.Name = "lblStatVorhX"
        Me.lblStatVorhX.Size = New System.Drawing.Size(14, 14)
        Me.lblStatVorhX.TabIndex = 304
        Me.lblStatVorhX.Text = "X"
        Me.lblStatVorhX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblStatVorhX, "Aktives Feld zeigt an, dass Daten im Statistikspeicher X vorhanden sind")
        Me.lblStatVorhX.Visible = False
        '
        'btCXY
        '
        Me.btCXY.BackColor = System.Drawing.Color.Red
        Me.btCXY.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCXY.Location = New System.Drawing.Point(556, 70)
        Me.btCXY.Name = "btCXY"
        Me.btCXY.Size = New System.Drawing.Size(43, 29)
        Me.btCXY.TabIndex = 302
        Me.btCXY.Text = "C(x,y)"
        Me.ToolTip1.SetToolTip(Me.btCXY, "Löscht den Statistikspeicher von XY")
        Me.btCXY.UseVisualStyleBackColor = False
        Me.btCXY.Visible = False
        '
        'btRXY
        '
        Me.btRXY.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btRXY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btRXY.Location = New System.Drawing.Point(511, 70)
        Me.btRXY.Name = "btRXY"
        Me.btRXY.Size = New System.Drawing.Size(43, 29)
        Me.btRXY.TabIndex = 301
        Me.btRXY.Text = "r(x,y)"
        Me.ToolTip1.SetToolTip(Me.btRXY, "Gibt den Korrelationskoeffizienten aus")
        Me.btRXY.UseVisualStyleBackColor = False
        Me.btRXY.Visible = False
        '
        'btSummeXY
        '
        Me.btSummeXY.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btSummeXY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSummeXY.Location = New System.Drawing.Point(511, 99)
        Me.btSummeXY.Name = "btSummeXY"
        Me.btSummeXY.Size = New System.Drawing.Size(88, 29)
        Me.btSummeXY.TabIndex = 300
        Me.btSummeXY.Text = "Summe (x*y)"
        Me.ToolTip1.SetToolTip(Me.btSummeXY, "Produnktsumme von X*Y")
        Me.btSummeXY.UseVisualStyleBackColor = False
        Me.btSummeXY.Visible = False
        '
        'btRGY
        '
        Me.btRGY.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btRGY.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btRGY.Location = New System.Drawing.Point(570, 129)
        Me.btRGY.Name = "btRGY"
        Me.btRGY.Size = New System.Drawing.Size(30, 29)
        Me.btRGY.TabIndex = 299
        Me.btRGY.Text = "Y"
        Me.ToolTip1.SetToolTip(Me.btRGY, "Gibt die Regressionsgerade für Y aus")
        Me.btRGY.UseVisualStyleBackColor = False
        Me.btRGY.Visible = False
        '
        'btRGX
        '
        Me.btRGX.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btRGX.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btRGX.Location = New System.Drawing.Point(511, 129)
        Me.btRGX.Name = "btRGX"
        Me.btRGX.Size = New System.Drawing.Size(30, 29)
        Me.btRGX.TabIndex = 298
        Me.btRGX.Text = "X"
        Me.ToolTip1.SetToolTip(Me.btRGX, "Gibt die Regressionsgerade für X aus")
        Me.btRGX.UseVisualStyleBackColor = False
        Me.btRGX.Visible = False
        '
        'cbXYin
        '
        Me.cbXYin.AutoSize = True
        Me.cbXYin.Location = New System.Drawing.Point(549, 144)
        Me.cbXYin.Name = "cbXYin"
        Me.cbXYin.Size = New System.Drawing.Size(15, 14)
        Me.cbXYin.TabIndex = 297
        Me.ToolTip1.SetToolTip(Me.cbXYin, "Wenn aktiviert, werden die xy-Werte in der Datei XY.txt gespeichert")
        Me.cbXYin.UseVisualStyleBackColor = True
        '
        'cbYin
        '
        Me.cbYin.AutoSize = True
        Me.cbYin.Location = New System.Drawing.Point(651, 52)
        Me.cbYin.Name = "cbYin"
        Me.cbYin.Size = New System.Drawing.Size(15, 14)
        Me.cbYin.TabIndex = 296
        Me.ToolTip1.SetToolTip(Me.cbYin, "Wenn aktiviert, werden die x-Werte in der Datei Y.txt gespeichert")
        Me.cbYin.UseVisualStyleBackColor = True
        '
        'cbXin
        '
        Me.cbXin.AutoSize = True
        Me.cbXin.Location = New System.Drawing.Point(446, 52)
        Me.cbXin.Name = "cbXin"
        Me.cbXin.Size = New System.Drawing.Size(15, 14)
        Me.cbXin.TabIndex = 295
        Me.ToolTip1.SetToolTip(Me.cbXin, "Wenn aktiviert, werden die x-Werte in der Datei X.txt gespeichert")
        Me.cbXin.UseVisualStyleBackColor = True
        '
        'btMWY
        '
        Me.btMWY.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btMWY.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMWY.Location = New System.Drawing.Point(649, 70)
        Me.btMWY.Name = "btMWY"
        Me.btMWY.Size = New System.Drawing.Size(62, 29)
        Me.btMWY.TabIndex = 294
        Me.btMWY.Text = "Mittelwert"
        Me.ToolTip1.SetToolTip(Me.btMWY, "Mittelwert von Y")
        Me.btMWY.UseVisualStyleBackColor = False
        '
        'btSummeYY
        '
        Me.btSummeYY.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btSummeYY.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSummeYY.Location = New System.Drawing.Point(649, 129)
        Me.btSummeYY.Name = "btSummeYY"
        Me.btSummeYY.Size = New System.Drawing.Size(62, 29)
        Me.btSummeYY.TabIndex = 293
        Me.btSummeYY.Text = "Summe y²"
        Me.ToolTip1.SetToolTip(Me.btSummeYY, "Quadratsumme aller Y")
        Me.btSummeYY.UseVisualStyleBackColor = False
        '
        'btSummeY
        '
        Me.btSummeY.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btSummeY.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSummeY.Location = New System.Drawing.Point(649, 99)
        Me.btSummeY.Name = "btSummeY"
        Me.btSummeY.Size = New System.Drawing.Size(62, 29)
        Me.btSummeY.TabIndex = 292
        Me.btSummeY.Text = "Summe y"
        Me.ToolTip1.SetToolTip(Me.btSummeY, "Summe aller Y")
        Me.btSummeY.UseVisualStyleBackColor = False
        '
        'btMWX
        '
        Me.btMWX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btMWX.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMWX.Location = New System.Drawing.Point(443, 70)
        Me.btMWX.Name = "btMWX"
        Me.btMWX.Size = New System.Drawing.Size(62, 29)
        Me.btMWX.TabIndex = 291
        Me.btMWX.Text = "Mittelwert"
        Me.ToolTip1.SetToolTip(Me.btMWX, "Mittelwert von X")
        Me.btMWX.UseVisualStyleBackColor = False
        '
        'btSummeXX
        '
        Me.btSummeXX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btSummeXX.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSummeXX.Location = New System.Drawing.Point(443, 129)
        Me.btSummeXX.Name = "btSummeXX"
        Me.btSummeXX.Size = New System.Drawing.Size(62, 29)
        Me.btSummeXX.TabIndex = 290
        Me.btSummeXX.Text = "Summe x²"
        Me.ToolTip1.SetToolTip(Me.btSummeXX, "Quadratsumme aller X")
        Me.btSummeXX.UseVisualStyleBackColor = False
        '
        'btSummeX
        '
        Me.btSummeX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btSummeX.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSummeX.Location = New System.Drawing.Point(443, 99)
        Me.btSummeX.Name = "btSummeX"
        Me.btSummeX.Size = New System.Drawing.Size(62, 29)
        Me.btSummeX.TabIndex = 289
        Me.btSummeX.Text = "Summe x"
        Me.ToolTip1.SetToolTip(Me.btSummeX, "Summe aller X")
        Me.btSummeX.UseVisualStyleBackColor = False
        '
        'btNY
        '
        Me.btNY.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btNY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNY.Location = New System.Drawing.Point(605, 70)
        Me.btNY.Name = "btNY"
        Me.btNY.Size = New System.Drawing.Size(42, 29)
        Me.btNY.TabIndex = 288
        Me.btNY.Text = "n(y)"
        Me.ToolTip1.SetToolTip(Me.btNY, "Anzahl Datenwerte Y")
        Me.btNY.UseVisualStyleBackColor = False
        '
        'btSAbwY
        '
        Me.btSAbwY.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btSAbwY.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btSAbwY.Location = New System.Drawing.Point(605, 129)
        Me.btSAbwY.Name = "btSAbwY"
        Me.btSAbwY.Size = New System.Drawing.Size(42, 29)
        Me.btSAbwY.TabIndex = 287
        Me.btSAbwY.Text = "s"
        Me.ToolTip1.SetToolTip(Me.btSAbwY, "Standardabweichung Y")
        Me.btSAbwY.UseVisualStyleBackColor = False
        '
        'btVY
        '
        Me.btVY.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btVY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVY.Location = New System.Drawing.Point(605, 99)
        Me.btVY.Name = "btVY"
        Me.btVY.Size = New System.Drawing.Size(42, 29)
        Me.btVY.TabIndex = 286
        Me.btVY.Text = "V(y)"
        Me.ToolTip1.SetToolTip(Me.btVY, "Varianz von Y")
        Me.btVY.UseVisualStyleBackColor = False
        '
        'btNX
        '
        Me.btNX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btNX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNX.Location = New System.Drawing.Point(399, 70)
        Me.btNX.Name = "btNX"
        Me.btNX.Size = New System.Drawing.Size(42, 29)
        Me.btNX.TabIndex = 285
        Me.btNX.Text = "n(x)"
        Me.ToolTip1.SetToolTip(Me.btNX, "Anzahl Datenwerte X")
        Me.btNX.UseVisualStyleBackColor = False
        '
        'btBh
        '
        Me.btBh.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btBh.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btBh.Location = New System.Drawing.Point(758, 70)
        Me.btBh.Name = "btBh"
        Me.btBh.Size = New System.Drawing.Size(46, 29)
        Me.btBh.TabIndex = 282
        Me.btBh.Text = "B"
        Me.ToolTip1.SetToolTip(Me.btBh, "Nur für die Eingabe von HEX-Zahlen notwendig")
        Me.btBh.UseVisualStyleBackColor = False
        '
        'btAh
        '
        Me.btAh.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btAh.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAh.Location = New System.Drawing.Point(712, 70)
        Me.btAh.Name = "btAh"
        Me.btAh.Size = New System.Drawing.Size(46, 29)
        Me.btAh.TabIndex = 281
        Me.btAh.Text = "A"
        Me.ToolTip1.SetToolTip(Me.btAh, "Nur für die Eingabe von HEX-Zahlen notwendig")
        Me.btAh.UseVisualStyleBackColor = False
        '
        'btInXY
        '
        Me.btInXY.BackColor = System.Drawing.Color.Lime
        Me.btInXY.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btInXY.Location = New System.Drawing.Point(511, 27)
        Me.btInXY.Name = "btInXY"
        Me.btInXY.Size = New System.Drawing.Size(88, 41)
        Me.btInXY.TabIndex = 280
        Me.btInXY.Text = "X#Y In"
        Me.ToolTip1.SetToolTip(Me.btInXY, "Eingabe der voneinander abhängigen X- und Y-Werte. Trennzeichen # erforderlich!")
        Me.btInXY.UseVisualStyleBackColor = False
        '
        'txtSTOMult
        '
        Me.txtSTOMult.BackColor = System.Drawing.Color.Gold
        Me.txtSTOMult.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSTOMult.ForeColor = System.Drawing.Color.Firebrick
        Me.txtSTOMult.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtSTOMult.Location = New System.Drawing.Point(222, 27)
        Me.txtSTOMult.Name = "txtSTOMult"
        Me.txtSTOMult.ReadOnly = True
        Me.txtSTOMult.Size = New System.Drawing.Size(171, 22)
        Me.txtSTOMult.TabIndex = 279
        Me.ToolTip1.SetToolTip(Me.txtSTOMult, "Inhalt des Multiplikationsregisters")
        Me.txtSTOMult.Visible = False
        '
        'btSAbwX
        '
        Me.btSAbwX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btSAbwX.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btSAbwX.Location = New System.Drawing.Point(399, 129)
        Me.btSAbwX.Name = "btSAbwX"
        Me.btSAbwX.Size = New System.Drawing.Size(42, 29)
        Me.btSAbwX.TabIndex = 284
        Me.btSAbwX.Text = "s"
        Me.ToolTip1.SetToolTip(Me.btSAbwX, "Standardabweichung X")
        Me.btSAbwX.UseVisualStyleBackColor = False
        '
        'btVX
        '
        Me.btVX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btVX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVX.Location = New System.Drawing.Point(399, 99)
        Me.btVX.Name = "btVX"
        Me.btVX.Size = New System.Drawing.Size(42, 29)
        Me.btVX.TabIndex = 283
        Me.btVX.Text = "V(x)"
        Me.ToolTip1.SetToolTip(Me.btVX, "Varianz von X")
        Me.btVX.UseVisualStyleBackColor = False
        '
        'btInX
        '
        Me.btInX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btInX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btInX.Location = New System.Drawing.Point(463, 27)
        Me.btInX.Name = "btInX"
        Me.btInX.Size = New System.Drawing.Size(42, 41)
        Me.btInX.TabIndex = 278
        Me.btInX.Text = "X In"
        Me.ToolTip1.SetToolTip(Me.btInX, "Eingabe der X-Werte")
        Me.btInX.UseVisualStyleBackColor = False
        '
        'btCY
        '
        Me.btCY.BackColor = System.Drawing.Color.Red
        Me.btCY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCY.Location = New System.Drawing.Point(605, 27)
        Me.btCY.Name = "btCY"
        Me.btCY.Size = New System.Drawing.Size(42, 41)
        Me.btCY.TabIndex = 277
        Me.btCY.Text = "C(y) stat"
        Me.ToolTip1.SetToolTip(Me.btCY, "Löscht den Statistikspeicher von Y")
        Me.btCY.UseVisualStyleBackColor = False
        '
        'btInY
        '
        Me.btInY.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btInY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btInY.Location = New System.Drawing.Point(669, 27)
        Me.btInY.Name = "btInY"
        Me.btInY.Size = New System.Drawing.Size(42, 41)
        Me.btInY.TabIndex = 276
        Me.btInY.Text = "Y In"
        Me.ToolTip1.SetToolTip(Me.btInY, "Eingabe der Y-Werte")
        Me.btInY.UseVisualStyleBackColor = False
        '
        'btCX
        '
        Me.btCX.BackColor = System.Drawing.Color.Red
        Me.btCX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCX.Location = New System.Drawing.Point(399, 27)
        Me.btCX.Name = "btCX"
        Me.btCX.Size = New System.Drawing.Size(42, 41)
        Me.btCX.TabIndex = 275
        Me.btCX.Text = "C(x) stat"
        Me.ToolTip1.SetToolTip(Me.btCX, "Löscht den Statistikspeicher von X")
        Me.btCX.UseVisualStyleBackColor = False
        '
        'bt2DEC
        '
        Me.bt2DEC.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt2DEC.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2DEC.Location = New System.Drawing.Point(758, 27)
        Me.bt2DEC.Name = "bt2DEC"
        Me.bt2DEC.Size = New System.Drawing.Size(46, 20)
        Me.bt2DEC.TabIndex = 274
        Me.bt2DEC.Text = "2DEC"
        Me.ToolTip1.SetToolTip(Me.bt2DEC, "Wandelt die Zahl in eine Dezimalzahl um")
        Me.bt2DEC.UseVisualStyleBackColor = False
        '
        'bt2HEX
        '
        Me.bt2HEX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt2HEX.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2HEX.Location = New System.Drawing.Point(712, 27)
        Me.bt2HEX.Name = "bt2HEX"
        Me.bt2HEX.Size = New System.Drawing.Size(46, 20)
        Me.bt2HEX.TabIndex = 273
        Me.bt2HEX.Text = "2HEX"
        Me.ToolTip1.SetToolTip(Me.bt2HEX, "Wandelt die Zahl in eine HEX-Zahl um")
        Me.bt2HEX.UseVisualStyleBackColor = False
        '
        'btDh
        '
        Me.btDh.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btDh.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btDh.Location = New System.Drawing.Point(758, 99)
        Me.btDh.Name = "btDh"
        Me.btDh.Size = New System.Drawing.Size(46, 29)
        Me.btDh.TabIndex = 272
        Me.btDh.Text = "D"
        Me.ToolTip1.SetToolTip(Me.btDh, "Nur für die Eingabe von HEX-Zahlen notwendig")
        Me.btDh.UseVisualStyleBackColor = False
        '
        'btFh
        '
        Me.btFh.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btFh.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btFh.Location = New System.Drawing.Point(758, 129)
        Me.btFh.Name = "btFh"
        Me.btFh.Size = New System.Drawing.Size(46, 29)
        Me.btFh.TabIndex = 271
        Me.btFh.Text = "F"
        Me.ToolTip1.SetToolTip(Me.btFh, "Nur für die Eingabe von HEX-Zahlen notwendig")
        Me.btFh.UseVisualStyleBackColor = False
        '
        'btEh
        '
        Me.btEh.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btEh.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btEh.Location = New System.Drawing.Point(712, 129)
        Me.btEh.Name = "btEh"
        Me.btEh.Size = New System.Drawing.Size(46, 29)
        Me.btEh.TabIndex = 270
        Me.btEh.Text = "E"
        Me.ToolTip1.SetToolTip(Me.btEh, "Nur für die Eingabe von HEX-Zahlen notwendig")
        Me.btEh.UseVisualStyleBackColor = False
        '
        'btCh
        '
        Me.btCh.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btCh.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCh.Location = New System.Drawing.Point(712, 99)
        Me.btCh.Name = "btCh"
        Me.btCh.Size = New System.Drawing.Size(46, 29)
        Me.btCh.TabIndex = 269
        Me.btCh.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btCh, "Nur für die Eingabe von HEX-Zahlen notwendig")
        Me.btCh.UseVisualStyleBackColor = False
        '
        'bt2OCT
        '
        Me.bt2OCT.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt2OCT.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2OCT.Location = New System.Drawing.Point(758, 48)
        Me.bt2OCT.Name = "bt2OCT"
        Me.bt2OCT.Size = New System.Drawing.Size(46, 20)
        Me.bt2OCT.TabIndex = 268
        Me.bt2OCT.Text = "2OCT"
        Me.ToolTip1.SetToolTip(Me.bt2OCT, "Wandelt die Zahl in eine Oktalzahl um")
        Me.bt2OCT.UseVisualStyleBackColor = False
        '
        'bt2BIN
        '
        Me.bt2BIN.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt2BIN.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2BIN.Location = New System.Drawing.Point(712, 48)
        Me.bt2BIN.Name = "bt2BIN"
        Me.bt2BIN.Size = New System.Drawing.Size(46, 20)
        Me.bt2BIN.TabIndex = 267
        Me.bt2BIN.Text = "2BIN"
        Me.ToolTip1.SetToolTip(Me.bt2BIN, "Wandelt die Zahl in eine Binärzahl um")
        Me.bt2BIN.UseVisualStyleBackColor = False
        '
        'btRom
        '
        Me.btRom.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btRom.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btRom.Location = New System.Drawing.Point(712, 318)
        Me.btRom.Name = "btRom"
        Me.btRom.Size = New System.Drawing.Size(92, 40)
        Me.btRom.TabIndex = 266
        Me.btRom.Text = "Römische Zahlzeichen"
        Me.ToolTip1.SetToolTip(Me.btRom, "Wandelt römische Zahlzeichen in Dezimalzahlen um und umgekehrt")
        Me.btRom.UseVisualStyleBackColor = False
        '
        'btKreisF
        '
        Me.btKreisF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btKreisF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKreisF.Location = New System.Drawing.Point(712, 238)
        Me.btKreisF.Name = "btKreisF"
        Me.btKreisF.Size = New System.Drawing.Size(92, 20)
        Me.btKreisF.TabIndex = 265
        Me.btKreisF.Text = "A = Pi*r²"
        Me.ToolTip1.SetToolTip(Me.btKreisF, "Kreisfläche berechnen")
        Me.btKreisF.UseVisualStyleBackColor = False
        '
        'btKreisU
        '
        Me.btKreisU.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btKreisU.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKreisU.Location = New System.Drawing.Point(712, 218)
        Me.btKreisU.Name = "btKreisU"
        Me.btKreisU.Size = New System.Drawing.Size(92, 20)
        Me.btKreisU.TabIndex = 264
        Me.btKreisU.Text = "u = 2*Pi*r"
        Me.ToolTip1.SetToolTip(Me.btKreisU, "Kreisumfang berechnen")
        Me.btKreisU.UseVisualStyleBackColor = False
        '
        'btKugelAo
        '
        Me.btKugelAo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btKugelAo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKugelAo.Location = New System.Drawing.Point(712, 198)
        Me.btKugelAo.Name = "btKugelAo"
        Me.btKugelAo.Size = New System.Drawing.Size(92, 20)
        Me.btKugelAo.TabIndex = 263
        Me.btKugelAo.Text = "Ao = 4*Pi*r²"
        Me.ToolTip1.SetToolTip(Me.btKugelAo, "Kugeloberfläche berechnen")
        Me.btKugelAo.UseVisualStyleBackColor = False
        '
        'btKugelV
        '
        Me.btKugelV.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btKugelV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKugelV.Location = New System.Drawing.Point(712, 178)
        Me.btKugelV.Name = "btKugelV"
        Me.btKugelV.Size = New System.Drawing.Size(92, 20)
        Me.btKugelV.TabIndex = 262
        Me.btKugelV.Text = "V = 4/3*Pi*r³"
        Me.ToolTip1.SetToolTip(Me.btKugelV, "Kugelvolumen berechnen")
        Me.btKugelV.UseVisualStyleBackColor = False
        '
        'btKonstsnt
        '
        Me.btKonstsnt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btKonstsnt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKonstsnt.Location = New System.Drawing.Point(593, 338)
        Me.btKonstsnt.Name = "btKonstsnt"
        Me.btKonstsnt.Size = New System.Drawing.Size(118, 20)
        Me.btKonstsnt.TabIndex = 261
        Me.btKonstsnt.Text = "Konstante"
        Me.ToolTip1.SetToolTip(Me.btKonstsnt, "Pysikalische Konstante")
        Me.btKonstsnt.UseVisualStyleBackColor = False
        '
        'btLinGlSy
        '
        Me.btLinGlSy.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btLinGlSy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLinGlSy.Location = New System.Drawing.Point(593, 318)
        Me.btLinGlSy.Name = "btLinGlSy"
        Me.btLinGlSy.Size = New System.Drawing.Size(118, 20)
        Me.btLinGlSy.TabIndex = 260
        Me.btLinGlSy.Text = "Lin.GleiSystem"
        Me.btLinGlSy.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.btLinGlSy, "Formular Lösung eines linearen Gleichungssystems mit bis zu 10 Gleichungen und 1" &
                "0 Unbekannten")
        Me.btLinGlSy.UseVisualStyleBackColor = False
        '
        'btKW2PS
        '
        Me.btKW2PS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btKW2PS.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKW2PS.Location = New System.Drawing.Point(593, 258)
        Me.btKW2PS.Name = "btKW2PS"
        Me.btKW2PS.Size = New System.Drawing.Size(118, 20)
        Me.btKW2PS.TabIndex = 259
        Me.btKW2PS.Text = "kW --> PS"
        Me.ToolTip1.SetToolTip(Me.btKW2PS, "Umwandlung von kW in PS")
        Me.btKW2PS.UseVisualStyleBackColor = False
        '
        'btKurvendiskus
        '
        Me.btKurvendiskus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btKurvendiskus.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKurvendiskus.Location = New System.Drawing.Point(593, 298)
        Me.btKurvendiskus.Name = "btKurvendiskus"
        Me.btKurvendiskus.Size = New System.Drawing.Size(118, 20)
        Me.btKurvendiskus.TabIndex = 258
        Me.btKurvendiskus.Text = "Kurvendiskussion"
        Me.ToolTip1.SetToolTip(Me.btKurvendiskus, "Formulat Kurvendiskussion bis zu Kurven 4. Grades mit Grafik")
        Me.btKurvendiskus.UseVisualStyleBackColor = False
        '
        'btIntegral
        '
        Me.btIntegral.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btIntegral.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btIntegral.Location = New System.Drawing.Point(593, 278)
        Me.btIntegral.Name = "btIntegral"
        Me.btIntegral.Size = New System.Drawing.Size(118, 20)
        Me.btIntegral.TabIndex = 257
        Me.btIntegral.Text = "best. Integral"
        Me.btIntegral.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.btIntegral, "Formular Berechnung des bestimmten Integrals mit Grafik")
        Me.btIntegral.UseVisualStyleBackColor = False
        '
        'btKMH2MS
        '
        Me.btKMH2MS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btKMH2MS.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKMH2MS.Location = New System.Drawing.Point(593, 218)
        Me.btKMH2MS.Name = "btKMH2MS"
        Me.btKMH2MS.Size = New System.Drawing.Size(118, 20)
        Me.btKMH2MS.TabIndex = 256
        Me.btKMH2MS.Text = "km/h --> m/s"
        Me.ToolTip1.SetToolTip(Me.btKMH2MS, "Umwandlung von km/h in m/s")
        Me.btKMH2MS.UseVisualStyleBackColor = False
        '
        'btPS2KW
        '
        Me.btPS2KW.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btPS2KW.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPS2KW.Location = New System.Drawing.Point(593, 238)
        Me.btPS2KW.Name = "btPS2KW"
        Me.btPS2KW.Size = New System.Drawing.Size(118, 20)
        Me.btPS2KW.TabIndex = 254
        Me.btPS2KW.Text = "PS --> kW"
        Me.ToolTip1.SetToolTip(Me.btPS2KW, "Umwandlung von PS in kW")
        Me.btPS2KW.UseVisualStyleBackColor = False
        '
        'btKM2MI
        '
        Me.btKM2MI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btKM2MI.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKM2MI.Location = New System.Drawing.Point(593, 178)
        Me.btKM2MI.Name = "btKM2MI"
        Me.btKM2MI.Size = New System.Drawing.Size(118, 20)
        Me.btKM2MI.TabIndex = 253
        Me.btKM2MI.Text = "km/h --> mi/h"
        Me.btKM2MI.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.btKM2MI, "Umwandlung von km/h in mi/h  (oder km in mi)")
        Me.btKM2MI.UseVisualStyleBackColor = False
        '
        'btMI2KM
        '
        Me.btMI2KM.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btMI2KM.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMI2KM.Location = New System.Drawing.Point(593, 158)
        Me.btMI2KM.Name = "btMI2KM"
        Me.btMI2KM.Size = New System.Drawing.Size(118, 20)
        Me.btMI2KM.TabIndex = 252
        Me.btMI2KM.Text = "mi/h --> km/h"
        Me.ToolTip1.SetToolTip(Me.btMI2KM, "Umwandlung von mi/h in km/h (oder mi in km)")
        Me.btMI2KM.UseVisualStyleBackColor = False
        '
        'btMS2KMH
        '
        Me.btMS2KMH.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btMS2KMH.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMS2KMH.Location = New System.Drawing.Point(593, 198)
        Me.btMS2KMH.Name = "btMS2KMH"
        Me.btMS2KMH.Size = New System.Drawing.Size(118, 20)
        Me.btMS2KMH.TabIndex = 255
        Me.btMS2KMH.Text = "m/s --> km/h"
        Me.btMS2KMH.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.btMS2KMH, "Umwandlung von m/s in km/h")
        Me.btMS2KMH.UseVisualStyleBackColor = False
        '
        'btL2Gal
        '
        Me.btL2Gal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btL2Gal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btL2Gal.Location = New System.Drawing.Point(521, 338)
        Me.btL2Gal.Name = "btL2Gal"
        Me.btL2Gal.Size = New System.Drawing.Size(71, 20)
        Me.btL2Gal.TabIndex = 251
        Me.btL2Gal.Text = "l --> Gal"
        Me.ToolTip1.SetToolTip(Me.btL2Gal, "Umwandlung von Liter in US.liq.gal")
        Me.btL2Gal.UseVisualStyleBackColor = False
        '
        'btGal2L
        '
        Me.btGal2L.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btGal2L.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btGal2L.Location = New System.Drawing.Point(521, 318)
        Me.btGal2L.Name = "btGal2L"
        Me.btGal2L.Size = New System.Drawing.Size(71, 20)
        Me.btGal2L.TabIndex = 250
        Me.btGal2L.Text = "Gal --> l"
        Me.ToolTip1.SetToolTip(Me.btGal2L, "Umwandlung von US.liq.gal in Liter")
        Me.btGal2L.UseVisualStyleBackColor = False
        '
        'btC2F
        '
        Me.btC2F.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btC2F.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btC2F.Location = New System.Drawing.Point(521, 258)
        Me.btC2F.Name = "btC2F"
        Me.btC2F.Size = New System.Drawing.Size(71, 20)
        Me.btC2F.TabIndex = 247
        Me.btC2F.Text = "°C --> °F"
        Me.ToolTip1.SetToolTip(Me.btC2F, "Umwandlung von Grad Celsius in Grad Fahrenheit")
        Me.btC2F.UseVisualStyleBackColor = False
        '
        'btF2C
        '
        Me.btF2C.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btF2C.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btF2C.Location = New System.Drawing.Point(521, 238)
        Me.btF2C.Name = "btF2C"
        Me.btF2C.Size = New System.Drawing.Size(71, 20)
        Me.btF2C.TabIndex = 246
        Me.btF2C.Text = "°F --> °C"
        Me.ToolTip1.SetToolTip(Me.btF2C, "Umwandlung von Grad Fahrenheit in Grad Celsius")
        Me.btF2C.UseVisualStyleBackColor = False
        '
        'btM2Yard
        '
        Me.btM2Yard.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btM2Yard.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM2Yard.Location = New System.Drawing.Point(521, 218)
        Me.btM2Yard.Name = "btM2Yard"
        Me.btM2Yard.Size = New System.Drawing.Size(71, 20)
        Me.btM2Yard.TabIndex = 245
        Me.btM2Yard.Text = "m -> yard"
        Me.btM2Yard.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.btM2Yard, "Umrechnumg von Meter in yard")
        Me.btM2Yard.UseVisualStyleBackColor = False
        '
        'btYard2M
        '
        Me.btYard2M.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btYard2M.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btYard2M.Location = New System.Drawing.Point(521, 198)
        Me.btYard2M.Name = "btYard2M"
        Me.btYard2M.Size = New System.Drawing.Size(71, 20)
        Me.btYard2M.TabIndex = 244
        Me.btYard2M.Text = "yard -> m"
        Me.ToolTip1.SetToolTip(Me.btYard2M, "Umrechnung von yard in Meter")
        Me.btYard2M.UseVisualStyleBackColor = False
        '
        'btCM2Inch
        '
        Me.btCM2Inch.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btCM2Inch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCM2Inch.Location = New System.Drawing.Point(521, 178)
        Me.btCM2Inch.Name = "btCM2Inch"
        Me.btCM2Inch.Size = New System.Drawing.Size(71, 20)
        Me.btCM2Inch.TabIndex = 243
        Me.btCM2Inch.Text = "cm->inch"
        Me.btCM2Inch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.btCM2Inch, "Umrechnung von Zentimeter in Inch")
        Me.btCM2Inch.UseVisualStyleBackColor = False
        '
        'btInch2CM
        '
        Me.btInch2CM.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btInch2CM.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btInch2CM.Location = New System.Drawing.Point(521, 158)
        Me.btInch2CM.Name = "btInch2CM"
        Me.btInch2CM.Size = New System.Drawing.Size(71, 20)
        Me.btInch2CM.TabIndex = 242
        Me.btInch2CM.Text = "inch->cm"
        Me.ToolTip1.SetToolTip(Me.btInch2CM, "Umrechnung von Inch im Zentimeter")
        Me.btInch2CM.UseVisualStyleBackColor = False
        '
        'txtSTOGes
        '
        Me.txtSTOGes.BackColor = System.Drawing.Color.Gold
        Me.txtSTOGes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSTOGes.ForeColor = System.Drawing.Color.Firebrick
        Me.txtSTOGes.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtSTOGes.Location = New System.Drawing.Point(47, 27)
        Me.txtSTOGes.Name = "txtSTOGes"
        Me.txtSTOGes.ReadOnly = True
        Me.txtSTOGes.Size = New System.Drawing.Size(171, 22)
        Me.txtSTOGes.TabIndex = 241
        Me.ToolTip1.SetToolTip(Me.txtSTOGes, "Inhalt des Additionsregisters")
        Me.txtSTOGes.Visible = False
        '
        'btM2Feet
        '
        Me.btM2Feet.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btM2Feet.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM2Feet.Location = New System.Drawing.Point(449, 178)
        Me.btM2Feet.Name = "btM2Feet"
        Me.btM2Feet.Size = New System.Drawing.Size(71, 20)
        Me.btM2Feet.TabIndex = 236
        Me.btM2Feet.Text = "m->feet"
        Me.ToolTip1.SetToolTip(Me.btM2Feet, "Umrechnung Meter in feet")
        Me.btM2Feet.UseVisualStyleBackColor = False
        '
        'btFeet2M
        '
        Me.btFeet2M.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btFeet2M.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btFeet2M.Location = New System.Drawing.Point(449, 158)
        Me.btFeet2M.Name = "btFeet2M"
        Me.btFeet2M.Size = New System.Drawing.Size(71, 20)
        Me.btFeet2M.TabIndex = 235
        Me.btFeet2M.Text = "feet->m"
        Me.ToolTip1.SetToolTip(Me.btFeet2M, "Umrechnung feet in Meter")
        Me.btFeet2M.UseVisualStyleBackColor = False
        '
        'btGMS2Deg
        '
        Me.btGMS2Deg.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btGMS2Deg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btGMS2Deg.Location = New System.Drawing.Point(377, 178)
        Me.btGMS2Deg.Name = "btGMS2Deg"
        Me.btGMS2Deg.Size = New System.Drawing.Size(71, 20)
        Me.btGMS2Deg.TabIndex = 234
        Me.btGMS2Deg.Text = "°ms->deg"
        Me.btGMS2Deg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.btGMS2Deg, "Umrechnung von °,mmss in Grad")
        Me.btGMS2Deg.UseVisualStyleBackColor = False
        '
        'btDeg2GMS
        '
        Me.btDeg2GMS.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btDeg2GMS.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btDeg2GMS.Location = New System.Drawing.Point(377, 158)
        Me.btDeg2GMS.Name = "btDeg2GMS"
        Me.btDeg2GMS.Size = New System.Drawing.Size(71, 20)
        Me.btDeg2GMS.TabIndex = 223
        Me.btDeg2GMS.Text = "deg->°ms"
        Me.btDeg2GMS.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.btDeg2GMS, "Umrechnung Grad in °,mmss ")
        Me.btDeg2GMS.UseVisualStyleBackColor = False
        '
        'btM3X
        '
        Me.btM3X.BackColor = System.Drawing.Color.Lime
        Me.btM3X.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM3X.Location = New System.Drawing.Point(336, 114)
        Me.btM3X.Name = "btM3X"
        Me.btM3X.Size = New System.Drawing.Size(62, 22)
        Me.btM3X.TabIndex = 183
        Me.btM3X.Text = "M3<->X"
        Me.ToolTip1.SetToolTip(Me.btM3X, "Vertauscht X mit M3")
        Me.btM3X.UseVisualStyleBackColor = False
        '
        'btM3C
        '
        Me.btM3C.BackColor = System.Drawing.Color.Lime
        Me.btM3C.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM3C.Location = New System.Drawing.Point(296, 114)
        Me.btM3C.Name = "btM3C"
        Me.btM3C.Size = New System.Drawing.Size(40, 22)
        Me.btM3C.TabIndex = 182
        Me.btM3C.Text = "M3C"
        Me.ToolTip1.SetToolTip(Me.btM3C, "Löscht M3")
        Me.btM3C.UseVisualStyleBackColor = False
        '
        'btM3R
        '
        Me.btM3R.BackColor = System.Drawing.Color.Lime
        Me.btM3R.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM3R.Location = New System.Drawing.Point(256, 114)
        Me.btM3R.Name = "btM3R"
        Me.btM3R.Size = New System.Drawing.Size(40, 22)
        Me.btM3R.TabIndex = 181
        Me.btM3R.Text = "M3R"
        Me.ToolTip1.SetToolTip(Me.btM3R, "Schreibt Inhalt von M3 in Register X")
        Me.btM3R.UseVisualStyleBackColor = False
        '
        'btM3M
        '
        Me.btM3M.BackColor = System.Drawing.Color.Lime
        Me.btM3M.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM3M.Location = New System.Drawing.Point(216, 114)
        Me.btM3M.Name = "btM3M"
        Me.btM3M.Size = New System.Drawing.Size(40, 22)
        Me.btM3M.TabIndex = 180
        Me.btM3M.Text = "M3-"
        Me.ToolTip1.SetToolTip(Me.btM3M, "Subtrahiert X von M3")
        Me.btM3M.UseVisualStyleBackColor = False
        '
        'btM3P
        '
        Me.btM3P.BackColor = System.Drawing.Color.Lime
        Me.btM3P.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM3P.Location = New System.Drawing.Point(176, 114)
        Me.btM3P.Name = "btM3P"
        Me.btM3P.Size = New System.Drawing.Size(40, 22)
        Me.btM3P.TabIndex = 179
        Me.btM3P.Text = "M3+"
        Me.ToolTip1.SetToolTip(Me.btM3P, "Addiert X zu M3")
        Me.btM3P.UseVisualStyleBackColor = False
        '
        'btM2X
        '
        Me.btM2X.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btM2X.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM2X.Location = New System.Drawing.Point(336, 92)
        Me.btM2X.Name = "btM2X"
        Me.btM2X.Size = New System.Drawing.Size(62, 22)
        Me.btM2X.TabIndex = 178
        Me.btM2X.Text = "M2<->X"
        Me.ToolTip1.SetToolTip(Me.btM2X, "Vertauscht X mit M2")
        Me.btM2X.UseVisualStyleBackColor = False
        '
        'btM2C
        '
        Me.btM2C.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btM2C.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM2C.Location = New System.Drawing.Point(296, 92)
        Me.btM2C.Name = "btM2C"
        Me.btM2C.Size = New System.Drawing.Size(40, 22)
        Me.btM2C.TabIndex = 177
        Me.btM2C.Text = "M2C"
        Me.ToolTip1.SetToolTip(Me.btM2C, "Löscht M2")
        Me.btM2C.UseVisualStyleBackColor = False
        '
        'btM2R
        '
        Me.btM2R.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btM2R.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM2R.Location = New System.Drawing.Point(256, 92)
        Me.btM2R.Name = "btM2R"
        Me.btM2R.Size = New System.Drawing.Size(40, 22)
        Me.btM2R.TabIndex = 176
        Me.btM2R.Text = "M2R"
        Me.ToolTip1.SetToolTip(Me.btM2R, "Schreibt Inhalt von M2 in Register X")
        Me.btM2R.UseVisualStyleBackColor = False
        '
        'btM2M
        '
        Me.btM2M.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btM2M.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM2M.Location = New System.Drawing.Point(216, 92)
        Me.btM2M.Name = "btM2M"
        Me.btM2M.Size = New System.Drawing.Size(40, 22)
        Me.btM2M.TabIndex = 175
        Me.btM2M.Text = "M2-"
        Me.ToolTip1.SetToolTip(Me.btM2M, "Subtrahiert X von M2")
        Me.btM2M.UseVisualStyleBackColor = False
        '
        'btM2P
        '
        Me.btM2P.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btM2P.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM2P.Location = New System.Drawing.Point(176, 92)
        Me.btM2P.Name = "btM2P"
        Me.btM2P.Size = New System.Drawing.Size(40, 22)
        Me.btM2P.TabIndex = 174
        Me.btM2P.Text = "M2+"
        Me.ToolTip1.SetToolTip(Me.btM2P, "Addiert X zu M2")
        Me.btM2P.UseVisualStyleBackColor = False
        '
        'btM1X
        '
        Me.btM1X.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btM1X.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM1X.Location = New System.Drawing.Point(336, 70)
        Me.btM1X.Name = "btM1X"
        Me.btM1X.Size = New System.Drawing.Size(62, 22)
        Me.btM1X.TabIndex = 173
        Me.btM1X.Text = "M1<->X"
        Me.ToolTip1.SetToolTip(Me.btM1X, "Vertauscht X mit M1")
        Me.btM1X.UseVisualStyleBackColor = False
        '
        'btM1C
        '
        Me.btM1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btM1C.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM1C.Location = New System.Drawing.Point(296, 70)
        Me.btM1C.Name = "btM1C"
        Me.btM1C.Size = New System.Drawing.Size(40, 22)
        Me.btM1C.TabIndex = 172
        Me.btM1C.Text = "M1C"
        Me.ToolTip1.SetToolTip(Me.btM1C, "Löscht M1")
        Me.btM1C.UseVisualStyleBackColor = False
        '
        'btM1R
        '
        Me.btM1R.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btM1R.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM1R.Location = New System.Drawing.Point(256, 70)
        Me.btM1R.Name = "btM1R"
        Me.btM1R.Size = New System.Drawing.Size(40, 22)
        Me.btM1R.TabIndex = 171
        Me.btM1R.Text = "M1R"
        Me.ToolTip1.SetToolTip(Me.btM1R, "Schreibt Inhalt von M1 in Register X")
        Me.btM1R.UseVisualStyleBackColor = False
        '
        'btM1M
        '
        Me.btM1M.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btM1M.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM1M.Location = New System.Drawing.Point(216, 70)
        Me.btM1M.Name = "btM1M"
        Me.btM1M.Size = New System.Drawing.Size(40, 22)
        Me.btM1M.TabIndex = 170
        Me.btM1M.Text = "M1-"
        Me.ToolTip1.SetToolTip(Me.btM1M, "Subtrahiert X von M1")
        Me.btM1M.UseVisualStyleBackColor = False
        '
        'txtM3
        '
        Me.txtM3.BackColor = System.Drawing.Color.Lime
        Me.txtM3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtM3.ForeColor = System.Drawing.Color.Black
        Me.txtM3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtM3.Location = New System.Drawing.Point(4, 114)
        Me.txtM3.Name = "txtM3"
        Me.txtM3.Size = New System.Drawing.Size(170, 22)
        Me.txtM3.TabIndex = 169
        Me.ToolTip1.SetToolTip(Me.txtM3, "Saldierender Speicher M3")
        '
        'txtM2
        '
        Me.txtM2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtM2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtM2.ForeColor = System.Drawing.Color.Black
        Me.txtM2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtM2.Location = New System.Drawing.Point(4, 92)
        Me.txtM2.Name = "txtM2"
        Me.txtM2.Size = New System.Drawing.Size(170, 22)
        Me.txtM2.TabIndex = 168
        Me.ToolTip1.SetToolTip(Me.txtM2, "Saldierender Speicher M2")
        '
        'txtM1
        '
        Me.txtM1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtM1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtM1.ForeColor = System.Drawing.Color.Black
        Me.txtM1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtM1.Location = New System.Drawing.Point(4, 70)
        Me.txtM1.Name = "txtM1"
        Me.txtM1.Size = New System.Drawing.Size(170, 22)
        Me.txtM1.TabIndex = 167
        Me.ToolTip1.SetToolTip(Me.txtM1, "Saldierender Speicher M1")
        '
        'txtInput
        '
        Me.txtInput.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtInput.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInput.ForeColor = System.Drawing.Color.Black
        Me.txtInput.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtInput.Location = New System.Drawing.Point(41, 27)
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Size = New System.Drawing.Size(357, 41)
        Me.txtInput.TabIndex = 166
        Me.ToolTip1.SetToolTip(Me.txtInput, "Eingaberegister X")
        '
        'btM1P
        '
        Me.btM1P.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btM1P.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM1P.Location = New System.Drawing.Point(176, 70)
        Me.btM1P.Name = "btM1P"
        Me.btM1P.Size = New System.Drawing.Size(40, 22)
        Me.btM1P.TabIndex = 165
        Me.btM1P.Text = "M1+"
        Me.ToolTip1.SetToolTip(Me.btM1P, "Addiert X zu M1")
        Me.btM1P.UseVisualStyleBackColor = False
        '
        'btLb2Kg
        '
        Me.btLb2Kg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btLb2Kg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLb2Kg.Location = New System.Drawing.Point(521, 278)
        Me.btLb2Kg.Name = "btLb2Kg"
        Me.btLb2Kg.Size = New System.Drawing.Size(71, 20)
        Me.btLb2Kg.TabIndex = 248
        Me.btLb2Kg.Text = "lb --> kg"
        Me.btLb2Kg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.btLb2Kg, "Umrechnung brit. pound nach kg")
        Me.btLb2Kg.UseVisualStyleBackColor = False
        '
        'btKGzuLB
        '
        Me.btKGzuLB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btKGzuLB.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKGzuLB.Location = New System.Drawing.Point(521, 298)
        Me.btKGzuLB.Name = "btKGzuLB"
        Me.btKGzuLB.Size = New System.Drawing.Size(71, 20)
        Me.btKGzuLB.TabIndex = 307
        Me.btKGzuLB.Text = "kg --> lb"
        Me.btKGzuLB.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.btKGzuLB, "Umrechnung kg nach brit. pound")
        Me.btKGzuLB.UseVisualStyleBackColor = False
        '
        'btACothX
        '
        Me.btACothX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btACothX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btACothX.Location = New System.Drawing.Point(449, 338)
        Me.btACothX.Name = "btACothX"
        Me.btACothX.Size = New System.Drawing.Size(71, 20)
        Me.btACothX.TabIndex = 240
        Me.btACothX.Text = "arcoth(x)"
        Me.ToolTip1.SetToolTip(Me.btACothX, "AreaCotangens hyperbolicus X:  |x| >1")
        Me.btACothX.UseVisualStyleBackColor = False
        '
        'btCothX
        '
        Me.btCothX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btCothX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCothX.Location = New System.Drawing.Point(449, 318)
        Me.btCothX.Name = "btCothX"
        Me.btCothX.Size = New System.Drawing.Size(71, 20)
        Me.btCothX.TabIndex = 239
        Me.btCothX.Text = "coth(x)"
        Me.ToolTip1.SetToolTip(Me.btCothX, "Cotangens hyperolicus X :  -ue < x < -ue; x <> 0")
        Me.btCothX.UseVisualStyleBackColor = False
        '
        'btTanhX
        '
        Me.btTanhX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btTanhX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btTanhX.Location = New System.Drawing.Point(449, 278)
        Me.btTanhX.Name = "btTanhX"
        Me.btTanhX.Size = New System.Drawing.Size(71, 20)
        Me.btTanhX.TabIndex = 237
        Me.btTanhX.Text = "tanh(x)"
        Me.ToolTip1.SetToolTip(Me.btTanhX, "Tangens hyperbolicus X : -ue < x < +ue")
        Me.btTanhX.UseVisualStyleBackColor = False
        '
        'btACoshX
        '
        Me.btACoshX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btACoshX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btACoshX.Location = New System.Drawing.Point(377, 318)
        Me.btACoshX.Name = "btACoshX"
        Me.btACoshX.Size = New System.Drawing.Size(71, 40)
        Me.btACoshX.TabIndex = 232
        Me.btACoshX.Text = "arcosh(x)"
        Me.ToolTip1.SetToolTip(Me.btACoshX, "Area Cosinus hyperbolicus X:  1<= x < +ue")
        Me.btACoshX.UseVisualStyleBackColor = False
        '
        'btCoshX
        '
        Me.btCoshX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btCoshX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCoshX.Location = New System.Drawing.Point(377, 278)
        Me.btCoshX.Name = "btCoshX"
        Me.btCoshX.Size = New System.Drawing.Size(71, 40)
        Me.btCoshX.TabIndex = 231
        Me.btCoshX.Text = "cosh(x)"
        Me.ToolTip1.SetToolTip(Me.btCoshX, "Cosinus hyperbolicus X :  -ue < x <+ue")
        Me.btCoshX.UseVisualStyleBackColor = False
        '
        'btASinhX
        '
        Me.btASinhX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btASinhX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btASinhX.Location = New System.Drawing.Point(305, 318)
        Me.btASinhX.Name = "btASinhX"
        Me.btASinhX.Size = New System.Drawing.Size(71, 40)
        Me.btASinhX.TabIndex = 230
        Me.btASinhX.Text = "arsinh(x)"
        Me.ToolTip1.SetToolTip(Me.btASinhX, "Area Sinus hyperbolicus X:  -ue < x < +ue")
        Me.btASinhX.UseVisualStyleBackColor = False
        '
        'btSinhX
        '
        Me.btSinhX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btSinhX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSinhX.Location = New System.Drawing.Point(305, 278)
        Me.btSinhX.Name = "btSinhX"
        Me.btSinhX.Size = New System.Drawing.Size(71, 40)
        Me.btSinhX.TabIndex = 229
        Me.btSinhX.Text = "sinh(x)"
        Me.ToolTip1.SetToolTip(Me.btSinhX, "Sinus hyperbolicus X: -ue < x < + ue")
        Me.btSinhX.UseVisualStyleBackColor = False
        '
        'btATanX
        '
        Me.btATanX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btATanX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btATanX.Location = New System.Drawing.Point(449, 238)
        Me.btATanX.Name = "btATanX"
        Me.btATanX.Size = New System.Drawing.Size(71, 40)
        Me.btATanX.TabIndex = 228
        Me.btATanX.Text = "atan(x)"
        Me.ToolTip1.SetToolTip(Me.btATanX, "arcus tan x")
        Me.btATanX.UseVisualStyleBackColor = False
        '
        'btACosX
        '
        Me.btACosX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btACosX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btACosX.Location = New System.Drawing.Point(377, 238)
        Me.btACosX.Name = "btACosX"
        Me.btACosX.Size = New System.Drawing.Size(71, 40)
        Me.btACosX.TabIndex = 227
        Me.btACosX.Text = "acos(x)"
        Me.ToolTip1.SetToolTip(Me.btACosX, "arcus cos x")
        Me.btACosX.UseVisualStyleBackColor = False
        '
        'btASinX
        '
        Me.btASinX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btASinX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btASinX.Location = New System.Drawing.Point(305, 238)
        Me.btASinX.Name = "btASinX"
        Me.btASinX.Size = New System.Drawing.Size(71, 40)
        Me.btASinX.TabIndex = 226
        Me.btASinX.Text = "asin(x)"
        Me.ToolTip1.SetToolTip(Me.btASinX, "arcus sin x")
        Me.btASinX.UseVisualStyleBackColor = False
        '
        'btTanX
        '
        Me.btTanX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btTanX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btTanX.Location = New System.Drawing.Point(449, 198)
        Me.btTanX.Name = "btTanX"
        Me.btTanX.Size = New System.Drawing.Size(71, 40)
        Me.btTanX.TabIndex = 225
        Me.btTanX.Text = "tan(x)"
        Me.ToolTip1.SetToolTip(Me.btTanX, "tan x")
        Me.btTanX.UseVisualStyleBackColor = False
        '
        'btCosX
        '
        Me.btCosX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btCosX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCosX.Location = New System.Drawing.Point(377, 198)
        Me.btCosX.Name = "btCosX"
        Me.btCosX.Size = New System.Drawing.Size(71, 40)
        Me.btCosX.TabIndex = 224
        Me.btCosX.Text = "cos(x)"
        Me.ToolTip1.SetToolTip(Me.btCosX, "cos x")
        Me.btCosX.UseVisualStyleBackColor = False
        '
        'btSinX
        '
        Me.btSinX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btSinX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSinX.Location = New System.Drawing.Point(305, 198)
        Me.btSinX.Name = "btSinX"
        Me.btSinX.Size = New System.Drawing.Size(71, 40)
        Me.btSinX.TabIndex = 222
        Me.btSinX.Text = "sin(x)"
        Me.ToolTip1.SetToolTip(Me.btSinX, "sin x")
        Me.btSinX.UseVisualStyleBackColor = False
        '
        'btXFak
        '
        Me.btXFak.BackColor = System.Drawing.Color.Cyan
        Me.btXFak.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btXFak.Location = New System.Drawing.Point(262, 278)
        Me.btXFak.Name = "btXFak"
        Me.btXFak.Size = New System.Drawing.Size(42, 40)
        Me.btXFak.TabIndex = 219
        Me.btXFak.Text = "x!"
        Me.ToolTip1.SetToolTip(Me.btXFak, "x Fakultät")
        Me.btXFak.UseVisualStyleBackColor = False
        '
        'btLgX
        '
        Me.btLgX.BackColor = System.Drawing.Color.Cyan
        Me.btLgX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLgX.Location = New System.Drawing.Point(219, 318)
        Me.btLgX.Name = "btLgX"
        Me.btLgX.Size = New System.Drawing.Size(42, 40)
        Me.btLgX.TabIndex = 218
        Me.btLgX.Text = "lg(x)"
        Me.ToolTip1.SetToolTip(Me.btLgX, "dekadischer Logarithmus von x")
        Me.btLgX.UseVisualStyleBackColor = False
        '
        'bt10hX
        '
        Me.bt10hX.BackColor = System.Drawing.Color.Cyan
        Me.bt10hX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt10hX.Location = New System.Drawing.Point(219, 278)
        Me.bt10hX.Name = "bt10hX"
        Me.bt10hX.Size = New System.Drawing.Size(42, 40)
        Me.bt10hX.TabIndex = 217
        Me.bt10hX.Text = "10^x"
        Me.ToolTip1.SetToolTip(Me.bt10hX, "10 hoch x")
        Me.bt10hX.UseVisualStyleBackColor = False
        '
        'btLnX
        '
        Me.btLnX.BackColor = System.Drawing.Color.Cyan
        Me.btLnX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLnX.Location = New System.Drawing.Point(176, 318)
        Me.btLnX.Name = "btLnX"
        Me.btLnX.Size = New System.Drawing.Size(42, 40)
        Me.btLnX.TabIndex = 216
        Me.btLnX.Text = "ln(x)"
        Me.ToolTip1.SetToolTip(Me.btLnX, "natürlicher Logarithmus von x")
        Me.btLnX.UseVisualStyleBackColor = False
        '
        'btEhX
        '
        Me.btEhX.BackColor = System.Drawing.Color.Cyan
        Me.btEhX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btEhX.Location = New System.Drawing.Point(176, 278)
        Me.btEhX.Name = "btEhX"
        Me.btEhX.Size = New System.Drawing.Size(42, 40)
        Me.btEhX.TabIndex = 215
        Me.btEhX.Text = "e^x"
        Me.ToolTip1.SetToolTip(Me.btEhX, "e hoch x")
        Me.btEhX.UseVisualStyleBackColor = False
        '
        'btCUR
        '
        Me.btCUR.BackColor = System.Drawing.Color.Cyan
        Me.btCUR.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCUR.Location = New System.Drawing.Point(262, 238)
        Me.btCUR.Name = "btCUR"
        Me.btCUR.Size = New System.Drawing.Size(42, 40)
        Me.btCUR.TabIndex = 214
        Me.btCUR.Text = "cur(x)"
        Me.ToolTip1.SetToolTip(Me.btCUR, "3. Wurzel aus x")
        Me.btCUR.UseVisualStyleBackColor = False
        '
        'btXhY
        '
        Me.btXhY.BackColor = System.Drawing.Color.Cyan
        Me.btXhY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btXhY.Location = New System.Drawing.Point(219, 238)
        Me.btXhY.Name = "btXhY"
        Me.btXhY.Size = New System.Drawing.Size(42, 40)
        Me.btXhY.TabIndex = 213
        Me.btXhY.Text = "x^y"
        Me.ToolTip1.SetToolTip(Me.btXhY, "x hoch y")
        Me.btXhY.UseVisualStyleBackColor = False
        '
        'btReziprok
        '
        Me.btReziprok.BackColor = System.Drawing.Color.Cyan
        Me.btReziprok.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btReziprok.Location = New System.Drawing.Point(176, 238)
        Me.btReziprok.Name = "btReziprok"
        Me.btReziprok.Size = New System.Drawing.Size(42, 40)
        Me.btReziprok.TabIndex = 212
        Me.btReziprok.Text = "1/x"
        Me.ToolTip1.SetToolTip(Me.btReziprok, "1 durch x")
        Me.btReziprok.UseVisualStyleBackColor = False
        '
        'btSQR
        '
        Me.btSQR.BackColor = System.Drawing.Color.Cyan
        Me.btSQR.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSQR.Location = New System.Drawing.Point(262, 198)
        Me.btSQR.Name = "btSQR"
        Me.btSQR.Size = New System.Drawing.Size(42, 40)
        Me.btSQR.TabIndex = 211
        Me.btSQR.Text = "sqr(x)"
        Me.ToolTip1.SetToolTip(Me.btSQR, "Quadratwurzel aus x")
        Me.btSQR.UseVisualStyleBackColor = False
        '
        'btKubik
        '
        Me.btKubik.BackColor = System.Drawing.Color.Cyan
        Me.btKubik.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKubik.Location = New System.Drawing.Point(219, 198)
        Me.btKubik.Name = "btKubik"
        Me.btKubik.Size = New System.Drawing.Size(42, 40)
        Me.btKubik.TabIndex = 209
        Me.btKubik.Text = "x³"
        Me.ToolTip1.SetToolTip(Me.btKubik, "x hoch 3")
        Me.btKubik.UseVisualStyleBackColor = False
        '
        'btQuadrat
        '
        Me.btQuadrat.BackColor = System.Drawing.Color.Cyan
        Me.btQuadrat.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btQuadrat.Location = New System.Drawing.Point(176, 198)
        Me.btQuadrat.Name = "btQuadrat"
        Me.btQuadrat.Size = New System.Drawing.Size(42, 40)
        Me.btQuadrat.TabIndex = 207
        Me.btQuadrat.Text = "x²"
        Me.ToolTip1.SetToolTip(Me.btQuadrat, "x hoch 2")
        Me.btQuadrat.UseVisualStyleBackColor = False
        '
        'btBS
        '
        Me.btBS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btBS.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btBS.Location = New System.Drawing.Point(47, 174)
        Me.btBS.Name = "btBS"
        Me.btBS.Size = New System.Drawing.Size(42, 24)
        Me.btBS.TabIndex = 188
        Me.btBS.Text = "BS"
        Me.ToolTip1.SetToolTip(Me.btBS, "löscht das am weitesten rechts stehende Zeichen")
        Me.btBS.UseVisualStyleBackColor = False
        '
        'lblStatVorhXY
        '
        Me.lblStatVorhXY.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblStatVorhXY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStatVorhXY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatVorhXY.Location = New System.Drawing.Point(544, 129)
        Me.lblStatVorhXY.Name = "lblStatVorhXY"
        Me.lblStatVorhXY.Size = New System.Drawing.Size(23, 13)
        Me.lblStatVorhXY.TabIndex = 308
        Me.lblStatVorhXY.Text = "XY"
        Me.lblStatVorhXY.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.lblStatVorhXY, "Aktives Feld zeigt an, dass Daten im Statistikspeicher XY vorhanden sind")
        Me.lblStatVorhXY.Visible = False
        '
        'btM4X
        '
        Me.btM4X.BackColor = System.Drawing.Color.LimeGreen
        Me.btM4X.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM4X.Location = New System.Drawing.Point(336, 136)
        Me.btM4X.Name = "btM4X"
        Me.btM4X.Size = New System.Drawing.Size(62, 22)
        Me.btM4X.TabIndex = 314
        Me.btM4X.Text = "M4<->X"
        Me.ToolTip1.SetToolTip(Me.btM4X, "Vertauscht X mit M4")
        Me.btM4X.UseVisualStyleBackColor = False
        '
        'btM4C
        '
        Me.btM4C.BackColor = System.Drawing.Color.LimeGreen
        Me.btM4C.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM4C.Location = New System.Drawing.Point(296, 136)
        Me.btM4C.Name = "btM4C"
        Me.btM4C.Size = New System.Drawing.Size(40, 22)
        Me.btM4C.TabIndex = 313
        Me.btM4C.Text = "M4C"
        Me.ToolTip1.SetToolTip(Me.btM4C, "Löscht M4")
        Me.btM4C.UseVisualStyleBackColor = False
        '
        'btM4R
        '
        Me.btM4R.BackColor = System.Drawing.Color.LimeGreen
        Me.btM4R.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM4R.Location = New System.Drawing.Point(256, 136)
        Me.btM4R.Name = "btM4R"
        Me.btM4R.Size = New System.Drawing.Size(40, 22)
        Me.btM4R.TabIndex = 312
        Me.btM4R.Text = "M4R"
        Me.ToolTip1.SetToolTip(Me.btM4R, "Schreibt Inhalt von M4 in Register X")
        Me.btM4R.UseVisualStyleBackColor = False
        '
        'btM4M
        '
        Me.btM4M.BackColor = System.Drawing.Color.LimeGreen
        Me.btM4M.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM4M.Location = New System.Drawing.Point(216, 136)
        Me.btM4M.Name = "btM4M"
        Me.btM4M.Size = New System.Drawing.Size(40, 22)
        Me.btM4M.TabIndex = 311
        Me.btM4M.Text = "M4-"
        Me.ToolTip1.SetToolTip(Me.btM4M, "Subtrahiert X von M4")
        Me.btM4M.UseVisualStyleBackColor = False
        '
        'btM4P
        '
        Me.btM4P.BackColor = System.Drawing.Color.LimeGreen
        Me.btM4P.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btM4P.Location = New System.Drawing.Point(176, 136)
        Me.btM4P.Name = "btM4P"
        Me.btM4P.Size = New System.Drawing.Size(40, 22)
        Me.btM4P.TabIndex = 310
        Me.btM4P.Text = "M4+"
        Me.ToolTip1.SetToolTip(Me.btM4P, "Addiert X zu M4")
        Me.btM4P.UseVisualStyleBackColor = False
        '
        'txtM4
        '
        Me.txtM4.BackColor = System.Drawing.Color.LimeGreen
        Me.txtM4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtM4.ForeColor = System.Drawing.Color.Black
        Me.txtM4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtM4.Location = New System.Drawing.Point(4, 136)
        Me.txtM4.Name = "txtM4"
        Me.txtM4.Size = New System.Drawing.Size(170, 22)
        Me.txtM4.TabIndex = 309
        Me.ToolTip1.SetToolTip(Me.txtM4, "Saldierender Speicher M4")
        '
        'btKubGlei
        '
        Me.btKubGlei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btKubGlei.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKubGlei.Location = New System.Drawing.Point(712, 298)
        Me.btKubGlei.Name = "btKubGlei"
        Me.btKubGlei.Size = New System.Drawing.Size(92, 20)
        Me.btKubGlei.TabIndex = 318
        Me.btKubGlei.Text = "kub. Gleich."
        Me.ToolTip1.SetToolTip(Me.btKubGlei, "Formular Lösungen der kubischen Gleichung Ax³+Bx²+Cx+D=0")
        Me.btKubGlei.UseVisualStyleBackColor = False
        '
        'btQuadGlei
        '
        Me.btQuadGlei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btQuadGlei.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btQuadGlei.Location = New System.Drawing.Point(712, 278)
        Me.btQuadGlei.Name = "btQuadGlei"
        Me.btQuadGlei.Size = New System.Drawing.Size(92, 20)
        Me.btQuadGlei.TabIndex = 317
        Me.btQuadGlei.Text = "quadr. Gleich."
        Me.ToolTip1.SetToolTip(Me.btQuadGlei, "Formular Lösungen der quadratischen Gleichung Ax²+Bx+C=0")
        Me.btQuadGlei.UseVisualStyleBackColor = False
        '
        'btDatenwolke
        '
        Me.btDatenwolke.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btDatenwolke.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btDatenwolke.Location = New System.Drawing.Point(712, 158)
        Me.btDatenwolke.Name = "btDatenwolke"
        Me.btDatenwolke.Size = New System.Drawing.Size(92, 20)
        Me.btDatenwolke.TabIndex = 316
        Me.btDatenwolke.Text = "Datenwolke"
        Me.ToolTip1.SetToolTip(Me.btDatenwolke, "Datenwolke für Statistik X # Y")
        Me.btDatenwolke.UseVisualStyleBackColor = False
        '
        'btFunktionen
        '
        Me.btFunktionen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btFunktionen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btFunktionen.Location = New System.Drawing.Point(712, 258)
        Me.btFunktionen.Name = "btFunktionen"
        Me.btFunktionen.Size = New System.Drawing.Size(92, 20)
        Me.btFunktionen.TabIndex = 315
        Me.btFunktionen.Text = "Funktionen"
        Me.ToolTip1.SetToolTip(Me.btFunktionen, "Formular zur grafischen Darstellung fast beliebiger Funktionen")
        Me.btFunktionen.UseVisualStyleBackColor = False
        '
        'lblZW
        '
        Me.lblZW.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblZW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblZW.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZW.Location = New System.Drawing.Point(4, 158)
        Me.lblZW.Name = "lblZW"
        Me.lblZW.Size = New System.Drawing.Size(170, 16)
        Me.lblZW.TabIndex = 319
        Me.ToolTip1.SetToolTip(Me.lblZW, "Register Zwischenergebnis")
        '
        'btATanhX
        '
        Me.btATanhX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btATanhX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btATanhX.Location = New System.Drawing.Point(449, 298)
        Me.btATanhX.Name = "btATanhX"
        Me.btATanhX.Size = New System.Drawing.Size(71, 20)
        Me.btATanhX.TabIndex = 238
        Me.btATanhX.Text = "artanh(x)"
        Me.ToolTip1.SetToolTip(Me.btATanhX, "AreaTangens hyperbolicus X:  |x|<1")
        Me.btATanhX.UseVisualStyleBackColor = False
        '
        'btProzent
        '
        Me.btProzent.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btProzent.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btProzent.Location = New System.Drawing.Point(176, 158)
        Me.btProzent.Name = "btProzent"
        Me.btProzent.Size = New System.Drawing.Size(42, 40)
        Me.btProzent.TabIndex = 320
        Me.btProzent.Text = "%"
        Me.ToolTip1.SetToolTip(Me.btProzent, "Prozenttaste")
        Me.btProzent.UseVisualStyleBackColor = False
        '
        'btDeg2Rad
        '
        Me.btDeg2Rad.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btDeg2Rad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btDeg2Rad.Location = New System.Drawing.Point(305, 178)
        Me.btDeg2Rad.Name = "btDeg2Rad"
        Me.btDeg2Rad.Size = New System.Drawing.Size(71, 20)
        Me.btDeg2Rad.TabIndex = 233
        Me.btDeg2Rad.Text = "deg->rad"
        Me.btDeg2Rad.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.btDeg2Rad, "Umrechnungvon Gradmaß in Bogemaß (radiant)")
        Me.btDeg2Rad.UseVisualStyleBackColor = False
        '
        'btRad2Deg
        '
        Me.btRad2Deg.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btRad2Deg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btRad2Deg.Location = New System.Drawing.Point(305, 158)
        Me.btRad2Deg.Name = "btRad2Deg"
        Me.btRad2Deg.Size = New System.Drawing.Size(71, 20)
        Me.btRad2Deg.TabIndex = 221
        Me.btRad2Deg.Text = "rad->deg"
        Me.btRad2Deg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.btRad2Deg, "Umrechnung von Bogenmaß(radiant) in Gradmaß")
        Me.btRad2Deg.UseVisualStyleBackColor = False
        '
        'txtRadDeg
        '
        Me.txtRadDeg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtRadDeg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtRadDeg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRadDeg.ForeColor = System.Drawing.Color.Black
        Me.txtRadDeg.Location = New System.Drawing.Point(4, 27)
        Me.txtRadDeg.Name = "txtRadDeg"
        Me.txtRadDeg.Size = New System.Drawing.Size(35, 20)
        Me.txtRadDeg.TabIndex = 184
        Me.txtRadDeg.Text = "deg"
        Me.txtRadDeg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.txtRadDeg, "Argument für Sin, Cos, Tan und deren Umkehrungen in degree/rad")
        '
        'btXuberY
        '
        Me.btXuberY.BackColor = System.Drawing.Color.Cyan
        Me.btXuberY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btXuberY.Image = CType(resources.GetObject("btXuberY.Image"), System.Drawing.Image)
        Me.btXuberY.Location = New System.Drawing.Point(262, 318)
        Me.btXuberY.Name = "btXuberY"
        Me.btXuberY.Size = New System.Drawing.Size(42, 40)
        Me.btXuberY.TabIndex = 220
        Me.ToolTip1.SetToolTip(Me.btXuberY, "x über y")
        Me.btXuberY.UseVisualStyleBackColor = False
        '
        'btE
        '
        Me.btE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btE.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btE.Location = New System.Drawing.Point(262, 158)
        Me.btE.Name = "btE"
        Me.btE.Size = New System.Drawing.Size(42, 40)
        Me.btE.TabIndex = 210
        Me.btE.Text = "e"
        Me.ToolTip1.SetToolTip(Me.btE, "Konstante e (Basis der natürlichen Logarithmen)")
        Me.btE.UseVisualStyleBackColor = False
        '
        'btPi
        '
        Me.btPi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btPi.Font = New System.Drawing.Font("Symbol", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btPi.Location = New System.Drawing.Point(219, 158)
        Me.btPi.Name = "btPi"
        Me.btPi.Size = New System.Drawing.Size(42, 40)
        Me.btPi.TabIndex = 208
        Me.btPi.Text = "p"
        Me.ToolTip1.SetToolTip(Me.btPi, "Konstante Pi")
        Me.btPi.UseVisualStyleBackColor = False
        '
        'btPM
        '
        Me.btPM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btPM.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPM.Location = New System.Drawing.Point(90, 174)
        Me.btPM.Name = "btPM"
        Me.btPM.Size = New System.Drawing.Size(42, 24)
        Me.btPM.TabIndex = 206
        Me.btPM.Text = "±"
        Me.btPM.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.btPM, "Wechselt das Vorzeichen von X")
        Me.btPM.UseVisualStyleBackColor = False
        '
        'btPlus
        '
        Me.btPlus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btPlus.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPlus.Location = New System.Drawing.Point(133, 318)
        Me.btPlus.Name = "btPlus"
        Me.btPlus.Size = New System.Drawing.Size(42, 40)
        Me.btPlus.TabIndex = 205
        Me.btPlus.Text = "+"
        Me.ToolTip1.SetToolTip(Me.btPlus, "Addition")
        Me.btPlus.UseVisualStyleBackColor = False
        '
        'btMinus
        '
        Me.btMinus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btMinus.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMinus.Location = New System.Drawing.Point(133, 278)
        Me.btMinus.Name = "btMinus"
        Me.btMinus.Size = New System.Drawing.Size(42, 40)
        Me.btMinus.TabIndex = 204
        Me.btMinus.Text = "-"
        Me.ToolTip1.SetToolTip(Me.btMinus, "Subtraktion")
        Me.btMinus.UseVisualStyleBackColor = False
        '
        'btGleich
        '
        Me.btGleich.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btGleich.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btGleich.Location = New System.Drawing.Point(90, 318)
        Me.btGleich.Name = "btGleich"
        Me.btGleich.Size = New System.Drawing.Size(42, 40)
        Me.btGleich.TabIndex = 203
        Me.btGleich.Text = "="
        Me.ToolTip1.SetToolTip(Me.btGleich, "Gleich-Taste, schließt Rechenoperationen ab.")
        Me.btGleich.UseVisualStyleBackColor = False
        '
        'btKomma
        '
        Me.btKomma.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btKomma.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKomma.Location = New System.Drawing.Point(47, 318)
        Me.btKomma.Name = "btKomma"
        Me.btKomma.Size = New System.Drawing.Size(42, 40)
        Me.btKomma.TabIndex = 201
        Me.btKomma.Text = ","
        Me.ToolTip1.SetToolTip(Me.btKomma, "Dezimaltrenner Komma")
        Me.btKomma.UseVisualStyleBackColor = False
        '
        'btDurch
        '
        Me.btDurch.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btDurch.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btDurch.Location = New System.Drawing.Point(133, 238)
        Me.btDurch.Name = "btDurch"
        Me.btDurch.Size = New System.Drawing.Size(42, 40)
        Me.btDurch.TabIndex = 197
        Me.btDurch.Text = "/"
        Me.ToolTip1.SetToolTip(Me.btDurch, "Division")
        Me.btDurch.UseVisualStyleBackColor = False
        '
        'btMal
        '
        Me.btMal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btMal.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMal.Location = New System.Drawing.Point(133, 198)
        Me.btMal.Name = "btMal"
        Me.btMal.Size = New System.Drawing.Size(42, 40)
        Me.btMal.TabIndex = 193
        Me.btMal.Text = "*"
        Me.ToolTip1.SetToolTip(Me.btMal, "Multiplikation")
        Me.btMal.UseVisualStyleBackColor = False
        '
        'btC
        '
        Me.btC.BackColor = System.Drawing.Color.Red
        Me.btC.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btC.Location = New System.Drawing.Point(133, 174)
        Me.btC.Name = "btC"
        Me.btC.Size = New System.Drawing.Size(42, 24)
        Me.btC.TabIndex = 192
        Me.btC.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btC, "Löscht X und das Zwischenergebnis und alle Zwischenschritte. Die grünen Speicher " &
        "bleiben erhalten.")
        Me.btC.UseVisualStyleBackColor = False
        '
        'btSharp
        '
        Me.btSharp.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btSharp.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSharp.Location = New System.Drawing.Point(4, 174)
        Me.btSharp.Name = "btSharp"
        Me.btSharp.Size = New System.Drawing.Size(42, 24)
        Me.btSharp.TabIndex = 186
        Me.btSharp.Text = "#"
        Me.ToolTip1.SetToolTip(Me.btSharp, "Trennzeichen für Statistik mit zwei Variablen")
        Me.btSharp.UseVisualStyleBackColor = False
        '
        'txtDez
        '
        Me.txtDez.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDez.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDez.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDez.ForeColor = System.Drawing.Color.Black
        Me.txtDez.Location = New System.Drawing.Point(4, 48)
        Me.txtDez.Name = "txtDez"
        Me.txtDez.Size = New System.Drawing.Size(35, 20)
        Me.txtDez.TabIndex = 185
        Me.txtDez.Text = "dec"
        Me.txtDez.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.txtDez, "zeigt an, in welchem Zahlensystem die Anzeige X ist")
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnwendungSchließenToolStripMenuItem, Me.menXtxtLaden, Me.menYtxtLaden, Me.menXYtxtLaden})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'AnwendungSchließenToolStripMenuItem
        '
        Me.AnwendungSchließenToolStripMenuItem.Name = "AnwendungSchließenToolStripMenuItem"
        Me.AnwendungSchließenToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.AnwendungSchließenToolStripMenuItem.Text = "Anwendung schließen"
        '
        'menXtxtLaden
        '
        Me.menXtxtLaden.Name = "menXtxtLaden"
        Me.menXtxtLaden.Size = New System.Drawing.Size(197, 22)
        Me.menXtxtLaden.Text = "Datendatei X.txt laden"
        '
        'menYtxtLaden
        '
        Me.menYtxtLaden.Name = "menYtxtLaden"
        Me.menYtxtLaden.Size = New System.Drawing.Size(197, 22)
        Me.menYtxtLaden.Text = "Datendatei Y.txt laden"
        '
        'menXYtxtLaden
        '
        Me.menXYtxtLaden.Name = "menXYtxtLaden"
        Me.menXYtxtLaden.Size = New System.Drawing.Size(197, 22)
        Me.menXYtxtLaden.Text = "Datendatei XY.txt laden"
        '
        'ExtrasToolStripMenuItem
        '
        Me.ExtrasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PeriodensystemDerChemischenElementeLangperiodensystemToolStripMenuItem, Me.PeriodensystemDerElementeKurzperiodensystemToolStripMenuItem, Me.menDatenwolke, Me.menUmrechnungen, Me.AusgewählteEigenschaftenEinigerStoffeToolStripMenuItem, Me.RadionuklideToolStripMenuItem, Me.FunktionenInParameterdarstellungToolStripMenuItem, Me.FunktionenMitLogarithmischGeteiltenAchsenToolStripMenuItem, Me.RechnenMitKomplexenZahlenBerechnungenImWechselstromkreisToolStripMenuItem, Me.LinearesGleichungssystemMit3GleichungenUnd3UnbekanntenToolStripMenuItem, Me.LinearesGleichungssystemMitBisZu6GleichungenUnd6UnbekanntenToolStripMenuItem, Me.BerechnungenAmDreieckToolStripMenuItem, Me.GrundlagenDerMatrizenrechnungToolStripMenuItem})
        Me.ExtrasToolStripMenuItem.Name = "ExtrasToolStripMenuItem"
        Me.ExtrasToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.ExtrasToolStripMenuItem.Text = "Extras"
        '
        'PeriodensystemDerChemischenElementeLangperiodensystemToolStripMenuItem
        '
        Me.PeriodensystemDerChemischenElementeLangperiodensystemToolStripMenuItem.Name = "PeriodensystemDerChemischenElementeLangperiodensystemToolStripMenuItem"
        Me.PeriodensystemDerChemischenElementeLangperiodensystemToolStripMenuItem.Size = New System.Drawing.Size(478, 22)
        Me.PeriodensystemDerChemischenElementeLangperiodensystemToolStripMenuItem.Text = "Periodensystem der chemischen Elemente (Langperiodensystem)"
        '
        'PeriodensystemDerElementeKurzperiodensystemToolStripMenuItem
        '
        Me.PeriodensystemDerElementeKurzperiodensystemToolStripMenuItem.Name = "PeriodensystemDerElementeKurzperiodensystemToolStripMenuItem"
        Me.PeriodensystemDerElementeKurzperiodensystemToolStripMenuItem.Size = New System.Drawing.Size(478, 22)
        Me.PeriodensystemDerElementeKurzperiodensystemToolStripMenuItem.Text = "Periodensystem der chemischen Elemente (Kurzperiodensystem)"
        '
        'menDatenwolke
        '
        Me.menDatenwolke.Name = "menDatenwolke"
        Me.menDatenwolke.Size = New System.Drawing.Size(478, 22)
        Me.menDatenwolke.Text = "Datenwolke für Statistik"
        '
        'menUmrechnungen
        '
        Me.menUmrechnungen.Name = "menUmrechnungen"
        Me.menUmrechnungen.Size = New System.Drawing.Size(478, 22)
        Me.menUmrechnungen.Text = "Umrechnungen von Einheiten"
        '
        'AusgewählteEigenschaftenEinigerStoffeToolStripMenuItem
        '
        Me.AusgewählteEigenschaftenEinigerStoffeToolStripMenuItem.Name = "AusgewählteEigenschaftenEinigerStoffeToolStripMenuItem"
        Me.AusgewählteEigenschaftenEinigerStoffeToolStripMenuItem.Size = New System.Drawing.Size(478, 22)
        Me.AusgewählteEigenschaftenEinigerStoffeToolStripMenuItem.Text = "Ausgewählte Eigenschaften einiger Stoffe"
        '
        'RadionuklideToolStripMenuItem
        '
        Me.RadionuklideToolStripMenuItem.Name = "RadionuklideToolStripMenuItem"
        Me.RadionuklideToolStripMenuItem.Size = New System.Drawing.Size(478, 22)
        Me.RadionuklideToolStripMenuItem.Text = "Radionuklide"
        '
        'FunktionenInParameterdarstellungToolStripMenuItem
        '
        Me.FunktionenInParameterdarstellungToolStripMenuItem.Name = "FunktionenInParameterdarstellungToolStripMenuItem"
        Me.FunktionenInParameterdarstellungToolStripMenuItem.Size = New System.Drawing.Size(478, 22)
        Me.FunktionenInParameterdarstellungToolStripMenuItem.Text = "Funktionen in Parameterdarstellung"
        '
        'FunktionenMitLogarithmischGeteiltenAchsenToolStripMenuItem
        '
        Me.FunktionenMitLogarithmischGeteiltenAchsenToolStripMenuItem.Name = "FunktionenMitLogarithmischGeteiltenAchsenToolStripMenuItem"
        Me.FunktionenMitLogarithmischGeteiltenAchsenToolStripMenuItem.Size = New System.Drawing.Size(478, 22)
        Me.FunktionenMitLogarithmischGeteiltenAchsenToolStripMenuItem.Text = "Funktionen mit logarithmisch geteilten Achsen"
        '
        'RechnenMitKomplexenZahlenBerechnungenImWechselstromkreisToolStripMenuItem
        '
        Me.RechnenMitKomplexenZahlenBerechnungenImWechselstromkreisToolStripMenuItem.Name = "RechnenMitKomplexenZahlenBerechnungenImWechselstromkreisToolStripMenuItem"
        Me.RechnenMitKomplexenZahlenBerechnungenImWechselstromkreisToolStripMenuItem.Size = New System.Drawing.Size(478, 22)
        Me.RechnenMitKomplexenZahlenBerechnungenImWechselstromkreisToolStripMenuItem.Text = "Rechnen mit komplexen Zahlen - Berechnungen im Wechselstromkreis"
        '
        'LinearesGleichungssystemMit3GleichungenUnd3UnbekanntenToolStripMenuItem
        '
        Me.LinearesGleichungssystemMit3GleichungenUnd3UnbekanntenToolStripMenuItem.Name = "LinearesGleichungssystemMit3GleichungenUnd3UnbekanntenToolStripMenuItem"
        Me.LinearesGleichungssystemMit3GleichungenUnd3UnbekanntenToolStripMenuItem.Size = New System.Drawing.Size(478, 22)
        Me.LinearesGleichungssystemMit3GleichungenUnd3UnbekanntenToolStripMenuItem.Text = "Lineares Gleichungssystem mit 3 Gleichungen und 3  Unbekannten"
        '
        'LinearesGleichungssystemMitBisZu6GleichungenUnd6UnbekanntenToolStripMenuItem
        '
        Me.LinearesGleichungssystemMitBisZu6GleichungenUnd6UnbekanntenToolStripMenuItem.Name = "LinearesGleichungssystemMitBisZu6GleichungenUnd6UnbekanntenToolStripMenuItem"
        Me.LinearesGleichungssystemMitBisZu6GleichungenUnd6UnbekanntenToolStripMenuItem.Size = New System.Drawing.Size(478, 22)
        Me.LinearesGleichungssystemMitBisZu6GleichungenUnd6UnbekanntenToolStripMenuItem.Text = "Lineares Gleichungssystem mit bis zu 6 Gleichungen und 6 Unbekannten"
        '
        'BerechnungenAmDreieckToolStripMenuItem
        '
        Me.BerechnungenAmDreieckToolStripMenuItem.Name = "BerechnungenAmDreieckToolStripMenuItem"
        Me.BerechnungenAmDreieckToolStripMenuItem.Size = New System.Drawing.Size(478, 22)
        Me.BerechnungenAmDreieckToolStripMenuItem.Text = "Berechnungen am Dreieck"
        '
        'GrundlagenDerMatrizenrechnungToolStripMenuItem
        '
        Me.GrundlagenDerMatrizenrechnungToolStripMenuItem.Name = "GrundlagenDerMatrizenrechnungToolStripMenuItem"
        Me.GrundlagenDerMatrizenrechnungToolStripMenuItem.Size = New System.Drawing.Size(478, 22)
        Me.GrundlagenDerMatrizenrechnungToolStripMenuItem.Text = "Grundlagen der Matrizenrechnung"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(103, 20)
        Me.ToolStripMenuItem4.Text = "                            "
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(61, 20)
        Me.ToolStripMenuItem3.Text = "              "
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(142, 20)
        Me.ToolStripMenuItem2.Text = "                                         "
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(175, 20)
        Me.ToolStripMenuItem1.Text = "                                                    "
        '
        'bt3
        '
        Me.bt3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt3.Location = New System.Drawing.Point(90, 278)
        Me.bt3.Name = "bt3"
        Me.bt3.Size = New System.Drawing.Size(42, 40)
        Me.bt3.TabIndex = 202
        Me.bt3.Text = "3"
        Me.bt3.UseVisualStyleBackColor = False
        '
        'bt2
        '
        Me.bt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2.Location = New System.Drawing.Point(47, 278)
        Me.bt2.Name = "bt2"
        Me.bt2.Size = New System.Drawing.Size(42, 40)
        Me.bt2.TabIndex = 200
        Me.bt2.Text = "2"
        Me.bt2.UseVisualStyleBackColor = False
        '
        'bt0
        '
        Me.bt0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt0.Location = New System.Drawing.Point(4, 318)
        Me.bt0.Name = "bt0"
        Me.bt0.Size = New System.Drawing.Size(42, 40)
        Me.bt0.TabIndex = 199
        Me.bt0.Text = "0"
        Me.bt0.UseVisualStyleBackColor = False
        '
        'bt1
        '
        Me.bt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt1.Location = New System.Drawing.Point(4, 278)
        Me.bt1.Name = "bt1"
        Me.bt1.Size = New System.Drawing.Size(42, 40)
        Me.bt1.TabIndex = 198
        Me.bt1.Text = "1"
        Me.bt1.UseVisualStyleBackColor = False
        '
        'bt6
        '
        Me.bt6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt6.Location = New System.Drawing.Point(90, 238)
        Me.bt6.Name = "bt6"
        Me.bt6.Size = New System.Drawing.Size(42, 40)
        Me.bt6.TabIndex = 196
        Me.bt6.Text = "6"
        Me.bt6.UseVisualStyleBackColor = False
        '
        'bt5
        '
        Me.bt5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt5.Location = New System.Drawing.Point(47, 238)
        Me.bt5.Name = "bt5"
        Me.bt5.Size = New System.Drawing.Size(42, 40)
        Me.bt5.TabIndex = 195
        Me.bt5.Text = "5"
        Me.bt5.UseVisualStyleBackColor = False
        '
        'bt4
        '
        Me.bt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt4.Location = New System.Drawing.Point(4, 238)
        Me.bt4.Name = "bt4"
        Me.bt4.Size = New System.Drawing.Size(42, 40)
        Me.bt4.TabIndex = 194
        Me.bt4.Text = "4"
        Me.bt4.UseVisualStyleBackColor = False
        '
        'bt9
        '
        Me.bt9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt9.Location = New System.Drawing.Point(90, 198)
        Me.bt9.Name = "bt9"
        Me.bt9.Size = New System.Drawing.Size(42, 40)
        Me.bt9.TabIndex = 191
        Me.bt9.Text = "9"
        Me.bt9.UseVisualStyleBackColor = False
        '
        'bt8
        '
        Me.bt8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt8.Location = New System.Drawing.Point(47, 198)
        Me.bt8.Name = "bt8"
        Me.bt8.Size = New System.Drawing.Size(42, 40)
        Me.bt8.TabIndex = 189
        Me.bt8.Text = "8"
        Me.bt8.UseVisualStyleBackColor = False
        '
        'bt7
        '
        Me.bt7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt7.Location = New System.Drawing.Point(4, 198)
        Me.bt7.Name = "bt7"
        Me.bt7.Size = New System.Drawing.Size(42, 40)
        Me.bt7.TabIndex = 187
        Me.bt7.Text = "7"
        Me.bt7.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Turquoise
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.ExtrasToolStripMenuItem, Me.InfoToolStripMenuItem, Me.HilfeToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.SELVIRIO2015ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(810, 24)
        Me.MenuStrip1.TabIndex = 303
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(520, 70)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 306
        Me.PictureBox1.TabStop = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(810, 361)
        Me.Controls.Add(Me.btProzent)
        Me.Controls.Add(Me.lblZW)
        Me.Controls.Add(Me.btKubGlei)
        Me.Controls.Add(Me.btQuadGlei)
        Me.Controls.Add(Me.btDatenwolke)
        Me.Controls.Add(Me.btFunktionen)
        Me.Controls.Add(Me.btM4X)
        Me.Controls.Add(Me.btM4C)
        Me.Controls.Add(Me.btM4R)
        Me.Controls.Add(Me.btM4M)
        Me.Controls.Add(Me.btM4P)
        Me.Controls.Add(Me.txtM4)
        Me.Controls.Add(Me.lblStatVorhXY)
        Me.Controls.Add(Me.btKGzuLB)
        Me.Controls.Add(Me.lblStatVorhY)
        Me.Controls.Add(Me.lblStatVorhX)
        Me.Controls.Add(Me.btCXY)
        Me.Controls.Add(Me.btRXY)
        Me.Controls.Add(Me.btSummeXY)
        Me.Controls.Add(Me.btRGY)
        Me.Controls.Add(Me.btRGX)
        Me.Controls.Add(Me.cbXYin)
        Me.Controls.Add(Me.cbYin)
        Me.Controls.Add(Me.cbXin)
        Me.Controls.Add(Me.btMWY)
        Me.Controls.Add(Me.btSummeYY)
        Me.Controls.Add(Me.btSummeY)
        Me.Controls.Add(Me.btMWX)
        Me.Controls.Add(Me.btSummeXX)
        Me.Controls.Add(Me.btSummeX)
        Me.Controls.Add(Me.btNY)
        Me.Controls.Add(Me.btSAbwY)
        Me.Controls.Add(Me.btVY)
        Me.Controls.Add(Me.btNX)
        Me.Controls.Add(Me.btBh)
        Me.Controls.Add(Me.btAh)
        Me.Controls.Add(Me.btInXY)
        Me.Controls.Add(Me.txtSTOMult)
        Me.Controls.Add(Me.btSAbwX)
        Me.Controls.Add(Me.btVX)
        Me.Controls.Add(Me.btInX)
        Me.Controls.Add(Me.btCY)
        Me.Controls.Add(Me.btInY)
        Me.Controls.Add(Me.btCX)
        Me.Controls.Add(Me.bt2DEC)
        Me.Controls.Add(Me.bt2HEX)
        Me.Controls.Add(Me.btDh)
        Me.Controls.Add(Me.btFh)
        Me.Controls.Add(Me.btEh)
        Me.Controls.Add(Me.btCh)
        Me.Controls.Add(Me.bt2OCT)
        Me.Controls.Add(Me.bt2BIN)
        Me.Controls.Add(Me.btRom)
        Me.Controls.Add(Me.btKreisF)
        Me.Controls.Add(Me.btKreisU)
        Me.Controls.Add(Me.btKugelAo)
        Me.Controls.Add(Me.btKugelV)
        Me.Controls.Add(Me.btKonstsnt)
        Me.Controls.Add(Me.btLinGlSy)
        Me.Controls.Add(Me.btKW2PS)
        Me.Controls.Add(Me.btKurvendiskus)
        Me.Controls.Add(Me.btIntegral)
        Me.Controls.Add(Me.btKMH2MS)
        Me.Controls.Add(Me.btPS2KW)
        Me.Controls.Add(Me.btKM2MI)
        Me.Controls.Add(Me.btMI2KM)
        Me.Controls.Add(Me.btMS2KMH)
        Me.Controls.Add(Me.btL2Gal)
        Me.Controls.Add(Me.btGal2L)
        Me.Controls.Add(Me.btLb2Kg)
        Me.Controls.Add(Me.btC2F)
        Me.Controls.Add(Me.btF2C)
        Me.Controls.Add(Me.btM2Yard)
        Me.Controls.Add(Me.btYard2M)
        Me.Controls.Add(Me.btCM2Inch)
        Me.Controls.Add(Me.btInch2CM)
        Me.Controls.Add(Me.txtSTOGes)
        Me.Controls.Add(Me.btACothX)
        Me.Controls.Add(Me.btCothX)
        Me.Controls.Add(Me.btATanhX)
        Me.Controls.Add(Me.btTanhX)
        Me.Controls.Add(Me.btM2Feet)
        Me.Controls.Add(Me.btFeet2M)
        Me.Controls.Add(Me.btGMS2Deg)
        Me.Controls.Add(Me.btDeg2Rad)
        Me.Controls.Add(Me.btACoshX)
        Me.Controls.Add(Me.btCoshX)
        Me.Controls.Add(Me.btASinhX)
        Me.Controls.Add(Me.btSinhX)
        Me.Controls.Add(Me.btATanX)
        Me.Controls.Add(Me.btACosX)
        Me.Controls.Add(Me.btASinX)
        Me.Controls.Add(Me.btTanX)
        Me.Controls.Add(Me.btCosX)
        Me.Controls.Add(Me.btDeg2GMS)
        Me.Controls.Add(Me.btSinX)
        Me.Controls.Add(Me.btRad2Deg)
        Me.Controls.Add(Me.btXuberY)
        Me.Controls.Add(Me.btXFak)
        Me.Controls.Add(Me.btLgX)
        Me.Controls.Add(Me.bt10hX)
        Me.Controls.Add(Me.btLnX)
        Me.Controls.Add(Me.btEhX)
        Me.Controls.Add(Me.btCUR)
        Me.Controls.Add(Me.btXhY)
        Me.Controls.Add(Me.btReziprok)
        Me.Controls.Add(Me.btSQR)
        Me.Controls.Add(Me.btE)
        Me.Controls.Add(Me.btKubik)
        Me.Controls.Add(Me.btPi)
        Me.Controls.Add(Me.btQuadrat)
        Me.Controls.Add(Me.btPM)
        Me.Controls.Add(Me.btPlus)
        Me.Controls.Add(Me.btMinus)
        Me.Controls.Add(Me.btGleich)
        Me.Controls.Add(Me.bt3)
        Me.Controls.Add(Me.btKomma)
        Me.Controls.Add(Me.bt2)
        Me.Controls.Add(Me.bt0)
        Me.Controls.Add(Me.bt1)
        Me.Controls.Add(Me.btDurch)
        Me.Controls.Add(Me.bt6)
        Me.Controls.Add(Me.bt5)
        Me.Controls.Add(Me.bt4)
        Me.Controls.Add(Me.btMal)
        Me.Controls.Add(Me.btC)
        Me.Controls.Add(Me.bt9)
        Me.Controls.Add(Me.bt8)
        Me.Controls.Add(Me.btBS)
        Me.Controls.Add(Me.bt7)
        Me.Controls.Add(Me.btSharp)
        Me.Controls.Add(Me.txtDez)
        Me.Controls.Add(Me.txtRadDeg)
        Me.Controls.Add(Me.btM3X)
        Me.Controls.Add(Me.btM3C)
        Me.Controls.Add(Me.btM3R)
        Me.Controls.Add(Me.btM3M)
        Me.Controls.Add(Me.btM3P)
        Me.Controls.Add(Me.btM2X)
        Me.Controls.Add(Me.btM2C)
        Me.Controls.Add(Me.btM2R)
        Me.Controls.Add(Me.btM2M)
        Me.Controls.Add(Me.btM2P)
        Me.Controls.Add(Me.btM1X)
        Me.Controls.Add(Me.btM1C)
        Me.Controls.Add(Me.btM1R)
        Me.Controls.Add(Me.btM1M)
        Me.Controls.Add(Me.txtM3)
        Me.Controls.Add(Me.txtM2)
        Me.Controls.Add(Me.txtM1)
        Me.Controls.Add(Me.txtInput)
        Me.Controls.Add(Me.btM1P)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Text = "Taschenrechner mit vielen Extras"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
