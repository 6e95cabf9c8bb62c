' Reads the sixth function formula, checks it, substitutes constants and parameter values, and
' plots it onto the drawing surface of lblBG as a chain of short line segments, evaluating each
' point through a VBScript script control. A set of keyboard buttons writes digits, operators,
' function names and parenthesized placeholders into txtF at the caret. Double-clicks copy
' formulas between txtF and the six fields txtFKT1 to txtFKT6. Key presses in these seven fields
' pass through InputVBScript, whose return replaces the typed character. The placeholders the
' buttons produce, such as (X), (PI) and (A), are exactly the tokens the plot routine searches for
' and replaces, so both sides must keep that spelling.
Partial Public Class frmFunktionen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Plots txtFKT6 over the x interval txtIX1 to txtIX2. Because of On Error Resume Next no
    ''' runtime error leaves the method. Instead Err.Number is inspected after the two Eval calls in
    ''' the loop, and Klammer marks for the handler that an evaluation was running.
    ''' </summary>
    Private Sub btF6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btF6.Click
        On Error Resume Next

        Dim ScriptEngine As MSScriptControl.ScriptControl
        Dim Ausdruck As String
        Dim Ausdruck1 As String
        Dim Ausdruck2 As String
        Dim Exact0 As String
        Dim Ergebnis1 As Double
        Dim Ergebnis2 As Double
        Dim Klammer As Integer
        Dim X1 As Double
        Dim X2 As Double
        Dim Y1 As Double
        Dim Y2 As Double
        Dim xx1 As String
        Dim xx2 As String
        Dim x As Double
        Dim Zeichenfläche As Graphics
        Dim Linie As Integer
        Dim Stift As Pen
        Const xGröße As Double = 430
        Const X0 As Double = 0

        ' If the script control cannot be created, execution continues with ScriptEngine left
        ' Nothing. The first use of it in the loop then raises error 91, which the handler reports
        ' as a registration problem.
        ScriptEngine = New MSScriptControl.ScriptControl

        ' Upper-casing makes the token searches below independent of case, so a hand-typed (x),
        ' (pi) or (a) matches the same placeholders as the keyboard buttons.
        Ausdruck = UCase$(txtFKT6.Text)
        ScriptEngine.Language = "VBScript"

        ' Each check stops before drawing if a parameter placeholder is used but its box is empty,
        ' since the substitution below would otherwise leave "()" in the formula. There is no E
        ' parameter because (E) stands for the constant.
        If InStr(1, Ausdruck, "(A)") > 0 And txtPA.Text = "" Then
            MsgBox("Parameter A ist gesetzt," + vbNewLine + "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, Ausdruck, "(B)") > 0 And txtPB.Text = "" Then
            MsgBox("Parameter B ist gesetzt," + vbNewLine + "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, Ausdruck, "(C)") > 0 And txtPC.Text = "" Then
            MsgBox("Parameter C ist gesetzt," + vbNewLine + "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, Ausdruck, "(D)") > 0 And txtPD.Text = "" Then
            MsgBox("Parameter D ist gesetzt," + vbNewLine + "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, Ausdruck, "(F)") > 0 And txtPF.Text = "" Then
            MsgBox("Parameter F ist gesetzt," + vbNewLine + "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If InStr(1, Ausdruck, "(G)") > 0 And txtPG.Text = "" Then
            MsgBox("Parameter G ist gesetzt," + vbNewLine + "es wurde aber kein Wert angegeben!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If Ausdruck <> "" Then
            ' VBScript needs a dot as decimal separator, so commas become dots before the formula
            ' is tested.
            Ausdruck = Replace(Ausdruck, ",", ".")
            Exact0 = Ausdruck
            Dim ausgabe As String
            ' Formeltest returns the literal "OK" when it accepts the formula against Muster. Any
            ' other return is shown as the error text, and focus goes back to the field.
            ausgabe = Formeltest(Exact0, Muster)

            If ausgabe <> "OK" Then
                lblErgebnis.Text = ausgabe
                txtFKT6.Focus()
                Exit Sub
            End If

            ' The rewritten formula is written back to txtFKT6 before constants and parameter
            ' values are substituted. The field therefore keeps its placeholders but shows the
            ' form that is actually evaluated.
            Ausdruck = MultiplikationszeichenEinfuegen(Ausdruck)
            txtFKT6.Text = Ausdruck

            Ausdruck = Replace(Ausdruck, ",", ".")
            ' Constants become parenthesized literals, so each stays a single operand next to an
            ' operator; for example 2^(PI) becomes 2^(3.14159265358979).
            Ausdruck = Replace(Ausdruck, "(PI)", "(3.14159265358979)")
            Ausdruck = Replace(Ausdruck, "(E)", "(2.71828182845905)")
            Ausdruck = Replace(Ausdruck, "(A)", "(" + txtPA.Text + ")")
            Ausdruck = Replace(Ausdruck, "(B)", "(" + txtPB.Text + ")")
            Ausdruck = Replace(Ausdruck, "(C)", "(" + txtPC.Text + ")")
            Ausdruck = Replace(Ausdruck, "(D)", "(" + txtPD.Text + ")")
            Ausdruck = Replace(Ausdruck, "(F)", "(" + txtPF.Text + ")")
            Ausdruck = Replace(Ausdruck, "(G)", "(" + txtPG.Text + ")")
            ' Repeated because a parameter box may hold a comma decimal such as 1,5, which only
            ' enters the formula through the replacements just above.
            Ausdruck = Replace(Ausdruck, ",", ".")

            lblWarten.Visible = True

            '----------------------------------------
            'Funktion wurde ausgewählt
            '----------------------------------------
            Zeichenfläche = lblBG.CreateGraphics
            ' The width comes from txtStrich and the colour from lblF6, so the sixth curve is
            ' drawn in the colour shown for it.
            Stift = New Pen(Color.Black)
            Stift.Width = CInt(txtStrich.Text)
            Stift.Color = lblF6.BackColor

            ' Linie is the number of segments the x interval is split into.
            Linie = txtIntervall.Text

            ' The step is the interval width divided by Linie. For example, from -5 to 5 with 100
            ' segments, x advances by 0.1, and each start point gives one segment reaching 0.1 to
            ' its right.
            For x = txtIX1.Text To txtIX2.Text Step (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) / Linie

                ' CStr follows the current culture, so a German system produces 0,1. The comma is
                ' turned into a dot so VBScript reads it as a number.
                xx1 = Replace(CStr(x), ",", ".")
                xx2 = Replace(CStr(x + (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) / Linie), ",", ".")

                ' Klammer = 1 marks that an evaluation is running; the handler only shows the
                ' formula error message while it is 1.
                Klammer = 1
                ' Only the exact token (X), as inserted by btVarX, is replaced; a bare X in the
                ' text is left as it stands.
                Ausdruck1 = Replace(Ausdruck, "(X)", "(" + xx1 + ")")
                Ausdruck2 = Replace(Ausdruck, "(X)", "(" + xx2 + ")")
                ' Each segment evaluates both of its ends, so every inner point is computed twice:
                ' once as a right end and once as the next left end.
                Ergebnis1 = ScriptEngine.Eval(Ausdruck1)
                Ergebnis2 = ScriptEngine.Eval(Ausdruck2)


                ' Error 5, which VBScript raises for an invalid procedure call or argument such as
                ' SQR of a negative number, skips just this segment and leaves a gap. Any other
                ' error ends the plot through Err_Handler.
                If Err.Number = 5 Then

                ElseIf Err.Number > 0 Then
                    GoTo Err_Handler
                Else
                    '-------------------------------------------

                    If Ergebnis1 < txtIY2.Text And Ergebnis1 > txtIY1.Text Then

                        ' Maps x linearly onto 0 to 430 pixels. For example, with interval -5 to 5
                        ' and step 0.1, x = 0 gives X1 = 215 and X2 = 215 + 0.1 / 10 * 430 =
                        ' 219.3.
                        X1 = X0 + (x - txtIX1.Text) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) * xGröße
                        X2 = X0 + ((x + (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) / Linie) - CDbl(txtIX1.Text)) / (CDbl(txtIX2.Text) - CDbl(txtIX1.Text)) * xGröße
                        ' From the formula, Y0 is the pixel row for a function value of zero. The
                        ' value is subtracted because screen rows grow downward; with a y range of
                        ' -5 to 5, a value of 1 lands 43 pixels above Y0. The y scale also uses
                        ' 430, so both axes span the same pixel size.
                        Y1 = Y0 - Ergebnis1 * xGröße / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text))
                        Y2 = Y0 - Ergebnis2 * xGröße / (CDbl(txtIY2.Text) - CDbl(txtIY1.Text))

                        ' Only the left end is tested against the 0 to 430 pixel band; the right
                        ' end is drawn wherever it falls, and CInt rounds both ends to whole
                        ' pixels.
                        If Y1 > 0 And Y1 < xGröße Then
                            Zeichenfläche.DrawLine(Stift, CInt(X1), CInt(Y1), CInt(X2), CInt(Y2))
                        End If
                    End If
                End If
                ' Err.Number has to be cleared here. Under On Error Resume Next it would otherwise
                ' stay set, so one undefined point would cause every later segment to be skipped.
                Klammer = 0
                Err.Number = 0
            Next x
            ' Pen and Graphics hold native drawing handles and are released explicitly once all
            ' segments are drawn.
            Stift.Dispose()
            Zeichenfläche.Dispose()
        End If

        ' Also reached when the formula is empty; the wait label is hidden on this normal exit.
        lblWarten.Visible = False
        Exit Sub

' Error 91 means an object reference was Nothing, which here arises when the script control could
' not be created; the message therefore points to the registration of msscript.ocx.
Err_Handler:
        ' From inside the loop only errors other than 5 jump here, and the message tells
        ' them apart by Klammer.
        If Err.Number = 91 Then
            MsgBox("Fehler bei der Registrierung von msscript.ocx" + vbNewLine + CStr(Err.Number), MsgBoxStyle.OkOnly)
            lblWarten.Visible = False
        ElseIf Klammer = 1 Then
            MsgBox("Fehler in der 6. Funktion" & vbNewLine & Err.Number & vbNewLine & Err.Description, MsgBoxStyle.Critical)
            Klammer = 0
            Err.Number = 0
            lblWarten.Visible = False
        End If
        ' The jump out of the loop bypasses the normal release, so the pen and drawing surface are
        ' released here as well.
        Stift.Dispose()
        Zeichenfläche.Dispose()

    End Sub

    '----------------------------------------
    'Die Button der Nebentastatur
    '----------------------------------------
    Private Sub bt1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt1.Click
        ' Each keyboard button writes its token through SelectedText. This replaces any selected
        ' text or, with no selection, inserts at the caret, and leaves the caret just after the
        ' new text.
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "1"
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub bt2_Click(sender As Object, e As EventArgs) Handles bt2.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "2"
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub bt3_Click(sender As Object, e As EventArgs) Handles bt3.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "3"
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub bt4_Click(sender As Object, e As EventArgs) Handles bt4.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "4"
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub bt5_Click(sender As Object, e As EventArgs) Handles bt5.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "5"
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub bt6_Click(sender As Object, e As EventArgs) Handles bt6.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "6"
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub bt7_Click(sender As Object, e As EventArgs) Handles bt7.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "7"
            Pos = Len(.Text)
        End With

    End Sub

    Private Sub bt8_Click(sender As Object, e As EventArgs) Handles bt8.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "8"
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub bt9_Click(sender As Object, e As EventArgs) Handles bt9.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "9"
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub bt0_Click(sender As Object, e As EventArgs) Handles bt0.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "0"
            Pos = Len(.Text)
        End With
    End Sub

    ''' <summary>
    ''' Inserts a comma as decimal separator; btF6 turns commas into dots before evaluation.
    ''' </summary>
    Private Sub btKom_Click(sender As Object, e As EventArgs) Handles btKom.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = ","
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub btPlus_Click(sender As Object, e As EventArgs) Handles btPlus.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "+"
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub btMinus_Click(sender As Object, e As EventArgs) Handles btMinus.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "-"
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub btMal_Click(sender As Object, e As EventArgs) Handles btMal.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "*"
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub btDurch_Click(sender As Object, e As EventArgs) Handles btDurch.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "/"
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub btHoch_Click(sender As Object, e As EventArgs) Handles btHoch.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "^"
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub btKA_Click(sender As Object, e As EventArgs) Handles btKA.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "("
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub btKZ_Click(sender As Object, e As EventArgs) Handles btKZ.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = ")"
            Pos = Len(.Text)
        End With
    End Sub

    ''' <summary>
    ''' (E) is written with its parentheses because btF6 replaces exactly that token with the value
    ''' of e; a bare E would stay in the formula.
    ''' </summary>
    Private Sub btE_Click(sender As Object, e As EventArgs) Handles btE.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(E)"
            Pos = Len(.Text)
        End With
    End Sub

    ''' <summary>
    ''' (PI) must keep this spelling for the same reason, as btF6 replaces only the parenthesized
    ''' token.
    ''' </summary>
    Private Sub btPi_Click(sender As Object, e As EventArgs) Handles btPI.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(PI)"
            Pos = Len(.Text)
        End With
    End Sub

    ''' <summary>
    ''' Function buttons insert only the name and the opening parenthesis. The argument and closing
    ''' parenthesis follow by further input, for example btVarX and then btKZ.
    ''' </summary>
    Private Sub btEXP_Click(sender As Object, e As EventArgs) Handles btEXP.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "EXP("
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub btSIN_Click(sender As Object, e As EventArgs) Handles btSIN.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "SIN("
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub btCOS_Click(sender As Object, e As EventArgs) Handles btCOS.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "COS("
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub btTAN_Click(sender As Object, e As EventArgs) Handles btTAN.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "TAN("
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub btATN_Click(sender As Object, e As EventArgs) Handles btATN.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "ATN("
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub btSGN_Click(sender As Object, e As EventArgs) Handles btSGN.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "SGN("
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub btINT_Click(sender As Object, e As EventArgs) Handles btINT.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "INT("
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub btFIX_Click(sender As Object, e As EventArgs) Handles btFIX.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "FIX("
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub btSQR_Click(sender As Object, e As EventArgs) Handles btSQR.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "SQR("
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub btLOG_Click(sender As Object, e As EventArgs) Handles btLOG.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "LOG("
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub btABS_Click(sender As Object, e As EventArgs) Handles btABS.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "ABS("
            Pos = Len(.Text)
        End With
    End Sub

    ''' <summary>
    ''' Parameter tokens carry parentheses so btF6 can substitute the box values. btF6 refuses to
    ''' plot while a parameter used in the formula has an empty box.
    ''' </summary>
    Private Sub btVarA_Click(sender As Object, e As EventArgs) Handles btVarA.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(A)"
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub btVarB_Click(sender As Object, e As EventArgs) Handles btVarB.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(B)"
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub btVarC_Click(sender As Object, e As EventArgs) Handles btVarC.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(C)"
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub btVarD_Click(sender As Object, e As EventArgs) Handles btVarD.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(D)"
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub btVarF_Click(sender As Object, e As EventArgs) Handles btVarF.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(F)"
            Pos = Len(.Text)
        End With
    End Sub

    Private Sub btVarG_Click(sender As Object, e As EventArgs) Handles btVarG.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(G)"
            Pos = Len(.Text)
        End With
    End Sub

    ''' <summary>
    ''' (X) is the only token that btF6 replaces with the running x value of each segment.
    ''' </summary>
    Private Sub btVarX_Click(sender As Object, e As EventArgs) Handles btVarX.Click
        With txtF
            Dim Pos As Integer = .SelectionStart + .SelectionLength
            .SelectedText = "(X)"
            Pos = Len(.Text)
        End With
    End Sub

    ''' <summary>
    ''' Removes the last character of the text, not the one before the caret. The caret then moves
    ''' to the end, so further button input appends.
    ''' </summary>
    Private Sub btBS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btBS.Click
        If txtF.Text <> "" Then txtF.Text = Mid$(txtF.Text, 1, Len(txtF.Text) - 1)
        txtF.SelectionStart = Len(txtF.Text)
    End Sub

    ''' <summary>
    ''' Also clears lblErgebnis, which holds the message returned by Formeltest.
    ''' </summary>
    Private Sub btC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btC.Click
        txtF.Text = ""
        lblErgebnis.Text = ""
    End Sub

    ''' <summary>
    ''' InputVBScript receives the character code and returns the code that is actually entered, so
    ''' the same handling applies to txtF and all six function fields.
    ''' </summary>
    Private Sub txtF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtF.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        KeyAscii = InputVBScript(KeyAscii)
        e.KeyChar = Chr(KeyAscii)
    End Sub

    ''' <summary>
    ''' Copies txtF into each function field whose option button is checked; the tests are
    ''' independent of one another.
    ''' </summary>
    Private Sub txtF_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtF.DoubleClick
        If obF1.Checked = True Then txtFKT1.Text = txtF.Text
        If obF2.Checked = True Then txtFKT2.Text = txtF.Text
        If obF3.Checked = True Then txtFKT3.Text = txtF.Text
        If obF4.Checked = True Then txtFKT4.Text = txtF.Text
        If obF5.Checked = True Then txtFKT5.Text = txtF.Text
        If obF6.Checked = True Then txtFKT6.Text = txtF.Text
    End Sub

    ''' <summary>
    ''' Same handling as txtF_KeyPress, repeated for each of the six function fields.
    ''' </summary>
    Private Sub txtFKT1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFKT1.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        KeyAscii = InputVBScript(KeyAscii)
        e.KeyChar = Chr(KeyAscii)
    End Sub

    Private Sub txtFKT2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFKT2.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        KeyAscii = InputVBScript(KeyAscii)
        e.KeyChar = Chr(KeyAscii)
    End Sub

    Private Sub txtFKT3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFKT3.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        KeyAscii = InputVBScript(KeyAscii)
        e.KeyChar = Chr(KeyAscii)
    End Sub

    Private Sub txtFKT4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFKT4.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        KeyAscii = InputVBScript(KeyAscii)
        e.KeyChar = Chr(KeyAscii)
    End Sub

    Private Sub txtFKT5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFKT5.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        KeyAscii = InputVBScript(KeyAscii)
        e.KeyChar = Chr(KeyAscii)
    End Sub

    Private Sub txtFKT6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFKT6.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        KeyAscii = InputVBScript(KeyAscii)
        e.KeyChar = Chr(KeyAscii)
    End Sub

    ''' <summary>
    ''' Double-clicking a function field loads its formula into txtF for editing with the buttons;
    ''' txtF_DoubleClick copies it back.
    ''' </summary>
    Private Sub txtFKT1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFKT1.DoubleClick
        txtF.Text = txtFKT1.Text
    End Sub

    Private Sub txtFKT2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFKT2.DoubleClick
        txtF.Text = txtFKT2.Text
    End Sub

    Private Sub txtFKT3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFKT3.DoubleClick
        txtF.Text = txtFKT3.Text
    End Sub

    Private Sub txtFKT4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFKT4.DoubleClick
        txtF.Text = txtFKT4.Text
    End Sub

    Private Sub txtFKT5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFKT5.DoubleClick
        txtF.Text = txtFKT5.Text
    End Sub

    Private Sub txtFKT6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFKT6.DoubleClick
        txtF.Text = txtFKT6.Text
    End Sub

    ''' <summary>
    ''' Clears only the formula text; curves already drawn on lblBG are left as they are.
    ''' </summary>
    Private Sub btCF1_Click(sender As Object, e As EventArgs) Handles btCF1.Click
        txtFKT1.Text = ""
    End Sub

    Private Sub btCF2_Click(sender As Object, e As EventArgs) Handles btCF2.Click
        txtFKT2.Text = ""
    End Sub

    Private Sub btCF3_Click(sender As Object, e As EventArgs) Handles btCF3.Click
        txtFKT3.Text = ""
    End Sub

    Private Sub btCF4_Click(sender As Object, e As EventArgs) Handles btCF4.Click
        txtFKT4.Text = ""
    End Sub

    Private Sub btCF5_Click(sender As Object, e As EventArgs) Handles btCF5.Click
        txtFKT5.Text = ""
    End Sub

    Private Sub btCF6_Click(sender As Object, e As EventArgs) Handles btCF6.Click
        txtFKT6.Text = ""
    End Sub

    ''' <summary>
    ''' These buttons write through NebentastaturSchreiben instead of into txtF directly.
    ''' </summary>
    Private Sub bt11_Click(sender As Object, e As EventArgs) Handles bt11.Click
        NebentastaturSchreiben("1")
    End Sub

    Private Sub bt22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt22.Click
        NebentastaturSchreiben("2")
    End Sub

    Private Sub bt33_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt33.Click
        NebentastaturSchreiben("3")
    End Sub

    Private Sub bt44_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt44.Click
        NebentastaturSchreiben("4")
    End Sub

    Private Sub bt55_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt55.Click
        NebentastaturSchreiben("5")
    End Sub

    Private Sub bt66_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt66.Click
        NebentastaturSchreiben("6")
    End Sub

    Private Sub bt77_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt77.Click
        NebentastaturSchreiben("7")
    End Sub

    Private Sub bt88_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt88.Click
        NebentastaturSchreiben("8")
    End Sub

    Private Sub bt99_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt99.Click
        NebentastaturSchreiben("9")
    End Sub

    Private Sub bt00_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt00.Click
        NebentastaturSchreiben("0")
    End Sub

    ''' <summary>
    ''' Passes the computed number itself rather than a placeholder token, as do the following
    ''' buttons; for example, 2 * Math.PI is about 6.283.
    ''' </summary>
    Private Sub btEE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btEE.Click
        NebentastaturSchreiben(Math.E)
    End Sub

    Private Sub bt2E_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt2E.Click
        NebentastaturSchreiben(2 * Math.E)
    End Sub

    Private Sub bt2PI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt2Pi.Click
        NebentastaturSchreiben(2 * Math.PI)
    End Sub

    Private Sub btPIPI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btPiPi.Click
        NebentastaturSchreiben(Math.PI)
    End Sub

    Private Sub btPId2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btPid2.Click
        NebentastaturSchreiben(Math.PI / 2)
    End Sub

    Private Sub btPId3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btPid3.Click
        NebentastaturSchreiben(Math.PI / 3)
    End Sub

    Private Sub btPId4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btPid4.Click
        NebentastaturSchreiben(Math.PI / 4)
    End Sub

    Private Sub btPId6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btPid6.Click
        NebentastaturSchreiben(Math.PI / 6)
    End Sub

End Class
