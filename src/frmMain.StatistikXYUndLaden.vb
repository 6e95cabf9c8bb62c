' Handles paired X # Y input for a two-variable statistics mode of the form. Each accepted pair
' updates running sums, means, sample variances, standard deviations, both regression lines and
' the correlation coefficient, all held in form-level fields shared with the other handlers. Each
' pair also stores a snapshot row in arrXY, whose columns match the header row 0 that the checkbox
' handler writes to arrXY and to a chosen file. While that checkbox is ticked, the click handler
' rewrites the file after each pair. The small button handlers only copy an already computed
' result into txtInput, so they show the values from the last accepted pair.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub btInXY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btInXY.Click
        On Error GoTo L0

        Dim db1 As Double       'X-Wert (Datenwert)
        Dim db2 As Double       'Y-Wert (Datenwert)

        'Prüfung auf Plausibilität der Eingabe: das "#"-Zeichen muss vorhanden sein

        Dim lng1 As Integer = Len(txtInput.Text)      'Länge der Eingabe
        ' InStr gives a 1-based position, or 0 when no "#" is present.
        Dim lng2 As Integer = InStr(1, txtInput.Text, "#")   'Position des "#"-Zeichens

        'Wenn kein "#"-Zeichen vorhanden ist, wird ein Hinweis auf das fehlende Zeichen ausgegeben
        If lng2 = 0 Then
            txtInput.Text = "#-Zeichen fehlt!"
            flgErgebnis = 1
            flgKomma = 0
            Exit Sub
        End If

        'Wenn vor und/oder nach "#"-Zeichen kein Wert eingegeben wurde, wird ein Hinweis auf den fehlenden Wert ausgegeben
        If Trim(Mid(txtInput.Text, 1, lng2 - 1)) = "" Then
            txtInput.Text = " X-Wert fehlt!"
            Exit Sub
        End If
        ' The Y text starts two characters after "#", skipping the character right behind it. For
        ' "3 # 5", lng1 = 5 and lng2 = 3, so X is Mid(…, 1, 2) = "3 " and Y is Mid(…, 5, 1) = "5".
        If Trim(Mid(txtInput.Text, lng2 + 2, lng1 - lng2 - 1)) = "" Then
            txtInput.Text = " Y-Wert fehlt!"
            Exit Sub
        End If

        ' The counters are raised before the limit check, so the 200th pair triggers the message,
        ' is not stored and is not counted. Data rows run from 1 to 199.
        bolGleich = -1
        ' A value CDbl cannot parse jumps to L0 and shows ERROR, before anything is counted.
        db1 = CDbl(Mid(txtInput.Text, 1, lng2 - 1))
        db2 = CDbl(Mid(txtInput.Text, lng2 + 2, lng1 - lng2 - 1))
        DatenanzahlXY += 1
        DatenanzahlX += 1
        DatenanzahlY += 1

        If DatenanzahlXY = 200 Then
            MsgBox("Die maximale Anzahl von 200 Datensätzen für X # Y wurde erreicht." & vbCrLf & _
                   "Dieser Datensatz kann nicht mehr gespeichert werden.", MsgBoxStyle.Exclamation, "Satistik X # Y")
            DatenanzahlXY -= 1 : DatenanzahlX -= 1 : DatenanzahlY -= 1
            Exit Sub
        End If

        If DatenanzahlXY < 1 Then

        Else
            ' Accepting a pair switches the form into X # Y mode: the single-variable X and Y
            ' controls are hidden and the buttons for the pair's results are shown.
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
        End If

        DatensummeX = DatensummeX + db1
        ' The means divide by the count after it was raised, so the new pair is included.
        MittelwertX = DatensummeX / DatenanzahlXY
        DatensummeY = DatensummeY + db2
        MittelwertY = DatensummeY / DatenanzahlXY
        QuadratsummeX = QuadratsummeX + db1 * db1
        QuadratsummeY = QuadratsummeY + db2 * db2
        If DatenanzahlXY = 1 Then
            VarianzX = 0.0
            VarianzY = 0.0
        Else
            ' This is the sample variance by the sum-of-squares shortcut (Σx² − (Σx)²/n)/(n − 1).
            ' For x = 1, 2, 3 it gives (14 − 36/3)/2 = 1. With one pair the n − 1 divisor would be
            ' zero, hence the separate branch that sets 0.
            VarianzX = (1 / (DatenanzahlXY - 1)) * (QuadratsummeX - (1 / DatenanzahlXY) * DatensummeX * DatensummeX)
            VarianzY = (1 / (DatenanzahlXY - 1)) * (QuadratsummeY - (1 / DatenanzahlXY) * DatensummeY * DatensummeY)
        End If
        If DatenanzahlXY = 1 Then
            StandardabweichungX = 0.0
            StandardabweichungY = 0.0
        Else
            StandardabweichungX = Math.Sqrt(VarianzX)
            StandardabweichungY = Math.Sqrt(VarianzY)
        End If
        SInnProduktXY = SInnProduktXY + (db1 * db2)
        If DatenanzahlXY = 1 Then
            BX = 0.0
            BY = 0.0
            AX = 0.0
            AY = 0.0
            RGX = "X = AY + BY * x"
            RGY = "Y = AX + BX * y"
            KoRelKoXY = 0.0
        Else
            ' BX is the slope of Y on X (Sxy/Sxx) and BY the slope of X on Y (Sxy/Syy); AX and AY
            ' are the matching intercepts through the means. For (1,2), (2,4), (3,6): Sxy = 28 −
            ' 24 = 4, Sxx = 2 and Syy = 8, so BX = 2, BY = 0.5, AX = AY = 0 and r = 4/(√2·√8) = 1.
            ' When all X or all Y values are equal, Double division gives Infinity or NaN rather
            ' than raising an error.
            BX = (SInnProduktXY - ((1 / DatenanzahlXY) * DatensummeX * DatensummeY)) / (QuadratsummeX - ((1 / DatenanzahlXY) * (DatensummeX * DatensummeX)))
            BY = (SInnProduktXY - ((1 / DatenanzahlXY) * DatensummeX * DatensummeY)) / (QuadratsummeY - ((1 / DatenanzahlXY) * (DatensummeY * DatensummeY)))
            AX = MittelwertY - (BX * MittelwertX)
            AY = MittelwertX - (BY * MittelwertY)
            ' RGX holds the line for X in terms of y and RGY the line for Y in terms of x. Both
            ' are rounded to three decimals for display only; the unrounded coefficients stay in
            ' AX, AY, BX and BY.
            RGX = ("X = " & Format(AY, "0.000") & " + " & Format(BY, "0.000") & " y")
            RGY = ("Y = " & Format(AX, "0.000") & " + " & Format(BX, "0.000") & " x")
            KoRelKoXY = (SInnProduktXY - ((1 / DatenanzahlXY) * DatensummeX * DatensummeY)) / _
                        (Math.Sqrt(QuadratsummeX - ((1 / DatenanzahlXY) * (DatensummeX * DatensummeX))) * _
                        Math.Sqrt(QuadratsummeY - ((1 / DatenanzahlXY) * (DatensummeY * DatensummeY))))
        End If
        ' Row n keeps the values as they stood right after the n-th pair, in the column order of
        ' header row 0.
        arrXY(0, DatenanzahlXY) = DatenanzahlXY
        arrXY(1, DatenanzahlXY) = db1
        arrXY(2, DatenanzahlXY) = db1 * db1
        arrXY(3, DatenanzahlXY) = DatensummeX
        arrXY(4, DatenanzahlXY) = QuadratsummeX
        arrXY(5, DatenanzahlXY) = MittelwertX
        arrXY(6, DatenanzahlXY) = VarianzX
        arrXY(7, DatenanzahlXY) = StandardabweichungX
        arrXY(8, DatenanzahlXY) = db2
        arrXY(9, DatenanzahlXY) = db2 * db2
        arrXY(10, DatenanzahlXY) = DatensummeY
        arrXY(11, DatenanzahlXY) = QuadratsummeY
        arrXY(12, DatenanzahlXY) = MittelwertY
        arrXY(13, DatenanzahlXY) = VarianzY
        arrXY(14, DatenanzahlXY) = StandardabweichungY
        arrXY(15, DatenanzahlXY) = db1 * db2
        arrXY(16, DatenanzahlXY) = SInnProduktXY
        arrXY(17, DatenanzahlXY) = RGX
        arrXY(18, DatenanzahlXY) = RGY
        arrXY(19, DatenanzahlXY) = KoRelKoXY

        If cbXYin.Checked = True Then
            ' The file is opened fresh and rewritten from row 0 on every pair. The loop ends at
            ' the first row whose x cell is Nothing, so if row 0 was never filled, no rows are
            ' written at all.
            Using datei_schreiben As New System.IO.StreamWriter(DateinameXY)
                Dim i As Integer
                For i = 0 To DatenanzahlXY
                    If arrXY(1, i) Is Nothing Then Exit For
                    datei_schreiben.WriteLine(arrXY(0, i) & ";" & arrXY(1, i) & ";" & arrXY(2, i) & ";" & arrXY(3, i) & ";" & arrXY(4, i) & ";" & arrXY(5, i) & ";" & arrXY(6, i) & ";" & arrXY(7, i) & ";" & arrXY(8, i) & ";" & arrXY(9, i) & ";" & arrXY(10, i) & ";" & arrXY(11, i) & ";" & arrXY(12, i) & ";" & arrXY(13, i) & ";" & arrXY(14, i) & ";" & arrXY(15, i) & ";" & arrXY(16, i) & ";" & arrXY(17, i) & ";" & arrXY(18, i) & ";" & arrXY(19, i))
                Next
                datei_schreiben.Close()
            End Using
        End If
        btRGX.Visible = True
        btRGY.Visible = True

        ' These flags are set on success and on the missing-"#" path, but not when only the X or Y
        ' value is missing.
        flgErgebnis = 1
        flgKomma = 0
        Exit Sub

