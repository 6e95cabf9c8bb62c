Partial Public Class frmFunktionen
    Inherits System.Windows.Forms.Form

    '-------------------------------------------------------------------------------------------
    'Nebentastatur: Parameterfelder A..G und X
    '-------------------------------------------------------------------------------------------

    ''' <summary>
    ''' Das Feld, dessen Optionsfeld (rbA..rbG, rbX) gewählt ist, sonst Nothing.
    ''' </summary>
    Private Function GewaehltesFeld() As TextBox
        If rbA.Checked = True Then Return txtPA
        If rbB.Checked = True Then Return txtPB
        If rbC.Checked = True Then Return txtPC
        If rbD.Checked = True Then Return txtPD
        If rbF.Checked = True Then Return txtPF
        If rbG.Checked = True Then Return txtPG
        If rbX.Checked = True Then Return txtX
        Return Nothing
    End Function

    Private Sub btCA_Click(sender As Object, e As EventArgs) Handles btCA.Click
        txtPA.Text = ""
    End Sub

    Private Sub btCB_Click(sender As Object, e As EventArgs) Handles btCB.Click
        txtPB.Text = ""
    End Sub

    Private Sub btCC_Click(sender As Object, e As EventArgs) Handles btCC.Click
        txtPC.Text = ""
    End Sub

    Private Sub btCD_Click(sender As Object, e As EventArgs) Handles btCD.Click
        txtPD.Text = ""
    End Sub

    Private Sub btCF_Click(sender As Object, e As EventArgs) Handles btCF.Click
        txtPF.Text = ""
    End Sub

    Private Sub btCG_Click(sender As Object, e As EventArgs) Handles btCG.Click
        txtPG.Text = ""
    End Sub

    Private Sub btCX_Click(sender As Object, e As EventArgs) Handles btCX.Click
        txtX.Text = ""
    End Sub

    ''' <summary>
    ''' Vorzeichenwechsel des gewählten Feldes: "2,5" wird "-2,5", "-4" wird "4", ein leeres Feld
    ''' wird "-" und zurück. Am Text gewechselt, weil "=" die Felder mit Dezimalpunkt zurückschreibt.
    ''' </summary>
    Private Sub btPM_Click(sender As Object, e As EventArgs) Handles btPM.Click
        Dim Feld As TextBox = GewaehltesFeld()
        If Feld Is Nothing Then Exit Sub
        If Mid(Feld.Text, 1, 1) = "-" Then
            Feld.Text = Mid(Feld.Text, 2)
        Else
            Feld.Text = "-" & Feld.Text
        End If
    End Sub

    Private Sub btKomKom_Click(sender As Object, e As EventArgs) Handles btKomKom.Click
        NebentastaturSchreiben(",")
    End Sub

    ''' <summary>
    ''' Wandelt den Wert des gewählten Feldes vom Bogenmaß ins Gradmaß. Val liest Punkt wie Komma.
    ''' </summary>
    Private Sub btR2G_Click(sender As Object, e As EventArgs) Handles btR2G.Click
        Dim Feld As TextBox = GewaehltesFeld()
        If Feld Is Nothing Then Exit Sub
        Feld.Text = Val(Replace(Feld.Text, ",", ".")) * 180 / PI
    End Sub

    ''' <summary>
    ''' Wandelt den Wert des gewählten Feldes vom Gradmaß ins Bogenmaß.
    ''' </summary>
    Private Sub btG2R_Click(sender As Object, e As EventArgs) Handles btG2R.Click
        Dim Feld As TextBox = GewaehltesFeld()
        If Feld Is Nothing Then Exit Sub
        Feld.Text = Val(Replace(Feld.Text, ",", ".")) * PI / 180
    End Sub

    ''' <summary>
    ''' Nur Ziffern, Minus und ein Komma; Backspace geht vorher durch.
    ''' </summary>
    Private Sub txtP_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPA.KeyPress, txtPB.KeyPress, txtPC.KeyPress, txtPD.KeyPress, txtPF.KeyPress, txtPG.KeyPress
        Dim ka As Integer

        If e.KeyChar = vbBack Then
            'Backspace gedrückt, nichts weiter machen
        Else
            ka = Asc(e.KeyChar)
            ka = InputZahlenUndKomma(ka, CType(sender, TextBox).Text)
            e.KeyChar = Chr(ka)
        End If
    End Sub

    ''' <summary>
    ''' Ergebniszeile: Doppelklick überträgt den Inhalt in das X-Feld.
    ''' </summary>
    Private Sub lblErgebnis_DoubleClick(sender As Object, e As EventArgs) Handles lblErgebnis.DoubleClick
        txtX.Text = lblErgebnis.Text
    End Sub

    '-------------------------------------------------------------------------------------------
    'Gespeicherte Funktionen (Functions.txt)
    '-------------------------------------------------------------------------------------------

    ''' <summary>
    ''' Speichert die Funktion aus txtF unter einem Namen im ersten freien Platz von arrFKT und
    ''' schreibt cbFunktionen und Functions.txt daraus neu.
    ''' </summary>
    Private Sub btFKTStore_Click(sender As Object, e As EventArgs) Handles btFKTStore.Click
        On Error GoTo ErrorHandler
        Dim index As Integer
        Dim strEinträge As String

        If txtF.Text = "" Then
            'Wenn kein Text eingetragen ist, soll auch keine Funktion gespeichert werden.
            Exit Sub
        End If

        'InputBox für den Funktionsnamen aufrufen; Abbrechen gibt "" zurück
        Dim strFktName As String
        strFktName = InputBox("Bitte geben Sie einen Namen für die Funktion ein.", "Funktion speichern")
        If strFktName = "" Then Exit Sub

        For index = 0 To 300
            If arrFKT(index, 0) Is Nothing Then
                arrFKT(index, 0) = strFktName
                arrFKT(index, 1) = txtF.Text
                Exit For
            End If
        Next

        'Einträge löschen und neu schreiben
        cbFunktionen.Items.Clear()
        For index = 0 To 300
            If arrFKT(index, 0) Is Nothing Then Exit For
            cbFunktionen.Items.Add(index + 1 & "|" & arrFKT(index, 0))
        Next

        'Functions.txt neu schreiben
        Dim strPathfkts As String = My.Application.Info.DirectoryPath & "\" & "Functions.txt"
        index = 0
        Using sw_fktMemo As New IO.StreamWriter(strPathfkts)
            Do While Not arrFKT(index, 0) Is Nothing
                strEinträge = arrFKT(index, 0) & "|" & arrFKT(index, 1)
                sw_fktMemo.WriteLine(strEinträge)
                index = index + 1
            Loop
            sw_fktMemo.Close()
        End Using
        Exit Sub

ErrorHandler:
        MsgBox(Err.Description, MsgBoxStyle.Critical, "Funktion speichern")
        'Für den Fehlerfall Fenster schließen
        Me.Close()
    End Sub

    ''' <summary>
    ''' Lädt die Funktion des gewählten Eintrags ("Nummer|Name") in txtF.
    ''' </summary>
    Private Sub cbFunktionen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbFunktionen.SelectedIndexChanged
        Dim cbIndex As Integer, indexMid As Integer
        Dim cbFkt As String = cbFunktionen.Text

        If cbFkt = "" Then Exit Sub
        indexMid = InStr(1, cbFkt, "|")
        If indexMid = 0 Then Exit Sub
        cbIndex = CInt(Mid(cbFkt, 1, indexMid - 1)) - 1
        txtF.Text = arrFKT(cbIndex, 1)
    End Sub

    ''' <summary>
    ''' Löscht nach Rückfrage die in cbFunktionen gewählte Funktion und schreibt Liste und
    ''' Functions.txt neu.
    ''' </summary>
    Private Sub btCFKTStore_Click(sender As Object, e As EventArgs) Handles btCFKTStore.Click
        On Error GoTo ErrorHandler
        Dim strEinträge As String
        Dim cbIndex As Integer, indexLo As Integer, CritC As Integer

        If cbFunktionen.Text = "" Then Exit Sub
        cbIndex = cbFunktionen.Items.IndexOf(cbFunktionen.Text)
        If cbIndex < 0 Then Exit Sub

        CritC = MsgBox("Wollen Sie wirklich die Funktion " & arrFKT(cbIndex, 1) & " löschen?", _
                      MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, "Funktion löschen")
        If CritC = vbCancel Then Exit Sub

        'Funktion löschen und alle anderen einen Platz nach vorn schieben
        For indexLo = cbIndex To 299
            arrFKT(indexLo, 0) = arrFKT(indexLo + 1, 0)
            arrFKT(indexLo, 1) = arrFKT(indexLo + 1, 1)
        Next
        arrFKT(300, 0) = Nothing
        arrFKT(300, 1) = Nothing

        cbFunktionen.Items.Clear()
        For indexLo = 0 To 300
            If arrFKT(indexLo, 0) Is Nothing Then Exit For
            cbFunktionen.Items.Add(indexLo + 1 & "|" & arrFKT(indexLo, 0))
        Next
        cbFunktionen.Text = ""
        txtF.Text = ""

        Dim strPathfkts As String = My.Application.Info.DirectoryPath & "\" & "Functions.txt"
        indexLo = 0
        Using sw_fktMemo As New IO.StreamWriter(strPathfkts)
            Do While Not arrFKT(indexLo, 0) Is Nothing
                strEinträge = arrFKT(indexLo, 0) & "|" & arrFKT(indexLo, 1)
                sw_fktMemo.WriteLine(strEinträge)
                indexLo = indexLo + 1
            Loop
            sw_fktMemo.Close()
        End Using
        Exit Sub

ErrorHandler:
        'Für den Fehlerfall Fenster schließen
        Me.Close()
    End Sub

    Private Sub btHelp_Click(sender As Object, e As EventArgs) Handles btHelp.Click, btHilfe.Click
        frmHelpFunktionenParam.Show()
    End Sub

End Class
