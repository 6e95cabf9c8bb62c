' Evaluates and plots function terms on the function form, and zooms the plot on a right click.
' btGleich_Click evaluates one term at a single x value, btF1_Click draws function 1 as straight
' segments over the current x interval, and btAlleZ_Click redraws every filled-in function slot. A
' right click on the 430-pixel drawing area lblBG narrows the interval around the clicked point
' and then calls btAlleZ_Click. All methods share state through the form's text boxes: the
' interval bounds, the zoom half-widths txtXA and txtYA, and the parameter values. Terms are
' uppercased, and placeholders such as (A) or (X) are replaced by parenthesized values with dot
' decimals before the VBScript script control evaluates them.
Imports System.Drawing.Graphics
Imports System.Drawing.Drawing2D
Partial Public Class frmFunktionen
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Any click shows the clicked point in world coordinates in lblPo; only the right button also
    ''' zooms.
    ''' </summary>
    Private Sub lblBG_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblBG.MouseDown
        ' Any error, such as a non-numeric bound in a text box, jumps to the empty handler at the
        ' end, so the click does nothing.
        On Error GoTo Fehler
        Dim sgX1 As Double, sgX2 As Double, sgY1 As Double, sgY2 As Double
        Dim sgBreiteX As Double, sgBreiteY As Double
        Dim sgMittelX As Double, sgMittelY As Double
        Dim i As Integer
        Dim sgPx As Double, sgPy As Double

        sgPx = e.X : sgPy = e.Y

        sgX1 = CDbl(txtIX1.Text) : sgX2 = CDbl(txtIX2.Text) : sgY1 = CDbl(txtIY1.Text) : sgY2 = CDbl(txtIY2.Text)
        sgBreiteX = sgX2 - sgX1 : sgBreiteY = sgY2 - sgY1
        sgMittelX = sgX1 + ((sgX2 - sgX1) / 2) : sgMittelY = sgY1 + ((sgY2 - sgY1) / 2)

        ' Maps pixels to world coordinates for a 430-pixel square, with screen y growing downward:
        ' for x from -10 to 10 and e.X = 215, sgPx = 20 * 215 / 430 - 10 = 0, and e.Y = 0 maps to
        ' the top bound Y2.
        sgPx = Math.Round(sgBreiteX * sgPx / 430 + sgX1, 8) : sgPy = Math.Round(sgY2 - sgBreiteY * sgPy / 430, 8)

        ' The number of display decimals grows with the zoom factor: a zoom of 100 gives
        ' log10(100) + 1 = 3 decimals.
        i = Math.Log(CDbl(lblZoom.Text)) / Math.Log(10) + 1
        lblPo.Text = "Po1( " & Math.Round(sgPx, i) & " ; " & Math.Round(sgPy, i) & " )"

        If e.Button = MouseButtons.Right Then
            bolZoom = 1
            sgPx = e.X : sgPy = e.Y
            sgX1 = CDbl(txtIX1.Text) : sgX2 = CDbl(txtIX2.Text) : sgY1 = CDbl(txtIY1.Text) : sgY2 = CDbl(txtIY2.Text)
            sgBreiteX = sgX2 - sgX1 : sgBreiteY = sgY2 - sgY1
            sgMittelX = sgX1 + ((sgX2 - sgX1) / 2) : sgMittelY = sgY1 + ((sgY2 - sgY1) / 2)

            sgPx = sgBreiteX * sgPx / 430 + sgX1 : sgPy = sgY2 - sgBreiteY * sgPy / 430

            Dim sgXA As Double = CDbl(txtXA.Text), sgYA As Double = CDbl(txtYA.Text)

            ' The anchor's decimals follow the current half-width, so sgXA = 0.1 gives 1 - (-1) =
            ' 2. The result is clamped at 0 because Math.Round rejects a negative digit count, so
            ' sgXA = 100 gives 0 instead of -1.
            i = 1 - Math.Log(sgXA) / Math.Log(10) : If i < 0 Then i = 0
            lblPo.Text = "Po1( " & Math.Round(sgPx, i) & " ; " & Math.Round(sgPy, i) & " )"

            ' Below a half-width of 0.00001 the zoom is refused, which limits how many times the
            ' view can be enlarged.
            If sgXA < 0.00001 Or sgYA < 0.00001 Then
                MsgBox("Vorgang abgebrochen!" & vbNewLine & "Eine weitere Vergrößerung macht keinen Sinn.", MsgBoxStyle.Information)
                Exit Sub
            Else
                ' The clicked point is rounded so that the new interval is centred on a round
                ' value.
                If i <> 0 Then
                    sgX1 = Math.Round(sgPx, i) : sgY1 = Math.Round(sgPy, i)
                Else
                    sgX1 = Math.Round(sgPx) : sgY1 = Math.Round(sgPy)
                End If
                Dim sgD As Double
                sgD = sgXA / 10

                ' Both branches give the interval from anchor - sgXA to anchor + sgXA; for
                ' example, anchor 3.14 with sgXA 0.1 gives 3.04 to 3.24. Dividing txtXA by 10
                ' makes the next right click zoom ten times closer.
                If sgX1 > sgPx Then
                    sgX2 = sgX1 + sgXA : sgX1 = sgX2 - 2 * sgXA
                    txtXA.Text = sgXA / 10 : txtIX1.Text = sgX1 : txtIX2.Text = sgX2
                Else
                    sgX1 = sgX1 - sgXA : sgX2 = sgX1 + 2 * sgXA
                    txtXA.Text = sgXA / 10 : txtIX1.Text = sgX1 : txtIX2.Text = sgX2
                End If
                ' The y interval is built the same way from sgYA and the rounded y value.
                If sgY1 > sgPy Then
                    sgY2 = sgY1 + sgYA : sgY1 = sgY2 - 2 * sgYA
                    txtYA.Text = sgYA / 10 : txtIY1.Text = sgY1 : txtIY2.Text = sgY2
                Else
                    sgY1 = sgY1 - sgYA : sgY2 = sgY1 + 2 * sgYA
                    txtYA.Text = sgYA / 10 : txtIY1.Text = sgY1 : txtIY2.Text = sgY2
                End If

                bolZoom = 0

                btHilfslinien_Click(sender, e) : btHilfslinien_Click(sender, e)

                ' Redraws every filled-in function slot inside the new interval.
                btAlleZ_Click(sender, e)
                ' The zoom label is the reciprocal of the new half-width, so txtXA = 0.01 shows
                ' 100.
                lblZoom.Text = Format(1 / CDbl(txtXA.Text), "#,##0")
            End If
        End If

        Exit Sub
