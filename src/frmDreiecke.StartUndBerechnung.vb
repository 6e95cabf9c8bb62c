' Reads the triangle inputs on the form, checks them, and passes each combination of three given
' sides and angles to a solver routine; the zoom and shift buttons repeat the whole calculation by
' clearing and calling the start handler again. btStart_Click clears state, rejects checked but
' empty fields and fewer than three selections, and locks the form through Sperren. It then
' converts angles from degrees to radians and takes the first rule whose three values are set
' while the other three fields are empty. The solvers shown here write the missing sides and
' angles into the shared fields (degrees and radians) and the text boxes, then call RestBerechnen.
Imports System.Math

Partial Public Class frmDreiecke
    Inherits System.Windows.Forms.Form

    '------------------------------------- Initialisierungen -----------------------------------

    Public bolFormStart As Boolean
    ''' <summary>
    ''' Holds the converted text of lblZaehler; only the values 0, 1 and 2 are rejected before
    ''' solving.
    ''' </summary>
    Public iZ As Integer
    ''' <summary>
    ''' Horizontal and vertical offsets, changed in steps of 25 by the arrow buttons and kept within
    ''' about ±400.
    ''' </summary>
    Public ShiftX As Double, ShiftY As Double
    ''' <summary>
    ''' Label of the chosen case ("SSS", "SWS", "WSW" or "WWW"), set just before the solver is
    ''' called.
    ''' </summary>
    Public sTYP As String
    '-------------------------------------------------------------------------------------------

    Public Sub btStart_Click(sender As Object, e As EventArgs) Handles btStart.Click

        ' The Err label at the end does nothing, so any runtime error, such as CDbl on text that
        ' is not a number, leaves the handler without a message.
        On Error GoTo Err

        ' While bolFormStart is True, button clicks that call this handler do nothing.
        If bolFormStart = True Then Exit Sub

        VarClear()
        btClear_Click(sender, e)

        ' A field whose box is checked must hold text; an unchecked field may hold text too, and
        ' that text is still read below.
        If (cbSA.Checked = True And txtSA.Text = "") Or
           (cbSB.Checked = True And txtSB.Text = "") Or
           (cbSC.Checked = True And txtSC.Text = "") Or
           (cbWA.Checked = True And txtWA.Text = "") Or
           (cbWB.Checked = True And txtWB.Text = "") Or
           (cbWC.Checked = True And txtWC.Text = "") Then

            MsgBox("Keines der 3 mit Häkchen versehenen Eingabefelder darf leer sein!", MsgBoxStyle.Exclamation, "Fehler")
            Exit Sub

        End If

        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" And txtWA.Text = "" And
           txtWB.Text = "" And txtWC.Text = "" Then

            MsgBox("Alle Eingabefelder sind leer!" + vbNewLine +
                   "Bitte versehen Sie 3 Eingabefelder mit Häckchen" + vbNewLine +
                   "und tragen Sie dort Werte ein.", 0 + MsgBoxStyle.Exclamation, "Fehler")
            Exit Sub

        End If

        ' The label text is converted to Integer; text that is not a number raises an error and
        ' jumps to Err. Select Case then compares against the string cases by converting them.
        iZ = lblZaehler.Text
        Select Case iZ

            Case "0"
                MsgBox("Es wurden keine drei Eingabefelder ausgewählt.",
                    MsgBoxStyle.Exclamation, "Fehler")
                Exit Sub

            Case "1"
                MsgBox("Es wurde nur ein Eingabefeld ausgewählt.",
                    MsgBoxStyle.Exclamation, "Fehler")
                Exit Sub

            Case "2"
                MsgBox("Es wurden nur zwei Eingabefelder ausgewählt.",
                    MsgBoxStyle.Exclamation, "Fehler")
                Exit Sub

        End Select

        ' Clears state again after validation, so the solvers start from reset values rather than
        ' values left over from the checks.
        VarClear()
        btClear_Click(sender, e)


        ' Nachdem das Programm, die Berechnung gestartet hat sperrt es über die Sperrprozedur
        ' sich und seine Variablen, Textfelder, Checkboxen usw.
        ' Hierdurch wird vermieden, dass versehentliche Veränderungen während der Berechnung oder danach
        ' durchgeführt werden, wodurch Programmfehler entstehen könnten.

        Sperren()

        '-------------------------------------------------------------------------------------------

        If txtShiftX.Text = "" Then
            txtShiftX.Text = "0"
            ShiftX = 0
        Else
            ' ShiftY is assigned only when its box is empty, so otherwise it keeps the value the
            ' arrow buttons last stored.
            ShiftX = CDbl(txtShiftX.Text)
        End If

        If txtShiftY.Text = "" Then
            txtShiftY.Text = "0"
            ShiftY = 0
        End If

        If txtSA.Text <> "" Then dSA = CDbl(txtSA.Text)
        If txtSB.Text <> "" Then dSB = CDbl(txtSB.Text)
        If txtSC.Text <> "" Then dSC = CDbl(txtSC.Text)
        ' Each angle is kept in degrees for display and in radians (d…b) for Sin, Cos and Tan.
        If txtWA.Text <> "" Then dWA = CDbl(txtWA.Text) : dWAb = dWA * dPI / 180
        If txtWB.Text <> "" Then dWB = CDbl(txtWB.Text) : dWBb = dWB * dPI / 180
        If txtWC.Text <> "" Then dWC = CDbl(txtWC.Text) : dWCb = dWC * dPI / 180

        ' For a Double, "<> Nothing" means "<> 0", so an entered zero counts as not given.
        ' Together with the empty-text checks, each rule matches exactly one set of three inputs.
        ' Rules are tried in order and the first match exits.
        If (dSA <> Nothing And dSB <> Nothing And dSC <> Nothing) And
           txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then sTYP = "SSS" : Call modSSS() : Exit Sub

        If (dSA <> Nothing And dSB <> Nothing And dWC <> Nothing) And
           txtSC.Text = "" And txtWA.Text = "" And txtWB.Text = "" Then sTYP = "SWS" : Call modSWSC() : Exit Sub

        If (dSA <> Nothing And dSC <> Nothing And dWB <> Nothing) And
           txtSB.Text = "" And txtWA.Text = "" And txtWC.Text = "" Then sTYP = "SWS" : Call modSWSB() : Exit Sub

        If (dSB <> Nothing And dSC <> Nothing And dWA <> Nothing) And
           txtSA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then sTYP = "SWS" : Call modSWSA() : Exit Sub

        ' Two angles and one side: the third angle is 180 minus the other two. For example A = 50
        ' and B = 60 give C = 70, which is written to txtWC before the solver runs.
        If (dWA <> Nothing And dWB <> Nothing And dSC <> Nothing) And
           txtWC.Text = "" And txtSA.Text = "" And txtSB.Text = "" Then
            dWC = 180 - dWA - dWB
            dWCb = dWC * dPI / 180
            txtWC.Text = dWC
            sTYP = "WSW" : Call modwAsCwB() : Exit Sub
        End If
        ' Here the sum of the given angles is checked first. If it reaches 180, the routine named
        ' in the comment is called, no third angle is derived, and the handler exits.
        If (dWA <> Nothing And dWC <> Nothing And dSC <> Nothing) And
           txtWB.Text = "" And txtSA.Text = "" And txtSB.Text = "" Then
            If dWA + dWC >= 180 Then Call modwAsBwC() : Exit Sub ' meldet die Winkelsumme A + C
            dWB = 180 - dWA - dWC
            dWBb = dWB * dPI / 180
            txtWB.Text = dWB
            sTYP = "WSW" : Call modwAsCwB() : Exit Sub
        End If

        If (dWB <> Nothing And dWC <> Nothing And dSC <> Nothing) And
           txtWA.Text = "" And txtSA.Text = "" And txtSB.Text = "" Then
            If dWB + dWC >= 180 Then Call modwBsAwC() : Exit Sub ' meldet die Winkelsumme B + C
            dWA = 180 - dWB - dWC
            dWAb = dWA * dPI / 180
            txtWA.Text = dWA
            sTYP = "WSW" : Call modwAsCwB() : Exit Sub
        End If

        If (dWA <> Nothing And dWC <> Nothing And dSB <> Nothing) And
           txtWB.Text = "" And txtSA.Text = "" And txtSC.Text = "" Then
            dWB = 180 - dWA - dWC
            dWBb = dWB * dPI / 180
            txtWB.Text = dWB
            sTYP = "WSW" : Call modwAsBwC() : Exit Sub
        End If

        If (dWA <> Nothing And dWB <> Nothing And dSB <> Nothing) And
           txtWC.Text = "" And txtSA.Text = "" And txtSC.Text = "" Then
            If dWA + dWB >= 180 Then Call modwAsCwB() : Exit Sub ' meldet die Winkelsumme A + B
            dWC = 180 - dWA - dWB
            dWCb = dWC * dPI / 180
            txtWC.Text = dWC
            sTYP = "WSW" : Call modwAsBwC() : Exit Sub
        End If

        If (dWB <> Nothing And dWC <> Nothing And dSB <> Nothing) And
           txtWA.Text = "" And txtSA.Text = "" And txtSC.Text = "" Then
            If dWB + dWC >= 180 Then Call modwBsAwC() : Exit Sub ' meldet die Winkelsumme B + C
            dWA = 180 - dWB - dWC
            dWAb = dWA * dPI / 180
            txtWA.Text = dWA
            sTYP = "WSW" : Call modwAsBwC() : Exit Sub
        End If

        'sss' (3 Seiten,0 Winkel), 'wsw' (2 Seiten,1 Winkel), 'wws' (1 Seite, 2 Winkel), 'www' (3 Winkel)
        '-------------------------------------------------------------------------------------------------

        If (dWB <> Nothing And dWC <> Nothing And dSA <> Nothing) And
           txtWA.Text = "" And txtSB.Text = "" And txtSC.Text = "" Then
            dWA = 180 - dWB - dWC
            dWAb = dWA * dPI / 180
            txtWA.Text = dWA
            sTYP = "WSW" : Call modwBsAwC() : Exit Sub
        End If

        If (dWA <> Nothing And dWC <> Nothing And dSA <> Nothing) And
           txtWB.Text = "" And txtSB.Text = "" And txtSC.Text = "" Then
            If dWA + dWC >= 180 Then Call modwAsBwC() : Exit Sub ' meldet die Winkelsumme A + C
            dWB = 180 - dWA - dWC
            dWBb = dPI * dWB / 180
            txtWB.Text = dWB
            sTYP = "WSW" : Call modwBsAwC() : Exit Sub
        End If

        If (dWA <> Nothing And dWB <> Nothing And dSA <> Nothing) And
           txtWC.Text = "" And txtSB.Text = "" And txtSC.Text = "" Then
            If dWA + dWB >= 180 Then Call modwAsCwB() : Exit Sub ' meldet die Winkelsumme A + B
            dWC = 180 - dWA - dWB
            dWCb = dWC * dPI / 180
            txtWC.Text = dWC
            sTYP = "WSW" : Call modwBsAwC() : Exit Sub
        End If

        '--------------------------------------------------------------------------------------------------------------------------------------------

        If (dSA <> Nothing And dSB <> Nothing And dWA <> Nothing) And
           txtSC.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then sTYP = "WSW" : Call modsAsBwA() : Exit Sub
        ' Like the rule above and the four below, this takes two sides and an angle that does not
        ' lie between them: here sides a and b with angle B, while the enclosed angle would be C.
        If (dSA <> Nothing And dSB <> Nothing And dWB <> Nothing) And
           txtSC.Text = "" And txtWA.Text = "" And txtWC.Text = "" Then sTYP = "WSW" : Call modsAsBwB() : Exit Sub

        If (dSA <> Nothing And dSC <> Nothing And dWA <> Nothing) And
           txtSB.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then sTYP = "WSW" : Call modsAsCwA() : Exit Sub
        If (dSA <> Nothing And dSC <> Nothing And dWC <> Nothing) And
           txtSB.Text = "" And txtWA.Text = "" And txtWB.Text = "" Then sTYP = "WSW" : Call modsAsCwC() : Exit Sub

        If (dSB <> Nothing And dSC <> Nothing And dWB <> Nothing) And
           txtSA.Text = "" And txtWA.Text = "" And txtWC.Text = "" Then sTYP = "WSW" : Call modsBsCwB() : Exit Sub
        If (dSB <> Nothing And dSC <> Nothing And dWC <> Nothing) And
           txtSA.Text = "" And txtWA.Text = "" And txtWB.Text = "" Then sTYP = "WSW" : Call modsBsCwC() : Exit Sub

        '---------------------------------------

        If (dWA <> Nothing And dWB <> Nothing And dWC <> Nothing) And
            txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" Then
            ' Three angles and no side reach modWWW, which only reports why no unique triangle
            ' follows.
            sTYP = "WWW"
            Call modWWW()
            Exit Sub
        End If

        'Falls keiner der Fälle zutrifft, wird der Focus auf das erste
        'Eingabefeld gesetzt

        cbSA.Focus()

        ' Exit Sub keeps normal flow from falling into the empty error label.
        Exit Sub
