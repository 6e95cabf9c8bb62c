<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMatrixKommutativeM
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
        Me.lblText = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblText
        '
        Me.lblText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblText.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblText.Name = "lblText"
        Me.lblText.Padding = New System.Windows.Forms.Padding(10)
        Me.lblText.TabIndex = 0
        Me.lblText.Text = "Zwei quadratische Matrizen A und B heißen kommutativ (vertauschbar), wenn A · B = B · A gilt." & vbCrLf & _
            "Das ist eine Ausnahme, denn im Allgemeinen ist A · B ungleich B · A." & vbCrLf & _
            vbCrLf & _
            "Kommutativ zu jeder Matrix A derselben Ordnung ist die Einheitsmatrix E: A · E = E · A = A." & vbCrLf & _
            vbCrLf & _
            "Kehrmatrix (inverse Matrix)" & vbCrLf & _
            "Die Kehrmatrix A⁻¹ ist die zu A kommutative Matrix, deren Produkt mit A die Einheitsmatrix ergibt:" & vbCrLf & _
            "   A · A⁻¹ = A⁻¹ · A = E" & vbCrLf & _
            vbCrLf & _
            "Sie existiert nur für quadratische Matrizen mit det A ungleich 0 (reguläre Matrizen)." & vbCrLf & _
            vbCrLf & _
            "Für eine 2x2 Matrix gilt:" & vbCrLf & _
            "   A = | a  b |        A⁻¹ = 1 / (a·d - b·c) · |  d  -b |" & vbCrLf & _
            "       | c  d |                                 | -c   a |" & vbCrLf & _
            vbCrLf & _
            "Probe: Das Rechenblatt ""Kehrmatrix"" überträgt mit ""Probe"" eine Matrix und ihre Kehrmatrix in das" & vbCrLf & _
            "Rechenblatt ""Matrix mal Matrix""; ihr Produkt ist die Einheitsmatrix."
        '
        'frmMatrixKommutativeM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(920, 480)
        Me.Controls.Add(Me.lblText)
        Me.Name = "frmMatrixKommutativeM"
        Me.Text = "Kommutative Matrizen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblText As System.Windows.Forms.Label
End Class
