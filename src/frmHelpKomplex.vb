''' <summary>
''' Fills the help box of the complex-number calculator with fixed German instructions when the form
''' loads, then resets the selection so the box opens at its start.
''' </summary>
Public Class frmHelpKomplex

    ''' <summary>
    ''' Load handler; it runs before the form is first shown.
    ''' </summary>
    Private Sub frmHelpKomplex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Built like the other help texts: literals joined with &, a vbCrLf ending each line and a
        ' doubled vbCrLf before each of the six numbered sections. The superscripts in X² and X³
        ' and the ± sign are plain characters in the literals, so the source file's encoding must
        ' keep them.
        txtHilfe.Text =
            "Rechnen mit komplexen Zahlen" & vbCrLf & vbCrLf &
            "1. Eingabe" & vbCrLf &
            "Eine komplexe Zahl X wird in der Form a + b j in das Eingabefeld X geschrieben," & vbCrLf &
            "über die Tastatur oder die Tasten 0 bis 9, Komma, +, - und j. Beispiel: 3 + 4 j, 2,5 - 1 j." & vbCrLf &
            "Dezimaltrenner ist das Komma. BS löscht das letzte Zeichen, C löscht X und alle Register" & vbCrLf &
            "(die Speicher M1 bis M8 bleiben erhalten). Eine ungültige Eingabe ergibt ERROR." & vbCrLf & vbCrLf &
            "2. Grundrechenarten" & vbCrLf &
            "Erste Zahl eingeben, Rechenzeichen + - * / drücken, zweite Zahl eingeben, dann =." & vbCrLf & vbCrLf &
            "3. Funktionen von X" & vbCrLf &
            "X², X³: Quadrat und dritte Potenz.   1/X: Kehrwert.   X*: konjugiert komplexer Wert." & vbCrLf &
            "±: wechselt das Vorzeichen des Realteils.   |X|: Betrag." & vbCrLf &
            "X^n: Basis eingeben, X^n drücken, Exponent n eingeben, dann =." & vbCrLf &
            "Ein nicht ganzzahliger Exponent ist nur bei reeller Basis möglich." & vbCrLf & vbCrLf &
            "4. Speicher" & vbCrLf &
            "Für jeden der 8 Speicher: M+ addiert X zum Speicher, M- zieht X ab, MR holt den Speicher" & vbCrLf &
            "nach X, M-X tauscht Speicher und X, MC löscht den Speicher." & vbCrLf & vbCrLf &
            "5. Wechselstromkreis" & vbCrLf &
            "Geben Sie die Frequenz f sowie R, C und L mit ihren Einheiten ein. Die Tabelle zeigt die" & vbCrLf &
            "Kreisfrequenz w und die komplexen Widerstände XR, XC = -1/(wC) j und XL = wL j in Ohm." & vbCrLf &
            "Ein Doppelklick auf einen dieser Werte bringt ihn in das Eingabefeld X." & vbCrLf & vbCrLf &
            "6. Rückrechnung" & vbCrLf &
            "Ein Doppelklick auf eines der Felder der Rückrechnung zerlegt X in R (Realteil) und," & vbCrLf &
            "je nach Vorzeichen des Imaginärteils, in C oder L bei der eingestellten Frequenz."
        ' Caret at position 0 with length 0, so nothing is highlighted and the text opens at its
        ' first line.
        txtHilfe.Select(0, 0)
    End Sub

End Class