Err:

    End Sub

    Private Sub btMinus_Click(sender As Object, e As EventArgs) Handles btMinus.Click

        ' The bound is checked before the step, so zoom can go one step of 0.1 below 0.5, to about
        ' 0.4, before further clicks are ignored.
        If dZoom < 0.5 Then Exit Sub

        dZoom -= 0.1

        ' Clears and runs the full start handler again so the triangle is recalculated at the new
        ' zoom.
        btClear_Click(sender, e)

        btStart_Click(sender, e)

    End Sub

    Private Sub btPlus_Click(sender As Object, e As EventArgs) Handles btPlus.Click

        ' Checked before the step, so zoom can reach about 1.2 before further clicks are ignored.
        If dZoom > 1.1 Then Exit Sub

        dZoom += 0.1

        btClear_Click(sender, e)

        btStart_Click(sender, e)

    End Sub

    Private Sub btLinks_Click(sender As Object, e As EventArgs) Handles btLinks.Click

        ' Takes the current offset from the text box, so a value typed in by hand is the starting
        ' point.
        ShiftX = CDbl(txtShiftX.Text)

        ' From 0, sixteen steps of 25 reach exactly -400, and further clicks are ignored;
        ' multiples of 25 are exact in Double.
        If ShiftX <= -400 Then Exit Sub

        ShiftX -= 25
        txtShiftX.Text = ShiftX

        btClear_Click(sender, e)

        btStart_Click(sender, e)

    End Sub

    Private Sub btRechts_Click(sender As Object, e As EventArgs) Handles btRechts.Click

        ShiftX = CDbl(txtShiftX.Text)

        ' Mirror of the left limit: steps stop once the offset is 400 or more.
        If ShiftX >= 400 Then Exit Sub

        ShiftX += 25
        txtShiftX.Text = ShiftX

        btClear_Click(sender, e)

        btStart_Click(sender, e)

    End Sub

    Private Sub btOben_Click(sender As Object, e As EventArgs) Handles btOben.Click

        ShiftY = CDbl(txtShiftY.Text)

        If ShiftY >= 400 Then Exit Sub

        ' Upward raises ShiftY; the value is written back to the text box and kept in the field,
        ' because btStart_Click reads txtShiftY only when it is empty.
        ShiftY += 25
        txtShiftY.Text = ShiftY

        btClear_Click(sender, e)

        btStart_Click(sender, e)

    End Sub

    Private Sub btUnten_Click(sender As Object, e As EventArgs) Handles btUnten.Click

        ShiftY = CDbl(txtShiftY.Text)

        If ShiftY <= -400 Then Exit Sub

        ' Downward lowers ShiftY by 25 down to -400, with the same write-back as the upward
        ' button.
        ShiftY -= 25
        txtShiftY.Text = ShiftY

        btClear_Click(sender, e)

        btStart_Click(sender, e)

    End Sub

    Private Sub modWWW()

        Varianten_Zuruecksetzen()

        ' Exact floating-point comparison; whole-degree inputs such as 60, 60, 60 compare equal.
        ' Either branch only shows a message, because angles alone fix the shape but not the size.
        If dWA + dWB + dWC = 180 Then

            MsgBox("Die Winkelsumme ist zwar 180°, aber" + vbNewLine +
                   "mit 3 Winkel alleine ist kein Dreieck eindeutig bestimmt.",
                       0 + MsgBoxStyle.Exclamation, "Kein eindeutiges Dreieck konstruierbar")

        Else

            MsgBox("Die Winkelsumme ist ungleich 180°." + vbNewLine +
                "Diese Winkel ergeben niemals ein Dreieck!",
                0 + MsgBoxStyle.Exclamation, "Kein Dreieck konstruierbar")

        End If

    End Sub

    '------------------------------------------------------------ modSSS ------------------------------------------------------------------------

    Private Sub modSSS() 'Dreiecksberechnung für 3 Seiten (Kosinussatz)

        ' Any runtime error below is reported as "no triangle".
        On Error GoTo Err   'Sollte ein Fehler auftreten, soll er über Err abgehandelt werden

        Dim alphaNach, betaNach, gammaNach As Double

        ' Strict triangle inequality: equal sums such as 2, 3, 5 are rejected too, which keeps
        ' every cosine below strictly inside -1..1.
        If dSA + dSB <= dSC Or dSA + dSC <= dSB Or dSB + dSC <= dSA _
            Then MsgBox("Die Summe zweier Seiten ist kleiner oder gleich der dritten Seite." + vbNewLine +
                "Dieses Gebilde ergibt kein Dreieck!", MsgBoxStyle.Critical, "Fehler") : Exit Sub

        Varianten_Zuruecksetzen()

        '####################################################################################
        'Kosinussatz

        If dSA >= dSC And dSA >= dSB Then
            ' Law of cosines: this is (a² + c² − b²)/(2ac), the cosine of B.
            betaNach = -(dSB * dSB - dSC * dSC - dSA * dSA) / (2 * dSC * dSA)                                       'cosbeta
            ' Atan(−x/Sqrt(1−x²)) + 2·Atan(1) equals arccos(x), since 2·Atan(1) is π/2. The result
            ' lies between 0 and π.
            dWBb = (Atan(-betaNach / Sqrt(-betaNach * betaNach + 1))) + 2 * Atan(1)                                 'Winkel beta im Bogenmaß
            dWB = dWBb * 180 / dPI                                                                                  'Winkel beta im Gradmaß

            gammaNach = -(dSC * dSC - dSA * dSA - dSB * dSB) / (2 * dSA * dSB)
            dWCb = (Atan(-gammaNach / Sqrt(-gammaNach * gammaNach + 1))) + 2 * Atan(1)
            dWC = dWCb * 180 / dPI

            ' The angle opposite the longest side is taken as 180 minus the other two, so the
            ' three angles always add up to exactly 180.
            dWA = 180 - dWB - dWC
            dWAb = dWA * dPI / 180

            txtWA.Text = Format(dWA, "0.0000")
            txtWB.Text = Format(dWB, "0.0000")
            txtWC.Text = Format(dWC, "0.0000")

        ElseIf dSB >= dSC And dSB >= dSA Then
            ' For example, sides 3, 4, 5 take the third branch: cos A = (16+25−9)/40 = 0.8 gives A
            ' ≈ 36.8699, cos B = (25+9−16)/30 = 0.6 gives B ≈ 53.1301, and C = 90.
            alphaNach = -(dSA * dSA - dSB * dSB - dSC * dSC) / (2 * dSB * dSC)                                      'cosalpha
            dWAb = (Atan(-alphaNach / Sqrt(-alphaNach * alphaNach + 1))) + 2 * Atan(1)
            dWA = dWAb * 180 / dPI

            gammaNach = -(dSC * dSC - dSA * dSA - dSB * dSB) / (2 * dSA * dSB)
            dWCb = (Atan(-gammaNach / Sqrt(-gammaNach * gammaNach + 1))) + 2 * Atan(1)
            dWC = dWCb * 180 / dPI

            dWB = 180 - dWA - dWC
            dWBb = dWB * dPI / 180

            txtWA.Text = Format(dWA, "0.0000")
            txtWB.Text = Format(dWB, "0.0000")
            txtWC.Text = Format(dWC, "0.0000")

        ElseIf dSC >= dSA And dSC >= dSB Then
            alphaNach = -(dSA * dSA - dSB * dSB - dSC * dSC) / (2 * dSB * dSC)                                      'cosalpha
            dWAb = (Atan(-alphaNach / Sqrt(-alphaNach * alphaNach + 1))) + 2 * Atan(1)
            dWA = dWAb * 180 / dPI

            betaNach = -(dSB * dSB - dSC * dSC - dSA * dSA) / (2 * dSC * dSA)                                       'cosbeta
            dWBb = (Atan(-betaNach / Sqrt(-betaNach * betaNach + 1))) + 2 * Atan(1)
            dWB = dWBb * 180 / dPI

            dWC = 180 - dWA - dWB
            dWCb = dWC * dPI / 180

            txtWA.Text = Format(dWA, "0.0000")
            txtWB.Text = Format(dWB, "0.0000")
            txtWC.Text = Format(dWC, "0.0000")

        Else

        End If

        ' Runs after all three angles are set, in both degrees and radians.
        RestBerechnen()


        Exit Sub
