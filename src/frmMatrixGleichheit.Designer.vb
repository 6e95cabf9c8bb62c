<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMatrixGleichheit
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
        Me.lblText.Text = "Zwei Matrizen A und B sind gleich (A = B), wenn" & vbCrLf & _
            vbCrLf & _
            "  1. sie dieselbe Ordnung haben (gleiche Zeilen- und Spaltenanzahl) und" & vbCrLf & _
            "  2. alle Elemente an gleicher Stelle übereinstimmen: aik = bik für alle i und k." & vbCrLf & _
            vbCrLf & _
            "Beispiel:" & vbCrLf & _
            "   | 1  2 |     | 1  2 |" & vbCrLf & _
            "   | 3  4 |  =  | 3  4 |" & vbCrLf & _
            vbCrLf & _
            "Matrizen verschiedener Ordnung sind nie gleich, auch wenn sie dieselben Zahlen enthalten:" & vbCrLf & _
            "Der Zeilenvektor (1  2  3) ist nicht gleich dem Spaltenvektor mit den Elementen 1, 2, 3."
        '
        'frmMatrixGleichheit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(920, 480)
        Me.Controls.Add(Me.lblText)
        Me.Name = "frmMatrixGleichheit"
        Me.Text = "Gleichheit von Matrizen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblText As System.Windows.Forms.Label
End Class
