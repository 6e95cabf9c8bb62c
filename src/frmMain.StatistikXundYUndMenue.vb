' Keeps running statistics for two separate measurement series, X and Y, and also holds the menu
' handlers and the button that clears all paired data. Each input button parses txtInput, updates
' count, sum and sum of squares, and from these derives the mean, sample variance and standard
' deviation. Every intermediate result is stored as one column of arrX or arrY, which have 8 rows
' and 201 columns. When the matching checkbox is ticked, the whole file is rewritten from those
' columns. For Y, cbYin must be ticked first: it picks the file and puts the header into column 0.
' The query buttons copy one stored result into txtInput, and the clear buttons zero the
' form-level fields and allocate fresh arrays.
Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Main-Form
#Region "Variablendeklaration"
    
    'Y ohne Index ausfüllen

#End Region

#Region "Statistik X"
    'Input Messwerte X
    Private Sub btInX_Click(sender As System.Object, e As System.EventArgs) Handles btInX.Click
        ' Any failure jumps to Fehler, for example non-numeric text at CDbl or a file that cannot
        ' be written. Fields already changed before the failure keep their new values, while the
        ' box shows ERROR.
        On Error GoTo Fehler
        ' bXYXY is set before parsing, so it is "X" even when the input then fails.
        bXYXY = "X"
        Dim dbWert As Double = CDbl(txtInput.Text)  'keine Zahl -> Fehler, bevor gezählt wird

        ' The count is raised before the limit check, so the 200th input is refused, its count is
        ' taken back, and data occupies columns 1 to 199 of the 201 columns.
        DatenanzahlX += 1

        If DatenanzahlX = 200 Then
            MsgBox("Die Maximale Anzahl von 200 Datensätzen für X wurde erreicht." & vbCrLf & _
                   "Dieser Datensatz kann nicht mehr gespeichert werden.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Statistik für X")
            DatenanzahlX -= 1
            Exit Sub
        End If

        If DatenanzahlX >= 1 Then
            lblStatVorhX.Visible = True
        End If

        ' The string is converted implicitly to Double, which works only because CDbl above has
        ' already accepted it. For example, inputs 2 then 4 give a sum of 6 and a sum of squares
        ' of 20.
        DatensummeX += txtInput.Text
        QuadratsummeX += txtInput.Text * txtInput.Text
        ' The column index equals the running count, so column n holds the state after the n-th
        ' value. This handler never writes column 0.
        arrX(0, DatenanzahlX) = DatenanzahlX
        arrX(1, DatenanzahlX) = CDbl(txtInput.Text)
        arrX(2, DatenanzahlX) = txtInput.Text * txtInput.Text
        arrX(3, DatenanzahlX) = DatensummeX
        arrX(4, DatenanzahlX) = QuadratsummeX
        MittelwertX = DatensummeX / DatenanzahlX
        arrX(5, DatenanzahlX) = MittelwertX
        If DatenanzahlX = 1 Then 'weil n-1 im Nenner, darf nicht 0 sein
            VarianzX = 0
        Else
            ' Uses the shortcut form (Σx² − (Σx)²/n)/(n−1). For inputs 2 and 4: (20 − 36/2)/1 = 2,
            ' so the mean is 3 and the standard deviation is about 1.414.
            VarianzX = 1 / (DatenanzahlX - 1) * (QuadratsummeX - 1 / DatenanzahlX * DatensummeX * DatensummeX)
        End If
        arrX(6, DatenanzahlX) = VarianzX
        StandardabweichungX = Math.Sqrt(VarianzX)
        arrX(7, DatenanzahlX) = StandardabweichungX

        ' The file at DateinameX is overwritten on every input, not appended to. The loop walks
        ' the columns from 0 and stops at the first one whose value row is empty.
        If cbXin.Checked = True Then
            Using text As New StreamWriter(DateinameX)

                Dim i As Integer

                For i = 0 To 200
                    ' Columns are filled without gaps, so this stops right after the last stored
                    ' value. It stops at once if column 0 is empty.
                    If arrX(1, i) Is Nothing Then Exit For
                    text.WriteLine(arrX(0, i) & ";" & arrX(1, i) & ";" & arrX(2, i) & ";" & arrX(3, i) & ";" & arrX(4, i) & ";" & arrX(5, i) & ";" & arrX(6, i) & ";" & arrX(7, i))
                Next

                text.Close()
            End Using
        End If

        ' Unlike the query buttons, input leaves flgErgebnis untouched and sets bolGleich to -1
        ' instead.
        bolGleich = -1
        flgKomma = 0

        Exit Sub

