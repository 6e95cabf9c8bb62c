<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMatrixFalk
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
        Me.lblText.Text = "Das Schema von Falk ordnet die Matrizen so an, dass man das Produkt C = A · B übersichtlich berechnen kann:" & vbCrLf & _
            "B steht rechts oben, A links unten, und das Ergebnis C entsteht rechts unten." & vbCrLf & _
            vbCrLf & _
            "                 |  b11   b12  |" & vbCrLf & _
            "                 |  b21   b22  |" & vbCrLf & _
            "   --------------+-------------+" & vbCrLf & _
            "    a11   a12    |  c11   c12  |" & vbCrLf & _
            "    a21   a22    |  c21   c22  |" & vbCrLf & _
            vbCrLf & _
            "Das Element cik steht im Kreuzungspunkt der i-ten Zeile von A und der k-ten Spalte von B." & vbCrLf & _
            "Man multipliziert die Elemente dieser Zeile und dieser Spalte paarweise und addiert die Produkte:" & vbCrLf & _
            "   c12 = a11 · b12 + a12 · b22" & vbCrLf & _
            vbCrLf & _
            "Beispiel:" & vbCrLf & _
            "                 |   5    6  |" & vbCrLf & _
            "                 |   7    8  |" & vbCrLf & _
            "   --------------+-----------+" & vbCrLf & _
            "     1     2     |  19   22  |" & vbCrLf & _
            "     3     4     |  43   50  |"
        '
        'frmMatrixFalk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(920, 480)
        Me.Controls.Add(Me.lblText)
        Me.Name = "frmMatrixFalk"
        Me.Text = "Falksches Schema"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblText As System.Windows.Forms.Label
End Class
