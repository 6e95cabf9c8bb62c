<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelpFunktionenParam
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
        Me.btSchliessen = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtHilfe
        '
        Me.txtHilfe.Location = New System.Drawing.Point(8, 8)
        Me.txtHilfe.Multiline = True
        Me.txtHilfe.Name = "txtHilfe"
        Me.txtHilfe.ReadOnly = True
        Me.txtHilfe.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHilfe.Size = New System.Drawing.Size(584, 420)
        Me.txtHilfe.TabIndex = 1
        Me.txtHilfe.Text = "Funktionen zeichnen (y = f(X)) und Funktionen in Parameterdarstellung (x(T), y(T))" & vbCrLf & vbCrLf &
            "Formeln" & vbCrLf &
            "Die Formel wird im Bearbeitungsfenster eingegeben, über die Tastatur oder die Tasten des Fensters. " &
            "Die Variable wird in Klammern geschrieben: (X) bei den Funktionen, (T) bei der Parameterdarstellung. " &
            "Ebenso die Parameter (A), (B), (C), (D), (F), (G) und die Konstanten (PI) und (E). " &
            "Beispiel: (A)*SIN((X))+(B)" & vbCrLf &
            "Rechenzeichen: + - * / ^ und Klammern. Funktionen: SIN, COS, TAN, ATN (Bogenmaß), EXP, LOG (natürlicher Logarithmus), " &
            "SQR (Wurzel), ABS, SGN, INT, FIX. Ein fehlendes Malzeichen wie in 2(X) wird ergänzt. " &
            "Fehler in der Formel werden in der Ergebniszeile gemeldet." & vbCrLf & vbCrLf &
            "Parameter" & vbCrLf &
            "Die Werte der Parameter stehen in den Feldern A bis G (und X). Das Optionsfeld davor wählt das Feld, " &
            "in das die kleine Nebentastatur schreibt (Ziffern, Komma, e, Pi und Teile von Pi). " &
            "± wechselt das Vorzeichen, ""rad to °"" und ""° to rad"" rechnen den Wert um, C löscht das Feld. " &
            "Ist ein Parameter in der Formel gesetzt, muss sein Feld einen Wert haben." & vbCrLf & vbCrLf &
            "Berechnen" & vbCrLf &
            "Die Taste = rechnet die Formel im Bearbeitungsfenster einmal mit dem Wert von X aus; " &
            "das Ergebnis steht in der Ergebniszeile. Ein Doppelklick auf die Ergebniszeile überträgt es in das X-Feld." & vbCrLf & vbCrLf &
            "Funktionsfelder" & vbCrLf &
            "Ein Doppelklick auf das Bearbeitungsfenster überträgt die Formel in das Funktionsfeld, dessen Optionsfeld gewählt ist; " &
            "ein Doppelklick auf ein Funktionsfeld holt seine Formel zurück. Z zeichnet die Funktion des Feldes, " &
            "aZ zeichnet alle Felder, C neben einem Feld löscht es. Ein Klick auf das Farbfeld wählt die Farbe der Kurve." & vbCrLf & vbCrLf &
            "Zeichenfläche" & vbCrLf &
            "Die Grenzen von X und Y und der Abstand der Hilfslinien (auch Vielfache und Teile von Pi) werden in den Auswahlfeldern eingestellt. " &
            "Intervalle gibt die Zahl der Teilstücke einer Kurve an, Strichstärke die Dicke der Linie. " &
            """Hilfslinien"" schaltet die Hilfslinien ein und aus, R stellt die Grenzen -10 bis 10 wieder her, " &
            "CF löscht die Funktionsbilder. Die Farben von Hintergrund, Achsen und Hilfslinien sind wählbar." & vbCrLf &
            "Ein Klick in die Zeichenfläche zeigt die Koordinaten des Punktes. " &
            "Ein Rechtsklick vergrößert den Ausschnitt um den Punkt zehnfach (Zoom); R setzt ihn zurück." & vbCrLf & vbCrLf &
            "Gespeicherte Funktionen" & vbCrLf &
            "Speichern legt die Formel des Bearbeitungsfensters unter einem Namen ab " &
            "(Functions.txt bzw. FunctionsParam.txt im Programmordner). " &
            "Die Auswahl einer gespeicherten Funktion lädt sie in das Bearbeitungsfenster, " &
            "C daneben löscht die gewählte Funktion nach einer Rückfrage."
        '
        'btSchliessen
        '
        Me.btSchliessen.Location = New System.Drawing.Point(496, 436)
        Me.btSchliessen.Name = "btSchliessen"
        Me.btSchliessen.Size = New System.Drawing.Size(96, 26)
        Me.btSchliessen.TabIndex = 0
        Me.btSchliessen.Text = "Schließen"
        Me.btSchliessen.UseVisualStyleBackColor = True
        '
        'frmHelpFunktionenParam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 470)
        Me.Controls.Add(Me.txtHilfe)
        Me.Controls.Add(Me.btSchliessen)
        Me.Name = "frmHelpFunktionenParam"
        Me.Text = "Hilfe - Funktionen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtHilfe As System.Windows.Forms.TextBox
    Friend WithEvents btSchliessen As System.Windows.Forms.Button
End Class