' Any other runtime error in the handler also ends here, including a failed file write. Counters
' and sums already updated by then stay changed.
L0:     txtInput.Text = "ERROR"
    End Sub

    Private Sub cbXYin_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cbXYin.CheckedChanged
        On Error GoTo L0
        ' While bolReloadXY is True, changes to Checked neither prompt for a file nor write
        ' anything.
        If bolReloadXY = True Then Exit Sub
        Dim DateinamePfad As String = My.Application.Info.DirectoryPath
        ' bolXY swallows exactly one change event: it is reset and nothing else happens for that
        ' event.
        If bolXY = True Then
            bolXY = False
        Else
            ' Only ticking the box does work here. Unticking leaves DateinameXY and arrXY as they
            ' are, and the click handler simply stops writing.
            If cbXYin.Checked = True Then
                SaveFileDialog1.FileName = "XY.txt"
                SaveFileDialog1.InitialDirectory = DateinamePfad
                ' A cancelled dialog writes no file and unticks the box again.
                If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then cbXYin.Checked = False : Exit Sub
                DateinameXY = SaveFileDialog1.FileName
                ' Creating the writer empties any existing file of that name, leaving just the
                ' header line.
                Using namen As New System.IO.StreamWriter(DateinameXY)
                    namen.WriteLine("n;x;x²;SummeX;SummeX²;MittelwertX;VarianzX;StandardabweichungX;y;y²;SummeY;SummeY²;MittelwertY;VarianzY;StandardabweichungY;X*Y;Summe(X*Y);RegressionsgeradeX;RegressionsgeradeY;Korrelationskoeffizient r(x,y)")
                    namen.Close()
                End Using
                ' Row 0 of arrXY repeats the header, so the click handler's rewrite, which starts
                ' at row 0, puts it back at the top of the file.
                arrXY(0, 0) = "n"
                arrXY(1, 0) = "x"
                arrXY(2, 0) = "x²"
                arrXY(3, 0) = "SummeX"
                arrXY(4, 0) = "SummeX²"
                arrXY(5, 0) = "MittelwertX"
                arrXY(6, 0) = "VarianzX"
                arrXY(7, 0) = "StandardabweichungX"
                arrXY(8, 0) = "y"
                arrXY(9, 0) = "y²"
                arrXY(10, 0) = "SummeY"
                arrXY(11, 0) = "SummeY²"
                arrXY(12, 0) = "MittelwertY"
                arrXY(13, 0) = "VarianzY"
                arrXY(14, 0) = "StandardabweichungY"
                arrXY(15, 0) = "X*Y"
                arrXY(16, 0) = "Summe(X*Y)"
                arrXY(17, 0) = "RegressionsgeradeX"
                arrXY(18, 0) = "RegressionsgeradeY"
                arrXY(19, 0) = "Korrelationskoeffizient r(x,y)"
            End If
        End If
        Exit Sub