Fehler:
        txtInput.Text = "ERROR"

    End Sub

    ''' <summary>
    ''' This and the five handlers below it each show one X result computed by the last input,
    ''' converted implicitly to text. Each then sets flgErgebnis to 1 and flgKomma to 0. Values stay
    ''' as they are until the next input or a clear.
    ''' </summary>
    Private Sub btNX_Click(sender As System.Object, e As System.EventArgs) Handles btNX.Click
        On Error GoTo Fehler

        txtInput.Text = DatenanzahlX
        flgErgebnis = 1
        flgKomma = 0

        Exit Sub

Fehler:
        txtInput.Text = "ERROR"
    End Sub

    Private Sub btMWX_Click(sender As System.Object, e As System.EventArgs) Handles btMWX.Click
        On Error GoTo Fehler

        txtInput.Text = MittelwertX
        flgErgebnis = 1
        flgKomma = 0

        Exit Sub

Fehler:
        txtInput.Text = "ERROR"
    End Sub

    Private Sub btSummeX_Click(sender As System.Object, e As System.EventArgs) Handles btSummeX.Click
        On Error GoTo Fehler

        txtInput.Text = DatensummeX
        flgErgebnis = 1
        flgKomma = 0

        Exit Sub

Fehler:
        txtInput.Text = "ERROR"
    End Sub

    Private Sub btSummeXX_Click(sender As System.Object, e As System.EventArgs) Handles btSummeXX.Click
        On Error GoTo Fehler

        txtInput.Text = QuadratsummeX
        flgErgebnis = 1
        flgKomma = 0

        Exit Sub

Fehler:
        txtInput.Text = "ERROR"
    End Sub

    Private Sub btVX_Click(sender As System.Object, e As System.EventArgs) Handles btVX.Click
        On Error GoTo Fehler

        txtInput.Text = VarianzX
        flgErgebnis = 1
        flgKomma = 0

        Exit Sub

Fehler:
        txtInput.Text = "ERROR"
    End Sub

    Private Sub btSAbwX_Click(sender As System.Object, e As System.EventArgs) Handles btSAbwX.Click
        On Error GoTo Fehler

        txtInput.Text = StandardabweichungX
        flgErgebnis = 1
        flgKomma = 0

        Exit Sub

Fehler:
        txtInput.Text = "ERROR"
    End Sub

#End Region

#Region "Statistik Y"
    'Input Messwerte Y

    Private Sub btCY_Click(sender As System.Object, e As System.EventArgs) Handles btCY.Click
        ' Clears only the Y series. Unticking cbYin raises cbYin_CheckedChanged, which does
        ' nothing for an unticked box unless bolY is pending.
        On Error GoTo Fehler

        lblStatVorhY.Visible = False
        PictureBox1.Visible = True

        cbYin.Checked = False
        DatenanzahlY = 0
        DatensummeY = 0
        QuadratsummeY = 0
        VarianzY = 0
        StandardabweichungY = 0
        MittelwertY = 0
        txtInput.Text = "0"
        flgErgebnis = 1
        flgKomma = 0

        ' The fresh array has no header in column 0. DateinameY is emptied, so file output needs a
        ' new tick and a new dialog.
        arrY = Nothing
        arrY = New Object(7, 200) {}
        DateinameY = ""

        Exit Sub

Fehler:
        txtInput.Text = "ERROR"
    End Sub

    Private Sub cbYin_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbYin.CheckedChanged
        On Error GoTo Fehler

        Dim Pfad As String 'Installationspfad
        ' The folder the application runs from is used only as the dialog's starting folder.
        Pfad = My.Application.Info.DirectoryPath

        '-----Deklaration bis hier und Reihenfolge beibehalten-----
        If bolY = True Then  'Löst cbxZin_CheckedChanged aus, es wird aber Y nicht benötigt
            ' The flag suppresses exactly one change event and then resets. This test must run
            ' before the Checked test, or the dialog would open anyway.
            bolY = False
            Exit Sub
        End If

        If cbYin.Checked = True Then
            SaveFileDialog1.FileName = "Y.txt"
            SaveFileDialog1.InitialDirectory = Pfad
            ' The name chosen in the dialog becomes the target for every later rewrite of the Y
            ' file.
            ' A cancelled dialog writes no file and unticks the box again.
            If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then cbYin.Checked = False : Exit Sub   'Dialog anzeigen
            ' StreamWriter on this path replaces any existing file, so the header is the first and
            ' only line at this point.
            DateinameY = SaveFileDialog1.FileName
            Using text As New StreamWriter(DateinameY)
                text.WriteLine("n;y;y²;Sy;Sy²;MittelwertY;VarianzY;StandardabweichungY")  'Spaltenüberschriften
                text.Close()
            End Using

            ' The header also goes into column 0, because btInY rewrites the file from column 0.
            ' Without it the write loop would stop at i = 0 and write nothing.
            arrY(0, 0) = "n"
            arrY(1, 0) = "y"
            arrY(2, 0) = "y²"
            arrY(3, 0) = "Sy"
            arrY(4, 0) = "Sy²"
            arrY(5, 0) = "MittelwertY"
            arrY(6, 0) = "VarianzY"
            arrY(7, 0) = "StabdardabweichungY"
        End If

        Exit Sub

' Unlike the other handlers, an error here leaves txtInput unchanged and shows nothing.
Fehler:
    End Sub

    ''' <summary>
    ''' Same steps as btInX_Click, applied to the Y fields, arrY and DateinameY.
    ''' </summary>
    Private Sub btInY_Click(sender As System.Object, e As System.EventArgs) Handles btInY.Click
        On Error GoTo Fehler
        Dim dbWert As Double = CDbl(txtInput.Text)  'keine Zahl -> Fehler, bevor gezählt wird

        DatenanzahlY += 1

        If DatenanzahlY = 200 Then  'Liste voll -> Abbruch
            MsgBox("Die Maximale Anzahl von 200 Datensätzen für Y wurde erreicht." & vbCrLf & _
                   "Dieser Datensatz kann nicht mehr gespeichert werden.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Statistik für Y")
            DatenanzahlY -= 1
            Exit Sub
        End If

        If DatenanzahlY >= 1 Then
            lblStatVorhY.Visible = True
        End If

        DatensummeY += txtInput.Text
        QuadratsummeY += txtInput.Text * txtInput.Text
        ' Column 0 keeps the header set by cbYin_CheckedChanged, so values start at column 1.
        arrY(0, DatenanzahlY) = DatenanzahlY    'Zeilen für das File
        arrY(1, DatenanzahlY) = CDbl(txtInput.Text)
        arrY(2, DatenanzahlY) = txtInput.Text * txtInput.Text
        arrY(3, DatenanzahlY) = DatensummeY
        arrY(4, DatenanzahlY) = QuadratsummeY
        MittelwertY = DatensummeY / DatenanzahlY
        arrY(5, DatenanzahlY) = MittelwertY
        If DatenanzahlY = 1 Then 'weil n-1 im Nenner, darf nicht 0 sein
            VarianzY = 0
        Else
            VarianzY = 1 / (DatenanzahlY - 1) * (QuadratsummeY - 1 / DatenanzahlY * DatensummeY * DatensummeY)
        End If
        arrY(6, DatenanzahlY) = VarianzY
        StandardabweichungY = Math.Sqrt(VarianzY)
        arrY(7, DatenanzahlY) = StandardabweichungY

        ' The file is rewritten whole from column 0. The first line is therefore the header stored
        ' in arrY, followed by one line per input so far.
        If cbYin.Checked = True Then  'In Datei schreiben, wenn aktiviert
            Using text As New StreamWriter(DateinameY)

                Dim i As Integer

                For i = 0 To 200
                    If arrY(1, i) Is Nothing Then Exit For 'wenn leer, aufhören zu schreiben
                    text.WriteLine(arrY(0, i) & ";" & arrY(1, i) & ";" & arrY(2, i) & ";" & arrY(3, i) & ";" & arrY(4, i) & ";" & arrY(5, i) & ";" & arrY(6, i) & ";" & arrY(7, i))
                Next

                text.Close()
            End Using
        End If

        bolGleich = -1
        flgKomma = 0

        Exit Sub

