Module modEigenschaften

    ''' <summary>
    ''' Zeigt in einem der Fenster frmEigenschaften1..4 alle Spalten des Elements iOZ aus arrEl mit
    ''' ihren Überschriften (Zeile 0 von arrEl) an.
    ''' </summary>
    Sub EigenschaftenZeigen(f As Form, lbl As Label, iOZ As Integer)
        f.Text = "Eigenschaften von " & arrEl(iOZ, 19)
        lbl.Text = ""
        For j As Integer = 0 To 26
            lbl.Text &= (arrEl(0, j) & ":").PadRight(20) & arrEl(iOZ, j) & vbNewLine
        Next
    End Sub
End Module
