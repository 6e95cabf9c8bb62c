<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMatrixRBMatrixMalMatrix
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
        Me.SuspendLayout()
        '
        'frmMatrixRBMatrixMalMatrix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 300)
        Me.Name = "frmMatrixRBMatrixMalMatrix"
        Me.Text = "Rechenblatt - Matrix mal Matrix"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents A11 As System.Windows.Forms.TextBox
    Friend WithEvents A12 As System.Windows.Forms.TextBox
    Friend WithEvents A13 As System.Windows.Forms.TextBox
    Friend WithEvents A14 As System.Windows.Forms.TextBox
    Friend WithEvents A15 As System.Windows.Forms.TextBox
    Friend WithEvents A16 As System.Windows.Forms.TextBox
    Friend WithEvents A21 As System.Windows.Forms.TextBox
    Friend WithEvents A22 As System.Windows.Forms.TextBox
    Friend WithEvents A23 As System.Windows.Forms.TextBox
    Friend WithEvents A24 As System.Windows.Forms.TextBox
    Friend WithEvents A25 As System.Windows.Forms.TextBox
    Friend WithEvents A26 As System.Windows.Forms.TextBox
    Friend WithEvents A31 As System.Windows.Forms.TextBox
    Friend WithEvents A32 As System.Windows.Forms.TextBox
    Friend WithEvents A33 As System.Windows.Forms.TextBox
    Friend WithEvents A34 As System.Windows.Forms.TextBox
    Friend WithEvents A35 As System.Windows.Forms.TextBox
    Friend WithEvents A36 As System.Windows.Forms.TextBox
    Friend WithEvents A41 As System.Windows.Forms.TextBox
    Friend WithEvents A42 As System.Windows.Forms.TextBox
    Friend WithEvents A43 As System.Windows.Forms.TextBox
    Friend WithEvents A44 As System.Windows.Forms.TextBox
    Friend WithEvents A45 As System.Windows.Forms.TextBox
    Friend WithEvents A46 As System.Windows.Forms.TextBox
    Friend WithEvents A51 As System.Windows.Forms.TextBox
    Friend WithEvents A52 As System.Windows.Forms.TextBox
    Friend WithEvents A53 As System.Windows.Forms.TextBox
    Friend WithEvents A54 As System.Windows.Forms.TextBox
    Friend WithEvents A55 As System.Windows.Forms.TextBox
    Friend WithEvents A56 As System.Windows.Forms.TextBox
    Friend WithEvents A61 As System.Windows.Forms.TextBox
    Friend WithEvents A62 As System.Windows.Forms.TextBox
    Friend WithEvents A63 As System.Windows.Forms.TextBox
    Friend WithEvents A64 As System.Windows.Forms.TextBox
    Friend WithEvents A65 As System.Windows.Forms.TextBox
    Friend WithEvents A66 As System.Windows.Forms.TextBox
    Friend WithEvents B11 As System.Windows.Forms.TextBox
    Friend WithEvents B12 As System.Windows.Forms.TextBox
    Friend WithEvents B13 As System.Windows.Forms.TextBox
    Friend WithEvents B14 As System.Windows.Forms.TextBox
    Friend WithEvents B15 As System.Windows.Forms.TextBox
    Friend WithEvents B16 As System.Windows.Forms.TextBox
    Friend WithEvents B21 As System.Windows.Forms.TextBox
    Friend WithEvents B22 As System.Windows.Forms.TextBox
    Friend WithEvents B23 As System.Windows.Forms.TextBox
    Friend WithEvents B24 As System.Windows.Forms.TextBox
    Friend WithEvents B25 As System.Windows.Forms.TextBox
    Friend WithEvents B26 As System.Windows.Forms.TextBox
    Friend WithEvents B31 As System.Windows.Forms.TextBox
    Friend WithEvents B32 As System.Windows.Forms.TextBox
    Friend WithEvents B33 As System.Windows.Forms.TextBox
    Friend WithEvents B34 As System.Windows.Forms.TextBox
    Friend WithEvents B35 As System.Windows.Forms.TextBox
    Friend WithEvents B36 As System.Windows.Forms.TextBox
    Friend WithEvents B41 As System.Windows.Forms.TextBox
    Friend WithEvents B42 As System.Windows.Forms.TextBox
    Friend WithEvents B43 As System.Windows.Forms.TextBox
    Friend WithEvents B44 As System.Windows.Forms.TextBox
    Friend WithEvents B45 As System.Windows.Forms.TextBox
    Friend WithEvents B46 As System.Windows.Forms.TextBox
    Friend WithEvents B51 As System.Windows.Forms.TextBox
    Friend WithEvents B52 As System.Windows.Forms.TextBox
    Friend WithEvents B53 As System.Windows.Forms.TextBox
    Friend WithEvents B54 As System.Windows.Forms.TextBox
    Friend WithEvents B55 As System.Windows.Forms.TextBox
    Friend WithEvents B56 As System.Windows.Forms.TextBox
    Friend WithEvents B61 As System.Windows.Forms.TextBox
    Friend WithEvents B62 As System.Windows.Forms.TextBox
    Friend WithEvents B63 As System.Windows.Forms.TextBox
    Friend WithEvents B64 As System.Windows.Forms.TextBox
    Friend WithEvents B65 As System.Windows.Forms.TextBox
    Friend WithEvents B66 As System.Windows.Forms.TextBox
End Class
