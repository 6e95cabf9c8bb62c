' Plots two more user-entered formulas onto the shared drawing label lblBG, one per button, and
' the two handlers run the same steps independently. A formula is upper-cased and checked for
' parameters whose text boxes are empty. It is then validated by Formeltest against Muster,
' rewritten by MultiplikationszeichenEinfuegen and written back to its text box, and constants and
' parameter values are substituted as text. The handler then steps x across the chosen interval,
' evaluates the formula at each sample and at the next one with a VBScript ScriptControl, and
' draws a line segment between them in the colour of the function's swatch label. Both handlers
' read the form's Y0 and Muster and use On Error Resume Next with explicit Err checks instead of
' exceptions.
Partial Public Class frmFunktionen
    Inherits System.Windows.Forms.Form

    Private Sub btF2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btF2.Click
        ' Every failing statement just continues, so the loop checks Err.Number itself after the
        ' two Eval calls.
        On Error Resume Next
        Dim i As Double, x1 As Double, y1 As Double, x2 As Double, y2 As Double, r As Integer, f As Double, g As Double
        Dim lngFehler As Integer

        Dim Formel As String, strFunktionZeile2 As String, strFunktionZeile22 As String
        Dim objScriptControl As New MSScriptControl.ScriptControl
        Dim strZeichenFeldKoordinaten1 As String, strZeichenFeldKoordinaten2 As String, strAlarm As String
        Dim xK As Double
        Dim objGr As System.Drawing.Graphics
        Dim Intervall As Integer
        Dim objPen As System.Drawing.Pen

        ' Upper-casing lets the "(A)" to "(G)", "(X)", "(PI)" and "(E)" placeholders match
        ' whatever case was typed; they are only recognised inside parentheses.
        Formel = UCase(txtFKT2.Text)
        objScriptControl.Language = "VBScript"
        ' Each parameter the formula uses must have a value, otherwise the handler stops before
        ' anything is drawn; E is not checked here because "(E)" is replaced by a constant.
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
            ' Commas become points before validation, so a decimal typed as "1,5" reaches
            ' Formeltest and VBScript as 1.5.
            Formel = Replace(Formel, ",", ".")
            strFunktionZeile2 = Formel
            ' Only the exact text "OK" lets plotting go on; any other result is shown in
            ' lblErgebnis and focus returns to the formula box.
            strAlarm = Formeltest(strFunktionZeile2, Muster)
            If strAlarm <> "OK" Then
                lblErgebnis.Text = strAlarm
                txtFKT2.Focus()
                Exit Sub
            Else
                Formel = MultiplikationszeichenEinfuegen(Formel)
                ' The text box is updated with the rewritten formula, so it shows the form that is
                ' actually plotted.
                txtFKT2.Text = Formel
                'Kommas wieder zurücksetzen
                Formel = Replace(Formel, ",", ".")
                Formel = Replace(Formel, "(PI)", "(3.14159265358979)")
                Formel = Replace(Formel, "(E)", "(2.71828182845905)")
                ' Parameter values are pasted in as text inside parentheses, for example A = "2,5"
                ' gives "(2,5)", which the final Replace turns into "(2.5)".
                Formel = Replace(Formel, "(A)", "(" & txtPA.Text & ")")
                Formel = Replace(Formel, "(B)", "(" & txtPB.Text & ")")
                Formel = Replace(Formel, "(C)", "(" & txtPC.Text & ")")
                Formel = Replace(Formel, "(D)", "(" & txtPD.Text & ")")
                Formel = Replace(Formel, "(F)", "(" & txtPF.Text & ")")
                Formel = Replace(Formel, "(G)", "(" & txtPG.Text & ")")
                Formel = Replace(Formel, ",", ".")

                lblWarten.Visible = True
                ' Drawing goes straight onto lblBG's surface; the Graphics and Pen are released
                ' after the loop or in ExitPath.
                objGr = lblBG.CreateGraphics
                objPen = New Pen(Color.Black)
                objPen.Width = CInt(txtStrich.Text)
                objPen.Color = lblF2.BackColor
                Intervall = CInt(txtIntervall.Text)
                ' Step example: IX1 = -10, IX2 = 10, Intervall = 400 gives a step of 0.05, so i
                ' runs from -10 towards 10 in about 400 segments.
                For i = CDbl(txtIX1.Text) To CDbl(txtIX2.Text) Step (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) / Intervall
                    ' CStr follows the current culture and may write "0,05"; swapping the comma
                    ' gives VBScript a decimal point. The second coordinate is the next sample, so
                    ' each segment joins two neighbouring samples.
                    strZeichenFeldKoordinaten1 = Replace(CStr(i), ",", ".")
                    strZeichenFeldKoordinaten2 = Replace(CStr(i + (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) / Intervall), ",", ".")

                    ' lngFehler is 1 only while this point is being evaluated, so ExitPath treats
                    ' a jump from here as an error in the formula.
                    lngFehler = 1
                    strFunktionZeile2 = Replace(Formel, "(X)", "(" & strZeichenFeldKoordinaten1 & ")")
                    strFunktionZeile22 = Replace(Formel, "(X)", "(" & strZeichenFeldKoordinaten2 & ")")
                    ' f is the value at i and g the value one step further on, so each inner
                    ' sample is evaluated twice: once as a start point and once as an end point.
                    f = objScriptControl.Eval(strFunktionZeile2)
                    g = objScriptControl.Eval(strFunktionZeile22)

                    ' Error 5 from VBScript (invalid argument, such as Sqr of a negative number)
                    ' skips only this point, leaving a gap. Any other error stops the plot and
                    ' reports it at ExitPath.
                    If Err().Number = 5 Then

                    ElseIf Err.Number > 0 Then
                        GoTo ExitPath

                    ElseIf f < CDbl(txtIY2.Text) And f > CDbl(txtIY1.Text) Then

                        ' Maps x onto 0 to 430 pixels: with IX1 = -10 and IX2 = 10, i = 0 gives 10
                        ' / 20 * 430 = 215.
                        xK = 0 + (i - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) * 430

                        x1 = CSng(xK)
                        ' Screen y grows downwards, so f is subtracted from Y0; with a y range of
                        ' 20, f = 2 lies 43 pixels above Y0.
                        y1 = Y0 - f * 430 / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text))

                        ' Only the start point is tested against the 0 to 430 area; the end point
                        ' computed from g is drawn wherever it falls.
                        If y1 > 0 And y1 < 430 Then
                            'Zeichnen der Verlängerung
                            objGr.DrawLine(objPen, CInt(xK), CInt(y1), CInt(0 + ((i + (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) / Intervall) - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) * 430), CInt(Y0 - g * 430 / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text))))
                        End If

                    End If
                    lngFehler = 0
                    ' Clearing Err means the next iteration's checks see only errors raised in
                    ' that iteration.
                    Err.Number = 0

                Next i
                objGr.Dispose()
                objPen.Dispose()
            End If
        End If
        lblWarten.Visible = False
        Exit Sub

