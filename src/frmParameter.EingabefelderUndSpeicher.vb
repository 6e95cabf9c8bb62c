Partial Public Class frmParameter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces the current selection, or inserts at the cursor when nothing is selected. For
    ''' example, selecting "2" in "2*x" gives "(D)*x".
    ''' </summary>
    Private Sub btVarD_Click(sender As Object, e As EventArgs) Handles btVarD.Click
        Dim txtPos As Integer
        With txtF
            txtPos = .SelectionStart + .SelectionLength
            .SelectedText = "(D)"
            txtPos = Len(.Text)

        End With

    End Sub

    Private Sub btVarF_Click(sender As Object, e As EventArgs) Handles btVarF.Click
        Dim txtPos As Integer
        With txtF
            txtPos = .SelectionStart + .SelectionLength
            .SelectedText = "(F)"
            txtPos = Len(.Text)

        End With

    End Sub

    Private Sub btVarG_Click(sender As Object, e As EventArgs) Handles btVarG.Click
        Dim txtPos As Integer
        With txtF
            txtPos = .SelectionStart + .SelectionLength
            .SelectedText = "(G)"
            txtPos = Len(.Text)

        End With

    End Sub

    Private Sub btVarT_Click(sender As Object, e As EventArgs) Handles btVarT.Click
        Dim txtPos As Integer
        With txtF
            txtPos = .SelectionStart + .SelectionLength
            .SelectedText = "(T)"
            txtPos = Len(.Text)

        End With

    End Sub

    ''' <summary>
    ''' Always removes the last character, wherever the cursor is. For example "(A)*2" becomes
    ''' "(A)*". The check for empty text is needed because Mid$ cannot take a negative length.
    ''' </summary>
    Private Sub btBS_Click(sender As Object, e As EventArgs) Handles btBS.Click
        'So lange mindestens ein Zeichen enthalten ist
        If Me.txtF.Text <> "" Then
            'Den String des Textfeldes txtF neu zuweisen, dabei das letzte Zeichen aussparen
            Me.txtF.Text = Mid$(Me.txtF.Text, 1, Len(Me.txtF.Text) - 1)
        End If
        'Cursor hinter das letzte Zeichen setzen
        Me.txtF.SelectionStart = Len(Me.txtF.Text)
    End Sub

    ''' <summary>
    ''' Clears only the input field. The parameters and the stored formula fields keep their values.
    ''' </summary>
    Private Sub btC_Click(sender As Object, e As EventArgs) Handles btC.Click
        'Alles löschen
        txtF.Text = ""

    End Sub

    ''' <summary>
    ''' Only typed keys pass through this filter. Text inserted by the variable buttons or copied in
    ''' by double-click does not raise KeyPress.
    ''' </summary>
    Private Sub txtF_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtF.KeyPress
        Dim ke As Integer

        'KeyChar in den Ascii-Wert umwandeln
        ke = Asc(e.KeyChar)

        'Eine Sub-Routine aufbrufen, die nur den Input von bestimmten Tasten zulässt
        'und andere unterbindet.
        ke = InputVBScript(ke)

        'Den Ascii-Wert in KeyChar zurückwandeln
        e.KeyChar = Chr(ke)
    End Sub

    ''' <summary>
    ''' Copies the input formula into every formula field whose option is checked. Each of the eight
    ''' options is tested separately.
    ''' </summary>
    Private Sub txtF_DoubleClick(sender As Object, e As EventArgs) Handles txtF.DoubleClick
        If ob1xp.Checked = True Then
            txtFkt1xp.Text = txtF.Text
        End If
        If ob1yp.Checked = True Then
            txtFkt1yp.Text = txtF.Text
        End If

        If ob2xp.Checked = True Then
            txtFkt2xp.Text = txtF.Text
        End If
        If ob2yp.Checked = True Then
            txtFkt2yp.Text = txtF.Text
        End If

        If ob3xp.Checked = True Then
            txtFkt3xp.Text = txtF.Text
        End If
        If ob3yp.Checked = True Then
            txtFkt3yp.Text = txtF.Text
        End If

        If ob4xp.Checked = True Then
            txtFkt4xp.Text = txtF.Text
        End If
        If ob4yp.Checked = True Then
            txtFkt4yp.Text = txtF.Text
        End If
    End Sub

    ''' <summary>
    ''' The handler numbers count x and y fields separately: FKT1 is 1x, FKT2 is 1y, FKT3 is 2x, and
    ''' so on up to FKT8 for 4y. The same numbering is used for the double-click handlers and for
    ''' btCF1 to btCF8.
    ''' </summary>
    Private Sub txtFkt1xp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFkt1xp.KeyPress
        Dim ka As Integer

        'KeyChar in den Ascii-Wert umwandeln
        ka = Asc(e.KeyChar)

        'Eine Sub-Routine aufbrufen, die nur den Input von bestimmten Tasten zulässt
        'und andere unterbindet.
        ka = InputVBScript(ka)

        'Den Ascii-Wert in KeyChar zurückwandeln
        e.KeyChar = Chr(ka)

    End Sub

    Private Sub txtFkt1yp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFkt1yp.KeyPress
        Dim ka As Integer

        'KeyChar in den Ascii-Wert umwandeln
        ka = Asc(e.KeyChar)

        'Eine Sub-Routine aufbrufen, die nur den Input von bestimmten Tasten zulässt
        'und andere unterbindet.
        ka = InputVBScript(ka)

        'Den Ascii-Wert in KeyChar zurückwandeln
        e.KeyChar = Chr(ka)

    End Sub

    Private Sub txtFkt2xp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFkt2xp.KeyPress
        Dim ka As Integer

        'KeyChar in den Ascii-Wert umwandeln
        ka = Asc(e.KeyChar)

        'Eine Sub-Routine aufbrufen, die nur den Input von bestimmten Tasten zulässt
        'und andere unterbindet.
        ka = InputVBScript(ka)

        'Den Ascii-Wert in KeyChar zurückwandeln
        e.KeyChar = Chr(ka)

    End Sub

    Private Sub txtFkt2yp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFkt2yp.KeyPress
        Dim ka As Integer

        'KeyChar in den Ascii-Wert umwandeln
        ka = Asc(e.KeyChar)

        'Eine Sub-Routine aufbrufen, die nur den Input von bestimmten Tasten zulässt
        'und andere unterbindet.
        ka = InputVBScript(ka)

        'Den Ascii-Wert in KeyChar zurückwandeln
        e.KeyChar = Chr(ka)

    End Sub

    Private Sub txtFkt3xp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFkt3xp.KeyPress
        Dim ka As Integer

        'KeyChar in den Ascii-Wert umwandeln
        ka = Asc(e.KeyChar)

        'Eine Sub-Routine aufbrufen, die nur den Input von bestimmten Tasten zulässt
        'und andere unterbindet.
        ka = InputVBScript(ka)

        'Den Ascii-Wert in KeyChar zurückwandeln
        e.KeyChar = Chr(ka)

    End Sub

    Private Sub txtFkt3yp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFkt3yp.KeyPress
        Dim ka As Integer

        'KeyChar in den Ascii-Wert umwandeln
        ka = Asc(e.KeyChar)

        'Eine Sub-Routine aufbrufen, die nur den Input von bestimmten Tasten zulässt
        'und andere unterbindet.
        ka = InputVBScript(ka)

        'Den Ascii-Wert in KeyChar zurückwandeln
        e.KeyChar = Chr(ka)

    End Sub

    Private Sub txtFkt4xp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFkt4xp.KeyPress
        Dim ka As Integer

        'KeyChar in den Ascii-Wert umwandeln
        ka = Asc(e.KeyChar)

        'Eine Sub-Routine aufbrufen, die nur den Input von bestimmten Tasten zulässt
        'und andere unterbindet.
        ka = InputVBScript(ka)

        'Den Ascii-Wert in KeyChar zurückwandeln
        e.KeyChar = Chr(ka)

    End Sub

    Private Sub txtFkt4yp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFkt4yp.KeyPress
        Dim ka As Integer

        'KeyChar in den Ascii-Wert umwandeln
        ka = Asc(e.KeyChar)

        'Eine Sub-Routine aufbrufen, die nur den Input von bestimmten Tasten zulässt
        'und andere unterbindet.
        ka = InputVBScript(ka)

        'Den Ascii-Wert in KeyChar zurückwandeln
        e.KeyChar = Chr(ka)

    End Sub

    ''' <summary>
    ''' Loads the field's formula into txtF and replaces whatever was being edited there.
    ''' </summary>
    Private Sub txtFkt1xp_DoubleClick(sender As Object, e As EventArgs) Handles txtFkt1xp.DoubleClick
        txtF.Text = txtFkt1xp.Text
    End Sub

    Private Sub txtFkt1yp_DoubleClick(sender As Object, e As EventArgs) Handles txtFkt1yp.DoubleClick
        txtF.Text = txtFkt1yp.Text
    End Sub

    Private Sub txtFkt2xp_DoubleClick(sender As Object, e As EventArgs) Handles txtFkt2xp.DoubleClick
        txtF.Text = txtFkt2xp.Text
    End Sub

    Private Sub txtFkt2yp_DoubleClick(sender As Object, e As EventArgs) Handles txtFkt2yp.DoubleClick
        txtF.Text = txtFkt2yp.Text
    End Sub

    Private Sub txtFkt3xp_DoubleClick(sender As Object, e As EventArgs) Handles txtFkt3xp.DoubleClick
        txtF.Text = txtFkt3xp.Text
    End Sub

    Private Sub txtFkt3yp_DoubleClick(sender As Object, e As EventArgs) Handles txtFkt3yp.DoubleClick
        txtF.Text = txtFkt3yp.Text
    End Sub

    Private Sub txtFkt4xp_DoubleClick(sender As Object, e As EventArgs) Handles txtFkt4xp.DoubleClick
        txtF.Text = txtFkt4xp.Text
    End Sub

    Private Sub txtFkt4yp_DoubleClick(sender As Object, e As EventArgs) Handles txtFkt4yp.DoubleClick
        txtF.Text = txtFkt4yp.Text
    End Sub

    ''' <summary>
    ''' Clears formula field 1x. Do not confuse btCF1 to btCF8, which clear formula fields, with
    ''' btCF, which clears parameter F.
    ''' </summary>
    Private Sub btCF1_Click(sender As Object, e As EventArgs) Handles btCF1.Click
        txtFkt1xp.Text = ""

    End Sub

    Private Sub btCF2_Click(sender As Object, e As EventArgs) Handles btCF2.Click
        txtFkt1yp.Text = ""

    End Sub

    Private Sub btCF3_Click(sender As Object, e As EventArgs) Handles btCF3.Click
        txtFkt2xp.Text = ""
    End Sub

    Private Sub btCF4_Click(sender As Object, e As EventArgs) Handles btCF4.Click
        txtFkt2yp.Text = ""

    End Sub

    Private Sub btCF5_Click(sender As Object, e As EventArgs) Handles btCF5.Click
        txtFkt3xp.Text = ""

    End Sub

    Private Sub btCF6_Click(sender As Object, e As EventArgs) Handles btCF6.Click
        txtFkt3yp.Text = ""

    End Sub

    Private Sub btCF7_Click(sender As Object, e As EventArgs) Handles btCF7.Click
        txtFkt4xp.Text = ""

    End Sub

    Private Sub btCF8_Click(sender As Object, e As EventArgs) Handles btCF8.Click
        txtFkt4yp.Text = ""

    End Sub

    ''' <summary>
    ''' Changes the sign of the parameter whose option is selected. An empty field toggles to a lone
    ''' "-" and back, so a minus sign can be entered before any digits.
    ''' </summary>
    Private Sub btPM_Click(sender As Object, e As EventArgs) Handles btPM.Click
        If rbA.Checked = True Then
            If txtPAp.Text = "" Then
                txtPAp.Text = "-"
            ElseIf txtPAp.Text = "-" Then
                txtPAp.Text = ""
            Else
                ' Any other text is converted to a number by implicit conversion in the current
                ' culture, and the negated value is written back. For example "2,5" becomes "-2,5"
                ' and "-4" becomes "4". Text that is not a number raises an error, and this
                ' handler has no error handling.
                txtPAp.Text = (-1) * txtPAp.Text
            End If
        End If

        If rbB.Checked = True Then
            If txtPBp.Text = "" Then
                txtPBp.Text = "-"
            ElseIf txtPBp.Text = "-" Then
                txtPBp.Text = ""
            Else
                txtPBp.Text = (-1) * txtPBp.Text
            End If
        End If

        If rbC.Checked = True Then
            If txtPCp.Text = "" Then
                txtPCp.Text = "-"
            ElseIf txtPCp.Text = "-" Then
                txtPCp.Text = ""
            Else
                txtPCp.Text = (-1) * txtPCp.Text
            End If
        End If

        If rbD.Checked = True Then
            If txtPDp.Text = "" Then
                txtPDp.Text = "-"
            ElseIf txtPDp.Text = "-" Then
                txtPDp.Text = ""
            Else
                txtPDp.Text = (-1) * txtPDp.Text
            End If
        End If

        If rbF.Checked = True Then
            If txtPFp.Text = "" Then
                txtPFp.Text = "-"
            ElseIf txtPFp.Text = "-" Then
                txtPFp.Text = ""
            Else
                txtPFp.Text = (-1) * txtPFp.Text
            End If
        End If

        If rbG.Checked = True Then
            If txtPGp.Text = "" Then
                txtPGp.Text = "-"
            ElseIf txtPGp.Text = "-" Then
                txtPGp.Text = ""
            Else
                txtPGp.Text = (-1) * txtPGp.Text
            End If
        End If
    End Sub

    Private Sub btCA_Click(sender As Object, e As EventArgs) Handles btCA.Click
        txtPAp.Text = ""

    End Sub

    Private Sub btCB_Click(sender As Object, e As EventArgs) Handles btCB.Click
        txtPBp.Text = ""

    End Sub

    Private Sub btCC_Click(sender As Object, e As EventArgs) Handles btCC.Click
        txtPCp.Text = ""

    End Sub

    Private Sub btCD_Click(sender As Object, e As EventArgs) Handles btCD.Click
        txtPDp.Text = ""

    End Sub

    ''' <summary>
    ''' Clears parameter F, not a formula field.
    ''' </summary>
    Private Sub btCF_Click(sender As Object, e As EventArgs) Handles btCF.Click
        txtPFp.Text = ""


    End Sub

    Private Sub btCG_Click(sender As Object, e As EventArgs) Handles btCG.Click
        txtPGp.Text = ""

    End Sub

    ''' <summary>
    ''' Stores the formula in txtF under a name the user types in. The list and FunctionsParam.txt
    ''' are then rebuilt from arrFKTP so that all three stay in step.
    ''' </summary>
    Private Sub btFKTStore_Click(sender As Object, e As EventArgs) Handles cbSpeichernP.Click
        On Error GoTo ErrorHandler

        'An cbFunktionen wird die erste freie Stelle geprüft.
        'Der Funktionsname aus InputBox wird dann dort eingefügt.
        'Unterzeichnis für die Einträge von arrFKT durchlaufen
        Dim index As Integer
        index = 0

        'Dann der Text für das Speichern der Funktion aus dem Textfeld
        Dim strEinträge As String
        ' An empty formula returns before the name prompt, so nothing is stored and the file is
        ' not touched.
        If txtF.Text = "" Then
            'Wenn kein Text eingetragen ist, soll auch keine Funktion gespeichert werden.
            Exit Sub
        Else

            'InputBox für den Funktionsnamen aufrufen
            Dim strFktName As String
            strFktName = InputBox("Bitte geben Sie einen Namen für die Funktion ein.", "Funktion speichern")
            If strFktName = "" Then
                Exit Sub
            End If
            ' Slots 0 to 600 are searched, and the first empty slot takes the new entry. When no
            ' slot is free, nothing is added, but the list and file are still rewritten.
            For index = 0 To 600
                If arrFKTP(index, 0) Is Nothing Then
                    'Hier die Funktion eintragen
                    arrFKTP(index, 0) = strFktName
                    arrFKTP(index, 1) = txtF.Text

                    'Vor dem Speichern werden alle Einträge neu geschrieben
                    Exit For
                End If

            Next

            'Jetzt die Einträge löschen und neu schreiben
            cbFunktionenP.Items.Clear()
            'Alle Einträge "einlesen"
            For index = 0 To 600
                ' The rebuild stops at the first empty slot. Each label is the slot number plus
                ' one, followed by "|" and the name, for example slot 0 gives "1|Kreis". The
                ' selection handler parses this number back.
                If arrFKTP(index, 0) Is Nothing Then
                    'Schleife verlassen, wenn keine Einträge vorhanden sind
                    Exit For
                Else
                    ' und gleich in cbFunktionen eintragen
                    cbFunktionenP.Items.Add(index + 1 & "|" & arrFKTP(index, 0))
                End If
            Next


            'Direkt nach dem speichern auch speichern in die Datei
            'FunctionsParam.txt abspeichern
            'Hauptverzeichnis der Anwendung
            Dim dirTransRech As String = My.Application.Info.DirectoryPath

            'Vollständiger Pfad zur Datei
            Dim strPathfktsP As String
            ' The file lives in the application folder. The StreamWriter creates it or overwrites
            ' it completely, so the file always mirrors the array after a save.
            strPathfktsP = dirTransRech & "\" & "FunctionsParam.txt"

            'Unterzeichnis für die Einträge von arrFKT durchlaufen
            index = 0

            'Und gleich eine Textdatei anlegen, falls diese nicht existiert,
            'oder überschreiben, wenn sie schon existiet
            Using sw_fktMemoP As New IO.StreamWriter(strPathfktsP)
                'In den Unterdatensätzen gibt es Daten
                Do While Not arrFKTP(index, 0) Is Nothing
                    ' One entry per line as "name|formula", for example "Kreis|(A)*(T)".
                    strEinträge = arrFKTP(index, 0) & "|" & arrFKTP(index, 1)
                    'Die Daten jeweils in eine eigene Zeile schreiben
                    sw_fktMemoP.WriteLine(strEinträge)
                    index = index + 1
                Loop
                sw_fktMemoP.Close()
            End Using

        End If
        Exit Sub

