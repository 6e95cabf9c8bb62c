<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatenwolke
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDatenwolke))
        Me.pbXY = New System.Windows.Forms.PictureBox()
        Me.lblYmax = New System.Windows.Forms.Label()
        Me.lblYmin = New System.Windows.Forms.Label()
        Me.lblXmin = New System.Windows.Forms.Label()
        Me.lblXmax = New System.Windows.Forms.Label()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.btRefresh = New System.Windows.Forms.Button()
        Me.btC = New System.Windows.Forms.Button()
        Me.btDatenLaden = New System.Windows.Forms.Button()
        Me.btHelp = New System.Windows.Forms.Button()
        Me.lblHorizontal = New System.Windows.Forms.Label()
        Me.lblVertikal = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblDAnzahlXY = New System.Windows.Forms.Label()
        Me.lblMWY = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblMWX = New System.Windows.Forms.Label()
        Me.lblSAY = New System.Windows.Forms.Label()
        Me.lblSX = New System.Windows.Forms.Label()
        Me.SummeX = New System.Windows.Forms.Label()
        Me.lblSY = New System.Windows.Forms.Label()
        Me.lblSXX = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblSYY = New System.Windows.Forms.Label()
        Me.lblVX = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblVY = New System.Windows.Forms.Label()
        Me.lblSAX = New System.Windows.Forms.Label()
        Me.lblFB = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblRGX = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblRGY = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblKKXY = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblFDP = New System.Windows.Forms.Label()
        Me.lblFMX = New System.Windows.Forms.Label()
        Me.lblFMY = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblFRGX = New System.Windows.Forms.Label()
        Me.lblFRGY = New System.Windows.Forms.Label()
        Me.ColorDialog = New System.Windows.Forms.ColorDialog()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.lblPSXY = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.lblDatendatei = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        CType(Me.pbXY, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbXY
        '
        Me.pbXY.BackColor = System.Drawing.Color.White
        Me.pbXY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbXY.Location = New System.Drawing.Point(56, 12)
        Me.pbXY.Name = "pbXY"
        Me.pbXY.Size = New System.Drawing.Size(300, 300)
        Me.pbXY.TabIndex = 0
        Me.pbXY.TabStop = False
        '
        'lblYmax
        '
        Me.lblYmax.Location = New System.Drawing.Point(5, 6)
        Me.lblYmax.Name = "lblYmax"
        Me.lblYmax.Size = New System.Drawing.Size(50, 15)
        Me.lblYmax.TabIndex = 1
        Me.lblYmax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblYmin
        '
        Me.lblYmin.Location = New System.Drawing.Point(5, 302)
        Me.lblYmin.Name = "lblYmin"
        Me.lblYmin.Size = New System.Drawing.Size(50, 15)
        Me.lblYmin.TabIndex = 2
        Me.lblYmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblXmin
        '
        Me.lblXmin.Location = New System.Drawing.Point(32, 315)
        Me.lblXmin.Name = "lblXmin"
        Me.lblXmin.Size = New System.Drawing.Size(50, 15)
        Me.lblXmin.TabIndex = 3
        Me.lblXmin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblXmax
        '
        Me.lblXmax.Location = New System.Drawing.Point(330, 316)
        Me.lblXmax.Name = "lblXmax"
        Me.lblXmax.Size = New System.Drawing.Size(50, 15)
        Me.lblXmax.TabIndex = 4
        Me.lblXmax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btRefresh
        '
        Me.btRefresh.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btRefresh.Location = New System.Drawing.Point(455, 279)
        Me.btRefresh.Name = "btRefresh"
        Me.btRefresh.Size = New System.Drawing.Size(35, 35)
        Me.btRefresh.TabIndex = 55
        Me.btRefresh.Text = "R"
        Me.ToolTip.SetToolTip(Me.btRefresh, "Zeichnet die Datenwolke neu")
        Me.btRefresh.UseVisualStyleBackColor = False
        '
        'btC
        '
        Me.btC.BackColor = System.Drawing.Color.Red
        Me.btC.Location = New System.Drawing.Point(414, 279)
        Me.btC.Name = "btC"
        Me.btC.Size = New System.Drawing.Size(35, 35)
        Me.btC.TabIndex = 48
        Me.btC.Text = "C"
        Me.ToolTip.SetToolTip(Me.btC, "Löscht alle Daten und die Grafik")
        Me.btC.UseVisualStyleBackColor = False
        '
        'btDatenLaden
        '
        Me.btDatenLaden.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btDatenLaden.Location = New System.Drawing.Point(496, 279)
        Me.btDatenLaden.Name = "btDatenLaden"
        Me.btDatenLaden.Size = New System.Drawing.Size(159, 35)
        Me.btDatenLaden.TabIndex = 49
        Me.btDatenLaden.Text = "Daten laden"
        Me.ToolTip.SetToolTip(Me.btDatenLaden, "Datendatei XY.txt laden")
        Me.btDatenLaden.UseVisualStyleBackColor = False
        '
        'btHelp
        '
        Me.btHelp.BackColor = System.Drawing.Color.Cyan
        Me.btHelp.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHelp.Location = New System.Drawing.Point(373, 279)
        Me.btHelp.Name = "btHelp"
        Me.btHelp.Size = New System.Drawing.Size(35, 35)
        Me.btHelp.TabIndex = 56
        Me.btHelp.Text = "?"
        Me.ToolTip.SetToolTip(Me.btHelp, "Hilfe zur grafischen Darstellung der Datenwolke")
        Me.btHelp.UseVisualStyleBackColor = False
        Me.btHelp.Visible = False
        '
        'lblHorizontal
        '
        Me.lblHorizontal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHorizontal.Location = New System.Drawing.Point(183, 317)
        Me.lblHorizontal.Name = "lblHorizontal"
        Me.lblHorizontal.Size = New System.Drawing.Size(50, 15)
        Me.lblHorizontal.TabIndex = 51
        Me.lblHorizontal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVertikal
        '
        Me.lblVertikal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVertikal.Location = New System.Drawing.Point(35, 154)
        Me.lblVertikal.Name = "lblVertikal"
        Me.lblVertikal.Size = New System.Drawing.Size(19, 15)
        Me.lblVertikal.TabIndex = 52
        Me.lblVertikal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(370, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 15)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Anz.Datenpaare"
        '
        'lblDAnzahlXY
        '
        Me.lblDAnzahlXY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDAnzahlXY.Location = New System.Drawing.Point(551, 46)
        Me.lblDAnzahlXY.Name = "lblDAnzahlXY"
        Me.lblDAnzahlXY.Size = New System.Drawing.Size(50, 15)
        Me.lblDAnzahlXY.TabIndex = 7
        Me.lblDAnzahlXY.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMWY
        '
        Me.lblMWY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMWY.Location = New System.Drawing.Point(578, 61)
        Me.lblMWY.Name = "lblMWY"
        Me.lblMWY.Size = New System.Drawing.Size(77, 15)
        Me.lblMWY.TabIndex = 9
        Me.lblMWY.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(370, 61)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 15)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Mittelwert"
        '
        'lblMWX
        '
        Me.lblMWX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMWX.Location = New System.Drawing.Point(498, 61)
        Me.lblMWX.Name = "lblMWX"
        Me.lblMWX.Size = New System.Drawing.Size(77, 15)
        Me.lblMWX.TabIndex = 11
        Me.lblMWX.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSAY
        '
        Me.lblSAY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSAY.Location = New System.Drawing.Point(578, 121)
        Me.lblSAY.Name = "lblSAY"
        Me.lblSAY.Size = New System.Drawing.Size(77, 15)
        Me.lblSAY.TabIndex = 10
        Me.lblSAY.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSX
        '
        Me.lblSX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSX.Location = New System.Drawing.Point(498, 76)
        Me.lblSX.Name = "lblSX"
        Me.lblSX.Size = New System.Drawing.Size(77, 15)
        Me.lblSX.TabIndex = 13
        Me.lblSX.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SummeX
        '
        Me.SummeX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummeX.Location = New System.Drawing.Point(370, 76)
        Me.SummeX.Name = "SummeX"
        Me.SummeX.Size = New System.Drawing.Size(125, 15)
        Me.SummeX.TabIndex = 12
        Me.SummeX.Text = "Datensumme"
        '
        'lblSY
        '
        Me.lblSY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSY.Location = New System.Drawing.Point(578, 76)
        Me.lblSY.Name = "lblSY"
        Me.lblSY.Size = New System.Drawing.Size(77, 15)
        Me.lblSY.TabIndex = 15
        Me.lblSY.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSXX
        '
        Me.lblSXX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSXX.Location = New System.Drawing.Point(498, 91)
        Me.lblSXX.Name = "lblSXX"
        Me.lblSXX.Size = New System.Drawing.Size(77, 15)
        Me.lblSXX.TabIndex = 17
        Me.lblSXX.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(370, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 15)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Quadratsumme"
        '
        'lblSYY
        '
        Me.lblSYY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSYY.Location = New System.Drawing.Point(578, 91)
        Me.lblSYY.Name = "lblSYY"
        Me.lblSYY.Size = New System.Drawing.Size(77, 15)
        Me.lblSYY.TabIndex = 19
        Me.lblSYY.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblVX
        '
        Me.lblVX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVX.Location = New System.Drawing.Point(498, 106)
        Me.lblVX.Name = "lblVX"
        Me.lblVX.Size = New System.Drawing.Size(77, 15)
        Me.lblVX.TabIndex = 21
        Me.lblVX.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(370, 106)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(125, 15)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Varianz"
        '
        'lblVY
        '
        Me.lblVY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVY.Location = New System.Drawing.Point(578, 105)
        Me.lblVY.Name = "lblVY"
        Me.lblVY.Size = New System.Drawing.Size(77, 15)
        Me.lblVY.TabIndex = 23
        Me.lblVY.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSAX
        '
        Me.lblSAX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSAX.Location = New System.Drawing.Point(498, 121)
        Me.lblSAX.Name = "lblSAX"
        Me.lblSAX.Size = New System.Drawing.Size(77, 15)
        Me.lblSAX.TabIndex = 22
        Me.lblSAX.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblFB
        '
        Me.lblFB.BackColor = System.Drawing.Color.White
        Me.lblFB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFB.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFB.Location = New System.Drawing.Point(498, 212)
        Me.lblFB.Name = "lblFB"
        Me.lblFB.Size = New System.Drawing.Size(157, 15)
        Me.lblFB.TabIndex = 27
        Me.ToolTip.SetToolTip(Me.lblFB, "Farbe des Zeichenhintergrundes")
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(370, 121)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(147, 15)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Standardabweichung"
        '
        'lblRGX
        '
        Me.lblRGX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRGX.Location = New System.Drawing.Point(498, 152)
        Me.lblRGX.Name = "lblRGX"
        Me.lblRGX.Size = New System.Drawing.Size(157, 15)
        Me.lblRGX.TabIndex = 29
        Me.lblRGX.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(370, 152)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(125, 15)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Reg.-Gerade X"
        '
        'lblRGY
        '
        Me.lblRGY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRGY.Location = New System.Drawing.Point(498, 167)
        Me.lblRGY.Name = "lblRGY"
        Me.lblRGY.Size = New System.Drawing.Size(157, 15)
        Me.lblRGY.TabIndex = 31
        Me.lblRGY.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(370, 167)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(125, 15)
        Me.Label17.TabIndex = 30
        Me.Label17.Text = "Reg.-Gerade Y"
        '
        'lblKKXY
        '
        Me.lblKKXY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKKXY.Location = New System.Drawing.Point(498, 182)
        Me.lblKKXY.Name = "lblKKXY"
        Me.lblKKXY.Size = New System.Drawing.Size(157, 15)
        Me.lblKKXY.TabIndex = 33
        Me.lblKKXY.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(370, 182)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(135, 15)
        Me.Label19.TabIndex = 32
        Me.Label19.Text = "Korr.Koeffizient XY"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(370, 227)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 15)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Datenpunkte"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(370, 212)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(113, 15)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "Hintergrund"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(370, 242)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(97, 15)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "Mittelwert"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(370, 197)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(113, 15)
        Me.Label16.TabIndex = 39
        Me.Label16.Text = "Farbzuordnung:"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(609, 29)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(26, 15)
        Me.Label20.TabIndex = 41
        Me.Label20.Text = "Y"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(530, 29)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(14, 15)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "X"
        '
        'lblFDP
        '
        Me.lblFDP.BackColor = System.Drawing.Color.Red
        Me.lblFDP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFDP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFDP.Location = New System.Drawing.Point(561, 227)
        Me.lblFDP.Name = "lblFDP"
        Me.lblFDP.Size = New System.Drawing.Size(28, 15)
        Me.lblFDP.TabIndex = 42
        Me.ToolTip.SetToolTip(Me.lblFDP, "Farbe der Datenpunkte")
        '
        'lblFMX
        '
        Me.lblFMX.BackColor = System.Drawing.Color.Aqua
        Me.lblFMX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFMX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFMX.Location = New System.Drawing.Point(498, 242)
        Me.lblFMX.Name = "lblFMX"
        Me.lblFMX.Size = New System.Drawing.Size(77, 15)
        Me.lblFMX.TabIndex = 44
        Me.ToolTip.SetToolTip(Me.lblFMX, "Mittelwert der X-Werte")
        '
        'lblFMY
        '
        Me.lblFMY.BackColor = System.Drawing.Color.Lime
        Me.lblFMY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFMY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFMY.Location = New System.Drawing.Point(578, 242)
        Me.lblFMY.Name = "lblFMY"
        Me.lblFMY.Size = New System.Drawing.Size(77, 15)
        Me.lblFMY.TabIndex = 43
        Me.ToolTip.SetToolTip(Me.lblFMY, "Mittelwert der Y-Werte")
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(370, 257)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(125, 15)
        Me.Label25.TabIndex = 45
        Me.Label25.Text = "Reg.-Gerade"
        '
        'lblFRGX
        '
        Me.lblFRGX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblFRGX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFRGX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFRGX.Location = New System.Drawing.Point(498, 257)
        Me.lblFRGX.Name = "lblFRGX"
        Me.lblFRGX.Size = New System.Drawing.Size(77, 15)
        Me.lblFRGX.TabIndex = 47
        Me.ToolTip.SetToolTip(Me.lblFRGX, "Farbe der Regressionsgeraden X")
        '
        'lblFRGY
        '
        Me.lblFRGY.BackColor = System.Drawing.Color.Green
        Me.lblFRGY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFRGY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFRGY.Location = New System.Drawing.Point(578, 257)
        Me.lblFRGY.Name = "lblFRGY"
        Me.lblFRGY.Size = New System.Drawing.Size(77, 15)
        Me.lblFRGY.TabIndex = 46
        Me.ToolTip.SetToolTip(Me.lblFRGY, "Farbe der Regressionsgeraden Y")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(564, 317)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(93, 13)
        Me.Label7.TabIndex = 50
        Me.Label7.Tag = ""
        Me.Label7.Text = "© N0CALL 2017"
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.DefaultExt = "*.txt"
        Me.OpenFileDialog.Filter = "txtDateien|*.txt|alle Dateien|*.*"
        '
        'lblPSXY
        '
        Me.lblPSXY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPSXY.Location = New System.Drawing.Point(498, 137)
        Me.lblPSXY.Name = "lblPSXY"
        Me.lblPSXY.Size = New System.Drawing.Size(157, 15)
        Me.lblPSXY.TabIndex = 54
        Me.lblPSXY.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(370, 137)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(125, 15)
        Me.Label6.TabIndex = 53
        Me.Label6.Text = "Produktsumme XY"
        '
        'Timer
        '
        Me.Timer.Interval = 200
        '
        'lblDatendatei
        '
        Me.lblDatendatei.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDatendatei.Location = New System.Drawing.Point(482, 12)
        Me.lblDatendatei.Name = "lblDatendatei"
        Me.lblDatendatei.Size = New System.Drawing.Size(173, 15)
        Me.lblDatendatei.TabIndex = 58
        Me.lblDatendatei.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(370, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 15)
        Me.Label10.TabIndex = 57
        Me.Label10.Text = "Datendatei"
        '
        'frmDatenwolke
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSeaGreen
        Me.ClientSize = New System.Drawing.Size(660, 335)
        Me.Controls.Add(Me.lblDatendatei)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.btHelp)
        Me.Controls.Add(Me.btRefresh)
        Me.Controls.Add(Me.lblPSXY)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblVertikal)
        Me.Controls.Add(Me.lblHorizontal)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btDatenLaden)
        Me.Controls.Add(Me.btC)
        Me.Controls.Add(Me.lblFRGX)
        Me.Controls.Add(Me.lblFRGY)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.lblFMX)
        Me.Controls.Add(Me.lblFMY)
        Me.Controls.Add(Me.lblFDP)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblKKXY)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.lblRGY)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.lblRGX)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lblFB)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lblVY)
        Me.Controls.Add(Me.lblSAX)
        Me.Controls.Add(Me.lblVX)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lblSYY)
        Me.Controls.Add(Me.lblSXX)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblSY)
        Me.Controls.Add(Me.lblSX)
        Me.Controls.Add(Me.SummeX)
        Me.Controls.Add(Me.lblMWX)
        Me.Controls.Add(Me.lblSAY)
        Me.Controls.Add(Me.lblMWY)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblDAnzahlXY)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblXmax)
        Me.Controls.Add(Me.lblXmin)
        Me.Controls.Add(Me.lblYmin)
        Me.Controls.Add(Me.lblYmax)
        Me.Controls.Add(Me.pbXY)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmDatenwolke"
        Me.Text = "Datenwolken für Statistikteil"
        CType(Me.pbXY, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbXY As System.Windows.Forms.PictureBox
    Friend WithEvents lblYmax As System.Windows.Forms.Label
    Friend WithEvents lblYmin As System.Windows.Forms.Label
    Friend WithEvents lblXmin As System.Windows.Forms.Label
    Friend WithEvents lblXmax As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblDAnzahlXY As System.Windows.Forms.Label
    Friend WithEvents lblMWY As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblMWX As System.Windows.Forms.Label
    Friend WithEvents lblSAY As System.Windows.Forms.Label
    Friend WithEvents lblSX As System.Windows.Forms.Label
    Friend WithEvents SummeX As System.Windows.Forms.Label
    Friend WithEvents lblSY As System.Windows.Forms.Label
    Friend WithEvents lblSXX As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblSYY As System.Windows.Forms.Label
    Friend WithEvents lblVX As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblVY As System.Windows.Forms.Label
    Friend WithEvents lblSAX As System.Windows.Forms.Label
    Friend WithEvents lblFB As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblRGX As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblRGY As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblKKXY As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblFDP As System.Windows.Forms.Label
    Friend WithEvents lblFMX As System.Windows.Forms.Label
    Friend WithEvents lblFMY As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblFRGX As System.Windows.Forms.Label
    Friend WithEvents lblFRGY As System.Windows.Forms.Label
    Friend WithEvents btC As System.Windows.Forms.Button
    Friend WithEvents btDatenLaden As System.Windows.Forms.Button
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblHorizontal As System.Windows.Forms.Label
    Friend WithEvents lblVertikal As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog As OpenFileDialog
    Friend WithEvents lblPSXY As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents btRefresh As Button
    Friend WithEvents Timer As Timer
    Friend WithEvents btHelp As Button
    Friend WithEvents lblDatendatei As Label
    Friend WithEvents Label10 As Label
End Class
