' Draws a parametric curve on the lblBG surface from two formulas typed by the user, one for x and
' one for y, both in terms of T. Both formulas are evaluated with a VBScript script control at
' evenly spaced values of T, and each pair of neighbouring points is joined by a straight segment.
' Placeholders (A) to (G), (PI) and (E) are replaced by values once, and (T) is replaced on each
' step. Errors are handled with On Error Resume Next and a check of Err.Number after each
' evaluation. Flags record which formula failed.
Option Strict Off
Option Explicit On
Partial Public Class frmParameter
    Inherits System.Windows.Forms.Form


    Private Sub btFKT2p_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btFKT2p.Click
        ' Every runtime error sets Err and continues with the next statement. The Err checks after
        ' each Eval rely on this.
        On Error Resume Next

        Dim fkt1y, fkt1x As Double
        Dim fkt2y, fkt2x As Double
        Dim fkt2yv, fkt2xv As Double
        Dim yp1, xp1 As Double
        Dim yp2, xp2 As Double
        Dim intervall As Integer
        Dim fkt1, fkt2 As String
        Dim value_str1, value_str2 As String
        Dim value_str1n, value_str2n As String
        Dim pic As System.Drawing.Graphics
        Dim pen1 As System.Drawing.Pen
        Dim strichstaerke As Integer
        Dim anfang, ende As Double
        Dim z1, z2 As Double
        Dim a_x, a_y As Integer
        Dim atr1 As Double
        Dim atr2 As Double
        Dim t As Double
        Dim y As Double


        Dim myPoint As New MSScriptControl.ScriptControl

        ' Upper-casing lets placeholders match however they were typed, so (a) and (A) are both
        ' found by the checks and replacements below.
        fkt1 = UCase(txtFkt2xp.Text)
        fkt2 = UCase(txtFkt2yp.Text)

        myPoint.Language = "VBScript"


        ' A parameter is required only when its placeholder appears exactly as (A), with brackets.
        ' The first missing value found stops the handler before anything is drawn.
        If InStr(1, fkt1, "(A)") > 0 And txtPAp.Text = "" Then
            MsgBox("Parameter A ist in Formel2-x gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        End If
        If InStr(1, fkt2, "(A)") > 0 And txtPAp.Text = "" Then
            MsgBox("Parameter A ist in Formel2-y gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        End If
        If InStr(1, fkt1, "(B)") > 0 And txtPBp.Text = "" Then
            MsgBox("Parameter B ist in Formel2-x gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        End If
        If InStr(1, fkt2, "(B)") > 0 And txtPBp.Text = "" Then
            MsgBox("Parameter B ist in Formel2-y gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        End If
        If InStr(1, fkt1, "(C)") > 0 And txtPCp.Text = "" Then
            MsgBox("Parameter C ist in Formel2-x gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        End If
        If InStr(1, fkt2, "(C)") > 0 And txtPCp.Text = "" Then
            MsgBox("Parameter C ist in Formel2-y gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        End If
        If InStr(1, fkt1, "(D)") > 0 And txtPDp.Text = "" Then
            MsgBox("Parameter D ist in Formel2-x gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        End If
        If InStr(1, fkt2, "(D)") > 0 And txtPDp.Text = "" Then
            MsgBox("Parameter D ist in Formel2-y gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        End If
        If InStr(1, fkt1, "(F)") > 0 And txtPFp.Text = "" Then
            MsgBox("Parameter F ist in Formel2-x gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        End If
        If InStr(1, fkt2, "(F)") > 0 And txtPFp.Text = "" Then
            MsgBox("Parameter F ist In Formel2-y gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        End If
        If InStr(1, fkt1, "(G)") > 0 And txtPGp.Text = "" Then
            MsgBox("Parameter G ist In Formel2-x gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        End If
        If InStr(1, fkt2, "(G)") > 0 And txtPGp.Text = "" Then
            MsgBox("Parameter G ist In Formel2-y gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        End If

        ' If either formula box is empty, nothing is drawn and only the wait label is hidden.
        If fkt1 <> "" And fkt2 <> "" Then

            ' Decimal commas in the parameter boxes are turned into dots and written back to the
            ' boxes, so that VBScript gets 1.5 rather than 1,5.
            txtPAp.Text = Replace(txtPAp.Text, ",", ".")
            txtPBp.Text = Replace(txtPBp.Text, ",", ".")
            txtPCp.Text = Replace(txtPCp.Text, ",", ".")
            txtPDp.Text = Replace(txtPDp.Text, ",", ".")
            txtPFp.Text = Replace(txtPFp.Text, ",", ".")
            txtPGp.Text = Replace(txtPGp.Text, ",", ".")

            fkt1 = MultiplikationszeichenEinfuegen(fkt1)
            fkt1 = Replace(fkt1, "(A)", "(" & txtPAp.Text & ")")
            fkt1 = Replace(fkt1, "(B)", "(" & txtPBp.Text & ")")
            fkt1 = Replace(fkt1, "(C)", "(" & txtPCp.Text & ")")
            fkt1 = Replace(fkt1, "(D)", "(" & txtPDp.Text & ")")
            fkt1 = Replace(fkt1, "(F)", "(" & txtPFp.Text & ")")
            fkt1 = Replace(fkt1, "(G)", "(" & txtPGp.Text & ")")
            ' (E) becomes Euler's number, which is why the checks above include no parameter E.
            fkt1 = Replace(fkt1, "(PI)", "(3.14159265358979)")
            fkt1 = Replace(fkt1, "(E)", "(2.71828182845905)")
            fkt1 = Replace(fkt1, ",", ".")

            fkt2 = MultiplikationszeichenEinfuegen(fkt2)
            fkt2 = Replace(fkt2, "(A)", "(" & txtPAp.Text & ")")
            fkt2 = Replace(fkt2, "(B)", "(" & txtPBp.Text & ")")
            fkt2 = Replace(fkt2, "(C)", "(" & txtPCp.Text & ")")
            fkt2 = Replace(fkt2, "(D)", "(" & txtPDp.Text & ")")
            fkt2 = Replace(fkt2, "(F)", "(" & txtPFp.Text & ")")
            fkt2 = Replace(fkt2, "(G)", "(" & txtPGp.Text & ")")
            fkt2 = Replace(fkt2, "(PI)", "(3.14159265358979)")
            fkt2 = Replace(fkt2, "(E)", "(2.71828182845905)")
            fkt2 = Replace(fkt2, ",", ".")

            lblWarten.Visible = True

            ' Drawing goes straight onto the label through CreateGraphics. It is not part of the
            ' label's own painting.
            pic = lblBG.CreateGraphics
            pen1 = New System.Drawing.Pen(System.Drawing.Color.Black)

            intervall = CInt(txtIntervall.Text)

            strichstaerke = CInt(txtStrich.Text)
            pen1.Width = strichstaerke

            ' The pen colour comes from lblF2p's background and the width from txtStrich.
            pen1.Color = lblF2p.BackColor
            ' With 1 in txtZ2p, z1 is about 6.2832. If cbf2 is checked, T runs from just above 0
            ' to 6.2832. Otherwise z1 is halved and T runs from -3.1416 to 3.1416.
            z1 = CDbl(txtZ2p.Text) * 2 * 3.14159265358979

            If cbf2.Checked = True Then
                anfang = 0.0000001
            Else
                z1 = z1 / 2
                anfang = z1 * (-1)
            End If
            ' The step is z1 / intervall. For example, 3.1416 with intervall 100 gives a step of
            ' about 0.0314, for about 201 samples.
            For t = anfang To z1 Step z1 / intervall
                ' Zero turns give a step of 0, with which the loop would never end: nothing is drawn.
                If z1 = 0 Then Exit For

                ' A Double turned into text follows the current culture and can come out with a
                ' decimal comma, so commas are replaced again here.
                value_str1 = Replace(fkt1, "(T)", "(" & t & ")")
                value_str2 = Replace(fkt2, "(T)", "(" & t & ")")
                value_str1 = Replace(value_str1, ",", ".")
                value_str2 = Replace(value_str2, ",", ".")
                ' z2 is the next sample, so each pass draws one segment from the point at t to the
                ' point at t + step.
                z2 = t + z1 / intervall

                value_str1n = Replace(fkt1, "(T)", "(" & z2 & ")")
                value_str2n = Replace(fkt2, "(T)", "(" & z2 & ")")
                value_str1n = Replace(value_str1n, ",", ".")
                value_str2n = Replace(value_str2n, ",", ".")

                ' a_x and a_y are 1 only while their formula is being evaluated, so FehlerX can
                ' tell which formula raised the error.
                a_x = 1
                fkt1x = myPoint.Eval(value_str1)
                ' Error 5 (invalid procedure call or argument), such as the square root of a
                ' negative number at this t, skips only this segment. Any other error leaves the
                ' loop.
                If Err.Number = 5 Then
                    GoTo weiter_1
                Else
                    If Err.Number > 0 Then
                        GoTo FehlerX
                    End If
                End If

                ' fkt1y holds the x formula at the next sample, not a y value. fkt2x and fkt2y
                ' hold the y formula at t and at the next sample.
                fkt1y = myPoint.Eval(value_str1n)
                If Err.Number = 5 Then
                    GoTo weiter_1
                Else
                    If Err.Number > 0 Then
                        GoTo FehlerX
                    End If
                End If
                a_x = 0

                a_y = 1
                fkt2x = myPoint.Eval(value_str2)
                If Err.Number = 5 Then
                    GoTo weiter_1
                Else
                    If Err.Number > 0 Then
                        GoTo FehlerX
                    End If
                End If

                fkt2y = myPoint.Eval(value_str2n)
                If Err.Number = 5 Then
                    GoTo weiter_1
                Else
                    If Err.Number > 0 Then
                        GoTo FehlerX
                    End If
                End If
                a_y = 0


                ' Only the y value at t is tested against the open range from txtIY1 to txtIY2.
                ' The segment's end point may lie outside that range.
                If fkt2x < CDbl(txtIY2.Text) And fkt2x > CDbl(txtIY1.Text) Then

                    ' ZEichnen

                    atr1 = 0 + (fkt1x - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) * 430
                    ' The x range maps linearly onto 430 pixels. For example, with txtIX1 = -10
                    ' and txtIX2 = 10, x = 0 gives (0 + 10) / 20 * 430 = 215.
                    atr2 = 0 + (fkt1y - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) * 430
                    ' Rows are counted downward from Y0, and the y range spans 430 pixels, so
                    ' larger y values give smaller rows.
                    yp1 = Y0 - (fkt2x * (430) / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text)))
                    yp2 = Y0 - (fkt2y * (430) / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text)))
                    ' The segment is drawn only if its start row lies strictly between 0 and 430.
                    If yp1 > 0 And yp1 < 430 Then pic.DrawLine(pen1, CInt(atr1), CInt(yp1), CInt(atr2), CInt(yp2))
                End If

weiter_1:
                ' ZEICHEN END
                a_x = 0
                a_y = 0
                ' Err has to be cleared here, because On Error Resume Next leaves it set.
                ' Otherwise the check after the next Eval would see the old error.
                Err.Number = 0
            Next t

        End If

        lblWarten.Visible = False

        Exit Sub

FehlerX:
        ' This part is reached only through the jumps in the loop, while the flag of the failing
        ' formula is still set. Segments already drawn stay on screen, and no further ones are
        ' drawn.
        If a_x = 1 Then
            MsgBox("Fehler im X-Teil der 2. Funktion" & vbNewLine & Err.Number, vbCritical)
            a_x = 0
            Err.Number = 0
        End If
        If a_y = 1 Then
            MsgBox("Fehler im Y-Teil der 2. Funktion" & vbNewLine & Err.Number, vbCritical)
            a_y = 0
            Err.Number = 0
        End If

        ' The wait label has to be hidden here as well, because this path skips the hide at the
        ' normal end.
        lblWarten.Visible = False

        ' This general message follows every jump to FehlerX, after the specific one.
        MsgBox("Allgemeiner Fehler", vbCritical)

    End Sub


End Class
