''' <summary>
''' Fills the help box of the triangle calculator with fixed German instructions when the form
''' loads. The Load handler assigns the whole text at once, then resets the selection so the box
''' opens at its beginning.
''' </summary>
Public Class frmHelpDreieck

    ''' <summary>
    ''' Runs on the form's Load event, before the form is first shown, so the text is already in
    ''' place when the window appears.
    ''' </summary>
    Private Sub frmHelpDreieck_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' One string is built from literals joined with &. Each vbCrLf ends a line, two in a row
        ' leave a blank line between the numbered sections, and a doubled quote inside a literal
        ' yields one quote character.
        txtHilfe.Text =
            "Berechnungen am Dreieck" & vbCrLf & vbCrLf &
            "1. Eingabe" & vbCrLf &
            "Setzen Sie bei genau 3 der 6 Größen (Seiten a, b, c und Winkel Alpha, Beta, Gamma) ein Häkchen" & vbCrLf &
            "und tragen Sie dort die Werte ein. Dezimaltrenner ist das Komma, Winkel in Grad." & vbCrLf &
            "Mindestens eine Seite muss gegeben sein; drei Winkel allein bestimmen kein Dreieck." & vbCrLf &
            "Mit ""Start"" werden die fehlenden Seiten und Winkel, Höhen, Umfang, Fläche, Umkreis- und" & vbCrLf &
            "Inkreisradius, Winkelhalbierende und Seitenhalbierende berechnet und das Dreieck gezeichnet." & vbCrLf & vbCrLf &
            "2. Zwei Lösungen" & vbCrLf &
            "Sind zwei Seiten und ein nicht eingeschlossener Winkel gegeben, kann es zwei Dreiecke geben." & vbCrLf &
            "Dann erscheint ""Variante wählen"": mit den beiden runden Knöpfen darunter wählen Sie das Dreieck." & vbCrLf & vbCrLf &
            "3. Zusatzlinien" & vbCrLf &
            "Die Häkchen neben Höhen, Umkreis, Inkreis, Winkelhalbierenden und Seitenhalbierenden sowie" & vbCrLf &
            "MSa, MSb, MSc (Mittelsenkrechte) blenden diese Linien in der Zeichnung ein oder aus." & vbCrLf &
            "Der Schalter neben der Maßeinheit verschiebt den Umkreis nach oben oder unten." & vbCrLf & vbCrLf &
            "4. Zeichnung" & vbCrLf &
            "+ und - vergrößern bzw. verkleinern die Zeichnung, die Pfeiltasten verschieben sie." & vbCrLf &
            """Normalgröße"" stellt die Fenstergröße wieder her. Die Maßeinheit ändert nur die Beschriftung." & vbCrLf & vbCrLf &
            "5. Farben" & vbCrLf &
            "Ein Doppelklick auf ein farbiges Feld (oder auf den Text zur Mittelsenkrechten) öffnet die" & vbCrLf &
            "Farbauswahl. ""Hintergrundfarbe"" und ""Schriftfarbe"" ändern Zeichenfläche und Eckpunkte," & vbCrLf &
            """Color reset"" stellt alle Farben zurück. Die Farben werden in Dreiecke.ini gespeichert." & vbCrLf & vbCrLf &
            "6. Bewerten und Löschen" & vbCrLf &
            """gut"" bzw. ""schlecht"" speichert die Eingaben und Ergebnisse in der Datei Ergebnisse.txt." & vbCrLf &
            """C"" löscht alle Ergebnisse und die Zeichnung; die Eingaben mit Häkchen bleiben stehen."
        ' Caret at position 0 with length 0, so no part of the text is highlighted and the view
        ' starts at the top.
        txtHilfe.Select(0, 0)
    End Sub

End Class
