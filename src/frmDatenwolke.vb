''' <summary>
''' Scatter-plot window. arrDW holds the records, and the Xmin…DY fields hold the rounded axis
''' range. Every drawing routine maps values onto a 300×300 pixel area of pbXY, with the vertical
''' axis inverted so that larger values appear higher.
''' </summary>
Public Class frmDatenwolke
    ''' <summary>
    ''' Colours picked in the colour dialogs are stored here as well; the drawing routines read
    ''' their colours from the BackColor of the matching labels.
    ''' </summary>
    Public colPB, colDP, colMWX, colMWY, colRGX, colRGY As Color
    ''' <summary>
    ''' Row 0 holds each record's first field, row 1 its X value and row 2 its Y value, all as
    ''' strings. Column 0 stays empty, so data runs from column 1 to 200, and the first Nothing in
    ''' row 0 marks the end of the data.
    ''' </summary>
    Public arrDW(2, 200) As Object
    Public fkt1x, fkt2y As String
    ''' <summary>
    ''' Axis range after rounding to multiples of ten. DX and DY are the spans that every pixel
    ''' mapping divides by, so they must be set by a Datenbereich routine before any drawing.
    ''' </summary>
    Public Xmin, Xmax, Ymin, Ymax, DX, DY As Double

    Private Sub btDatenLaden_Click(sender As Object, e As EventArgs) Handles btDatenLaden.Click
        ' Any runtime error while reading, such as a non-numeric field, more than 200 data lines
        ' or an unreadable file, jumps to the error message at L0.
        On Error GoTo L0

        Dim STARTVERZ As String = My.Application.Info.DirectoryPath
        Dim DateiName As String
        Dim i As Integer
        Dim iString As Integer
        Dim iz As Integer
        Dim InString1, InString2, InString3, InString4, InString5, InString6, InString7 As Integer
        Dim InString8, InString9, InString10, InString11, InString12, InString13, InString14 As Integer
        Dim InString15, InString16, InString17, InString18, InString19 As Integer

        ' Clearing the mode makes the redraw handlers draw nothing until a file has been
        ' recognised.
        bXYXY = ""
        arrDW = Nothing
        ReDim arrDW(2, 200)

        'ZURÜCKSETZEN
        btC_Click(sender, e)

        OpenFileDialog.InitialDirectory = STARTVERZ
        OpenFileDialog.Title = "Datendatei öffnen"
        OpenFileDialog.ShowDialog()
        DateiName = OpenFileDialog.FileName
        ' Only an empty FileName stops the load at this point.
        If DateiName = "" Then
            Exit Sub
        End If

        Dim i1 As Integer = 0
        Dim FStreamReader As IO.StreamReader = New IO.StreamReader(DateiName)
        Dim Datenstring As String
        Dim AnzX, AnzY As Integer

        ' The header line decides the file layout by its number of semicolons.
        Datenstring = FStreamReader.ReadLine

        For i = 1 To Len(Datenstring)
            If Mid(Datenstring, i, 1) = ";" Then
                i1 = i1 + 1
            End If
        Next i

        ' Nineteen semicolons mean twenty fields per line, the layout that holds both series.
        If i1 = 19 Then 'für X- UND Y-Datenreihe
            bXYXY = "XY"

            ' iz starts at 0, so the first data line lands in column 1, matching the loops that
            ' scan arrDW from index 1.
            iz = iz + 1

            Do
                Datenstring = FStreamReader.ReadLine

                ' At end of file ReadLine returns Nothing, which VB treats as equal to "", so both
                ' a blank line and the end of the file stop reading.
                If Datenstring = "" Then Exit Do

                'Semikola finden - Start des Wertes
                InString1 = InStr(1, Datenstring, ";")
                ' Each search starts just after the previous hit, so InStringN ends up as the
                ' 1-based position of the Nth semicolon in the line.
                InString2 = InStr(InString1 + 1, Datenstring, ";")
                InString3 = InStr(InString2 + 1, Datenstring, ";")
                InString4 = InStr(InString3 + 1, Datenstring, ";")
                InString5 = InStr(InString4 + 1, Datenstring, ";")
                InString6 = InStr(InString5 + 1, Datenstring, ";")
                InString7 = InStr(InString6 + 1, Datenstring, ";")
                InString8 = InStr(InString7 + 1, Datenstring, ";")
                InString9 = InStr(InString8 + 1, Datenstring, ";")
                InString10 = InStr(InString9 + 1, Datenstring, ";")
                InString11 = InStr(InString10 + 1, Datenstring, ";")
                InString12 = InStr(InString11 + 1, Datenstring, ";")
                InString13 = InStr(InString12 + 1, Datenstring, ";")
                InString14 = InStr(InString13 + 1, Datenstring, ";")
                InString15 = InStr(InString14 + 1, Datenstring, ";")
                InString16 = InStr(InString15 + 1, Datenstring, ";")
                InString17 = InStr(InString16 + 1, Datenstring, ";")
                InString18 = InStr(InString17 + 1, Datenstring, ";")
                InString19 = InStr(InString18 + 1, Datenstring, ";")

                ' Field k lies between semicolon k and k+1, taken as Mid(s, p+1, q-p-1). For
                ' "3;12.5;…", InString1=2 and InString2=7, so field 1 is Mid(s,3,4)="12.5".
                arrDW(0, iz) = Mid(Datenstring, 1, InString1 - 1)
                ' The labels are overwritten for every line, so after the loop they show the
                ' values of the last data line.
                lblDAnzahlXY.Text = arrDW(0, iz)
                arrDW(1, iz) = Mid(Datenstring, InString1 + 1, InString2 - InString1 - 1)
                lblSX.Text = Mid(Datenstring, InString3 + 1, InString4 - InString3 - 1)
                lblSXX.Text = Format(CDbl(Mid(Datenstring, InString4 + 1, InString5 - InString4 - 1)), "0.00")
                lblMWX.Text = Format(CDbl(Mid(Datenstring, InString5 + 1, InString6 - InString5 - 1)), "0.00")
                lblVX.Text = Format(CDbl(Mid(Datenstring, InString6 + 1, InString7 - InString6 - 1)), "0.000")
                lblSAX.Text = Format(CDbl(Mid(Datenstring, InString7 + 1, InString8 - InString7 - 1)), "0.000")
                ' Field 8 is the Y value of the pair.
                arrDW(2, iz) = Mid(Datenstring, InString8 + 1, InString9 - InString8 - 1)
                lblSY.Text = CDbl(Mid(Datenstring, InString10 + 1, InString11 - InString10 - 1))
                lblSYY.Text = Format(CDbl(Mid(Datenstring, InString11 + 1, InString12 - InString11 - 1)), "0.00")
                lblMWY.Text = Format(CDbl(Mid(Datenstring, InString12 + 1, InString13 - InString12 - 1)), "0.00")
                lblVY.Text = Format(CDbl(Mid(Datenstring, InString13 + 1, InString14 - InString13 - 1)), "0.000")
                lblSAY.Text = Format(CDbl(Mid(Datenstring, InString14 + 1, InString15 - InString14 - 1)), "0.000")
                lblPSXY.Text = Format(CDbl(Mid(Datenstring, InString16 + 1, InString17 - InString16 - 1)), "0.00")
                lblRGX.Text = Mid(Datenstring, InString17 + 1, InString18 - InString17 - 1)
                lblRGY.Text = Mid(Datenstring, InString18 + 1, InString19 - InString18 - 1)
                ' The last field has no closing semicolon, so it runs to the end of the line.
                lblKKXY.Text = Format(CDbl(Mid(Datenstring, InString19 + 1, Len(Datenstring) - InString19)), "0.000")

                iz = iz + 1
            Loop 'bis Ende der Daten

            ' The range has to be computed first, because drawing divides by DX and DY.
            DatenbereichXY_ermitteln()
            DatenwolkeXY_zeichnen()
        End If 'für X- UND Y-Datenreihe

        ' Seven semicolons mean a single series; the third character of the header tells X from Y.
        If i1 = 7 And Mid(Datenstring, 3, 1) = "x" Then 'für X-Datenreihe
            bXYXY = "X"

            iz = iz + 1

            Do
                Datenstring = FStreamReader.ReadLine

                If Datenstring = "" Then Exit Do

                'Semikola finden - Start des Wertes
                InString1 = InStr(1, Datenstring, ";")
                InString2 = InStr(InString1 + 1, Datenstring, ";")
                InString3 = InStr(InString2 + 1, Datenstring, ";")
                InString4 = InStr(InString3 + 1, Datenstring, ";")
                InString5 = InStr(InString4 + 1, Datenstring, ";")
                InString6 = InStr(InString5 + 1, Datenstring, ";")
                InString7 = InStr(InString6 + 1, Datenstring, ";")

                ' In single-series lines, field 0 goes to row 0, field 1 is the value, and fields
                ' 3 to 7 feed the labels.
                arrDW(0, iz) = Mid(Datenstring, 1, InString1 - 1)
                lblDAnzahlXY.Text = arrDW(0, iz)
                arrDW(1, iz) = Mid(Datenstring, InString1 + 1, InString2 - InString1 - 1)
                lblSX.Text = Mid(Datenstring, InString3 + 1, InString4 - InString3 - 1)
                lblSXX.Text = Format(CDbl(Mid(Datenstring, InString4 + 1, InString5 - InString4 - 1)), "0.00")
                lblMWX.Text = Format(CDbl(Mid(Datenstring, InString5 + 1, InString6 - InString5 - 1)), "0.00")
                lblVX.Text = Format(CDbl(Mid(Datenstring, InString6 + 1, InString7 - InString6 - 1)), "0.000")
                lblSAX.Text = Format(CDbl(Mid(Datenstring, InString7 + 1, Len(Datenstring) - InString7)), "0.000")

                iz = iz + 1
            Loop 'bis Ende der Daten

            DatenbereichX_ermitteln()
            DatenwolkeX_zeichnen()
        End If 'für X-Datenreihe

        If i1 = 7 And Mid(Datenstring, 3, 1) = "y" Then 'für Y-Datenreihe
            bXYXY = "Y"

            iz = iz + 1

            Do
                Datenstring = FStreamReader.ReadLine

                If Datenstring = "" Then Exit Do

                'Semikola finden - Start des Wertes
                InString1 = InStr(1, Datenstring, ";")
                InString2 = InStr(InString1 + 1, Datenstring, ";")
                InString3 = InStr(InString2 + 1, Datenstring, ";")
                InString4 = InStr(InString3 + 1, Datenstring, ";")
                InString5 = InStr(InString4 + 1, Datenstring, ";")
                InString6 = InStr(InString5 + 1, Datenstring, ";")
                InString7 = InStr(InString6 + 1, Datenstring, ";")

                arrDW(0, iz) = Mid(Datenstring, 1, InString1 - 1)
                lblDAnzahlXY.Text = arrDW(0, iz)
                ' A Y series stores its value in row 2, where the Y range and Y drawing routines
                ' look for it.
                arrDW(2, iz) = Mid(Datenstring, InString1 + 1, InString2 - InString1 - 1)
                lblSY.Text = Mid(Datenstring, InString3 + 1, InString4 - InString3 - 1)
                lblSYY.Text = Format(CDbl(Mid(Datenstring, InString4 + 1, InString5 - InString4 - 1)), "0.00")
                lblMWY.Text = Format(CDbl(Mid(Datenstring, InString5 + 1, InString6 - InString5 - 1)), "0.00")
                lblVY.Text = Format(CDbl(Mid(Datenstring, InString6 + 1, InString7 - InString6 - 1)), "0.000")
                lblSAY.Text = Format(CDbl(Mid(Datenstring, InString7 + 1, Len(Datenstring) - InString7)), "0.000")

                iz = iz + 1
            Loop 'bis Ende der Daten

            DatenbereichY_ermitteln()
            DatenwolkeY_zeichnen()
        End If 'für Y-Datenreihe

        FStreamReader.Close()

        ' Recognised layouts end here; any other semicolon count falls through to the error
        ' message.
        If i1 = 19 Or i1 = 7 Then
            Exit Sub
        End If

