' Plots a parametric curve and handles a small on-screen keypad for entering formulas.
' btFKT4p_Click takes the two formula texts for x(t) and y(t), checks that every parameter token
' they use has a value, and rewrites each formula into a numeric VBScript expression. It then
' steps t across a range set by a turn count and evaluates both formulas at t and at the next step
' with a ScriptControl. It maps both points into the 430-wide plotting area and draws a line
' segment between them. The keypad handlers insert digits, operators, function names and tokens
' either at the caret of txtF or, when a parameter radio button is selected, through
' NebentastaturSchreibenP.
Partial Public Class frmParameter
    Inherits Form

    '*****************************************************************************************************
    'FKT4p
    '*****************************************************************************************************
    Private Sub btFKT4p_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btFKT4p.Click

        ' From here on a failing statement does not raise; execution simply continues with the
        ' next statement, so the evaluations below are judged only by reading Err.Number
        ' afterwards.
        On Error Resume Next
        Dim XWertTA As Double, XWertTA2 As Double, YWertTA As Double, YWertTA2 As Double
        ' AbleitungsError is 1 while the X formula is being evaluated and AbleitungsErrorP2 is 1
        ' while the Y formula is, so the handler at errorAbleitung can tell which half failed.
        Dim AbleitungsError As Integer, AbleitungsErrorP2 As Integer, Xa As Double
        Dim Xa2 As Double, Ya As Double, Ya2 As Double '(Diese Variablen gehören zur neuen Berechnung des Streckenverlaufs)
        Dim XPunktTA As String, YPunktTA As String, XPunktTA2 As String, YPunktTA2 As String
        Dim sc As MSScriptControl.ScriptControl
        ' A single script engine is created per click and reused for every point, so each step
        ' costs four Eval calls rather than a new engine.
        sc = New MSScriptControl.ScriptControl
        Dim y, t As Double
        Dim GLTHoechsteStelle As Double, grafik As Graphics, u As Integer, n As Double, Zeichenstift As Pen
        Dim y2 As Double


        Dim FktNameX, FktNameY As String

        ' Upper-casing lets the token searches and replacements below match whatever case was
        ' typed, so "(t)" becomes "(T)" and "(a)" becomes "(A)".
        FktNameX = UCase(txtFkt4xp.Text)
        FktNameY = UCase(txtFkt4yp.Text)
        sc.Language = "VBScript"

        'Fehlerabfrage

        If InStr(1, FktNameX, "(A)") > 0 And txtPAp.Text = "" Then
            MsgBox("Parameter A ist in Formel4-x gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, FktNameY, "(A)") > 0 And txtPAp.Text = "" Then
            MsgBox("Parameter A ist in Formel4-y gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If


        If InStr(1, FktNameX, "(B)") > 0 And txtPBp.Text = "" Then
            MsgBox("Parameter B ist in Formel4-x gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, FktNameY, "(B)") > 0 And txtPBp.Text = "" Then
            MsgBox("Parameter B ist in Formel4-y gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If


        If InStr(1, FktNameX, "(C)") > 0 And txtPCp.Text = "" Then
            MsgBox("Parameter C ist in Formel3-x gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, FktNameY, "(C)") > 0 And txtPCp.Text = "" Then
            MsgBox("Parameter C ist in Formel4-y gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If


        If InStr(1, FktNameX, "(D)") > 0 And txtPDp.Text = "" Then
            MsgBox("Parameter D ist in Formel4-x gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, FktNameY, "(D)") > 0 And txtPDp.Text = "" Then
            MsgBox("Parameter D ist in Formel4-y gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If


        If InStr(1, FktNameX, "(F)") > 0 And txtPFp.Text = "" Then
            MsgBox("Parameter F ist in Formel4-x gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, FktNameY, "(F)") > 0 And txtPFp.Text = "" Then
            MsgBox("Parameter F ist In Formel3-y gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If


        ' After G there are no further checks: (PI) and (E) are fixed constants and (T) is filled
        ' in by the loop.
        If InStr(1, FktNameX, "(G)") > 0 And txtPGp.Text = "" Then
            MsgBox("Parameter G ist In Formel4-x gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, FktNameY, "(G)") > 0 And txtPGp.Text = "" Then
            MsgBox("Parameter G ist In Formel4-y gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If


        ' Both formulas are required; if either is empty the whole plotting block is skipped and
        ' only the wait label is reset.
        If FktNameX <> "" And FktNameY <> "" Then
            ' The parameter boxes themselves are rewritten with dots, so the user sees e.g. "1,5"
            ' turn into "1.5" after plotting, and the substituted values below are already in the
            ' form VBScript parses.
            txtPAp.Text = Replace$(txtPAp.Text, ",", ".")
            txtPBp.Text = Replace$(txtPBp.Text, ",", ".")
            txtPCp.Text = Replace$(txtPCp.Text, ",", ".")
            txtPDp.Text = Replace$(txtPDp.Text, ",", ".")
            txtPFp.Text = Replace$(txtPFp.Text, ",", ".")
            txtPGp.Text = Replace$(txtPGp.Text, ",", ".")

            '-------------------------------------------------------------------------------------------
            'Funktion kodieren
            'Ersetze überall Kommas gegen Punkte:
            '-------------------------------------------------------------------------------------------

            'Funktion:
            FktNameX = MultiplikationszeichenEinfuegen(FktNameX)
            ' Values are inserted inside parentheses so signs survive: with A = -2, "(A)^2"
            ' becomes "(-2)^2" and evaluates to 4, not to -(2^2) = -4.
            FktNameX = Replace$(FktNameX, "(A)", "(" & txtPAp.Text & ")")
            FktNameX = Replace$(FktNameX, "(B)", "(" & txtPBp.Text & ")")
            FktNameX = Replace$(FktNameX, "(C)", "(" & txtPCp.Text & ")")
            FktNameX = Replace$(FktNameX, "(D)", "(" & txtPDp.Text & ")")
            FktNameX = Replace$(FktNameX, "(F)", "(" & txtPFp.Text & ")")
            FktNameX = Replace$(FktNameX, "(G)", "(" & txtPGp.Text & ")")
            ' The constants are written with dots as decimal separator, the form the VBScript
            ' evaluator expects.
            FktNameX = Replace$(FktNameX, "(PI)", "(3.14159265358979)")
            FktNameX = Replace$(FktNameX, "(E)", "(2.71828182845905)")
            ' A last pass turns any comma left in the formula, such as one typed directly as a
            ' decimal separator, into a dot.
            FktNameX = Replace$(FktNameX, ",", ".")

            ' The Y formula goes through exactly the same rewriting as the X formula, in the same
            ' order.
            FktNameY = MultiplikationszeichenEinfuegen(FktNameY)
            FktNameY = Replace$(FktNameY, "(A)", "(" & txtPAp.Text & ")")
            FktNameY = Replace$(FktNameY, "(B)", "(" & txtPBp.Text & ")")
            FktNameY = Replace$(FktNameY, "(C)", "(" & txtPCp.Text & ")")
            FktNameY = Replace$(FktNameY, "(D)", "(" & txtPDp.Text & ")")
            FktNameY = Replace$(FktNameY, "(F)", "(" & txtPFp.Text & ")")
            FktNameY = Replace$(FktNameY, "(G)", "(" & txtPGp.Text & ")")
            FktNameY = Replace$(FktNameY, "(PI)", "(3.14159265358979)")
            FktNameY = Replace$(FktNameY, "(E)", "(2.71828182845905)")
            FktNameY = Replace$(FktNameY, ",", ".")

            ' The wait label stays visible until the normal end of the click or until the error
            ' handler hides it.
            lblWarten.Visible = True


            ' The curve is drawn straight onto the surface of lblBG; nothing here stores the
            ' segments, so the drawing lives only on the control.
            grafik = lblBG.CreateGraphics
            Zeichenstift = New Pen(Color.Black)
            ' The number of steps is taken from the text box by implicit conversion; the step
            ' width below is the range divided by this value.
            u = txtIntervall.Text 'Anzahl der Schritte
            Zeichenstift.Width = CInt(txtStrich.Text) 'Strichbreite
            ' The pen takes its colour from lblF4p, so the curve is drawn in the colour that label
            ' shows.
            Zeichenstift.Color = lblF4p.BackColor
            ' n is the end of the t range in radians: 1 turn gives 2π ≈ 6.283, 1.5 turns give 3π ≈
            ' 9.425.
            n = txtZ4p.Text * 2 * 3.14159265358979
            ' Checked, t runs from just above 0 to n; unchecked, the range is centred on zero:
            ' with 1 turn n becomes π and t runs from -π to π. Starting at 10^-7 instead of 0
            ' keeps t itself off exactly zero.
            If cbF4.Checked = True Then 'cbF4 entscheidet, ob Winkelfunktion erstes Viertel
                t = 10 ^ -7
            Else
                n = n / 2
                t = n * -1
            End If

            ' The step is n / u after n has been adjusted: with 1 turn and 100 steps that is
            ' 2π/100 over about 0..2π, or π/100 over -π..π, i.e. about 100 segments in the first
            ' case and 200 in the second.
            For y = t To n Step n / u
                ' Zero turns give a step of 0, with which the loop would never end: nothing is drawn.
                If n = 0 Then Exit For

                ' The current t is inserted as text; under a locale with a decimal comma, 0.5
                ' becomes "(0,5)" here.
                XPunktTA = Replace$(FktNameX, "(T)", "(" & y & ")")
                YPunktTA = Replace$(FktNameY, "(T)", "(" & y & ")")

                ' Turning commas into dots after inserting t is what makes a value like "(0,5)"
                ' readable as 0.5 for VBScript, where a comma would instead separate arguments.
                XPunktTA = Replace$(XPunktTA, ",", ".") 'Funktion X
                YPunktTA = Replace$(YPunktTA, ",", ".") 'Funktion Y
                '-------------------------------------------------------------------------------------------
                'Nächster Punkt
                '-------------------------------------------------------------------------------------------
                y2 = y + n / u
                ' The second point is one step ahead of the first, so each iteration draws the
                ' segment from t to t + step.
                XPunktTA2 = Replace$(FktNameX, "(T)", "(" & y2 & ")")
                YPunktTA2 = Replace$(FktNameY, "(T)", "(" & y2 & ")")

                XPunktTA2 = Replace$(XPunktTA2, ",", ".") 'Funktion X
                YPunktTA2 = Replace$(YPunktTA2, ",", ".") 'Funktion Y
                '-------------------------------------------------------------------------------------------

                AbleitungsError = 1
                ' Eval returns the numeric value of the fully substituted expression for x at the
                ' current t.
                Xa = sc.Eval(XPunktTA)
                ' Error 5 (invalid procedure call or argument) leaves the Then branch empty, so
                ' control falls through to AusDemSubFunktion and only this step is skipped,
                ' leaving a gap in the curve instead of stopping.
                If Err.Number = 5 Then

                Else
                    ' Any other error, such as a syntax error in the formula, jumps out of the
                    ' loop to the handler and ends the whole plot.
                    If Err.Number > 0 Then GoTo errorAbleitung
                    Xa2 = sc.Eval(XPunktTA2)
                    If Err.Number = 5 Then GoTo AusDemSubFunktion
                    If Err.Number > 0 Then GoTo errorAbleitung
                    ' The X part has succeeded, so the flags are switched to mark the Y part as
                    ' the one now being evaluated.
                    AbleitungsError = 0
                    AbleitungsErrorP2 = 1
                    Ya = sc.Eval(YPunktTA)
                    If Err.Number = 5 Then GoTo AusDemSubFunktion
                    If Err.Number > 0 Then GoTo errorAbleitung
                    Ya2 = sc.Eval(YPunktTA2)
                    If Err.Number = 5 Then GoTo AusDemSubFunktion
                    If Err.Number > 0 Then GoTo errorAbleitung
                    AbleitungsErrorP2 = 0
                    '-------------------------------------------------------------------------------------------
                    'Nur Kurvenabschnitt in gewähltem Koordinatensystem zeichnen
                    '-------------------------------------------------------------------------------------------
                    If Ya < CDbl(txtIY2.Text) And Ya > CDbl(txtIY1.Text) Then
                        '-------------------------------------------------------------------------------------------
                        'Koordinaten der zwei Punkte berechnen:
                        '-------------------------------------------------------------------------------------------
                        XWertTA = ((Xa - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text))) * 430  'X-Koordinaten der zwei Punkte
                        ' X is mapped linearly from the interval txtIX1..txtIX2 onto 0..430: with
                        ' an interval -5..5 and Xa = 0 the pixel x is (0 + 5) / 10 * 430 = 215.
                        XWertTA2 = ((Xa2 - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text))) * 430
                        ' Y is scaled by 430 over the height of the Y interval and subtracted from
                        ' Y0, so larger y values land higher up on the screen; with Y0 = 215, an
                        ' interval -5..5 and Ya = 1 the pixel y is 215 - 43 = 172.
                        YWertTA = Y0 - (Ya * 430 / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text))) 'Y-Koordinaten der zwei Punkte
                        YWertTA2 = Y0 - (Ya2 * 430 / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text)))
                        ' Only the first point's pixel y is tested against 0..430; the X values
                        ' and the second point are passed to DrawLine as computed, rounded by
                        ' CInt.
                        If YWertTA > 0 And YWertTA < 430 Then grafik.DrawLine(Zeichenstift, CInt(XWertTA), CInt(YWertTA), CInt(XWertTA2), CInt(YWertTA2))
                    End If
                End If
' Reached after every step, whether it drew, was skipped by the Y range test or hit error 5;
' clearing Err.Number here keeps a stale error from being seen at the next step's checks.
AusDemSubFunktion:
                AbleitungsError = 0
                AbleitungsErrorP2 = 0
                Err.Number = 0
            Next
        End If
        ' The normal end, reached when the loop finishes or when a formula was empty; the Exit Sub
        ' keeps control from running into the handler below.
        lblWarten.Visible = False
        Exit Sub
' Entered only by GoTo from inside the loop, so the loop is abandoned and the remaining steps are
' not drawn.
errorAbleitung:
        ' The flag left at 1 names the half that failed, and the message shows the error number
        ' that was current at the jump.
        If AbleitungsError = 1 Then
            MsgBox("Fehler im X-Teil der 4. Funktion" & vbNewLine & Err.Number, MsgBoxStyle.Critical)
            AbleitungsError = 0
            Err.Number = 0
        End If
        If AbleitungsErrorP2 = 1 Then
            MsgBox("Fehler im Y-Teil der 4. Funktion" & vbNewLine & Err.Number, MsgBoxStyle.Critical)
            AbleitungsErrorP2 = 0
            Err.Number = 0
        End If
        lblWarten.Visible = False
        ' This general message is shown after the specific one on every path through the handler.
        MsgBox("Allgemeiner Fehler", MsgBoxStyle.Critical)
    End Sub


    '-------------------------------------------------------------------------------------------
    'Nebentastatur F(p)-Parameter
    '-------------------------------------------------------------------------------------------
    Private Sub bt1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt1.Click
        ' When any parameter radio button A to G is selected the digit is routed to
        ' NebentastaturSchreibenP; otherwise it is typed into txtF.
        If rbA.Checked = True Or rbB.Checked = True Or rbC.Checked = True Or rbD.Checked = True Or rbF.Checked = True Or rbG.Checked = True Then
            Call NebentastaturSchreibenP("1")
        Else
            ' Setting SelectedText replaces the current selection, or inserts at the caret when
            ' nothing is selected, and moves the caret behind the inserted text.
            With txtF
                Dim tln As Integer = .SelectionStart + .SelectionLength
                .SelectedText = "1"
                tln = Len(.Text)
            End With
        End If
    End Sub
    Private Sub bt2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt2.Click
        If rbA.Checked = True Or rbB.Checked = True Or rbC.Checked = True Or rbD.Checked = True Or rbF.Checked = True Or rbG.Checked = True Then
            Call NebentastaturSchreibenP("2")
        Else
            With txtF
                Dim tln As Integer = .SelectionStart + .SelectionLength
                .SelectedText = "2"
                tln = Len(.Text)
            End With
        End If
    End Sub
    Private Sub bt3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt3.Click
        If rbA.Checked = True Or rbB.Checked = True Or rbC.Checked = True Or rbD.Checked = True Or rbF.Checked = True Or rbG.Checked = True Then
            Call NebentastaturSchreibenP("3")
        Else
            With txtF
                Dim tln As Integer = .SelectionStart + .SelectionLength
                .SelectedText = "3"
                tln = Len(.Text)
            End With
        End If
    End Sub
    Private Sub bt4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt4.Click
        If rbA.Checked = True Or rbB.Checked = True Or rbC.Checked = True Or rbD.Checked = True Or rbF.Checked = True Or rbG.Checked = True Then
            Call NebentastaturSchreibenP("4")
        Else
            With txtF
                Dim tln As Integer = .SelectionStart + .SelectionLength
                .SelectedText = "4"
                tln = Len(.Text)
            End With
        End If
    End Sub
    Private Sub bt5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt5.Click
        If rbA.Checked = True Or rbB.Checked = True Or rbC.Checked = True Or rbD.Checked = True Or rbF.Checked = True Or rbG.Checked = True Then
            Call NebentastaturSchreibenP("5")
        Else
            With txtF
                Dim tln As Integer = .SelectionStart + .SelectionLength
                .SelectedText = "5"
                tln = Len(.Text)
            End With
        End If
    End Sub
    Private Sub bt6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt6.Click
        If rbA.Checked = True Or rbB.Checked = True Or rbC.Checked = True Or rbD.Checked = True Or rbF.Checked = True Or rbG.Checked = True Then
            Call NebentastaturSchreibenP("6")
        Else
            With txtF
                Dim tln As Integer = .SelectionStart + .SelectionLength
                .SelectedText = "6"
                tln = Len(.Text)
            End With
        End If
    End Sub
    Private Sub bt7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt7.Click
        If rbA.Checked = True Or rbB.Checked = True Or rbC.Checked = True Or rbD.Checked = True Or rbF.Checked = True Or rbG.Checked = True Then
            Call NebentastaturSchreibenP("7")
        Else
            With txtF
                Dim tln As Integer = .SelectionStart + .SelectionLength
                .SelectedText = "7"
                tln = Len(.Text)
            End With
        End If
    End Sub
    Private Sub bt8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt8.Click
        If rbA.Checked = True Or rbB.Checked = True Or rbC.Checked = True Or rbD.Checked = True Or rbF.Checked = True Or rbG.Checked = True Then
            Call NebentastaturSchreibenP("8")
        Else
            With txtF
                Dim tln As Integer = .SelectionStart + .SelectionLength
                .SelectedText = "8"
                tln = Len(.Text)
            End With
        End If
    End Sub
    Private Sub bt9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt9.Click
        If rbA.Checked = True Or rbB.Checked = True Or rbC.Checked = True Or rbD.Checked = True Or rbF.Checked = True Or rbG.Checked = True Then
            Call NebentastaturSchreibenP("9")
        Else
            With txtF
                Dim tln As Integer = .SelectionStart + .SelectionLength
                .SelectedText = "9"
                tln = Len(.Text)
            End With
        End If
    End Sub
    Private Sub bt0_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bt0.Click
        If rbA.Checked = True Or rbB.Checked = True Or rbC.Checked = True Or rbD.Checked = True Or rbF.Checked = True Or rbG.Checked = True Then
            Call NebentastaturSchreibenP("0")
        Else
            With txtF
                Dim tln As Integer = .SelectionStart + .SelectionLength
                .SelectedText = "0"
                tln = Len(.Text)
            End With
        End If
    End Sub
    ''' <summary>
    ''' The comma button follows the same routing as the digits, so it goes to the selected
    ''' parameter or into txtF; the comma is entered as typed, and in the plotting code commas are
    ''' changed to dots before evaluation.
    ''' </summary>
    Private Sub btKom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btKom.Click
        If rbA.Checked = True Or rbB.Checked = True Or rbC.Checked = True Or rbD.Checked = True Or rbF.Checked = True Or rbG.Checked = True Then
            Call NebentastaturSchreibenP(",")
        Else
            With txtF
                Dim tln As Integer = .SelectionStart + .SelectionLength
                .SelectedText = ","
                tln = Len(.Text)
            End With
        End If
    End Sub
    ''' <summary>
    ''' Operator buttons ignore the parameter radio buttons and always write into txtF.
    ''' </summary>
    Private Sub btPlus_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPlus.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "+"
            tln = Len(.Text)
        End With
    End Sub
    Private Sub btMinus_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btMinus.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "-"
            tln = Len(.Text)
        End With
    End Sub
    Private Sub btMal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btMal.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "*"
            tln = Len(.Text)
        End With
    End Sub
    Private Sub btDurch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btDurch.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "/"
            tln = Len(.Text)
        End With
    End Sub
    Private Sub btHoch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btHoch.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "^"
            tln = Len(.Text)
        End With
    End Sub
    Private Sub btKA_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btKA.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "("
            tln = Len(.Text)
        End With
    End Sub
    Private Sub btKZ_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btKZ.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = ")"
            tln = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' E and PI are inserted as the tokens "(E)" and "(PI)", the exact form that btFKT4p_Click
    ''' replaces with numeric constants; a bare E or PI would not be replaced there.
    ''' </summary>
    Private Sub btE_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btE.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(E)"
            tln = Len(.Text)
        End With
    End Sub
    Private Sub btPi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPI.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(PI)"
            tln = Len(.Text)
        End With
    End Sub
    ''' <summary>
    ''' Function buttons insert the name together with its opening parenthesis; the closing one has
    ''' to be added with the ")" button.
    ''' </summary>
    Private Sub btEXP_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btEXP.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "EXP("
            tln = Len(.Text)
        End With
    End Sub
    Private Sub btSIN_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btSIN.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "SIN("
            tln = Len(.Text)
        End With
    End Sub
    Private Sub btCOS_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btCOS.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "COS("
            tln = Len(.Text)
        End With
    End Sub
    Private Sub btTAN_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btTAN.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "TAN("
            tln = Len(.Text)
        End With
    End Sub
    Private Sub btATN_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btATN.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "ATN("
            tln = Len(.Text)
        End With
    End Sub
    Private Sub btSGN_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btSGN.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "SGN("
            tln = Len(.Text)
        End With
    End Sub
    Private Sub btINT_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btINT.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "INT("
            tln = Len(.Text)
        End With
    End Sub
    Private Sub btFIX_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btFIX.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "FIX("
            tln = Len(.Text)
        End With
    End Sub
    Private Sub btSQR_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btSQR.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "SQR("
            tln = Len(.Text)
        End With
    End Sub
    Private Sub btLOG_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLOG.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "LOG("
            tln = Len(.Text)
        End With
    End Sub
    Private Sub btABS_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btABS.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "ABS("
            tln = Len(.Text)
        End With
    End Sub


    ''' <summary>
    ''' Variables are inserted in parenthesised form, matching the "(A)", "(B)", "(C)" tokens that
    ''' btFKT4p_Click checks for a value and substitutes.
    ''' </summary>
    Private Sub btVarA_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btVarA.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(A)"
            tln = Len(.Text)
        End With
    End Sub
    Private Sub btVarB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btVarB.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(B)"
            tln = Len(.Text)
        End With
    End Sub
    Private Sub btVarC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btVarC.Click
        With txtF
            Dim tln As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(C)"
            tln = Len(.Text)
        End With
    End Sub

End Class
