<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRadionuklid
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRadionuklid))
        Me.txtHWZ = New System.Windows.Forms.TextBox()
        Me.txtR1 = New System.Windows.Forms.TextBox()
        Me.txtIV = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cbIsotop = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtZE1 = New System.Windows.Forms.TextBox()
        Me.txtZP1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtZE2 = New System.Windows.Forms.TextBox()
        Me.txtZP2 = New System.Windows.Forms.TextBox()
        Me.txtR2 = New System.Windows.Forms.TextBox()
        Me.txtZE3 = New System.Windows.Forms.TextBox()
        Me.txtZP3 = New System.Windows.Forms.TextBox()
        Me.txtR3 = New System.Windows.Forms.TextBox()
        Me.btNeu = New System.Windows.Forms.Button()
        Me.btSpeichern = New System.Windows.Forms.Button()
        Me.btClear = New System.Windows.Forms.Button()
        Me.lblIndex = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtZE4 = New System.Windows.Forms.TextBox()
        Me.txtZP4 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtR4 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtHWZ
        '
        Me.txtHWZ.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtHWZ.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHWZ.Location = New System.Drawing.Point(213, 25)
        Me.txtHWZ.Name = "txtHWZ"
        Me.txtHWZ.Size = New System.Drawing.Size(77, 21)
        Me.txtHWZ.TabIndex = 3
        Me.ToolTip.SetToolTip(Me.txtHWZ, "Doppelklick übergibt Wert in den Hauptrechner")
        '
        'txtR1
        '
        Me.txtR1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtR1.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.txtR1.Location = New System.Drawing.Point(296, 25)
        Me.txtR1.Name = "txtR1"
        Me.txtR1.Size = New System.Drawing.Size(86, 22)
        Me.txtR1.TabIndex = 4
        '
        'txtIV
        '
        Me.txtIV.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtIV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIV.Location = New System.Drawing.Point(93, 25)
        Me.txtIV.Name = "txtIV"
        Me.txtIV.Size = New System.Drawing.Size(115, 21)
        Me.txtIV.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(293, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 16)
        Me.Label11.TabIndex = 70
        Me.Label11.Text = "Radioaktivität"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(213, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(86, 16)
        Me.Label10.TabIndex = 69
        Me.Label10.Text = "Halbwertzeit"
        '
        'cbIsotop
        '
        Me.cbIsotop.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbIsotop.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbIsotop.FormattingEnabled = True
        Me.cbIsotop.Location = New System.Drawing.Point(2, 25)
        Me.cbIsotop.Name = "cbIsotop"
        Me.cbIsotop.Size = New System.Drawing.Size(85, 23)
        Me.cbIsotop.Sorted = True
        Me.cbIsotop.TabIndex = 1
        Me.ToolTip.SetToolTip(Me.cbIsotop, "Nuklid auswählen")
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(91, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 16)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "Isotopenverhältnis"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 15)
        Me.Label3.TabIndex = 66
        Me.Label3.Text = "Isotop"
        '
        'txtZE1
        '
        Me.txtZE1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtZE1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZE1.Location = New System.Drawing.Point(387, 25)
        Me.txtZE1.Name = "txtZE1"
        Me.txtZE1.Size = New System.Drawing.Size(133, 21)
        Me.txtZE1.TabIndex = 5
        Me.ToolTip.SetToolTip(Me.txtZE1, "Doppelklick übergibt Wert in den Hauptrechner")
        '
        'txtZP1
        '
        Me.txtZP1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtZP1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZP1.Location = New System.Drawing.Point(526, 25)
        Me.txtZP1.Name = "txtZP1"
        Me.txtZP1.Size = New System.Drawing.Size(97, 21)
        Me.txtZP1.TabIndex = 6
        Me.ToolTip.SetToolTip(Me.txtZP1, "Doppelklick schreibt Inhalt in das Isotop-Fenster")
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(523, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "Zerfallsprodukt"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(387, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(133, 16)
        Me.Label4.TabIndex = 74
        Me.Label4.Text = "Zerfallsenergie (MeV)"
        '
        'txtZE2
        '
        Me.txtZE2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtZE2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZE2.Location = New System.Drawing.Point(387, 52)
        Me.txtZE2.Name = "txtZE2"
        Me.txtZE2.Size = New System.Drawing.Size(133, 21)
        Me.txtZE2.TabIndex = 8
        Me.ToolTip.SetToolTip(Me.txtZE2, "Doppelklick übergibt Wert in den Hauptrechner")
        '
        'txtZP2
        '
        Me.txtZP2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtZP2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZP2.Location = New System.Drawing.Point(526, 52)
        Me.txtZP2.Name = "txtZP2"
        Me.txtZP2.Size = New System.Drawing.Size(97, 21)
        Me.txtZP2.TabIndex = 9
        Me.ToolTip.SetToolTip(Me.txtZP2, "Doppelklick schreibt Inhalt in das Isotop-Fenster")
        '
        'txtR2
        '
        Me.txtR2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtR2.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.txtR2.Location = New System.Drawing.Point(296, 52)
        Me.txtR2.Name = "txtR2"
        Me.txtR2.Size = New System.Drawing.Size(86, 22)
        Me.txtR2.TabIndex = 7
        '
        'txtZE3
        '
        Me.txtZE3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtZE3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZE3.Location = New System.Drawing.Point(387, 79)
        Me.txtZE3.Name = "txtZE3"
        Me.txtZE3.Size = New System.Drawing.Size(133, 21)
        Me.txtZE3.TabIndex = 11
        Me.ToolTip.SetToolTip(Me.txtZE3, "Doppelklick übergibt Wert in den Hauptrechner")
        '
        'txtZP3
        '
        Me.txtZP3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtZP3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZP3.Location = New System.Drawing.Point(526, 79)
        Me.txtZP3.Name = "txtZP3"
        Me.txtZP3.Size = New System.Drawing.Size(97, 21)
        Me.txtZP3.TabIndex = 12
        Me.ToolTip.SetToolTip(Me.txtZP3, "Doppelklick schreibt Inhalt in das Isotop-Fenster")
        '
        'txtR3
        '
        Me.txtR3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtR3.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.txtR3.Location = New System.Drawing.Point(296, 79)
        Me.txtR3.Name = "txtR3"
        Me.txtR3.Size = New System.Drawing.Size(86, 22)
        Me.txtR3.TabIndex = 10
        '
        'btNeu
        '
        Me.btNeu.BackColor = System.Drawing.Color.Aqua
        Me.btNeu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNeu.Location = New System.Drawing.Point(179, 52)
        Me.btNeu.Name = "btNeu"
        Me.btNeu.Size = New System.Drawing.Size(110, 23)
        Me.btNeu.TabIndex = 17
        Me.btNeu.Text = "DS neu"
        Me.btNeu.UseVisualStyleBackColor = False
        '
        'btSpeichern
        '
        Me.btSpeichern.BackColor = System.Drawing.Color.Lime
        Me.btSpeichern.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSpeichern.Location = New System.Drawing.Point(179, 79)
        Me.btSpeichern.Name = "btSpeichern"
        Me.btSpeichern.Size = New System.Drawing.Size(111, 23)
        Me.btSpeichern.TabIndex = 16
        Me.btSpeichern.Text = "DS speichern"
        Me.btSpeichern.UseVisualStyleBackColor = False
        '
        'btClear
        '
        Me.btClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btClear.Location = New System.Drawing.Point(93, 52)
        Me.btClear.Name = "btClear"
        Me.btClear.Size = New System.Drawing.Size(80, 50)
        Me.btClear.TabIndex = 18
        Me.btClear.Text = "DS löschen"
        Me.btClear.UseVisualStyleBackColor = False
        '
        'lblIndex
        '
        Me.lblIndex.Location = New System.Drawing.Point(39, 50)
        Me.lblIndex.Name = "lblIndex"
        Me.lblIndex.Size = New System.Drawing.Size(47, 17)
        Me.lblIndex.TabIndex = 87
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 88
        Me.Label5.Text = "DS-Nr:"
        '
        'txtZE4
        '
        Me.txtZE4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtZE4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZE4.Location = New System.Drawing.Point(387, 106)
        Me.txtZE4.Name = "txtZE4"
        Me.txtZE4.Size = New System.Drawing.Size(133, 21)
        Me.txtZE4.TabIndex = 14
        Me.ToolTip.SetToolTip(Me.txtZE4, "Doppelklick übergibt Wert in den Hauptrechner")
        '
        'txtZP4
        '
        Me.txtZP4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtZP4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZP4.Location = New System.Drawing.Point(526, 106)
        Me.txtZP4.Name = "txtZP4"
        Me.txtZP4.Size = New System.Drawing.Size(97, 21)
        Me.txtZP4.TabIndex = 15
        Me.ToolTip.SetToolTip(Me.txtZP4, "Doppelklick schreibt Inhalt in das Isotop-Fenster")
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 61)
        Me.Label6.TabIndex = 89
        Me.Label6.Text = "a  b-  b+   e"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(24, 78)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(99, 52)
        Me.Label7.TabIndex = 90
        Me.Label7.Text = "-Strahlung   -Strahlung   -Strahlung    -Elektroneneinfang"
        '
        'txtR4
        '
        Me.txtR4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtR4.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.txtR4.Location = New System.Drawing.Point(296, 106)
        Me.txtR4.Name = "txtR4"
        Me.txtR4.Size = New System.Drawing.Size(86, 22)
        Me.txtR4.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label8.Location = New System.Drawing.Point(4, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 91
        Me.Label8.Text = "g"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(24, 65)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 13)
        Me.Label9.TabIndex = 92
        Me.Label9.Text = "-Strahlung"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(125, 117)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 13)
        Me.Label12.TabIndex = 93
        Me.Label12.Text = "SF   Spontanzerfall"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(126, 104)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(113, 13)
        Me.Label13.TabIndex = 94
        Me.Label13.Text = "IT    Isomerieübergang"
        '
        'frmRadionuklid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(626, 132)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtZE4)
        Me.Controls.Add(Me.txtZP4)
        Me.Controls.Add(Me.txtR4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblIndex)
        Me.Controls.Add(Me.btClear)
        Me.Controls.Add(Me.btSpeichern)
        Me.Controls.Add(Me.btNeu)
        Me.Controls.Add(Me.txtZE3)
        Me.Controls.Add(Me.txtZP3)
        Me.Controls.Add(Me.txtR3)
        Me.Controls.Add(Me.txtZE2)
        Me.Controls.Add(Me.txtZP2)
        Me.Controls.Add(Me.txtR2)
        Me.Controls.Add(Me.txtZE1)
        Me.Controls.Add(Me.txtZP1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtHWZ)
        Me.Controls.Add(Me.txtR1)
        Me.Controls.Add(Me.txtIV)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cbIsotop)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmRadionuklid"
        Me.Text = "Eigenschaften einiger Radionuklide"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtHWZ As System.Windows.Forms.TextBox
    Friend WithEvents txtR1 As System.Windows.Forms.TextBox
    Friend WithEvents txtIV As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cbIsotop As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtZE1 As System.Windows.Forms.TextBox
    Friend WithEvents txtZP1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtZE2 As System.Windows.Forms.TextBox
    Friend WithEvents txtZP2 As System.Windows.Forms.TextBox
    Friend WithEvents txtR2 As System.Windows.Forms.TextBox
    Friend WithEvents txtZE3 As System.Windows.Forms.TextBox
    Friend WithEvents txtZP3 As System.Windows.Forms.TextBox
    Friend WithEvents txtR3 As System.Windows.Forms.TextBox
    Friend WithEvents btNeu As System.Windows.Forms.Button
    Friend WithEvents btSpeichern As System.Windows.Forms.Button
    Friend WithEvents btClear As System.Windows.Forms.Button
    Friend WithEvents lblIndex As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtZE4 As System.Windows.Forms.TextBox
    Friend WithEvents txtZP4 As System.Windows.Forms.TextBox
    Friend WithEvents txtR4 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
