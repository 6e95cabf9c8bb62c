<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRom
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
        Me.txtRom = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDez = New System.Windows.Forms.TextBox()
        Me.btRom2Dez = New System.Windows.Forms.Button()
        Me.btDez2Rom = New System.Windows.Forms.Button()
        Me.btC = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Römische Zahl:"
        '
        'txtRom
        '
        Me.txtRom.Location = New System.Drawing.Point(130, 12)
        Me.txtRom.Name = "txtRom"
        Me.txtRom.Size = New System.Drawing.Size(200, 26)
        Me.txtRom.TabIndex = 1
        Me.txtRom.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtRom.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Dezimalzahl:"
        '
        'txtDez
        '
        Me.txtDez.Location = New System.Drawing.Point(130, 52)
        Me.txtDez.Name = "txtDez"
        Me.txtDez.Size = New System.Drawing.Size(200, 26)
        Me.txtDez.TabIndex = 3
        Me.txtDez.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        '
        'btRom2Dez
        '
        Me.btRom2Dez.Location = New System.Drawing.Point(12, 95)
        Me.btRom2Dez.Name = "btRom2Dez"
        Me.btRom2Dez.Size = New System.Drawing.Size(150, 30)
        Me.btRom2Dez.TabIndex = 4
        Me.btRom2Dez.Text = "Römisch -> Dezimal"
        '
        'btDez2Rom
        '
        Me.btDez2Rom.Location = New System.Drawing.Point(180, 95)
        Me.btDez2Rom.Name = "btDez2Rom"
        Me.btDez2Rom.Size = New System.Drawing.Size(150, 30)
        Me.btDez2Rom.TabIndex = 5
        Me.btDez2Rom.Text = "Dezimal -> Römisch"
        '
        'btC
        '
        Me.btC.Location = New System.Drawing.Point(12, 135)
        Me.btC.Name = "btC"
        Me.btC.Size = New System.Drawing.Size(318, 26)
        Me.btC.TabIndex = 6
        Me.btC.Text = "Löschen"
        '
        'frmRom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(344, 175)
        Me.Controls.Add(Me.btC)
        Me.Controls.Add(Me.btDez2Rom)
        Me.Controls.Add(Me.btRom2Dez)
        Me.Controls.Add(Me.txtDez)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtRom)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmRom"
        Me.Text = "Römische Zahlzeichen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtRom As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDez As System.Windows.Forms.TextBox
    Friend WithEvents btRom2Dez As System.Windows.Forms.Button
    Friend WithEvents btDez2Rom As System.Windows.Forms.Button
    Friend WithEvents btC As System.Windows.Forms.Button
End Class
