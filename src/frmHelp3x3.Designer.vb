<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelp3x3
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
        Me.txtHilfe = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtHilfe
        '
        Me.txtHilfe.BackColor = System.Drawing.Color.White
        Me.txtHilfe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtHilfe.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHilfe.Multiline = True
        Me.txtHilfe.Name = "txtHilfe"
        Me.txtHilfe.ReadOnly = True
        Me.txtHilfe.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHilfe.TabIndex = 0
        Me.txtHilfe.TabStop = False
        Me.txtHilfe.Text = "Lineares Gleichungssystem mit 3 Gleichungen und 3 Unbekannten" & vbCrLf & _
            "" & vbCrLf & _
            "Das Fenster löst ein Gleichungssystem der Form" & vbCrLf & _
            "    a11·x + a12·y + a13·z = b1" & vbCrLf & _
            "    a21·x + a22·y + a23·z = b2" & vbCrLf & _
            "    a31·x + a32·y + a33·z = b3" & vbCrLf & _
            "mit der Cramerschen Regel." & vbCrLf & _
            "" & vbCrLf & _
            "Eingabe" & vbCrLf & _
            "Tragen Sie in die hellgrünen Felder die Koeffizienten a11 bis a33 und die rechten Seiten b1 bis b3 mit Vorzeichen ein. Dezimaltrenner ist das Komma; ein eingegebener Punkt wird als Komma übernommen. Kein Feld darf leer bleiben: Fehlt eine Unbekannte in einer Gleichung, geben Sie dort 0 ein." & vbCrLf & _
            "" & vbCrLf & _
            "Start" & vbCrLf & _
            "Berechnet die Determinante D der Koeffizientenmatrix, entwickelt nach der ersten Spalte mit den Adjunkten (Unterdeterminanten mit Vorzeichen) A11, A21 und A31. Für Dx, Dy und Dz wird die jeweilige Spalte durch die rechten Seiten b1 bis b3 ersetzt; die dazu gehörenden Adjunkten werden ebenfalls angezeigt. Die Lösung lautet" & vbCrLf & _
            "    x = Dx / D,   y = Dy / D,   z = Dz / D." & vbCrLf & _
            "" & vbCrLf & _
            "D = 0" & vbCrLf & _
            "Ist die Determinante D gleich 0, hat das Gleichungssystem keine eindeutige Lösung (keine oder unendlich viele Lösungen). Es erscheint eine Meldung, x, y und z werden nicht berechnet." & vbCrLf & _
            "" & vbCrLf & _
            "Leere Felder" & vbCrLf & _
            "Ist ein Feld leer oder enthält es keine Zahl, erscheint die Meldung, dass die hellgrünen Koeffizientenfelder nicht leer sein dürfen." & vbCrLf & _
            "" & vbCrLf & _
            "C" & vbCrLf & _
            "Löscht alle Eingaben und Ergebnisse. Sobald ein Eingabefeld geändert wird, werden die alten Ergebnisse ebenfalls gelöscht."
        '
        'frmHelp3x3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 480)
        Me.Controls.Add(Me.txtHilfe)
        Me.Name = "frmHelp3x3"
        Me.Text = "Hilfe - Lineares Gleichungssystem 3x3"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtHilfe As System.Windows.Forms.TextBox
End Class
