<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKubiGlei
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKubiGlei))
        Me.btX2toX = New System.Windows.Forms.Button()
        Me.btX1toX = New System.Windows.Forms.Button()
        Me.lblX2 = New System.Windows.Forms.Label()
        Me.lblX1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btBerechnen = New System.Windows.Forms.Button()
        Me.btPM = New System.Windows.Forms.Button()
        Me.btKomma = New System.Windows.Forms.Button()
        Me.bt0 = New System.Windows.Forms.Button()
        Me.btBS = New System.Windows.Forms.Button()
        Me.bt3 = New System.Windows.Forms.Button()
        Me.bt2 = New System.Windows.Forms.Button()
        Me.bt1 = New System.Windows.Forms.Button()
        Me.btCE = New System.Windows.Forms.Button()
        Me.bt6 = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtA = New System.Windows.Forms.TextBox()
        Me.btX3toX = New System.Windows.Forms.Button()
        Me.bt5 = New System.Windows.Forms.Button()
        Me.bt4 = New System.Windows.Forms.Button()
        Me.btC = New System.Windows.Forms.Button()
        Me.bt9 = New System.Windows.Forms.Button()
        Me.bt8 = New System.Windows.Forms.Button()
        Me.bt7 = New System.Windows.Forms.Button()
        Me.rbC = New System.Windows.Forms.RadioButton()
        Me.txtC = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.rbB = New System.Windows.Forms.RadioButton()
        Me.txtB = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.rbA = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rbD = New System.Windows.Forms.RadioButton()
        Me.txtD = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblX3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btX2toX
        '
        Me.btX2toX.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btX2toX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btX2toX.Location = New System.Drawing.Point(359, 214)
        Me.btX2toX.Name = "btX2toX"
        Me.btX2toX.Size = New System.Drawing.Size(55, 22)
        Me.btX2toX.TabIndex = 63
        Me.btX2toX.Text = "X2 > X"
        Me.ToolTip.SetToolTip(Me.btX2toX, "Übergibt X2 an den Hauptrechner")
        Me.btX2toX.UseVisualStyleBackColor = False
        '
        'btX1toX
        '
        Me.btX1toX.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btX1toX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btX1toX.Location = New System.Drawing.Point(292, 214)
        Me.btX1toX.Name = "btX1toX"
        Me.btX1toX.Size = New System.Drawing.Size(55, 22)
        Me.btX1toX.TabIndex = 62
        Me.btX1toX.Text = "X1 > X"
        Me.ToolTip.SetToolTip(Me.btX1toX, "Übergibt X1 an den Hauptrechner")
        Me.btX1toX.UseVisualStyleBackColor = False
        '
        'lblX2
        '
        Me.lblX2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblX2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblX2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX2.Location = New System.Drawing.Point(193, 162)
        Me.lblX2.Name = "lblX2"
        Me.lblX2.Size = New System.Drawing.Size(288, 15)
        Me.lblX2.TabIndex = 61
        '
        'lblX1
        '
        Me.lblX1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblX1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblX1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX1.Location = New System.Drawing.Point(193, 136)
        Me.lblX1.Name = "lblX1"
        Me.lblX1.Size = New System.Drawing.Size(288, 16)
        Me.lblX1.TabIndex = 60
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(169, 162)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 15)
        Me.Label6.TabIndex = 59
        Me.Label6.Text = "X2="
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(169, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 15)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "X1="
        '
        'btBerechnen
        '
        Me.btBerechnen.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btBerechnen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btBerechnen.Location = New System.Drawing.Point(130, 214)
        Me.btBerechnen.Name = "btBerechnen"
        Me.btBerechnen.Size = New System.Drawing.Size(150, 22)
        Me.btBerechnen.TabIndex = 57
        Me.btBerechnen.Text = "Berechnen"
        Me.ToolTip.SetToolTip(Me.btBerechnen, "Startet die Berechnung")
        Me.btBerechnen.UseVisualStyleBackColor = False
        '
        'btPM
        '
        Me.btPM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btPM.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPM.Location = New System.Drawing.Point(91, 214)
        Me.btPM.Name = "btPM"
        Me.btPM.Size = New System.Drawing.Size(33, 22)
        Me.btPM.TabIndex = 56
        Me.btPM.Text = "±"
        Me.ToolTip.SetToolTip(Me.btPM, "Wechselt das Vorzeichen des aktivierten Koeffizienten")
        Me.btPM.UseVisualStyleBackColor = False
        '
        'btKomma
        '
        Me.btKomma.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btKomma.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btKomma.Location = New System.Drawing.Point(52, 214)
        Me.btKomma.Name = "btKomma"
        Me.btKomma.Size = New System.Drawing.Size(33, 22)
        Me.btKomma.TabIndex = 55
        Me.btKomma.Text = ","
        Me.btKomma.UseVisualStyleBackColor = False
        '
        'bt0
        '
        Me.bt0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt0.Location = New System.Drawing.Point(14, 214)
        Me.bt0.Name = "bt0"
        Me.bt0.Size = New System.Drawing.Size(33, 22)
        Me.bt0.TabIndex = 54
        Me.bt0.Text = "0"
        Me.bt0.UseVisualStyleBackColor = False
        '
        'btBS
        '
        Me.btBS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btBS.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btBS.Location = New System.Drawing.Point(130, 186)
        Me.btBS.Name = "btBS"
        Me.btBS.Size = New System.Drawing.Size(33, 22)
        Me.btBS.TabIndex = 53
        Me.btBS.Text = "BS"
        Me.btBS.UseVisualStyleBackColor = False
        '
        'bt3
        '
        Me.bt3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt3.Location = New System.Drawing.Point(91, 186)
        Me.bt3.Name = "bt3"
        Me.bt3.Size = New System.Drawing.Size(33, 22)
        Me.bt3.TabIndex = 52
        Me.bt3.Text = "3"
        Me.bt3.UseVisualStyleBackColor = False
        '
        'bt2
        '
        Me.bt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2.Location = New System.Drawing.Point(52, 186)
        Me.bt2.Name = "bt2"
        Me.bt2.Size = New System.Drawing.Size(33, 22)
        Me.bt2.TabIndex = 51
        Me.bt2.Text = "2"
        Me.bt2.UseVisualStyleBackColor = False
        '
        'bt1
        '
        Me.bt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt1.Location = New System.Drawing.Point(14, 186)
        Me.bt1.Name = "bt1"
        Me.bt1.Size = New System.Drawing.Size(33, 22)
        Me.bt1.TabIndex = 50
        Me.bt1.Text = "1"
        Me.bt1.UseVisualStyleBackColor = False
        '
        'btCE
        '
        Me.btCE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btCE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCE.Location = New System.Drawing.Point(130, 158)
        Me.btCE.Name = "btCE"
        Me.btCE.Size = New System.Drawing.Size(33, 22)
        Me.btCE.TabIndex = 49
        Me.btCE.Text = "CE"
        Me.btCE.UseVisualStyleBackColor = False
        '
        'bt6
        '
        Me.bt6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt6.Location = New System.Drawing.Point(91, 158)
        Me.bt6.Name = "bt6"
        Me.bt6.Size = New System.Drawing.Size(33, 22)
        Me.bt6.TabIndex = 48
        Me.bt6.Text = "6"
        Me.bt6.UseVisualStyleBackColor = False
        '
        'txtA
        '
        Me.txtA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA.Location = New System.Drawing.Point(52, 31)
        Me.txtA.Name = "txtA"
        Me.txtA.Size = New System.Drawing.Size(111, 21)
        Me.txtA.TabIndex = 34
        Me.ToolTip.SetToolTip(Me.txtA, "A<>0")
        '
        'btX3toX
        '
        Me.btX3toX.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btX3toX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btX3toX.Location = New System.Drawing.Point(426, 214)
        Me.btX3toX.Name = "btX3toX"
        Me.btX3toX.Size = New System.Drawing.Size(55, 22)
        Me.btX3toX.TabIndex = 69
        Me.btX3toX.Text = "X3 > X"
        Me.ToolTip.SetToolTip(Me.btX3toX, "Übergibt X3 an den Hauptrechner")
        Me.btX3toX.UseVisualStyleBackColor = False
        '
        'bt5
        '
        Me.bt5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt5.Location = New System.Drawing.Point(52, 158)
        Me.bt5.Name = "bt5"
        Me.bt5.Size = New System.Drawing.Size(33, 22)
        Me.bt5.TabIndex = 47
        Me.bt5.Text = "5"
        Me.bt5.UseVisualStyleBackColor = False
        '
        'bt4
        '
        Me.bt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt4.Location = New System.Drawing.Point(14, 158)
        Me.bt4.Name = "bt4"
        Me.bt4.Size = New System.Drawing.Size(33, 22)
        Me.bt4.TabIndex = 46
        Me.bt4.Text = "4"
        Me.bt4.UseVisualStyleBackColor = False
        '
        'btC
        '
        Me.btC.BackColor = System.Drawing.Color.Red
        Me.btC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btC.Location = New System.Drawing.Point(130, 130)
        Me.btC.Name = "btC"
        Me.btC.Size = New System.Drawing.Size(33, 22)
        Me.btC.TabIndex = 45
        Me.btC.Text = "C"
        Me.btC.UseVisualStyleBackColor = False
        '
        'bt9
        '
        Me.bt9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt9.Location = New System.Drawing.Point(91, 130)
        Me.bt9.Name = "bt9"
        Me.bt9.Size = New System.Drawing.Size(33, 22)
        Me.bt9.TabIndex = 44
        Me.bt9.Text = "9"
        Me.bt9.UseVisualStyleBackColor = False
        '
        'bt8
        '
        Me.bt8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt8.Location = New System.Drawing.Point(52, 130)
        Me.bt8.Name = "bt8"
        Me.bt8.Size = New System.Drawing.Size(33, 22)
        Me.bt8.TabIndex = 43
        Me.bt8.Text = "8"
        Me.bt8.UseVisualStyleBackColor = False
        '
        'bt7
        '
        Me.bt7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt7.Location = New System.Drawing.Point(14, 130)
        Me.bt7.Name = "bt7"
        Me.bt7.Size = New System.Drawing.Size(33, 22)
        Me.bt7.TabIndex = 42
        Me.bt7.Text = "7"
        Me.bt7.UseVisualStyleBackColor = False
        '
        'rbC
        '
        Me.rbC.AutoSize = True
        Me.rbC.Location = New System.Drawing.Point(10, 83)
        Me.rbC.Name = "rbC"
        Me.rbC.Size = New System.Drawing.Size(14, 13)
        Me.rbC.TabIndex = 41
        Me.rbC.UseVisualStyleBackColor = True
        '
        'txtC
        '
        Me.txtC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC.Location = New System.Drawing.Point(52, 79)
        Me.txtC.Name = "txtC"
        Me.txtC.Size = New System.Drawing.Size(111, 21)
        Me.txtC.TabIndex = 40
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(26, 82)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 15)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "C="
        '
        'rbB
        '
        Me.rbB.AutoSize = True
        Me.rbB.Location = New System.Drawing.Point(10, 59)
        Me.rbB.Name = "rbB"
        Me.rbB.Size = New System.Drawing.Size(14, 13)
        Me.rbB.TabIndex = 38
        Me.rbB.UseVisualStyleBackColor = True
        '
        'txtB
        '
        Me.txtB.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB.Location = New System.Drawing.Point(52, 55)
        Me.txtB.Name = "txtB"
        Me.txtB.Size = New System.Drawing.Size(111, 21)
        Me.txtB.TabIndex = 37
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(26, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 15)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "B="
        '
        'rbA
        '
        Me.rbA.AutoSize = True
        Me.rbA.Checked = True
        Me.rbA.Location = New System.Drawing.Point(10, 35)
        Me.rbA.Name = "rbA"
        Me.rbA.Size = New System.Drawing.Size(14, 13)
        Me.rbA.TabIndex = 35
        Me.rbA.TabStop = True
        Me.rbA.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(26, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 15)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "A="
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(480, 23)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Lösungen der kubischen Gleichung   A*x³ + B*x² + C*x + D = 0"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rbD
        '
        Me.rbD.AutoSize = True
        Me.rbD.Location = New System.Drawing.Point(10, 107)
        Me.rbD.Name = "rbD"
        Me.rbD.Size = New System.Drawing.Size(14, 13)
        Me.rbD.TabIndex = 66
        Me.rbD.UseVisualStyleBackColor = True
        '
        'txtD
        '
        Me.txtD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtD.Location = New System.Drawing.Point(52, 103)
        Me.txtD.Name = "txtD"
        Me.txtD.Size = New System.Drawing.Size(111, 21)
        Me.txtD.TabIndex = 65
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(26, 106)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(22, 15)
        Me.Label7.TabIndex = 64
        Me.Label7.Text = "D="
        '
        'lblX3
        '
        Me.lblX3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblX3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblX3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX3.Location = New System.Drawing.Point(193, 189)
        Me.lblX3.Name = "lblX3"
        Me.lblX3.Size = New System.Drawing.Size(288, 15)
        Me.lblX3.TabIndex = 68
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(169, 189)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 15)
        Me.Label9.TabIndex = 67
        Me.Label9.Text = "X3="
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = My.Resources.Resources.Rechner1
        Me.PictureBox1.Location = New System.Drawing.Point(421, 40)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 70
        Me.PictureBox1.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.Location = New System.Drawing.Point(421, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 14)
        Me.Label8.TabIndex = 71
        Me.Label8.Text = "© SELVIRIO"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.Location = New System.Drawing.Point(438, 98)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 14)
        Me.Label10.TabIndex = 72
        Me.Label10.Text = "2017"
        '
        'frmKubiGlei
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 244)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btX3toX)
        Me.Controls.Add(Me.lblX3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.rbD)
        Me.Controls.Add(Me.txtD)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btX2toX)
        Me.Controls.Add(Me.btX1toX)
        Me.Controls.Add(Me.lblX2)
        Me.Controls.Add(Me.lblX1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btBerechnen)
        Me.Controls.Add(Me.btPM)
        Me.Controls.Add(Me.btKomma)
        Me.Controls.Add(Me.bt0)
        Me.Controls.Add(Me.btBS)
        Me.Controls.Add(Me.bt3)
        Me.Controls.Add(Me.bt2)
        Me.Controls.Add(Me.bt1)
        Me.Controls.Add(Me.btCE)
        Me.Controls.Add(Me.bt6)
        Me.Controls.Add(Me.bt5)
        Me.Controls.Add(Me.bt4)
        Me.Controls.Add(Me.btC)
        Me.Controls.Add(Me.bt9)
        Me.Controls.Add(Me.bt8)
        Me.Controls.Add(Me.bt7)
        Me.Controls.Add(Me.rbC)
        Me.Controls.Add(Me.txtC)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.rbB)
        Me.Controls.Add(Me.txtB)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.rbA)
        Me.Controls.Add(Me.txtA)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmKubiGlei"
        Me.Text = "Lösung kubischer Gleichungen"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btX2toX As System.Windows.Forms.Button
    Friend WithEvents btX1toX As System.Windows.Forms.Button
    Friend WithEvents lblX2 As System.Windows.Forms.Label
    Friend WithEvents lblX1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btBerechnen As System.Windows.Forms.Button
    Friend WithEvents btPM As System.Windows.Forms.Button
    Friend WithEvents btKomma As System.Windows.Forms.Button
    Friend WithEvents bt0 As System.Windows.Forms.Button
    Friend WithEvents btBS As System.Windows.Forms.Button
    Friend WithEvents bt3 As System.Windows.Forms.Button
    Friend WithEvents bt2 As System.Windows.Forms.Button
    Friend WithEvents bt1 As System.Windows.Forms.Button
    Friend WithEvents btCE As System.Windows.Forms.Button
    Friend WithEvents bt6 As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents bt5 As System.Windows.Forms.Button
    Friend WithEvents bt4 As System.Windows.Forms.Button
    Friend WithEvents btC As System.Windows.Forms.Button
    Friend WithEvents bt9 As System.Windows.Forms.Button
    Friend WithEvents bt8 As System.Windows.Forms.Button
    Friend WithEvents bt7 As System.Windows.Forms.Button
    Friend WithEvents rbC As System.Windows.Forms.RadioButton
    Friend WithEvents txtC As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents rbB As System.Windows.Forms.RadioButton
    Friend WithEvents txtB As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents rbA As System.Windows.Forms.RadioButton
    Friend WithEvents txtA As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rbD As System.Windows.Forms.RadioButton
    Friend WithEvents txtD As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblX3 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btX3toX As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
