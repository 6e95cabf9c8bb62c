' Handles the plot window of the curve-sketching form. Editing the top y bound, resetting and
' right-click zooming all rewrite the four bound text boxes and then redraw through
' btHilfslinien_Click. btF1_Click and btF2_Click sample a formula through a VBScript ScriptControl
' and draw it as line segments on lblBG. Pixel maths assumes a 430 by 430 drawing area, and
' bounds, axis steps (txtXA, txtYA) and the zoom label are read back from text boxes on every
' call. bolReset and bolZoom are raised while code rewrites the bounds, so that txtIY2_TextChanged
' skips redrawing on half-updated values.
Imports System.Math
Partial Public Class frmKurvendiskussion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Redraws when the top y bound is edited. A lone "," or "-," is expanded to "0," or "-0,".
    ''' That assignment raises this event again, which then takes the redraw branch once all four
    ''' bounds are non-empty.
    ''' </summary>
    Private Sub txtIY2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIY2.TextChanged
        If bolReset Then Exit Sub
        If bolZoom = 1 Then Exit Sub
        If txtIY2.Text = "," Then
            txtIY2.Text = "0,"
        ElseIf txtIY2.Text = "-," Then
            txtIY2.Text = "-0,"
        ElseIf txtIX1.Text = "" Or txtIX2.Text = "" Or txtIY1.Text = "" Or txtIY2.Text = "" Then
            Exit Sub
        Else
            ' btHilfslinien_Click is called twice in a row here, as in every redraw in this file.
            Call btHilfslinien_Click(sender, e)
            Call btHilfslinien_Click(sender, e)
            bolRefresh = False
        End If
    End Sub
    ''' <summary>
    ''' Restores the default window of -10..10 on both axes with axis step 1. bolReset keeps
    ''' txtIY2_TextChanged from redrawing while the bounds are rewritten. The grid is then redrawn
    ''' once, the zoom label is reset to 1 and function 1 is replotted.
    ''' </summary>
    Private Sub btReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btReset.Click
        bolReset = True
        txtIX1.Text = "-10"
        txtIX2.Text = "10"
        txtIY1.Text = "-10"
        txtIY2.Text = "10"
        txtXA.Text = "1"
        txtYA.Text = "1"
        Call btHilfslinien_Click(sender, e)
        Call btHilfslinien_Click(sender, e)
        lblZoom.Text = "1"
        bolReset = False

        Call btF1_Click(sender, e)

    End Sub
    ''' <summary>
    ''' Redraws through btHilfslinien_Click and empties the point readout in lblPo.
    ''' </summary>
    Private Sub btCFkt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCFkt.Click
        Call btHilfslinien_Click(sender, e)
        Call btHilfslinien_Click(sender, e)
        lblPo.Text = ""
    End Sub
    ''' <summary>
    ''' A left click shows the function-space coordinates under the cursor, and a right click zooms
    ''' in around that point. Any runtime error, such as a non-numeric bound, jumps to Fehler, which
    ''' ends the handler without a message.
    ''' </summary>
    Private Sub lblBG_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblBG.MouseDown
        On Error GoTo Fehler
        Dim dblWindowX As Double

        Dim dblWindowY As Double
        Dim dblMausPosX As Double
        Dim dblMausPosY As Double
        Dim dblMausFktX As Double
        Dim dblMausFktY As Double
        Dim dblXU1 As Double
        Dim dblXO1 As Double
        Dim dblYU1 As Double
        Dim dblYO1 As Double
        Dim dblHX As Double
        Dim dblHY As Double
        Dim intNachkomma As Integer
        Dim dblRundW As Double
        Dim dblRundWY As Double
        Dim dblRundX As Double
        Dim dblRundX10 As Double
        Dim dblRundY As Double

        If e.Button = MouseButtons.Left Then
            dblMausPosX = e.X
            dblMausPosY = e.Y
            dblXU1 = txtIX1.Text
            dblXO1 = txtIX2.Text
            dblYU1 = txtIY1.Text
            dblYO1 = txtIY2.Text
            dblWindowX = (dblXO1 - dblXU1)
            dblWindowY = (dblYO1 - dblYU1)
            dblHX = dblXU1 + ((dblXO1 - dblXU1) / 2)
            dblHY = dblYU1 + ((dblYO1 - dblYU1) / 2)
            ' Maps the pixel to the window for a 430-pixel plot area, with y flipped because pixel
            ' rows grow downwards. Example: bounds -10..10 and e.X = 215 give 20*215/430 - 10 = 0.
            dblMausFktX = Math.Round(dblWindowX * dblMausPosX / 430 + dblXU1, 8)
            dblMausFktY = Math.Round(dblYO1 - dblWindowY * dblMausPosY / 430, 8)
            ' The number of decimals grows with the zoom: zoom 1 gives log10(1)+1 = 1 and zoom 100
            ' gives 3. Assigning the Double to an Integer rounds it.
            intNachkomma = Log(lblZoom.Text) / Log(10) + 1
            lblPo.Text = "Po1( " & Math.Round(dblMausFktX, intNachkomma) & " ; " & Math.Round(dblMausFktY, intNachkomma) & " )"
        End If
        If e.Button = MouseButtons.Right Then
            ' bolZoom = 1 stops txtIY2_TextChanged from redrawing while the four bounds are
            ' rewritten below.
            bolZoom = 1
            dblMausPosX = e.X
            dblMausPosY = e.Y
            dblXU1 = txtIX1.Text
            dblXO1 = txtIX2.Text
            dblYU1 = txtIY1.Text
            dblYO1 = txtIY2.Text
            dblWindowX = (dblXO1 - dblXU1)
            dblWindowY = (dblYO1 - dblYU1)
            dblHX = dblXU1 + ((dblXO1 - dblXU1) / 2)
            dblHY = dblYU1 + ((dblYO1 - dblYU1) / 2)
            dblMausFktX = dblWindowX * dblMausPosX / 430 + dblXU1
            dblMausFktY = dblYO1 - dblWindowY * dblMausPosY / 430
            dblRundX = txtXA.Text
            dblRundY = txtYA.Text
            ' Precision follows the current x step: step 1 gives 1 decimal, step 0.1 gives 2, and
            ' step 10 gives 0 after the clamp.
            intNachkomma = (1 - Log(dblRundX) / Log(10))
            If intNachkomma < 0 Then intNachkomma = 0
            lblPo.Text = "Po1( " & Math.Round(dblMausFktX, intNachkomma) & " ; " & Math.Round(dblMausFktY, intNachkomma) & " )"
            ' Zooming stops once either step falls below 0.00001. bolZoom is cleared before
            ' leaving so that later edits redraw again.
            If dblRundX < 0.00001 Or dblRundY < 0.00001 Then
                MsgBox("Vorgang abgebrochen!" & vbCrLf & "Eine weitere Vergrößerung macht keinen Sinn.", MsgBoxStyle.Information)
                bolZoom = 0
                Exit Sub
            End If
            If intNachkomma <> 0 Then
                dblRundW = Math.Round(dblMausFktX, intNachkomma)
                dblRundWY = Math.Round(dblMausFktY, intNachkomma)
            Else
                dblRundW = Math.Round(dblMausFktX, 0)
                dblRundWY = Math.Round(dblMausFktY, 0)
            End If
            dblRundX10 = dblRundX / 10
            ' Both branches give the same new x window, RundW - RundX to RundW + RundX: twice the
            ' old step wide and centred on the rounded click point. The step is then divided by
            ' ten. Example: bounds -10..10, step 1 and e.X = 100 give x = -5.3488..., rounded to
            ' -5.3, so the new window is -6.3..-4.3 with step 0.1.
            If dblRundW > dblMausFktX Then
                dblXO1 = dblRundW + dblRundX
                dblXU1 = dblXO1 - (2 * dblRundX)
                txtXA.Text = dblRundX / 10
                txtIX1.Text = dblXU1
                txtIX2.Text = dblXO1
            Else
                dblXU1 = dblRundW - dblRundX
                dblXO1 = dblXU1 + (2 * dblRundX)
                txtXA.Text = dblRundX / 10
                txtIX1.Text = dblXU1
                txtIX2.Text = dblXO1
            End If
            ' The y window is rebuilt in the same way from the rounded y and the y step in txtYA.
            If dblRundWY > dblMausFktY Then
                dblYO1 = dblRundWY + dblRundY
                dblYU1 = dblYO1 - (2 * dblRundY)
                txtYA.Text = dblRundY / 10
                txtIY1.Text = dblYU1
                txtIY2.Text = dblYO1
            Else
                dblYU1 = dblRundWY - dblRundY
                dblYO1 = dblYU1 + (2 * dblRundY)
                txtYA.Text = dblRundY / 10
                txtIY1.Text = dblYU1
                txtIY2.Text = dblYO1
            End If
            ' The redraw happens only after bolZoom is cleared. Function 1 is then replotted and
            ' the zoom shown as the reciprocal of the new x step, so step 0.1 shows 10.
            bolZoom = 0
            Call btHilfslinien_Click(sender, e)
            Call btHilfslinien_Click(sender, e)
            Call btF1_Click(sender, e)
            lblZoom.Text = Format(1 / CDbl(Me.txtXA.Text), "#,##0")
        End If
        Exit Sub