' Any runtime error in this handler shows its message and then closes the whole dialog.
ErrorHandler:
        MsgBox(Err.Description, MsgBoxStyle.Critical, "Funktion speichern")
        'Für den Fehlerfall Fenster schließen
        Me.Close()

    End Sub

    ''' <summary>
    ''' Loads the formula of the chosen list entry into txtF. It depends on the list labels that the
    ''' store and delete handlers build from the slot number plus one.
    ''' </summary>
    Private Sub cbFunktionen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbFunktionenP.SelectedIndexChanged
        Dim cbIndex As Integer, indexMid As Integer


        'Hier soll direkt abgefangen werden, wenn ein Eintrag gewählt wurde UND
        'dass FunctionsParam.txt angelegt ist.
        'Dafür wird geprüft, ob cbFuntionen.text nicht gleich "" ist.
        'indexMid holt die Zeichen bis Inst("|")-1 im Text
        'cbIndex ist indexMid-1 und wird an arrFKT gegeben.
        Dim cbFkt As String
        cbFkt = cbFunktionenP.Text

        ' The text is empty after the list has been cleared or reset. Jumping to the label skips
        ' the parsing and leaves txtF unchanged.
        If cbFkt = "" Then
            GoTo ErrorHandler
        Else
            'Den Index für die Funktion aus arrFKT ermitteln
            'Wert vor dem "|" Zeichen
            indexMid = InStr(1, cbFkt, "|")
            ' The list text has the form "number|name", for example "3|Kreis": InStr finds the bar
            ' at position 2, Mid takes "3", and subtracting 1 gives array slot 2.
            cbIndex = CInt(Mid(cbFkt, 1, indexMid - 1)) - 1
            ' Übergabe der Funktion an das txtF
            txtF.Text = arrFKTP(cbIndex, 1)


        End If

