' Handles the keyboard and mouse input of the form's entry boxes. Buttons build up the expression
' in txtF, KeyPress handlers filter or translate keys, and double-clicks copy text between txtF,
' the txtFKT boxes, txtHilfsgleichung, the point boxes and txtX. Keystrokes in txtA to txtE and
' txtP01X are limited to digits, one comma, signs and a few control keys, a typed period becomes a
' comma, and Enter chains focus from txtA through txtE to txtP01X and then btStartKD. Any change
' to txtA to txtE discards dependent state: it empties the start point, zeroes the shared fields
' through Variable_Loeschen and clears the function boxes through Ableitungen_Loeschen. Clearing a
' box raises its own TextChanged event, so these resets can cascade and the order of assignments
' in the handlers matters.
Partial Public Class frmKurvendiskussion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigning SelectedText replaces any highlighted text in txtF with "(A)", or inserts it at
    ''' the caret when nothing is selected; the six handlers below do the same with their own
    ''' letter.
    ''' </summary>
    Private Sub btVarA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btVarA.Click
        Dim n As Integer
        With txtF
            n = .SelectionStart + .SelectionLength
            .SelectedText = "(A)"
            n = Len(.Text)
        End With
    End Sub

    Private Sub btVarB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btVarB.Click
        Dim n As Integer
        With txtF
            n = .SelectionStart + .SelectionLength
            .SelectedText = "(B)"
            n = Len(.Text)
        End With
    End Sub

    Private Sub btVarC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btVarC.Click
        Dim n As Integer
        With txtF
            n = .SelectionStart + .SelectionLength
            .SelectedText = "(C)"
            n = Len(.Text)
        End With
    End Sub

    Private Sub btVarD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btVarD.Click
        Dim n As Integer
        With txtF
            n = .SelectionStart + .SelectionLength
            .SelectedText = "(D)"
            n = Len(.Text)
        End With
    End Sub

    Private Sub btVarF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btVarF.Click
        Dim n As Integer
        With txtF
            n = .SelectionStart + .SelectionLength
            .SelectedText = "(F)"
            n = Len(.Text)
        End With
    End Sub

    Private Sub btVarG_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btVarG.Click
        Dim n As Integer
        With txtF
            n = .SelectionStart + .SelectionLength
            .SelectedText = "(G)"
            n = Len(.Text)
        End With
    End Sub

    Private Sub btVarX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btVarX.Click
        Dim n As Integer
        With txtF
            n = .SelectionStart + .SelectionLength
            .SelectedText = "(X)"
            n = Len(.Text)
        End With
    End Sub

    ''' <summary>
    ''' Deletes the last character of txtF wherever the caret is, e.g. "(A)+1" becomes "(A)+", then
    ''' moves the caret to the end so further typing appends.
    ''' </summary>
    Private Sub btBS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btBS.Click
        ' The empty check is needed because on an empty box Len - 1 is -1, and Mid raises an
        ' ArgumentException for a negative length.
        If txtF.Text <> "" Then
            txtF.Text = Mid(txtF.Text, 1, Len(txtF.Text) - 1)
        End If
        txtF.SelectionStart = Len(txtF.Text)
    End Sub

    ''' <summary>
    ''' Resets both the expression being edited and the displayed result; the txtFKT boxes and txtX
    ''' keep their content.
    ''' </summary>
    Private Sub btC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btC.Click
        txtF.Text = ""
        lblErgebnis.Text = ""
    End Sub

    ''' <summary>
    ''' Each typed character goes to InputVBScript as its code, and the returned code replaces the
    ''' key, so that function decides what lands in txtF; the five KeyPress handlers for the
    ''' function boxes below are routed the same way.
    ''' </summary>
    Private Sub txtF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtF.KeyPress
        Dim n As Integer
        n = Asc(e.KeyChar)
        n = InputVBScript(n)
        e.KeyChar = Chr(n)
    End Sub

    ''' <summary>
    ''' Copies txtF into the box chosen by obF1 to obF5. Each option is tested on its own, so every
    ''' checked option receives a copy and nothing is written when none is checked; the txtFKT
    ''' double-click handlers below copy in the opposite direction.
    ''' </summary>
    Private Sub txtF_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtF.DoubleClick
        If obF1.Checked = True Then
            txtFKT1.Text = txtF.Text
        End If
        If obF2.Checked = True Then
            txtFKT2.Text = txtF.Text
        End If
        If obF3.Checked = True Then
            txtFKT3.Text = txtF.Text
        End If
        If obF4.Checked = True Then
            txtFKT4.Text = txtF.Text
        End If
        If obF5.Checked = True Then
            txtHilfsgleichung.Text = txtF.Text
        End If
    End Sub

    Private Sub txtFKT1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFKT1.KeyPress
        Dim n As Integer
        n = Asc(e.KeyChar)
        n = InputVBScript(n)
        e.KeyChar = Chr(n)
    End Sub

    Private Sub txtFKT2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFKT2.KeyPress
        Dim n As Integer
        n = Asc(e.KeyChar)
        n = InputVBScript(n)
        e.KeyChar = Chr(n)
    End Sub

    Private Sub txtFKT3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFKT3.KeyPress
        Dim n As Integer
        n = Asc(e.KeyChar)
        n = InputVBScript(n)
        e.KeyChar = Chr(n)
    End Sub

    Private Sub txtFKT4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFKT4.KeyPress
        Dim n As Integer
        n = Asc(e.KeyChar)
        n = InputVBScript(n)
        e.KeyChar = Chr(n)
    End Sub

    Private Sub txtFKT5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHilfsgleichung.KeyPress
        Dim n As Integer
        n = Asc(e.KeyChar)
        n = InputVBScript(n)
        e.KeyChar = Chr(n)
    End Sub

    ''' <summary>
    ''' Loads the stored function back into txtF for editing, overwriting whatever expression was
    ''' there.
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

    Private Sub txtFKT5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHilfsgleichung.DoubleClick
        txtF.Text = txtHilfsgleichung.Text
    End Sub

    ''' <summary>
    ''' Each of these clear buttons empties exactly one box; btCHG is wired to txtHilfsgleichung
    ''' even though its handler is named btCF5_Click.
    ''' </summary>
    Private Sub btCF1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btCF1.Click
        txtFKT1.Text = ""
    End Sub

    Private Sub btCF2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btCF2.Click
        txtFKT2.Text = ""
    End Sub

    Private Sub btCF3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btCF3.Click
        txtFKT3.Text = ""
    End Sub

    Private Sub btCF4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btCF4.Click
        txtFKT4.Text = ""
    End Sub

    Private Sub btCF5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btCHG.Click
        txtHilfsgleichung.Text = ""
    End Sub

    ''' <summary>
    ''' Empties only txtX; txtF and lblErgebnis keep their content.
    ''' </summary>
    Private Sub btCx_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btCX.Click
        txtX.Text = ""
    End Sub

    ''' <summary>
    ''' Each box whose text actually changes raises its TextChanged event, so Variable_Loeschen and
    ''' Ableitungen_Loeschen can run up to five times during this clear.
    ''' </summary>
    Private Sub btCKo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btCKo.Click
        txtA.Text = ""
        txtB.Text = ""
        txtC.Text = ""
        txtD.Text = ""
        txtE.Text = ""
    End Sub

    ''' <summary>
    ''' Any edit of a coefficient resets everything computed from the boxes. txtP01X is emptied
    ''' before txtP01Y because clearing txtP01X fires txtP01X_TextChanged, which writes "0" into
    ''' txtP01Y; the next line then empties txtP01Y again, and swapping the two lines would leave
    ''' "0" behind.
    ''' </summary>
    Private Sub txtA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtA.TextChanged
        txtP01X.Text = ""
        txtP01Y.Text = ""
        Variable_Loeschen()
        Ableitungen_Loeschen()
    End Sub

    ''' <summary>
    ''' Decimal key filter, repeated for txtB to txtE and txtP01X. Enter moves focus to txtB and
    ''' empties it, which fires txtB_TextChanged and its resets. Backspace and the control codes 3
    ''' and 22 (Ctrl+C and Ctrl+V) pass through unchanged.
    ''' </summary>
    Private Sub txtA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtA.KeyPress
        Dim n As Integer
        n = Asc(e.KeyChar)
        If n = Keys.Enter Then
            txtB.Focus()
            txtB.Text = ""
            n = 0
        ElseIf n = Keys.Back Then
            Exit Sub
        ElseIf n = 3 Or n = 22 Then
            Exit Sub
        ElseIf InStr(1, txtA.Text, ",") > 0 And (n = 44 Or n = 46) Then
            e.KeyChar = Chr(0)
        Else
            ' A period is accepted as the separator but stored as a comma, e.g. typing "1.5" into
            ' an empty box yields "1,5".
            If n = 46 Then e.KeyChar = Chr(44) : n = 44
            ' Every listed character reaches label 10 and is written back; "0" gets there by
            ' falling out of the Select. Anything else, such as a letter or "*", becomes character
            ' 0. Signs are not limited to the first position, so "3-" is accepted.
            Select Case e.KeyChar
                Case "0" : n = n
                Case "1" : GoTo 10
                Case "2" : GoTo 10
                Case "3" : GoTo 10
                Case "4" : GoTo 10
                Case "5" : GoTo 10
                Case "6" : GoTo 10
                Case "7" : GoTo 10
                Case "8" : GoTo 10
                Case "9" : GoTo 10
                Case "0" : GoTo 10
                Case "," : GoTo 10
                Case "-" : GoTo 10
                Case "+" : GoTo 10
                Case Else
                    e.KeyChar = Chr(0)
                    Exit Sub
            End Select
