' Loads semicolon-separated statistics files for an X series, a Y series or a paired XY series
' into the shared string arrays arrX, arrY and arrXY, then copies the running totals from the last
' row into the form's summary fields. In paired mode it also switches the form's controls to the
' XY layout. The rest of the form code converts the number in txtInput between decimal,
' hexadecimal, octal and binary. The text in txtDez names the current base, and it decides which
' converter runs. Other handlers open further forms, clear the X series, or start a new X file
' whose header matches the column layout the loaders read. Runtime errors go to each handler's
' Fehlermeldung label, which either shows a load message or writes "ERROR" into txtInput.
Imports System.IO


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each line of the chosen file becomes one row of arrX, split at its first seven semicolons
    ''' into eight columns. Only the last row feeds the summary fields, so the file's final line
    ''' must hold the final totals: column 0 the count, and columns 3 to 7 the sum, sum of squares,
    ''' mean, variance and standard deviation, matching the header that cbXin_CheckedChanged writes.
    ''' </summary>
    Private Sub menXtxtLaden_Click(sender As Object, e As EventArgs) Handles menXtxtLaden.Click

        ' Any runtime error while opening, splitting or indexing jumps to Fehlermeldung, which
        ' names the file in a message box and leaves arrX as far as it got.
        On Error GoTo Fehlermeldung

        Dim lngIndex As Integer
        Dim strPfad As String = My.Application.Info.DirectoryPath
        Dim strZeile As String

        strZeile = ""
        ' The dialog suggests X.txt in the program folder, and DefaultExt supplies .txt when a
        ' name is typed without an extension.
        OpenFileDialog1.FileName = "X.txt"
        OpenFileDialog1.DefaultExt = ".txt"
        OpenFileDialog1.InitialDirectory = strPfad

        ' A cancelled dialog loads nothing and keeps the series.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The previous X series is discarded once a file is chosen, so a failed load leaves arrX
        ' empty or only partly filled. Row index runs 0 to 200, so a file of more than 201 lines
        ' raises an error and goes to Fehlermeldung.
        Erase arrX
        ReDim arrX(7, 200)

        ' The name is stored before reading, so the error message can show the file that failed.
        DateinameX = OpenFileDialog1.FileName

        Dim Eins As Integer
        Dim Zwei As Integer
        Dim Drei As Integer
        Dim Vier As Integer
        Dim Fuenf As Integer
        Dim Sechs As Integer
        Dim Sieben As Integer
        Using SR As New StreamReader(DateinameX)
            lngIndex = 0
            Do
                strZeile = SR.ReadLine()
                If strZeile Is Nothing Then Exit Do

                ' InStr gives 1-based positions, each search starting just past the previous
                ' semicolon. For "3;2;4;9;29;3;1;1" the positions are 2, 4, 6, 8, 11, 13 and 15.
                ' Column 4 is then Mid(s, 9, 11-8-1) = "29", and column 7 is Mid(s, 16, 16-15) =
                ' "1". A line with no semicolon gives Eins = 0, so Mid gets length -1 and the
                ' error handler runs.
                Eins = InStr(1, strZeile, ";")
                Zwei = InStr(Eins + 1, strZeile, ";")
                Drei = InStr(Zwei + 1, strZeile, ";")
                Vier = InStr(Drei + 1, strZeile, ";")
                Fuenf = InStr(Vier + 1, strZeile, ";")
                Sechs = InStr(Fuenf + 1, strZeile, ";")
                Sieben = InStr(Sechs + 1, strZeile, ";")

                arrX(0, lngIndex) = Mid(strZeile, 1, Eins - 1)
                arrX(1, lngIndex) = Mid(strZeile, Eins + 1, Zwei - Eins - 1)
                arrX(2, lngIndex) = Mid(strZeile, Zwei + 1, Drei - Zwei - 1)
                arrX(3, lngIndex) = Mid(strZeile, Drei + 1, Vier - Drei - 1)
                arrX(4, lngIndex) = Mid(strZeile, Vier + 1, Fuenf - Vier - 1)
                arrX(5, lngIndex) = Mid(strZeile, Fuenf + 1, Sechs - Fuenf - 1)
                arrX(6, lngIndex) = Mid(strZeile, Sechs + 1, Sieben - Sechs - 1)
                ' The last column takes everything after the seventh semicolon, so any further
                ' semicolons stay inside column 7.
                arrX(7, lngIndex) = Mid(strZeile, Sieben + 1, Len(strZeile) - Sieben)
                lngIndex = lngIndex + 1
            Loop
            SR.Close()
        End Using

        ' An empty file leaves lngIndex at 0, so index -1 raises an error and the load message
        ' appears. A header-only file puts the header texts into the summary fields.
        DatenanzahlX = arrX(0, lngIndex - 1)
        DatensummeX = arrX(3, lngIndex - 1)
        QuadratsummeX = arrX(4, lngIndex - 1)
        MittelwertX = arrX(5, lngIndex - 1)
        VarianzX = arrX(6, lngIndex - 1)
        StandardabweichungX = arrX(7, lngIndex - 1)

        Exit Sub