ExitPath:
        ' Error 91 is reported as a registration problem with msscript.ocx; the handler then
        ' releases the drawing objects and hides the waiting label.
        If Err().Number = 91 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbCrLf & Err().Number)
            objGr.Dispose()
            objPen.Dispose()
            lblWarten.Visible = False
            Exit Sub
        ElseIf lngFehler = 1 Then
            ' Any other evaluation error is shown with its number and description before the plot
            ' is abandoned, leaving the segments drawn so far on screen.
            MsgBox("Fehler in der 2. Funktion" & vbCrLf & Err().Number & vbCrLf & Err.Description, MsgBoxStyle.Critical)
            lngFehler = 0
            Err.Number = 0
            objGr.Dispose()
            objPen.Dispose()
            lblWarten.Visible = False
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Same steps as btF2_Click, but for txtFKT3 and in lblF3's colour, with the end-point
    ''' coordinates computed into separate variables.
    ''' </summary>
    Private Sub btF3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btF3.Click
        On Error Resume Next
        Dim i As Double, x1 As Double, y1 As Double, x2 As Double, y2 As Double, r As Integer, f As Double, g As Double
        Dim lngFehler As Integer
        Dim Formel As String, strFunktionZeile2 As String, strFunktionZeile22 As String
        Dim objScriptControl As New MSScriptControl.ScriptControl
        Dim strZeichenFeldKoordinaten1 As String, strZeichenFeldKoordinaten2 As String, strAlarm As String
        Dim xK As Double
        Dim objGr As System.Drawing.Graphics
        Dim Intervall As Integer
        Dim objPen As System.Drawing.Pen

        Formel = UCase(txtFKT3.Text)
        objScriptControl.Language = "VBScript"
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
            strFunktionZeile2 = Formel
            ' A failed check writes its message to lblErgebnis and returns focus to txtFKT3.
            strAlarm = Formeltest(strFunktionZeile2, Muster)
            If strAlarm <> "OK" Then
                lblErgebnis.Text = strAlarm
                txtFKT3.Focus()
                Exit Sub
            Else
                Formel = MultiplikationszeichenEinfuegen(Formel)
                txtFKT3.Text = Formel
                'Kommas wieder zurücksetzen
                Formel = Replace(Formel, ",", ".")
                Formel = Replace(Formel, "(PI)", "(3.14159265358979)")
                Formel = Replace(Formel, "(E)", "(2.71828182845905)")
                Formel = Replace(Formel, "(A)", "(" & txtPA.Text & ")")
                Formel = Replace(Formel, "(B)", "(" & txtPB.Text & ")")
                Formel = Replace(Formel, "(C)", "(" & txtPC.Text & ")")
                Formel = Replace(Formel, "(D)", "(" & txtPD.Text & ")")
                Formel = Replace(Formel, "(F)", "(" & txtPF.Text & ")")
                Formel = Replace(Formel, "(G)", "(" & txtPG.Text & ")")
                ' The final comma swap also covers parameter values typed with a decimal comma.
                Formel = Replace(Formel, ",", ".")

                lblWarten.Visible = True
                objGr = lblBG.CreateGraphics
                objPen = New Pen(Color.Black)
                objPen.Width = CInt(txtStrich.Text)
                ' The pen colour is taken from the third function's swatch label, so the curves on
                ' lblBG can be told apart.
                objPen.Color = lblF3.BackColor
                Intervall = CInt(txtIntervall.Text)
                For i = CDbl(txtIX1.Text) To CDbl(txtIX2.Text) Step (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) / Intervall
                    strZeichenFeldKoordinaten1 = Replace(CStr(i), ",", ".")
                    strZeichenFeldKoordinaten2 = Replace(CStr(i + (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) / Intervall), ",", ".")

                    lngFehler = 1
                    strFunktionZeile2 = Replace(Formel, "(X)", "(" & strZeichenFeldKoordinaten1 & ")")
                    strFunktionZeile22 = Replace(Formel, "(X)", "(" & strZeichenFeldKoordinaten2 & ")")
                    ' Both Eval results come from the same ScriptControl instance, created anew
                    ' each time this handler runs.
                    f = objScriptControl.Eval(strFunktionZeile2)
                    g = objScriptControl.Eval(strFunktionZeile22)

                    ' Error 5 skips the point. Other errors end the plot at ExitPath.
                    If Err().Number = 5 Then

                    ElseIf Err.Number > 0 Then
                        GoTo ExitPath

                    ElseIf f < CDbl(txtIY2.Text) And f > CDbl(txtIY1.Text) Then

                        ' Same x mapping as in btF2_Click; x2 lies one step to the right, for
                        ' example a step of 0.05 over a width of 20 adds 430 * 0.05 / 20, about
                        ' 1.08 pixels.
                        x1 = 0 + (i - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) * 430
                        x2 = 0 + ((i + (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) / Intervall) - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) * 430
                        y1 = Y0 - f * 430 / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text))
                        ' g is scaled like f, so a y range of 20 maps each unit to 21.5 pixels.
                        y2 = Y0 - g * 430 / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text))

                        ' As in the second function, only y1 is range-checked before the segment
                        ' is drawn.
                        If y1 > 0 And y1 < 430 Then
                            'Zeichnen der Verlängerung
                            objGr.DrawLine(objPen, CInt(x1), CInt(y1), CInt(x2), CInt(y2))
                        End If

                    End If
                    lngFehler = 0
                    ' Resetting Err lets error 5 at one sample leave a gap without stopping later
                    ' samples.
                    Err.Number = 0

                Next i
                objGr.Dispose()
                objPen.Dispose()

            End If
        End If
        lblWarten.Visible = False
        Exit Sub

ExitPath:
        ' Error 91 gets its own message about msscript.ocx registration.
        If Err().Number = 91 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbCrLf & Err().Number)
            objGr.Dispose()
            objPen.Dispose()
            lblWarten.Visible = False
            Exit Sub
        ElseIf lngFehler = 1 Then
            ' The message names the third function so the user knows which formula box to correct.
            MsgBox("Fehler in der 3. Funktion" & vbCrLf & Err().Number & vbCrLf & Err.Description, MsgBoxStyle.Critical)
            lngFehler = 0
            Err.Number = 0
            objGr.Dispose()
            objPen.Dispose()
            lblWarten.Visible = False
            Exit Sub
        End If
    End Sub

End Class