Err:
        MsgBox("Dieses Gebilde ergibt kein Dreieck.", MsgBoxStyle.Critical, "Fehler")

    End Sub

    Private Sub modSWSC() 'Dreiecksberechnung mit SWS (Tangenssatz)

        On Error GoTo Err   'Sollte ein Fehler auftreten, soll er über Err abgehandelt werden

        ' The inner condition repeats the dispatch test on the text boxes. If it does not hold,
        ' RestBerechnen runs with the fields unchanged.
        Varianten_Zuruecksetzen()

        'Tangenssatz

        If txtSA.Text <> "" And txtSB.Text <> "" And txtWC.Text <> "" And
           txtSC.Text = "" And txtWA.Text = "" And txtWB.Text = "" Then

            dSA = CDbl(txtSA.Text)
            dSB = CDbl(txtSB.Text)
            dWC = CDbl(txtWC.Text)
            dWCb = dWC * dPI / 180

            ' Law of tangents: tan((A−B)/2) = (a−b)/(a+b)·cot(C/2). For example, a = 5, b = 3, C =
            ' 60 gives 0.25·1.7321 ≈ 0.4330, so the half difference is ≈ 23.413°.
            Dim betaNach As Double = (dSA - dSB) / (dSA + dSB) * 1 / Tan(dWCb / 2)
            Dim halfDiffBetaPhi As Double = Atan(betaNach) * 180 / dPI          'Halfdiffs are in Degree
            ' A + B = 180 − C, so their half sum is 90 − C/2, which is 60 in the example.
            Dim halfSumBetaPhi As Double = 90 - dWC / 2

            ' The half sum plus the half difference gives A, and the half sum minus it gives B:
            ' 83.413 and 36.587 in the example.
            dWA = halfSumBetaPhi + halfDiffBetaPhi
            dWB = -(halfDiffBetaPhi - halfSumBetaPhi)
            dWAb = dWA * dPI / 180                                              'Umrechnung in Bogenmaß
            dWBb = dWB * dPI / 180                                              'Umrechnung in Bogenmaß

            txtWA.Text = Format(dWA, "0.0000")
            txtWB.Text = Format(dWB, "0.0000")

            ' Law of sines, c = a·sin C / sin A: 5·0.8660/0.9934 ≈ 4.3589, which matches √19 from
            ' the law of cosines.
            dSC = dSA * Sin(dWCb) / Sin(dWAb)
            txtSC.Text = Format(dSC, "0.0000")

        End If

        RestBerechnen()

        Exit Sub