ErrorHandler:

    End Sub

    ''' <summary>
    ''' Deletes the function currently shown in cbFunktionenP after a confirmation. It then rebuilds
    ''' the list and rewrites FunctionsParam.txt from the array.
    ''' </summary>
    Private Sub btCFKTStore_Click(sender As Object, e As EventArgs) Handles btCFKTp.Click
        On Error GoTo ErrorHandler
        'Die Funktion, die gerade im Textfeld cbFunktionen angezeigt wird
        'soll gelöscht werden.
        Dim strEinträge As String


        'Hauptverzeichnis der Anwendung
        Dim dirTransRech As String = My.Application.Info.DirectoryPath

        'Vollständiger Pfad zur Datei
        Dim strPathfktsP As String
        strPathfktsP = dirTransRech & "\" & "FunctionsParam.txt"

        Dim cbIndex As Integer, indexLo As Integer, CritC As Integer
        'cbIndex ist der Index, an dem sich die Funktion befindet, die entfernt
        'werden soll.
        'indexLo ist der Index für die Schleife.

        If cbFunktionenP.Text = "" Then
            Exit Sub
        End If
        ' The list position matches the array slot. The list is always rebuilt in slot order from
        ' slot 0 and stops at the first gap, so the entry "4|name" sits at position 3 and refers
        ' to slot 3.
        cbIndex = cbFunktionenP.Items.IndexOf(cbFunktionenP.Text)

        'Jetzt muss man den Benutzer fragen, ob er die Funktion wirklich löschen will.
        CritC = MsgBox("Wollen Sie wirklich die Funktion " & arrFKTP(cbIndex, 1) & " löschen?", _
                      MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, "Funktion löschen")

        ' Only Cancel stops the deletion. OK carries on.
        If CritC = vbCancel Then
            Exit Sub
        Else

            'Funktion löschen und alle anderen "einen Index weiter schieben"
            For indexLo = cbIndex To 599
                arrFKTP(indexLo, 0) = arrFKTP(indexLo + 1, 0)
                arrFKTP(indexLo, 1) = arrFKTP(indexLo + 1, 1)
            Next

            'Dann kann ganz unten der letzte Wert auf "" gesetzt werden.
            arrFKTP(600, 0) = ""
            arrFKTP(600, 1) = ""

            'Jetzt die cbFunktionenP neu einlesen und die Funktion aus der Liste nimmt
            'Jetzt die Einträge löschen und neu schreiben
            cbFunktionenP.Items.Clear()
            'Alle Einträge "einlesen"
            For indexLo = 0 To 600
                If arrFKTP(indexLo, 0) Is Nothing Then
                    'Schleife verlassen, wenn keine Einträge vorhanden sind
                    Exit For
                Else
                    ' und gleich in cbFunktionen eintragen
                    cbFunktionenP.Items.Add(indexLo + 1 & "|" & arrFKTP(indexLo, 0))
                End If
            Next

            'Das Textfeld mit der aktuellen Funktion ebenfalls zurücksetzen,
            'da sonst die letzte Funktion noch angezeigt wird. 
            cbFunktionenP.Text = ""
            ' txtF is cleared as well, because it may still show the formula that was just
            ' deleted.
            txtF.Text = ""


            'Die Liste der Funktionen in der Textdatei ebenfalls löschen.

            'Unterzeichnis für die Einträge von arrFKT durchlaufen
            indexLo = 0

            'Und gleich eine Textdatei anlegen, falls diese nicht existiert,
            'oder überschreiben, wenn sie schon existiet
            Using sw_fktMemoP As New IO.StreamWriter(strPathfktsP)
                'In den Unterdatensätzen gibt es Daten
                Do While Not arrFKTP(indexLo, 1) Is Nothing
                    ' The same "name|formula" line format as in the store handler. Writing stops
                    ' at the first slot without a formula.
                    strEinträge = arrFKTP(indexLo, 0) & "|" & arrFKTP(indexLo, 1)
                    'Die Daten jeweils in eine eigene Zeile schreiben
                    sw_fktMemoP.WriteLine(strEinträge)
                    indexLo = indexLo + 1
                Loop
                sw_fktMemoP.Close()
            End Using

        End If
        Exit Sub