10:
            e.KeyChar = Chr(n)
        End If
    End Sub

    ''' <summary>
    ''' Same reset as txtA_TextChanged, with txtP01X cleared before txtP01Y for the same reason.
    ''' </summary>
    Private Sub txtB_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtB.TextChanged
        txtP01X.Text = ""
        txtP01Y.Text = ""
        Variable_Loeschen()
        Ableitungen_Loeschen()
    End Sub

    ''' <summary>
    ''' Same filter as txtA_KeyPress; the comma check looks only at txtB's own text.
    ''' </summary>
    Private Sub txtB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtB.KeyPress
        Dim n As Integer
        n = Asc(e.KeyChar)
        ' Enter moves to txtC and empties it, like txtA's Enter does with txtB.
        If n = Keys.Enter Then
            txtC.Focus()
            txtC.Text = ""
            n = 0
        ElseIf n = Keys.Back Then
            Exit Sub
        ElseIf n = 3 Or n = 22 Then
            Exit Sub
        ElseIf InStr(1, txtB.Text, ",") > 0 And (n = 44 Or n = 46) Then
            e.KeyChar = Chr(0)
        Else
            If n = 46 Then e.KeyChar = Chr(44) : n = 44
            Select Case e.KeyChar
                Case "0" : n = n
                Case "1" : GoTo 10
                Case "2" : GoTo 10
                Case "3" : GoTo 10
                Case "4" : GoTo 10
                Case "5" : GoTo 10
                Case "6" : GoTo 10
                Case "7" : GoTo 10
                Case "8" : GoTo 10
                Case "9" : GoTo 10
                Case "0" : GoTo 10
                Case "," : GoTo 10
                Case "-" : GoTo 10
                Case "+" : GoTo 10
                Case Else
                    e.KeyChar = Chr(0)
                    Exit Sub
            End Select