Err:
        MsgBox("Dieses Gebilde ergibt kein Dreieck.", MsgBoxStyle.Critical, "Fehler")

    End Sub

    Private Sub modSWSB() 'Dreiecksberechnung mit SWS (Tangenssatz)

        On Error GoTo Err   'Sollte ein Fehler auftreten, wird er als Err abgehandelt

        Varianten_Zuruecksetzen()

        'Tangenssatz

        If txtSA.Text <> "" And txtSC.Text <> "" And txtWB.Text <> "" And
           txtSB.Text = "" And txtWA.Text = "" And txtWC.Text = "" Then

            dSA = CDbl(txtSA.Text)
            dSC = CDbl(txtSC.Text)
            dWB = CDbl(txtWB.Text)
            dWBb = dWB * dPI / 180

            ' Same law of tangents with sides a and c around angle B: tan((A−C)/2) =
            ' (a−c)/(a+c)·cot(B/2). Equal sides give a half difference of 0 and A = C = 90 − B/2.
            Dim gammaNach As Double = (dSA - dSC) / (dSA + dSC) * 1 / Tan(dWBb / 2)
            Dim halfDiffGammaPhi As Double = Atan(gammaNach) * 180 / dPI       'Halfdiffs are in Degree
            Dim halfSumGammaPhi As Double = 90 - dWB / 2

            dWA = halfSumGammaPhi + halfDiffGammaPhi
            dWC = -(halfDiffGammaPhi - halfSumGammaPhi)
            dWAb = dWA * dPI / 180                                              'Umrechnung in Bogenmaß
            dWCb = dWC * dPI / 180                                              'Umrechnung in Bogenmaß

            txtWA.Text = Format(dWA, "0.0000")
            txtWC.Text = Format(dWC, "0.0000")

            ' Law of sines: b = a·sin B / sin A, using A in radians from the step above.
            dSB = dSA * Sin(dWBb) / Sin(dWAb)
            txtSB.Text = Format(dSB, "0.0000")

        End If

        ' Shared follow-up step, reached whether or not the inner condition held.
        RestBerechnen()

        Exit Sub
Err:
        MsgBox("Dieses Gebilde ergibt kein Dreieck.", MsgBoxStyle.Critical, "Fehler")

    End Sub

End Class
