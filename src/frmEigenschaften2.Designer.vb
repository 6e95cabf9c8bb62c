<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEigenschaften2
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
        Me.lblEigenschaften = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblEigenschaften
        '
        Me.lblEigenschaften.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEigenschaften.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.lblEigenschaften.Name = "lblEigenschaften"
        '
        'frmEigenschaften2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 400)
        Me.Controls.Add(Me.lblEigenschaften)
        Me.Name = "frmEigenschaften2"
        Me.Text = "Eigenschaften"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblEigenschaften As System.Windows.Forms.Label
End Class
