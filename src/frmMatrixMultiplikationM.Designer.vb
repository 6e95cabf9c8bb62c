<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMatrixMultiplikationM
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
        Me.lblText.Text = "Das Produkt A · B zweier Matrizen existiert nur, wenn die Spaltenanzahl von A gleich der Zeilenanzahl von B ist." & vbCrLf & _
            vbCrLf & _
            "   A (m x n)  ·  B (n x p)  =  C (m x p)" & vbCrLf & _
            vbCrLf & _
            "Das Element cik ist das Skalarprodukt der i-ten Zeile von A mit der k-ten Spalte von B:" & vbCrLf & _
            vbCrLf & _
            "   cik = ai1 · b1k + ai2 · b2k + ... + ain · bnk" & vbCrLf & _
            vbCrLf & _
            "Beispiel:" & vbCrLf & _
            "   | 1  2 |     | 5  6 |     | 1·5 + 2·7   1·6 + 2·8 |     | 19  22 |" & vbCrLf & _
            "   | 3  4 |  ·  | 7  8 |  =  | 3·5 + 4·7   3·6 + 4·8 |  =  | 43  50 |" & vbCrLf & _
            vbCrLf & _
            "Die Multiplikation ist im Allgemeinen nicht kommutativ: A · B ist meist ungleich B · A." & vbCrLf & _
            "Sie ist assoziativ: (A · B) · C = A · (B · C), und es gilt A · E = E · A = A (E = Einheitsmatrix)."
        '
        'frmMatrixMultiplikationM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(920, 480)
        Me.Controls.Add(Me.lblText)
        Me.Name = "frmMatrixMultiplikationM"
        Me.Text = "Multiplikation von Matrizen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblText As System.Windows.Forms.Label
End Class