' Reached both by a runtime error and by an unrecognised header.
L0:
        MsgBox("Die ausgewählte Datei ist keine Statistikdatei!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Dateifehler")
    End Sub

    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick
        ' Delayed one-shot redraw in the current mode; the timer disables itself after a single
        ' tick.
        Select Case bXYXY
            Case "XY"
                DatenwolkeXY_zeichnen()
            Case "X"
                DatenwolkeX_zeichnen()
            Case "Y"
                DatenwolkeY_zeichnen()
        End Select

        Timer.Enabled = False
    End Sub

    Private Sub btHelp_Click(sender As Object, e As EventArgs) Handles btHelp.Click

    End Sub

    Private Sub btC_Click(sender As Object, e As EventArgs) Handles btC.Click
        ' Empties the data, all result labels and the range, then Refresh repaints the form, which
        ' also wipes the points drawn on pbXY.
        arrDW = Nothing
        ReDim arrDW(2, 200)
        lblDAnzahlXY.Text = ""
        lblSX.Text = ""
        lblSY.Text = ""
        lblSXX.Text = ""
        lblSYY.Text = ""
        lblMWX.Text = ""
        lblMWY.Text = ""
        lblVX.Text = ""
        lblVY.Text = ""
        lblSAX.Text = ""
        lblSAY.Text = ""
        lblPSXY.Text = ""
        lblRGX.Text = ""
        lblRGY.Text = ""
        lblKKXY.Text = ""
        lblXmax.Text = ""
        lblXmin.Text = ""
        lblYmax.Text = ""
        lblYmin.Text = ""
        lblHorizontal.Text = ""
        lblVertikal.Text = ""
        Xmax = 0.0
        Ymin = 0.0
        Ymax = 0.0
        DX = 0.0
        DY = 0.0
        fkt1x = ""
        fkt2y = ""
        Refresh()
    End Sub

    Private Sub btRefresh_Click(sender As Object, e As EventArgs) Handles btRefresh.Click
        ' Drawing done through CreateGraphics is not kept across repaints, so this handler redraws
        ' on request in the current mode.
        Select Case bXYXY
            Case "XY"
                DatenwolkeXY_zeichnen()
            Case "X"
                DatenwolkeX_zeichnen()
            Case "Y"
                DatenwolkeY_zeichnen()
        End Select
    End Sub

    Private Sub frmDatenwolke_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim i As Integer
        ' Opening the window always starts in paired mode, using data already held in arrXY.
        bXYXY = "XY"

        ' When arrXY(1, 1) is empty there is nothing to show, and the form stays blank.
        If arrXY(1, 1) Is Nothing Then
            Exit Sub
        Else
            i = 1
            ' Rows 0, 1 and 8 of arrXY are copied as record field, X value and Y value, stopping
            ' at the first empty record.
            For i = 1 To 200
                If arrXY(0, i) Is Nothing Then Exit For
                arrDW(0, i) = arrXY(0, i)
                arrDW(1, i) = arrXY(1, i)
                arrDW(2, i) = arrXY(8, i)
            Next i
            ' After Exit For, i is one past the last record, so i - 1 is both the count and the
            ' column whose statistics are shown; without an early exit, i is 201.
            lblDAnzahlXY.Text = i - 1
            lblSX.Text = arrXY(3, i - 1)
            lblSY.Text = arrXY(10, i - 1)
            lblSXX.Text = arrXY(4, i - 1)
            lblSYY.Text = arrXY(11, i - 1)
            lblMWX.Text = Format(CDbl(arrXY(5, i - 1)), "0.00")
            lblMWY.Text = Format(CDbl(arrXY(12, i - 1)), "0.00")
            lblVX.Text = Format(CDbl(arrXY(6, i - 1)), "0.000")
            lblVY.Text = Format(CDbl(arrXY(13, i - 1)), "0.000")
            lblSAX.Text = Format(CDbl(arrXY(7, i - 1)), "0.000")
            lblSAY.Text = Format(CDbl(arrXY(14, i - 1)), "0.000")
            lblPSXY.Text = Format(CDbl(arrXY(16, i - 1)), "0.00")
            lblRGX.Text = arrXY(17, i - 1)
            lblRGY.Text = arrXY(18, i - 1)
            lblKKXY.Text = Format(CDbl(arrXY(19, i - 1)), "0.000")

            DatenbereichXY_ermitteln()
            DatenwolkeXY_zeichnen()
            ' The immediate drawing can be lost when the form is first painted, so the timer adds
            ' one later redraw.
            Timer.Enabled = True
            btRefresh_Click(sender, e)
        End If
    End Sub

    Private Sub lblFB_Click(sender As Object, e As EventArgs) Handles lblFB.Click
        ' Presetting the dialog with the current colour means cancelling leaves the colour as it
        ' was.
        ColorDialog.Color = lblFB.BackColor
        ColorDialog.ShowDialog()
        lblFB.BackColor = ColorDialog.Color
        ' Changing BackColor repaints pbXY and clears its drawing, so the timer schedules a redraw
        ' instead of drawing at once.
        pbXY.BackColor = ColorDialog.Color
        Timer.Enabled = True
    End Sub

    Private Sub lblFDP_Click(sender As Object, e As EventArgs) Handles lblFDP.Click
        ' Each colour label's BackColor is itself the colour setting; the chosen colour is applied
        ' by redrawing straight away.
        ColorDialog.Color = lblFDP.BackColor
        ColorDialog.ShowDialog()
        lblFDP.BackColor = ColorDialog.Color
        colDP = ColorDialog.Color
        Select Case bXYXY
            Case "XY"
                DatenwolkeXY_zeichnen()
            Case "X"
                DatenwolkeX_zeichnen()
            Case "Y"
                DatenwolkeY_zeichnen()
        End Select
    End Sub

    Private Sub lblFMX_Click(sender As Object, e As EventArgs) Handles lblFMX.Click
        ColorDialog.Color = lblFMX.BackColor
        ColorDialog.ShowDialog()
        lblFMX.BackColor = ColorDialog.Color
        colMWX = ColorDialog.Color
        Select Case bXYXY
            Case "XY"
                DatenwolkeXY_zeichnen()
            Case "X"
                DatenwolkeX_zeichnen()
            Case "Y"
                DatenwolkeY_zeichnen()
        End Select
    End Sub

    Private Sub lblFMY_Click(sender As Object, e As EventArgs) Handles lblFMY.Click
        ColorDialog.Color = lblFMY.BackColor
        ColorDialog.ShowDialog()
        lblFMY.BackColor = ColorDialog.Color
        colMWY = ColorDialog.Color
        Select Case bXYXY
            Case "XY"
                DatenwolkeXY_zeichnen()
            Case "X"
                DatenwolkeX_zeichnen()
            Case "Y"
                DatenwolkeY_zeichnen()
        End Select
    End Sub

    Private Sub lblFRGX_Click(sender As Object, e As EventArgs) Handles lblFRGX.Click
        ColorDialog.Color = lblFRGX.BackColor
        ColorDialog.ShowDialog()
        lblFRGX.BackColor = ColorDialog.Color
        colRGX = ColorDialog.Color
        Select Case bXYXY
            Case "XY"
                DatenwolkeXY_zeichnen()
            Case "X"
                DatenwolkeX_zeichnen()
            Case "Y"
                DatenwolkeY_zeichnen()
        End Select
    End Sub

    Private Sub lblFRGY_Click(sender As Object, e As EventArgs) Handles lblFRGY.Click
        ColorDialog.Color = lblFRGY.BackColor
        ColorDialog.ShowDialog()
        lblFRGY.BackColor = ColorDialog.Color
        colRGY = ColorDialog.Color
        Select Case bXYXY
            Case "XY"
                DatenwolkeXY_zeichnen()
            Case "X"
                DatenwolkeX_zeichnen()
            Case "Y"
                DatenwolkeY_zeichnen()
        End Select
    End Sub

    Private Sub DatenbereichX_ermitteln()
        Dim i As Integer
        i = 1
        ' The first record seeds min and max, and later records widen them. The loop stops at the
        ' first empty record, leaving i at count + 1.
        For i = 1 To 200
            If arrDW(0, i) Is Nothing Then Exit For
            If i <> 1 Then
                If CDbl(arrDW(1, i)) < Xmin Then Xmin = CDbl(arrDW(1, i))
                If CDbl(arrDW(1, i)) > Xmax Then Xmax = CDbl(arrDW(1, i))
            Else
                Xmin = CDbl(arrDW(1, i))
                Xmax = CDbl(arrDW(1, i))
            End If
        Next i
        ' This widens the range outward to multiples of ten. For Xmax=43, 48/10=4.8 rounds to 5,
        ' giving 50; for Xmin=12, 0.7 rounds to 1, giving 10. CInt rounds halves to even, so
        ' Xmax=40 gives 4.5 → 4 → 40, while Xmax=50 gives 5.5 → 6 → 60.
        Xmax = CInt((Xmax + 5) / 10) * 10
        Xmin = CInt((Xmin - 5) / 10) * 10
        ' In X mode the values run vertically and the record numbers run horizontally, so the
        ' horizontal range 0 to count + 1 is kept in the Y fields.
        Ymax = i
        Ymin = 0.0
        ' The horizontal axis labels show the record range, and the vertical ones show the rounded
        ' X range.
        lblXmin.Text = Ymin
        ToolTip.SetToolTip(lblXmin, "")
        lblXmax.Text = Ymax
        ToolTip.SetToolTip(lblXmax, "")
        lblYmin.Text = Xmin
        ToolTip.SetToolTip(lblYmin, "Xmin")
        lblYmax.Text = Xmax
        ToolTip.SetToolTip(lblYmax, "Xmax")
        lblVertikal.Text = "X"
        ToolTip.SetToolTip(lblVertikal, "X-Werte")
        lblHorizontal.Text = "n"
        ToolTip.SetToolTip(lblHorizontal, "Datensatz-Nr.")

        ' These spans become the pixel scales used by DatenwolkeX_zeichnen.
        DX = Xmax - Xmin
        DY = Ymax - Ymin
    End Sub

    Private Sub DatenbereichY_ermitteln()
        Dim i As Integer
        i = 1
        For i = 1 To 200
            If arrDW(0, i) Is Nothing Then Exit For
            If i <> 1 Then
                If CDbl(arrDW(2, i)) < Ymin Then Ymin = CDbl(arrDW(2, i))
                If CDbl(arrDW(2, i)) > Ymax Then Ymax = CDbl(arrDW(2, i))
            Else
                Ymin = CDbl(arrDW(2, i))
                Ymax = CDbl(arrDW(2, i))
            End If
        Next i
        ' Here the horizontal axis is the record number, from 0 to count + 1, while the Y values
        ' take the vertical axis.
        Xmax = i
        Xmin = 0.0
        Ymax = CInt((Ymax + 5) / 10) * 10
        Ymin = CInt((Ymin - 5) / 10) * 10
        lblXmin.Text = Xmin
        ToolTip.SetToolTip(lblXmin, "")
        lblXmax.Text = Xmax
        ToolTip.SetToolTip(lblXmax, "")
        lblYmin.Text = Ymin
        ToolTip.SetToolTip(lblYmin, "Ymin")
        lblYmax.Text = Ymax
        ToolTip.SetToolTip(lblYmax, "Ymax")
        lblVertikal.Text = "Y"
        ToolTip.SetToolTip(lblVertikal, "Y-Werte")
        lblHorizontal.Text = "n"
        ToolTip.SetToolTip(lblHorizontal, "Datensatz-Nr.")

        DX = Xmax - Xmin
        DY = Ymax - Ymin
    End Sub

    Private Sub DatenbereichXY_ermitteln()
        Dim i As Integer
        i = 1
        ' Both series are scanned in the same pass, and each range is seeded from record 1.
        For i = 1 To 200
            If arrDW(0, i) Is Nothing Then Exit For
            If i <> 1 Then
                If CDbl(arrDW(1, i)) < Xmin Then Xmin = CDbl(arrDW(1, i))
                If CDbl(arrDW(1, i)) > Xmax Then Xmax = CDbl(arrDW(1, i))
                If CDbl(arrDW(2, i)) < Ymin Then Ymin = CDbl(arrDW(2, i))
                If CDbl(arrDW(2, i)) > Ymax Then Ymax = CDbl(arrDW(2, i))
            Else
                Xmin = CDbl(arrDW(1, i))
                Xmax = CDbl(arrDW(1, i))
                Ymin = CDbl(arrDW(2, i))
                Ymax = CDbl(arrDW(2, i))
            End If
        Next i
        ' Both ranges are rounded outward to multiples of ten, as in the single-series routines.
        Xmax = CInt((Xmax + 5) / 10) * 10
        Xmin = CInt((Xmin - 5) / 10) * 10
        Ymax = CInt((Ymax + 5) / 10) * 10
        Ymin = CInt((Ymin - 5) / 10) * 10
        lblXmin.Text = Xmin
        ToolTip.SetToolTip(lblXmin, "Xmin")
        lblXmax.Text = Xmax
        ToolTip.SetToolTip(lblXmax, "Xmax")
        lblYmin.Text = Ymin
        ToolTip.SetToolTip(lblYmin, "Ymin")
        lblYmax.Text = Ymax
        ToolTip.SetToolTip(lblYmax, "Ymax")
        lblVertikal.Text = "Y"
        ToolTip.SetToolTip(lblVertikal, "Y-Werte")
        lblHorizontal.Text = "X"
        ToolTip.SetToolTip(lblHorizontal, "X-Werte")

        ' DX scales the horizontal axis and DY the vertical axis of the paired plot.
        DX = Xmax - Xmin
        DY = Ymax - Ymin
    End Sub

    Private Sub DatenwolkeX_zeichnen()
        ' Any error, for example CDbl on an empty mean label after a reset, quietly ends the
        ' drawing.
        On Error GoTo L0

        ' The drawing goes straight onto the control and is lost on its next repaint.
        Dim grafik As Graphics = pbXY.CreateGraphics
        Dim PixelX, kagge As Double
        Dim i As Integer
        Dim DPS, kleiner As Pen
        DPS = New Pen(Color.Black)
        kleiner = New Pen(Color.Black)

        ' The mean line is drawn horizontally at the height of the mean, measured from the top.
        ' With Xmin=10, Xmax=50 and a mean of 30, the line sits at 300/40*20 = 150.
        PixelX = 300 / DX * (Xmax - CDbl(lblMWX.Text))
        DPS.Width = 1
        DPS.Color = lblFMX.BackColor
        grafik.DrawLine(DPS, 0, CSng(PixelX), 300, CSng(PixelX))

        DPS.Width = 3
        DPS.Color = lblFDP.BackColor

        For i = 1 To 200
            If arrDW(0, i) Is Nothing Then Exit Sub
            ' Row entries are strings and are converted implicitly in the arithmetic. The X value
            ' sets the height, and the record field, scaled by DY, sets the horizontal position.
            kagge = 300 / DX * (Xmax - arrDW(1, i))
            PixelX = 300 / DY * (arrDW(0, i) - Ymin)
            ' Each point is a short diagonal stroke 3 pixels wide, from (x-1, y-1) to (x+1, y+1).
            grafik.DrawLine(DPS, CSng(PixelX - 1), CSng(kagge - 1), CSng(PixelX + 1), CSng(kagge + 1))
        Next i
        Exit Sub
