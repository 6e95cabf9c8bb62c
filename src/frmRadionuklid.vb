' Keeps a table of radionuclide records in a pipe-separated text file beside the executable, and
' lets the user browse, add, edit and delete them in this form. The load handler parses each line
' into the shared string array arrRN, where row 0 holds the header line and records start at row
' 1. The combo box lists names from row 1 up to the first empty name. Choosing or typing a name
' fills the text boxes from the matching row, while save and delete change the array and then
' rewrite the whole file from it. The flag iNeuDS has to be set before the combo text changes
' during a new entry, otherwise the lookup clears the fields.
Imports System.IO

Public Class frmRadionuklid
    ''' <summary>
    ''' Serves both as the last row index and as the loop bound, so arrRN has rows 0 to 1000.
    ''' </summary>
    Dim iDSmax As Integer = 1000 ' Höchstanzahl der Datensätze
    ''' <summary>
    ''' First index is the field: 0 name (cbIsotop), 1 txtIV, 2 txtHWZ, then R, ZE and ZP for groups
    ''' 1 to 4 at 3-5, 6-8, 9-11 and 12-14. Second index is the row. Unset entries are Nothing,
    ''' which VB string comparison and concatenation treat like "".
    ''' </summary>
    Public arrRN(14, iDSmax) As String
    ''' <summary>
    ''' Is 1 while a new record is being entered, so cbIsotop_TextChanged returns early and typing
    ''' the new name does not clear the fields. Save, a save error and a click on the combo reset it
    ''' to 0.
    ''' </summary>
    Public iNeuDS As Integer = 0 ' Anzeiger für Bearbeitung oder Neuanlage DS
    Public Pfad As String = My.Application.Info.DirectoryPath & "\radionuklide.txt"

    Private Sub btClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btClear.Click
        On Error GoTo L0
        Dim Antwort As Integer
        Dim Index As Integer
        Dim i As Integer
        Dim j As Integer
        Dim objRead As StreamWriter
        Dim RNzeile As String
        ' An empty index means no record is selected, for example after typing a name that matched
        ' no row.
        If lblIndex.Text = "" Then Exit Sub
        Antwort = MsgBox("Wollen Sie den Datensatz wirklich löschen?" & vbNewLine & " " & _
            "Dieser Vorgang ist nicht mehr rückgängig zu machen.", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, _
            "Löschen eines Datensatzes")

        If Antwort = vbNo Then Exit Sub
        ' Converts the label text to the row number to delete.
        Index = lblIndex.Text
        ' Löschen durchführen
        For i = Index To iDSmax - 1
            ' Moves every later row up by one. Deleting row 3 of 5 copies rows 4 and 5 into 3 and
            ' 4, so the array stays packed without a gap that would end the combo list early.
            arrRN(0, i) = arrRN(0, i + 1)
            arrRN(1, i) = arrRN(1, i + 1)
            arrRN(2, i) = arrRN(2, i + 1)
            arrRN(3, i) = arrRN(3, i + 1)
            arrRN(4, i) = arrRN(4, i + 1)
            arrRN(5, i) = arrRN(5, i + 1)
            arrRN(6, i) = arrRN(6, i + 1)
            arrRN(7, i) = arrRN(7, i + 1)
            arrRN(8, i) = arrRN(8, i + 1)
            arrRN(9, i) = arrRN(9, i + 1)
            arrRN(10, i) = arrRN(10, i + 1)
            arrRN(11, i) = arrRN(11, i + 1)
            arrRN(12, i) = arrRN(12, i + 1)
            arrRN(13, i) = arrRN(13, i + 1)
            arrRN(14, i) = arrRN(14, i + 1)
        Next
        ' Letzten Datensatz löschen
        arrRN(0, iDSmax) = ""
        ' Together with the line above, blanks the last row, which otherwise would still hold a
        ' copy of what the loop moved into row iDSmax - 1.
        arrRN(1, iDSmax) = ""
        For j = 2 To 14
            arrRN(j, iDSmax) = ""
        Next

        ' Rebuilds the list from the shifted array instead of removing one item.
        cbIsotop.Items.Clear()

        'ComboBox mit neuen Daten füllen
        For i = 1 To iDSmax
            ' Listing stops at the first empty name, so every record must sit before the first
            ' free row.
            If arrRN(0, i) = "" Then Exit For
            cbIsotop.Items.Add(arrRN(0, i))
        Next
        ' Datensatzinhalt anzeigen und speichern
        cbIsotop.Text = arrRN(0, Index)
        ' Index now points to the record that followed the deleted one, or to an empty row if the
        ' last one was deleted. Setting the combo text above also fires TextChanged, which repeats
        ' this lookup when iNeuDS is 0.
        txtIV.Text = arrRN(1, Index)
        txtHWZ.Text = arrRN(2, Index)
        txtR1.Text = arrRN(3, Index)
        txtZE1.Text = arrRN(4, Index)
        txtZP1.Text = arrRN(5, Index)
        txtR2.Text = arrRN(6, Index)
        txtZE2.Text = arrRN(7, Index)
        txtZP2.Text = arrRN(8, Index)
        txtR3.Text = arrRN(9, Index)
        txtZE3.Text = arrRN(10, Index)
        txtZP3.Text = arrRN(11, Index)
        txtR4.Text = arrRN(12, Index)
        txtZE4.Text = arrRN(13, Index)
        txtZP4.Text = arrRN(14, Index)

        ' indizierte Datei mit neuer Sortierung schreiben 
        objRead = New System.IO.StreamWriter(Pfad)

        ' Starts at row 0 so the header line is written back first. Each line joins 15 fields with
        ' 14 pipes, and creating the StreamWriter on an existing path replaces the old content.
        For i = 0 To iDSmax
            RNzeile = ""
            For j = 0 To 13
                RNzeile = RNzeile & arrRN(j, i) & "|"
            Next
            RNzeile = RNzeile & arrRN(14, i)
            ' A row whose fields are all empty or Nothing joins to exactly fourteen pipes. That
            ' row marks the end of the data, so nothing after it is written.
            If RNzeile = "||||||||||||||" Then Exit For
            objRead.WriteLine(RNzeile)
        Next
        objRead.Close()
        ' Sets the combo text again after the write, to the row now at Index.
        cbIsotop.Text = arrRN(0, Index)
        cbIsotop.Focus()
        Exit Sub
L0:
        ' Reached on any error in the handler, including a failed write; by then the array may
        ' already be shifted.
        MsgBox("Der Datensatz konnte nicht gelöscht werden." & vbNewLine & Err.Description, MsgBoxStyle.Critical, "Fehler")
    End Sub

    Private Sub btNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNeu.Click
        Dim i As Integer
        ' Set before the combo text is changed below, so cbIsotop_TextChanged skips its lookup and
        ' the empty name does not reset the fields.
        iNeuDS = 1 ' Anzeiger für Bearbeitung oder Neuanlage DS.
        ' Finds the first row from 1 whose name is empty and loads its empty fields, so the form
        ' is cleared and lblIndex names the free slot.
        For i = 1 To iDSmax
            If arrRN(0, i) = "" Then
                lblIndex.Text = i
                cbIsotop.Text = arrRN(0, i)
                txtIV.Text = arrRN(1, i)
                txtHWZ.Text = arrRN(2, i)
                txtR1.Text = arrRN(3, i)
                txtZE1.Text = arrRN(4, i)
                txtZP1.Text = arrRN(5, i)
                txtR2.Text = arrRN(6, i)
                txtZE2.Text = arrRN(7, i)
                txtZP2.Text = arrRN(8, i)
                txtR3.Text = arrRN(9, i)
                txtZE3.Text = arrRN(10, i)
                txtZP3.Text = arrRN(11, i)
                txtR4.Text = arrRN(12, i)
                txtZE4.Text = arrRN(13, i)
                txtZP4.Text = arrRN(14, i)
                Exit For
            End If
        Next
        ' If rows 1 to 1000 all hold a name, the loop ends with i at 1001. Saving to that index
        ' then raises an error that the save handler reports.
        lblIndex.Text = i
        cbIsotop.Focus()
    End Sub

    Private Sub btSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSpeichern.Click
        On Error GoTo L0
        Dim iIndex As Integer
        Dim i As Integer
        Dim j As Integer
        Dim objRead As StreamWriter
        Dim RNzeile As String
        ' An empty index appears when cbIsotop_TextChanged found no matching row, for example
        ' after the combo was clicked during a new entry so the typed name was looked up.
        If lblIndex.Text = "" Then
            MsgBox("Das Indexfeld ist leer." & vbNewLine & "Es wurde in das Isotop-Feld geklickt!" & vbNewLine & _
            "Bitte DS noch einmal neu anlegen.", MsgBoxStyle.Critical, "Fehler")
            Exit Sub
        End If

        ' Returns without a message, so no row gets an empty name that would end the list and the
        ' file early.
        If cbIsotop.Text = "" Then Exit Sub

        ' The row to write is the one shown in lblIndex: a free slot from btNeu or the row found
        ' by name lookup.
        iIndex = lblIndex.Text
        ' Copies the controls into the row in the same field order that Load reads and the file
        ' rewrite writes.
        arrRN(0, iIndex) = cbIsotop.Text
        arrRN(1, iIndex) = txtIV.Text
        arrRN(2, iIndex) = txtHWZ.Text
        arrRN(3, iIndex) = txtR1.Text
        arrRN(4, iIndex) = txtZE1.Text
        arrRN(5, iIndex) = txtZP1.Text
        arrRN(6, iIndex) = txtR2.Text
        arrRN(7, iIndex) = txtZE2.Text
        arrRN(8, iIndex) = txtZP2.Text
        arrRN(9, iIndex) = txtR3.Text
        arrRN(10, iIndex) = txtZE3.Text
        arrRN(11, iIndex) = txtZP3.Text
        arrRN(12, iIndex) = txtR4.Text
        arrRN(13, iIndex) = txtZE4.Text
        arrRN(14, iIndex) = txtZP4.Text

        ' Rebuilds the list so a new name appears in it.
        cbIsotop.Items.Clear()

        'ComboBox mit neuen Daten füllen
        For i = 1 To iDSmax
            If arrRN(0, i) = "" Then Exit For
            cbIsotop.Items.Add(arrRN(0, i))
        Next

        ' indizierte Datei mit neuer Sortierung schreiben 
        objRead = New System.IO.StreamWriter(Pfad)

        ' Rewrites the whole file from the array, header row first, until the first all-empty row.
        For i = 0 To iDSmax
            RNzeile = ""
            For j = 0 To 13
                RNzeile = RNzeile & arrRN(j, i) & "|"
            Next
            RNzeile = RNzeile & arrRN(14, i)
            If RNzeile = "||||||||||||||" Then Exit For
            objRead.WriteLine(RNzeile)
        Next
        objRead.Close()
        ' Fires TextChanged while iNeuDS still holds its old value. For a new record the lookup is
        ' skipped; for an edit it reloads the same row. iNeuDS is reset only afterwards.
        cbIsotop.Text = arrRN(0, iIndex)
        cbIsotop.Focus()
        iNeuDS = 0 ' Anzeiger für Bearbeitung oder Neuanlage DS.
        Exit Sub
L0:
        ' Resets the flag on failure too, so later combo changes do a lookup again.
        iNeuDS = 0 ' Anzeiger für Bearbeitung oder Neuanlage DS.
        MsgBox("Der Datensatz konnte nicht gespeichert werden." & vbNewLine & Err.Description, MsgBoxStyle.Critical, "Fehler")
    End Sub

    ''' <summary>
    ''' Clicking the combo during a new entry turns lookups back on; the next typed character then
    ''' clears lblIndex unless the name already exists.
    ''' </summary>
    Private Sub cbIsotop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbIsotop.Click
        ' setzt den Anzeiger für Bearbeitung oder Neuanlage des DS auf Bearbeitung
        iNeuDS = 0
    End Sub
    ''' <summary>
    ''' Searches rows 1 to 1000 for an exact name match; row 0, the header, is never found. Empty
    ''' text matches the first row whose name is Nothing or "", so lblIndex then points to the first
    ''' free slot.
    ''' </summary>
    Private Sub cbIsotop_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbIsotop.TextChanged
        Dim i As Integer
        If iNeuDS = 1 Then
            Exit Sub
        End If
        ' Datensatzinhalt anzeigen
        For i = 1 To iDSmax
            If arrRN(0, i) = cbIsotop.Text Then
                lblIndex.Text = i
                txtIV.Text = arrRN(1, i)
                txtHWZ.Text = arrRN(2, i)
                txtR1.Text = arrRN(3, i)
                txtZE1.Text = arrRN(4, i)
                txtZP1.Text = arrRN(5, i)
                txtR2.Text = arrRN(6, i)
                txtZE2.Text = arrRN(7, i)
                txtZP2.Text = arrRN(8, i)
                txtR3.Text = arrRN(9, i)
                txtZE3.Text = arrRN(10, i)
                txtZP3.Text = arrRN(11, i)
                txtR4.Text = arrRN(12, i)
                txtZE4.Text = arrRN(13, i)
                txtZP4.Text = arrRN(14, i)
                Exit Sub
            Else
                ' Runs for each row that does not match, so if no row matches, all fields and the
                ' index end up empty.
                lblIndex.Text = ""
                txtIV.Text = ""
                txtHWZ.Text = ""
                txtR1.Text = ""
                txtZE1.Text = ""
                txtZP1.Text = ""
                txtR2.Text = ""
                txtZE2.Text = ""
                txtZP2.Text = ""
                txtR3.Text = ""
                txtZE3.Text = ""
                txtZP3.Text = ""
                txtR4.Text = ""
                txtZE4.Text = ""
                txtZP4.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reads the file into arrRN, fills the combo list and shows record 1.
    ''' </summary>
    Private Sub frmRadionuklid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every later error in this handler is skipped and execution continues on the next line.
        On Error Resume Next
        Dim LinieNr As Integer = 0 ' Datensatzzahl
        Dim i As Integer
        Dim ObjRead As StreamReader = New System.IO.StreamReader(Pfad)
        Dim ObjWrite As StreamWriter
        ' Error 53 is VB's file-not-found. In that case a file holding only the header line is
        ' created, the form closes and the user is told.
        If Err.Number = 53 Then
            ObjRead.Close()
            Err.Clear()
            ObjWrite = New System.IO.StreamWriter(Pfad)
            ' Header with six column names and nine empty fields: 15 fields in all, like every
            ' data line.
            ObjWrite.WriteLine("Isotop|Isotopenverhältnis|Halbwertzeit|Radioaktivität|Zerfallsenergie (MeV)|Zerfallsprodukt|||||||||")
            ObjWrite.Close()
            Me.Close()
            Meldung("radionuklide.txt")
            Exit Sub
        End If
        Dim Zeile As String
        Dim P1 As Integer
        Dim P2 As Integer
        Dim P3 As Integer
        Dim P4 As Integer
        Dim P5 As Integer
        Dim P6 As Integer
        Dim P7 As Integer
        Dim P8 As Integer
        Dim P9 As Integer
        Dim P10 As Integer
        Dim P11 As Integer
        Dim P12 As Integer
        Dim P13 As Integer
        Dim P14 As Integer


        ' Reads line after line into row LinieNr, starting at row 0 with the header.
        Do While Not EOF(1)
            ' Zeilen aus radionuklide.txt einlesen Zeile für Zeile
            Zeile = ObjRead.ReadLine
            ' Comparing with Nothing is also true for an empty string, so a blank line ends
            ' reading and later lines are not loaded.
            If Zeile = Nothing Then Exit Do
            'Position der Separatoren bestimmen
            P1 = InStr(1, Zeile, "|", CompareMethod.Binary)
            P6 = InStr(P1 + 1, Zeile, "|", CompareMethod.Binary)
            P7 = InStr(P6 + 1, Zeile, "|", CompareMethod.Binary)
            P8 = InStr(P7 + 1, Zeile, "|", CompareMethod.Binary)
            P9 = InStr(P8 + 1, Zeile, "|", CompareMethod.Binary)
            P10 = InStr(P9 + 1, Zeile, "|", CompareMethod.Binary)
            P11 = InStr(P10 + 1, Zeile, "|", CompareMethod.Binary)
            P12 = InStr(P11 + 1, Zeile, "|", CompareMethod.Binary)
            P13 = InStr(P12 + 1, Zeile, "|", CompareMethod.Binary)
            P2 = InStr(P13 + 1, Zeile, "|", CompareMethod.Binary)
            P3 = InStr(P2 + 1, Zeile, "|", CompareMethod.Binary)
            P4 = InStr(P3 + 1, Zeile, "|", CompareMethod.Binary)
            P5 = InStr(P4 + 1, Zeile, "|", CompareMethod.Binary)
            P14 = InStr(P5 + 1, Zeile, "|", CompareMethod.Binary)


            ' Each field is the text between two separators. For "Co|a|b|…", P1 is 3, so field 0
            ' is Mid(Zeile, 1, 2) = "Co" and field 1 starts at position 4.
            arrRN(0, LinieNr) = Mid$(Zeile, 1, P1 - 1)
            arrRN(1, LinieNr) = Mid$(Zeile, P1 + 1, P6 - P1 - 1)
            arrRN(2, LinieNr) = Mid$(Zeile, P6 + 1, P7 - P6 - 1)
            arrRN(3, LinieNr) = Mid$(Zeile, P7 + 1, P8 - P7 - 1)
            arrRN(4, LinieNr) = Mid$(Zeile, P8 + 1, P9 - P8 - 1)
            arrRN(5, LinieNr) = Mid$(Zeile, P9 + 1, P10 - P9 - 1)
            arrRN(6, LinieNr) = Mid$(Zeile, P10 + 1, P11 - P10 - 1)
            arrRN(7, LinieNr) = Mid$(Zeile, P11 + 1, P12 - P11 - 1)
            arrRN(8, LinieNr) = Mid$(Zeile, P12 + 1, P13 - P12 - 1)
            arrRN(9, LinieNr) = Mid$(Zeile, P13 + 1, P2 - P13 - 1)
            arrRN(10, LinieNr) = Mid$(Zeile, P2 + 1, P3 - P2 - 1)
            arrRN(11, LinieNr) = Mid$(Zeile, P3 + 1, P4 - P3 - 1)
            arrRN(12, LinieNr) = Mid$(Zeile, P4 + 1, P5 - P4 - 1)
            arrRN(13, LinieNr) = Mid$(Zeile, P5 + 1, P14 - P5 - 1)
            ' The last field runs from after P14 to the end of the line.
            arrRN(14, LinieNr) = Mid$(Zeile, P14 + 1, Len(Zeile) - P14)
            ' After the loop, LinieNr equals the number of lines read, header included.
            LinieNr = LinieNr + 1
        Loop
        ObjRead.Close()

        'ComboBox mit Daten füllen

        cbIsotop.Items.Clear()

        ' Starts at 1 to leave out the header. The index check keeps the loop inside the array,
        ' and the empty-name check stops at the first free row.
        For i = 1 To LinieNr
            If i = (iDSmax + 1) Then Exit For
            If arrRN(0, i) = "" Then Exit For
            cbIsotop.Items.Add(arrRN(0, i))
        Next
        ' Datensatz 1 anzeigen
        cbIsotop.Text = arrRN(0, 1)
        ' Shows record 1, the first line after the header. It is empty when the file holds only
        ' the header.
        txtIV.Text = arrRN(1, 1)
        txtHWZ.Text = arrRN(2, 1)
        txtR1.Text = arrRN(3, 1)
        txtZE1.Text = arrRN(4, 1)
        txtZP1.Text = arrRN(5, 1)
        txtR2.Text = arrRN(6, 1)
        txtZE2.Text = arrRN(7, 1)
        txtZP2.Text = arrRN(8, 1)
        txtR3.Text = arrRN(9, 1)
        txtZE3.Text = arrRN(10, 1)
        txtZP3.Text = arrRN(11, 1)
        txtR4.Text = arrRN(12, 1)
        txtZE4.Text = arrRN(13, 1)
        txtZP4.Text = arrRN(14, 1)

        ' Set after the combo text, so the index always names row 1 even if the combo lookup above
        ' cleared it.
        lblIndex.Text = "1"
    End Sub

    ''' <summary>
    ''' Copies the half-life text into the input box of frmMain on double-click; the four
    ''' decay-energy boxes below do the same.
    ''' </summary>
    Private Sub txtHWZ_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHWZ.DoubleClick
        ' Inhlt der Txtbox in die Input-Txtbox des rechners schreiben
        frmMain.txtInput.Text = txtHWZ.Text
    End Sub

    Private Sub txtZE1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZE1.DoubleClick
        ' Inhlt der Txtbox in die Input-Txtbox des rechners schreiben
        frmMain.txtInput.Text = txtZE1.Text
    End Sub

    Private Sub txtZE2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZE2.DoubleClick
        ' Inhlt der Txtbox in die Input-Txtbox des rechners schreiben
        frmMain.txtInput.Text = txtZE2.Text
    End Sub

    Private Sub txtZE3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZE3.DoubleClick
        ' Inhlt der Txtbox in die Input-Txtbox des rechners schreiben
        frmMain.txtInput.Text = txtZE3.Text
    End Sub

    Private Sub txtZE4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZE4.DoubleClick
        ' Inhlt der Txtbox in die Input-Txtbox des rechners schreiben
        frmMain.txtInput.Text = txtZE4.Text
    End Sub

    ''' <summary>
    ''' Returns an empty string that the caller does not use; the function only shows the notice.
    ''' </summary>
    Private Function Meldung(ByVal Dateiname As String)
        MsgBox("Die Datei " & Dateiname & " existierte nicht" & vbNewLine & "und wurde neu angelegt." & _
              vbNewLine & "Sie enthält noch keine Daten.")
        Return ""
    End Function

    ''' <summary>
    ''' Puts the decay product name into the combo. When iNeuDS is 0, TextChanged then loads that
    ''' nuclide's record if one has that exact name, otherwise it clears the fields.
    ''' </summary>
    Private Sub txtZP1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZP1.DoubleClick
        ' Inhlt der Txtbox in die ComboBox-Txtbox des Rechners schreiben
        cbIsotop.Text = txtZP1.Text
    End Sub

    Private Sub txtZP2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZP2.DoubleClick
        ' Inhlt der Txtbox in die ComboBox-Txtbox des Rechners schreiben
        cbIsotop.Text = txtZP2.Text
    End Sub

    Private Sub txtZP3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZP3.DoubleClick
        ' Inhlt der Txtbox in die ComboBox-Txtbox des Rechners schreiben
        cbIsotop.Text = txtZP3.Text
    End Sub

    Private Sub txtZP4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZP4.DoubleClick
        ' Inhlt der Txtbox in die ComboBox-Txtbox des Rechners schreiben
        cbIsotop.Text = txtZP4.Text
    End Sub

    ''' <summary>
    ''' Replaces a typed pipe with a slash, since Load splits lines on "|" and an extra pipe would
    ''' shift the fields of that record. The handlers below do the same for every other input box.
    ''' </summary>
    Private Sub cbIsotop_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cbIsotop.KeyPress
        ' Sperrung der Separatoren "|" für den Anwender: Ersatz durch "/"
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub

    Private Sub txtIV_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIV.KeyPress
        ' Sperrung der Separatoren "|" für den Anwender: Ersatz durch "/"
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub


    Private Sub txtHWZ_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHWZ.KeyPress
        ' Sperrung der Separatoren "|" für den Anwender: Ersatz durch "/"
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub


    Private Sub txtR1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtR1.KeyPress
        ' Sperrung der Separatoren "|" für den Anwender: Ersatz durch "/"
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub
    Private Sub txtZE1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZE1.KeyPress
        ' Sperrung der Separatoren "|" für den Anwender: Ersatz durch "/"
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub

    Private Sub txtZP1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZP1.KeyPress
        ' Sperrung der Separatoren "|" für den Anwender: Ersatz durch "/"
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub


    Private Sub txtR2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtR2.KeyPress
        ' Sperrung der Separatoren "|" für den Anwender: Ersatz durch "/"
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub

    Private Sub txtZE2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZE2.KeyPress
        ' Sperrung der Separatoren "|" für den Anwender: Ersatz durch "/"
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub

    Private Sub txtZP2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZP2.KeyPress
        ' Sperrung der Separatoren "|" für den Anwender: Ersatz durch "/"
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub

    Private Sub txtR3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtR3.KeyPress
        ' Sperrung der Separatoren "|" für den Anwender: Ersatz durch "/"
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub

    Private Sub txtZE3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZE3.KeyPress
        ' Sperrung der Separatoren "|" für den Anwender: Ersatz durch "/"
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub

    Private Sub txtZP3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZP3.KeyPress
        ' Sperrung der Separatoren "|" für den Anwender: Ersatz durch "/"
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub

    Private Sub txtR4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtR4.KeyPress
        ' Sperrung der Separatoren "|" für den Anwender: Ersatz durch "/"
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub

    Private Sub txtZE4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZE4.KeyPress
        ' Sperrung der Separatoren "|" für den Anwender: Ersatz durch "/"
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub

    Private Sub txtZP4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZP4.KeyPress
        ' Sperrung der Separatoren "|" für den Anwender: Ersatz durch "/"
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub
End Class
