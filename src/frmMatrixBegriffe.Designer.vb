<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMatrixBegriffe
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
        Me.lblText.Text = "Matrix" & vbCrLf & _
            "Eine Matrix ist ein rechteckiges Zahlenschema aus m Zeilen und n Spalten. Die Zahlen heißen Elemente der Matrix." & vbCrLf & _
            "Das Element aik steht in der i-ten Zeile und der k-ten Spalte (erst Zeile, dann Spalte)." & vbCrLf & _
            vbCrLf & _
            "Ordnung" & vbCrLf & _
            "Eine Matrix mit m Zeilen und n Spalten hat die Ordnung (m, n), man schreibt auch m x n." & vbCrLf & _
            vbCrLf & _
            "Quadratische Matrix" & vbCrLf & _
            "Zeilenanzahl = Spaltenanzahl (n x n). Die Elemente a11, a22, ..., ann bilden die Hauptdiagonale." & vbCrLf & _
            vbCrLf & _
            "Zeilenvektor und Spaltenvektor" & vbCrLf & _
            "Eine Matrix mit nur einer Zeile (1 x n) heißt Zeilenvektor, eine mit nur einer Spalte (m x 1) Spaltenvektor." & vbCrLf & _
            vbCrLf & _
            "Nullmatrix" & vbCrLf & _
            "Alle Elemente sind 0." & vbCrLf & _
            vbCrLf & _
            "Einheitsmatrix E" & vbCrLf & _
            "Quadratische Matrix, deren Hauptdiagonale nur Einsen enthält; alle übrigen Elemente sind 0." & vbCrLf & _
            vbCrLf & _
            "Transponierte Matrix Aᵀ" & vbCrLf & _
            "Sie entsteht aus A durch Vertauschen von Zeilen und Spalten: aus der i-ten Zeile von A wird die i-te Spalte von Aᵀ." & vbCrLf & _
            "Aus einer m x n Matrix wird so eine n x m Matrix." & vbCrLf & _
            vbCrLf & _
            "Determinante" & vbCrLf & _
            "Jeder quadratischen Matrix ist eine Zahl, ihre Determinante det A, zugeordnet. Ist det A = 0, heißt A singulär."
        '
        'frmMatrixBegriffe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(920, 480)
        Me.Controls.Add(Me.lblText)
        Me.Name = "frmMatrixBegriffe"
        Me.Text = "Begriffe"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblText As System.Windows.Forms.Label
End Class