L0:
    End Sub

    Private Sub DatenwolkeY_zeichnen()
        On Error GoTo L0

        Dim grafik As Graphics = pbXY.CreateGraphics
        Dim PixelX, PixelY As Double
        Dim i As Integer
        Dim DPS As Pen
        DPS = New Pen(Color.Black)

        ' Same as the X plot, but the horizontal range comes from DX because the Y routines store
        ' the record range in Xmin and Xmax.
        PixelY = 300 / DY * (Ymax - CDbl(lblMWY.Text))
        DPS.Width = 1
        DPS.Color = lblFMY.BackColor
        grafik.DrawLine(DPS, 0, CSng(PixelY), 300, CSng(PixelY))

        DPS.Width = 3
        DPS.Color = lblFDP.BackColor

        For i = 1 To 200
            If arrDW(0, i) Is Nothing Then Exit Sub
            ' The record field gives the horizontal position, and the Y value measured down from
            ' Ymax gives the vertical one.
            PixelX = 300 / DX * (arrDW(0, i) - Xmin)
            PixelY = 300 / DY * (Ymax - arrDW(2, i))
            grafik.DrawLine(DPS, CSng(PixelX - 1), CSng(PixelY - 1), CSng(PixelX + 1), CSng(PixelY + 1))
        Next i
        Exit Sub
