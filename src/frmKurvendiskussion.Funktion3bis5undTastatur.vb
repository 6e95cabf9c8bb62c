' Plots up to three more user-typed formulas onto the drawing label lblBG, and provides an
' on-screen keypad that types formula pieces into txtF. Each plot handler runs the same pipeline.
' It upper-cases the formula and turns commas into points, validates it with Formeltest against
' modMain.Muster, rewrites it with MultiplikationszeichenEinfuegen and swaps the constants for
' numbers. It then evaluates the formula with a VBScript ScriptControl at n+1 evenly spaced x
' values and joins neighbouring points with line segments. All handlers share the form's range
' boxes txtIX1/txtIX2/txtIY1/txtIY2, the segment count txtIntervall, the pen width txtStrich and
' the origin row Y0. The keypad handlers replace the current selection in txtF with one token
' each.
Option Strict Off
Imports MSScriptControl
Partial Public Class frmKurvendiskussion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Plots the formula in txtFKT3 in the colour of lblF3. A bad formula only sets lblErgebnis,
    ''' and errors during evaluation either skip one segment or end the plot.
    ''' </summary>
    Private Sub btF3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btZ3.Click
        ' From here on, a failing statement just moves on to the next one. Errors are only acted
        ' on by the Err.Number checks inside the loop.
        On Error Resume Next
        Dim x, x2, y, y2, fx, fx2 As Double
        Dim flag As Integer
        Dim Eingabetext As String
        Dim Eingabetext1 As String
        Dim Eingabetext2 As String
        Dim sc As ScriptControl 'Objektdekaration
        Dim sx As String 'Zeichenkette für die Zahl der z-Achse
        Dim sx2 As String 'Zeichenkette für die um sx verschobene Zahl der z-Achse
        Dim rueck As String
        Dim i As Double 'Zu addierende Zahl auf der z-Achse
        Dim BG As Graphics 'Variable für den Hintergrund III
        Dim n As Integer 'Für die Anzahl der auszugebenden Punkte
        Dim Wert As Pen 'Stift zum Kreis zeichnen

        Dim CLSID_ScriptControl As New Guid("0E59F1D5-1FBE-11D0-8FF2-00A0D10038BC") 'Bestimmung, daß der ScriptControl für den ocx Files zuständig ist
        ' A new script engine is built on each click, and its language must be set before the
        ' first Eval.
        sc = New MSScriptControl.ScriptControl 'weißt die Eingabe zu

        Eingabetext = UCase(txtFKT3.Text)
        sc.Language = "VBScript" 'stellt die Sprache als Variante von VisualBasic ein '---------------------------------------------------------------------------------------

        ' Returns before any Graphics or Pen exists, so nothing needs disposing on this path.
        If Eingabetext = "" Then Exit Sub

        Eingabetext = Replace(Eingabetext, ",", ".")
        Eingabetext1 = Eingabetext
        ' Validation runs on the comma-free text but before multiplication signs are inserted. The
        ' result is passed through a separate variable, and the string "OK" is the only value that
        ' lets plotting go on.
        rueck = Formeltest(Eingabetext1, modMain.Muster)
        If rueck <> "OK" Then lblErgebnis.Text = rueck : txtFKT3.Focus() : Exit Sub

        Eingabetext = MultiplikationszeichenEinfuegen(Eingabetext)

        ' The box shows the rewritten formula, so the user sees what will actually be evaluated.
        txtFKT3.Text = Eingabetext

        Eingabetext = Replace(Eingabetext, ",", ".")
        ' Only the parenthesised forms (PI) and (E) are replaced, which are exactly what the
        ' keypad inserts. UCase above also makes a typed (pi) match.
        Eingabetext = Replace(Eingabetext, "(PI)", "(3.14159265358979)")
        Eingabetext = Replace(Eingabetext, "(E)", "(2.71828182845905)")


        Eingabetext = Replace(Eingabetext, ",", ".")

        ' The drawing goes straight onto the label's current surface and is not stored, so
        ' anything that repaints lblBG wipes the curve.
        BG = lblBG.CreateGraphics
        Wert = New Pen(Color.Black) 'Vergabe der Farbe an den Stift
        Wert.Width = CInt(txtStrich.Text)
        Wert.Color = lblF3.BackColor
        ' n is the number of segments. With txtIX1 = -5, txtIX2 = 5 and n = 10, the step is 1 and
        ' the loop visits i = -5, -4, …, 5, which is 11 values.
        n = txtIntervall.Text


        'Zeichnung der Funktion
        For i = txtIX1.Text To txtIX2.Text Step (txtIX2.Text - txtIX1.Text) / n
            ' The Double is turned into text in the current culture, so "0,5" becomes "0.5", which
            ' VBScript can parse as a number.
            sx = Replace(i, ",", ".") '"x" wird als String dargestellt
            ' The right end of the segment is one step further on. In the example above, i = -5
            ' gives sx2 = "-4".
            sx2 = Replace(i + (txtIX2.Text - txtIX1.Text) / n, ",", ".")

            flag = 1
            ' Only the text "(X)" is replaced, so a bare X in the formula is left as it is for
            ' VBScript to see.
            Eingabetext1 = Replace(Eingabetext, "(X)", "(" & sx & ")") 'Der x-Wert wird in lambdaa eingesetzt
            Eingabetext2 = Replace(Eingabetext, "(X)", "(" & sx2 & ")")

            ' Both ends are evaluated every time, so each inner x is computed twice, once as a
            ' right end and once as a left end.
            fx = sc.Eval(Eingabetext1) 'gibt den y-Wert raus
            fx2 = sc.Eval(Eingabetext2)

            ' Error 5 drops only this segment. Any other positive number stops the
            ' drawing. An error left over from the setup lines above is also first seen here.
            If Err.Number = 5 Then
                GoTo naechste
            ElseIf Err.Number > 0 Then
                GoTo Fehler
            End If

            ' The test uses only the left end and is strict, so a value exactly equal to txtIY1 or
            ' txtIY2 draws nothing.
            If fx < txtIY2.Text And fx > txtIY1.Text Then


                ' Maps the x range onto 0…430 pixels. With -5…5, i = -5 gives x = 0, i = 0 gives
                ' 215 and x2 for i = -5 gives 43.
                x = 0 + (i - txtIX1.Text) / (txtIX2.Text - txtIX1.Text) * 430 'x1 berechnen
                x2 = 0 + (i + (txtIX2.Text - txtIX1.Text) / n - txtIX1.Text) / (txtIX2.Text - txtIX1.Text) * 430 'x2 berechnen

                ' Pixel rows grow downwards, hence the minus. With txtIY1 = -10 and txtIY2 = 10,
                ' one unit is 21.5 pixels, so fx = 2 lies 43 pixels above row Y0.
                y = Y0 - fx * 430 / (txtIY2.Text - txtIY1.Text) 'y1 berechnen
                y2 = Y0 - fx2 * 430 / (txtIY2.Text - txtIY1.Text) 'y2 berechnen


                'y und y2 müssen einzeln geprüft werden
                'Es wird die Verbindung zwischen zwei Punkten gezeichnet :
                '(x, y) erster Punkt, (x2, y2) zweiter Punkt

                If y > 0 And y < 430 Then BG.DrawLine(Wert, CInt(x), CInt(y), CInt(x2), CInt(y2))

            End If