Fehler:
    End Sub

    ''' <summary>
    ''' Evaluates the term in txtF for the x value in txtX and writes the result to lblErgebnis.
    ''' </summary>
    Private Sub btGleich_Click(sender As System.Object, e As System.EventArgs) Handles btGleich.Click
        On Error GoTo Fehler
        Dim x As String, y As String, msgMeld As String
        Dim msc As New MSScriptControl.ScriptControl
        msc.Language = "VBScript"

        ' Uppercasing makes placeholder matching case-insensitive, so (a) and (A) both match.
        x = UCase(txtF.Text)

        ' Only the parenthesized form is detected, matching the replacements below; a parameter
        ' written without parentheses is neither checked nor replaced.
        If InStr(1, x, "(A)") > 0 And txtPA.Text = "" Then
            MsgBox("Parameter A ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, x, "(B)") > 0 And txtPB.Text = "" Then
            MsgBox("Parameter B ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, x, "(C)") > 0 And txtPC.Text = "" Then
            MsgBox("Parameter C ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, x, "(D)") > 0 And txtPD.Text = "" Then
            MsgBox("Parameter D ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, x, "(F)") > 0 And txtPF.Text = "" Then
            MsgBox("Parameter F ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, x, "(G)") > 0 And txtPG.Text = "" Then
            MsgBox("Parameter G ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Commas become dots because VBScript needs dot decimals. A copy of the term is passed to
        ' Formeltest, and any reply other than "OK" is shown as the error.
        x = Replace(x, ",", ".")
        y = x
        msgMeld = Formeltest(y, Muster)
        If msgMeld <> "OK" Then
            lblErgebnis.Text = msgMeld : txtF.Focus()
            Exit Sub
        End If

        x = MultiplikationszeichenEinfuegen(x)

        ' The parameter boxes are rewritten in place, so the user also sees the dot form.
        txtPA.Text = Replace(txtPA.Text, ",", ".") : txtPB.Text = Replace(txtPB.Text, ",", ".")
        txtPC.Text = Replace(txtPC.Text, ",", ".") : txtPD.Text = Replace(txtPD.Text, ",", ".")
        txtPF.Text = Replace(txtPF.Text, ",", ".") : txtPG.Text = Replace(txtPG.Text, ",", ".")
        txtX.Text = Replace(txtX.Text, ",", ".")

        ' Konstanten und Parameter- sowie Variablenwerte einfügen
        x = Replace(x, "(PI)", "(3.14159265358979)")
        ' There is no parameter E: (E) always stands for Euler's number, which is why the
        ' parameter boxes skip from D to F.
        x = Replace(x, "(E)", "(2.71828182845905)")

        ' Values stay inside parentheses so that a negative value such as -2 keeps its sign next
        ' to operators like ^.
        x = Replace(x, "(A)", "(" & txtPA.Text & ")")
        x = Replace(x, "(B)", "(" & txtPB.Text & ")")
        x = Replace(x, "(C)", "(" & txtPC.Text & ")")
        x = Replace(x, "(D)", "(" & txtPD.Text & ")")
        x = Replace(x, "(F)", "(" & txtPF.Text & ")")
        x = Replace(x, "(G)", "(" & txtPG.Text & ")")
        x = Replace(x, "(X)", "(" & txtX.Text & ")")

        If x = "" Then
            lblErgebnis.Text = "Eingabefeld ist leer"
            Exit Sub
        Else
            lblErgebnis.Text = msc.Eval(x)
        End If
        txtF.Focus()
        Exit Sub

Fehler:
        ' Error 91 is reported as a script control registration problem; any other error, such as
        ' a term VBScript cannot parse, shows ERROR.
        If Err.Number = 91 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbNewLine & Err.Number)
        Else
            lblErgebnis.Text = "ERROR"
            txtF.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Calls the plot handler of each slot whose term box is not empty, in order 1 to 6.
    ''' </summary>
    Private Sub btAlleZ_Click(sender As System.Object, e As System.EventArgs) Handles btAlleZ.Click
        If txtFKT1.Text <> "" Then btF1_Click(sender, e)
        If txtFKT2.Text <> "" Then btF2_Click(sender, e)
        If txtFKT3.Text <> "" Then btF3_Click(sender, e)
        If txtFKT4.Text <> "" Then btF4_Click(sender, e)
        If txtFKT5.Text <> "" Then btF5_Click(sender, e)
        If txtFKT6.Text <> "" Then btF6_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Plots the term in txtFKT1 as intI line segments across the x interval, in the colour of
    ''' lblF1.
    ''' </summary>
    Private Sub btF1_Click(sender As System.Object, e As System.EventArgs) Handles btF1.Click
        ' Resume Next lets evaluation errors reach the Err.Number test inside the loop instead of
        ' ending the whole plot.
        On Error Resume Next
        Dim i As Integer
        Dim x As String, y As String, z As String
        Dim msc As New MSScriptControl.ScriptControl
        Dim Xx1 As String, Xx2 As String, XMsg As String

        Dim Yy1 As Double, Yy2 As Double, Px1 As Double
        Dim Xy1 As Double, Xy2 As Double, graphPic As Graphics
        Dim intI As Integer, myPen As Pen
        x = UCase(txtFKT1.Text) ' Funktionsterm
        msc.Language = "VBScript"

        If InStr(1, x, "(A)") > 0 And txtPA.Text = "" Then
            MsgBox("Parameter A ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, x, "(B)") > 0 And txtPB.Text = "" Then
            MsgBox("Parameter B ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, x, "(C)") > 0 And txtPC.Text = "" Then
            MsgBox("Parameter C ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, x, "(D)") > 0 And txtPD.Text = "" Then
            MsgBox("Parameter D ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, x, "(F)") > 0 And txtPF.Text = "" Then
            MsgBox("Parameter F ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If InStr(1, x, "(G)") > 0 And txtPG.Text = "" Then
            MsgBox("Parameter G ist gesetzt," & vbNewLine & "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If x <> "" Then
            x = Replace(x, ",", ".")
            y = x
            XMsg = Formeltest(y, Muster)
            If XMsg <> "OK" Then
                lblErgebnis.Text = XMsg : txtFKT1.Focus()
                Exit Sub
            End If
            x = MultiplikationszeichenEinfuegen(x)
            ' The term with the inserted signs is written back into txtFKT1.
            txtFKT1.Text = x
            ' Variablenwerte einfügen
            x = Replace(x, ",", ".")
            x = Replace(x, "(PI)", "(3.14159265358979)")
            x = Replace(x, "(E)", "(2.71828182845905)")
            x = Replace(x, "(A)", "(" & txtPA.Text & ")")
            x = Replace(x, "(B)", "(" & txtPB.Text & ")")
            x = Replace(x, "(C)", "(" & txtPC.Text & ")")
            x = Replace(x, "(D)", "(" & txtPD.Text & ")")
            x = Replace(x, "(F)", "(" & txtPF.Text & ")")
            x = Replace(x, "(G)", "(" & txtPG.Text & ")")

            x = Replace(x, ",", ".")
            lblWarten.Visible = True

            graphPic = lblBG.CreateGraphics
            ' The pen width comes from txtStrich, and intI, the number of segments, comes from
            ' txtIntervall.
            myPen = New Pen(Color.Black) : myPen.Width = CInt(txtStrich.Text) : myPen.Color = lblF1.BackColor : intI = txtIntervall.Text

            Dim liX1 As Double = CDbl(txtIX1.Text), liX2 As Double = CDbl(txtIX2.Text)

            ' The step is the interval width divided by intI, so -10 to 10 with 200 segments steps
            ' by 0.1. Each pass evaluates the start and the end of one segment.
            For Xy1 = liX1 To liX2 Step (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) / intI
                ' CStr follows the current culture, so the comma is replaced to keep valid
                ' VBScript syntax.
                Xx1 = Replace(CStr(Xy1), ",", ".")
                Xx2 = Replace(CStr(Xy1 + (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) / intI), ",", ".")
                i = 1
                y = Replace(x, "(X)", "(" & Xx1 & ")")
                z = Replace(x, "(X)", "(" & Xx2 & ")")
                Yy1 = msc.Eval(y)
                Yy2 = msc.Eval(z)
                ' Any error skips this segment. This happens, for example, when a point lies outside
                ' the function's domain.
                If Err.Number <> 0 Then
                    ' Nichts machen
                Else
                    ' Hier nur Punkte innerhalb des Rahmens darstellen
                    If Yy1 < CDbl(txtIY2.Text) And Yy1 > CDbl(txtIY1.Text) Then
                        ' Converts x to pixels: Xy1 = 0 in the interval -10 to 10 gives 10 / 20 *
                        ' 430 = 215. Xy2 is reused to hold the segment's end pixel.
                        Px1 = 0 + (Xy1 - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) * 430
                        Xy2 = 0 + ((Xy1 + (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) / intI) - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) * 430
                        ' Values are scaled by 430 divided by the interval height and subtracted
                        ' from Y0, so Y0 is the pixel row where the value 0 lands, and larger
                        ' values move up.
                        Yy1 = Y0 - Yy1 * 430 / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text)) : Yy2 = Y0 - Yy2 * 430 / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text))
                        ' Only the start point is checked against the frame, so the end of a
                        ' segment can reach past the edge.
                        If Yy1 > 0 And Yy1 < 430 Then graphPic.DrawLine(myPen, CInt(Px1), CInt(Yy1), CInt(Xy2), CInt(Yy2))
                    End If
                End If
                ' Clearing Err means that a failed evaluation skips only its own segment.
                i = 0 : Err.Number = 0
            Next
            myPen.Dispose() : graphPic.Dispose()
        End If

        ' Runs even for an empty term, which leaves the waiting label hidden.
        lblWarten.Visible = False
    End Sub
End Class