Fehlermeldung:
        MsgBox("Beim Laden der Datendatei " & DateinameX & vbNewLine & _
               "ist ein Fehler aufgetreten." & vbNewLine & _
               "Bitte überprüfen Sie Ihre Datei!", MsgBoxStyle.Critical, "Ladefehler")

    End Sub
    ''' <summary>
    ''' Same procedure as the X loader, but it fills arrY, DateinameY and the Y summary fields from
    ''' the same eight-column layout.
    ''' </summary>
    Private Sub menYtxtLaden_Click(sender As Object, e As EventArgs) Handles menYtxtLaden.Click

        On Error GoTo Fehlermeldung

        Dim lngIndex As Integer
        Dim strPfad As String = My.Application.Info.DirectoryPath
        Dim strZeile As String

        strZeile = ""
        OpenFileDialog1.FileName = "Y.txt"
        OpenFileDialog1.DefaultExt = ".txt"
        OpenFileDialog1.InitialDirectory = strPfad

        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Erase arrY
        ReDim arrY(7, 200)

        DateinameY = OpenFileDialog1.FileName

        Dim Eins As Integer
        Dim Zwei As Integer
        Dim Drei As Integer
        Dim Vier As Integer
        Dim Fuenf As Integer
        Dim Sechs As Integer
        Dim Sieben As Integer
        Using SR As New StreamReader(DateinameY)
            lngIndex = 0
            Do
                strZeile = SR.ReadLine()
                If strZeile Is Nothing Then Exit Do

                Eins = InStr(1, strZeile, ";")
                Zwei = InStr(Eins + 1, strZeile, ";")
                Drei = InStr(Zwei + 1, strZeile, ";")
                Vier = InStr(Drei + 1, strZeile, ";")
                Fuenf = InStr(Vier + 1, strZeile, ";")
                Sechs = InStr(Fuenf + 1, strZeile, ";")
                Sieben = InStr(Sechs + 1, strZeile, ";")

                arrY(0, lngIndex) = Mid(strZeile, 1, Eins - 1)
                arrY(1, lngIndex) = Mid(strZeile, Eins + 1, Zwei - Eins - 1)
                arrY(2, lngIndex) = Mid(strZeile, Zwei + 1, Drei - Zwei - 1)
                arrY(3, lngIndex) = Mid(strZeile, Drei + 1, Vier - Drei - 1)
                arrY(4, lngIndex) = Mid(strZeile, Vier + 1, Fuenf - Vier - 1)
                arrY(5, lngIndex) = Mid(strZeile, Fuenf + 1, Sechs - Fuenf - 1)
                arrY(6, lngIndex) = Mid(strZeile, Sechs + 1, Sieben - Sechs - 1)
                arrY(7, lngIndex) = Mid(strZeile, Sieben + 1, Len(strZeile) - Sieben)
                lngIndex = lngIndex + 1
            Loop
            SR.Close()
        End Using

        DatenanzahlY = arrY(0, lngIndex - 1)
        DatensummeY = arrY(3, lngIndex - 1)
        QuadratsummeY = arrY(4, lngIndex - 1)
        MittelwertY = arrY(5, lngIndex - 1)
        VarianzY = arrY(6, lngIndex - 1)
        StandardabweichungY = arrY(7, lngIndex - 1)

        Exit Sub
