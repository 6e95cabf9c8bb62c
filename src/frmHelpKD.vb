''' <summary>
''' Fills the help box of the curve-discussion form with fixed German instructions when the form
''' loads. The instructions cover functions up to fourth degree. The single Load handler assigns the
''' whole text, and unlike the triangle and complex-number help forms it does not reset the
''' selection afterwards.
''' </summary>
Public Class frmHelpKD

    ''' <summary>
    ''' Handles the form's Load event. The explicit ByVal and System.Object spelling behaves the
    ''' same as the shorter signatures of the other help forms.
    ''' </summary>
    Private Sub frmHelpKD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The text is one expression of literals joined with &. A literal that ends in a space and
        ' is followed only by & runs on into the same paragraph, so a long paragraph can be split
        ' across source lines without changing the shown text. A vbCrLf ends a paragraph, and a
        ' second one leaves the blank line before each numbered heading. The primes in y', y'' and
        ' y''' are plain apostrophes inside the literals. Six sections follow: coefficients A to
        ' E, results, drawing area, function fields, formula editor and the value at a given X.
        txtHilfe.Text =
            "KURVENDISKUSSION VON FUNKTIONEN BIS 4. GRADES" & vbCrLf & vbCrLf &
            "1. Funktion eingeben" & vbCrLf &
            "Die Koeffizienten A bis E der Funktion y = A*x^4 + B*x^3 + C*x^2 + D*x + E in die fünf Felder oben " &
            "eintragen. Dezimaltrenner ist das Komma, ein leeres Feld gilt als 0. Enter springt in das nächste Feld. " &
            "Die rote Taste C rechts daneben löscht alle Koeffizienten. Jede Änderung löscht die alten Ergebnisse." & vbCrLf &
            "Bei einer Funktion 4. Grades kann eine bekannte Nullstelle in das Feld P01 eingetragen werden. Bleibt es leer, " &
            "sucht das Programm selbst die erste Nullstelle mit Vorzeichenwechsel im Def.Bereich. Hat die Funktion keine " &
            "solche Nullstelle, ist # einzugeben." & vbCrLf & vbCrLf &
            "2. Kurvendiskussion" & vbCrLf &
            "Die große türkisfarbene Taste = unten rechts startet die Berechnung. Es erscheinen:" & vbCrLf &
            "- die Funktion y und ihre Ableitungen y', y'' und y''' in den Funktionsfeldern," & vbCrLf &
            "- bei 4. Grad die Hilfsgleichung 3. Grades (HG), die nach Abspalten der Nullstelle P01 bleibt," & vbCrLf &
            "- die Nullstellen P01 bis P04 (auch Berührpunkte mit der x-Achse)," & vbCrLf &
            "- die Extremwerte PE1 bis PE3 mit min oder max," & vbCrLf &
            "- die Wendepunkte PW1 und PW2," & vbCrLf &
            "- der Schnittpunkt mit der y-Achse PY," & vbCrLf &
            "- das Bild der Funktion in der Zeichenfläche." & vbCrLf &
            "Die Werte sind auf vier Nachkommastellen gerundet. Ein Doppelklick auf einen Wert schreibt ihn " &
            "(z.B. PE1X = 1,5811) in das Bearbeitungsfenster." & vbCrLf & vbCrLf &
            "3. Zeichenfläche und Koordinatensystem" & vbCrLf &
            "Def.Bereich und Werteber. legen fest, welcher Bereich von x und y gezeichnet wird. X-Abst. und Y-Abst. " &
            "sind die Abstände der Hilfslinien (auch Vielfache von Pi). Die Taste Hilfslinien schaltet die Hilfslinien " &
            "ein und aus. Die Farben der Zeichenfläche und der Achsen werden mit den Tasten oben links oder durch Klick " &
            "auf das Farbfeld daneben gewählt. Strichstärke gibt die Breite der Kurven an." & vbCrLf &
            "Ein Linksklick in die Zeichenfläche zeigt oben die Koordinaten des angeklickten Punktes. Ein Rechtsklick " &
            "vergrößert um diesen Punkt herum um den Faktor 10 (Zoomfaktor). Die Taste R setzt die Vergrößerung zurück, " &
            "CF löscht alle Kurvenbilder." & vbCrLf & vbCrLf &
            "4. Funktionsfelder" & vbCrLf &
            "Die fünf Felder y, y', y'', y''' und HG 3. Grades können auch eigene Formeln aufnehmen. Z zeichnet die " &
            "Funktion des Feldes in der Farbe des Farbfeldes links daneben (Klick auf das Farbfeld ändert die Farbe), " &
            "C löscht das Feld. aZ zeichnet alle gefüllten Felder. Ein Doppelklick auf ein Feld überträgt seine " &
            "Formel in das Bearbeitungsfenster." & vbCrLf & vbCrLf &
            "5. Bearbeitungsfenster (Formeleditor)" & vbCrLf &
            "Formeln werden über die Tastatur oder das Tastenfeld darunter eingegeben. Die Variable steht in " &
            "Klammern: (X), Pi als (PI), e als (E). Funktionen: SIN, COS, TAN, ATN (Bogenmaß), EXP, LOG " &
            "(natürlicher Logarithmus), SQR, ABS, SGN, INT, FIX. Fehlende Malzeichen wie in 2(X) werden ergänzt. " &
            "BS löscht das letzte Zeichen, die große rote Taste C das ganze Fenster." & vbCrLf &
            "Ein Doppelklick in das Bearbeitungsfenster überträgt die Formel in das Funktionsfeld, dessen runder " &
            "Auswahlknopf links markiert ist." & vbCrLf & vbCrLf &
            "6. Wert an der Stelle X" & vbCrLf &
            "Den x-Wert in das Feld X= eintragen und die grüne Taste = drücken. Die Formel im Bearbeitungsfenster " &
            "wird an dieser Stelle berechnet, das Ergebnis steht in der Zeile darüber. Ist die Formel fehlerhaft, " &
            "steht dort die Fehlermeldung (z.B. Klammern nicht paarig!)."
    End Sub

End Class