10:
            e.KeyChar = Chr(n)
        End If
    End Sub

    ''' <summary>
    ''' Same reset as for txtA, triggered by txtC, including when txtB's Enter empties it.
    ''' </summary>
    Private Sub txtC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtC.TextChanged
        txtP01X.Text = ""
        txtP01Y.Text = ""
        Variable_Loeschen()
        Ableitungen_Loeschen()
    End Sub

    ''' <summary>
    ''' Same filter as txtA_KeyPress; Enter passes focus on to txtD and empties it.
    ''' </summary>
    Private Sub txtC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtC.KeyPress
        Dim n As Integer
        n = Asc(e.KeyChar)
        If n = Keys.Enter Then
            txtD.Focus()
            txtD.Text = ""
            n = 0
        ElseIf n = Keys.Back Then
            Exit Sub
        ElseIf n = 3 Or n = 22 Then
            Exit Sub
        ElseIf InStr(1, txtC.Text, ",") > 0 And (n = 44 Or n = 46) Then
            e.KeyChar = Chr(0)
        Else
            If n = 46 Then e.KeyChar = Chr(44) : n = 44
            Select Case e.KeyChar
                Case "0" : n = n
                Case "1" : GoTo 10
                Case "2" : GoTo 10
                Case "3" : GoTo 10
                Case "4" : GoTo 10
                Case "5" : GoTo 10
                Case "6" : GoTo 10
                Case "7" : GoTo 10
                Case "8" : GoTo 10
                Case "9" : GoTo 10
                Case "0" : GoTo 10
                Case "," : GoTo 10
                Case "-" : GoTo 10
                Case "+" : GoTo 10
                Case Else
                    e.KeyChar = Chr(0)
                    Exit Sub
            End Select
