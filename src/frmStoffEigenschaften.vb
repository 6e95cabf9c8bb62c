Imports System.IO
''' <summary>
''' Window with five independent tables. Each table is kept in a '|'-separated text file beside the
''' program, an array, a sorted combobox and an index label. Every save or delete rewrites the whole
''' file from the array.
''' </summary>
Public Class frmStoffEigenschaften

    ' Link zu den Textdateien.
    Public PfadDichte As String = My.Application.Info.DirectoryPath & "\dichte.txt"
    Public PfadFest As String = My.Application.Info.DirectoryPath & "\fest.txt"
    Public PfadHeizwert As String = My.Application.Info.DirectoryPath & "\heizwert.txt"
    Public PfadSpezelektrwiderstand As String = My.Application.Info.DirectoryPath & "\spezelektrwiderstand.txt"
    Public PfadSchallgeschwindigkeit As String = My.Application.Info.DirectoryPath & "\schallgeschwindigkeit.txt"

    ' Hilfsmerker, der anzeigt, ob ein neuer Datensatz immer ausgegeben werden soll.
    Public iNeuDSDichte As Integer = False
    Public iNeuDSFest As Integer = False
    Public iNeuDSHW As Integer = False
    Public iNeuDSSEW As Integer = False
    Public iNeuDSSchall As Integer = False

    ' Dimensionen der Datenarrays
    ' Maximal 300 Einträge
    Public arrDichte(1, 300) As String
    ''' <summary>
    ''' Eight columns: name, linear expansion, cubic expansion, melting point, boiling point,
    ''' specific heat, heat of fusion and heat of vaporisation. This is the same order as the header
    ''' line and the text boxes.
    ''' </summary>
    Public arrEFST(7, 300) As String
    ''' <summary>
    ''' Four columns: fuel name, then heating value in MJ/kg, in MJ/l and in kJ/l.
    ''' </summary>
    Public arrHW(3, 300) As String
    Public arrSEW(1, 300) As String
    Public arrSG(1, 300) As String

    Private Sub frmStoffEigenschaften_Load _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With Resume Next, a failing statement is skipped and the next one runs, so no error from
        ' this handler reaches the user.
        On Error Resume Next

        Dim Verzeichnis As String = My.Application.Info.DirectoryPath
        Dim Inhalte As String

        ' Anzahl der Dateneinträge
        Dim iAnzahl As Integer = 0
        Dim i As Integer = 0
        Dim Datei As String

        ' Datensätze der Datendatei dichte.txt

TeilDichte:
        ' Each section resets its counters so the GoTo below can rerun it once the file has been
        ' created. iAnzahl counts lines including the header, which lands in row 0.
        iAnzahl = 0
        i = 0

        ' Datei laden.
        Datei = PfadDichte

        ' Datei nur öffnen, wenn sie vorhanden ist.
        If My.Computer.FileSystem.FileExists(Datei) Then

            Dim SReader As New StreamReader(PfadDichte)
            Dim s As String
            Dim p As Integer
            Do

                ' Datei auslesen.
                s = SReader.ReadLine()
                ' In Visual Basic an empty string equals Nothing, so this ends reading at the end
                ' of the file and also at the first blank line. Lines after a blank line are not
                ' loaded.
                If s = Nothing Then
                    Exit Do
                End If

                ' Zeile splitten.
                p = InStr(1, s, "|")


                ' Daten in Array einlesen.
                arrDichte(0, iAnzahl) = Mid(s, 1, p - 1)
                ' Everything after the first '|' is the value, including any further '|'. Example:
                ' "Eisen|7,87" has p = 6, giving the 5 characters "Eisen" and the 4 characters
                ' from position 7, "7,87".
                arrDichte(1, iAnzahl) = Mid(s, p + 1, Len(s) - p)

                ' Anzahl um eins erhöhen.
                iAnzahl += 1


            Loop

            ' Closing here releases the file before the save and delete handlers overwrite it.
            SReader.Close()

            ' Zu Beginn der Unterroutine den cbDichte leeren.
            Call Me.cbDichte.Items.Clear()

            ' Nur Daten hinzufügen, wenn der Eintrag gefüllt ist.
            i = 1
            ' Filling starts at row 1 to leave out the header and stops at the first empty name,
            ' since entries are contiguous.
            Do Until i > 300
                If arrDichte(0, i) = "" Then Exit Do

                ' Daten in combobox übernehmen.
                Me.cbDichte.Items.Add(arrDichte(0, i))
                i += 1
            Loop


            ' Datensatz Nummer 1 zu Beginn anzeigen
            Me.cbDichte.Text = arrDichte(0, 1)
            If arrDichte(0, 1) = "" Then
                ' Keine Anzeige des Index, wenn die Datei (noch) keinen Datensatz enthält.
                lblIndexDichte.Text = ""
            Else
                lblIndexDichte.Text = "1"
            End If

        Else
            ' StreamWriter with only a path creates the file. Writing just the header fills row 0
            ' and leaves no entries.
            Dim swriter As New StreamWriter(PfadDichte)
            swriter.WriteLine("Stoff|Dichte in g/cm³")
            swriter.Close()
            ' Rerun this section once the file exists, so it is read and gives an empty combobox and
            ' an empty index label. If it could not be created, loading goes on with the next file.
            If My.Computer.FileSystem.FileExists(Datei) Then Call Meldung("dichte.txt") : GoTo TeilDichte

        End If

        ' Datensätze der Datendatei fest.txt
TeilFest:
        iAnzahl = 0
        i = 0

        ' Datei laden.
        Datei = PfadFest

        ' Datei nur öffnen, wenn sie vorhanden ist.
        If My.Computer.FileSystem.FileExists(Datei) Then

            Dim SReader As New StreamReader(PfadFest)
            Dim s As String
            Dim p, p2, p3, p4, p5, p6, p7 As Integer
            Do
                ' Datei auslesen.
                s = SReader.ReadLine()
                If s = Nothing Then
                    Exit Do
                End If

                ' Zeile splitten.
                p = InStr(1, s, "|")
                ' Each search starts just past the previous separator, so the eight fields are
                ' taken in file order.
                p2 = InStr(p + 1, s, "|")
                p3 = InStr(p2 + 1, s, "|")
                p4 = InStr(p3 + 1, s, "|")
                p5 = InStr(p4 + 1, s, "|")
                p6 = InStr(p5 + 1, s, "|")
                p7 = InStr(p6 + 1, s, "|")

                ' Daten in Array einlesen.
                arrEFST(0, iAnzahl) = Mid(s, 1, p - 1)
                arrEFST(1, iAnzahl) = Mid(s, p + 1, p2 - p - 1)
                arrEFST(2, iAnzahl) = Mid(s, p2 + 1, p3 - p2 - 1)
                arrEFST(3, iAnzahl) = Mid(s, p3 + 1, p4 - p3 - 1)
                arrEFST(4, iAnzahl) = Mid(s, p4 + 1, p5 - p4 - 1)
                arrEFST(5, iAnzahl) = Mid(s, p5 + 1, p6 - p5 - 1)
                arrEFST(6, iAnzahl) = Mid(s, p6 + 1, p7 - p6 - 1)
                ' The last field runs to the end of the line, like the value in the two-column
                ' files.
                arrEFST(7, iAnzahl) = Mid(s, p7 + 1, Len(s) - p7)

                ' Anzahl um eins erhöhen.
                iAnzahl += 1


            Loop

            SReader.Close()

            ' Zu Beginn der Unterroutine den cbEFST leeren.
            Call Me.cbEFST.Items.Clear()

            ' Nur Daten hinzufügen, wenn der Eintrag gefüllt ist.
            i = 1
            Do Until i > 300
                If arrEFST(0, i) = "" Then Exit Do

                ' Daten in combobox übernehmen.

                Me.cbEFST.Items.Add(arrEFST(0, i))
                i += 1
            Loop


            ' Datensatz Nummer 1 zu Beginn anzeigen
            Me.cbEFST.Text = arrEFST(0, 1)
            If arrEFST(0, 1) = "" Then
                ' Keine Anzeige des Index, wenn die Datei (noch) keinen Datensatz enthält.
                lblIndexStoff.Text = ""
            Else
                lblIndexStoff.Text = "1"
            End If
        Else
            Dim swriter As New StreamWriter(PfadFest)
            ' The header fixes the column order that the split above and the write loops rely on.
            swriter.WriteLine("Stoff|Lin. Ausdehnungskoeffizient in 1/K|Kub.Ausdehnungskoeffizient in 1/K|" & _
                         "Schmelztemperatur in °C bei 1013 hPa|Siedetemperatur in °C bei 1013 hPa|" & _
                         "spez. Wärmekapazität in kJ/(kg * K)|spez. Schmelzwärme in kJ/kg|" & _
                         "spez. Verdampfungswärme In kJ/kg bei 1013 hPa")
            swriter.Close()
            If My.Computer.FileSystem.FileExists(Datei) Then Call Meldung("fest.txt") : GoTo TeilFest

        End If

        ' Datensätze der Datendatei heizwert.txt
TeilHW:
        iAnzahl = 0
        i = 0

        ' Datei laden.
        Datei = PfadHeizwert

        ' Datei nur öffnen, wenn sie vorhanden ist.
        If My.Computer.FileSystem.FileExists(Datei) Then

            Dim SReader As New StreamReader(PfadHeizwert)
            Dim s As String
            Dim p, p2, p3 As Integer
            Do

                ' Datei auslesen.
                s = SReader.ReadLine()
                If s = Nothing Then
                    Exit Do
                End If

                ' Zeile splitten.
                p = InStr(1, s, "|")
                ' Three separators split a heating-value line into its four fields.
                p2 = InStr(p + 1, s, "|")
                p3 = InStr(p2 + 1, s, "|")

                ' Daten in Array einlesen.
                arrHW(0, iAnzahl) = Mid(s, 1, p - 1)
                arrHW(1, iAnzahl) = Mid(s, p + 1, p2 - p - 1)
                arrHW(2, iAnzahl) = Mid(s, p2 + 1, p3 - p2 - 1)
                arrHW(3, iAnzahl) = Mid(s, p3 + 1, Len(s) - p3)

                ' Anzahl um eins erhöhen.
                iAnzahl += 1

            Loop

            SReader.Close()

            ' Zu Beginn der Unterroutine den cbBrennstoff leeren.
            Call Me.cbBrennstoff.Items.Clear()

            ' Nur Daten hinzufügen, wenn der Eintrag gefüllt ist.
            i = 1
            Do Until i > 300
                If arrHW(0, i) = "" Then Exit Do

                ' Daten in combobox übernehmen.
                Me.cbBrennstoff.Items.Add(arrHW(0, i))
                i += 1
            Loop


            ' Datensatz Nummer 1 zu Beginn anzeigen
            Me.cbBrennstoff.Text = arrHW(0, 1)
            If arrHW(0, 1) = "" Then
                ' Keine Anzeige des Index, wenn die Datei (noch) keinen Datensatz enthält.
                lblIndexHW.Text = ""
            Else
                lblIndexHW.Text = "1"
            End If

        Else
            Dim swriter As New StreamWriter(PfadHeizwert)
            swriter.WriteLine("Brennstoff|Heizwert In MJ/kg|Heizwert In MJ/l|Heizwert In kJ/l")
            swriter.Close()
            If My.Computer.FileSystem.FileExists(Datei) Then Call Meldung("heizwert.txt") : GoTo TeilHW

        End If

        ' Datensätze der Datendatei spezelektrwiderstand.txt
TeilSpezElektrWiderstand:
        iAnzahl = 0
        i = 0

        ' Datei laden.
        Datei = PfadSpezelektrwiderstand

        ' Datei nur öffnen, wenn sie vorhanden ist.
        If My.Computer.FileSystem.FileExists(Datei) Then

            Dim SReader As New StreamReader(PfadSpezelektrwiderstand)
            Dim s As String
            Dim p As Integer
            Do

                ' Datei auslesen.
                s = SReader.ReadLine()
                If s = Nothing Then
                    Exit Do
                End If

                ' Zeile splitten.
                p = InStr(1, s, "|")


                ' Daten in Array einlesen.
                arrSEW(0, iAnzahl) = Mid(s, 1, p - 1)
                arrSEW(1, iAnzahl) = Mid(s, p + 1, Len(s) - p)

                ' Anzahl um eins erhöhen.
                iAnzahl += 1


            Loop

            SReader.Close()

            ' Zu Beginn der Unterroutine den cbSEW leeren.
            Call Me.cbSEW.Items.Clear()

            ' Nur Daten hinzufügen, wenn der Eintrag gefüllt ist.
            For i = 1 To iAnzahl

                ' Stops before row 301, which lies past the last array row 300.
                If i = 301 Then Exit For

                If arrSEW(0, i) = "" Then Exit For

                ' Daten in combobox übernehmen.
                Me.cbSEW.Items.Add(arrSEW(0, i))

            Next


            ' Datensatz Nummer 1 zu Beginn anzeigen
            Me.cbSEW.Text = arrSEW(0, 1)
            If arrSEW(0, 1) = "" Then
                ' Keine Anzeige des Index, wenn die Datei (noch) keinen Datensatz enthält.
                lblIndexSEW.Text = ""
            Else
                lblIndexSEW.Text = "1"
            End If
        Else
            Dim swriter As New StreamWriter(PfadSpezelektrwiderstand)
            swriter.WriteLine("Stoff|spez.elektr.Widerstand bei 20°C in Ohm*mm²/m")
            swriter.Close()
            If My.Computer.FileSystem.FileExists(Datei) Then Call Meldung("spezelektrwiderstand.txt") : GoTo TeilSpezElektrWiderstand

        End If

        ' Datensätze der Datendatei schallgeschwindigkeit.txt
TeilSchall:
        iAnzahl = 0
        i = 0

        ' Datei laden.
        Datei = PfadSchallgeschwindigkeit

        ' Datei nur öffnen, wenn sie vorhanden ist.
        If My.Computer.FileSystem.FileExists(Datei) Then

            Dim SReader As New StreamReader(PfadSchallgeschwindigkeit)
            Dim s As String
            Dim p As Integer
            Do

                ' Datei auslesen.
                s = SReader.ReadLine()
                If s = Nothing Then
                    Exit Do
                End If

                ' Zeile splitten.
                p = InStr(1, s, "|")


                ' Daten in Array einlesen.
                arrSG(0, iAnzahl) = Mid(s, 1, p - 1)
                arrSG(1, iAnzahl) = Mid(s, p + 1, Len(s) - p)

                ' Anzahl um eins erhöhen.
                iAnzahl += 1


            Loop

            SReader.Close()

            ' Zu Beginn der Unterroutine den cbSchallstoff leeren.
            Call Me.cbSchallstoff.Items.Clear()

            ' Nur Daten hinzufügen, wenn der Eintrag gefüllt ist.
            i = 1
            Do Until i > 300
                If arrSG(0, i) = "" Then Exit Do

                ' Daten in combobox übernehmen.
                Me.cbSchallstoff.Items.Add(arrSG(0, i))
                i += 1
            Loop


            ' Datensatz Nummer 1 zu Beginn anzeigen
            Me.cbSchallstoff.Text = arrSG(0, 1)
            If arrSG(0, 1) = "" Then
                ' Keine Anzeige des Index, wenn die Datei (noch) keinen Datensatz enthält.
                lblIndexSchall.Text = ""
            Else
                lblIndexSchall.Text = "1"
            End If
        Else
            Dim swriter As New StreamWriter(PfadSchallgeschwindigkeit)
            swriter.WriteLine("Stoff|Schallgeschwindigkeit in m/s")
            swriter.Close()
            If My.Computer.FileSystem.FileExists(Datei) Then Call Meldung("schallgeschwindigkeit.txt") : GoTo TeilSchall
        End If

    End Sub
    ''' <summary>
    ''' This and the following double-click handlers copy the shown text unchanged into the
    ''' calculator input. No number parsing happens here.
    ''' </summary>
    Private Sub txtDichte_DoubleClick _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDichte.DoubleClick
        ' Übernehmen des Eintrages aus dem Textfeld.
        frmMain.txtInput.Text = txtDichte.Text
    End Sub

    Private Sub txtHWMJkg_DoubleClick _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHWMJkg.DoubleClick
        ' Übernehmen des Eintrages aus dem Textfeld.
        frmMain.txtInput.Text = txtHWMJkg.Text
    End Sub

    Private Sub txtHWMJl_DblClick _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHWMJl.DoubleClick
        ' Übernehmen des Eintrages aus dem Textfeld.
        frmMain.txtInput.Text = txtHWMJl.Text
    End Sub

    Private Sub txtHWkJl_DblClick _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHWkJl.DoubleClick
        ' Übernehmen des Eintrages aus dem Textfeld.
        frmMain.txtInput.Text = txtHWkJl.Text
    End Sub

    ''' <summary>
    ''' This handler is bound to the double-click event, like the others.
    ''' </summary>
    Private Sub txtKAK_Change _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKAK.DoubleClick
        ' Übernehmen des Eintrages aus dem Textfeld.
        frmMain.txtInput.Text = txtKAK.Text
    End Sub

    Private Sub txtLAK_DblClick _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLAK.DoubleClick
        ' Übernehmen des Eintrages aus dem Textfeld.
        frmMain.txtInput.Text = txtLAK.Text
    End Sub

    Private Sub txtSchall_DblClick _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSchall.DoubleClick
        ' Übernehmen des Eintrages aus dem Textfeld.
        frmMain.txtInput.Text = txtSchall.Text
    End Sub

    Private Sub txtSiT_DblClick _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSIT.DoubleClick
        ' Übernehmen des Eintrages aus dem Textfeld.
        frmMain.txtInput.Text = txtSIT.Text
    End Sub

    Private Sub txtSSW_DblClick _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSSW.DoubleClick
        ' Übernehmen des Eintrages aus dem Textfeld.
        frmMain.txtInput.Text = txtSSW.Text
    End Sub

    Private Sub txtST_DblClick _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles txtST.DoubleClick
        ' Übernehmen des Eintrages aus dem Textfeld.
        frmMain.txtInput.Text = txtST.Text
    End Sub

    Private Sub txtSVW_DblClick _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSVW.DoubleClick
        ' Übernehmen des Eintrages aus dem Textfeld.
        frmMain.txtInput.Text = txtSVW.Text
    End Sub

    Private Sub txtSW_DblClick _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSW.DoubleClick
        ' Übernehmen des Eintrages aus dem Textfeld.
        frmMain.txtInput.Text = txtSW.Text
    End Sub

    Private Sub txtSWK_DblClick _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSWK.DoubleClick
        ' Übernehmen des Eintrages aus dem Textfeld.
        frmMain.txtInput.Text = txtSWK.Text
    End Sub

    ''' <summary>
    ''' Shows the notice that the named data file has just been created without entries.
    ''' </summary>
    Private Function Meldung(ByVal Dateiname As String)
        MsgBox("Die Datei " & Dateiname & " existierte nicht" & ControlChars.CrLf & _
               "und wurde deshalb neu angelegt." & ControlChars.CrLf & _
               "Sie enthält noch keine Daten.")
        Meldung = ""

    End Function

    Private Sub btNeuDichte_Click _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles btNeuDichte.Click

        ' Neuen Datensatz anlegen.
        Dim i As Integer
        ' While the flag is 1, TextChanged leaves the index label and the value box alone. This
        ' lets the user type a new name without the lookup blanking the reserved row.
        iNeuDSDichte = 1
        ' Takes the first empty row from 1 onward. Because entries are contiguous, this is the row
        ' after the last entry. Example: with entries in rows 1 to 4, the new entry gets row 5.
        For i = 1 To 300
            If arrDichte(0, i) = "" Then
                lblIndexDichte.Text = i
                ' The flag is already 1, so clearing the name here does not start a lookup.
                cbDichte.Text = arrDichte(0, i)
                txtDichte.Text = arrDichte(1, i)
                Exit For
            End If
        Next
        lblIndexDichte.Text = i

        ' Fokus in das Stoff-Textfeld legen.
        cbDichte.Focus()

    End Sub

    Private Sub cbDichte_Click _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles cbDichte.Click
        ' Picking from the list ends new-entry mode, so TextChanged looks rows up again. If a name
        ' is then typed that is not stored, the index becomes empty, which is the case the save
        ' handler's error message describes.
        iNeuDSDichte = 0

    End Sub

    Private Sub cbDichte_TextChanged _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles cbDichte.TextChanged
        ' Skip the lookup while a new entry is being typed. Otherwise every keystroke in a name
        ' not yet stored would clear the reserved row number.
        If iNeuDSDichte = 1 Then
            Exit Sub
        End If

        ' The combobox is sorted, so its positions differ from row numbers and rows are found by
        ' comparing names. With duplicate names the first row wins. When no name matches, the
        ' index label is left empty, which blocks saving and deleting.
        For i = 1 To 300
            If cbDichte.Text = arrDichte(0, i) Then
                lblIndexDichte.Text = i
                txtDichte.Text = arrDichte(1, i)
                Exit For
            Else
                lblIndexDichte.Text = ""
                txtDichte.Text = ""

            End If


        Next

    End Sub

    Private Sub btSpeichernDichte_Click _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles btSpeichernDichte.Click
        ' Speichern der aktuellen Daten.
        On Error GoTo ENDE

        Dim i As Integer

        ' Im aktuellen Datensatz speichern.
        If lblIndexDichte.Text = "" Then
            MsgBox("Das Indexfeld ist leer." & ControlChars.CrLf & _
                   "Es wurde in das Stoff-Feld geklickt!" & ControlChars.CrLf & _
                   "Bitte DS noch einmal neu anlegen.", MsgBoxStyle.Critical, "Fehler")
            Exit Sub
        End If
        ' An empty name is not stored, because an empty name ends the list both when the combobox
        ' is rebuilt and when the file is written.
        If cbDichte.Text = "" Then
            Exit Sub
        End If
        ' The label text converts to the row number. A text that is not a number raises an error
        ' and jumps to ENDE before anything is written.
        i = lblIndexDichte.Text
        arrDichte(0, i) = cbDichte.Text
        arrDichte(1, i) = txtDichte.Text

        ' Den cbDichte leeren.
        Call Me.cbDichte.Items.Clear()

        ' Nur Daten hinzufügen, wenn der Eintrag gefüllt ist.
        i = 1
        Do Until i > 300
            If arrDichte(0, i) = Nothing Then Exit Do
            Me.cbDichte.Items.Add(arrDichte(0, i))
            i += 1
        Loop

        ' Datei öffnen.
        Dim swriter As New StreamWriter(PfadDichte)

        ' Alle Daten ausgeben.
        Dim s As String
        ' Starting at row 0 writes the header line back first. The file is rebuilt entirely from
        ' the array.
        i = 0
        Do
            ' Datei beschreiben.
            s = ""
            s = arrDichte(0, i) & "|" & arrDichte(1, i)

            ' Wenn das Array leer ist, hier als Endmerker abbrechen.
            If s = "|" Then
                Exit Do
            Else
                swriter.WriteLine(s)
            End If
            i += 1

        Loop Until i = 301

        ' Closing flushes the written lines and releases the file for the next rewrite.
        swriter.Close()

        ' Datensatz Nummer beschriften.
        Me.cbDichte.Text = arrDichte(0, lblIndexDichte.Text)
        ' Fokus in das Stoff-Textfeld legen.
        cbDichte.Focus()
        ' Saving ends new-entry mode, so later name changes look rows up again.
        iNeuDSDichte = 0

        Exit Sub

ENDE:
        MsgBox("Der Datensatz konnte nicht gespeichert werden." & vbNewLine & Err.Description, MsgBoxStyle.Critical, "Fehler")
        ' The flag is reset on failure as well, so the form does not stay in new-entry mode.
        iNeuDSDichte = 0
    End Sub

    Private Sub btCDichte_Click _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles btCDichte.Click
        ' Aktuellen Datensatz löschen.
        On Error GoTo ENDE
        Dim i As Integer

        ' Wenn kein Datensatz zum Löschen vorhanden ist, die Routine beenden.
        If lblIndexDichte.Text = "" Then
            Exit Sub
        End If

        ' Falls Ja, Daten löschen.
        Dim insgesamt As Integer = MsgBox("Wollen Sie den Datensatz wirklich löschen?" & ControlChars.CrLf & _
                                          " Dieser Vorgang ist nicht mehr rückgängig zu machen.", _
                                          MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Löschen eines Datensatzes")
        ' The dialog offers only Yes and No, so anything but No goes ahead with the delete.
        If insgesamt = vbNo Then
            Exit Sub
        End If

        ' Daten im Array verschieben.
        Dim insgesamt2 As Integer = lblIndexDichte.Text
        ' Each row from the deleted one onward takes its successor, which keeps the entries
        ' contiguous for the end-marker rule. Example: deleting row 2 of 5 moves rows 3, 4 and 5
        ' to 2, 3 and 4, and row 5 takes the empty row 6.
        For i = insgesamt2 To 299
            arrDichte(0, i) = arrDichte(0, i + 1)
            arrDichte(1, i) = arrDichte(1, i + 1)
        Next

        ' Letzten Eintrag leeren.
        arrDichte(0, 300) = ""
        arrDichte(1, 300) = ""

        ' Den cbDichte leeren.
        Call Me.cbDichte.Items.Clear()

        ' Nur Daten hinzufügen, wenn der Eintrag gefüllt ist.
        i = 1
        Do Until i > 300
            If arrDichte(0, i) = Nothing Then Exit Do
            Me.cbDichte.Items.Add(arrDichte(0, i))
            i += 1
        Loop

        ' Eintrag an der gelöschten Position anzeigen.
        cbDichte.Text = arrDichte(0, insgesamt2)
        txtDichte.Text = arrDichte(1, insgesamt2)

        ' Datei öffnen.
        Dim swriter As New StreamWriter(PfadDichte)

        ' Alle Daten ausgeben.
        Dim s As String
        i = 0
        Do
            ' Datei beschreiben.
            s = ""
            s = arrDichte(0, i) & "|" & _
                arrDichte(1, i)

            ' Wenn das Array leer ist, hier als Endmerker abbrechen.
            If s = "|" Then
                Exit Do
            Else
                swriter.WriteLine(s)
            End If
            i += 1

        Loop Until i = 301

        swriter.Close()

        ' Datensatz Nummer beschriften.
        Me.cbDichte.Text = arrDichte(0, insgesamt2)
        ' Fokus in das Stoff-Textfeld legen.
        cbDichte.Focus()

        Exit Sub

ENDE:
        MsgBox("Der Datensatz konnte nicht gelöscht werden." & vbNewLine & Err.Description, MsgBoxStyle.Critical, "Fehler")
    End Sub
    ''' <summary>
    ''' Same delete steps as for density, applied to all eight columns.
    ''' </summary>
    Private Sub btCEigen_Click(sender As Object, e As EventArgs) Handles btCEigen.Click
        ' Aktuellen Datensatz löschen.
        On Error GoTo ENDE
        Dim i As Integer

        ' Wenn kein Datensatz zum Löschen vorhanden ist, die Routine beenden.
        If lblIndexStoff.Text = "" Then
            Exit Sub
        End If

        ' Falls Ja, Daten löschen.
        Dim insgesamt As Integer = MsgBox("Wollen Sie den Datensatz wirklich löschen?" & ControlChars.CrLf & _
                                          " Dieser Vorgang ist nicht mehr rückgängig zu machen.", _
                                          MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Löschen eines Datensatzes")
        If insgesamt = vbNo Then
            Exit Sub
        End If

        ' Daten im Array verschieben.
        Dim insgesamt2 As Integer = lblIndexStoff.Text
        For i = insgesamt2 To 299
            arrEFST(0, i) = arrEFST(0, i + 1)
            arrEFST(1, i) = arrEFST(1, i + 1)
            arrEFST(2, i) = arrEFST(2, i + 1)
            arrEFST(3, i) = arrEFST(3, i + 1)
            arrEFST(4, i) = arrEFST(4, i + 1)
            arrEFST(5, i) = arrEFST(5, i + 1)
            arrEFST(6, i) = arrEFST(6, i + 1)
            arrEFST(7, i) = arrEFST(7, i + 1)

        Next

        ' Letzten Eintrag leeren.
        arrEFST(0, 300) = ""
        arrEFST(1, 300) = ""
        arrEFST(2, 300) = ""
        arrEFST(3, 300) = ""
        arrEFST(4, 300) = ""
        arrEFST(5, 300) = ""
        arrEFST(6, 300) = ""
        arrEFST(7, 300) = ""

        ' Den cbEFST leeren.
        Call Me.cbEFST.Items.Clear()

        ' Nur Daten hinzufügen, wenn der Eintrag gefüllt ist.
        i = 1
        Do Until i > 300
            If arrEFST(0, i) = Nothing Then Exit Do
            Me.cbEFST.Items.Add(arrEFST(0, i))
            i += 1
        Loop

        ' Eintrag an der gelöschten Position anzeigen.
        cbEFST.Text = arrEFST(0, insgesamt2)
        txtLAK.Text = arrEFST(1, insgesamt2)
        txtKAK.Text = arrEFST(2, insgesamt2)
        txtST.Text = arrEFST(3, insgesamt2)
        txtSIT.Text = arrEFST(4, insgesamt2)
        txtSWK.Text = arrEFST(5, insgesamt2)
        txtSSW.Text = arrEFST(6, insgesamt2)
        txtSVW.Text = arrEFST(7, insgesamt2)

        ' Datei öffnen.
        Dim swriter As New StreamWriter(PfadFest)

        ' Alle Daten ausgeben.
        Dim s As String
        Dim j As Integer
        i = 0
        Do
            ' Datei beschreiben.
            s = ""
            For j = 0 To 6
                s = s & arrEFST(j, i) & "|"
            Next
            ' The eighth field gets no trailing separator, matching the split on load.
            s = s & arrEFST(7, i)

            ' Wenn das Array leer ist, hier als Endmerker abbrechen.
            If s = "|||||||" Then
                Exit Do
            Else
                swriter.WriteLine(s)
            End If

            i += 1

        Loop Until i = 301

        swriter.Close()

        ' Datensatz Nummer beschriften.
        Me.cbEFST.Text = arrEFST(0, insgesamt2)
        ' Fokus in das Stoff-Textfeld legen.
        cbEFST.Focus()

        Exit Sub

ENDE:
        MsgBox("Der Datensatz konnte nicht gelöscht werden." & vbNewLine & Err.Description, MsgBoxStyle.Critical, "Fehler")
    End Sub
    Private Sub btEigenNeu_Click _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles btEigenNeu.Click
        Dim i As Integer
        ' Aktuellen Datensatz für neue Daten aufbereiten.
        If iNeuDSFest = 1 Then
            Exit Sub
        End If

        ' IndexOf returns -1 when the typed name is not in the list.
        i = cbEFST.Items.IndexOf(cbEFST.Text)

        ' Wenn der im Textfeld stehende Eintrag nicht schon im Array vorhanden ist,
        ' die Daten für einen neuen Eintrag aufbereiten.
        If i < 0 Then
            iNeuDSFest = 1
            lblIndexStoff.Text = cbEFST.Items.Count + 1 ' erste freie Zeile
            txtLAK.Text = ""
            txtKAK.Text = ""
            txtST.Text = ""
            txtSIT.Text = ""
            txtSWK.Text = ""
            txtSSW.Text = ""
            txtSVW.Text = ""
        Else
            ' Wenn der im Textfeld stehende Eintrag schon im Array vorhanden ist,
            ' den Eintrag anzeigen.
            For i = 1 To 300
                If arrEFST(0, i) = cbEFST.Text Then Exit For
            Next
            lblIndexStoff.Text = i
            cbEFST.Text = arrEFST(0, i)
            txtLAK.Text = arrEFST(1, i)
            txtKAK.Text = arrEFST(2, i)
            txtST.Text = arrEFST(3, i)
            txtSIT.Text = arrEFST(4, i)
            txtSWK.Text = arrEFST(5, i)
            txtSSW.Text = arrEFST(6, i)
            txtSVW.Text = arrEFST(7, i)

        End If

    End Sub

    Private Sub cbEFST_Click _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEFST.Click
        iNeuDSFest = 0

    End Sub

    Private Sub cbEFST_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEFST.TextChanged
        If iNeuDSFest = 1 Then
            Exit Sub
        End If

        ' Same lookup as for density, filling all seven value boxes from the matching row.
        For i = 1 To 300
            If arrEFST(0, i) = cbEFST.Text Then
                lblIndexStoff.Text = i
                txtLAK.Text = arrEFST(1, i)
                txtKAK.Text = arrEFST(2, i)
                txtST.Text = arrEFST(3, i)
                txtSIT.Text = arrEFST(4, i)
                txtSWK.Text = arrEFST(5, i)
                txtSSW.Text = arrEFST(6, i)
                txtSVW.Text = arrEFST(7, i)
                Exit For

            Else
                lblIndexStoff.Text = ""
                txtLAK.Text = ""
                txtKAK.Text = ""
                txtST.Text = ""
                txtSIT.Text = ""
                txtSWK.Text = ""
                txtSSW.Text = ""
                txtSVW.Text = ""
            End If
        Next

    End Sub

    ''' <summary>
    ''' Stores the name and the seven value boxes in the row given by the index label.
    ''' </summary>
    Private Sub btEigenSpeichern_Click _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles btEigenSpeichern.Click
        ' Speichern der aktuellen Daten.
        On Error GoTo ENDE

        Dim i As Integer

        If cbEFST.Text = "" Then
            Exit Sub
        End If

        ' Im aktuellen Datensatz speichern.
        i = lblIndexStoff.Text
        arrEFST(0, i) = cbEFST.Text
        arrEFST(1, i) = txtLAK.Text
        arrEFST(2, i) = txtKAK.Text
        arrEFST(3, i) = txtST.Text
        arrEFST(4, i) = txtSIT.Text
        arrEFST(5, i) = txtSWK.Text
        arrEFST(6, i) = txtSSW.Text
        arrEFST(7, i) = txtSVW.Text

        ' Den cbEFST leeren.
        Call Me.cbEFST.Items.Clear()

        ' Nur Daten hinzufügen, wenn der Eintrag gefüllt ist.
        i = 1
        Do Until i > 300
            If arrEFST(0, i) = Nothing Then Exit Do
            Me.cbEFST.Items.Add(arrEFST(0, i))
            i += 1
        Loop

        ' Datei öffnen.
        Dim swriter As New StreamWriter(PfadFest)

        ' Alle Daten ausgeben.
        Dim s As String
        Dim j As Integer
        i = 0
        Do
            ' Datei beschreiben.
            s = ""
            For j = 0 To 6
                s = s & arrEFST(j, i) & "|"
            Next
            s = s & arrEFST(7, i)

            ' Wenn das Array leer ist, hier als Endmerker abbrechen.
            If s = "|||||||" Then
                Exit Do
            Else
                swriter.WriteLine(s)
            End If

            i += 1

        Loop Until i = 301

        swriter.Close()

        ' Datensatz Nummer beschriften.
        Me.cbEFST.Text = arrEFST(0, lblIndexStoff.Text)
        ' Fokus in das Stoff-Textfeld legen.
        cbEFST.Focus()
        iNeuDSFest = 0

        Exit Sub

ENDE:
        MsgBox("Der Datensatz konnte nicht gespeichert werden." & vbNewLine & Err.Description, MsgBoxStyle.Critical, "Fehler")
    End Sub

    Private Sub cbBrennstoff_Click _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles cbBrennstoff.Click
        iNeuDSHW = 0

    End Sub

    Private Sub cbBrennstoff_TextChanged _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles cbBrennstoff.TextChanged
        If iNeuDSHW = 1 Then
            Exit Sub
        End If

        For i = 1 To 300
            If cbBrennstoff.Text = arrHW(0, i) Then
                lblIndexHW.Text = i
                txtHWMJkg.Text = arrHW(1, i)
                txtHWMJl.Text = arrHW(2, i)
                txtHWkJl.Text = arrHW(3, i)

                Exit For
            Else
                lblIndexHW.Text = ""
                txtHWMJkg.Text = ""
                txtHWMJl.Text = ""
                txtHWkJl.Text = ""

            End If
        Next

    End Sub

    Private Sub btCHW_Click _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles btCHW.Click
        ' Aktuellen Datensatz löschen.
        Dim i, iAkt, j As Integer

        Dim s As String = ""

        ' Wenn kein Datensatz zum Löschen vorhanden ist, die Routine beenden.
        If lblIndexHW.Text = "" Then Exit Sub

        ' Falls Ja, Daten löschen.
        Dim insgesamt As Integer = MsgBox("Wollen Sie den Datensatz wirklich löschen?" & ControlChars.CrLf & _
                                          " Dieser Vorgang ist nicht mehr rückgängig zu machen.", _
                                          MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Löschen eines Datensatzes")
        If insgesamt = vbNo Then Exit Sub

        ' Daten im Array verschieben.
        iAkt = lblIndexHW.Text
        ' Same shift as for density, over the four columns.
        For i = iAkt To 299
            arrHW(0, i) = arrHW(0, i + 1)
            arrHW(1, i) = arrHW(1, i + 1)
            arrHW(2, i) = arrHW(2, i + 1)
            arrHW(3, i) = arrHW(3, i + 1)
        Next

        ' Letzten Eintrag leeren.
        arrHW(0, 300) = ""
        arrHW(1, 300) = ""
        arrHW(2, 300) = ""
        arrHW(3, 300) = ""


        ' Den cbBrennstoff leeren.
        Call Me.cbBrennstoff.Items.Clear()

        ' Nur Daten hinzufügen, wenn der Eintrag gefüllt ist.
        For i = 1 To 300
            If arrHW(0, i) = "" Then Exit For
            Me.cbBrennstoff.Items.Add(arrHW(0, i))
        Next

        ' Eintrag an der gelöschten Position anzeigen.
        cbBrennstoff.Text = arrHW(0, iAkt)
        txtHWMJkg.Text = arrHW(1, iAkt)
        txtHWMJl.Text = arrHW(2, iAkt)
        txtHWkJl.Text = arrHW(3, iAkt)


        ' Datei öffnen.
        Dim swriter As New StreamWriter(PfadHeizwert)

        ' Alle Daten ausgeben.
        For j = 0 To 300

            ' Datei beschreiben.
            s = ""
            ' Four fields give three separators, so an empty row reads "|||" and ends the output.
            For i = 0 To 2
                s = s & arrHW(i, j) & "|"
            Next
            s = s & arrHW(3, j)

            ' Wenn das Array leer ist, hier als Endmerker abbrechen.
            If s = "|||" Then
                Exit For
            Else
                swriter.WriteLine(s)
            End If

        Next


        swriter.Close()

        ' Datensatz Nummer beschriften.
        Me.cbBrennstoff.Text = arrHW(0, iAkt)
        ' Fokus in das Stoff-Textfeld legen.
        cbBrennstoff.Focus()

    End Sub

    Private Sub btHWNeu_Click _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles btHWNeu.Click
        ' Aktuellen Datensatz für neue Daten aufbereiten.

        ' Neuen Datensatz anlegen.
        Dim i As Integer
        iNeuDSHW = 1
        ' The search starts at row 0, but that row always holds the header once the file has been
        ' loaded, so the first free row from 1 onward is found.
        For i = 0 To 300
            If arrHW(0, i) = "" Then
                lblIndexHW.Text = i
                cbBrennstoff.Text = arrHW(0, i)
                txtHWMJkg.Text = arrHW(1, i)
                txtHWMJl.Text = arrHW(2, i)
                txtHWkJl.Text = arrHW(3, i)
                Exit For
            End If
        Next

        ' Fokus in das Stoff-Textfeld legen.
        cbBrennstoff.Focus()

    End Sub

    Private Sub btHWSpeichern_Click _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles btHWSpeichern.Click
        ' Speichern der aktuellen Daten.
        On Error GoTo ENDE

        Dim i As Integer

        Dim s As String
        Dim j As Integer

        If cbBrennstoff.Text = "" Then
            Exit Sub
        End If

        ' Im aktuellen Datensatz speichern.
        i = lblIndexHW.Text
        arrHW(0, i) = cbBrennstoff.Text
        arrHW(1, i) = txtHWMJkg.Text
        arrHW(2, i) = txtHWMJl.Text
        arrHW(3, i) = txtHWkJl.Text

        ' Den cbBrennstoff leeren.
        Call Me.cbBrennstoff.Items.Clear()

        ' Nur Daten hinzufügen, wenn der Eintrag gefüllt ist.
        For i = 1 To 300
            If arrHW(0, i) = "" Then Exit For
            Me.cbBrennstoff.Items.Add(arrHW(0, i))
        Next

        ' Datei öffnen.
        Dim swriter As New StreamWriter(PfadHeizwert)

        ' Alle Daten ausgeben.
        For j = 0 To 300

            ' Datei beschreiben.
            s = ""
            For i = 0 To 2
                s = s & arrHW(i, j) & "|"
            Next
            s = s & arrHW(3, j)

            ' Wenn das Array leer ist, hier als Endmerker abbrechen.
            If s = "|||" Then
                Exit For
            Else
                swriter.WriteLine(s)
            End If

        Next

        swriter.Close()

        ' Datensatz Nummer beschriften.
        Me.cbBrennstoff.Text = arrHW(0, lblIndexHW.Text)
        ' Fokus in das Stoff-Textfeld legen.
        cbBrennstoff.Focus()
        ' Saving ends new-entry mode, so later name changes look rows up again.
        iNeuDSHW = 0

        Exit Sub

ENDE:
        MsgBox("Der Datensatz konnte nicht gespeichert werden." & vbNewLine & Err.Description, MsgBoxStyle.Critical, "Fehler")
        ' Merker zurücksetzen.
        iNeuDSHW = 0


    End Sub

    Private Sub cbSEW_Click _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSEW.Click
        iNeuDSSEW = 0

    End Sub

    Private Sub cbSEW_TextChanged _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSEW.TextChanged
        If iNeuDSSEW = 1 Then
            Exit Sub
        End If

        For i = 1 To 300
            If cbSEW.Text = arrSEW(0, i) Then
                lblIndexSEW.Text = i
                txtSW.Text = arrSEW(1, i)
                Exit For

            Else
                lblIndexSEW.Text = ""
                txtSW.Text = ""

            End If
        Next

    End Sub

    Private Sub cbSEW_SelectedIndexChanged _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSEW.SelectedIndexChanged

    End Sub

    Private Sub btCSEW_Click _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles btCSEW.Click
        ' Aktuellen Datensatz löschen.
        On Error GoTo ENDE
        Dim i As Integer

        ' Wenn kein Datensatz zum Löschen vorhanden ist, die Routine beenden.
        If lblIndexSEW.Text = "" Then
            Exit Sub
        End If

        ' Falls Ja, Daten löschen.
        Dim insgesamt As Integer = MsgBox("Wollen Sie den Datensatz wirklich löschen?" & ControlChars.CrLf & _
                                          " Dieser Vorgang ist nicht mehr rückgängig zu machen.", _
                                          MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Löschen eines Datensatzes")
        If insgesamt = vbNo Then
            Exit Sub
        End If

        ' Daten im Array verschieben.
        Dim insgesamt2 As Integer = lblIndexSEW.Text
        For i = insgesamt2 To 299
            arrSEW(0, i) = arrSEW(0, i + 1)
            arrSEW(1, i) = arrSEW(1, i + 1)
        Next

        ' Letzten Eintrag leeren.
        arrSEW(0, 300) = ""
        arrSEW(1, 300) = ""

        ' Den cbSEW leeren.
        Call Me.cbSEW.Items.Clear()

        ' Nur Daten hinzufügen, wenn der Eintrag gefüllt ist.
        i = 1
        Do Until i > 300
            If arrSEW(0, i) = Nothing Then Exit Do
            Me.cbSEW.Items.Add(arrSEW(0, i))
            i += 1
        Loop

        ' Eintrag an der gelöschten Position anzeigen.
        cbSEW.Text = arrSEW(0, insgesamt2)
        txtSW.Text = arrSEW(1, insgesamt2)

        ' Datei öffnen.
        Dim swriter As New StreamWriter(PfadSpezelektrwiderstand)

        ' Alle Daten ausgeben.
        Dim s As String
        i = 0
        Do
            ' Datei beschreiben.
            s = ""
            s = arrSEW(0, i) & "|" & _
                arrSEW(1, i)

            ' Wenn das Array leer ist, hier als Endmerker abbrechen.
            If s = "|" Then
                Exit Do
            Else
                swriter.WriteLine(s)
            End If
            i += 1

        Loop Until i = 301


        swriter.Close()

        ' Datensatz Nummer beschriften.
        Me.cbSEW.Text = arrSEW(0, insgesamt2)
        ' Fokus in das Stoff-Textfeld legen.
        cbSEW.Focus()

        Exit Sub

ENDE:
        MsgBox("Der Datensatz konnte nicht gelöscht werden." & vbNewLine & Err.Description, MsgBoxStyle.Critical, "Fehler")
    End Sub

    Private Sub btSEWNeu_Click _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles btSEWNeu.Click

        ' Neuen Datensatz anlegen.
        iNeuDSSEW = 1
        Dim i As Integer
        ' Row 0 holds the header, so the first free row from 1 onward is taken.
        For i = 0 To 300
            If arrSEW(0, i) = "" Then
                lblIndexSEW.Text = i
                cbSEW.Text = arrSEW(0, i)
                txtSW.Text = arrSEW(1, i)
                Exit For
            End If
        Next

        ' Fokus in das Stoff-Textfeld legen.
        cbSEW.Focus()
    End Sub

    Private Sub btSEWSpeichern_Click _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles btSEWSpeichern.Click
        ' Speichern der aktuellen Daten.
        On Error GoTo ENDE

        Dim i As Integer

        If cbSEW.Text = "" Then
            Exit Sub
        End If

        ' Im aktuellen Datensatz speichern.
        i = lblIndexSEW.Text
        arrSEW(0, i) = cbSEW.Text
        arrSEW(1, i) = txtSW.Text

        ' Combo-Box cbSEW leeren.
        Call Me.cbSEW.Items.Clear()

        ' Daten einlesen, wenn nicht leer.
        For i = 1 To 300
            If arrSEW(0, i) = "" Then Exit For
            Me.cbSEW.Items.Add(arrSEW(0, i))
        Next

        ' Datei öffnen.
        Dim swriter As New StreamWriter(PfadSpezelektrwiderstand)

        ' Alle Daten ausgeben.
        Dim s As String
        i = 0
        Do
            ' Datei beschreiben.
            s = ""
            ' A row with both fields empty gives "|" and ends the output.
            s = arrSEW(0, i) & "|" & arrSEW(1, i)

            ' Wenn das Array leer ist, hier als Endmerker abbrechen.
            If s = "|" Then
                Exit Do
            Else
                swriter.WriteLine(s)
            End If

            i += 1

        Loop Until i = 301

        swriter.Close()

        ' Datensatz Nummer beschriften.
        Me.cbSEW.Text = arrSEW(0, lblIndexSEW.Text)
        ' Fokus in das Stoff-Textfeld legen.
        cbSEW.Focus()
        iNeuDSSEW = 0
        Exit Sub

ENDE:
        MsgBox("Der Datensatz konnte nicht gespeichert werden." & vbNewLine & Err.Description, MsgBoxStyle.Critical, "Fehler")

        iNeuDSSEW = 0
    End Sub

    Private Sub cbSchallstoff_TextChanged _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSchallstoff.TextChanged
        If iNeuDSSchall = 1 Then
            Exit Sub
        End If

        For i = 1 To 300
            If cbSchallstoff.Text = arrSG(0, i) Then
                lblIndexSchall.Text = i
                txtSchall.Text = arrSG(1, i)

                Exit For
            Else
                lblIndexSchall.Text = ""
                txtSchall.Text = ""

            End If
        Next

    End Sub

    Private Sub cbSchallstoff_Click _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSchallstoff.Click
        iNeuDSSchall = 0

    End Sub

    Private Sub btCSchall_Click _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles btCSchall.Click
        ' Aktuellen Datensatz löschen.
        On Error GoTo ENDE
        Dim i As Integer

        ' Wenn kein Datensatz zum Löschen vorhanden ist, die Routine beenden.
        If lblIndexSchall.Text = "" Then
            Exit Sub
        End If

        ' Falls Ja, Daten löschen.
        Dim insgesamt As Integer = MsgBox("Wollen Sie den Datensatz wirklich löschen?" & ControlChars.CrLf & _
                                          " Dieser Vorgang ist nicht mehr rückgängig zu machen.", _
                                          MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Löschen eines Datensatzes")
        If insgesamt = vbNo Then
            Exit Sub
        End If

        ' Daten im Array verschieben.
        Dim insgesamt2 As Integer = lblIndexSchall.Text
        For i = insgesamt2 To 299
            arrSG(0, i) = arrSG(0, i + 1)
            arrSG(1, i) = arrSG(1, i + 1)
        Next

        ' Letzten Eintrag leeren.
        arrSG(0, 300) = ""
        arrSG(1, 300) = ""

        ' Den cbSchallstoff leeren.
        Call Me.cbSchallstoff.Items.Clear()

        ' Nur Daten hinzufügen, wenn der Eintrag gefüllt ist.
        i = 1
        Do Until i > 300
            If arrSG(0, i) = Nothing Then Exit Do
            Me.cbSchallstoff.Items.Add(arrSG(0, i))
            i += 1
        Loop

        ' Eintrag an der gelöschten Position anzeigen.
        cbSchallstoff.Text = arrSG(0, insgesamt2)
        txtSchall.Text = arrSG(1, insgesamt2)

        ' Datei öffnen.
        Dim swriter As New StreamWriter(PfadSchallgeschwindigkeit)

        ' Alle Daten ausgeben.
        Dim s As String
        i = 0
        Do
            ' Datei beschreiben.
            s = ""
            s = arrSG(0, i) & "|" & _
                arrSG(1, i)

            ' Wenn das Array leer ist, hier als Endmerker abbrechen.
            If s = "|" Then
                Exit Do
            Else
                swriter.WriteLine(s)
            End If
            i += 1

        Loop Until i = 301


        swriter.Close()

        ' Datensatz Nummer beschriften.
        Me.cbSchallstoff.Text = arrSG(0, insgesamt2)
        ' Fokus in das Stoff-Textfeld legen.
        cbSchallstoff.Focus()

        Exit Sub

ENDE:
        MsgBox("Der Datensatz konnte nicht gelöscht werden." & vbNewLine & Err.Description, MsgBoxStyle.Critical, "Fehler")
    End Sub

    Private Sub btNeuSchall_Click _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles btNeuSchall.Click
        ' Aktuellen Datensatz für neue Daten aufbereiten.

        ' Neuen Datensatz anlegen.
        Dim i As Integer
        iNeuDSSchall = 1
        ' Row 0 holds the header, so the first free row from 1 onward is taken.
        For i = 0 To 300
            If arrSG(0, i) = "" Then
                lblIndexSchall.Text = i
                cbSchallstoff.Text = arrSG(0, i)
                txtSchall.Text = arrSG(1, i)
                Exit For
            End If
        Next

        ' Fokus in das Stoff-Textfeld legen.
        cbSchallstoff.Focus()

    End Sub

    Private Sub btSpeichernSchall_Click _
    (ByVal sender As Object, ByVal e As System.EventArgs) Handles btSpeichernSchall.Click
        ' Speichern der aktuellen Daten.
        On Error GoTo ENDE

        Dim i As Integer

        If cbSchallstoff.Text = "" Then
            Exit Sub
        End If

        ' Im aktuellen Datensatz speichern.
        i = lblIndexSchall.Text
        arrSG(0, i) = cbSchallstoff.Text
        arrSG(1, i) = txtSchall.Text


        ' Den cbSchallstoff leeren.
        Call Me.cbSchallstoff.Items.Clear()

        ' Nur Daten hinzufügen, wenn der Eintrag gefüllt ist.
        For i = 1 To 300
            If arrSG(0, i) = "" Then Exit For
            Me.cbSchallstoff.Items.Add(arrSG(0, i))
        Next

        ' Datei öffnen.
        Dim swriter As New StreamWriter(PfadSchallgeschwindigkeit)

        ' Alle Daten ausgeben.
        Dim s As String
        i = 0
        Do
            ' Datei beschreiben.
            s = ""
            s = arrSG(0, i) & "|" & arrSG(1, i)

            ' Wenn das Array leer ist, hier als Endmerker abbrechen.
            If s = "|" Then
                Exit Do
            Else
                swriter.WriteLine(s)
            End If

            i += 1

        Loop Until i = 301

        swriter.Close()

        ' Datensatz Nummer beschriften.
        Me.cbSchallstoff.Text = arrSG(0, lblIndexSchall.Text)
        ' Fokus in das Stoff-Textfeld legen.
        cbSchallstoff.Focus()
        iNeuDSSchall = 0

        Exit Sub

ENDE:
        MsgBox("Der Datensatz konnte nicht gespeichert werden." & vbNewLine & Err.Description, MsgBoxStyle.Critical, "Fehler")
        iNeuDSSchall = 0

    End Sub

    Private Sub cbDichte_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cbDichte.KeyPress
        ' '|' separates the fields in the data files, so a typed '|' is replaced by '/'. Otherwise
        ' the entry would split into extra fields on the next load. The same replacement is used
        ' for every name and value box below.
        If e.KeyChar = "|" Then e.KeyChar = "/"

    End Sub

    Private Sub txtDichte_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtDichte.KeyPress
        If e.KeyChar = "|" Then e.KeyChar = "/"

    End Sub

    Private Sub cbEFST_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cbEFST.KeyPress
        If e.KeyChar = "|" Then e.KeyChar = "/"

    End Sub

    Private Sub txtLAK_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtLAK.KeyPress
        If e.KeyChar = "|" Then e.KeyChar = "/"
    End Sub

    Private Sub txtKAK_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtKAK.KeyPress
        If e.KeyChar = "|" Then e.KeyChar = "/"

    End Sub

    Private Sub txtST_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtST.KeyPress
        If e.KeyChar = "|" Then e.KeyChar = "/"

    End Sub

    Private Sub txtSIT_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtSIT.KeyPress
        If e.KeyChar = "|" Then e.KeyChar = "/"

    End Sub

    Private Sub txtSWK_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtSWK.KeyPress
        If e.KeyChar = "|" Then e.KeyChar = "/"

    End Sub

    Private Sub txtSSW_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtSSW.KeyPress
        If e.KeyChar = "|" Then e.KeyChar = "/"

    End Sub

    Private Sub txtSVW_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtSVW.KeyPress
        If e.KeyChar = "|" Then e.KeyChar = "/"

    End Sub

    Private Sub cbBrennstoff_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cbBrennstoff.KeyPress
        If e.KeyChar = "|" Then e.KeyChar = "/"

    End Sub

    Private Sub txtHWMJkg_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtHWMJkg.KeyPress
        If e.KeyChar = "|" Then e.KeyChar = "/"

    End Sub

    Private Sub txtHWMJl_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtHWMJl.KeyPress
        If e.KeyChar = "|" Then e.KeyChar = "/"

    End Sub

    Private Sub txtHWkJl_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtHWkJl.KeyPress
        If e.KeyChar = "|" Then e.KeyChar = "/"

    End Sub

    Private Sub txtSW_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtSW.KeyPress
        If e.KeyChar = "|" Then e.KeyChar = "/"

    End Sub

    Private Sub cbSchallstoff_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cbSchallstoff.KeyPress
        If e.KeyChar = "|" Then e.KeyChar = "/"

    End Sub

    Private Sub txtSchall_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtSchall.KeyPress
        If e.KeyChar = "|" Then e.KeyChar = "/"

    End Sub

End Class