Fehler:
        txtInput.Text = "ERROR"

    End Sub

    ''' <summary>
    ''' This and the five handlers below it show one Y result in the same way as the X query
    ''' buttons.
    ''' </summary>
    Private Sub btNY_Click(sender As System.Object, e As System.EventArgs) Handles btNY.Click
        On Error GoTo Fehler

        txtInput.Text = DatenanzahlY
        flgErgebnis = 1
        flgKomma = 0

        Exit Sub

Fehler:
        txtInput.Text = "ERROR"
    End Sub

    Private Sub btMWY_Click(sender As System.Object, e As System.EventArgs) Handles btMWY.Click
        On Error GoTo Fehler

        txtInput.Text = MittelwertY
        flgErgebnis = 1
        flgKomma = 0

        Exit Sub

Fehler:
        txtInput.Text = "ERROR"
    End Sub

    Private Sub btSummeY_Click(sender As System.Object, e As System.EventArgs) Handles btSummeY.Click
        On Error GoTo Fehler

        txtInput.Text = DatensummeY
        flgErgebnis = 1
        flgKomma = 0

        Exit Sub

Fehler:
        txtInput.Text = "ERROR"
    End Sub

    Private Sub btSummeYY_Click(sender As System.Object, e As System.EventArgs) Handles btSummeYY.Click
        On Error GoTo Fehler

        txtInput.Text = QuadratsummeY
        flgErgebnis = 1
        flgKomma = 0

        Exit Sub

