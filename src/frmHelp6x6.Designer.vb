<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelp6x6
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
        Me.txtHilfe.Text = "Lineares Gleichungssystem mit bis zu 6 Gleichungen und 6 Unbekannten" & vbCrLf & _
            "" & vbCrLf & _
            "Das Fenster löst ein Gleichungssystem der Form" & vbCrLf & _
            "    a11·x + a12·y + a13·z + a14·u + a15·v + a16·w = b1" & vbCrLf & _
            "    ..." & vbCrLf & _
            "    a61·x + a62·y + a63·z + a64·u + a65·v + a66·w = b6" & vbCrLf & _
            "mit dem Gaußschen Eliminationsverfahren." & vbCrLf & _
            "" & vbCrLf & _
            "Eingabe" & vbCrLf & _
            "Tragen Sie die Koeffizienten a11 bis a66 und die rechten Seiten b1 bis b6 mit Vorzeichen ein. Dezimaltrenner ist das Komma; ein eingegebener Punkt wird als Komma übernommen. Alle Felder müssen gefüllt sein. Ist ein Feld leer, wird dies unten rot gemeldet (z. B. ""Feld A23 ist leer."") und nichts berechnet." & vbCrLf & _
            "" & vbCrLf & _
            "Weniger als 6 Gleichungen" & vbCrLf & _
            "Für ein System mit n Gleichungen und n Unbekannten füllen Sie die ersten n Zeilen und Spalten aus und tragen in alle übrigen Felder 0 ein. Die Lösungen der Zeilen, die nur Nullen enthalten, werden ausgeblendet." & vbCrLf & _
            "" & vbCrLf & _
            "Start" & vbCrLf & _
            "Die Rechnung wird Schritt für Schritt angezeigt: Zuerst wird die erste Spalte unterhalb von a11 zu 0 gemacht. Dazu wird für jede Zeile der Faktor c = -ai1 / a11 gebildet, Zeile 1 mit c multipliziert und zur Zeile addiert. Danach wird ebenso die zweite Spalte unterhalb von as22 beseitigt, dann die dritte, vierte und fünfte Spalte, bis die Stufenform (Dreiecksform) erreicht ist. Aus ihr werden w, v, u, z, y und x von unten nach oben berechnet (Rückwärtseinsetzen)." & vbCrLf & _
            "" & vbCrLf & _
            "Probe" & vbCrLf & _
            "Die Lösung wird in jede Gleichung eingesetzt; linke Seite und rechte Seite stehen nebeneinander. Stimmen alle Gleichungen überein, werden die Lösungen grün hinterlegt und die Meldung ""Die angezeigte Lösung ist korrekt!"" erscheint. Sonst werden die abweichenden Gleichungen und die Lösungen rot markiert. Dann ist das Gleichungssystem linear abhängig (Determinante D = 0, keine eindeutige Lösung), oder es steht an einer Stelle der Stufenform eine 0, durch die nicht geteilt werden kann. Im zweiten Fall hilft es oft, zwei Gleichungen miteinander zu vertauschen." & vbCrLf & _
            "" & vbCrLf & _
            "C" & vbCrLf & _
            "Löscht alle Eingaben und Ergebnisse. Sobald ein Eingabefeld geändert wird, werden die alten Ergebnisse ebenfalls gelöscht."
        '
        'frmHelp6x6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 480)
        Me.Controls.Add(Me.txtHilfe)
        Me.Name = "frmHelp6x6"
        Me.Text = "Hilfe - Lineares Gleichungssystem 6x6"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtHilfe As System.Windows.Forms.TextBox
End Class
