<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKonstante
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKonstante))
        Me.lblLichtjahr = New System.Windows.Forms.Label()
        Me.lblParsec = New System.Windows.Forms.Label()
        Me.lblAE = New System.Windows.Forms.Label()
        Me.llIndunktion = New System.Windows.Forms.Label()
        Me.lblDielektrizitaet = New System.Windows.Forms.Label()
        Me.lblRydbergF = New System.Windows.Forms.Label()
        Me.lblAstroGeschw3 = New System.Windows.Forms.Label()
        Me.lblAstroGeschw2 = New System.Windows.Forms.Label()
        Me.lblAstroGeschw1 = New System.Windows.Forms.Label()
        Me.lblFallbeschl = New System.Windows.Forms.Label()
        Me.lblGravitationskonstnte = New System.Windows.Forms.Label()
        Me.lblLichtgeschw = New System.Windows.Forms.Label()
        Me.lblGaskonstante = New System.Windows.Forms.Label()
        Me.lblMolvolumen = New System.Windows.Forms.Label()
        Me.lblAvogadroZ = New System.Windows.Forms.Label()
        Me.lblBoltzmannKonst = New System.Windows.Forms.Label()
        Me.lblLoschmidt = New System.Windows.Forms.Label()
        Me.lblPlanckschesWQ = New System.Windows.Forms.Label()
        Me.lblProtonLadung = New System.Windows.Forms.Label()
        Me.lblNeutronM = New System.Windows.Forms.Label()
        Me.lblElektronM = New System.Windows.Forms.Label()
        Me.lblElementarladung = New System.Windows.Forms.Label()
        Me.btC = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblElektronLadung = New System.Windows.Forms.Label()
        Me.lblProtonM = New System.Windows.Forms.Label()
        Me.bt2X = New System.Windows.Forms.Button()
        Me.txtKonst = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'lblLichtjahr
        '
        Me.lblLichtjahr.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLichtjahr.Location = New System.Drawing.Point(7, 407)
        Me.lblLichtjahr.Name = "lblLichtjahr"
        Me.lblLichtjahr.Size = New System.Drawing.Size(425, 16)
        Me.lblLichtjahr.TabIndex = 53
        Me.lblLichtjahr.Text = "Lichtjahr                  1 Lj = 9.460.730.472.580,8 km = 0,306601394 pc"
        Me.ToolTip1.SetToolTip(Me.lblLichtjahr, "Klick wählt den Wert der Konstanten")
        '
        'lblParsec
        '
        Me.lblParsec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParsec.Location = New System.Drawing.Point(5, 391)
        Me.lblParsec.Name = "lblParsec"
        Me.lblParsec.Size = New System.Drawing.Size(427, 16)
        Me.lblParsec.TabIndex = 52
        Me.lblParsec.Text = "Parsec                      1 pc =30.856.775.814.913,7 km = 206.264,8 AE"
        Me.ToolTip1.SetToolTip(Me.lblParsec, "Klick wählt den Wert der Konstanten")
        '
        'lblAE
        '
        Me.lblAE.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAE.Location = New System.Drawing.Point(5, 375)
        Me.lblAE.Name = "lblAE"
        Me.lblAE.Size = New System.Drawing.Size(409, 16)
        Me.lblAE.TabIndex = 51
        Me.lblAE.Text = "Astronomische Einheit                          1 AE = 149.597.870,7 km"
        Me.ToolTip1.SetToolTip(Me.lblAE, "Klick wählt den Wert der Konstanten")
        '
        'llIndunktion
        '
        Me.llIndunktion.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llIndunktion.Location = New System.Drawing.Point(5, 359)
        Me.llIndunktion.Name = "llIndunktion"
        Me.llIndunktion.Size = New System.Drawing.Size(420, 16)
        Me.llIndunktion.TabIndex = 50
        Me.llIndunktion.Text = "Induktionskonstante                                        1,256 * 10^-6 Vs/Am"
        Me.ToolTip1.SetToolTip(Me.llIndunktion, "Klick wählt den Wert der Konstanten")
        '
        'lblDielektrizitaet
        '
        Me.lblDielektrizitaet.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDielektrizitaet.Location = New System.Drawing.Point(5, 343)
        Me.lblDielektrizitaet.Name = "lblDielektrizitaet"
        Me.lblDielektrizitaet.Size = New System.Drawing.Size(409, 16)
        Me.lblDielektrizitaet.TabIndex = 49
        Me.lblDielektrizitaet.Text = "Absolute Dielektrizitätskonstante                    8,86 * 10^-12 F/m"
        Me.ToolTip1.SetToolTip(Me.lblDielektrizitaet, "Klick wählt den Wert der Konstanten")
        '
        'lblRydbergF
        '
        Me.lblRydbergF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRydbergF.Location = New System.Drawing.Point(5, 327)
        Me.lblRydbergF.Name = "lblRydbergF"
        Me.lblRydbergF.Size = New System.Drawing.Size(409, 16)
        Me.lblRydbergF.TabIndex = 48
        Me.lblRydbergF.Text = "Rydberg-Frequenz                                    R = 3,289841 * 10^15 Hz"
        Me.ToolTip1.SetToolTip(Me.lblRydbergF, "Klick wählt den Wert der Konstanten")
        '
        'lblAstroGeschw3
        '
        Me.lblAstroGeschw3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAstroGeschw3.Location = New System.Drawing.Point(5, 311)
        Me.lblAstroGeschw3.Name = "lblAstroGeschw3"
        Me.lblAstroGeschw3.Size = New System.Drawing.Size(420, 16)
        Me.lblAstroGeschw3.TabIndex = 47
        Me.lblAstroGeschw3.Text = "3. astronautische Geschwindigkeit           v = 16,7 km/s     (h=0)"
        Me.ToolTip1.SetToolTip(Me.lblAstroGeschw3, "Klick wählt den Wert der Konstanten")
        '
        'lblAstroGeschw2
        '
        Me.lblAstroGeschw2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAstroGeschw2.Location = New System.Drawing.Point(5, 295)
        Me.lblAstroGeschw2.Name = "lblAstroGeschw2"
        Me.lblAstroGeschw2.Size = New System.Drawing.Size(409, 16)
        Me.lblAstroGeschw2.TabIndex = 46
        Me.lblAstroGeschw2.Text = "2. astronautische Geschwindigkeit           v = 11,190 km/s  (h=0)"
        Me.ToolTip1.SetToolTip(Me.lblAstroGeschw2, "Klick wählt den Wert der Konstanten")
        '
        'lblAstroGeschw1
        '
        Me.lblAstroGeschw1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAstroGeschw1.Location = New System.Drawing.Point(5, 279)
        Me.lblAstroGeschw1.Name = "lblAstroGeschw1"
        Me.lblAstroGeschw1.Size = New System.Drawing.Size(409, 16)
        Me.lblAstroGeschw1.TabIndex = 45
        Me.lblAstroGeschw1.Text = "1. astronautische Geschwindigkeit           v =  7,912 km/s   (h=0)"
        Me.ToolTip1.SetToolTip(Me.lblAstroGeschw1, "Klick wählt den Wert der Konstanten")
        '
        'lblFallbeschl
        '
        Me.lblFallbeschl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFallbeschl.Location = New System.Drawing.Point(5, 263)
        Me.lblFallbeschl.Name = "lblFallbeschl"
        Me.lblFallbeschl.Size = New System.Drawing.Size(409, 16)
        Me.lblFallbeschl.TabIndex = 44
        Me.lblFallbeschl.Text = "Normfallbechleunigung                           g = 9,80665 m/s²"
        Me.ToolTip1.SetToolTip(Me.lblFallbeschl, "Klick wählt den Wert der Konstanten")
        '
        'lblGravitationskonstnte
        '
        Me.lblGravitationskonstnte.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGravitationskonstnte.Location = New System.Drawing.Point(5, 247)
        Me.lblGravitationskonstnte.Name = "lblGravitationskonstnte"
        Me.lblGravitationskonstnte.Size = New System.Drawing.Size(437, 16)
        Me.lblGravitationskonstnte.TabIndex = 43
        Me.lblGravitationskonstnte.Text = "Gravitationskonstante                              k = 6,674 * 10^-11 m³/(kg*s²)"
        Me.ToolTip1.SetToolTip(Me.lblGravitationskonstnte, "Klick wählt den Wert der Konstanten")
        '
        'lblLichtgeschw
        '
        Me.lblLichtgeschw.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLichtgeschw.Location = New System.Drawing.Point(5, 231)
        Me.lblLichtgeschw.Name = "lblLichtgeschw"
        Me.lblLichtgeschw.Size = New System.Drawing.Size(409, 16)
        Me.lblLichtgeschw.TabIndex = 42
        Me.lblLichtgeschw.Text = "Lichtgeschwindigkeit im Vakuum             c = 299.792,458 km/s"
        Me.ToolTip1.SetToolTip(Me.lblLichtgeschw, "Klick wählt den Wert der Konstanten")
        '
        'lblGaskonstante
        '
        Me.lblGaskonstante.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGaskonstante.Location = New System.Drawing.Point(5, 215)
        Me.lblGaskonstante.Name = "lblGaskonstante"
        Me.lblGaskonstante.Size = New System.Drawing.Size(420, 16)
        Me.lblGaskonstante.TabIndex = 41
        Me.lblGaskonstante.Text = "Allgemeine Gskonstante                          R =  8,316 Ws/(mol*grd)"
        Me.ToolTip1.SetToolTip(Me.lblGaskonstante, "Klick wählt den Wert der Konstanten")
        '
        'lblMolvolumen
        '
        Me.lblMolvolumen.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMolvolumen.Location = New System.Drawing.Point(5, 199)
        Me.lblMolvolumen.Name = "lblMolvolumen"
        Me.lblMolvolumen.Size = New System.Drawing.Size(409, 16)
        Me.lblMolvolumen.TabIndex = 40
        Me.lblMolvolumen.Text = "Molvolumen                                             V = 22,42 m³/mol"
        Me.ToolTip1.SetToolTip(Me.lblMolvolumen, "Klick wählt den Wert der Konstanten")
        '
        'lblAvogadroZ
        '
        Me.lblAvogadroZ.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvogadroZ.Location = New System.Drawing.Point(5, 183)
        Me.lblAvogadroZ.Name = "lblAvogadroZ"
        Me.lblAvogadroZ.Size = New System.Drawing.Size(409, 16)
        Me.lblAvogadroZ.TabIndex = 39
        Me.lblAvogadroZ.Text = "Avogadrosche Zahl                                  n = 2,688 * 10^25 1/m³"
        Me.ToolTip1.SetToolTip(Me.lblAvogadroZ, "Klick wählt den Wert der Konstanten")
        '
        'lblBoltzmannKonst
        '
        Me.lblBoltzmannKonst.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoltzmannKonst.Location = New System.Drawing.Point(5, 150)
        Me.lblBoltzmannKonst.Name = "lblBoltzmannKonst"
        Me.lblBoltzmannKonst.Size = New System.Drawing.Size(427, 17)
        Me.lblBoltzmannKonst.TabIndex = 38
        Me.lblBoltzmannKonst.Text = "Boltzmannkonstante                                k = 1,380 * 10^-23 Ws/grd "
        Me.ToolTip1.SetToolTip(Me.lblBoltzmannKonst, "Klick wählt den Wert der Konstanten")
        '
        'lblLoschmidt
        '
        Me.lblLoschmidt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoschmidt.Location = New System.Drawing.Point(5, 167)
        Me.lblLoschmidt.Name = "lblLoschmidt"
        Me.lblLoschmidt.Size = New System.Drawing.Size(409, 16)
        Me.lblLoschmidt.TabIndex = 37
        Me.lblLoschmidt.Text = "Loschmidtsche Zahl                                 L = 6,024 * 10^23 1/mol"
        '
        'lblPlanckschesWQ
        '
        Me.lblPlanckschesWQ.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanckschesWQ.Location = New System.Drawing.Point(5, 134)
        Me.lblPlanckschesWQ.Name = "lblPlanckschesWQ"
        Me.lblPlanckschesWQ.Size = New System.Drawing.Size(409, 16)
        Me.lblPlanckschesWQ.TabIndex = 36
        Me.lblPlanckschesWQ.Text = "Plancksches Wirkungsquantum               h = 6,625 * 10^-34 Ws²"
        Me.ToolTip1.SetToolTip(Me.lblPlanckschesWQ, "Klick wählt den Wert der Konstanten")
        '
        'lblProtonLadung
        '
        Me.lblProtonLadung.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProtonLadung.Location = New System.Drawing.Point(5, 118)
        Me.lblProtonLadung.Name = "lblProtonLadung"
        Me.lblProtonLadung.Size = New System.Drawing.Size(409, 16)
        Me.lblProtonLadung.TabIndex = 35
        Me.lblProtonLadung.Text = "Spez. Ladung des Protons                              9,579 * 10^7  C/kg"
        Me.ToolTip1.SetToolTip(Me.lblProtonLadung, "Klick wählt den Wert der Konstanten")
        '
        'lblNeutronM
        '
        Me.lblNeutronM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNeutronM.Location = New System.Drawing.Point(4, 86)
        Me.lblNeutronM.Name = "lblNeutronM"
        Me.lblNeutronM.Size = New System.Drawing.Size(409, 16)
        Me.lblNeutronM.TabIndex = 33
        Me.lblNeutronM.Text = "Ruhemasse des Neutrons                         m = 1,675 * 10^-27 kg"
        Me.ToolTip1.SetToolTip(Me.lblNeutronM, "Klick wählt den Wert der Konstanten")
        '
        'lblElektronM
        '
        Me.lblElektronM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElektronM.Location = New System.Drawing.Point(4, 54)
        Me.lblElektronM.Name = "lblElektronM"
        Me.lblElektronM.Size = New System.Drawing.Size(409, 16)
        Me.lblElektronM.TabIndex = 31
        Me.lblElektronM.Text = "Ruhemasse des Elektrons                        m = 9,108 * 10^-31 kg"
        Me.ToolTip1.SetToolTip(Me.lblElektronM, "Klick wählt den Wert der Konstanten")
        '
        'lblElementarladung
        '
        Me.lblElementarladung.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElementarladung.ForeColor = System.Drawing.Color.Black
        Me.lblElementarladung.Location = New System.Drawing.Point(4, 38)
        Me.lblElementarladung.Name = "lblElementarladung"
        Me.lblElementarladung.Size = New System.Drawing.Size(409, 16)
        Me.lblElementarladung.TabIndex = 30
        Me.lblElementarladung.Text = "Elementarladung                                      e = 1,602 * 10^-19 C"
        Me.ToolTip1.SetToolTip(Me.lblElementarladung, "Klick wählt den Wert der Konstanten")
        '
        'btC
        '
        Me.btC.BackColor = System.Drawing.Color.Red
        Me.btC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btC.Location = New System.Drawing.Point(356, 6)
        Me.btC.Name = "btC"
        Me.btC.Size = New System.Drawing.Size(57, 28)
        Me.btC.TabIndex = 29
        Me.btC.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btC, "Löscht die Auswahl")
        Me.btC.UseVisualStyleBackColor = False
        '
        'lblElektronLadung
        '
        Me.lblElektronLadung.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElektronLadung.Location = New System.Drawing.Point(5, 102)
        Me.lblElektronLadung.Name = "lblElektronLadung"
        Me.lblElektronLadung.Size = New System.Drawing.Size(409, 16)
        Me.lblElektronLadung.TabIndex = 34
        Me.lblElektronLadung.Text = "Spez. Ladung des Elektrons                           1,759 * 10^11 C/kg"
        Me.ToolTip1.SetToolTip(Me.lblElektronLadung, "Klick wählt den Wert der Konstanten")
        '
        'lblProtonM
        '
        Me.lblProtonM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProtonM.Location = New System.Drawing.Point(4, 70)
        Me.lblProtonM.Name = "lblProtonM"
        Me.lblProtonM.Size = New System.Drawing.Size(409, 16)
        Me.lblProtonM.TabIndex = 32
        Me.lblProtonM.Text = "Ruhemasse des Protons                           m = 1,672 * 10^-27 kg"
        Me.ToolTip1.SetToolTip(Me.lblProtonM, "Klick wählt den Wert der Konstanten")
        '
        'bt2X
        '
        Me.bt2X.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bt2X.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.bt2X.Location = New System.Drawing.Point(286, 5)
        Me.bt2X.Name = "bt2X"
        Me.bt2X.Size = New System.Drawing.Size(66, 28)
        Me.bt2X.TabIndex = 28
        Me.bt2X.Text = "®C"
        Me.ToolTip1.SetToolTip(Me.bt2X, "Übergibt den Wert in das Eingaberegister")
        Me.bt2X.UseVisualStyleBackColor = False
        '
        'txtKonst
        '
        Me.txtKonst.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtKonst.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKonst.Location = New System.Drawing.Point(3, 5)
        Me.txtKonst.Name = "txtKonst"
        Me.txtKonst.Size = New System.Drawing.Size(277, 29)
        Me.txtKonst.TabIndex = 27
        '
        'frmKonstante
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(438, 426)
        Me.Controls.Add(Me.lblLichtjahr)
        Me.Controls.Add(Me.lblParsec)
        Me.Controls.Add(Me.lblAE)
        Me.Controls.Add(Me.llIndunktion)
        Me.Controls.Add(Me.lblDielektrizitaet)
        Me.Controls.Add(Me.lblRydbergF)
        Me.Controls.Add(Me.lblAstroGeschw3)
        Me.Controls.Add(Me.lblAstroGeschw2)
        Me.Controls.Add(Me.lblAstroGeschw1)
        Me.Controls.Add(Me.lblFallbeschl)
        Me.Controls.Add(Me.lblGravitationskonstnte)
        Me.Controls.Add(Me.lblLichtgeschw)
        Me.Controls.Add(Me.lblGaskonstante)
        Me.Controls.Add(Me.lblMolvolumen)
        Me.Controls.Add(Me.lblAvogadroZ)
        Me.Controls.Add(Me.lblBoltzmannKonst)
        Me.Controls.Add(Me.lblLoschmidt)
        Me.Controls.Add(Me.lblPlanckschesWQ)
        Me.Controls.Add(Me.lblProtonLadung)
        Me.Controls.Add(Me.lblNeutronM)
        Me.Controls.Add(Me.lblElektronM)
        Me.Controls.Add(Me.lblElementarladung)
        Me.Controls.Add(Me.btC)
        Me.Controls.Add(Me.lblElektronLadung)
        Me.Controls.Add(Me.lblProtonM)
        Me.Controls.Add(Me.bt2X)
        Me.Controls.Add(Me.txtKonst)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmKonstante"
        Me.Text = "Konstante der Physik"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblLichtjahr As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblParsec As System.Windows.Forms.Label
    Friend WithEvents lblAE As System.Windows.Forms.Label
    Friend WithEvents llIndunktion As System.Windows.Forms.Label
    Friend WithEvents lblDielektrizitaet As System.Windows.Forms.Label
    Friend WithEvents lblRydbergF As System.Windows.Forms.Label
    Friend WithEvents lblAstroGeschw3 As System.Windows.Forms.Label
    Friend WithEvents lblAstroGeschw2 As System.Windows.Forms.Label
    Friend WithEvents lblAstroGeschw1 As System.Windows.Forms.Label
    Friend WithEvents lblFallbeschl As System.Windows.Forms.Label
    Friend WithEvents lblGravitationskonstnte As System.Windows.Forms.Label
    Friend WithEvents lblLichtgeschw As System.Windows.Forms.Label
    Friend WithEvents lblGaskonstante As System.Windows.Forms.Label
    Friend WithEvents lblMolvolumen As System.Windows.Forms.Label
    Friend WithEvents lblAvogadroZ As System.Windows.Forms.Label
    Friend WithEvents lblBoltzmannKonst As System.Windows.Forms.Label
    Friend WithEvents lblLoschmidt As System.Windows.Forms.Label
    Friend WithEvents lblPlanckschesWQ As System.Windows.Forms.Label
    Friend WithEvents lblProtonLadung As System.Windows.Forms.Label
    Friend WithEvents lblNeutronM As System.Windows.Forms.Label
    Friend WithEvents lblElektronM As System.Windows.Forms.Label
    Friend WithEvents lblElementarladung As System.Windows.Forms.Label
    Friend WithEvents btC As System.Windows.Forms.Button
    Friend WithEvents lblElektronLadung As System.Windows.Forms.Label
    Friend WithEvents lblProtonM As System.Windows.Forms.Label
    Friend WithEvents bt2X As System.Windows.Forms.Button
    Friend WithEvents txtKonst As System.Windows.Forms.TextBox
End Class
