' Plots a parametric curve on lblBG when btFKT3p is clicked. The x and y formula texts are
' upper-cased and checked for parameters that have no value, then given multiplication signs and
' filled in with the parameter values and the constants PI and E. A VBScript ScriptControl
' evaluates both formulas at each step of T and at the next step, and a line joins the two
' resulting points. The points are scaled into a 430-pixel area, using the interval textboxes and
' Y0. Error 5 from an evaluation skips that step, and any other error ends the drawing with
' messages.
Imports System.Math

Partial Public Class frmParameter
    Inherits System.Windows.Forms.Form

#Region "Code zum Zeichnen von Funktionen mit Parametern"
    ''' <summary>
    ''' Dieser Button löst das Zeichnen einer Formel aus, in die man Parameter einsetzen kann.
    ''' </summary>
    Private Sub btFKT3p_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btFKT3p.Click
        ' Errors do not throw here: every Eval below is followed by an Err.Number check, and
        ' Ensube3 resets Err.Number so that one failed step does not affect the next.
        On Error Resume Next
        Dim Formel As New MSScriptControl.ScriptControl
        Dim Fkt2xp, Fkt2yp As String
        Dim zx, zxw, zy, zyw As Double
        ' Despite the names, Y3 and Y3w hold the x formula's value at the current and next T and
        ' become horizontal pixels, while X3 and X3w hold the y formula's values and become
        ' vertical pixels.
        Dim Y3, Y3w, X3, X3w As Double
        ' Xw3 and X32 are flags, set to 1 while the x formula or the y formula is being evaluated,
        ' so that Fehler can tell which of the two failed.
        Dim Xw3, X32 As Integer
        Dim zyPruef As Double
        'Funktion aus dem Textfeld holen
        Fkt2xp = UCase(txtFkt3xp.Text)
        Fkt2yp = UCase(txtFkt3yp.Text)
        'Skriptbefehle auf VisualBasic umstellen
        Formel.Language = "VBScript"
        'Wenn (A) im Funktionsausdruck auftaucht, in PAp aber nichts steht, dann abbrechen
        If InStr(1, Fkt2xp, "(A)") > 0 And txtPAp.Text = "" Then
            MsgBox("Parameter A ist in Formel3-x gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        ElseIf InStr(1, Fkt2yp, "(A)") > 0 And txtPAp.Text = "" Then
            MsgBox("Parameter A ist in Formel3-y gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        ElseIf InStr(1, Fkt2xp, "(B)") > 0 And txtPBp.Text = "" Then
            MsgBox("Parameter B ist in Formel3-x gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        ElseIf InStr(1, Fkt2yp, "(B)") > 0 And txtPBp.Text = "" Then
            MsgBox("Parameter B ist in Formel3-y gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        ElseIf InStr(1, Fkt2xp, "(C)") > 0 And txtPCp.Text = "" Then
            MsgBox("Parameter C ist in Formel3-x gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        ElseIf InStr(1, Fkt2yp, "(C)") > 0 And txtPCp.Text = "" Then
            MsgBox("Parameter C ist in Formel3-y gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        ElseIf InStr(1, Fkt2xp, "(D)") > 0 And txtPDp.Text = "" Then
            MsgBox("Parameter D ist in Formel3-x gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        ElseIf InStr(1, Fkt2yp, "(D)") > 0 And txtPDp.Text = "" Then
            MsgBox("Parameter D ist in Formel3-y gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        ElseIf InStr(1, Fkt2xp, "(F)") > 0 And txtPFp.Text = "" Then
            MsgBox("Parameter F ist in Formel3-x gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        ElseIf InStr(1, Fkt2yp, "(F)") > 0 And txtPFp.Text = "" Then
            MsgBox("Parameter F ist In Formel3-y gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        ElseIf InStr(1, Fkt2xp, "(G)") > 0 And txtPGp.Text = "" Then
            MsgBox("Parameter G ist In Formel3-x gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        ElseIf InStr(1, Fkt2yp, "(G)") > 0 And txtPGp.Text = "" Then
            MsgBox("Parameter G ist In Formel3-y gesetzt," & vbCrLf & "es wurde aber kein Wert angegeben!", vbCritical)
            Exit Sub
        End If
        'Wenn die Funktion definiert ist kann man loslegen.
        If Fkt2xp <> "" And Fkt2yp <> "" Then
            'Komma durch Punkt ersetzen
            txtPAp.Text = Replace(txtPAp.Text, ",", ".")
            ' Parameter values are stored back with dots, because VBScript reads only a dot as the
            ' decimal point once they are pasted into the formulas.
            txtPBp.Text = Replace(txtPBp.Text, ",", ".")
            txtPCp.Text = Replace(txtPCp.Text, ",", ".")
            txtPDp.Text = Replace(txtPDp.Text, ",", ".")
            txtPFp.Text = Replace(txtPFp.Text, ",", ".")
            txtPGp.Text = Replace(txtPGp.Text, ",", ".")
            'Alle Rechenzeichen durch *ergänzen
            Fkt2xp = MultiplikationszeichenEinfuegen(Fkt2xp)
            'Parameter ersetzen
            Fkt2xp = Replace(Fkt2xp, "(A)", "(" & txtPAp.Text & ")")
            ' Each value is put in parentheses, so a negative value such as -2 in 3*(A) yields
            ' 3*(-2).
            Fkt2xp = Replace(Fkt2xp, "(B)", "(" & txtPBp.Text & ")")
            Fkt2xp = Replace(Fkt2xp, "(C)", "(" & txtPCp.Text & ")")
            Fkt2xp = Replace(Fkt2xp, "(D)", "(" & txtPDp.Text & ")")
            Fkt2xp = Replace(Fkt2xp, "(F)", "(" & txtPFp.Text & ")")
            Fkt2xp = Replace(Fkt2xp, "(G)", "(" & txtPGp.Text & ")")
            Fkt2xp = Replace(Fkt2xp, "(PI)", "(3.14159265358979)")
            Fkt2xp = Replace(Fkt2xp, "(E)", "(2.71828182845905)")
            'Kommas im Funktionsausdruck durch Punkt ersetzen
            Fkt2xp = Replace(Fkt2xp, ",", ".")
            'Alle Rechenzeichen durch *ergänzen
            Fkt2yp = MultiplikationszeichenEinfuegen(Fkt2yp)
            'Parameter ersetzen
            Fkt2yp = Replace(Fkt2yp, "(A)", "(" & txtPAp.Text & ")")
            Fkt2yp = Replace(Fkt2yp, "(B)", "(" & txtPBp.Text & ")")
            Fkt2yp = Replace(Fkt2yp, "(C)", "(" & txtPCp.Text & ")")
            Fkt2yp = Replace(Fkt2yp, "(D)", "(" & txtPDp.Text & ")")
            Fkt2yp = Replace(Fkt2yp, "(F)", "(" & txtPFp.Text & ")")
            Fkt2yp = Replace(Fkt2yp, "(G)", "(" & txtPGp.Text & ")")
            Fkt2yp = Replace(Fkt2yp, "(PI)", "(3.14159265358979)")
            Fkt2yp = Replace(Fkt2yp, "(E)", "(2.71828182845905)")
            'Kommas im Funktionsausdruck durch Punkt ersetzen
            Fkt2yp = Replace(Fkt2yp, ",", ".")
            'Hinweistext einblenden
            lblWarten.Visible = True
            Dim zbg As Graphics = lblBG.CreateGraphics
            Dim zstift As New Pen(Color.Black)
            'Anzahl der Linien einstellen
            Dim anz3 As Integer = CInt(txtIntervall.Text)
            'Linienstärke einstellen
            zstift.Width = CInt(txtStrich.Text)
            'Linienfarbe einstellen
            zstift.Color = lblF3p.BackColor
            'Berechnung des Beginns der Zeichnung (vor dem Schleifenanfang)
            Dim von, bis As Double
            Dim aktuell, weiter As Double
            ' bis is the end of the T range, the turns in txtZ3p times 2π. With cbF3 checked, T
            ' runs from just above 0 to bis; otherwise the range is centred on 0, so 1 turn gives
            ' -π to π.
            bis = CDbl(txtZ3p.Text) * 2 * PI
            If cbF3.Checked = True Then
                von = 0.0000001
            Else
                bis = bis / 2
                von = bis * (-1)
            End If
            ' The step is bis / anz3 in both cases, so the checked range gives about anz3 segments
            ' and the centred range about 2*anz3; 1 turn with 100 lines steps by π/100 from -π to
            ' π. Negative turns give a negative step and count down.
            For aktuell = von To bis Step bis / anz3
                ' Zero turns give a step of 0, with which the loop would never end: nothing is drawn.
                If bis = 0 Then Exit For
                Dim ersatz3, ersatz31 As String
                ' T is replaced at each step rather than once, because its value changes. The
                ' Double is turned into text by the current culture and may get a comma, hence the
                ' Replace calls that follow.
                ersatz3 = Replace(Fkt2xp, "(T)", "(" & aktuell & ")")
                ersatz31 = Replace(Fkt2yp, "(T)", "(" & aktuell & ")")
                ersatz3 = Replace(ersatz3, ",", ".")
                ersatz31 = Replace(ersatz31, ",", ".")

                ' weiter is the next T, so each segment joins the point at aktuell to the point
                ' one step later; the last segment can reach one step beyond bis.
                weiter = aktuell + (bis / anz3)
                Dim ersatz3w, ersatz31w As String
                ersatz3w = Replace(Fkt2xp, "(T)", "(" & weiter & ")")
                ersatz31w = Replace(Fkt2yp, "(T)", "(" & weiter & ")")
                ersatz3w = Replace(ersatz3w, ",", ".")
                ersatz31w = Replace(ersatz31w, ",", ".")

                Xw3 = 1
                Y3 = Formel.Eval(ersatz3)
                ' Error 5 (invalid argument, e.g. Sqr of a negative number) skips only this
                ' segment; any other error leaves the loop for Fehler.
                If Err.Number = 5 Then
                    GoTo Ensube3
                ElseIf Err.Number > 0 Then
                    GoTo Fehler
                End If
                Y3w = Formel.Eval(ersatz3w)
                If Err.Number = 5 Then
                    GoTo Ensube3
                ElseIf Err.Number > 0 Then
                    GoTo Fehler
                End If
                Xw3 = 0

                X32 = 1
                X3 = Formel.Eval(ersatz31)
                If Err.Number = 5 Then
                    GoTo Ensube3
                ElseIf Err.Number > 0 Then
                    GoTo Fehler
                End If
                X3w = Formel.Eval(ersatz31w)
                If Err.Number = 5 Then
                    GoTo Ensube3
                ElseIf Err.Number > 0 Then
                    GoTo Fehler
                End If
                X32 = 0

                ' A segment is drawn only when the y value at the current T lies strictly inside
                ' the y interval; the next point's value is not tested.
                If X3 < CDbl(txtIY2.Text) And X3 > CDbl(txtIY1.Text) Then
                    ' The x value maps linearly from IX1..IX2 onto 0..430 pixels, so with -5..5
                    ' the value 0 lands at 215.
                    zx = 0 + ((Y3 - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text))) * 430
                    zxw = 0 + ((Y3w - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text))) * 430
                    ' The y mapping uses the interval only for its width, and Y0 is the pixel row
                    ' of value 0; with -5..5 the value 5 lands at Y0 - 215, so larger values go up
                    ' the screen.
                    zy = Y0 - ((X3 * 430) / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text)))
                    zyw = Y0 - ((X3w * 430) / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text)))
                    ' Only the start point is checked against the 0..430 pixel band.
                    If zy > 0 And zy < 430 Then
                        zbg.DrawLine(zstift, CInt(zx), CInt(zy), CInt(zxw), CInt(zyw))
                    End If
                End If
Ensube3:
                ' Reached after each segment, whether drawn or skipped; clearing the flags and
                ' Err.Number here keeps an error 5 from being seen again at the next check.
                Xw3 = 0
                X32 = 0
                Err.Number = 0
            Next
        End If
        'Hinweistext ausblenden
        lblWarten.Visible = False
        ' Exit Sub keeps the normal path from falling into Fehler.
        Exit Sub
Fehler:
        ' The flag that is still 1 names the formula that failed; the drawing is not resumed, and
        ' the general error message follows in every case.
        If Xw3 = 1 Then
            MsgBox("Fehler im X-Teil der 3. Funktion" & vbCrLf & Err.Number, vbCritical)
            Xw3 = 0
            Err.Number = 0
        End If
        If X32 = 1 Then
            MsgBox("Fehler im Y-Teil der 3. Funktion" & vbCrLf & Err.Number, vbCritical)
            X32 = 0
            Err.Number = 0
        End If
        lblWarten.Visible = False
        MsgBox("Allgemeiner Fehler", vbCritical)
    End Sub
#End Region

End Class
