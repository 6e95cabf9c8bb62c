' Plots the fourth and fifth user-entered formulas as line segments on the surface of lblBG. Each
' handler uppercases its formula and stops if a parenthesized parameter A, B, C, D, F or G is used
' while its box is empty. It then validates the formula with modMain.Formeltest, rewrites it with
' MultiplikationszeichenEinfuegen and pastes in constants and parameter values as text. Next it
' steps x across the interval, evaluates the formula at x and at the next x with a VBScript
' ScriptControl, and scales each pair into a 430-pixel square. Both handlers read the shared
' parameter, interval, line-width and axis boxes. Errors are handled through On Error Resume Next
' and Err.Number checks.
Partial Public Class frmFunktionen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the formula from txtFKT4 in the colour of lblF4. An error 5 during evaluation skips
    ''' only that x step, while any other evaluation error jumps to Fehler1 and ends the plot.
    ''' </summary>
    Private Sub btF4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btF4.Click
        ' Under Resume Next a failing statement is skipped and execution goes on, so a failure is
        ' only noticed where Err.Number is checked, which in the loop happens after both Eval
        ' calls.
        On Error Resume Next

        Dim F, G As Double
        Dim ErrLevel As Integer
        Dim Formel As String
        Dim Formel1 As String
        Dim Formel2 As String
        Dim Formeltest As String

        'Für Bezug der Funktion zu Parametern
        Dim objSC As MSScriptControl.ScriptControl
        Dim objSCID As New Guid("0E59F1D5-1FBE-11D0-8FF2-00A0D10038BC")
        objSC = New MSScriptControl.ScriptControl

        Dim SCXWert1 As String, SCXWert2 As String
        Dim Startpunkt As Double
        Dim Intervall As Integer
        Dim GrafX1, GrafX2, GrafY1, GrafY2 As Double

        Dim GrafikObjekt As System.Drawing.Graphics
        Dim blueStrich As System.Drawing.Pen = New System.Drawing.Pen(System.Drawing.Color.Black)

        ' Uppercasing lets the later placeholder replacements match regardless of case, e.g. "(x)"
        ' is treated like "(X)".
        Formel = UCase(txtFKT4.Text)
        'komplett eingelesene Formel in Formel1 übertragen
        objSC.Language = "VBScript"
        ' Only a parameter written in parentheses is detected here and substituted below, so a
        ' bare A is neither checked nor replaced; each failed check exits before anything is
        ' drawn.
        If InStr(1, Formel, "(A)") > 0 And txtPA.Text = "" Then
            MsgBox("Parameter A ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, Formel, "(B)") > 0 And txtPB.Text = "" Then
            MsgBox("Parameter B ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, Formel, "(C)") > 0 And txtPC.Text = "" Then
            MsgBox("Parameter C ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, Formel, "(D)") > 0 And txtPD.Text = "" Then
            MsgBox("Parameter D ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, Formel, "(F)") > 0 And txtPF.Text = "" Then
            MsgBox("Parameter F ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, Formel, "(G)") > 0 And txtPG.Text = "" Then
            MsgBox("Parameter G ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Formel <> "" Then

            ' VBScript expects a decimal point, so "2,5*(X)" becomes "2.5*(X)".
            Formel = Replace(Formel, ",", ".")

            Formel1 = Formel
            ' Any result other than "OK" is shown as text in lblErgebnis, and focus goes back to
            ' the formula box so the user can correct it.
            Formeltest = modMain.Formeltest(Formel1, Muster)
            If Formeltest <> "OK" Then
                lblErgebnis.Text = Formeltest
                txtFKT4.Focus()
                Exit Sub
            End If

            Formel = MultiplikationszeichenEinfuegen(Formel)
            ' The rewritten formula is written back so the box shows exactly what gets plotted.
            txtFKT4.Text = Formel

            Formel = Replace(Formel, ",", ".")
            ' Substitution is purely textual: each placeholder becomes a parenthesized number,
            ' e.g. "(A)" with txtPA = "3" becomes "(3)".
            Formel = Replace(Formel, "(PI)", "(3.14159265358979)")
            Formel = Replace(Formel, "(E)", "(2.71828182845905)")
            Formel = Replace(Formel, "(A)", "(" & txtPA.Text & ")")
            Formel = Replace(Formel, "(B)", "(" & txtPB.Text & ")")
            Formel = Replace(Formel, "(C)", "(" & txtPC.Text & ")")
            Formel = Replace(Formel, "(D)", "(" & txtPD.Text & ")")
            Formel = Replace(Formel, "(F)", "(" & txtPF.Text & ")")
            Formel = Replace(Formel, "(G)", "(" & txtPG.Text & ")")
            ' Repeated after substitution because the parameter boxes may hold decimal commas,
            ' e.g. "2,5" ends up as "(2.5)".
            Formel = Replace(Formel, ",", ".")

            lblWarten.Visible = True

            GrafikObjekt = lblBG.CreateGraphics
            ' If txtStrich is not a number, Resume Next skips this assignment and the pen keeps
            ' its default width of 1.
            blueStrich.Width = CInt(txtStrich.Text)
            blueStrich.Color = lblF4.BackColor

            ' Intervall is the number of steps between the interval ends.
            Intervall = txtIntervall.Text

            ' The step is (end - start) / Intervall; for instance -10 to 10 with 200 steps gives a
            ' step of 0.1.
            For Startpunkt = txtIX1.Text To txtIX2.Text Step (txtIX2.Text - txtIX1.Text) / Intervall
                SCXWert1 = Replace(CStr(Startpunkt), ",", ".")
                ' The second x is one step ahead, so each pass draws the segment from x to x +
                ' step. CStr follows the current culture, hence the comma replacement.
                SCXWert2 = Replace(CStr(Startpunkt + (((txtIX2.Text) - (txtIX1.Text)) / Intervall)), ",", ".")
                ErrLevel = 1
                ' Formel1 is reused here to hold the formula with this step's x value pasted in.
                Formel1 = Replace(Formel, "(X)", "(" & SCXWert1 & ")")
                Formel2 = Replace(Formel, "(X)", "(" & SCXWert2 & ")")
                F = objSC.Eval(Formel1)
                G = objSC.Eval(Formel2)

                ' Error 5 is an invalid procedure call or argument, such as a square root of a
                ' negative number. Jumping to fehler leaves a gap in the curve instead of
                ' aborting.
                If Err.Number = 5 Then
                    GoTo fehler
                ElseIf Err.Number > 0 Then
                    GoTo Fehler1
                Else
                    'Unterspringen von None-Values (Grenzwerte)
                    If F < (txtIY2.Text) And F > (txtIY1.Text) Then
                        ' Maps x linearly onto 0 to 430 pixels; with x from -10 to 10, x = 0 gives
                        ' (0 + 10) / 20 * 430 = 215.
                        GrafX1 = 0 + (Startpunkt - (txtIX1.Text)) / ((txtIX2.Text) - txtIX1.Text) * 430
                        GrafX2 = 0 + ((Startpunkt + (((txtIX2.Text) - (txtIX1.Text)) / Intervall)) - txtIX1.Text) / ((txtIX2.Text) - txtIX1.Text) * 430
                        ' Pixel rows grow downward, so the scaled value is subtracted from Y0;
                        ' with y from -5 to 5, F = 1 gives Y0 - 43.
                        GrafY1 = Y0 - (F * 430 / ((txtIY2.Text) - (txtIY1.Text)))
                        GrafY2 = Y0 - (G * 430 / ((txtIY2.Text) - (txtIY1.Text)))
                        'Korrektur der Wertikalen unstetigen Linien z.B. 1/x
                        If GrafY1 > 0 And GrafY1 < 430 Then
                            GrafikObjekt.DrawLine(blueStrich, CInt(GrafX1), CInt(GrafY1), CInt(GrafX2), CInt(GrafY2))
                        End If
                    End If
                End If
' Reached both after a normal step and from the error-5 jump; clearing Err ensures the next step's
' check sees only its own errors.
fehler:
                ErrLevel = 0
                Err.Number = 0
            Next
            GrafikObjekt.Dispose()
        End If
        blueStrich.Dispose()
        lblWarten.Visible = False
        Exit Sub
        'Fehlertexte
Fehler1:
        ' Error 91 (object variable not set) is reported as a failed registration of the script
        ' control.
        If Err.Number = 91 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbCrLf & Err.Number)
            lblWarten.Visible = False
            GrafikObjekt.Dispose()
            blueStrich.Dispose()
            Exit Sub
        End If

        ' ErrLevel is set to 1 just before the Eval calls, so this message covers errors raised
        ' during evaluation.
        If ErrLevel = 1 Then
            MsgBox("Fehler in der 4. Funktion" & vbCrLf & Err.Number & vbCrLf & Err.Description, MsgBoxStyle.Critical)
            ErrLevel = 0
            Err.Number = 0
            lblWarten.Visible = False
        End If
        GrafikObjekt.Dispose()
        blueStrich.Dispose()
    End Sub

    ''' <summary>
    ''' Same procedure as btF4_Click, but for txtFKT5, the colour of lblF5 and the message for the
    ''' 5th function; changes to one handler need to be mirrored in the other.
    ''' </summary>
    Private Sub btF5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btF5.Click
        On Error Resume Next

        Dim F, G As Double
        Dim ErrLevel As Integer
        Dim Formel As String
        Dim Formel1 As String
        Dim Formel2 As String
        Dim Formeltest As String

        'Für Bezug der Funktion zu Parametern
        Dim objSC As MSScriptControl.ScriptControl
        Dim objSCID As New Guid("0E59F1D5-1FBE-11D0-8FF2-00A0D10038BC")
        objSC = New MSScriptControl.ScriptControl

        Dim SCXWert1 As String, SCXWert2 As String
        Dim Startpunkt As Double
        Dim Intervall As Integer
        Dim GrafX1, GrafX2, GrafY1, GrafY2 As Double

        Dim GrafikObjekt As System.Drawing.Graphics
        Dim blueStrich As System.Drawing.Pen = New System.Drawing.Pen(System.Drawing.Color.Black)

        Formel = UCase(txtFKT5.Text)
        'komplett eingelesene Formel in Formel1 übertragen
        objSC.Language = "VBScript"
        If InStr(1, Formel, "(A)") > 0 And txtPA.Text = "" Then
            MsgBox("Parameter A ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, Formel, "(B)") > 0 And txtPB.Text = "" Then
            MsgBox("Parameter B ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, Formel, "(C)") > 0 And txtPC.Text = "" Then
            MsgBox("Parameter C ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, Formel, "(D)") > 0 And txtPD.Text = "" Then
            MsgBox("Parameter D ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, Formel, "(F)") > 0 And txtPF.Text = "" Then
            MsgBox("Parameter F ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, Formel, "(G)") > 0 And txtPG.Text = "" Then
            MsgBox("Parameter G ist gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Formel <> "" Then

            Formel = Replace(Formel, ",", ".")

            Formel1 = Formel
            Formeltest = modMain.Formeltest(Formel1, Muster)
            If Formeltest <> "OK" Then
                lblErgebnis.Text = Formeltest
                txtFKT5.Focus()
                Exit Sub
            End If

            Formel = MultiplikationszeichenEinfuegen(Formel)
            txtFKT5.Text = Formel

            Formel = Replace(Formel, ",", ".")
            Formel = Replace(Formel, "(PI)", "(3.14159265358979)")
            Formel = Replace(Formel, "(E)", "(2.71828182845905)")
            Formel = Replace(Formel, "(A)", "(" & txtPA.Text & ")")
            Formel = Replace(Formel, "(B)", "(" & txtPB.Text & ")")
            Formel = Replace(Formel, "(C)", "(" & txtPC.Text & ")")
            Formel = Replace(Formel, "(D)", "(" & txtPD.Text & ")")
            Formel = Replace(Formel, "(F)", "(" & txtPF.Text & ")")
            Formel = Replace(Formel, "(G)", "(" & txtPG.Text & ")")
            Formel = Replace(Formel, ",", ".")

            lblWarten.Visible = True

            GrafikObjekt = lblBG.CreateGraphics
            blueStrich.Width = CInt(txtStrich.Text)
            ' The pen colour comes from lblF5's background, which links this curve's colour to
            ' that label.
            blueStrich.Color = lblF5.BackColor

            Intervall = txtIntervall.Text

            For Startpunkt = txtIX1.Text To txtIX2.Text Step (txtIX2.Text - txtIX1.Text) / Intervall
                SCXWert1 = Replace(CStr(Startpunkt), ",", ".")
                SCXWert2 = Replace(CStr(Startpunkt + (((txtIX2.Text) - (txtIX1.Text)) / Intervall)), ",", ".")
                ErrLevel = 1
                Formel1 = Replace(Formel, "(X)", "(" & SCXWert1 & ")")
                Formel2 = Replace(Formel, "(X)", "(" & SCXWert2 & ")")
                F = objSC.Eval(Formel1)
                G = objSC.Eval(Formel2)

                If Err.Number = 5 Then
                    GoTo fehler
                ElseIf Err.Number > 0 Then
                    GoTo Fehler1
                Else
                    'Unterspringen von None-Values (Grenzwerte)
                    If F < (txtIY2.Text) And F > (txtIY1.Text) Then
                        GrafX1 = 0 + (Startpunkt - (txtIX1.Text)) / ((txtIX2.Text) - txtIX1.Text) * 430
                        GrafX2 = 0 + ((Startpunkt + (((txtIX2.Text) - (txtIX1.Text)) / Intervall)) - txtIX1.Text) / ((txtIX2.Text) - txtIX1.Text) * 430
                        GrafY1 = Y0 - (F * 430 / ((txtIY2.Text) - (txtIY1.Text)))
                        GrafY2 = Y0 - (G * 430 / ((txtIY2.Text) - (txtIY1.Text)))
                        'Korrektur der Wertikalen unstetigen Linien z.B. 1/x
                        If GrafY1 > 0 And GrafY1 < 430 Then
                            GrafikObjekt.DrawLine(blueStrich, CInt(GrafX1), CInt(GrafY1), CInt(GrafX2), CInt(GrafY2))
                        End If
                    End If
                End If
' Clears the error state so the next step's Err.Number check starts from zero.
fehler:
                ErrLevel = 0
                Err.Number = 0
            Next
            GrafikObjekt.Dispose()
        End If
        blueStrich.Dispose()
        lblWarten.Visible = False
        Exit Sub
        'Fehlertexte
Fehler1:
        If Err.Number = 91 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbCrLf & Err.Number)
            lblWarten.Visible = False
            GrafikObjekt.Dispose()
            blueStrich.Dispose()
            Exit Sub
        End If

        If ErrLevel = 1 Then
            ' Shows the error number and description for a failure while evaluating the fifth
            ' formula, then hides the waiting label.
            MsgBox("Fehler in der 5. Funktion" & vbCrLf & Err.Number & vbCrLf & Err.Description, MsgBoxStyle.Critical)
            ErrLevel = 0
            Err.Number = 0
            lblWarten.Visible = False
        End If
        GrafikObjekt.Dispose()
        blueStrich.Dispose()
    End Sub

End Class