Fehler:
    End Sub
    ''' <summary>
    ''' Evaluates the formula in txtF at the single x value in txtX and shows the result in
    ''' lblErgebnis. The formula is uppercased and its commas turned into dots before Formeltest
    ''' checks it against Muster. Only an "OK" result lets evaluation go on.
    ''' </summary>
    Private Sub btGleich_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGleich.Click
        On Error GoTo FEHLFKT

        Dim strFehlerB As String

        Dim sc As New MSScriptControl.ScriptControl
        Dim strFormel As String
        Dim strFormelTest As String
        sc.Language = "VBScript"
        strFormel = UCase(txtF.Text)
        strFormel = Replace(strFormel, ",", ".")
        strFormelTest = strFormel
        strFehlerB = Formeltest(strFormelTest, Muster)
        If strFehlerB <> "OK" Then
            lblErgebnis.Text = strFehlerB
            txtF.Focus()
            Exit Sub
        End If

        strFormel = MultiplikationszeichenEinfuegen(strFormel)
        ' Only the parenthesised forms (PI), (E) and (X) are replaced, so each substitution keeps
        ' its parentheses and a negative x stays grouped. For example, X = -2 turns "(X)^2" into
        ' "(-2)^2".
        strFormel = Replace(strFormel, "(PI)", "(3.14159265358979)")
        strFormel = Replace(strFormel, "(E)", "(2.71828182845905)")
        ' Commas in txtX are converted in the text box itself, because VBScript expects a dot as
        ' decimal separator.
        txtX.Text = Replace(txtX.Text, ",", ".")
        strFormel = Replace(strFormel, "(X)", "(" & txtX.Text & ")")
        If strFormel = "" Then
            lblErgebnis.Text = "Eingabefeld ist leer"
            Exit Sub
        Else
            lblErgebnis.Text = sc.Eval(strFormel)
            txtF.Focus()
            Exit Sub
        End If
FEHLFKT:
        ' Error 91 is reported as a ScriptControl registration problem; any other error shows
        ' ERROR in the result label.
        If Err.Number = 91 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbCrLf & Err.Number)
            Exit Sub
        End If

        lblErgebnis.Text = "ERROR"
        txtF.Focus()
    End Sub
    ''' <summary>
    ''' Replots each function box that holds text; the auxiliary equation is drawn through
    ''' btF5_Click.
    ''' </summary>
    Private Sub btAlleZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAlleZ.Click
        If txtFKT1.Text <> "" Then btF1_Click(sender, e)
        If txtFKT2.Text <> "" Then btF2_Click(sender, e)
        If txtFKT3.Text <> "" Then btF3_Click(sender, e)
        If txtFKT4.Text <> "" Then btF4_Click(sender, e)
        If txtHilfsgleichung.Text <> "" Then btF5_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Plots the formula in txtFKT1 over the current x window as intIntervall straight segments,
    ''' each joining the values at x and at x plus one step. It uses the pen width from txtStrich
    ''' and the colour of lblF1. The normalised formula, with multiplication signs inserted, is
    ''' written back to txtFKT1.
    ''' </summary>
    Private Sub btF1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btF1.Click
        On Error GoTo FehlerUnd91
        Dim dblY1 As Double
        Dim dblY2 As Double
        Dim dblSY10 As Double
        Dim dblSY20 As Double
        Dim dblSY1 As Double
        Dim dblSY2 As Double
        Dim strFehlerB As String
        Dim dblXI As Double


        Dim sc As New MSScriptControl.ScriptControl
        Dim strFormel As String
        Dim strXVARI As String
        Dim strXVARI2 As String
        Dim strFormelX1 As String
        Dim strFormelX2 As String

        Dim intBremse As Integer
        Dim grafikdaten As Graphics
        Dim Stift1 As Pen
        Dim intIntervall As Integer

        strFormel = UCase(txtFKT1.Text)
        sc.Language = "VBScript"

        If strFormel <> "" Then 'Nur wenn eine Funktion drin ist zeichnen
            strFormel = Replace(strFormel, ",", ".")
            strFormelX1 = strFormel
            strFehlerB = Formeltest(strFormelX1, Muster)
            If strFehlerB <> "OK" Then
                lblErgebnis.Text = strFehlerB
                txtFKT1.Focus()
                Exit Sub
            End If

            strFormel = MultiplikationszeichenEinfuegen(strFormel)
            txtFKT1.Text = strFormel
            strFormel = Replace(strFormel, ",", ".")
            strFormel = Replace(strFormel, "(PI)", "(3.14159265358979)")
            strFormel = Replace(strFormel, "(E)", "(2.71828182845905)")
            strFormel = Replace(strFormel, ",", ".")

            grafikdaten = Me.lblBG.CreateGraphics()
            Stift1 = New Pen(System.Drawing.Color.Black)

            Stift1.Width = CInt(Me.txtStrich.Text)
            Stift1.Color = Me.lblF1.BackColor

            intIntervall = CInt(Me.txtIntervall.Text)

            ' The step is the window width divided by intIntervall. Bounds -10..10 with 100
            ' intervals give steps of 0.2, so the first segment spans pixel columns 0 to 4.3,
            ' which CInt turns into 4.
            For dblXI = txtIX1.Text To txtIX2.Text Step ((txtIX2.Text - txtIX1.Text) / intIntervall)
                ' CStr uses the current culture, so a decimal comma is swapped for the dot
                ' VBScript needs.
                strXVARI = Replace(CStr(dblXI), ",", ".")
                strXVARI2 = Replace(CStr(dblXI + ((txtIX2.Text - txtIX1.Text) / intIntervall)), ",", ".")
                ' intBremse = 1 marks that an error came from inside the loop, so the handler
                ' knows the graphics object and pen exist and disposes them.
                intBremse = 1
                ' From here errors no longer jump and are checked after both Eval calls. Error 5
                ' leaves that segment out; any other error goes to the handler and stops plotting.
                On Error Resume Next
                strFormelX1 = Replace(strFormel, "(X)", "(" & strXVARI & ")")
                strFormelX2 = Replace(strFormel, "(X)", "(" & strXVARI2 & ")")
                dblY1 = sc.Eval(strFormelX1)
                dblY2 = sc.Eval(strFormelX2)

                If Err.Number = 5 Then
                ElseIf Err.Number > 0 Then
                    GoTo FehlerUnd91
                ElseIf dblY1 < CDbl(txtIY2.Text) And dblY1 > CDbl(txtIY1.Text) Then
                    dblSY10 = 0 + (((dblXI - CDbl(txtIX1.Text)) / ((CDbl(txtIX2.Text) - CDbl(txtIX1.Text)))) * 430)
                    dblSY20 = 0 + (((dblXI + (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) / intIntervall - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text))) * 430)
                    ' Pixel rows are offset from Y0 and scaled by 430 over the height of the y
                    ' window.
                    dblSY1 = ((Y0 - (((dblY1) * 430) / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text)))))
                    dblSY2 = ((Y0 - (((dblY2) * 430) / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text)))))
                    If dblSY1 > 0 And dblSY1 < 430 Then
                        grafikdaten.DrawLine(Stift1, CInt(dblSY10), CInt(dblSY1), CInt(dblSY20), CInt(dblSY2))
                    End If
                End If
                intBremse = 0
                ' Clearing Err after each point keeps an error at one x from being seen at the
                ' next.
                Err.Number = 0
            Next
            grafikdaten.Dispose()
            Stift1.Dispose()
        End If
        Exit Sub
FehlerUnd91:
        ' Error 429 is reported as a ScriptControl registration problem.
        If Err.Number = 429 Then 'Wenn Scriptdatei nicht registriert ist
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbCrLf & Err.Number)
            Exit Sub
        End If

        ' Only errors raised inside the loop release the graphics object and pen. Other errors end
        ' the method with no message.
        If intBremse = 1 Then
            MsgBox("Fehler in der 1. Funktion" & vbCrLf & Err.Number, MsgBoxStyle.Critical)
            grafikdaten.Dispose()
            Stift1.Dispose()
            intBremse = 0
            Err.Number = 0
        End If
    End Sub
    ''' <summary>
    ''' Plots txtFKT2 in the same way as btF1_Click, in the colour of lblF2, and is wired to
    ''' btZ2.Click. Resume Next covers the whole method here, so failures before the loop, such as a
    ''' non-numeric txtStrich, do not stop it. The handler tests error 91 rather than 429.
    ''' </summary>
    Private Sub btF2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btZ2.Click
        ' Errors fall through to the checks in the loop. Error 5 skips that point; other errors
        ' jump to Fehler.
        On Error Resume Next
        Dim dblY1 As Double
        Dim dblY2 As Double
        Dim dblSY10 As Double
        Dim dblSY20 As Double
        Dim dblSY1 As Double
        Dim dblSY2 As Double
        Dim strFehlerB As String

        Dim dblXI As Double


        Dim sc As New MSScriptControl.ScriptControl
        Dim strFormel As String
        Dim strXVARI As String
        Dim strXVARI2 As String
        Dim strFormelX1 As String
        Dim strFormelX2 As String

        Dim intBremse As Integer
        Dim grafikdaten As Graphics
        Dim Stift1 As Pen
        Dim intIntervall As Integer

        strFormel = UCase(txtFKT2.Text)
        sc.Language = "VBScript"

        If strFormel <> "" Then 'Nur wenn eine Funktion drin ist zeichnen
            strFormel = Replace(strFormel, ",", ".")
            strFormelX1 = strFormel
            strFehlerB = Formeltest(strFormelX1, Muster)
            If strFehlerB <> "OK" Then
                lblErgebnis.Text = strFehlerB
                txtFKT2.Focus()
                Exit Sub
            End If

            strFormel = MultiplikationszeichenEinfuegen(strFormel)
            txtFKT2.Text = strFormel
            strFormel = Replace(strFormel, ",", ".")
            strFormel = Replace(strFormel, "(PI)", "(3.14159265358979)")
            strFormel = Replace(strFormel, "(E)", "(2.71828182845905)")
            strFormel = Replace(strFormel, ",", ".")

            grafikdaten = Me.lblBG.CreateGraphics()
            Stift1 = New Pen(System.Drawing.Color.Black)

            Stift1.Width = CInt(Me.txtStrich.Text)
            Stift1.Color = Me.lblF2.BackColor

            intIntervall = CInt(Me.txtIntervall.Text)

            For dblXI = txtIX1.Text To txtIX2.Text Step ((txtIX2.Text - txtIX1.Text) / intIntervall)
                strXVARI = Replace(CStr(dblXI), ",", ".")
                strXVARI2 = Replace(CStr(dblXI + ((txtIX2.Text - txtIX1.Text) / intIntervall)), ",", ".")
                intBremse = 1
                strFormelX1 = Replace(strFormel, "(X)", "(" & strXVARI & ")")
                strFormelX2 = Replace(strFormel, "(X)", "(" & strXVARI2 & ")")
                dblY1 = sc.Eval(strFormelX1)
                dblY2 = sc.Eval(strFormelX2)

                If Err.Number = 5 Then
                ElseIf Err.Number > 0 Then
                    GoTo Fehler
                ElseIf dblY1 < CDbl(txtIY2.Text) And dblY1 > CDbl(txtIY1.Text) Then
                    dblSY10 = 0 + (((dblXI - CDbl(txtIX1.Text)) / ((CDbl(txtIX2.Text) - CDbl(txtIX1.Text)))) * 430)
                    dblSY20 = 0 + (((dblXI + (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) / intIntervall - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text))) * 430)
                    dblSY1 = ((Y0 - (((dblY1) * 430) / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text)))))
                    dblSY2 = ((Y0 - (((dblY2) * 430) / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text)))))
                    If dblSY1 > 0 And dblSY1 < 430 Then
                        grafikdaten.DrawLine(Stift1, CInt(dblSY10), CInt(dblSY1), CInt(dblSY20), CInt(dblSY2))
                    End If
                End If
                intBremse = 0
                Err.Number = 0
            Next
            grafikdaten.Dispose()
            Stift1.Dispose()
        End If

        Exit Sub

' Reached only through the GoTo in the loop, where intBremse is 1, so the pen and graphics object
' are disposed unless the error is 91.
Fehler: If Err.Number = 91 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbCrLf & Err.Number)
            Exit Sub
        End If
        If intBremse = 1 Then
            MsgBox("Fehler in der 2. Funktion" & vbCrLf & Err.Number, MsgBoxStyle.Critical)
            grafikdaten.Dispose()
            Stift1.Dispose()
            intBremse = 0
            Err.Number = 0
        End If
    End Sub
End Class
