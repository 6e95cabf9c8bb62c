<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMatrixAddition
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
        Me.lblText.Text = "Addieren (und subtrahieren) lassen sich nur Matrizen gleicher Ordnung." & vbCrLf & _
            vbCrLf & _
            "Man addiert die Elemente an gleicher Stelle:" & vbCrLf & _
            "   C = A + B   mit   cik = aik + bik" & vbCrLf & _
            vbCrLf & _
            "Ebenso die Subtraktion:" & vbCrLf & _
            "   C = A - B   mit   cik = aik - bik" & vbCrLf & _
            vbCrLf & _
            "Beispiel:" & vbCrLf & _
            "   | 1  2 |     | 5  6 |     |  6   8 |" & vbCrLf & _
            "   | 3  4 |  +  | 7  8 |  =  | 10  12 |" & vbCrLf & _
            vbCrLf & _
            "Rechengesetze:" & vbCrLf & _
            "   A + B = B + A                   (kommutativ)" & vbCrLf & _
            "   (A + B) + C = A + (B + C)       (assoziativ)" & vbCrLf & _
            "   A + 0 = A                       (0 = Nullmatrix)"
        '
        'frmMatrixAddition
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(920, 480)
        Me.Controls.Add(Me.lblText)
        Me.Name = "frmMatrixAddition"
        Me.Text = "Addition von Matrizen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblText As System.Windows.Forms.Label
End Class
