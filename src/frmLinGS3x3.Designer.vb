Partial Class frmLinGS3x3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLinGS3x3))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtA11 = New System.Windows.Forms.TextBox()
        Me.txtA12 = New System.Windows.Forms.TextBox()
        Me.txtA13 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtB1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtX = New System.Windows.Forms.TextBox()
        Me.txtY = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtB2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtA23 = New System.Windows.Forms.TextBox()
        Me.txtA22 = New System.Windows.Forms.TextBox()
        Me.txtA21 = New System.Windows.Forms.TextBox()
        Me.txtZ = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtB3 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtA33 = New System.Windows.Forms.TextBox()
        Me.txtA32 = New System.Windows.Forms.TextBox()
        Me.txtA31 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btC = New System.Windows.Forms.Button()
        Me.btStart = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblA223 = New System.Windows.Forms.Label()
        Me.lblA323 = New System.Windows.Forms.Label()
        Me.lblA333 = New System.Windows.Forms.Label()
        Me.lblA233 = New System.Windows.Forms.Label()
        Me.lblAA110 = New System.Windows.Forms.Label()
        Me.lblAA210 = New System.Windows.Forms.Label()
        Me.lblA334 = New System.Windows.Forms.Label()
        Me.lblA133 = New System.Windows.Forms.Label()
        Me.lblA324 = New System.Windows.Forms.Label()
        Me.lblA123 = New System.Windows.Forms.Label()
        Me.lblAA310 = New System.Windows.Forms.Label()
        Me.lblA234 = New System.Windows.Forms.Label()
        Me.lblA134 = New System.Windows.Forms.Label()
        Me.lblA224 = New System.Windows.Forms.Label()
        Me.lblA124 = New System.Windows.Forms.Label()
        Me.lblAA320 = New System.Windows.Forms.Label()
        Me.lblA236 = New System.Windows.Forms.Label()
        Me.lblA136 = New System.Windows.Forms.Label()
        Me.lblA215 = New System.Windows.Forms.Label()
        Me.lblA115 = New System.Windows.Forms.Label()
        Me.lblAA220 = New System.Windows.Forms.Label()
        Me.lblA336 = New System.Windows.Forms.Label()
        Me.lblA135 = New System.Windows.Forms.Label()
        Me.lblA315 = New System.Windows.Forms.Label()
        Me.lblA114 = New System.Windows.Forms.Label()
        Me.lblAA120 = New System.Windows.Forms.Label()
        Me.lblA335 = New System.Windows.Forms.Label()
        Me.lblA235 = New System.Windows.Forms.Label()
        Me.lblA314 = New System.Windows.Forms.Label()
        Me.lblA214 = New System.Windows.Forms.Label()
        Me.lblAA330 = New System.Windows.Forms.Label()
        Me.lblA226 = New System.Windows.Forms.Label()
        Me.lblA126 = New System.Windows.Forms.Label()
        Me.lblA217 = New System.Windows.Forms.Label()
        Me.lblA117 = New System.Windows.Forms.Label()
        Me.lblAA230 = New System.Windows.Forms.Label()
        Me.lblA326 = New System.Windows.Forms.Label()
        Me.lblA125 = New System.Windows.Forms.Label()
        Me.lblA317 = New System.Windows.Forms.Label()
        Me.lblA116 = New System.Windows.Forms.Label()
        Me.lblAA130 = New System.Windows.Forms.Label()
        Me.lblA325 = New System.Windows.Forms.Label()
        Me.lblA225 = New System.Windows.Forms.Label()
        Me.lblA316 = New System.Windows.Forms.Label()
        Me.lblA216 = New System.Windows.Forms.Label()
        Me.lblA111 = New System.Windows.Forms.Label()
        Me.lblA310 = New System.Windows.Forms.Label()
        Me.lblAA111 = New System.Windows.Forms.Label()
        Me.lblA210 = New System.Windows.Forms.Label()
        Me.lblA110 = New System.Windows.Forms.Label()
        Me.lblA320 = New System.Windows.Forms.Label()
        Me.lblA220 = New System.Windows.Forms.Label()
        Me.lblA120 = New System.Windows.Forms.Label()
        Me.lblA330 = New System.Windows.Forms.Label()
        Me.lblA230 = New System.Windows.Forms.Label()
        Me.lblA130 = New System.Windows.Forms.Label()
        Me.lblA211 = New System.Windows.Forms.Label()
        Me.lblAA211 = New System.Windows.Forms.Label()
        Me.lblA311 = New System.Windows.Forms.Label()
        Me.lblAA311 = New System.Windows.Forms.Label()
        Me.lblD0 = New System.Windows.Forms.Label()
        Me.lblDX0 = New System.Windows.Forms.Label()
        Me.lblB31 = New System.Windows.Forms.Label()
        Me.lblAA312 = New System.Windows.Forms.Label()
        Me.lblB21 = New System.Windows.Forms.Label()
        Me.lblAA212 = New System.Windows.Forms.Label()
        Me.lblA331 = New System.Windows.Forms.Label()
        Me.lblA231 = New System.Windows.Forms.Label()
        Me.lblA131 = New System.Windows.Forms.Label()
        Me.lblA321 = New System.Windows.Forms.Label()
        Me.lblA221 = New System.Windows.Forms.Label()
        Me.lblA121 = New System.Windows.Forms.Label()
        Me.lblB11 = New System.Windows.Forms.Label()
        Me.lblB30 = New System.Windows.Forms.Label()
        Me.lblAA112 = New System.Windows.Forms.Label()
        Me.lblB20 = New System.Windows.Forms.Label()
        Me.lblB10 = New System.Windows.Forms.Label()
        Me.lblDY0 = New System.Windows.Forms.Label()
        Me.lblB33 = New System.Windows.Forms.Label()
        Me.lblAA321 = New System.Windows.Forms.Label()
        Me.lblB23 = New System.Windows.Forms.Label()
        Me.lblAA221 = New System.Windows.Forms.Label()
        Me.lblA332 = New System.Windows.Forms.Label()
        Me.lblA232 = New System.Windows.Forms.Label()
        Me.lblA132 = New System.Windows.Forms.Label()
        Me.lblB32 = New System.Windows.Forms.Label()
        Me.lblB22 = New System.Windows.Forms.Label()
        Me.lblB12 = New System.Windows.Forms.Label()
        Me.lblB13 = New System.Windows.Forms.Label()
        Me.lblA312 = New System.Windows.Forms.Label()
        Me.lblAA121 = New System.Windows.Forms.Label()
        Me.lblA212 = New System.Windows.Forms.Label()
        Me.lblA112 = New System.Windows.Forms.Label()
        Me.lblDZ0 = New System.Windows.Forms.Label()
        Me.lblB35 = New System.Windows.Forms.Label()
        Me.lblAA331 = New System.Windows.Forms.Label()
        Me.lblB25 = New System.Windows.Forms.Label()
        Me.lblAA231 = New System.Windows.Forms.Label()
        Me.lblB34 = New System.Windows.Forms.Label()
        Me.lblB24 = New System.Windows.Forms.Label()
        Me.lblB14 = New System.Windows.Forms.Label()
        Me.lblA322 = New System.Windows.Forms.Label()
        Me.lblA222 = New System.Windows.Forms.Label()
        Me.lblA122 = New System.Windows.Forms.Label()
        Me.lblB15 = New System.Windows.Forms.Label()
        Me.lblA313 = New System.Windows.Forms.Label()
        Me.lblAA131 = New System.Windows.Forms.Label()
        Me.lblA213 = New System.Windows.Forms.Label()
        Me.lblA113 = New System.Windows.Forms.Label()
        Me.lblDX1 = New System.Windows.Forms.Label()
        Me.lblD1 = New System.Windows.Forms.Label()
        Me.lblX = New System.Windows.Forms.Label()
        Me.lblY = New System.Windows.Forms.Label()
        Me.lblD2 = New System.Windows.Forms.Label()
        Me.lblDY1 = New System.Windows.Forms.Label()
        Me.lblZ = New System.Windows.Forms.Label()
        Me.lblD3 = New System.Windows.Forms.Label()
        Me.lblDZ1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.btHelp = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 2)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(512, 35)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Bitte geben Sie in die einzelnen Felder die Koeffizienten mit Vorzeichen ein. Dez" & _
    "imaltrenner ist das Komma!"
        '
        'txtA11
        '
        Me.txtA11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtA11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA11.Location = New System.Drawing.Point(10, 40)
        Me.txtA11.Name = "txtA11"
        Me.txtA11.Size = New System.Drawing.Size(102, 22)
        Me.txtA11.TabIndex = 1
        Me.ToolTip.SetToolTip(Me.txtA11, "a11")
        '
        'txtA12
        '
        Me.txtA12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtA12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA12.Location = New System.Drawing.Point(144, 40)
        Me.txtA12.Name = "txtA12"
        Me.txtA12.Size = New System.Drawing.Size(102, 22)
        Me.txtA12.TabIndex = 2
        Me.ToolTip.SetToolTip(Me.txtA12, "a12")
        '
        'txtA13
        '
        Me.txtA13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtA13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA13.Location = New System.Drawing.Point(280, 40)
        Me.txtA13.Name = "txtA13"
        Me.txtA13.Size = New System.Drawing.Size(102, 22)
        Me.txtA13.TabIndex = 3
        Me.ToolTip.SetToolTip(Me.txtA13, "a13")
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(112, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 18)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = " x + "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(247, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 18)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = " y + "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(382, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 18)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = " z = "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtB1
        '
        Me.txtB1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtB1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB1.Location = New System.Drawing.Point(416, 41)
        Me.txtB1.Name = "txtB1"
        Me.txtB1.Size = New System.Drawing.Size(102, 22)
        Me.txtB1.TabIndex = 4
        Me.ToolTip.SetToolTip(Me.txtB1, "b1")
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(522, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 18)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Lösung:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(587, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 18)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = " x = "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtX
        '
        Me.txtX.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX.Location = New System.Drawing.Point(626, 41)
        Me.txtX.Name = "txtX"
        Me.txtX.Size = New System.Drawing.Size(149, 22)
        Me.txtX.TabIndex = 10
        Me.ToolTip.SetToolTip(Me.txtX, "X")
        '
        'txtY
        '
        Me.txtY.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtY.Location = New System.Drawing.Point(626, 66)
        Me.txtY.Name = "txtY"
        Me.txtY.Size = New System.Drawing.Size(149, 22)
        Me.txtY.TabIndex = 20
        Me.ToolTip.SetToolTip(Me.txtY, "Y")
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(587, 65)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 18)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = " y = "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtB2
        '
        Me.txtB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtB2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB2.Location = New System.Drawing.Point(416, 66)
        Me.txtB2.Name = "txtB2"
        Me.txtB2.Size = New System.Drawing.Size(102, 22)
        Me.txtB2.TabIndex = 8
        Me.ToolTip.SetToolTip(Me.txtB2, "b2")
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(382, 66)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 18)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = " z = "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(247, 66)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 18)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = " y + "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(112, 66)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 18)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = " x + "
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtA23
        '
        Me.txtA23.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtA23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA23.Location = New System.Drawing.Point(280, 65)
        Me.txtA23.Name = "txtA23"
        Me.txtA23.Size = New System.Drawing.Size(102, 22)
        Me.txtA23.TabIndex = 7
        Me.ToolTip.SetToolTip(Me.txtA23, "a23")
        '
        'txtA22
        '
        Me.txtA22.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtA22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA22.Location = New System.Drawing.Point(144, 65)
        Me.txtA22.Name = "txtA22"
        Me.txtA22.Size = New System.Drawing.Size(102, 22)
        Me.txtA22.TabIndex = 6
        Me.ToolTip.SetToolTip(Me.txtA22, "a22")
        '
        'txtA21
        '
        Me.txtA21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtA21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA21.Location = New System.Drawing.Point(10, 65)
        Me.txtA21.Name = "txtA21"
        Me.txtA21.Size = New System.Drawing.Size(102, 22)
        Me.txtA21.TabIndex = 5
        Me.ToolTip.SetToolTip(Me.txtA21, "a21")
        '
        'txtZ
        '
        Me.txtZ.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtZ.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZ.Location = New System.Drawing.Point(626, 90)
        Me.txtZ.Name = "txtZ"
        Me.txtZ.Size = New System.Drawing.Size(149, 22)
        Me.txtZ.TabIndex = 30
        Me.ToolTip.SetToolTip(Me.txtZ, "Z")
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(587, 89)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 18)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = " z = "
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtB3
        '
        Me.txtB3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtB3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB3.Location = New System.Drawing.Point(416, 90)
        Me.txtB3.Name = "txtB3"
        Me.txtB3.Size = New System.Drawing.Size(102, 22)
        Me.txtB3.TabIndex = 12
        Me.ToolTip.SetToolTip(Me.txtB3, "b3")
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(382, 90)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 18)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = " z = "
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(247, 90)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 18)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = " y + "
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(112, 90)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(32, 18)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = " x + "
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtA33
        '
        Me.txtA33.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtA33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA33.Location = New System.Drawing.Point(280, 89)
        Me.txtA33.Name = "txtA33"
        Me.txtA33.Size = New System.Drawing.Size(102, 22)
        Me.txtA33.TabIndex = 11
        Me.ToolTip.SetToolTip(Me.txtA33, "a33")
        '
        'txtA32
        '
        Me.txtA32.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtA32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA32.Location = New System.Drawing.Point(144, 89)
        Me.txtA32.Name = "txtA32"
        Me.txtA32.Size = New System.Drawing.Size(102, 22)
        Me.txtA32.TabIndex = 10
        Me.ToolTip.SetToolTip(Me.txtA32, "a32")
        '
        'txtA31
        '
        Me.txtA31.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtA31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA31.Location = New System.Drawing.Point(10, 89)
        Me.txtA31.Name = "txtA31"
        Me.txtA31.Size = New System.Drawing.Size(102, 22)
        Me.txtA31.TabIndex = 9
        Me.ToolTip.SetToolTip(Me.txtA31, "a31")
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 111)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(119, 18)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "Lösungsweg:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btC
        '
        Me.btC.BackColor = System.Drawing.Color.Red
        Me.btC.Location = New System.Drawing.Point(780, 39)
        Me.btC.Name = "btC"
        Me.btC.Size = New System.Drawing.Size(78, 24)
        Me.btC.TabIndex = 32
        Me.btC.Text = "C"
        Me.ToolTip.SetToolTip(Me.btC, "Löscht alle Eingabenfelder, die Resultate und setzt die Determinanten zurück.")
        Me.btC.UseVisualStyleBackColor = False
        '
        'btStart
        '
        Me.btStart.BackColor = System.Drawing.Color.Lime
        Me.btStart.Location = New System.Drawing.Point(780, 89)
        Me.btStart.Name = "btStart"
        Me.btStart.Size = New System.Drawing.Size(78, 24)
        Me.btStart.TabIndex = 33
        Me.btStart.Text = "Start"
        Me.ToolTip.SetToolTip(Me.btStart, "Startet die Berechnung")
        Me.btStart.UseVisualStyleBackColor = False
        '
        'lblA223
        '
        Me.lblA223.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA223.Location = New System.Drawing.Point(66, 156)
        Me.lblA223.Name = "lblA223"
        Me.lblA223.Size = New System.Drawing.Size(59, 14)
        Me.lblA223.TabIndex = 37
        Me.lblA223.Text = "a22"
        Me.lblA223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA223, "a22")
        '
        'lblA323
        '
        Me.lblA323.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA323.Location = New System.Drawing.Point(65, 179)
        Me.lblA323.Name = "lblA323"
        Me.lblA323.Size = New System.Drawing.Size(59, 14)
        Me.lblA323.TabIndex = 38
        Me.lblA323.Text = "a32"
        Me.lblA323.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA323, "a32")
        '
        'lblA333
        '
        Me.lblA333.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA333.Location = New System.Drawing.Point(132, 179)
        Me.lblA333.Name = "lblA333"
        Me.lblA333.Size = New System.Drawing.Size(59, 14)
        Me.lblA333.TabIndex = 40
        Me.lblA333.Text = "a33"
        Me.lblA333.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA333, "a33")
        '
        'lblA233
        '
        Me.lblA233.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA233.Location = New System.Drawing.Point(133, 156)
        Me.lblA233.Name = "lblA233"
        Me.lblA233.Size = New System.Drawing.Size(59, 14)
        Me.lblA233.TabIndex = 39
        Me.lblA233.Text = "a23"
        Me.lblA233.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA233, "a23")
        '
        'lblAA110
        '
        Me.lblAA110.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAA110.Location = New System.Drawing.Point(220, 166)
        Me.lblAA110.Name = "lblAA110"
        Me.lblAA110.Size = New System.Drawing.Size(59, 14)
        Me.lblAA110.TabIndex = 43
        Me.lblAA110.Text = "A11"
        Me.lblAA110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.lblAA110, "A11 =+ ( a22 * a33 - a23 * a32)")
        '
        'lblAA210
        '
        Me.lblAA210.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAA210.Location = New System.Drawing.Point(505, 166)
        Me.lblAA210.Name = "lblAA210"
        Me.lblAA210.Size = New System.Drawing.Size(59, 14)
        Me.lblAA210.TabIndex = 52
        Me.lblAA210.Text = "A21"
        Me.lblAA210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.lblAA210, "A21 = -(a12 * a33 - a13 * a32)")
        '
        'lblA334
        '
        Me.lblA334.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA334.Location = New System.Drawing.Point(417, 179)
        Me.lblA334.Name = "lblA334"
        Me.lblA334.Size = New System.Drawing.Size(59, 14)
        Me.lblA334.TabIndex = 49
        Me.lblA334.Text = "a33"
        Me.lblA334.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA334, "a33")
        '
        'lblA133
        '
        Me.lblA133.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA133.Location = New System.Drawing.Point(418, 156)
        Me.lblA133.Name = "lblA133"
        Me.lblA133.Size = New System.Drawing.Size(59, 14)
        Me.lblA133.TabIndex = 48
        Me.lblA133.Text = "a13"
        Me.lblA133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA133, "a13")
        '
        'lblA324
        '
        Me.lblA324.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA324.Location = New System.Drawing.Point(350, 179)
        Me.lblA324.Name = "lblA324"
        Me.lblA324.Size = New System.Drawing.Size(59, 14)
        Me.lblA324.TabIndex = 47
        Me.lblA324.Text = "a32"
        Me.lblA324.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA324, "a32")
        '
        'lblA123
        '
        Me.lblA123.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA123.Location = New System.Drawing.Point(351, 156)
        Me.lblA123.Name = "lblA123"
        Me.lblA123.Size = New System.Drawing.Size(59, 14)
        Me.lblA123.TabIndex = 46
        Me.lblA123.Text = "a12"
        Me.lblA123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA123, "a12")
        '
        'lblAA310
        '
        Me.lblAA310.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAA310.Location = New System.Drawing.Point(793, 166)
        Me.lblAA310.Name = "lblAA310"
        Me.lblAA310.Size = New System.Drawing.Size(59, 14)
        Me.lblAA310.TabIndex = 61
        Me.lblAA310.Text = "A31"
        Me.lblAA310.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.lblAA310, "A31 = +(a12 * a23 - a13 * a22)")
        '
        'lblA234
        '
        Me.lblA234.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA234.Location = New System.Drawing.Point(705, 179)
        Me.lblA234.Name = "lblA234"
        Me.lblA234.Size = New System.Drawing.Size(59, 14)
        Me.lblA234.TabIndex = 58
        Me.lblA234.Text = "a23"
        Me.lblA234.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA234, "a23")
        '
        'lblA134
        '
        Me.lblA134.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA134.Location = New System.Drawing.Point(706, 156)
        Me.lblA134.Name = "lblA134"
        Me.lblA134.Size = New System.Drawing.Size(59, 14)
        Me.lblA134.TabIndex = 57
        Me.lblA134.Text = "a13"
        Me.lblA134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA134, "a13")
        '
        'lblA224
        '
        Me.lblA224.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA224.Location = New System.Drawing.Point(638, 179)
        Me.lblA224.Name = "lblA224"
        Me.lblA224.Size = New System.Drawing.Size(59, 14)
        Me.lblA224.TabIndex = 56
        Me.lblA224.Text = "a22"
        Me.lblA224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA224, "a22")
        '
        'lblA124
        '
        Me.lblA124.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA124.Location = New System.Drawing.Point(639, 156)
        Me.lblA124.Name = "lblA124"
        Me.lblA124.Size = New System.Drawing.Size(59, 14)
        Me.lblA124.TabIndex = 55
        Me.lblA124.Text = "a12"
        Me.lblA124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA124, "a12")
        '
        'lblAA320
        '
        Me.lblAA320.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAA320.Location = New System.Drawing.Point(793, 235)
        Me.lblAA320.Name = "lblAA320"
        Me.lblAA320.Size = New System.Drawing.Size(59, 14)
        Me.lblAA320.TabIndex = 89
        Me.lblAA320.Text = "A32"
        Me.lblAA320.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.lblAA320, "A32 = - (a11 * a23 - a13 * a21)")
        '
        'lblA236
        '
        Me.lblA236.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA236.Location = New System.Drawing.Point(705, 248)
        Me.lblA236.Name = "lblA236"
        Me.lblA236.Size = New System.Drawing.Size(59, 14)
        Me.lblA236.TabIndex = 86
        Me.lblA236.Text = "a23"
        Me.lblA236.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA236, "a23")
        '
        'lblA136
        '
        Me.lblA136.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA136.Location = New System.Drawing.Point(706, 225)
        Me.lblA136.Name = "lblA136"
        Me.lblA136.Size = New System.Drawing.Size(59, 14)
        Me.lblA136.TabIndex = 85
        Me.lblA136.Text = "a13"
        Me.lblA136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA136, "a13")
        '
        'lblA215
        '
        Me.lblA215.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA215.Location = New System.Drawing.Point(638, 248)
        Me.lblA215.Name = "lblA215"
        Me.lblA215.Size = New System.Drawing.Size(59, 14)
        Me.lblA215.TabIndex = 84
        Me.lblA215.Text = "a21"
        Me.lblA215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA215, "a21")
        '
        'lblA115
        '
        Me.lblA115.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA115.Location = New System.Drawing.Point(639, 225)
        Me.lblA115.Name = "lblA115"
        Me.lblA115.Size = New System.Drawing.Size(59, 14)
        Me.lblA115.TabIndex = 83
        Me.lblA115.Text = "a11"
        Me.lblA115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA115, "a11")
        '
        'lblAA220
        '
        Me.lblAA220.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAA220.Location = New System.Drawing.Point(505, 235)
        Me.lblAA220.Name = "lblAA220"
        Me.lblAA220.Size = New System.Drawing.Size(59, 14)
        Me.lblAA220.TabIndex = 80
        Me.lblAA220.Text = "A22"
        Me.lblAA220.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.lblAA220, "A22 = +(a11 * a33 - a13 * a31)")
        '
        'lblA336
        '
        Me.lblA336.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA336.Location = New System.Drawing.Point(417, 248)
        Me.lblA336.Name = "lblA336"
        Me.lblA336.Size = New System.Drawing.Size(59, 14)
        Me.lblA336.TabIndex = 77
        Me.lblA336.Text = "a33"
        Me.lblA336.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA336, "a33")
        '
        'lblA135
        '
        Me.lblA135.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA135.Location = New System.Drawing.Point(418, 225)
        Me.lblA135.Name = "lblA135"
        Me.lblA135.Size = New System.Drawing.Size(59, 14)
        Me.lblA135.TabIndex = 76
        Me.lblA135.Text = "a13"
        Me.lblA135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA135, "a13")
        '
        'lblA315
        '
        Me.lblA315.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA315.Location = New System.Drawing.Point(350, 248)
        Me.lblA315.Name = "lblA315"
        Me.lblA315.Size = New System.Drawing.Size(59, 14)
        Me.lblA315.TabIndex = 75
        Me.lblA315.Text = "a31"
        Me.lblA315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA315, "a31")
        '
        'lblA114
        '
        Me.lblA114.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA114.Location = New System.Drawing.Point(351, 225)
        Me.lblA114.Name = "lblA114"
        Me.lblA114.Size = New System.Drawing.Size(59, 14)
        Me.lblA114.TabIndex = 74
        Me.lblA114.Text = "a11"
        Me.lblA114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA114, "a11")
        '
        'lblAA120
        '
        Me.lblAA120.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAA120.Location = New System.Drawing.Point(220, 235)
        Me.lblAA120.Name = "lblAA120"
        Me.lblAA120.Size = New System.Drawing.Size(59, 14)
        Me.lblAA120.TabIndex = 71
        Me.lblAA120.Text = "A12"
        Me.lblAA120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.lblAA120, "A12 = -(a21 * a33 - a23  * a31)")
        '
        'lblA335
        '
        Me.lblA335.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA335.Location = New System.Drawing.Point(132, 248)
        Me.lblA335.Name = "lblA335"
        Me.lblA335.Size = New System.Drawing.Size(59, 14)
        Me.lblA335.TabIndex = 68
        Me.lblA335.Text = "a33"
        Me.lblA335.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA335, "a33")
        '
        'lblA235
        '
        Me.lblA235.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA235.Location = New System.Drawing.Point(133, 225)
        Me.lblA235.Name = "lblA235"
        Me.lblA235.Size = New System.Drawing.Size(59, 14)
        Me.lblA235.TabIndex = 67
        Me.lblA235.Text = "a23"
        Me.lblA235.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA235, "a23")
        '
        'lblA314
        '
        Me.lblA314.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA314.Location = New System.Drawing.Point(65, 248)
        Me.lblA314.Name = "lblA314"
        Me.lblA314.Size = New System.Drawing.Size(59, 14)
        Me.lblA314.TabIndex = 66
        Me.lblA314.Text = "a31"
        Me.lblA314.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA314, "a31")
        '
        'lblA214
        '
        Me.lblA214.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA214.Location = New System.Drawing.Point(66, 225)
        Me.lblA214.Name = "lblA214"
        Me.lblA214.Size = New System.Drawing.Size(59, 14)
        Me.lblA214.TabIndex = 65
        Me.lblA214.Text = "a21"
        Me.lblA214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA214, "a21")
        '
        'lblAA330
        '
        Me.lblAA330.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAA330.Location = New System.Drawing.Point(793, 304)
        Me.lblAA330.Name = "lblAA330"
        Me.lblAA330.Size = New System.Drawing.Size(59, 14)
        Me.lblAA330.TabIndex = 117
        Me.lblAA330.Text = "A33"
        Me.lblAA330.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.lblAA330, "A33 = +(a11 * a22 - a12 * a21)")
        '
        'lblA226
        '
        Me.lblA226.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA226.Location = New System.Drawing.Point(705, 317)
        Me.lblA226.Name = "lblA226"
        Me.lblA226.Size = New System.Drawing.Size(59, 14)
        Me.lblA226.TabIndex = 114
        Me.lblA226.Text = "a22"
        Me.lblA226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA226, "a22")
        '
        'lblA126
        '
        Me.lblA126.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA126.Location = New System.Drawing.Point(706, 294)
        Me.lblA126.Name = "lblA126"
        Me.lblA126.Size = New System.Drawing.Size(59, 14)
        Me.lblA126.TabIndex = 113
        Me.lblA126.Text = "a12"
        Me.lblA126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA126, "a12")
        '
        'lblA217
        '
        Me.lblA217.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA217.Location = New System.Drawing.Point(638, 317)
        Me.lblA217.Name = "lblA217"
        Me.lblA217.Size = New System.Drawing.Size(59, 14)
        Me.lblA217.TabIndex = 112
        Me.lblA217.Text = "a21"
        Me.lblA217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA217, "a21")
        '
        'lblA117
        '
        Me.lblA117.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA117.Location = New System.Drawing.Point(639, 294)
        Me.lblA117.Name = "lblA117"
        Me.lblA117.Size = New System.Drawing.Size(59, 14)
        Me.lblA117.TabIndex = 111
        Me.lblA117.Text = "a11"
        Me.lblA117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA117, "a11")
        '
        'lblAA230
        '
        Me.lblAA230.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAA230.Location = New System.Drawing.Point(505, 304)
        Me.lblAA230.Name = "lblAA230"
        Me.lblAA230.Size = New System.Drawing.Size(59, 14)
        Me.lblAA230.TabIndex = 108
        Me.lblAA230.Text = "A23"
        Me.lblAA230.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.lblAA230, "A23 = -(a11 * a32 - a12 * a31)")
        '
        'lblA326
        '
        Me.lblA326.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA326.Location = New System.Drawing.Point(417, 317)
        Me.lblA326.Name = "lblA326"
        Me.lblA326.Size = New System.Drawing.Size(59, 14)
        Me.lblA326.TabIndex = 105
        Me.lblA326.Text = "a32"
        Me.lblA326.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA326, "a32")
        '
        'lblA125
        '
        Me.lblA125.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA125.Location = New System.Drawing.Point(418, 294)
        Me.lblA125.Name = "lblA125"
        Me.lblA125.Size = New System.Drawing.Size(59, 14)
        Me.lblA125.TabIndex = 104
        Me.lblA125.Text = "a12"
        Me.lblA125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA125, "a12")
        '
        'lblA317
        '
        Me.lblA317.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA317.Location = New System.Drawing.Point(350, 317)
        Me.lblA317.Name = "lblA317"
        Me.lblA317.Size = New System.Drawing.Size(59, 14)
        Me.lblA317.TabIndex = 103
        Me.lblA317.Text = "a31"
        Me.lblA317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA317, "a31")
        '
        'lblA116
        '
        Me.lblA116.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA116.Location = New System.Drawing.Point(351, 294)
        Me.lblA116.Name = "lblA116"
        Me.lblA116.Size = New System.Drawing.Size(59, 14)
        Me.lblA116.TabIndex = 102
        Me.lblA116.Text = "a11"
        Me.lblA116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA116, "a11")
        '
        'lblAA130
        '
        Me.lblAA130.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAA130.Location = New System.Drawing.Point(220, 304)
        Me.lblAA130.Name = "lblAA130"
        Me.lblAA130.Size = New System.Drawing.Size(59, 14)
        Me.lblAA130.TabIndex = 99
        Me.lblAA130.Text = "A13"
        Me.lblAA130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.lblAA130, "A13 = +(a21 * a32 - a22 * a31)")
        '
        'lblA325
        '
        Me.lblA325.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA325.Location = New System.Drawing.Point(132, 317)
        Me.lblA325.Name = "lblA325"
        Me.lblA325.Size = New System.Drawing.Size(59, 14)
        Me.lblA325.TabIndex = 96
        Me.lblA325.Text = "a32"
        Me.lblA325.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA325, "a32")
        '
        'lblA225
        '
        Me.lblA225.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA225.Location = New System.Drawing.Point(133, 294)
        Me.lblA225.Name = "lblA225"
        Me.lblA225.Size = New System.Drawing.Size(59, 14)
        Me.lblA225.TabIndex = 95
        Me.lblA225.Text = "a22"
        Me.lblA225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA225, "a22")
        '
        'lblA316
        '
        Me.lblA316.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA316.Location = New System.Drawing.Point(65, 317)
        Me.lblA316.Name = "lblA316"
        Me.lblA316.Size = New System.Drawing.Size(59, 14)
        Me.lblA316.TabIndex = 94
        Me.lblA316.Text = "a31"
        Me.lblA316.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA316, "a31")
        '
        'lblA216
        '
        Me.lblA216.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA216.Location = New System.Drawing.Point(66, 294)
        Me.lblA216.Name = "lblA216"
        Me.lblA216.Size = New System.Drawing.Size(59, 14)
        Me.lblA216.TabIndex = 93
        Me.lblA216.Text = "a21"
        Me.lblA216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA216, "a21")
        '
        'lblA111
        '
        Me.lblA111.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA111.Location = New System.Drawing.Point(269, 363)
        Me.lblA111.Name = "lblA111"
        Me.lblA111.Size = New System.Drawing.Size(59, 14)
        Me.lblA111.TabIndex = 126
        Me.lblA111.Text = "a11"
        Me.lblA111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA111, "a11")
        '
        'lblA310
        '
        Me.lblA310.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA310.Location = New System.Drawing.Point(46, 378)
        Me.lblA310.Name = "lblA310"
        Me.lblA310.Size = New System.Drawing.Size(59, 14)
        Me.lblA310.TabIndex = 123
        Me.lblA310.Text = "a31"
        Me.lblA310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA310, "a31")
        '
        'lblAA111
        '
        Me.lblAA111.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAA111.Location = New System.Drawing.Point(351, 363)
        Me.lblAA111.Name = "lblAA111"
        Me.lblAA111.Size = New System.Drawing.Size(59, 14)
        Me.lblAA111.TabIndex = 122
        Me.lblAA111.Text = "A11"
        Me.lblAA111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblAA111, "A11")
        '
        'lblA210
        '
        Me.lblA210.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA210.Location = New System.Drawing.Point(46, 361)
        Me.lblA210.Name = "lblA210"
        Me.lblA210.Size = New System.Drawing.Size(59, 14)
        Me.lblA210.TabIndex = 121
        Me.lblA210.Text = "a21"
        Me.lblA210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA210, "a21")
        '
        'lblA110
        '
        Me.lblA110.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA110.Location = New System.Drawing.Point(46, 344)
        Me.lblA110.Name = "lblA110"
        Me.lblA110.Size = New System.Drawing.Size(59, 14)
        Me.lblA110.TabIndex = 120
        Me.lblA110.Text = "a11"
        Me.lblA110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA110, "a11")
        '
        'lblA320
        '
        Me.lblA320.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA320.Location = New System.Drawing.Point(111, 379)
        Me.lblA320.Name = "lblA320"
        Me.lblA320.Size = New System.Drawing.Size(59, 14)
        Me.lblA320.TabIndex = 129
        Me.lblA320.Text = "a32"
        Me.lblA320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA320, "a32")
        '
        'lblA220
        '
        Me.lblA220.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA220.Location = New System.Drawing.Point(111, 362)
        Me.lblA220.Name = "lblA220"
        Me.lblA220.Size = New System.Drawing.Size(59, 14)
        Me.lblA220.TabIndex = 128
        Me.lblA220.Text = "a22"
        Me.lblA220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA220, "a22")
        '
        'lblA120
        '
        Me.lblA120.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA120.Location = New System.Drawing.Point(111, 345)
        Me.lblA120.Name = "lblA120"
        Me.lblA120.Size = New System.Drawing.Size(59, 14)
        Me.lblA120.TabIndex = 127
        Me.lblA120.Text = "a12"
        Me.lblA120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA120, "a12")
        '
        'lblA330
        '
        Me.lblA330.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA330.Location = New System.Drawing.Point(176, 379)
        Me.lblA330.Name = "lblA330"
        Me.lblA330.Size = New System.Drawing.Size(59, 14)
        Me.lblA330.TabIndex = 132
        Me.lblA330.Text = "a33"
        Me.lblA330.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA330, "a33")
        '
        'lblA230
        '
        Me.lblA230.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA230.Location = New System.Drawing.Point(176, 362)
        Me.lblA230.Name = "lblA230"
        Me.lblA230.Size = New System.Drawing.Size(59, 14)
        Me.lblA230.TabIndex = 131
        Me.lblA230.Text = "a23"
        Me.lblA230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA230, "a23")
        '
        'lblA130
        '
        Me.lblA130.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA130.Location = New System.Drawing.Point(176, 345)
        Me.lblA130.Name = "lblA130"
        Me.lblA130.Size = New System.Drawing.Size(59, 14)
        Me.lblA130.TabIndex = 130
        Me.lblA130.Text = "a13"
        Me.lblA130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA130, "a13")
        '
        'lblA211
        '
        Me.lblA211.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA211.Location = New System.Drawing.Point(437, 363)
        Me.lblA211.Name = "lblA211"
        Me.lblA211.Size = New System.Drawing.Size(59, 14)
        Me.lblA211.TabIndex = 137
        Me.lblA211.Text = "a21"
        Me.lblA211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA211, "a21")
        '
        'lblAA211
        '
        Me.lblAA211.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAA211.Location = New System.Drawing.Point(518, 363)
        Me.lblAA211.Name = "lblAA211"
        Me.lblAA211.Size = New System.Drawing.Size(59, 14)
        Me.lblAA211.TabIndex = 136
        Me.lblAA211.Text = "A21"
        Me.lblAA211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblAA211, "A21")
        '
        'lblA311
        '
        Me.lblA311.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA311.Location = New System.Drawing.Point(603, 363)
        Me.lblA311.Name = "lblA311"
        Me.lblA311.Size = New System.Drawing.Size(59, 14)
        Me.lblA311.TabIndex = 141
        Me.lblA311.Text = "a31"
        Me.lblA311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA311, "a31")
        '
        'lblAA311
        '
        Me.lblAA311.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAA311.Location = New System.Drawing.Point(684, 363)
        Me.lblAA311.Name = "lblAA311"
        Me.lblAA311.Size = New System.Drawing.Size(59, 14)
        Me.lblAA311.TabIndex = 140
        Me.lblAA311.Text = "A31"
        Me.lblAA311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblAA311, "A31")
        '
        'lblD0
        '
        Me.lblD0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD0.Location = New System.Drawing.Point(771, 363)
        Me.lblD0.Name = "lblD0"
        Me.lblD0.Size = New System.Drawing.Size(80, 14)
        Me.lblD0.TabIndex = 144
        Me.lblD0.Text = "D"
        Me.lblD0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.lblD0, "D")
        '
        'lblDX0
        '
        Me.lblDX0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDX0.Location = New System.Drawing.Point(771, 422)
        Me.lblDX0.Name = "lblDX0"
        Me.lblDX0.Size = New System.Drawing.Size(80, 14)
        Me.lblDX0.TabIndex = 171
        Me.lblDX0.Text = "Dx"
        Me.lblDX0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.lblDX0, "Dx")
        '
        'lblB31
        '
        Me.lblB31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB31.Location = New System.Drawing.Point(603, 422)
        Me.lblB31.Name = "lblB31"
        Me.lblB31.Size = New System.Drawing.Size(59, 14)
        Me.lblB31.TabIndex = 168
        Me.lblB31.Text = "b3"
        Me.lblB31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblB31, "b3")
        '
        'lblAA312
        '
        Me.lblAA312.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAA312.Location = New System.Drawing.Point(684, 422)
        Me.lblAA312.Name = "lblAA312"
        Me.lblAA312.Size = New System.Drawing.Size(59, 14)
        Me.lblAA312.TabIndex = 167
        Me.lblAA312.Text = "A31"
        Me.lblAA312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblAA312, "A31")
        '
        'lblB21
        '
        Me.lblB21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB21.Location = New System.Drawing.Point(437, 422)
        Me.lblB21.Name = "lblB21"
        Me.lblB21.Size = New System.Drawing.Size(59, 14)
        Me.lblB21.TabIndex = 164
        Me.lblB21.Text = "b2"
        Me.lblB21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblB21, "b2")
        '
        'lblAA212
        '
        Me.lblAA212.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAA212.Location = New System.Drawing.Point(518, 422)
        Me.lblAA212.Name = "lblAA212"
        Me.lblAA212.Size = New System.Drawing.Size(59, 14)
        Me.lblAA212.TabIndex = 163
        Me.lblAA212.Text = "A21"
        Me.lblAA212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblAA212, "A21")
        '
        'lblA331
        '
        Me.lblA331.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA331.Location = New System.Drawing.Point(176, 438)
        Me.lblA331.Name = "lblA331"
        Me.lblA331.Size = New System.Drawing.Size(59, 14)
        Me.lblA331.TabIndex = 159
        Me.lblA331.Text = "a33"
        Me.lblA331.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA331, "a33")
        '
        'lblA231
        '
        Me.lblA231.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA231.Location = New System.Drawing.Point(176, 421)
        Me.lblA231.Name = "lblA231"
        Me.lblA231.Size = New System.Drawing.Size(59, 14)
        Me.lblA231.TabIndex = 158
        Me.lblA231.Text = "a23"
        Me.lblA231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA231, "a23")
        '
        'lblA131
        '
        Me.lblA131.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA131.Location = New System.Drawing.Point(176, 404)
        Me.lblA131.Name = "lblA131"
        Me.lblA131.Size = New System.Drawing.Size(59, 14)
        Me.lblA131.TabIndex = 157
        Me.lblA131.Text = "a13"
        Me.lblA131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA131, "a13")
        '
        'lblA321
        '
        Me.lblA321.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA321.Location = New System.Drawing.Point(111, 438)
        Me.lblA321.Name = "lblA321"
        Me.lblA321.Size = New System.Drawing.Size(59, 14)
        Me.lblA321.TabIndex = 156
        Me.lblA321.Text = "a32"
        Me.lblA321.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA321, "a32")
        '
        'lblA221
        '
        Me.lblA221.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA221.Location = New System.Drawing.Point(111, 421)
        Me.lblA221.Name = "lblA221"
        Me.lblA221.Size = New System.Drawing.Size(59, 14)
        Me.lblA221.TabIndex = 155
        Me.lblA221.Text = "a22"
        Me.lblA221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA221, "a22")
        '
        'lblA121
        '
        Me.lblA121.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA121.Location = New System.Drawing.Point(111, 404)
        Me.lblA121.Name = "lblA121"
        Me.lblA121.Size = New System.Drawing.Size(59, 14)
        Me.lblA121.TabIndex = 154
        Me.lblA121.Text = "a12"
        Me.lblA121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA121, "a12")
        '
        'lblB11
        '
        Me.lblB11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB11.Location = New System.Drawing.Point(269, 422)
        Me.lblB11.Name = "lblB11"
        Me.lblB11.Size = New System.Drawing.Size(59, 14)
        Me.lblB11.TabIndex = 153
        Me.lblB11.Text = "b1"
        Me.lblB11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblB11, "b1")
        '
        'lblB30
        '
        Me.lblB30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB30.Location = New System.Drawing.Point(46, 437)
        Me.lblB30.Name = "lblB30"
        Me.lblB30.Size = New System.Drawing.Size(59, 14)
        Me.lblB30.TabIndex = 150
        Me.lblB30.Text = "b3"
        Me.lblB30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblB30, "b3")
        '
        'lblAA112
        '
        Me.lblAA112.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAA112.Location = New System.Drawing.Point(351, 422)
        Me.lblAA112.Name = "lblAA112"
        Me.lblAA112.Size = New System.Drawing.Size(59, 14)
        Me.lblAA112.TabIndex = 149
        Me.lblAA112.Text = "A11"
        Me.lblAA112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblAA112, "A11")
        '
        'lblB20
        '
        Me.lblB20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB20.Location = New System.Drawing.Point(46, 420)
        Me.lblB20.Name = "lblB20"
        Me.lblB20.Size = New System.Drawing.Size(59, 14)
        Me.lblB20.TabIndex = 148
        Me.lblB20.Text = "b2"
        Me.lblB20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblB20, "b2")
        '
        'lblB10
        '
        Me.lblB10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB10.Location = New System.Drawing.Point(46, 403)
        Me.lblB10.Name = "lblB10"
        Me.lblB10.Size = New System.Drawing.Size(59, 14)
        Me.lblB10.TabIndex = 147
        Me.lblB10.Text = "b1"
        Me.lblB10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblB10, "b1")
        '
        'lblDY0
        '
        Me.lblDY0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDY0.Location = New System.Drawing.Point(771, 479)
        Me.lblDY0.Name = "lblDY0"
        Me.lblDY0.Size = New System.Drawing.Size(80, 14)
        Me.lblDY0.TabIndex = 198
        Me.lblDY0.Text = "Dy"
        Me.lblDY0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.lblDY0, "Dy")
        '
        'lblB33
        '
        Me.lblB33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB33.Location = New System.Drawing.Point(603, 479)
        Me.lblB33.Name = "lblB33"
        Me.lblB33.Size = New System.Drawing.Size(59, 14)
        Me.lblB33.TabIndex = 195
        Me.lblB33.Text = "b3"
        Me.lblB33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblB33, "b3")
        '
        'lblAA321
        '
        Me.lblAA321.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAA321.Location = New System.Drawing.Point(684, 479)
        Me.lblAA321.Name = "lblAA321"
        Me.lblAA321.Size = New System.Drawing.Size(59, 14)
        Me.lblAA321.TabIndex = 194
        Me.lblAA321.Text = "A32"
        Me.lblAA321.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblAA321, "A32")
        '
        'lblB23
        '
        Me.lblB23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB23.Location = New System.Drawing.Point(437, 479)
        Me.lblB23.Name = "lblB23"
        Me.lblB23.Size = New System.Drawing.Size(59, 14)
        Me.lblB23.TabIndex = 191
        Me.lblB23.Text = "b2"
        Me.lblB23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblB23, "b2")
        '
        'lblAA221
        '
        Me.lblAA221.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAA221.Location = New System.Drawing.Point(518, 479)
        Me.lblAA221.Name = "lblAA221"
        Me.lblAA221.Size = New System.Drawing.Size(59, 14)
        Me.lblAA221.TabIndex = 190
        Me.lblAA221.Text = "A22"
        Me.lblAA221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblAA221, "A22")
        '
        'lblA332
        '
        Me.lblA332.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA332.Location = New System.Drawing.Point(176, 495)
        Me.lblA332.Name = "lblA332"
        Me.lblA332.Size = New System.Drawing.Size(59, 14)
        Me.lblA332.TabIndex = 186
        Me.lblA332.Text = "a33"
        Me.lblA332.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA332, "a33")
        '
        'lblA232
        '
        Me.lblA232.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA232.Location = New System.Drawing.Point(176, 478)
        Me.lblA232.Name = "lblA232"
        Me.lblA232.Size = New System.Drawing.Size(59, 14)
        Me.lblA232.TabIndex = 185
        Me.lblA232.Text = "a23"
        Me.lblA232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA232, "a23")
        '
        'lblA132
        '
        Me.lblA132.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA132.Location = New System.Drawing.Point(176, 461)
        Me.lblA132.Name = "lblA132"
        Me.lblA132.Size = New System.Drawing.Size(59, 14)
        Me.lblA132.TabIndex = 184
        Me.lblA132.Text = "a13"
        Me.lblA132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA132, "a13")
        '
        'lblB32
        '
        Me.lblB32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB32.Location = New System.Drawing.Point(111, 495)
        Me.lblB32.Name = "lblB32"
        Me.lblB32.Size = New System.Drawing.Size(59, 14)
        Me.lblB32.TabIndex = 183
        Me.lblB32.Text = "b3"
        Me.lblB32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblB32, "b3")
        '
        'lblB22
        '
        Me.lblB22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB22.Location = New System.Drawing.Point(111, 478)
        Me.lblB22.Name = "lblB22"
        Me.lblB22.Size = New System.Drawing.Size(59, 14)
        Me.lblB22.TabIndex = 182
        Me.lblB22.Text = "b2"
        Me.lblB22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblB22, "b2")
        '
        'lblB12
        '
        Me.lblB12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB12.Location = New System.Drawing.Point(111, 461)
        Me.lblB12.Name = "lblB12"
        Me.lblB12.Size = New System.Drawing.Size(59, 14)
        Me.lblB12.TabIndex = 181
        Me.lblB12.Text = "b1"
        Me.lblB12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblB12, "b1")
        '
        'lblB13
        '
        Me.lblB13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB13.Location = New System.Drawing.Point(269, 479)
        Me.lblB13.Name = "lblB13"
        Me.lblB13.Size = New System.Drawing.Size(59, 14)
        Me.lblB13.TabIndex = 180
        Me.lblB13.Text = "b1"
        Me.lblB13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblB13, "b1")
        '
        'lblA312
        '
        Me.lblA312.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA312.Location = New System.Drawing.Point(46, 494)
        Me.lblA312.Name = "lblA312"
        Me.lblA312.Size = New System.Drawing.Size(59, 14)
        Me.lblA312.TabIndex = 177
        Me.lblA312.Text = "a31"
        Me.lblA312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA312, "a31")
        '
        'lblAA121
        '
        Me.lblAA121.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAA121.Location = New System.Drawing.Point(351, 479)
        Me.lblAA121.Name = "lblAA121"
        Me.lblAA121.Size = New System.Drawing.Size(59, 14)
        Me.lblAA121.TabIndex = 176
        Me.lblAA121.Text = "A12"
        Me.lblAA121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblAA121, "A12")
        '
        'lblA212
        '
        Me.lblA212.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA212.Location = New System.Drawing.Point(46, 477)
        Me.lblA212.Name = "lblA212"
        Me.lblA212.Size = New System.Drawing.Size(59, 14)
        Me.lblA212.TabIndex = 175
        Me.lblA212.Text = "a21"
        Me.lblA212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA212, "a21")
        '
        'lblA112
        '
        Me.lblA112.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA112.Location = New System.Drawing.Point(46, 460)
        Me.lblA112.Name = "lblA112"
        Me.lblA112.Size = New System.Drawing.Size(59, 14)
        Me.lblA112.TabIndex = 174
        Me.lblA112.Text = "a11"
        Me.lblA112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA112, "a11")
        '
        'lblDZ0
        '
        Me.lblDZ0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDZ0.Location = New System.Drawing.Point(771, 536)
        Me.lblDZ0.Name = "lblDZ0"
        Me.lblDZ0.Size = New System.Drawing.Size(80, 14)
        Me.lblDZ0.TabIndex = 225
        Me.lblDZ0.Text = "Dz"
        Me.lblDZ0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.lblDZ0, "Dz")
        '
        'lblB35
        '
        Me.lblB35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB35.Location = New System.Drawing.Point(603, 536)
        Me.lblB35.Name = "lblB35"
        Me.lblB35.Size = New System.Drawing.Size(59, 14)
        Me.lblB35.TabIndex = 222
        Me.lblB35.Text = "b3"
        Me.lblB35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblB35, "b3")
        '
        'lblAA331
        '
        Me.lblAA331.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAA331.Location = New System.Drawing.Point(684, 536)
        Me.lblAA331.Name = "lblAA331"
        Me.lblAA331.Size = New System.Drawing.Size(59, 14)
        Me.lblAA331.TabIndex = 221
        Me.lblAA331.Text = "A33"
        Me.lblAA331.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblAA331, "A33")
        '
        'lblB25
        '
        Me.lblB25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB25.Location = New System.Drawing.Point(437, 536)
        Me.lblB25.Name = "lblB25"
        Me.lblB25.Size = New System.Drawing.Size(59, 14)
        Me.lblB25.TabIndex = 218
        Me.lblB25.Text = "b2"
        Me.lblB25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblB25, "b2")
        '
        'lblAA231
        '
        Me.lblAA231.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAA231.Location = New System.Drawing.Point(518, 536)
        Me.lblAA231.Name = "lblAA231"
        Me.lblAA231.Size = New System.Drawing.Size(59, 14)
        Me.lblAA231.TabIndex = 217
        Me.lblAA231.Text = "A23"
        Me.lblAA231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblAA231, "A23")
        '
        'lblB34
        '
        Me.lblB34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB34.Location = New System.Drawing.Point(176, 552)
        Me.lblB34.Name = "lblB34"
        Me.lblB34.Size = New System.Drawing.Size(59, 14)
        Me.lblB34.TabIndex = 213
        Me.lblB34.Text = "b3"
        Me.lblB34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblB34, "b3")
        '
        'lblB24
        '
        Me.lblB24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB24.Location = New System.Drawing.Point(176, 535)
        Me.lblB24.Name = "lblB24"
        Me.lblB24.Size = New System.Drawing.Size(59, 14)
        Me.lblB24.TabIndex = 212
        Me.lblB24.Text = "b2"
        Me.lblB24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblB24, "b2")
        '
        'lblB14
        '
        Me.lblB14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB14.Location = New System.Drawing.Point(176, 518)
        Me.lblB14.Name = "lblB14"
        Me.lblB14.Size = New System.Drawing.Size(59, 14)
        Me.lblB14.TabIndex = 211
        Me.lblB14.Text = "b1"
        Me.lblB14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblB14, "b1")
        '
        'lblA322
        '
        Me.lblA322.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA322.Location = New System.Drawing.Point(111, 552)
        Me.lblA322.Name = "lblA322"
        Me.lblA322.Size = New System.Drawing.Size(59, 14)
        Me.lblA322.TabIndex = 210
        Me.lblA322.Text = "a32"
        Me.lblA322.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA322, "a32")
        '
        'lblA222
        '
        Me.lblA222.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA222.Location = New System.Drawing.Point(111, 535)
        Me.lblA222.Name = "lblA222"
        Me.lblA222.Size = New System.Drawing.Size(59, 14)
        Me.lblA222.TabIndex = 209
        Me.lblA222.Text = "a22"
        Me.lblA222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA222, "a22")
        '
        'lblA122
        '
        Me.lblA122.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA122.Location = New System.Drawing.Point(111, 518)
        Me.lblA122.Name = "lblA122"
        Me.lblA122.Size = New System.Drawing.Size(59, 14)
        Me.lblA122.TabIndex = 208
        Me.lblA122.Text = "a12"
        Me.lblA122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA122, "a12")
        '
        'lblB15
        '
        Me.lblB15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB15.Location = New System.Drawing.Point(269, 536)
        Me.lblB15.Name = "lblB15"
        Me.lblB15.Size = New System.Drawing.Size(59, 14)
        Me.lblB15.TabIndex = 207
        Me.lblB15.Text = "b1"
        Me.lblB15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblB15, "b1")
        '
        'lblA313
        '
        Me.lblA313.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA313.Location = New System.Drawing.Point(46, 551)
        Me.lblA313.Name = "lblA313"
        Me.lblA313.Size = New System.Drawing.Size(59, 14)
        Me.lblA313.TabIndex = 204
        Me.lblA313.Text = "a31"
        Me.lblA313.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA313, "a31")
        '
        'lblAA131
        '
        Me.lblAA131.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAA131.Location = New System.Drawing.Point(351, 536)
        Me.lblAA131.Name = "lblAA131"
        Me.lblAA131.Size = New System.Drawing.Size(59, 14)
        Me.lblAA131.TabIndex = 203
        Me.lblAA131.Text = "A13"
        Me.lblAA131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblAA131, "A13")
        '
        'lblA213
        '
        Me.lblA213.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA213.Location = New System.Drawing.Point(46, 534)
        Me.lblA213.Name = "lblA213"
        Me.lblA213.Size = New System.Drawing.Size(59, 14)
        Me.lblA213.TabIndex = 202
        Me.lblA213.Text = "a21"
        Me.lblA213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA213, "a21")
        '
        'lblA113
        '
        Me.lblA113.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA113.Location = New System.Drawing.Point(46, 517)
        Me.lblA113.Name = "lblA113"
        Me.lblA113.Size = New System.Drawing.Size(59, 14)
        Me.lblA113.TabIndex = 201
        Me.lblA113.Text = "a11"
        Me.lblA113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblA113, "a11")
        '
        'lblDX1
        '
        Me.lblDX1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDX1.Location = New System.Drawing.Point(46, 578)
        Me.lblDX1.Name = "lblDX1"
        Me.lblDX1.Size = New System.Drawing.Size(59, 14)
        Me.lblDX1.TabIndex = 226
        Me.lblDX1.Text = "Dx"
        Me.lblDX1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblDX1, "Dx")
        '
        'lblD1
        '
        Me.lblD1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD1.Location = New System.Drawing.Point(46, 598)
        Me.lblD1.Name = "lblD1"
        Me.lblD1.Size = New System.Drawing.Size(59, 14)
        Me.lblD1.TabIndex = 227
        Me.lblD1.Text = "D"
        Me.lblD1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblD1, "D")
        '
        'lblX
        '
        Me.lblX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX.Location = New System.Drawing.Point(132, 588)
        Me.lblX.Name = "lblX"
        Me.lblX.Size = New System.Drawing.Size(139, 14)
        Me.lblX.TabIndex = 230
        Me.lblX.Text = "x"
        Me.lblX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.lblX, "X")
        '
        'lblY
        '
        Me.lblY.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblY.Location = New System.Drawing.Point(399, 589)
        Me.lblY.Name = "lblY"
        Me.lblY.Size = New System.Drawing.Size(139, 14)
        Me.lblY.TabIndex = 236
        Me.lblY.Text = "y"
        Me.lblY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.lblY, "Y")
        '
        'lblD2
        '
        Me.lblD2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD2.Location = New System.Drawing.Point(313, 599)
        Me.lblD2.Name = "lblD2"
        Me.lblD2.Size = New System.Drawing.Size(59, 14)
        Me.lblD2.TabIndex = 233
        Me.lblD2.Text = "D"
        Me.lblD2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblD2, "D")
        '
        'lblDY1
        '
        Me.lblDY1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDY1.Location = New System.Drawing.Point(313, 579)
        Me.lblDY1.Name = "lblDY1"
        Me.lblDY1.Size = New System.Drawing.Size(59, 14)
        Me.lblDY1.TabIndex = 232
        Me.lblDY1.Text = "Dy"
        Me.lblDY1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblDY1, "Dy")
        '
        'lblZ
        '
        Me.lblZ.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZ.Location = New System.Drawing.Point(668, 590)
        Me.lblZ.Name = "lblZ"
        Me.lblZ.Size = New System.Drawing.Size(139, 14)
        Me.lblZ.TabIndex = 242
        Me.lblZ.Text = "z"
        Me.lblZ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.lblZ, "Z")
        '
        'lblD3
        '
        Me.lblD3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD3.Location = New System.Drawing.Point(582, 600)
        Me.lblD3.Name = "lblD3"
        Me.lblD3.Size = New System.Drawing.Size(59, 14)
        Me.lblD3.TabIndex = 239
        Me.lblD3.Text = "D"
        Me.lblD3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblD3, "D")
        '
        'lblDZ1
        '
        Me.lblDZ1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDZ1.Location = New System.Drawing.Point(582, 580)
        Me.lblDZ1.Name = "lblDZ1"
        Me.lblDZ1.Size = New System.Drawing.Size(59, 14)
        Me.lblDZ1.TabIndex = 238
        Me.lblDZ1.Text = "Dz"
        Me.lblDZ1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.lblDZ1, "Dz")
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(6, 130)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(787, 15)
        Me.Label13.TabIndex = 34
        Me.Label13.Text = "Entwicklung der Determinante D nach der ersten Spalte und mit der Regel von SARRU" & _
    "S. Man beachte die Vorzeichen der Unterdeterminanten!"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(10, 166)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 15)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "A11 = +"
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(60, 149)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(2, 50)
        Me.Label18.TabIndex = 36
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(198, 149)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(2, 50)
        Me.Label23.TabIndex = 41
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(206, 166)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(14, 15)
        Me.Label24.TabIndex = 42
        Me.Label24.Text = "="
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(491, 166)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(14, 15)
        Me.Label27.TabIndex = 51
        Me.Label27.Text = "="
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Location = New System.Drawing.Point(483, 149)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(2, 50)
        Me.Label28.TabIndex = 50
        '
        'Label33
        '
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Location = New System.Drawing.Point(345, 149)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(2, 50)
        Me.Label33.TabIndex = 45
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(295, 166)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(46, 15)
        Me.Label34.TabIndex = 44
        Me.Label34.Text = "A21 = -"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(779, 166)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(14, 15)
        Me.Label36.TabIndex = 60
        Me.Label36.Text = "="
        '
        'Label37
        '
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Location = New System.Drawing.Point(771, 149)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(2, 50)
        Me.Label37.TabIndex = 59
        '
        'Label42
        '
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(633, 149)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(2, 50)
        Me.Label42.TabIndex = 54
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(583, 166)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(49, 15)
        Me.Label43.TabIndex = 53
        Me.Label43.Text = "A31 = +"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(779, 235)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(14, 15)
        Me.Label45.TabIndex = 88
        Me.Label45.Text = "="
        '
        'Label46
        '
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Location = New System.Drawing.Point(771, 218)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(2, 50)
        Me.Label46.TabIndex = 87
        '
        'Label51
        '
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Location = New System.Drawing.Point(633, 218)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(2, 50)
        Me.Label51.TabIndex = 82
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(583, 235)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(46, 15)
        Me.Label52.TabIndex = 81
        Me.Label52.Text = "A32 = -"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(491, 235)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(14, 15)
        Me.Label54.TabIndex = 79
        Me.Label54.Text = "="
        '
        'Label55
        '
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Location = New System.Drawing.Point(483, 218)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(2, 50)
        Me.Label55.TabIndex = 78
        '
        'Label60
        '
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Location = New System.Drawing.Point(345, 218)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(2, 50)
        Me.Label60.TabIndex = 73
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(295, 235)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(49, 15)
        Me.Label61.TabIndex = 72
        Me.Label61.Text = "A22 = +"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(206, 235)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(14, 15)
        Me.Label63.TabIndex = 70
        Me.Label63.Text = "="
        '
        'Label64
        '
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Location = New System.Drawing.Point(198, 218)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(2, 50)
        Me.Label64.TabIndex = 69
        '
        'Label69
        '
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.Location = New System.Drawing.Point(60, 218)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(2, 50)
        Me.Label69.TabIndex = 64
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(10, 235)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(46, 15)
        Me.Label70.TabIndex = 63
        Me.Label70.Text = "A12 = -"
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(6, 199)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(800, 15)
        Me.Label71.TabIndex = 62
        Me.Label71.Text = "Entwicklung der Determinante D nach der zweiten Spalte und mit der Regel von SAR" & _
    "RUS. Man beachte die Vorzeichen der Unterdeterminanten!"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(779, 304)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(14, 15)
        Me.Label73.TabIndex = 116
        Me.Label73.Text = "="
        '
        'Label74
        '
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Location = New System.Drawing.Point(771, 287)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(2, 50)
        Me.Label74.TabIndex = 115
        '
        'Label79
        '
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label79.Location = New System.Drawing.Point(633, 287)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(2, 50)
        Me.Label79.TabIndex = 110
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(583, 304)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(49, 15)
        Me.Label80.TabIndex = 109
        Me.Label80.Text = "A33 = +"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(491, 304)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(14, 15)
        Me.Label82.TabIndex = 107
        Me.Label82.Text = "="
        '
        'Label83
        '
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Location = New System.Drawing.Point(483, 287)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(2, 50)
        Me.Label83.TabIndex = 106
        '
        'Label88
        '
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.Location = New System.Drawing.Point(345, 287)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(2, 50)
        Me.Label88.TabIndex = 101
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(295, 304)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(46, 15)
        Me.Label89.TabIndex = 100
        Me.Label89.Text = "A23 = -"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(206, 304)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(14, 15)
        Me.Label91.TabIndex = 98
        Me.Label91.Text = "="
        '
        'Label92
        '
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.Location = New System.Drawing.Point(198, 287)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(2, 50)
        Me.Label92.TabIndex = 97
        '
        'Label97
        '
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label97.Location = New System.Drawing.Point(60, 287)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(2, 50)
        Me.Label97.TabIndex = 92
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(10, 304)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(49, 15)
        Me.Label98.TabIndex = 91
        Me.Label98.Text = "A13 = +"
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(6, 268)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(787, 15)
        Me.Label99.TabIndex = 90
        Me.Label99.Text = "Entwicklung der Determinante D nach der dritten Spalte und mit der Regel von SAR" & _
    "RUS. Man beachte die Vorzeichen der Unterdeterminanten!"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(241, 360)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(14, 15)
        Me.Label101.TabIndex = 125
        Me.Label101.Text = "="
        '
        'Label102
        '
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label102.Location = New System.Drawing.Point(239, 343)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(2, 50)
        Me.Label102.TabIndex = 124
        '
        'Label107
        '
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.Location = New System.Drawing.Point(41, 343)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(2, 50)
        Me.Label107.TabIndex = 119
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(10, 360)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(31, 15)
        Me.Label108.TabIndex = 118
        Me.Label108.Text = "D   ="
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(255, 360)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(14, 19)
        Me.Label115.TabIndex = 133
        Me.Label115.Text = "("
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(327, 360)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(25, 19)
        Me.Label116.TabIndex = 134
        Me.Label116.Text = ")*("
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(407, 360)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(28, 19)
        Me.Label117.TabIndex = 135
        Me.Label117.Text = ")+("
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(574, 360)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(28, 19)
        Me.Label118.TabIndex = 139
        Me.Label118.Text = ")+("
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(494, 360)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(25, 19)
        Me.Label119.TabIndex = 138
        Me.Label119.Text = ")*("
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(740, 360)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(14, 19)
        Me.Label122.TabIndex = 143
        Me.Label122.Text = ")"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(660, 360)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(25, 19)
        Me.Label123.TabIndex = 142
        Me.Label123.Text = ")*("
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(241, 419)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(14, 15)
        Me.Label121.TabIndex = 152
        Me.Label121.Text = "="
        '
        'Label124
        '
        Me.Label124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label124.Location = New System.Drawing.Point(239, 402)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(2, 50)
        Me.Label124.TabIndex = 151
        '
        'Label129
        '
        Me.Label129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label129.Location = New System.Drawing.Point(41, 402)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(2, 50)
        Me.Label129.TabIndex = 146
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(10, 419)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(32, 15)
        Me.Label130.TabIndex = 145
        Me.Label130.Text = "Dx ="
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(740, 419)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(14, 19)
        Me.Label131.TabIndex = 170
        Me.Label131.Text = ")"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(660, 419)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(25, 19)
        Me.Label132.TabIndex = 169
        Me.Label132.Text = ")*("
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(574, 419)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(28, 19)
        Me.Label133.TabIndex = 166
        Me.Label133.Text = ")+("
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(494, 419)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(25, 19)
        Me.Label134.TabIndex = 165
        Me.Label134.Text = ")*("
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(407, 419)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(28, 19)
        Me.Label135.TabIndex = 162
        Me.Label135.Text = ")+("
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(327, 419)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(25, 19)
        Me.Label136.TabIndex = 161
        Me.Label136.Text = ")*("
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(255, 419)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(14, 19)
        Me.Label137.TabIndex = 160
        Me.Label137.Text = "("
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(241, 476)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(14, 15)
        Me.Label150.TabIndex = 179
        Me.Label150.Text = "="
        '
        'Label151
        '
        Me.Label151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label151.Location = New System.Drawing.Point(239, 459)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(2, 50)
        Me.Label151.TabIndex = 178
        '
        'Label156
        '
        Me.Label156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label156.Location = New System.Drawing.Point(41, 459)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(2, 50)
        Me.Label156.TabIndex = 173
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(10, 476)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(31, 15)
        Me.Label157.TabIndex = 172
        Me.Label157.Text = "Dy ="
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(740, 476)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(14, 19)
        Me.Label158.TabIndex = 197
        Me.Label158.Text = ")"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(660, 476)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(25, 19)
        Me.Label159.TabIndex = 196
        Me.Label159.Text = ")*("
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(574, 476)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(28, 19)
        Me.Label160.TabIndex = 193
        Me.Label160.Text = ")+("
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(494, 476)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(25, 19)
        Me.Label161.TabIndex = 192
        Me.Label161.Text = ")*("
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(407, 476)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(28, 19)
        Me.Label162.TabIndex = 189
        Me.Label162.Text = ")+("
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(327, 476)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(25, 19)
        Me.Label163.TabIndex = 188
        Me.Label163.Text = ")*("
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(255, 476)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(14, 19)
        Me.Label164.TabIndex = 187
        Me.Label164.Text = "("
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(241, 533)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(14, 15)
        Me.Label177.TabIndex = 206
        Me.Label177.Text = "="
        '
        'Label178
        '
        Me.Label178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label178.Location = New System.Drawing.Point(239, 516)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(2, 50)
        Me.Label178.TabIndex = 205
        '
        'Label183
        '
        Me.Label183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label183.Location = New System.Drawing.Point(41, 516)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(2, 50)
        Me.Label183.TabIndex = 200
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(10, 533)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(31, 15)
        Me.Label184.TabIndex = 199
        Me.Label184.Text = "Dz ="
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(740, 533)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(14, 19)
        Me.Label185.TabIndex = 224
        Me.Label185.Text = ")"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(660, 533)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(25, 19)
        Me.Label186.TabIndex = 223
        Me.Label186.Text = ")*("
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(574, 533)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(28, 19)
        Me.Label187.TabIndex = 220
        Me.Label187.Text = ")+("
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(494, 533)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(25, 19)
        Me.Label188.TabIndex = 219
        Me.Label188.Text = ")*("
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(407, 533)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(28, 19)
        Me.Label189.TabIndex = 216
        Me.Label189.Text = ")+("
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(327, 533)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(25, 19)
        Me.Label190.TabIndex = 215
        Me.Label190.Text = ")*("
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(255, 533)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(14, 19)
        Me.Label191.TabIndex = 214
        Me.Label191.Text = "("
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.Location = New System.Drawing.Point(10, 587)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(27, 15)
        Me.Label194.TabIndex = 228
        Me.Label194.Text = "x  ="
        '
        'Label195
        '
        Me.Label195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label195.Location = New System.Drawing.Point(46, 594)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(59, 2)
        Me.Label195.TabIndex = 229
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(111, 587)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(14, 15)
        Me.Label197.TabIndex = 231
        Me.Label197.Text = "="
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(378, 588)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(14, 15)
        Me.Label198.TabIndex = 237
        Me.Label198.Text = "="
        '
        'Label200
        '
        Me.Label200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label200.Location = New System.Drawing.Point(313, 595)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(59, 2)
        Me.Label200.TabIndex = 235
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(277, 588)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(29, 15)
        Me.Label201.TabIndex = 234
        Me.Label201.Text = "y   ="
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(647, 589)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(14, 15)
        Me.Label204.TabIndex = 243
        Me.Label204.Text = "="
        '
        'Label206
        '
        Me.Label206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label206.Location = New System.Drawing.Point(582, 596)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(59, 2)
        Me.Label206.TabIndex = 241
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(546, 589)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(29, 15)
        Me.Label207.TabIndex = 240
        Me.Label207.Text = "z   ="
        '
        'Label210
        '
        Me.Label210.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.Gray
        Me.Label210.Location = New System.Drawing.Point(748, 9)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(113, 15)
        Me.Label210.TabIndex = 244
        Me.Label210.Text = "© N0CALL 2017"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(751, 535)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(14, 15)
        Me.Label19.TabIndex = 248
        Me.Label19.Text = "="
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(751, 478)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(14, 15)
        Me.Label20.TabIndex = 247
        Me.Label20.Text = "="
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(751, 421)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(14, 15)
        Me.Label21.TabIndex = 246
        Me.Label21.Text = "="
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(751, 362)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(14, 15)
        Me.Label22.TabIndex = 245
        Me.Label22.Text = "="
        '
        'btHelp
        '
        Me.btHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btHelp.Location = New System.Drawing.Point(780, 64)
        Me.btHelp.Name = "btHelp"
        Me.btHelp.Size = New System.Drawing.Size(78, 24)
        Me.btHelp.TabIndex = 249
        Me.btHelp.Text = "Hilfe"
        Me.btHelp.UseVisualStyleBackColor = False
        '
        'frmLinGS3x3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(863, 619)
        Me.Controls.Add(Me.btHelp)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label210)
        Me.Controls.Add(Me.Label204)
        Me.Controls.Add(Me.lblZ)
        Me.Controls.Add(Me.Label206)
        Me.Controls.Add(Me.Label207)
        Me.Controls.Add(Me.lblD3)
        Me.Controls.Add(Me.lblDZ1)
        Me.Controls.Add(Me.Label198)
        Me.Controls.Add(Me.lblY)
        Me.Controls.Add(Me.Label200)
        Me.Controls.Add(Me.Label201)
        Me.Controls.Add(Me.lblD2)
        Me.Controls.Add(Me.lblDY1)
        Me.Controls.Add(Me.Label197)
        Me.Controls.Add(Me.lblX)
        Me.Controls.Add(Me.Label195)
        Me.Controls.Add(Me.Label194)
        Me.Controls.Add(Me.lblD1)
        Me.Controls.Add(Me.lblDX1)
        Me.Controls.Add(Me.lblDZ0)
        Me.Controls.Add(Me.lblB35)
        Me.Controls.Add(Me.lblAA331)
        Me.Controls.Add(Me.lblB25)
        Me.Controls.Add(Me.lblAA231)
        Me.Controls.Add(Me.lblB34)
        Me.Controls.Add(Me.lblB24)
        Me.Controls.Add(Me.lblB14)
        Me.Controls.Add(Me.lblA322)
        Me.Controls.Add(Me.lblA222)
        Me.Controls.Add(Me.lblA122)
        Me.Controls.Add(Me.lblB15)
        Me.Controls.Add(Me.Label177)
        Me.Controls.Add(Me.Label178)
        Me.Controls.Add(Me.lblA313)
        Me.Controls.Add(Me.lblAA131)
        Me.Controls.Add(Me.lblA213)
        Me.Controls.Add(Me.lblA113)
        Me.Controls.Add(Me.Label183)
        Me.Controls.Add(Me.Label184)
        Me.Controls.Add(Me.Label185)
        Me.Controls.Add(Me.Label186)
        Me.Controls.Add(Me.Label187)
        Me.Controls.Add(Me.Label188)
        Me.Controls.Add(Me.Label189)
        Me.Controls.Add(Me.Label190)
        Me.Controls.Add(Me.Label191)
        Me.Controls.Add(Me.lblDY0)
        Me.Controls.Add(Me.lblB33)
        Me.Controls.Add(Me.lblAA321)
        Me.Controls.Add(Me.lblB23)
        Me.Controls.Add(Me.lblAA221)
        Me.Controls.Add(Me.lblA332)
        Me.Controls.Add(Me.lblA232)
        Me.Controls.Add(Me.lblA132)
        Me.Controls.Add(Me.lblB32)
        Me.Controls.Add(Me.lblB22)
        Me.Controls.Add(Me.lblB12)
        Me.Controls.Add(Me.lblB13)
        Me.Controls.Add(Me.Label150)
        Me.Controls.Add(Me.Label151)
        Me.Controls.Add(Me.lblA312)
        Me.Controls.Add(Me.lblAA121)
        Me.Controls.Add(Me.lblA212)
        Me.Controls.Add(Me.lblA112)
        Me.Controls.Add(Me.Label156)
        Me.Controls.Add(Me.Label157)
        Me.Controls.Add(Me.Label158)
        Me.Controls.Add(Me.Label159)
        Me.Controls.Add(Me.Label160)
        Me.Controls.Add(Me.Label161)
        Me.Controls.Add(Me.Label162)
        Me.Controls.Add(Me.Label163)
        Me.Controls.Add(Me.Label164)
        Me.Controls.Add(Me.lblDX0)
        Me.Controls.Add(Me.lblB31)
        Me.Controls.Add(Me.lblAA312)
        Me.Controls.Add(Me.lblB21)
        Me.Controls.Add(Me.lblAA212)
        Me.Controls.Add(Me.lblA331)
        Me.Controls.Add(Me.lblA231)
        Me.Controls.Add(Me.lblA131)
        Me.Controls.Add(Me.lblA321)
        Me.Controls.Add(Me.lblA221)
        Me.Controls.Add(Me.lblA121)
        Me.Controls.Add(Me.lblB11)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.Label124)
        Me.Controls.Add(Me.lblB30)
        Me.Controls.Add(Me.lblAA112)
        Me.Controls.Add(Me.lblB20)
        Me.Controls.Add(Me.lblB10)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.Label131)
        Me.Controls.Add(Me.Label132)
        Me.Controls.Add(Me.Label133)
        Me.Controls.Add(Me.Label134)
        Me.Controls.Add(Me.Label135)
        Me.Controls.Add(Me.Label136)
        Me.Controls.Add(Me.Label137)
        Me.Controls.Add(Me.lblD0)
        Me.Controls.Add(Me.lblA311)
        Me.Controls.Add(Me.lblAA311)
        Me.Controls.Add(Me.lblA211)
        Me.Controls.Add(Me.lblAA211)
        Me.Controls.Add(Me.lblA330)
        Me.Controls.Add(Me.lblA230)
        Me.Controls.Add(Me.lblA130)
        Me.Controls.Add(Me.lblA320)
        Me.Controls.Add(Me.lblA220)
        Me.Controls.Add(Me.lblA120)
        Me.Controls.Add(Me.lblA111)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.lblA310)
        Me.Controls.Add(Me.lblAA111)
        Me.Controls.Add(Me.lblA210)
        Me.Controls.Add(Me.lblA110)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.lblAA330)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.lblA226)
        Me.Controls.Add(Me.lblA126)
        Me.Controls.Add(Me.lblA217)
        Me.Controls.Add(Me.lblA117)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.lblAA230)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.lblA326)
        Me.Controls.Add(Me.lblA125)
        Me.Controls.Add(Me.lblA317)
        Me.Controls.Add(Me.lblA116)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.lblAA130)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.lblA325)
        Me.Controls.Add(Me.lblA225)
        Me.Controls.Add(Me.lblA316)
        Me.Controls.Add(Me.lblA216)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.lblAA320)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.lblA236)
        Me.Controls.Add(Me.lblA136)
        Me.Controls.Add(Me.lblA215)
        Me.Controls.Add(Me.lblA115)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.lblAA220)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.lblA336)
        Me.Controls.Add(Me.lblA135)
        Me.Controls.Add(Me.lblA315)
        Me.Controls.Add(Me.lblA114)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.lblAA120)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.lblA335)
        Me.Controls.Add(Me.lblA235)
        Me.Controls.Add(Me.lblA314)
        Me.Controls.Add(Me.lblA214)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.lblAA310)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.lblA234)
        Me.Controls.Add(Me.lblA134)
        Me.Controls.Add(Me.lblA224)
        Me.Controls.Add(Me.lblA124)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.lblAA210)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.lblA334)
        Me.Controls.Add(Me.lblA133)
        Me.Controls.Add(Me.lblA324)
        Me.Controls.Add(Me.lblA123)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.lblAA110)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.lblA333)
        Me.Controls.Add(Me.lblA233)
        Me.Controls.Add(Me.lblA323)
        Me.Controls.Add(Me.lblA223)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.btStart)
        Me.Controls.Add(Me.btC)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtZ)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtB3)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtA33)
        Me.Controls.Add(Me.txtA32)
        Me.Controls.Add(Me.txtA31)
        Me.Controls.Add(Me.txtY)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtB2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtA23)
        Me.Controls.Add(Me.txtA22)
        Me.Controls.Add(Me.txtA21)
        Me.Controls.Add(Me.txtX)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtB1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtA13)
        Me.Controls.Add(Me.txtA12)
        Me.Controls.Add(Me.txtA11)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.Label123)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.Label117)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.Label115)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "frmLinGS3x3"
        Me.Text = "Lineares Gleichungssystem mit 3 Gleichungen und 3  Unbekannten"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