' Any runtime error in this handler closes the whole dialog without a message.
ErrorHandler:
        'Für den Fehlerfall Fenster schließen
        Me.Close()

    End Sub

    ''' <summary>
    ''' Show opens the help window without blocking, so this dialog stays usable while help is open.
    ''' </summary>
    Private Sub btHelp_Click(sender As Object, e As EventArgs) Handles btHelp.Click
        frmHelpFunktionenParam.Show()
    End Sub

    Private Sub txtPAp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPAp.KeyPress
        Dim ka As Integer

        'Für den KeyChar gilt: Nach dem Löschen vorsichtig sein!

        'Wenn "Backspace" gedrückt wird. Ansonsten reagiert die Maschine hier mit der
        'Fehlermeldung, dass " " nicht konvertiert werden kann.
        If e.KeyChar = vbBack Then
            'Backspace gedrückt, nichts weiter machen
        Else

            'KeyChar in den Ascii-Wert umwandeln
            ka = Asc(e.KeyChar)

            'Eine Sub-Routine aufbrufen, die nur den Input von bestimmten Tasten zulässt
            'und andere unterbindet.
            ka = InputZahlenUndKomma(ka, txtPAp.Text)

            'Den Ascii-Wert in KeyChar zurückwandeln
            e.KeyChar = Chr(ka)
        End If
    End Sub

    Private Sub txtPBp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPBp.KeyPress
        Dim ka As Integer

        'Für den KeyChar gilt: Nach dem Löschen vorsichtig sein!

        'Wenn "Backspace" gedrückt wird. Ansonsten reagiert die Maschine hier mit der
        'Fehlermeldung, dass " " nicht konvertiert werden kann.
        If e.KeyChar = vbBack Then
            'Backspace gedrückt, nichts weiter machen
        Else

            'KeyChar in den Ascii-Wert umwandeln
            ka = Asc(e.KeyChar)

            'Eine Sub-Routine aufbrufen, die nur den Input von bestimmten Tasten zulässt
            'und andere unterbindet.
            ka = InputZahlenUndKomma(ka, txtPBp.Text)

            'Den Ascii-Wert in KeyChar zurückwandeln
            e.KeyChar = Chr(ka)
        End If
    End Sub

    Private Sub txtPCp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPCp.KeyPress
        Dim ka As Integer

        'Für den KeyChar gilt: Nach dem Löschen vorsichtig sein!

        'Wenn "Backspace" gedrückt wird. Ansonsten reagiert die Maschine hier mit der
        'Fehlermeldung, dass " " nicht konvertiert werden kann.
        If e.KeyChar = vbBack Then
            'Backspace gedrückt, nichts weiter machen
        Else

            'KeyChar in den Ascii-Wert umwandeln
            ka = Asc(e.KeyChar)

            'Eine Sub-Routine aufbrufen, die nur den Input von bestimmten Tasten zulässt
            'und andere unterbindet.
            ka = InputZahlenUndKomma(ka, txtPCp.Text)

            'Den Ascii-Wert in KeyChar zurückwandeln
            e.KeyChar = Chr(ka)
        End If
    End Sub

    Private Sub txtPDp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPDp.KeyPress
        Dim ka As Integer

        'Für den KeyChar gilt: Nach dem Löschen vorsichtig sein!

        'Wenn "Backspace" gedrückt wird. Ansonsten reagiert die Maschine hier mit der
        'Fehlermeldung, dass " " nicht konvertiert werden kann.
        If e.KeyChar = vbBack Then
            'Backspace gedrückt, nichts weiter machen
        Else

            'KeyChar in den Ascii-Wert umwandeln
            ka = Asc(e.KeyChar)

            'Eine Sub-Routine aufbrufen, die nur den Input von bestimmten Tasten zulässt
            'und andere unterbindet.
            ka = InputZahlenUndKomma(ka, txtPDp.Text)

            'Den Ascii-Wert in KeyChar zurückwandeln
            e.KeyChar = Chr(ka)
        End If
    End Sub

    Private Sub txtPFp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPFp.KeyPress
        Dim ka As Integer

        'Für den KeyChar gilt: Nach dem Löschen vorsichtig sein!

        'Wenn "Backspace" gedrückt wird. Ansonsten reagiert die Maschine hier mit der
        'Fehlermeldung, dass " " nicht konvertiert werden kann.
        If e.KeyChar = vbBack Then
            'Backspace gedrückt, nichts weiter machen
        Else

            'KeyChar in den Ascii-Wert umwandeln
            ka = Asc(e.KeyChar)

            'Eine Sub-Routine aufbrufen, die nur den Input von bestimmten Tasten zulässt
            'und andere unterbindet.
            ka = InputZahlenUndKomma(ka, txtPFp.Text)

            'Den Ascii-Wert in KeyChar zurückwandeln
            e.KeyChar = Chr(ka)
        End If
    End Sub

    Private Sub txtPGp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPGp.KeyPress
        Dim ka As Integer

        'Für den KeyChar gilt: Nach dem Löschen vorsichtig sein!

        'Wenn "Backspace" gedrückt wird. Ansonsten reagiert die Maschine hier mit der
        'Fehlermeldung, dass " " nicht konvertiert werden kann.
        If e.KeyChar = vbBack Then
            'Backspace gedrückt, nichts weiter machen
        Else

            'KeyChar in den Ascii-Wert umwandeln
            ka = Asc(e.KeyChar)

            'Eine Sub-Routine aufbrufen, die nur den Input von bestimmten Tasten zulässt
            'und andere unterbindet.
            ka = InputZahlenUndKomma(ka, txtPGp.Text)

            'Den Ascii-Wert in KeyChar zurückwandeln
            e.KeyChar = Chr(ka)
        End If
    End Sub

End Class
