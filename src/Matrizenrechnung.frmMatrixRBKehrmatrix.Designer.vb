<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMatrixRBKehrmatrix
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMatrixRBKehrmatrix))
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.btStartB = New System.Windows.Forms.Button()
        Me.btCB = New System.Windows.Forms.Button()
        Me.btStartA = New System.Windows.Forms.Button()
        Me.btCA = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.B32 = New System.Windows.Forms.TextBox()
        Me.B22 = New System.Windows.Forms.TextBox()
        Me.B12 = New System.Windows.Forms.TextBox()
        Me.B31 = New System.Windows.Forms.TextBox()
        Me.B21 = New System.Windows.Forms.TextBox()
        Me.B11 = New System.Windows.Forms.TextBox()
        Me.B30 = New System.Windows.Forms.TextBox()
        Me.B20 = New System.Windows.Forms.TextBox()
        Me.B10 = New System.Windows.Forms.TextBox()
        Me.A32 = New System.Windows.Forms.TextBox()
        Me.A31 = New System.Windows.Forms.TextBox()
        Me.A30 = New System.Windows.Forms.TextBox()
        Me.A22 = New System.Windows.Forms.TextBox()
        Me.A21 = New System.Windows.Forms.TextBox()
        Me.A20 = New System.Windows.Forms.TextBox()
        Me.A12 = New System.Windows.Forms.TextBox()
        Me.A11 = New System.Windows.Forms.TextBox()
        Me.A10 = New System.Windows.Forms.TextBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblDetA = New System.Windows.Forms.Label()
        Me.btProbeA = New System.Windows.Forms.Button()
        Me.btProbeB = New System.Windows.Forms.Button()
        Me.lblDetC = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.D21 = New System.Windows.Forms.TextBox()
        Me.D11 = New System.Windows.Forms.TextBox()
        Me.D20 = New System.Windows.Forms.TextBox()
        Me.D10 = New System.Windows.Forms.TextBox()
        Me.C21 = New System.Windows.Forms.TextBox()
        Me.C20 = New System.Windows.Forms.TextBox()
        Me.C11 = New System.Windows.Forms.TextBox()
        Me.C10 = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lblLupeA = New System.Windows.Forms.Label()
        Me.lblLupeB = New System.Windows.Forms.Label()
        Me.lblFA = New System.Windows.Forms.Label()
        Me.lblFB = New System.Windows.Forms.Label()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(753, 532)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(91, 14)
        Me.Label125.TabIndex = 495
        Me.Label125.Text = "©  SELVIRIO 2017"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(8, 452)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(634, 94)
        Me.Label23.TabIndex = 494
        Me.Label23.Text = resources.GetString("Label23.Text")
        '
        'btStartB
        '
        Me.btStartB.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btStartB.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btStartB.Location = New System.Drawing.Point(729, 399)
        Me.btStartB.Name = "btStartB"
        Me.btStartB.Size = New System.Drawing.Size(115, 40)
        Me.btStartB.TabIndex = 16
        Me.btStartB.Text = "Start"
        Me.btStartB.UseVisualStyleBackColor = False
        '
        'btCB
        '
        Me.btCB.BackColor = System.Drawing.Color.Red
        Me.btCB.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCB.Location = New System.Drawing.Point(497, 399)
        Me.btCB.Name = "btCB"
        Me.btCB.Size = New System.Drawing.Size(115, 40)
        Me.btCB.TabIndex = 18
        Me.btCB.Text = "C"
        Me.btCB.UseVisualStyleBackColor = False
        '
        'btStartA
        '
        Me.btStartA.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btStartA.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btStartA.Location = New System.Drawing.Point(729, 208)
        Me.btStartA.Name = "btStartA"
        Me.btStartA.Size = New System.Drawing.Size(115, 40)
        Me.btStartA.TabIndex = 9
        Me.btStartA.Text = "Start"
        Me.btStartA.UseVisualStyleBackColor = False
        '
        'btCA
        '
        Me.btCA.BackColor = System.Drawing.Color.Red
        Me.btCA.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCA.Location = New System.Drawing.Point(497, 208)
        Me.btCA.Name = "btCA"
        Me.btCA.Size = New System.Drawing.Size(115, 40)
        Me.btCA.TabIndex = 11
        Me.btCA.Text = "C"
        Me.btCA.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label9.Location = New System.Drawing.Point(289, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(2, 70)
        Me.Label9.TabIndex = 472
        Me.Label9.Text = "Label9"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label10.Location = New System.Drawing.Point(284, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(2, 70)
        Me.Label10.TabIndex = 471
        Me.Label10.Text = "Label10"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label11.Location = New System.Drawing.Point(102, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(2, 70)
        Me.Label11.TabIndex = 470
        Me.Label11.Text = "Label11"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label12.Location = New System.Drawing.Point(97, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(2, 70)
        Me.Label12.TabIndex = 469
        Me.Label12.Text = "Label12"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(852, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(2, 70)
        Me.Label5.TabIndex = 468
        Me.Label5.Text = "Label5"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label6.Location = New System.Drawing.Point(847, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(2, 70)
        Me.Label6.TabIndex = 467
        Me.Label6.Text = "Label6"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label7.Location = New System.Drawing.Point(486, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(2, 70)
        Me.Label7.TabIndex = 466
        Me.Label7.Text = "Label7"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label8.Location = New System.Drawing.Point(481, 128)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(2, 70)
        Me.Label8.TabIndex = 465
        Me.Label8.Text = "Label8"
        '
        'B32
        '
        Me.B32.BackColor = System.Drawing.SystemColors.Window
        Me.B32.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B32.Location = New System.Drawing.Point(727, 175)
        Me.B32.Name = "B32"
        Me.B32.Size = New System.Drawing.Size(115, 22)
        Me.B32.TabIndex = 458
        Me.B32.TabStop = False
        '
        'B22
        '
        Me.B22.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B22.Location = New System.Drawing.Point(727, 152)
        Me.B22.Name = "B22"
        Me.B22.Size = New System.Drawing.Size(115, 22)
        Me.B22.TabIndex = 457
        Me.B22.TabStop = False
        '
        'B12
        '
        Me.B12.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B12.Location = New System.Drawing.Point(727, 129)
        Me.B12.Name = "B12"
        Me.B12.Size = New System.Drawing.Size(115, 22)
        Me.B12.TabIndex = 456
        Me.B12.TabStop = False
        '
        'B31
        '
        Me.B31.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B31.Location = New System.Drawing.Point(611, 175)
        Me.B31.Name = "B31"
        Me.B31.Size = New System.Drawing.Size(115, 22)
        Me.B31.TabIndex = 455
        Me.B31.TabStop = False
        '
        'B21
        '
        Me.B21.BackColor = System.Drawing.SystemColors.Window
        Me.B21.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B21.Location = New System.Drawing.Point(611, 152)
        Me.B21.Name = "B21"
        Me.B21.Size = New System.Drawing.Size(115, 22)
        Me.B21.TabIndex = 454
        Me.B21.TabStop = False
        '
        'B11
        '
        Me.B11.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B11.Location = New System.Drawing.Point(611, 129)
        Me.B11.Name = "B11"
        Me.B11.Size = New System.Drawing.Size(115, 22)
        Me.B11.TabIndex = 453
        Me.B11.TabStop = False
        '
        'B30
        '
        Me.B30.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B30.Location = New System.Drawing.Point(495, 175)
        Me.B30.Name = "B30"
        Me.B30.Size = New System.Drawing.Size(115, 22)
        Me.B30.TabIndex = 452
        Me.B30.TabStop = False
        '
        'B20
        '
        Me.B20.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B20.Location = New System.Drawing.Point(495, 152)
        Me.B20.Name = "B20"
        Me.B20.Size = New System.Drawing.Size(115, 22)
        Me.B20.TabIndex = 451
        Me.B20.TabStop = False
        '
        'B10
        '
        Me.B10.BackColor = System.Drawing.SystemColors.Window
        Me.B10.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B10.Location = New System.Drawing.Point(495, 129)
        Me.B10.Name = "B10"
        Me.B10.Size = New System.Drawing.Size(115, 22)
        Me.B10.TabIndex = 450
        Me.B10.TabStop = False
        '
        'A32
        '
        Me.A32.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A32.Location = New System.Drawing.Point(223, 86)
        Me.A32.Name = "A32"
        Me.A32.Size = New System.Drawing.Size(55, 22)
        Me.A32.TabIndex = 8
        '
        'A31
        '
        Me.A31.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A31.Location = New System.Drawing.Point(167, 86)
        Me.A31.Name = "A31"
        Me.A31.Size = New System.Drawing.Size(55, 22)
        Me.A31.TabIndex = 7
        '
        'A30
        '
        Me.A30.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A30.Location = New System.Drawing.Point(111, 86)
        Me.A30.Name = "A30"
        Me.A30.Size = New System.Drawing.Size(55, 22)
        Me.A30.TabIndex = 6
        '
        'A22
        '
        Me.A22.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A22.Location = New System.Drawing.Point(223, 63)
        Me.A22.Name = "A22"
        Me.A22.Size = New System.Drawing.Size(55, 22)
        Me.A22.TabIndex = 5
        '
        'A21
        '
        Me.A21.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A21.Location = New System.Drawing.Point(167, 63)
        Me.A21.Name = "A21"
        Me.A21.Size = New System.Drawing.Size(55, 22)
        Me.A21.TabIndex = 4
        '
        'A20
        '
        Me.A20.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A20.Location = New System.Drawing.Point(111, 63)
        Me.A20.Name = "A20"
        Me.A20.Size = New System.Drawing.Size(55, 22)
        Me.A20.TabIndex = 3
        '
        'A12
        '
        Me.A12.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A12.Location = New System.Drawing.Point(223, 40)
        Me.A12.Name = "A12"
        Me.A12.Size = New System.Drawing.Size(55, 22)
        Me.A12.TabIndex = 2
        '
        'A11
        '
        Me.A11.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A11.Location = New System.Drawing.Point(167, 40)
        Me.A11.Name = "A11"
        Me.A11.Size = New System.Drawing.Size(55, 22)
        Me.A11.TabIndex = 1
        '
        'A10
        '
        Me.A10.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A10.Location = New System.Drawing.Point(111, 40)
        Me.A10.Name = "A10"
        Me.A10.Size = New System.Drawing.Size(55, 22)
        Me.A10.TabIndex = 0
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(393, 143)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(27, 36)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 449
        Me.PictureBox4.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(29, 54)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(27, 36)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 448
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(439, 135)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 45)
        Me.Label1.TabIndex = 473
        Me.Label1.Text = "="
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(55, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 60)
        Me.Label2.TabIndex = 474
        Me.Label2.Text = "="
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Symbol", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label3.Location = New System.Drawing.Point(294, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 73)
        Me.Label3.TabIndex = 496
        Me.Label3.Text = "®"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(415, 133)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 29)
        Me.Label4.TabIndex = 497
        Me.Label4.Text = "-1"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(415, 57)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(27, 36)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 498
        Me.PictureBox5.TabStop = False
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial Narrow", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(441, 50)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(41, 60)
        Me.Label22.TabIndex = 499
        Me.Label22.Text = "="
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(376, 66)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(46, 29)
        Me.Label24.TabIndex = 500
        Me.Label24.Text = "det"
        '
        'lblDetA
        '
        Me.lblDetA.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDetA.Location = New System.Drawing.Point(481, 61)
        Me.lblDetA.Name = "lblDetA"
        Me.lblDetA.Size = New System.Drawing.Size(319, 29)
        Me.lblDetA.TabIndex = 501
        '
        'btProbeA
        '
        Me.btProbeA.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btProbeA.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btProbeA.Location = New System.Drawing.Point(613, 208)
        Me.btProbeA.Name = "btProbeA"
        Me.btProbeA.Size = New System.Drawing.Size(115, 40)
        Me.btProbeA.TabIndex = 10
        Me.btProbeA.Text = "Probe"
        Me.btProbeA.UseVisualStyleBackColor = False
        '
        'btProbeB
        '
        Me.btProbeB.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btProbeB.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btProbeB.Location = New System.Drawing.Point(613, 399)
        Me.btProbeB.Name = "btProbeB"
        Me.btProbeB.Size = New System.Drawing.Size(115, 40)
        Me.btProbeB.TabIndex = 17
        Me.btProbeB.Text = "Probe"
        Me.btProbeB.UseVisualStyleBackColor = False
        '
        'lblDetC
        '
        Me.lblDetC.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDetC.Location = New System.Drawing.Point(481, 275)
        Me.lblDetC.Name = "lblDetC"
        Me.lblDetC.Size = New System.Drawing.Size(319, 29)
        Me.lblDetC.TabIndex = 539
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(415, 271)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(27, 36)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 536
        Me.PictureBox2.TabStop = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial Narrow", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(441, 264)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 60)
        Me.Label14.TabIndex = 537
        Me.Label14.Text = "="
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Symbol", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label15.Location = New System.Drawing.Point(294, 240)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(82, 73)
        Me.Label15.TabIndex = 534
        Me.Label15.Text = "®"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label16.Location = New System.Drawing.Point(234, 264)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(2, 45)
        Me.Label16.TabIndex = 531
        Me.Label16.Text = "Label16"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label17.Location = New System.Drawing.Point(229, 264)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(2, 45)
        Me.Label17.TabIndex = 530
        Me.Label17.Text = "Label17"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label18.Location = New System.Drawing.Point(102, 264)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(2, 45)
        Me.Label18.TabIndex = 529
        Me.Label18.Text = "Label18"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label19.Location = New System.Drawing.Point(97, 264)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(2, 45)
        Me.Label19.TabIndex = 528
        Me.Label19.Text = "Label19"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label20.Location = New System.Drawing.Point(740, 343)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(2, 45)
        Me.Label20.TabIndex = 527
        Me.Label20.Text = "Label20"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label21.Location = New System.Drawing.Point(735, 343)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(2, 45)
        Me.Label21.TabIndex = 526
        Me.Label21.Text = "Label21"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label25.Location = New System.Drawing.Point(488, 343)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(2, 45)
        Me.Label25.TabIndex = 525
        Me.Label25.Text = "Label25"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label26.Location = New System.Drawing.Point(483, 343)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(2, 45)
        Me.Label26.TabIndex = 524
        Me.Label26.Text = "Label26"
        '
        'D21
        '
        Me.D21.BackColor = System.Drawing.SystemColors.Window
        Me.D21.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D21.Location = New System.Drawing.Point(613, 366)
        Me.D21.Name = "D21"
        Me.D21.Size = New System.Drawing.Size(115, 22)
        Me.D21.TabIndex = 519
        Me.D21.TabStop = False
        '
        'D11
        '
        Me.D11.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D11.Location = New System.Drawing.Point(613, 343)
        Me.D11.Name = "D11"
        Me.D11.Size = New System.Drawing.Size(115, 22)
        Me.D11.TabIndex = 518
        Me.D11.TabStop = False
        '
        'D20
        '
        Me.D20.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D20.Location = New System.Drawing.Point(497, 366)
        Me.D20.Name = "D20"
        Me.D20.Size = New System.Drawing.Size(115, 22)
        Me.D20.TabIndex = 516
        Me.D20.TabStop = False
        '
        'D10
        '
        Me.D10.BackColor = System.Drawing.SystemColors.Window
        Me.D10.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D10.Location = New System.Drawing.Point(497, 343)
        Me.D10.Name = "D10"
        Me.D10.Size = New System.Drawing.Size(115, 22)
        Me.D10.TabIndex = 515
        Me.D10.TabStop = False
        '
        'C21
        '
        Me.C21.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C21.Location = New System.Drawing.Point(167, 287)
        Me.C21.Name = "C21"
        Me.C21.Size = New System.Drawing.Size(55, 22)
        Me.C21.TabIndex = 15
        '
        'C20
        '
        Me.C20.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C20.Location = New System.Drawing.Point(111, 287)
        Me.C20.Name = "C20"
        Me.C20.Size = New System.Drawing.Size(55, 22)
        Me.C20.TabIndex = 14
        '
        'C11
        '
        Me.C11.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C11.Location = New System.Drawing.Point(167, 264)
        Me.C11.Name = "C11"
        Me.C11.Size = New System.Drawing.Size(55, 22)
        Me.C11.TabIndex = 13
        '
        'C10
        '
        Me.C10.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C10.Location = New System.Drawing.Point(111, 264)
        Me.C10.Name = "C10"
        Me.C10.Size = New System.Drawing.Size(55, 22)
        Me.C10.TabIndex = 12
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(395, 347)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(27, 36)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 514
        Me.PictureBox3.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(29, 268)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(27, 36)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 513
        Me.PictureBox6.TabStop = False
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial Narrow", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(55, 261)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(41, 60)
        Me.Label27.TabIndex = 533
        Me.Label27.Text = "="
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(417, 337)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(35, 29)
        Me.Label28.TabIndex = 535
        Me.Label28.Text = "-1"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial Narrow", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(441, 339)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(41, 45)
        Me.Label29.TabIndex = 532
        Me.Label29.Text = "="
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(376, 280)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(46, 29)
        Me.Label30.TabIndex = 538
        Me.Label30.Text = "det"
        '
        'lblLupeA
        '
        Me.lblLupeA.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLupeA.Location = New System.Drawing.Point(105, 212)
        Me.lblLupeA.Name = "lblLupeA"
        Me.lblLupeA.Size = New System.Drawing.Size(319, 29)
        Me.lblLupeA.TabIndex = 540
        '
        'lblLupeB
        '
        Me.lblLupeB.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLupeB.Location = New System.Drawing.Point(105, 402)
        Me.lblLupeB.Name = "lblLupeB"
        Me.lblLupeB.Size = New System.Drawing.Size(319, 29)
        Me.lblLupeB.TabIndex = 541
        '
        'lblFA
        '
        Me.lblFA.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFA.Location = New System.Drawing.Point(16, 212)
        Me.lblFA.Name = "lblFA"
        Me.lblFA.Size = New System.Drawing.Size(83, 29)
        Me.lblFA.TabIndex = 542
        '
        'lblFB
        '
        Me.lblFB.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFB.Location = New System.Drawing.Point(16, 402)
        Me.lblFB.Name = "lblFB"
        Me.lblFB.Size = New System.Drawing.Size(83, 29)
        Me.lblFB.TabIndex = 543
        '
        'frmMatrixRBKehrmatrix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(871, 557)
        Me.Controls.Add(Me.lblFB)
        Me.Controls.Add(Me.lblFA)
        Me.Controls.Add(Me.lblLupeB)
        Me.Controls.Add(Me.lblLupeA)
        Me.Controls.Add(Me.lblDetC)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.D21)
        Me.Controls.Add(Me.D11)
        Me.Controls.Add(Me.D20)
        Me.Controls.Add(Me.D10)
        Me.Controls.Add(Me.C21)
        Me.Controls.Add(Me.C20)
        Me.Controls.Add(Me.C11)
        Me.Controls.Add(Me.C10)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.btProbeB)
        Me.Controls.Add(Me.btProbeA)
        Me.Controls.Add(Me.lblDetA)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label125)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.btStartB)
        Me.Controls.Add(Me.btCB)
        Me.Controls.Add(Me.btStartA)
        Me.Controls.Add(Me.btCA)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.B32)
        Me.Controls.Add(Me.B22)
        Me.Controls.Add(Me.B12)
        Me.Controls.Add(Me.B31)
        Me.Controls.Add(Me.B21)
        Me.Controls.Add(Me.B11)
        Me.Controls.Add(Me.B30)
        Me.Controls.Add(Me.B20)
        Me.Controls.Add(Me.B10)
        Me.Controls.Add(Me.A32)
        Me.Controls.Add(Me.A31)
        Me.Controls.Add(Me.A30)
        Me.Controls.Add(Me.A22)
        Me.Controls.Add(Me.A21)
        Me.Controls.Add(Me.A20)
        Me.Controls.Add(Me.A12)
        Me.Controls.Add(Me.A11)
        Me.Controls.Add(Me.A10)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label24)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMatrixRBKehrmatrix"
        Me.Text = " Bilden der Kehrmatrix von A bzw. B (kommutative Matrix zu A bzw. B)"
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents btStartB As System.Windows.Forms.Button
    Friend WithEvents btCB As System.Windows.Forms.Button
    Friend WithEvents btStartA As System.Windows.Forms.Button
    Friend WithEvents btCA As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents B32 As System.Windows.Forms.TextBox
    Friend WithEvents B22 As System.Windows.Forms.TextBox
    Friend WithEvents B12 As System.Windows.Forms.TextBox
    Friend WithEvents B31 As System.Windows.Forms.TextBox
    Friend WithEvents B21 As System.Windows.Forms.TextBox
    Friend WithEvents B11 As System.Windows.Forms.TextBox
    Friend WithEvents B30 As System.Windows.Forms.TextBox
    Friend WithEvents B20 As System.Windows.Forms.TextBox
    Friend WithEvents B10 As System.Windows.Forms.TextBox
    Friend WithEvents A32 As System.Windows.Forms.TextBox
    Friend WithEvents A31 As System.Windows.Forms.TextBox
    Friend WithEvents A30 As System.Windows.Forms.TextBox
    Friend WithEvents A22 As System.Windows.Forms.TextBox
    Friend WithEvents A21 As System.Windows.Forms.TextBox
    Friend WithEvents A20 As System.Windows.Forms.TextBox
    Friend WithEvents A12 As System.Windows.Forms.TextBox
    Friend WithEvents A11 As System.Windows.Forms.TextBox
    Friend WithEvents A10 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblDetA As System.Windows.Forms.Label
    Friend WithEvents btProbeA As System.Windows.Forms.Button
    Friend WithEvents btProbeB As System.Windows.Forms.Button
    Friend WithEvents lblDetC As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents D21 As System.Windows.Forms.TextBox
    Friend WithEvents D11 As System.Windows.Forms.TextBox
    Friend WithEvents D20 As System.Windows.Forms.TextBox
    Friend WithEvents D10 As System.Windows.Forms.TextBox
    Friend WithEvents C21 As System.Windows.Forms.TextBox
    Friend WithEvents C20 As System.Windows.Forms.TextBox
    Friend WithEvents C11 As System.Windows.Forms.TextBox
    Friend WithEvents C10 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents lblLupeA As System.Windows.Forms.Label
    Friend WithEvents lblLupeB As System.Windows.Forms.Label
    Friend WithEvents lblFA As System.Windows.Forms.Label
    Friend WithEvents lblFB As System.Windows.Forms.Label
End Class
