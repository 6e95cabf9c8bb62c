''' <summary>
''' Formeln mit der Variablen (X) für frmIntegral und frmLogarithmus: vorbereitet wie in frmFunktionen
''' (Komma zu Punkt, Formeltest, Multiplikationszeichen, (PI) und (E)) und mit dem ScriptControl berechnet.
''' </summary>
Module modFormel

    ''' <summary>
    ''' Gibt die auswertbare Formel zurück oder "" mit der Meldung des Formeltests in Meldung.
    ''' </summary>
    Public Function FormelVorbereiten(Formel As String, ByRef Meldung As String) As String
        Dim f As String = Replace(UCase(Formel), ",", ".")
        Meldung = If(f = "", "Eingabefeld ist leer", Formeltest(f, Muster))
        If Meldung <> "OK" Then Return ""
        f = MultiplikationszeichenEinfuegen(f)
        f = Replace(f, "(PI)", "(3.14159265358979)")
        Return Replace(f, "(E)", "(2.71828182845905)")
    End Function

    ''' <summary>
    ''' Wert der vorbereiteten Formel an der Stelle x; Fehler des ScriptControls gehen an den Aufrufer.
    ''' </summary>
    Public Function FormelWert(sc As MSScriptControl.ScriptControl, Formel As String, x As Double) As Double
        Return CDbl(sc.Eval(Replace(Formel, "(X)", "(" & x.ToString("R", Globalization.CultureInfo.InvariantCulture) & ")")))
    End Function
End Module