10:
            e.KeyChar = Chr(n)
        End If
    End Sub

    ''' <summary>
    ''' Same reset as for txtA, triggered by txtD.
    ''' </summary>
    Private Sub txtD_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD.TextChanged
        txtP01X.Text = ""
        txtP01Y.Text = ""
        Variable_Loeschen()
        Ableitungen_Loeschen()
    End Sub

    ''' <summary>
    ''' Same filter as txtA_KeyPress; Enter passes focus on to txtE and empties it.
    ''' </summary>
    Private Sub txtD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtD.KeyPress
        Dim n As Integer
        n = Asc(e.KeyChar)
        If n = Keys.Enter Then
            txtE.Focus()
            txtE.Text = ""
            n = 0
        ElseIf n = Keys.Back Then
            Exit Sub
        ElseIf n = 3 Or n = 22 Then
            Exit Sub
        ElseIf InStr(1, txtD.Text, ",") > 0 And (n = 44 Or n = 46) Then
            e.KeyChar = Chr(0)
        Else
            If n = 46 Then e.KeyChar = Chr(44) : n = 44
            Select Case e.KeyChar
                Case "0" : n = n
                Case "1" : GoTo 10
                Case "2" : GoTo 10
                Case "3" : GoTo 10
                Case "4" : GoTo 10
                Case "5" : GoTo 10
                Case "6" : GoTo 10
                Case "7" : GoTo 10
                Case "8" : GoTo 10
                Case "9" : GoTo 10
                Case "0" : GoTo 10
                Case "," : GoTo 10
                Case "-" : GoTo 10
                Case "+" : GoTo 10
                Case Else
                    e.KeyChar = Chr(0)
                    Exit Sub
            End Select