' Every normal pass and every error-5 skip come through here. Clearing Err stops one bad point
' from sending later points to Fehler.
naechste:
            flag = 0
            Err.Number = 0
        Next i

        ' Releases the Graphics and the Pen on the normal path. Fehler releases them on its own
        ' paths.
        BG.Dispose()
        Wert.Dispose()
        Exit Sub

' Reached only by the GoTo in the loop, which runs after flag has been set to 1.
Fehler:
        ' Error 91 comes from using an object variable that is Nothing, for example when creating
        ' sc failed. It is reported as a registration problem.
        If Err.Number = 91 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbCrLf & Err.Number)
            BG.Dispose()
            Wert.Dispose()
            Exit Sub
        End If
        ' flag is 1 only between the substitution and the label naechste, so the message names the
        ' function in which evaluation failed.
        If flag = 1 Then
            MsgBox("Fehler in der 3. Funktion" & vbCrLf & Err.Number, MsgBoxStyle.Critical)
            flag = 0
            Err.Number = 0
        End If
        BG.Dispose()
        Wert.Dispose()

    End Sub


    ''' <summary>
    ''' Same pipeline as btF3_Click, for txtFKT4, drawn in the colour of lblF4.
    ''' </summary>
    Private Sub btF4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btZ4.Click
        On Error Resume Next
        Dim x, x2, y, y2, fx, fx2 As Double
        Dim flag As Integer
        Dim Eingabetext As String
        Dim Eingabetext1 As String
        Dim Eingabetext2 As String
        Dim sc As ScriptControl 'Objektdekaration
        Dim sx As String 'Zeichenkette für die Zahl der z-Achse
        Dim sx2 As String 'Zeichenkette für die um sx verschobene Zahl der z-Achse
        Dim rueck As String
        Dim i As Double 'Zu addierende Zahl auf der z-Achse
        Dim BG As Graphics 'Variable für den Hintergrund III
        Dim n As Integer 'Für die Anzahl der auszugebenden Punkte
        Dim Wert As Pen 'Stift zum Kreis zeichnen

        Dim CLSID_ScriptControl As New Guid("0E59F1D5-1FBE-11D0-8FF2-00A0D10038BC") 'Bestimmung, daß der ScriptControl für den ocx Files zuständig ist
        sc = New MSScriptControl.ScriptControl 'weißt die Eingabe zu

        Eingabetext = UCase(txtFKT4.Text)
        sc.Language = "VBScript" 'stellt die Sprache als Variante von VisualBasic ein '---------------------------------------------------------------------------------------

        If Eingabetext = "" Then Exit Sub

        Eingabetext = Replace(Eingabetext, ",", ".")
        Eingabetext1 = Eingabetext
        rueck = Formeltest(Eingabetext1, modMain.Muster)
        If rueck <> "OK" Then lblErgebnis.Text = rueck : txtFKT4.Focus() : Exit Sub

        Eingabetext = MultiplikationszeichenEinfuegen(Eingabetext)

        txtFKT4.Text = Eingabetext

        Eingabetext = Replace(Eingabetext, ",", ".")
        Eingabetext = Replace(Eingabetext, "(PI)", "(3.14159265358979)")
        Eingabetext = Replace(Eingabetext, "(E)", "(2.71828182845905)")


        Eingabetext = Replace(Eingabetext, ",", ".")

        BG = lblBG.CreateGraphics
        Wert = New Pen(Color.Black) 'Vergabe der Farbe an den Stift
        Wert.Width = CInt(txtStrich.Text)
        Wert.Color = lblF4.BackColor
        n = txtIntervall.Text


        'Zeichnung der Funktion
        For i = txtIX1.Text To txtIX2.Text Step (txtIX2.Text - txtIX1.Text) / n
            sx = Replace(i, ",", ".") '"x" wird als String dargestellt
            sx2 = Replace(i + (txtIX2.Text - txtIX1.Text) / n, ",", ".")

            flag = 1
            Eingabetext1 = Replace(Eingabetext, "(X)", "(" & sx & ")") 'Der x-Wert wird in lambdaa eingesetzt
            Eingabetext2 = Replace(Eingabetext, "(X)", "(" & sx2 & ")")

            fx = sc.Eval(Eingabetext1) 'gibt den y-Wert raus
            fx2 = sc.Eval(Eingabetext2)

            ' As in btF3_Click, error 5 drops the segment and any other error stops the plot.
            If Err.Number = 5 Then
                GoTo naechste
            ElseIf Err.Number > 0 Then
                GoTo Fehler
            End If

            If fx < txtIY2.Text And fx > txtIY1.Text Then


                x = 0 + (i - txtIX1.Text) / (txtIX2.Text - txtIX1.Text) * 430 'x1 berechnen
                x2 = 0 + (i + (txtIX2.Text - txtIX1.Text) / n - txtIX1.Text) / (txtIX2.Text - txtIX1.Text) * 430 'x2 berechnen

                y = Y0 - fx * 430 / (txtIY2.Text - txtIY1.Text) 'y1 berechnen
                y2 = Y0 - fx2 * 430 / (txtIY2.Text - txtIY1.Text) 'y2 berechnen


                'y und y2 müssen einzeln geprüft werden
                'Es wird die Verbindung zwischen zwei Punkten gezeichnet :
                '(x, y) erster Punkt, (x2, y2) zweiter Punkt

                If y > 0 And y < 430 Then BG.DrawLine(Wert, CInt(x), CInt(y), CInt(x2), CInt(y2))

            End If

naechste:
            flag = 0
            Err.Number = 0
        Next i

        BG.Dispose()
        Wert.Dispose()
        Exit Sub

Fehler:
        If Err.Number = 91 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbCrLf & Err.Number)
            BG.Dispose()
            Wert.Dispose()
            Exit Sub
        End If
        If flag = 1 Then
            MsgBox("Fehler in der 4. Funktion" & vbCrLf & Err.Number, MsgBoxStyle.Critical)
            flag = 0
            Err.Number = 0
        End If
        BG.Dispose()
        Wert.Dispose()

    End Sub

    ''' <summary>
    ''' Same pipeline as btF3_Click, for the auxiliary equation in txtHilfsgleichung, drawn in the
    ''' colour of lblF5.
    ''' </summary>
    Private Sub btF5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btZHG.Click
        On Error Resume Next
        Dim x, x2, y, y2, fx, fx2 As Double
        Dim flag As Integer
        Dim Eingabetext As String
        Dim Eingabetext1 As String
        Dim Eingabetext2 As String
        Dim sc As ScriptControl 'Objektdekaration
        Dim sx As String 'Zeichenkette für die Zahl der z-Achse
        Dim sx2 As String 'Zeichenkette für die um sx verschobene Zahl der z-Achse
        Dim rueck As String
        Dim i As Double 'Zu addierende Zahl auf der z-Achse
        Dim BG As Graphics 'Variable für den Hintergrund III
        Dim n As Integer 'Für die Anzahl der auszugebenden Punkte
        Dim Wert As Pen 'Stift zum Kreis zeichnen

        Dim CLSID_ScriptControl As New Guid("0E59F1D5-1FBE-11D0-8FF2-00A0D10038BC") 'Bestimmung, daß der ScriptControl für den ocx Files zuständig ist
        sc = New MSScriptControl.ScriptControl 'weißt die Eingabe zu

        Eingabetext = UCase(txtHilfsgleichung.Text)
        sc.Language = "VBScript" 'stellt die Sprache als Variante von VisualBasic ein '---------------------------------------------------------------------------------------

        If Eingabetext = "" Then Exit Sub

        Eingabetext = Replace(Eingabetext, ",", ".")
        Eingabetext1 = Eingabetext
        rueck = Formeltest(Eingabetext1, modMain.Muster)
        If rueck <> "OK" Then lblErgebnis.Text = rueck : txtHilfsgleichung.Focus() : Exit Sub

        Eingabetext = MultiplikationszeichenEinfuegen(Eingabetext)

        txtHilfsgleichung.Text = Eingabetext

        Eingabetext = Replace(Eingabetext, ",", ".")
        Eingabetext = Replace(Eingabetext, "(PI)", "(3.14159265358979)")
        Eingabetext = Replace(Eingabetext, "(E)", "(2.71828182845905)")


        Eingabetext = Replace(Eingabetext, ",", ".")

        BG = lblBG.CreateGraphics
        Wert = New Pen(Color.Black) 'Vergabe der Farbe an den Stift
        Wert.Width = CInt(txtStrich.Text)
        Wert.Color = lblF5.BackColor
        n = txtIntervall.Text


        'Zeichnung der Funktion
        For i = txtIX1.Text To txtIX2.Text Step (txtIX2.Text - txtIX1.Text) / n
            sx = Replace(i, ",", ".") '"x" wird als String dargestellt
            sx2 = Replace(i + (txtIX2.Text - txtIX1.Text) / n, ",", ".")

            flag = 1
            Eingabetext1 = Replace(Eingabetext, "(X)", "(" & sx & ")") 'Der x-Wert wird in lambdaa eingesetzt
            Eingabetext2 = Replace(Eingabetext, "(X)", "(" & sx2 & ")")

            fx = sc.Eval(Eingabetext1) 'gibt den y-Wert raus
            fx2 = sc.Eval(Eingabetext2)

            ' As in btF3_Click, error 5 drops the segment and any other error stops the plot.
            If Err.Number = 5 Then
                GoTo naechste
            ElseIf Err.Number > 0 Then
                GoTo Fehler
            End If

            If fx < txtIY2.Text And fx > txtIY1.Text Then


                x = 0 + (i - txtIX1.Text) / (txtIX2.Text - txtIX1.Text) * 430 'x1 berechnen
                x2 = 0 + (i + (txtIX2.Text - txtIX1.Text) / n - txtIX1.Text) / (txtIX2.Text - txtIX1.Text) * 430 'x2 berechnen

                y = Y0 - fx * 430 / (txtIY2.Text - txtIY1.Text) 'y1 berechnen
                y2 = Y0 - fx2 * 430 / (txtIY2.Text - txtIY1.Text) 'y2 berechnen


                'y und y2 müssen einzeln geprüft werden
                'Es wird die Verbindung zwischen zwei Punkten gezeichnet :
                '(x, y) erster Punkt, (x2, y2) zweiter Punkt

                If y > 0 And y < 430 Then BG.DrawLine(Wert, CInt(x), CInt(y), CInt(x2), CInt(y2))

            End If

naechste:
            flag = 0
            Err.Number = 0
        Next i

        BG.Dispose()
        Wert.Dispose()
        Exit Sub

Fehler:
        If Err.Number = 91 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" & vbCrLf & Err.Number)
            BG.Dispose()
            Wert.Dispose()
            Exit Sub
        End If
        If flag = 1 Then
            MsgBox("Fehler in der 5. Funktion" & vbCrLf & Err.Number, MsgBoxStyle.Critical)
            flag = 0
            Err.Number = 0
        End If
        BG.Dispose()
        Wert.Dispose()

    End Sub

    ''' <summary>
    ''' Keypad digit. Like every keypad handler below, it types its token into txtF at the caret.
    ''' </summary>
    Private Sub bt1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt1.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength

            ' Assigning SelectedText replaces any selected text, or inserts at the caret if
            ' nothing is selected, and leaves the caret just after the new text.
            .SelectedText = "1"
            i = Len(.Text)
        End With

    End Sub

    Private Sub bt2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt2.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength

            .SelectedText = "2"
            i = Len(.Text)
        End With
    End Sub

    Private Sub bt3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt3.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength

            .SelectedText = "3"
            i = Len(.Text)
        End With
    End Sub

    Private Sub bt4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt4.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            .SelectedText = "4"
            i = Len(.Text)
        End With
    End Sub

    Private Sub bt5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt5.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            .SelectedText = "5"
            i = Len(.Text)
        End With
    End Sub

    Private Sub bt6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt6.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            .SelectedText = "6"
            i = Len(.Text)
        End With
    End Sub

    Private Sub bt7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt7.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            .SelectedText = "7"
            i = Len(.Text)
        End With
    End Sub

    Private Sub bt8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt8.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            .SelectedText = "8"
            i = Len(.Text)
        End With
    End Sub

    Private Sub bt9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt9.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            .SelectedText = "9"
            i = Len(.Text)
        End With
    End Sub

    Private Sub bt0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt0.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            .SelectedText = "0"
            i = Len(.Text)
        End With
    End Sub

    Private Sub btKom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btKom.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            ' A comma is typed as the decimal separator. The plot handlers convert commas to
            ' points before evaluating their own formula boxes.
            .SelectedText = ","
            i = Len(.Text)
        End With
    End Sub

    Private Sub btPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPlus.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            .SelectedText = "+"
            i = Len(.Text)
        End With
    End Sub

    Private Sub btMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMinus.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            .SelectedText = "-"
            i = Len(.Text)
        End With
    End Sub

    Private Sub btMal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMal.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            .SelectedText = "*"
            i = Len(.Text)
        End With
    End Sub


    Private Sub btDurch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDurch.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            .SelectedText = "/"
            i = Len(.Text)
        End With
    End Sub

    Private Sub btHoch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHoch.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            .SelectedText = "^"
            i = Len(.Text)
        End With
    End Sub


    Private Sub btKA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btKA.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            .SelectedText = "("
            i = Len(.Text)
        End With
    End Sub

    Private Sub btKZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btKZ.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            .SelectedText = ")"
            i = Len(.Text)
        End With

    End Sub

    Private Sub btE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btE.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            ' Inserted with its parentheses, so it matches the "(E)" form that the plot handlers
            ' replace with a number.
            .SelectedText = "(E)"
            i = Len(.Text)
        End With
    End Sub

    Private Sub btPi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPI.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            ' Inserted with its parentheses to match the "(PI)" form that the plot handlers
            ' replace.
            .SelectedText = "(PI)"
            i = Len(.Text)
        End With
    End Sub


    Private Sub btEXP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btEXP.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            ' The function name comes with its opening parenthesis. The user types the argument
            ' and closes it with btKZ.
            .SelectedText = "EXP("
            i = Len(.Text)
        End With
    End Sub

    Private Sub btSIN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSIN.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            .SelectedText = "SIN("
            i = Len(.Text)
        End With
    End Sub

    Private Sub btCOS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCOS.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            .SelectedText = "COS("
            i = Len(.Text)
        End With
    End Sub

    Private Sub btTAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btTAN.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            .SelectedText = "TAN("
            i = Len(.Text)
        End With
    End Sub

    Private Sub btATN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btATN.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            .SelectedText = "ATN("
            i = Len(.Text)
        End With
    End Sub

    Private Sub btSGN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSGN.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            .SelectedText = "SGN("
            i = Len(.Text)
        End With
    End Sub

    Private Sub btINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btINT.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            .SelectedText = "INT("
            i = Len(.Text)
        End With
    End Sub

    Private Sub btFIX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btFIX.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            .SelectedText = "FIX("
            i = Len(.Text)
        End With
    End Sub

    Private Sub btSQR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSQR.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            ' SQR and LOG are passed to VBScript unchanged. A negative square root or a
            ' non-positive logarithm fails inside Eval.
            .SelectedText = "SQR("
            i = Len(.Text)
        End With
    End Sub

    Private Sub btLOG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLOG.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            .SelectedText = "LOG("
            i = Len(.Text)
        End With
    End Sub

    Private Sub btABS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btABS.Click
        Dim i As Integer

        With txtF
            i = .SelectionStart + .SelectionLength
            ' Last keypad function. Like the others it adds only the opening parenthesis, so the
            ' user must close it.
            .SelectedText = "ABS("
            i = Len(.Text)
        End With
    End Sub

End Class