L0:     txtInput.Text = "ERROR"
    End Sub

    Private Sub btRXY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRXY.Click
        Dim intV2 As Double

        ' r is read from the stored row of the current count, so with no pair entered this reads
        ' row 0.
        intV2 = CDbl(arrXY(19, DatenanzahlXY))
        ' Rounds to four decimals with halves going up: 0.98765 gives Int(9876.5 + 0.5)/10000 =
        ' 0.9877. Int floors, so −0.12345 gives Int(−1234)/10000 = −0.1234.
        intV2 = Int((intV2 * 10000) + 0.5) / 10000
        txtInput.Text = intV2
        flgErgebnis = 1
    End Sub

    Private Sub btSummeXY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSummeXY.Click
        ' Shows the running sum of the X·Y products, not the sum of X or of Y.
        txtInput.Text = SInnProduktXY
        flgErgebnis = 1
    End Sub

    Private Sub btRGX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRGX.Click
        txtInput.Text = RGX
        flgErgebnis = 1
    End Sub

    Private Sub btRGY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRGY.Click
        txtInput.Text = RGY
        flgErgebnis = 1
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtInput.Text = "0"
        ' Places the caret after the initial "0" so that typing continues from the end.
        txtInput.Select(Len(txtInput.Text), 1)
    End Sub
End Class