10:
            e.KeyChar = Chr(n)
        End If
    End Sub

    ''' <summary>
    ''' Same reset as for txtA, triggered by txtE.
    ''' </summary>
    Private Sub txtE_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtE.TextChanged
        txtP01X.Text = ""
        txtP01Y.Text = ""
        Variable_Loeschen()
        Ableitungen_Loeschen()
    End Sub

    ''' <summary>
    ''' Last box of the coefficient chain: Enter moves focus to txtP01X and empties it, and if that
    ''' changes its text, txtP01X_TextChanged sets txtP01Y to "0".
    ''' </summary>
    Private Sub txtE_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtE.KeyPress
        Dim n As Integer
        n = Asc(e.KeyChar)
        If n = Keys.Enter Then
            txtP01X.Focus()
            txtP01X.Text = ""
            n = 0
        ElseIf n = Keys.Back Then
            Exit Sub
        ElseIf n = 3 Or n = 22 Then
            Exit Sub
        ElseIf InStr(1, txtE.Text, ",") > 0 And (n = 44 Or n = 46) Then
            e.KeyChar = Chr(0)
        Else
            If n = 46 Then e.KeyChar = Chr(44) : n = 44
            Select Case e.KeyChar
                Case "0" : n = n
                Case "1" : GoTo 10
                Case "2" : GoTo 10
                Case "3" : GoTo 10
                Case "4" : GoTo 10
                Case "5" : GoTo 10
                Case "6" : GoTo 10
                Case "7" : GoTo 10
                Case "8" : GoTo 10
                Case "9" : GoTo 10
                Case "0" : GoTo 10
                Case "," : GoTo 10
                Case "-" : GoTo 10
                Case "+" : GoTo 10
                Case Else
                    e.KeyChar = Chr(0)
                    Exit Sub
            End Select
10:
            e.KeyChar = Chr(n)
        End If
    End Sub

    ''' <summary>
    ''' Zeroes the shared fields dA, dB, dC, dD, dF and hgA to hgD, and empties txtNSt1, the P02 to
    ''' P04, PE1 to PE3, PW1, PW2 and PYX/PYY coordinate boxes and the three lblMMPE labels. The
    ''' start point txtP01X/txtP01Y is not touched here; the TextChanged callers clear it
    ''' themselves.
    ''' </summary>
    Private Sub Variable_Loeschen()
        dA = 0
        dB = 0
        dC = 0
        dD = 0
        dF = 0
        hgA = 0
        hgB = 0
        hgC = 0
        hgD = 0
        txtNSt1.Text = ""
        txtP02X.Text = ""
        txtP02Y.Text = ""
        txtP03X.Text = ""
        txtP03Y.Text = ""
        txtP04X.Text = ""
        txtP04Y.Text = ""
        txtPE1X.Text = ""
        txtPE1Y.Text = ""
        txtPE2X.Text = ""
        txtPE2Y.Text = ""
        txtPE3X.Text = ""
        txtPE3Y.Text = ""
        txtPW1X.Text = ""
        txtPW1Y.Text = ""
        txtPW2X.Text = ""
        txtPW2Y.Text = ""
        txtPYX.Text = ""
        txtPYY.Text = ""
        lblMMPE1.Text = ""
        lblMMPE2.Text = ""
        lblMMPE3.Text = ""
    End Sub

    ''' <summary>
    ''' Empties the four txtFKT boxes and txtHilfsgleichung; every coefficient TextChanged handler
    ''' calls it right after Variable_Loeschen.
    ''' </summary>
    Private Sub Ableitungen_Loeschen()
        txtFKT1.Text = ""
        txtFKT2.Text = ""
        txtFKT3.Text = ""
        txtFKT4.Text = ""
        txtHilfsgleichung.Text = ""
    End Sub

    ''' <summary>
    ''' Every change of the x value, clearing included, sets the y value to "0", so code that wants
    ''' txtP01Y empty must clear it after txtP01X.
    ''' </summary>
    Private Sub txtP01X_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP01X.TextChanged
        txtP01Y.Text = "0"
    End Sub

    ''' <summary>
    ''' Same decimal filter as the coefficient boxes, with two differences: "#" is also accepted,
    ''' and Enter moves focus to btStartKD without emptying any box.
    ''' </summary>
    Private Sub txtP01X_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtP01X.KeyPress
        Dim n As Integer
        n = Asc(e.KeyChar)
        If n = Keys.Enter Then
            btStartKD.Focus()
            n = 0
        ElseIf n = Keys.Back Then
            Exit Sub
        ElseIf n = 3 Or n = 22 Then
            Exit Sub
        ElseIf InStr(1, txtP01X.Text, ",") > 0 And (n = 44 Or n = 46) Then
            e.KeyChar = Chr(0)
        Else
            If n = 46 Then e.KeyChar = Chr(44) : n = 44
            Select Case e.KeyChar
                Case "0" : n = n
                Case "1" : GoTo 10
                Case "2" : GoTo 10
                Case "3" : GoTo 10
                Case "4" : GoTo 10
                Case "5" : GoTo 10
                Case "6" : GoTo 10
                Case "7" : GoTo 10
                Case "8" : GoTo 10
                Case "9" : GoTo 10
                Case "0" : GoTo 10
                Case "," : GoTo 10
                Case "-" : GoTo 10
                Case "+" : GoTo 10
                Case "#" : GoTo 10
                Case Else
                    e.KeyChar = Chr(0)
                    Exit Sub
            End Select
10:
            e.KeyChar = Chr(n)
        End If
    End Sub

    ''' <summary>
    ''' Writes a labelled copy into txtF and replaces its content, e.g. txtP01X holding "1,5" gives
    ''' "P01X = 1,5"; each of the point boxes below follows the same pattern with its own prefix.
    ''' </summary>
    Private Sub txtP01X_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP01X.DoubleClick
        txtF.Text = "P01X = " + txtP01X.Text
    End Sub

    Private Sub txtP01Y_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP01Y.DoubleClick
        txtF.Text = "P01Y = " + txtP01Y.Text
    End Sub

    Private Sub txtP02X_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP02X.DoubleClick
        txtF.Text = "P02X = " + txtP02X.Text
    End Sub

    Private Sub txtP02Y_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP02Y.DoubleClick
        txtF.Text = "P02Y = " + txtP02Y.Text
    End Sub

    Private Sub txtP03X_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP03X.DoubleClick
        txtF.Text = "P03X = " + txtP03X.Text
    End Sub

    Private Sub txtP03Y_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP03Y.DoubleClick
        txtF.Text = "P03Y = " + txtP03Y.Text
    End Sub

    Private Sub txtP04X_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP04X.DoubleClick
        txtF.Text = "P04X = " + txtP04X.Text
    End Sub

    Private Sub txtP04Y_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP04Y.DoubleClick
        txtF.Text = "P04Y = " + txtP04Y.Text
    End Sub

    ''' <summary>
    ''' One handler serves both btHelp and btHilfe; Show opens frmHelpKD without blocking, so this
    ''' form stays usable while help is open.
    ''' </summary>
    Private Sub btHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btHelp.Click, btHilfe.Click
        Call frmHelpKD.Show()
    End Sub

    ''' <summary>
    ''' Copies the displayed result text into txtX, replacing what was there.
    ''' </summary>
    Private Sub lblErgebnis_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblErgebnis.DoubleClick
        txtX.Text = lblErgebnis.Text
    End Sub

    ''' <summary>
    ''' Same labelled copy for the PW, PE and PY boxes; X and Y sit in separate boxes, so a
    ''' double-click puts only one coordinate into txtF.
    ''' </summary>
    Private Sub txtPW1X_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPW1X.DoubleClick
        txtF.Text = "PW1X = " + txtPW1X.Text
    End Sub

    Private Sub txtPW1Y_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPW1Y.DoubleClick
        txtF.Text = "PW1Y = " + txtPW1Y.Text
    End Sub

    Private Sub txtPW2X_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPW2X.DoubleClick
        txtF.Text = "PW2X = " + txtPW2X.Text
    End Sub

    Private Sub txtPW2Y_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPW2Y.DoubleClick
        txtF.Text = "PW2Y = " + txtPW2Y.Text
    End Sub

    Private Sub txtPE1X_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPE1X.DoubleClick
        txtF.Text = "PE1X = " + txtPE1X.Text
    End Sub

    Private Sub txtPE1Y_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPE1Y.DoubleClick
        txtF.Text = "PE1Y = " + txtPE1Y.Text
    End Sub

    Private Sub txtPE2X_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPE2X.DoubleClick
        txtF.Text = "PE2X = " + txtPE2X.Text
    End Sub

    Private Sub txtPE2Y_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPE2Y.DoubleClick
        txtF.Text = "PE2Y = " + txtPE2Y.Text
    End Sub

    Private Sub txtPE3X_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPE3X.DoubleClick
        txtF.Text = "PE3X = " + txtPE3X.Text
    End Sub

    Private Sub txtPE3Y_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPE3Y.DoubleClick
        txtF.Text = "PE3Y = " + txtPE3Y.Text
    End Sub

    ''' <summary>
    ''' Like every point box handler here, this discards the current content of txtF, including an
    ''' expression that is only partly built.
    ''' </summary>
    Private Sub txtPYX_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPYX.DoubleClick
        txtF.Text = "PYX = " + txtPYX.Text
    End Sub

    Private Sub txtPYY_DblClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPYY.DoubleClick
        txtF.Text = "PYY = " + txtPYY.Text
    End Sub

End Class