Fehler:
        txtInput.Text = "ERROR"
    End Sub

    Private Sub btVY_Click(sender As System.Object, e As System.EventArgs) Handles btVY.Click
        On Error GoTo Fehler

        txtInput.Text = VarianzY
        flgErgebnis = 1
        flgKomma = 0

        Exit Sub

Fehler:
        txtInput.Text = "ERROR"
    End Sub

    Private Sub btSAbwY_Click(sender As System.Object, e As System.EventArgs) Handles btSAbwY.Click
        On Error GoTo Fehler

        txtInput.Text = StandardabweichungY
        flgErgebnis = 1
        flgKomma = 0

        Exit Sub

Fehler:
        txtInput.Text = "ERROR"
    End Sub

#End Region

#Region "Menu"

    ''' <summary>
    ''' Each menu handler calls Show on a form's default instance. The form opens without blocking
    ''' this one.
    ''' </summary>
    Private Sub InfoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles InfoToolStripMenuItem.Click

        frmAboutBox.Show()

    End Sub

    Private Sub HilfeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HilfeToolStripMenuItem.Click

        frmHelpMain.Show()

    End Sub

    Private Sub menUmrechnungen_Click(sender As System.Object, e As System.EventArgs) Handles menUmrechnungen.Click

        frmUmrechnungen.Show()

    End Sub

    Private Sub btQuadGlei_Click(sender As System.Object, e As System.EventArgs) Handles btQuadGlei.Click

        frmQuadGlei.Show()

    End Sub

    Private Sub btKubGlei_Click(sender As System.Object, e As System.EventArgs) Handles btKubGlei.Click

        frmKubiGlei.Show()

    End Sub

    Private Sub AusgewählteEigenschaftenEinigerStoffeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AusgewählteEigenschaftenEinigerStoffeToolStripMenuItem.Click

        frmStoffEigenschaften.Show()

    End Sub

    Private Sub RadionuklideToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RadionuklideToolStripMenuItem.Click

        frmRadionuklid.Show()

    End Sub

    Private Sub menDatenwolke_Click(sender As System.Object, e As System.EventArgs) Handles menDatenwolke.Click

        frmDatenwolke.Show()

    End Sub

    Private Sub FunktionenInParameterdarstellungToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FunktionenInParameterdarstellungToolStripMenuItem.Click

        frmParameter.Show()

    End Sub

    Private Sub FunktionenMitLogarithmischGeteiltenAchsenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FunktionenMitLogarithmischGeteiltenAchsenToolStripMenuItem.Click

        frmLogarithmus.Show()

    End Sub

#End Region

    ''' <summary>
    ''' Resets both series and the paired results, reallocates all three arrays and returns the form
    ''' to single-series layout. There is no error handler here, so an exception leaves the handler
    ''' with the reset half done.
    ''' </summary>
    Private Sub btCXY_Click(sender As System.Object, e As System.EventArgs) Handles btCXY.Click  'XY gelöscht
        lblStatVorhXY.Visible = False
        DatenanzahlX = 0
        DatenanzahlY = 0
        DatenanzahlXY = 0
        DatensummeX = 0
        DatensummeY = 0
        SInnProduktXY = 0
        KoRelKoXY = 0
        QuadratsummeX = 0
        QuadratsummeY = 0
        VarianzX = 0
        VarianzY = 0
        StandardabweichungX = 0
        StandardabweichungY = 0
        MittelwertX = 0
        AX = 0
        BX = 0
        MittelwertY = 0
        AY = 0
        BY = 0

        ' arrX and arrY get the same 8 × 201 shape as before, and arrXY has 20 rows.
        arrX = Nothing
        arrY = Nothing
        arrXY = Nothing

        arrX = New Object(7, 200) {}
        arrY = New Object(7, 200) {}
        arrXY = New Object(19, 200) {}

        txtInput.Text = "0"

        btCX.Visible = True
        btCY.Visible = True
        cbXin.Visible = True
        cbYin.Visible = True
        ' Unticking the boxes can raise their CheckedChanged handlers. For an unticked cbYin that
        ' handler only returns, or consumes a pending bolY.
        cbXin.Checked = False
        cbYin.Checked = False
        cbXYin.Checked = False
        lblStatVorhX.Visible = False
        lblStatVorhY.Visible = False
        lblStatVorhXY.Visible = False

        ' The X and Y input and clear controls are shown again, and the paired-data buttons,
        ' including this one, are hidden.
        btInX.Visible = True
        btInY.Visible = True

        btCXY.Visible = False
        btSummeXY.Visible = False
        btRXY.Visible = False
        btRGX.Visible = False
        btRGY.Visible = False

        PictureBox1.Visible = True

        flgKomma = 0
        flgErgebnis = 1
    End Sub

End Class
