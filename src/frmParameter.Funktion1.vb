' Plots a parametric curve (x(t), y(t)), typed as two formulas, onto the lblBG label when btFKT1P
' is clicked. The handler first checks that every parenthesised parameter used in either formula
' has a value. It then substitutes the parameters and the constants PI and E as literal numbers
' and walks t through a range given as turns of 2π. At each step the VBScript engine evaluates
' both formulas at t and at the next t, and the two points are scaled into a 430-pixel square and
' joined by a line. Failures are detected through Err.Number checks after each Eval rather than
' through exceptions.
Imports System.Math
Imports Taschenrechner.modMain

Partial Public Class frmParameter
    Inherits System.Windows.Forms.Form

#Region "Parameter-Funktion"

    Private Sub btFKT1p_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
 Handles btFKT1P.Click

        ' Every run-time error, including bad numbers in the text boxes, is suppressed; the loop
        ' reads Err.Number after each Eval to decide whether to skip a point or stop.
        On Error Resume Next
        Dim i As Double, a As Double, b As Double, c As Double, d As Double
        Dim t As Double, f As Double, X1 As Double, Y1 As Double
        Dim X2 As Double, Y2 As Double, fx As Integer, FxTest As Integer
        Dim F1X_Test As String, F1Y_Test As String
        Dim f1x_String As String, f1y_String As String, f1x_tString As String, f1y_tString As String
        ' Evaluates the substituted formulas as VBScript expressions, so the formula text must be
        ' valid VBScript once all placeholders are replaced.
        Dim SC1 As New MSScriptControl.ScriptControl
        Dim g1x_tString As String, g1y_tString As String
        Dim Intervall As Integer, LINE1 As Pen

        SC1.Language = "VBScript"
        F1X_Test = UCase(txtFkt1xp.Text)
        F1Y_Test = UCase(txtFkt1yp.Text)

        ' Placeholders are recognised only in parentheses and, after UCase, in capitals: (a)
        ' counts as (A), but a bare A is neither checked here nor substituted later. The first
        ' missing value found ends the handler.
        If InStr(1, F1X_Test, "(A)") > 0 And txtPAp.Text = "" Then MsgBox("Parameter A ist in Formel1-x gesetzt," & vbNewLine & _
            "es wurde aber kein Wert angegeben!", vbCritical) : Exit Sub
        If InStr(1, F1Y_Test, "(A)") > 0 And txtPAp.Text = "" Then MsgBox("Parameter A ist in Formel1-y gesetzt," & vbNewLine & _
            "es wurde aber kein Wert angegeben!", vbCritical) : Exit Sub
        If InStr(1, F1X_Test, "(B)") > 0 And txtPBp.Text = "" Then MsgBox("Parameter B ist in Formel1-x gesetzt," & vbNewLine & _
            "es wurde aber kein Wert angegeben!", vbCritical) : Exit Sub
        If InStr(1, F1Y_Test, "(B)") > 0 And txtPBp.Text = "" Then MsgBox("Parameter B ist in Formel1-y gesetzt," & vbNewLine & _
            "es wurde aber kein Wert angegeben!", vbCritical) : Exit Sub
        If InStr(1, F1X_Test, "(C)") > 0 And txtPCp.Text = "" Then MsgBox("Parameter C ist in Formel1-x gesetzt," & vbNewLine & _
            "es wurde aber kein Wert angegeben!", vbCritical) : Exit Sub
        If InStr(1, F1Y_Test, "(C)") > 0 And txtPCp.Text = "" Then MsgBox("Parameter C ist in Formel1-y gesetzt," & vbNewLine & _
            "es wurde aber kein Wert angegeben!", vbCritical) : Exit Sub
        If InStr(1, F1X_Test, "(D)") > 0 And txtPDp.Text = "" Then MsgBox("Parameter D ist in Formel1-x gesetzt," & vbNewLine & _
            "es wurde aber kein Wert angegeben!", vbCritical) : Exit Sub
        If InStr(1, F1Y_Test, "(D)") > 0 And txtPDp.Text = "" Then MsgBox("Parameter D ist in Formel1-y gesetzt," & vbNewLine & _
            "es wurde aber kein Wert angegeben!", vbCritical) : Exit Sub
        If InStr(1, F1X_Test, "(F)") > 0 And txtPFp.Text = "" Then MsgBox("Parameter F ist in Formel1-x gesetzt," & vbNewLine & _
            "es wurde aber kein Wert angegeben!", vbCritical) : Exit Sub
        If InStr(1, F1Y_Test, "(F)") > 0 And txtPFp.Text = "" Then MsgBox("Parameter F ist In Formel1-y gesetzt," & vbNewLine & _
            "es wurde aber kein Wert angegeben!", vbCritical) : Exit Sub
        If InStr(1, F1X_Test, "(G)") > 0 And txtPGp.Text = "" Then MsgBox("Parameter G ist In Formel1-x gesetzt," & vbNewLine & _
            "es wurde aber kein Wert angegeben!", vbCritical) : Exit Sub
        If InStr(1, F1Y_Test, "(G)") > 0 And txtPGp.Text = "" Then MsgBox("Parameter G ist In Formel1-y gesetzt," & vbNewLine & _
            "es wurde aber kein Wert angegeben!", vbCritical) : Exit Sub

        ' If either formula is empty, nothing is drawn and the handler only hides the waiting
        ' label.
        If F1X_Test <> "" And F1Y_Test <> "" Then

            ' Writes the decimal-point form back into the boxes, because the values are pasted
            ' into VBScript text, where a comma is not a decimal separator.
            txtPAp.Text = Replace(txtPAp.Text, ",", ".")
            txtPBp.Text = Replace(txtPBp.Text, ",", ".")
            txtPCp.Text = Replace(txtPCp.Text, ",", ".")
            txtPDp.Text = Replace(txtPDp.Text, ",", ".")
            txtPFp.Text = Replace(txtPFp.Text, ",", ".")
            txtPGp.Text = Replace(txtPGp.Text, ",", ".")

            f1x_String = MultiplikationszeichenEinfuegen(F1X_Test)
            f1x_String = Replace(f1x_String, "(A)", "(" & txtPAp.Text & ")")
            f1x_String = Replace(f1x_String, "(B)", "(" & txtPBp.Text & ")")
            f1x_String = Replace(f1x_String, "(C)", "(" & txtPCp.Text & ")")
            f1x_String = Replace(f1x_String, "(D)", "(" & txtPDp.Text & ")")
            f1x_String = Replace(f1x_String, "(F)", "(" & txtPFp.Text & ")")
            f1x_String = Replace(f1x_String, "(G)", "(" & txtPGp.Text & ")")
            ' (E) stands for Euler's number here, which is why the parameter letters skip from D
            ' to F.
            f1x_String = Replace(f1x_String, "(PI)", "(3.14159265358979)")
            f1x_String = Replace(f1x_String, "(E)", "(2.71828182845905)")
            f1x_String = Replace(f1x_String, ",", ".")

            f1y_String = MultiplikationszeichenEinfuegen(F1Y_Test)
            f1y_String = Replace(f1y_String, "(A)", "(" & txtPAp.Text & ")")
            f1y_String = Replace(f1y_String, "(B)", "(" & txtPBp.Text & ")")
            f1y_String = Replace(f1y_String, "(C)", "(" & txtPCp.Text & ")")
            f1y_String = Replace(f1y_String, "(D)", "(" & txtPDp.Text & ")")
            f1y_String = Replace(f1y_String, "(F)", "(" & txtPFp.Text & ")")
            f1y_String = Replace(f1y_String, "(G)", "(" & txtPGp.Text & ")")
            f1y_String = Replace(f1y_String, "(PI)", "(3.14159265358979)")
            f1y_String = Replace(f1y_String, "(E)", "(2.71828182845905)")
            f1y_String = Replace(f1y_String, ",", ".")

            lblWarten.Visible = True
            Dim g As Graphics = lblBG.CreateGraphics
            LINE1 = New Pen(System.Drawing.Color.Black)
            ' Intervall is the number of steps across the range. With 1 turn and 50 entered, u1 =
            ' 2π ≈ 6.283 and the step is 6.283/100 ≈ 0.0628.
            Intervall = CInt(txtIntervall.Text) * 2
            LINE1.Width = CInt(txtStrich.Text)
            LINE1.Color = lblF1p.BackColor
            Dim u1 As Double = (CDbl(txtZ1p.Text) * 2 * PI)

            ' When checked, t runs from just above 0 to u1. When unchecked, the range is centred
            ' on 0, from −u1/2 to u1/2; the step is halved as well, so the example above gives 200
            ' segments of 0.0314 instead of 100.
            If cbF1.Checked = True Then
                t = 0.0000001
            Else
                u1 = (u1 / 2)
                t = u1 * -1
            End If

            For i = t To u1 Step u1 / Intervall
                ' Zero turns give a step of 0, with which the loop would never end: nothing is drawn.
                If u1 = 0 Then Exit For
                ' The loop value i is turned into text with the current culture, which may produce
                ' a decimal comma; the following Replace calls turn it back into a point.
                f1x_tString = Replace(f1x_String, "(T)", "(" & i & ")")
                f1y_tString = Replace(f1y_String, "(T)", "(" & i & ")")
                f1x_tString = Replace(f1x_tString, ",", ".")
                f1y_tString = Replace(f1y_tString, ",", ".")
                ' These strings hold the formulas at the next step, giving the end point of the
                ' segment drawn from this point.
                g1x_tString = Replace(f1x_String, "(T)", "(" & i + (u1 / Intervall) & ")")
                g1y_tString = Replace(f1y_String, "(T)", "(" & i + (u1 / Intervall) & ")")
                g1x_tString = Replace(g1x_tString, ",", ".")
                g1y_tString = Replace(g1y_tString, ",", ".")
                ' FxTest and fx record whether the x part or the y part is being evaluated, so the
                ' Fehler block can name the part that failed.
                FxTest = 1

                a = SC1.Eval(f1x_tString)

                ' Error 5 (invalid procedure call or argument, e.g. the square root of a negative
                ' number) skips only this segment and leaves a gap; any other error aborts the
                ' whole plot.
                If Err.Number = 5 Then GoTo weiter
                If Err.Number > 0 Then GoTo Fehler

                b = SC1.Eval(g1x_tString)

                If Err.Number = 5 Then GoTo weiter

                If Err.Number > 0 Then GoTo Fehler

                FxTest = 0
                fx = 1
                c = SC1.Eval(f1y_tString)

                If Err.Number = 5 Then GoTo weiter

                If Err.Number > 0 Then GoTo Fehler

                d = SC1.Eval(g1y_tString)

                If Err.Number = 5 Then GoTo weiter

                If Err.Number > 0 Then GoTo Fehler
                fx = 0
                ' Points whose y value is larger than one million in absolute value are skipped.
                If Abs(c) > 1000000.0 Then GoTo weiter
                ' x is mapped linearly so that IX1 lands on pixel 0 and IX2 on pixel 430; with IX1
                ' = −10, IX2 = 10 and a = 0, X1 = 10/20·430 = 215. y is scaled by 430 over the y
                ' interval and subtracted from Y0, so larger values are drawn higher up.
                If c < CDbl(txtIY2.Text) And c > CDbl(txtIY1.Text) Then
                    X1 = 0 + (a - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) * 430
                    X2 = 0 + (b - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) * 430
                    Y1 = Y0 - c * 430 / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text))
                    Y2 = Y0 - d * 430 / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text))
                    ' Only the start point's pixel row is tested; the end point may lie outside
                    ' the range.
                    If Y1 > 0 And Y1 < 430 Then
                        g.DrawLine(LINE1, CInt(X1), CInt(Y1), CInt(X2), CInt(Y2))
                    End If
                End If
weiter:         FxTest = 0
                fx = 0
                ' The error must be cleared here, otherwise error 5 from a skipped point would
                ' still be seen after the next Eval.
                Err.Number = 0
            Next
        End If
        lblWarten.Visible = False
        Exit Sub
' Reached only from an Eval error other than 5. The closing general message is shown in every
' case, after the message that names the failing part.
Fehler:
        If FxTest = 1 Then
            MsgBox("Fehler im X-Teil der 1. Funktion" & vbNewLine & Err.Number, vbCritical)
            FxTest = 0
            Err.Number = 0
        End If
        If fx = 1 Then
            MsgBox("Fehler im Y-Teil der 1. Funktion" & vbNewLine & Err.Number, vbCritical)
            fx = 0
            Err.Number = 0
        End If
        lblWarten.Visible = False
        MsgBox("Allgemeiner Fehler", vbCritical)
    End Sub

#End Region

End Class