L0:
    End Sub

    Private Sub DatenwolkeXY_zeichnen()
        On Error GoTo L0

        Dim grafik As Graphics = pbXY.CreateGraphics
        Dim PixelX, PixelXXX, PixelY, kagge1, kagge2, kagge3, kagge4, fkt1x1, fkt1x2, fkt2y1, fkt2y2 As Double
        Dim i, i1 As Integer
        Dim DPS, kleiner As Pen
        Dim fkt1xbV, fkt1xfV, fkt2ybV, fkt2yfV As String
        Dim InString1, InString2, InString3, InString4, InString5, InString6, InString7 As Integer

        DPS = New Pen(Color.Black)
        kleiner = New Pen(Color.Black)

        'A
        PixelXXX = 300 / DX * (CDbl(lblMWX.Text) - Xmin)
        DPS.Width = 1
        DPS.Color = lblFMX.BackColor
        grafik.DrawLine(DPS, CSng(PixelXXX), 0, CSng(PixelXXX), 300)

        'B
        PixelY = 300 / DY * (Ymax - CDbl(lblMWY.Text))
        DPS.Width = 1
        DPS.Color = lblFMY.BackColor
        grafik.DrawLine(DPS, 0, CSng(PixelY), 300, CSng(PixelY))

        'C
        'Istwertkoeffizienten
        InString1 = InStr(1, Trim(lblRGX.Text), " ")
        InString2 = InStr(InString1 + 1, Trim(lblRGX.Text), " ")
        InString3 = InStr(InString2 + 1, Trim(lblRGX.Text), " ")
        InString4 = InStr(InString3 + 1, Trim(lblRGX.Text), " ")
        InString5 = InStr(InString4 + 1, lblRGX.Text, " ")
        fkt1xbV = Mid(Trim(lblRGX.Text), InString2 + 1, InString3 - InString2 - 1)
        fkt1xfV = Mid(Trim(lblRGX.Text), InString4 + 1, InString5 - InString4 - 1)

        InString1 = InStr(1, Trim(lblRGY.Text), " ")
        InString2 = InStr(InString1 + 1, Trim(lblRGY.Text), " ")
        InString3 = InStr(InString2 + 1, Trim(lblRGY.Text), " ")
        InString4 = InStr(InString3 + 1, Trim(lblRGY.Text), " ")
        InString5 = InStr(InString4 + 1, lblRGY.Text, " ")
        fkt2ybV = Mid(Trim(lblRGY.Text), InString2 + 1, InString3 - InString2 - 1)
        fkt2yfV = Mid(Trim(lblRGY.Text), InString4 + 1, InString5 - InString4 - 1)

        DPS.Width = 2
        DPS.Color = lblFRGX.BackColor

        kleiner.Width = 2
        kleiner.Color = lblFRGY.BackColor
        ' Each of the 300 pixel columns draws one segment from column i to i + 1.
        For i = 0 To 299
            ' A pixel column is converted back to a data X value. With Xmin=0 and DX=100, column
            ' 150 gives 50.
            fkt1x1 = DX / 300 * i + Xmin
            fkt1x2 = DX / 300 * (i + 1) + Xmin

            ' Line from the Y text: y = constant + factor * x. With 2 and 0.5, x=50 gives 27,
            ' which with Ymax=50 and DY=50 sits at pixel (50-27)/50*300 = 138.
            fkt2y1 = CDbl(fkt2ybV) + CDbl(fkt2yfV) * fkt1x1
            fkt2y2 = CDbl(fkt2ybV) + CDbl(fkt2yfV) * fkt1x2

            kagge3 = ((Ymax - fkt2y1) / DY) * 300
            kagge4 = ((Ymax - fkt2y2) / DY) * 300

            ' Only the start point is checked to lie strictly inside the area, so segments whose
            ' start is outside the plot are skipped.
            If kagge3 > 0 And kagge3 < 300 Then
                grafik.DrawLine(kleiner, i, CSng(kagge3), i + 1, CSng(kagge4))
            End If

            ' The X text's relation x = constant + factor * y is solved for y. A zero factor
            ' produces an infinite value or NaN, which fails the range check and draws nothing.
            fkt1x1 = (fkt1x1 - CDbl(fkt1xbV)) / CDbl(fkt1xfV)
            fkt1x2 = (fkt1x2 - CDbl(fkt1xbV)) / CDbl(fkt1xfV)

            kagge3 = ((Ymax - fkt1x1) / DY) * 300
            kagge4 = ((Ymax - fkt1x2) / DY) * 300

            If kagge3 > 0 And kagge3 < 300 Then
                grafik.DrawLine(DPS, i, CSng(kagge3), i + 1, CSng(kagge4))
            End If
        Next i

        'D
        DPS.Width = 3
        DPS.Color = lblFDP.BackColor
        For i = 1 To 200
            If arrDW(0, i) Is Nothing Then Exit For
            ' In paired mode, row 1 gives the horizontal position and row 2 the vertical position.
            kagge1 = 300 / DX * (arrDW(1, i) - Xmin)
            kagge2 = 300 / DY * (Ymax - arrDW(2, i))
            grafik.DrawLine(DPS, CSng(kagge1 - 1), CSng(kagge2 - 1), CSng(kagge1 + 1), CSng(kagge2 + 1))
        Next i
        Exit Sub
L0:
    End Sub
End Class
