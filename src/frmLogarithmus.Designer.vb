<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogarithmus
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
        Me.txtXmin = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtXmax = New System.Windows.Forms.TextBox()
        Me.cbLogX = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtYmin = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtYmax = New System.Windows.Forms.TextBox()
        Me.cbLogY = New System.Windows.Forms.CheckBox()
        Me.btZeichnen = New System.Windows.Forms.Button()
        Me.btC = New System.Windows.Forms.Button()
        Me.lblMeldung = New System.Windows.Forms.Label()
        Me.pbGraph = New System.Windows.Forms.PictureBox()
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
        Me.txtF.Size = New System.Drawing.Size(555, 23)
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
        Me.Label2.Text = "X von"
        '
        'txtXmin
        '
        Me.txtXmin.Location = New System.Drawing.Point(65, 45)
        Me.txtXmin.Name = "txtXmin"
        Me.txtXmin.Size = New System.Drawing.Size(90, 23)
        Me.txtXmin.TabIndex = 3
        Me.txtXmin.Text = "0,1"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(165, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "bis"
        '
        'txtXmax
        '
        Me.txtXmax.Location = New System.Drawing.Point(200, 45)
        Me.txtXmax.Name = "txtXmax"
        Me.txtXmax.Size = New System.Drawing.Size(90, 23)
        Me.txtXmax.TabIndex = 5
        Me.txtXmax.Text = "100"
        '
        'cbLogX
        '
        Me.cbLogX.Location = New System.Drawing.Point(300, 46)
        Me.cbLogX.Name = "cbLogX"
        Me.cbLogX.Size = New System.Drawing.Size(130, 22)
        Me.cbLogX.TabIndex = 6
        Me.cbLogX.Text = "logarithmisch"
        Me.cbLogX.Checked = True
        Me.cbLogX.CheckState = System.Windows.Forms.CheckState.Checked
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 20)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Y von"
        '
        'txtYmin
        '
        Me.txtYmin.Location = New System.Drawing.Point(65, 75)
        Me.txtYmin.Name = "txtYmin"
        Me.txtYmin.Size = New System.Drawing.Size(90, 23)
        Me.txtYmin.TabIndex = 8
        Me.txtYmin.Text = "0,1"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(165, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 20)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "bis"
        '
        'txtYmax
        '
        Me.txtYmax.Location = New System.Drawing.Point(200, 75)
        Me.txtYmax.Name = "txtYmax"
        Me.txtYmax.Size = New System.Drawing.Size(90, 23)
        Me.txtYmax.TabIndex = 10
        Me.txtYmax.Text = "1000"
        '
        'cbLogY
        '
        Me.cbLogY.Location = New System.Drawing.Point(300, 76)
        Me.cbLogY.Name = "cbLogY"
        Me.cbLogY.Size = New System.Drawing.Size(130, 22)
        Me.cbLogY.TabIndex = 11
        Me.cbLogY.Text = "logarithmisch"
        Me.cbLogY.Checked = True
        Me.cbLogY.CheckState = System.Windows.Forms.CheckState.Checked
        '
        'btZeichnen
        '
        Me.btZeichnen.Location = New System.Drawing.Point(450, 44)
        Me.btZeichnen.Name = "btZeichnen"
        Me.btZeichnen.Size = New System.Drawing.Size(170, 27)
        Me.btZeichnen.TabIndex = 12
        Me.btZeichnen.Text = "Zeichnen"
        '
        'btC
        '
        Me.btC.Location = New System.Drawing.Point(450, 74)
        Me.btC.Name = "btC"
        Me.btC.Size = New System.Drawing.Size(170, 27)
        Me.btC.TabIndex = 13
        Me.btC.Text = "Löschen"
        '
        'lblMeldung
        '
        Me.lblMeldung.Location = New System.Drawing.Point(12, 106)
        Me.lblMeldung.Name = "lblMeldung"
        Me.lblMeldung.Size = New System.Drawing.Size(608, 20)
        Me.lblMeldung.TabIndex = 14
        Me.lblMeldung.ForeColor = System.Drawing.Color.Red
        '
        'pbGraph
        '
        Me.pbGraph.Location = New System.Drawing.Point(12, 130)
        Me.pbGraph.Name = "pbGraph"
        Me.pbGraph.Size = New System.Drawing.Size(608, 420)
        Me.pbGraph.TabIndex = 15
        Me.pbGraph.BackColor = System.Drawing.Color.White
        Me.pbGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'frmLogarithmus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 562)
        Me.Controls.Add(Me.pbGraph)
        Me.Controls.Add(Me.lblMeldung)
        Me.Controls.Add(Me.btC)
        Me.Controls.Add(Me.btZeichnen)
        Me.Controls.Add(Me.cbLogY)
        Me.Controls.Add(Me.txtYmax)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtYmin)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cbLogX)
        Me.Controls.Add(Me.txtXmax)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtXmin)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtF)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmLogarithmus"
        Me.Text = "Funktionen mit logarithmisch geteilten Achsen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtF As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtXmin As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtXmax As System.Windows.Forms.TextBox
    Friend WithEvents cbLogX As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtYmin As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtYmax As System.Windows.Forms.TextBox
    Friend WithEvents cbLogY As System.Windows.Forms.CheckBox
    Friend WithEvents btZeichnen As System.Windows.Forms.Button
    Friend WithEvents btC As System.Windows.Forms.Button
    Friend WithEvents lblMeldung As System.Windows.Forms.Label
    Friend WithEvents pbGraph As System.Windows.Forms.PictureBox
End Class
