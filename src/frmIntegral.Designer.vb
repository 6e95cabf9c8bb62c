<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIntegral
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtF = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtA = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtB = New System.Windows.Forms.TextBox()
        Me.btBerechnen = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblErgebnis = New System.Windows.Forms.Label()
        Me.btC = New System.Windows.Forms.Button()
        Me.pbGraph = New System.Windows.Forms.PictureBox()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "f(X) ="
        '
        'txtF
        '
        Me.txtF.Location = New System.Drawing.Point(65, 12)
        Me.txtF.Name = "txtF"
        Me.txtF.Size = New System.Drawing.Size(435, 23)
        Me.txtF.TabIndex = 1
        Me.txtF.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "a ="
        '
        'txtA
        '
        Me.txtA.Location = New System.Drawing.Point(65, 45)
        Me.txtA.Name = "txtA"
        Me.txtA.Size = New System.Drawing.Size(100, 23)
        Me.txtA.TabIndex = 3
        Me.txtA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(180, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "b ="
        '
        'txtB
        '
        Me.txtB.Location = New System.Drawing.Point(215, 45)
        Me.txtB.Name = "txtB"
        Me.txtB.Size = New System.Drawing.Size(100, 23)
        Me.txtB.TabIndex = 5
        Me.txtB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        '
        'btBerechnen
        '
        Me.btBerechnen.Location = New System.Drawing.Point(330, 43)
        Me.btBerechnen.Name = "btBerechnen"
        Me.btBerechnen.Size = New System.Drawing.Size(170, 27)
        Me.btBerechnen.TabIndex = 6
        Me.btBerechnen.Text = "Integral berechnen"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 82)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 20)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Integral von a bis b ="
        Me.Label4.AutoSize = True
        '
        'lblErgebnis
        '
        Me.lblErgebnis.Location = New System.Drawing.Point(130, 78)
        Me.lblErgebnis.Name = "lblErgebnis"
        Me.lblErgebnis.Size = New System.Drawing.Size(370, 24)
        Me.lblErgebnis.TabIndex = 8
        Me.lblErgebnis.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblErgebnis.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblErgebnis.BackColor = System.Drawing.Color.LightYellow
        '
        'btC
        '
        Me.btC.Location = New System.Drawing.Point(420, 110)
        Me.btC.Name = "btC"
        Me.btC.Size = New System.Drawing.Size(80, 24)
        Me.btC.TabIndex = 9
        Me.btC.Text = "Löschen"
        '
        'pbGraph
        '
        Me.pbGraph.Location = New System.Drawing.Point(12, 140)
        Me.pbGraph.Name = "pbGraph"
        Me.pbGraph.Size = New System.Drawing.Size(488, 320)
        Me.pbGraph.TabIndex = 10
        Me.pbGraph.BackColor = System.Drawing.Color.White
        Me.pbGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolTip1.SetToolTip(Me.txtF, "Formel mit der Variablen (X), z. B. 2*(X)^2 oder SIN((X)); Konstanten (PI) und (E)")
        '
        'frmIntegral
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(512, 472)
        Me.Controls.Add(Me.pbGraph)
        Me.Controls.Add(Me.btC)
        Me.Controls.Add(Me.lblErgebnis)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btBerechnen)
        Me.Controls.Add(Me.txtB)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtA)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtF)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmIntegral"
        Me.Text = "Bestimmtes Integral"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtF As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtA As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtB As System.Windows.Forms.TextBox
    Friend WithEvents btBerechnen As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblErgebnis As System.Windows.Forms.Label
    Friend WithEvents btC As System.Windows.Forms.Button
    Friend WithEvents pbGraph As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