Fehlermeldung:
        MsgBox("Beim Laden der Datendatei " & DateinameY & vbNewLine & _
               "ist ein Fehler aufgetreten." & vbNewLine & _
               "Bitte überprüfen Sie Ihre Datei!", MsgBoxStyle.Critical, "Ladefehler")

    End Sub
    ''' <summary>
    ''' Reads a paired file of twenty columns per line into arrXY and sets both the X and Y summary
    ''' fields from the last row. If that row reports at least one data point, it switches the form
    ''' into paired mode.
    ''' </summary>
    Private Sub menXYtxtLaden_Click(sender As Object, e As EventArgs) Handles menXYtxtLaden.Click

        On Error GoTo Fehlermeldung

        Dim lngIndex As Integer
        Dim strPfad As String = My.Application.Info.DirectoryPath
        Dim strZeile As String

        strZeile = ""
        OpenFileDialog1.FileName = "XY.txt"
        OpenFileDialog1.DefaultExt = ".txt"
        OpenFileDialog1.InitialDirectory = strPfad

        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Erase arrXY
        ' Twenty columns by 201 rows; a file longer than 201 lines raises an error and goes to
        ' Fehlermeldung.
        ReDim arrXY(19, 200)

        DateinameXY = OpenFileDialog1.FileName

        Dim Eins As Integer
        Dim Zwei As Integer
        Dim Drei As Integer
        Dim Vier As Integer
        Dim Fuenf As Integer
        Dim Sechs As Integer
        Dim Sieben As Integer
        Dim Acht As Integer
        Dim Neun As Integer
        Dim Zehn As Integer
        Dim Elf As Integer
        Dim Zwoelf As Integer
        Dim Dreizehn As Integer
        Dim Vierzehn As Integer
        Dim Fuenfzehn As Integer
        Dim Sechzehn As Integer
        Dim Siebzehn As Integer
        Dim Achtzehn As Integer
        Dim Neunzehn As Integer

        Using SR As New StreamReader(DateinameXY)
            lngIndex = 0
            Do
                strZeile = SR.ReadLine()
                If strZeile Is Nothing Then Exit Do

                ' The delimiter positions are found in the order Eins, Zwoelf to Neunzehn, then
                ' Zwei to Elf. Columns 1 to 8 use the first group and columns 9 to 19 the second,
                ' so reordering these lines would shift every later column.
                Eins = InStr(1, strZeile, ";")
                Zwoelf = InStr(Eins + 1, strZeile, ";")
                Dreizehn = InStr(Zwoelf + 1, strZeile, ";")
                Vierzehn = InStr(Dreizehn + 1, strZeile, ";")
                Fuenfzehn = InStr(Vierzehn + 1, strZeile, ";")
                Sechzehn = InStr(Fuenfzehn + 1, strZeile, ";")
                Siebzehn = InStr(Sechzehn + 1, strZeile, ";")
                Achtzehn = InStr(Siebzehn + 1, strZeile, ";")
                Neunzehn = InStr(Achtzehn + 1, strZeile, ";")
                Zwei = InStr(Neunzehn + 1, strZeile, ";")
                Drei = InStr(Zwei + 1, strZeile, ";")
                Vier = InStr(Drei + 1, strZeile, ";")
                Fuenf = InStr(Vier + 1, strZeile, ";")
                Sechs = InStr(Fuenf + 1, strZeile, ";")
                Sieben = InStr(Sechs + 1, strZeile, ";")
                Acht = InStr(Sieben + 1, strZeile, ";")
                Neun = InStr(Acht + 1, strZeile, ";")
                Zehn = InStr(Neun + 1, strZeile, ";")
                Elf = InStr(Zehn + 1, strZeile, ";")


                arrXY(0, lngIndex) = Mid(strZeile, 1, Eins - 1)
                arrXY(1, lngIndex) = Mid(strZeile, Eins + 1, Zwoelf - Eins - 1)
                arrXY(2, lngIndex) = Mid(strZeile, Zwoelf + 1, Dreizehn - Zwoelf - 1)
                arrXY(3, lngIndex) = Mid(strZeile, Dreizehn + 1, Vierzehn - Dreizehn - 1)
                arrXY(4, lngIndex) = Mid(strZeile, Vierzehn + 1, Fuenfzehn - Vierzehn - 1)
                arrXY(5, lngIndex) = Mid(strZeile, Fuenfzehn + 1, Sechzehn - Fuenfzehn - 1)
                arrXY(6, lngIndex) = Mid(strZeile, Sechzehn + 1, Siebzehn - Sechzehn - 1)
                arrXY(7, lngIndex) = Mid(strZeile, Siebzehn + 1, Achtzehn - Siebzehn - 1)
                arrXY(8, lngIndex) = Mid(strZeile, Achtzehn + 1, Neunzehn - Achtzehn - 1)
                arrXY(9, lngIndex) = Mid(strZeile, Neunzehn + 1, Zwei - Neunzehn - 1)
                arrXY(10, lngIndex) = Mid(strZeile, Zwei + 1, Drei - Zwei - 1)
                arrXY(11, lngIndex) = Mid(strZeile, Drei + 1, Vier - Drei - 1)
                arrXY(12, lngIndex) = Mid(strZeile, Vier + 1, Fuenf - Vier - 1)
                arrXY(13, lngIndex) = Mid(strZeile, Fuenf + 1, Sechs - Fuenf - 1)
                arrXY(14, lngIndex) = Mid(strZeile, Sechs + 1, Sieben - Sechs - 1)
                arrXY(15, lngIndex) = Mid(strZeile, Sieben + 1, Acht - Sieben - 1)
                arrXY(16, lngIndex) = Mid(strZeile, Acht + 1, Neun - Acht - 1)
                arrXY(17, lngIndex) = Mid(strZeile, Neun + 1, Zehn - Neun - 1)
                arrXY(18, lngIndex) = Mid(strZeile, Zehn + 1, Elf - Zehn - 1)
                arrXY(19, lngIndex) = Mid(strZeile, Elf + 1, Len(strZeile) - Elf)


                lngIndex = lngIndex + 1
            Loop
            SR.Close()
        End Using

        ' One count serves both series, since every row of a paired file holds an X and a Y value.
        DatenanzahlXY = arrXY(0, lngIndex - 1)
        DatenanzahlX = DatenanzahlXY
        DatenanzahlY = DatenanzahlXY
        ' Columns 3 to 7 carry the X totals and columns 10 to 14 the Y totals, mirroring the
        ' single-series layout. Columns 16 to 19 hold the paired results.
        DatensummeX = arrXY(3, lngIndex - 1)
        QuadratsummeX = arrXY(4, lngIndex - 1)
        MittelwertX = arrXY(5, lngIndex - 1)
        VarianzX = arrXY(6, lngIndex - 1)
        StandardabweichungX = arrXY(7, lngIndex - 1)
        DatensummeY = arrXY(10, lngIndex - 1)
        QuadratsummeY = arrXY(11, lngIndex - 1)
        MittelwertY = arrXY(12, lngIndex - 1)
        VarianzY = arrXY(13, lngIndex - 1)
        StandardabweichungY = arrXY(14, lngIndex - 1)
        SInnProduktXY = arrXY(16, lngIndex - 1)
        RGX = arrXY(17, lngIndex - 1)
        RGY = arrXY(18, lngIndex - 1)
        KoRelKoXY = arrXY(19, lngIndex - 1)

        ' In paired mode the single-series controls are hidden and the XY buttons shown. With a
        ' count below 1 the controls stay as they were, although the fields are already set.
        If DatenanzahlXY >= 1 Then
            btCX.Visible = False
            btCY.Visible = False
            cbXin.Visible = False
            cbYin.Visible = False
            lblStatVorhX.Visible = False
            lblStatVorhY.Visible = False
            lblStatVorhXY.Visible = True
            btInX.Visible = False
            btInY.Visible = False
            btCXY.Visible = True
            btSummeXY.Visible = True
            btRXY.Visible = True
            btRGX.Visible = True
            btRGY.Visible = True
            PictureBox1.Visible = False

            ' bolReloadXY is true only while Checked is set. Setting Checked raises CheckedChanged
            ' at once when the value changes, so that handler runs with the flag raised.
            bolReloadXY = True
            cbXYin.Checked = True
            bolReloadXY = False
        End If

        Exit Sub
Fehlermeldung:
        MsgBox("Beim Laden der Datendatei " & DateinameXY & vbNewLine & _
               "ist ein Fehler aufgetreten." & vbNewLine & _
               "Bitte überprüfen Sie Ihre Datei!", MsgBoxStyle.Critical, "Ladefehler")

    End Sub
    Private Sub btDatenwolke_Click(sender As Object, e As EventArgs) Handles btDatenwolke.Click
        frmDatenwolke.Show()
    End Sub
    ''' <summary>
    ''' These menu handlers only show another form through its default instance.
    ''' </summary>
    Private Sub RechnenMitKomplexenZahlenBerechnungenImWechselstromkreisToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RechnenMitKomplexenZahlenBerechnungenImWechselstromkreisToolStripMenuItem.Click
        frmKomplex.Show()
    End Sub
    Private Sub LinearesGleichungssystemMitBisZu6GleichungenUnd6UnbekanntenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LinearesGleichungssystemMitBisZu6GleichungenUnd6UnbekanntenToolStripMenuItem.Click
        frmLinGS6x6.Show()
    End Sub
    Private Sub LinearesGleichungssystemMit3GleichungenUnd3UnbekanntenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LinearesGleichungssystemMit3GleichungenUnd3UnbekanntenToolStripMenuItem.Click
        frmLinGS3x3.Show()
    End Sub
    Private Sub BerechnungenAmDreieckToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BerechnungenAmDreieckToolStripMenuItem.Click
        frmDreiecke.Show()
    End Sub
    Private Sub GrundlagenDerMatrizenrechnungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GrundlagenDerMatrizenrechnungToolStripMenuItem.Click
        frmMatrixStart.Show()
    End Sub
    ''' <summary>
    ''' Each click moves the base label one step through dec, hex, oct, bin and back to dec. Any
    ''' other text stays unchanged. The converters read this label to pick their input base.
    ''' </summary>
    Private Sub txtDez_Click(sender As Object, e As EventArgs) Handles txtDez.Click

        If txtDez.Text = "dec" Then
            txtDez.Text = "hex"
        ElseIf txtDez.Text = "hex" Then
            txtDez.Text = "oct"
        ElseIf txtDez.Text = "oct" Then
            txtDez.Text = "bin"
        ElseIf txtDez.Text = "bin" Then
            txtDez.Text = "dec"
        End If


    End Sub
    ''' <summary>
    ''' Converts the current input to hexadecimal according to the base named in txtDez. Hex input
    ''' passes through unchanged. If txtDez holds none of the four names, strUmwandlung stays empty
    ''' and txtInput is cleared. Errors from the helper functions replace the input with "ERROR".
    ''' </summary>
    Private Sub bt2HEX_Click(sender As Object, e As EventArgs) Handles bt2HEX.Click
        Dim strUmwandlung As String = ""
        On Error GoTo Fehlermeldung

        Dim strQuelle As String = txtInput.Text

        If txtDez.Text = "dec" Then
            strUmwandlung = DezHex(strQuelle)
        End If

        If txtDez.Text = "bin" Then
            strUmwandlung = BinHex(strQuelle)
        End If

        If txtDez.Text = "hex" Then

            strUmwandlung = strQuelle

        End If

        If txtDez.Text = "oct" Then
            strUmwandlung = OctHex(strQuelle)
        End If

        txtInput.Text = Trim(strUmwandlung)
        txtDez.Text = "hex"
        flgErgebnis = 1

        Exit Sub

Fehlermeldung:
        txtInput.Text = "ERROR"

    End Sub
    ''' <summary>
    ''' Converts to decimal, first checking binary and octal digits, because those helpers receive
    ''' the text unchecked.
    ''' </summary>
    Private Sub bt2DEC_Click(sender As Object, e As EventArgs) Handles bt2DEC.Click

        Dim strUmwandlung As String = ""
        Dim lngIndex As Integer

        On Error GoTo Fehlermeldung

        Dim strQuelle As String = txtInput.Text

        If txtDez.Text = "dec" Then
            strUmwandlung = strQuelle
        End If

        If txtDez.Text = "bin" Then
            'Überprüfung ob nur 0 und 1 in Bin vorhanden
            For lngIndex = 1 To Len(strQuelle)
                If CInt(Mid(strQuelle, lngIndex, 1)) > 1 Then
                    txtInput.Text = "ERROR"
                    flgErgebnis = 1
                    Exit Sub
                End If
            Next lngIndex

            strUmwandlung = BinDez(strQuelle)
        End If

        If txtDez.Text = "hex" Then

            ' Hex input gets no digit check here, so bad characters only surface as errors from
            ' HexDez.
            strUmwandlung = HexDez(strQuelle)

        End If

        If txtDez.Text = "oct" Then

            'Überprüfung ob kein Wert über 7 in Oct vorhanden
            For lngIndex = 1 To Len(strQuelle)
                If CInt(Mid(strQuelle, lngIndex, 1)) > 7 Then
                    txtInput.Text = "ERROR"
                    flgErgebnis = 1
                    Exit Sub
                End If
            Next lngIndex


            strUmwandlung = OctDez(strQuelle)

        End If

        txtInput.Text = Trim(strUmwandlung)
        txtDez.Text = "dec"
        flgErgebnis = 1

        Exit Sub
Fehlermeldung:
        txtInput.Text = "ERROR"
    End Sub
    ''' <summary>
    ''' Converts to binary. When the input is already binary, the handler returns at once, leaving
    ''' txtInput, txtDez and flgErgebnis unchanged.
    ''' </summary>
    Private Sub bt2BIN_Click(sender As Object, e As EventArgs) Handles bt2BIN.Click
        Dim strUmwandlung As String = ""
        On Error GoTo Fehlermeldung

        Dim strQuelle As String = txtInput.Text

        If txtDez.Text = "dec" Then
            strUmwandlung = DezBin(strQuelle)
        End If

        If txtDez.Text = "bin" Then
            Exit Sub
        End If

        If txtDez.Text = "hex" Then

            strUmwandlung = HexBin(strQuelle)

        End If

        If txtDez.Text = "oct" Then
            strUmwandlung = OctBin(strQuelle)
        End If

        txtInput.Text = Trim(strUmwandlung)
        txtDez.Text = "bin"
        flgErgebnis = 1

        Exit Sub
Fehlermeldung:
        txtInput.Text = "ERROR"
    End Sub
    ''' <summary>
    ''' Converts to octal. Octal input passes through, and like the other converters this handler
    ''' trims the result and relabels the base.
    ''' </summary>
    Private Sub bt2OCT_Click(sender As Object, e As EventArgs) Handles bt2OCT.Click
        Dim strUmwandlung As String = ""
        On Error GoTo Fehlermeldung

        Dim strQuelle As String = txtInput.Text

        If txtDez.Text = "dec" Then
            strUmwandlung = DezOct(strQuelle)
        End If

        If txtDez.Text = "bin" Then
            strUmwandlung = BinOct(strQuelle)
        End If

        If txtDez.Text = "hex" Then

            strUmwandlung = HexOct(strQuelle)

        End If

        If txtDez.Text = "oct" Then

            strUmwandlung = strQuelle

        End If

        txtInput.Text = Trim(strUmwandlung)
        txtDez.Text = "oct"
        flgErgebnis = 1

        Exit Sub
Fehlermeldung:
        txtInput.Text = "ERROR"
    End Sub
    ''' <summary>
    ''' Each letter button sets the base to hex before passing its digit to Zifferntasten, since A
    ''' to F only exist in that base.
    ''' </summary>
    Private Sub btAh_Click(sender As Object, e As EventArgs) Handles btAh.Click
        txtDez.Text = "hex"
        Zifferntasten("A")
    End Sub
    Private Sub btBh_Click(sender As Object, e As EventArgs) Handles btBh.Click
        txtDez.Text = "hex"
        Zifferntasten("B")
    End Sub
    Private Sub btCh_Click(sender As Object, e As EventArgs) Handles btCh.Click
        txtDez.Text = "hex"
        Zifferntasten("C")
    End Sub
    Private Sub btDh_Click(sender As Object, e As EventArgs) Handles btDh.Click
        txtDez.Text = "hex"
        Zifferntasten("D")
    End Sub
    Private Sub btEh_Click(sender As Object, e As EventArgs) Handles btEh.Click
        txtDez.Text = "hex"
        Zifferntasten("E")

    End Sub
    Private Sub btFh_Click(sender As Object, e As EventArgs) Handles btFh.Click
        txtDez.Text = "hex"
        Zifferntasten("F")
    End Sub
    ''' <summary>
    ''' Resets the X series. All X summary fields go to zero, txtInput shows "0", and the picture
    ''' box replaces the statistics label.
    ''' </summary>
    Private Sub btCX_Click(sender As Object, e As EventArgs) Handles btCX.Click

        On Error GoTo Fehlermeldung

        lblStatVorhX.Visible = False
        PictureBox1.Visible = True
        ' Unticking raises cbXin_CheckedChanged, but its unchecked path writes nothing, so no file
        ' is created here.
        cbXin.Checked = False

        DatenanzahlX = 0
        DatensummeX = 0
        QuadratsummeX = 0
        VarianzX = 0
        StandardabweichungX = 0
        MittelwertX = 0

        txtInput.Text = "0"
        flgErgebnis = 1
        flgKomma = 0

        ' The array is rebuilt in the same 8 by 201 shape that the loader and cbXin_CheckedChanged
        ' index into.
        Erase arrX
        ReDim arrX(7, 200)

        DateinameX = ""

        Exit Sub
Fehlermeldung:
        txtInput.Text = "ERROR"

    End Sub
    ''' <summary>
    ''' When bolX is true, the next change event only resets it and returns, so code elsewhere can
    ''' change the box without this handler acting. Ticking the box asks for a file, writes the
    ''' header line, and puts the column names into row 0 of arrX. Errors end the handler without a
    ''' message.
    ''' </summary>
    Private Sub cbXin_CheckedChanged(sender As Object, e As EventArgs) Handles cbXin.CheckedChanged

        On Error GoTo Fehlermeldung

        Dim strPfad As String = My.Application.Info.DirectoryPath

        If bolX = True Then
            bolX = False
            Exit Sub
        End If

        If cbXin.Checked = True Then

            SaveFileDialog1.FileName = "X.txt"
            SaveFileDialog1.InitialDirectory = strPfad
            ' A cancelled dialog writes no file and unticks the box again.
            If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then cbXin.Checked = False : Exit Sub

            DateinameX = SaveFileDialog1.FileName

            ' StreamWriter creates the file or overwrites an existing one, so the chosen file
            ' afterwards holds only the header line.
            Using SW As New StreamWriter(DateinameX)
                ' The header order n, x, x², Sx, Sx², mean, variance, standard deviation is the
                ' column order menXtxtLaden_Click splits each line into. Loading such a file puts
                ' these names into row 0.
                SW.WriteLine("n;x;x²;Sx;Sx²;MittelwertX;VarianzX;StandardabweichungX")
                SW.Close()
            End Using
            ' Row 0 of arrX gets the header names, so data rows are expected to start at index 1.
            arrX(0, 0) = "n"
            arrX(1, 0) = "x"
            arrX(2, 0) = "x²"
            arrX(3, 0) = "Sx"
            arrX(4, 0) = "Sx²"
            arrX(5, 0) = "MittelwertX"
            arrX(6, 0) = "VarianzX"
            arrX(7, 0) = "StabdardabweichungX"
        End If

        Exit Sub
Fehlermeldung:

    End Sub
End Class
