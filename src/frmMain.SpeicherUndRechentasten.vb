' Handles the calculator keypad of the form: digit, comma and sign keys edit the text in txtInput,
' memory keys move or combine that text with txtM2 to txtM4, and function keys replace it with a
' computed value. Binary operators are chained through the accumulator dZW and a pending-operator
' flag among bolPlus, bolMinus, bolMal, bolDurch, bolXhY and bolXuY. Each operator key and
' btGleich_Click first applies the pending operator to dZW and the current input, strictly left to
' right without precedence. The flags bolGleich and flgErgebnis tell Zifferntasten and
' btKomma_Click that the next key starts a new number, and flgKomma records that the number being
' typed already holds a comma. Values are parsed with CDbl and written back by implicit
' conversion, both following the current culture.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An empty store is read as 0 by the other memory keys; flgErgebnis = 1 makes the next digit
    ''' replace the display instead of appending to it.
    ''' </summary>
    Private Sub btM2C_Click(sender As Object, e As EventArgs) Handles btM2C.Click
        txtM2.Text = ""
        flgErgebnis = 1
    End Sub

    ''' <summary>
    ''' Swaps display and second store as raw text with no numeric check, after turning an empty
    ''' side into "0"; display "12" with an empty store ends as display "0" and store "12".
    ''' </summary>
    Private Sub btM2X_Click(sender As Object, e As EventArgs) Handles btM2X.Click
        Dim strZW As String

        If txtM2.Text = "" Then
            txtM2.Text = "0"
        End If
        If txtInput.Text = "" Then
            txtInput.Text = "0"
        End If
        strZW = txtInput.Text
        txtInput.Text = txtM2.Text
        txtM2.Text = strZW
        flgErgebnis = 1
    End Sub

    ''' <summary>
    ''' Adds the display to the third store, an empty store or display counting as 0; store "2" and
    ''' display "3" give "5".
    ''' </summary>
    Private Sub btM3P_Click(sender As Object, e As EventArgs) Handles btM3P.Click
        If txtM3.Text = "" Then
            txtM3.Text = "0"
        End If
        If txtInput.Text = "" Then
            txtInput.Text = "0"
        End If
        ' The check comes after the empty-to-"0" steps, so an empty display adds 0 instead of
        ' leaving the handler.
        If Not IsNumeric(txtInput.Text) Then Exit Sub
        txtM3.Text = CDbl(txtM3.Text) + CDbl(txtInput.Text)
        flgErgebnis = 1
    End Sub

    ''' <summary>
    ''' Store minus display: store "10" and display "4" give "6".
    ''' </summary>
    Private Sub btM3M_Click(sender As Object, e As EventArgs) Handles btM3M.Click
        If txtM3.Text = "" Then
            txtM3.Text = "0"
        End If
        If txtInput.Text = "" Then
            txtInput.Text = "0"
        End If
        If Not IsNumeric(txtInput.Text) Then Exit Sub
        txtM3.Text = CDbl(txtM3.Text) - CDbl(txtInput.Text)
        flgErgebnis = 1
    End Sub

    ''' <summary>
    ''' Recall goes through CDbl, so the display gets the number re-formatted, e.g. store "007"
    ''' recalls as "7"; an empty store recalls 0.
    ''' </summary>
    Private Sub btM3R_Click(sender As Object, e As EventArgs) Handles btM3R.Click
        If txtM3.Text = "" Then
            txtInput.Text = "0"
        Else
            txtInput.Text = CDbl(txtM3.Text)
        End If
        flgErgebnis = 1
    End Sub

    Private Sub btM3C_Click(sender As Object, e As EventArgs) Handles btM3C.Click
        txtM3.Text = ""
        flgErgebnis = 1
    End Sub

    ''' <summary>
    ''' Same raw-text exchange as btM2X_Click, using the third store.
    ''' </summary>
    Private Sub btM3X_Click(sender As Object, e As EventArgs) Handles btM3X.Click
        Dim strZW As String

        If txtM3.Text = "" Then
            txtM3.Text = "0"
        End If
        If txtInput.Text = "" Then
            txtInput.Text = "0"
        End If
        strZW = txtInput.Text
        txtInput.Text = txtM3.Text
        txtM3.Text = strZW
        flgErgebnis = 1
    End Sub

    ''' <summary>
    ''' Same rules as btM3P_Click, applied to the fourth store.
    ''' </summary>
    Private Sub btM4P_Click(sender As Object, e As EventArgs) Handles btM4P.Click
        If txtM4.text = "" Then
            txtM4.Text = "0"
        End If
        If txtInput.Text = "" Then
            txtInput.Text = "0"
        End If
        If Not IsNumeric(txtInput.Text) Then Exit Sub
        txtM4.Text = CDbl(txtM4.text) + CDbl(txtInput.Text)
        flgErgebnis = 1
    End Sub

    Private Sub btM4M_Click(sender As Object, e As EventArgs) Handles btM4M.Click
        If txtM4.Text = "" Then
            txtM4.Text = "0"
        End If
        If txtInput.Text = "" Then
            txtInput.Text = "0"
        End If
        If Not IsNumeric(txtInput.Text) Then Exit Sub
        txtM4.Text = CDbl(txtM4.Text) - CDbl(txtInput.Text)
        flgErgebnis = 1
    End Sub

    ''' <summary>
    ''' Same recall rules as btM3R_Click, reading the fourth store.
    ''' </summary>
    Private Sub btM4R_Click(sender As Object, e As EventArgs) Handles btM4R.Click
        If txtM4.Text = "" Then
            txtInput.Text = "0"
        Else
            txtInput.Text = CDbl(txtM4.Text)
        End If
        flgErgebnis = 1
    End Sub

    Private Sub btM4C_Click(sender As Object, e As EventArgs) Handles btM4C.Click
        txtM4.Text = ""
        flgErgebnis = 1
    End Sub

    ''' <summary>
    ''' Same raw-text exchange as btM2X_Click, using the fourth store.
    ''' </summary>
    Private Sub btM4X_Click(sender As Object, e As EventArgs) Handles btM4X.Click
        Dim strZW As String

        If txtM4.Text = "" Then
            txtM4.Text = "0"
        End If
        If txtInput.Text = "" Then
            txtInput.Text = "0"
        End If
        strZW = txtInput.Text
        txtInput.Text = txtM4.Text
        txtM4.Text = strZW
        flgErgebnis = 1
    End Sub

    ''' <summary>
    ''' Drops the last character; an empty display is left alone. No flag changes, so after a result
    ''' the next digit still replaces the shortened text.
    ''' </summary>
    Private Sub btBS_Click(sender As Object, e As EventArgs) Handles btBS.Click
        If txtInput.Text = "" Then
        Else
            txtInput.Text = Mid(txtInput.Text, 1, Len(txtInput.Text) - 1)
        End If
    End Sub

    Private Sub btPi_Click(sender As Object, e As EventArgs) Handles btPi.Click
        On Error GoTo L0
        ' 4·atan(1) equals π. bolGleich and flgErgebnis make the next digit start a new number,
        ' and flgKomma = 0 allows a comma in it.
        txtInput.Text = 4 * Math.Atan(1)
        bolGleich = -1
        flgErgebnis = 1
        flgKomma = 0
        Exit Sub
L0:     txtInput.Text = "ERROR"
    End Sub

    Private Sub btE_Click(sender As Object, e As EventArgs) Handles btE.Click
        On Error GoTo L0
        ' Same flag handling as btPi_Click.
        txtInput.Text = Math.E
        bolGleich = -1
        flgErgebnis = 1
        flgKomma = 0
        Exit Sub
L0:     txtInput.Text = "ERROR"
    End Sub

    ''' <summary>
    ''' Negates the display; "" and "0" are left as they are so no "-0" appears, and non-numeric
    ''' text reaches the label and shows "ERROR".
    ''' </summary>
    Private Sub btPM_Click(sender As Object, e As EventArgs) Handles btPM.Click
        On Error GoTo L0
        If txtInput.Text = "" Then
        Else
            If txtInput.Text = "0" Then
            Else
                txtInput.Text = -1 * CDbl(txtInput.Text)
            End If
        End If
        Exit Sub
L0:     txtInput.Text = "ERROR"
    End Sub

    ''' <summary>
    ''' Appends " # " as a separator between two numbers in one input, unless the input is empty or
    ''' a "#" already stands after its first character.
    ''' </summary>
    Private Sub btSharp_Click(sender As Object, e As EventArgs) Handles btSharp.Click
        If txtInput.Text = "" Then
        Else
            If InStr(txtInput.Text, "#") > 1 Then
            Else
                txtInput.Text = txtInput.Text + " # "
            End If
        End If
    End Sub

    ''' <summary>
    ''' Full reset: display "0" with the caret placed at its end, running value cleared, and every
    ''' pending operator flag cleared so the next operator key loads dZW fresh from the display.
    ''' </summary>
    Private Sub btC_Click(sender As Object, e As EventArgs) Handles btC.Click
        txtInput.Text = "0"
        txtDez.Text = "dec"
        flgKomma = 0
        flgErgebnis = 1
        txtInput.Focus()
        txtInput.Select(Len(txtInput.Text), 1)
        lblZW.Text = ""
        bolGleich = 0
        bolPlus = False : bolMinus = False : bolMal = False : bolDurch = False : bolXhY = False : bolXuY = False
    End Sub

    Private Sub btKomma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btKomma.Click
        On Error GoTo L0
        ' After a result or an operator key the comma starts a new number, as a digit does.
        If bolGleich = -1 Or flgErgebnis = 1 Then txtInput.Text = "" : bolGleich = 0

        ' With a "#" separator the comma flag is judged per part: DF is the text before the "#"
        ' and DM the text after it.
        If InStr(txtInput.Text, "#") > 0 Then
            Dim DF As String = Mid(txtInput.Text, 1, InStr(txtInput.Text, "#") - 1)
            Dim DM As String = Mid(txtInput.Text, InStr(txtInput.Text, "#") + 1, Len(txtInput.Text) - InStr(txtInput.Text, "#"))
            ' The second part already has a comma, so the key is ignored.
            If flgKomma = 1 And InStr(DF, ",") = 0 And InStr(DM, ",") > 0 Then Exit Sub
            If flgKomma = 1 Then
                ' Only the first part has a comma, so the flag is reset to let the second part
                ' take one; "1,5 # 2" with flgKomma = 1 becomes "1,5 # 2,".
                If flgKomma = 1 And InStr(DF, ",") > 0 And InStr(DM, ",") = 0 Then flgKomma = 0
            End If
        End If

        If flgKomma = 1 Then Exit Sub
        ' An empty display gets a leading zero, giving "0,".
        If txtInput.Text = "" Then txtInput.Text = "0," : flgKomma = 1 : flgErgebnis = 0 : Exit Sub
        txtInput.Text = txtInput.Text + ","
        flgErgebnis = 0 : flgKomma = 1
        Exit Sub
L0:     txtInput.Text = "ERROR"
    End Sub

    ''' <summary>
    ''' Shared digit logic. After a result or operator (bolGleich = -1 or flgErgebnis = 1) the
    ''' display is cleared first; a lone "0" is replaced, so "0" then "7" gives "7", while "12" then
    ''' "3" gives "123".
    ''' </summary>
    Private Sub Zifferntasten(Taste As String)
        Dim strZW As String

        If bolGleich = -1 Or flgErgebnis = 1 Then txtInput.Text = "" : bolGleich = 0 : flgErgebnis = 0
        strZW = txtInput.Text
        If strZW = "" Then txtInput.Text = Taste : Exit Sub
        If txtInput.Text = "0" Then txtInput.Text = Taste : Exit Sub
        txtInput.Text = txtInput.Text + Taste
    End Sub

    Private Sub bt0_Click(sender As Object, e As EventArgs) Handles bt0.Click
        Zifferntasten("0")
    End Sub

    Private Sub bt1_Click(sender As Object, e As EventArgs) Handles bt1.Click
        Zifferntasten("1")
    End Sub

    Private Sub bt2_Click(sender As Object, e As EventArgs) Handles bt2.Click
        Zifferntasten("2")
    End Sub

    Private Sub bt3_Click(sender As Object, e As EventArgs) Handles bt3.Click
        Zifferntasten("3")
    End Sub

    Private Sub bt4_Click(sender As Object, e As EventArgs) Handles bt4.Click
        Zifferntasten("4")
    End Sub

    Private Sub bt5_Click(sender As Object, e As EventArgs) Handles bt5.Click
        Zifferntasten("5")
    End Sub

    Private Sub bt6_Click(sender As Object, e As EventArgs) Handles bt6.Click
        Zifferntasten("6")
    End Sub

    Private Sub bt7_Click(sender As Object, e As EventArgs) Handles bt7.Click
        Zifferntasten("7")
    End Sub

    Private Sub bt8_Click(sender As Object, e As EventArgs) Handles bt8.Click
        Zifferntasten("8")
    End Sub

    Private Sub bt9_Click(sender As Object, e As EventArgs) Handles bt9.Click
        Zifferntasten("9")
    End Sub

    '   Basistasten

    Private Sub btPlus_Click(sender As Object, e As EventArgs) Handles btPlus.Click
        If Not IsNumeric(txtInput.Text) Then Exit Sub
        ' With no operator pending, the display becomes the left operand.
        If bolPlus = False And bolMinus = False And bolDurch = False And bolMal = False And bolXhY = False And bolXuY = False Then dZW = CDbl(txtInput.Text)
        ' Otherwise the pending operator combines dZW with the display, and each branch clears its
        ' own flag. Trace 2 + 3 * 4 =: + loads 2, * gives 5, = gives 20.
        If bolPlus = True Then dZW = dZW + CDbl(txtInput.Text) : bolPlus = False
        If bolMinus = True Then dZW = dZW - CDbl(txtInput.Text) : bolMinus = False
        If bolMal = True Then dZW = dZW * CDbl(txtInput.Text) : bolMal = False
        ' Double division by zero yields Infinity or NaN instead of raising, and this handler has
        ' no error trap.
        If bolDurch = True Then dZW = dZW / CDbl(txtInput.Text) : bolDurch = False
        If bolXhY = True Then dZW = dZW ^ CDbl(txtInput.Text) : bolXhY = False
        ' Pending "x over y": multiplies (dZW − i + 1)/i for i = 1 to k, k being the display
        ' rounded by CInt, which gives the binomial coefficient. For 5 over 2, i = 1 gives 5 and i
        ' = 2 gives 5·4/2 = 10; k ≤ 0 leaves 1.
        If bolXuY = True Then
            Dim i As Integer = 0, result As Double = 1
            For i = 1 To CInt(CDbl(txtInput.Text))
                result = result * (dZW - i + 1) / i
            Next
            dZW = result
            bolXuY = False
        End If
        ' bolGleich = -1 lets the next digit start the right operand while the display still shows
        ' the left one; lblZW shows the running value.
        bolGleich = -1
        bolPlus = True
        lblZW.Text = CStr(dZW)
    End Sub

    ''' <summary>
    ''' Same evaluation block as btPlus_Click; only the flag set at the end differs.
    ''' </summary>
    Private Sub btMinus_Click(sender As Object, e As EventArgs) Handles btMinus.Click
        If Not IsNumeric(txtInput.Text) Then Exit Sub
        If bolPlus = False And bolMinus = False And bolDurch = False And bolMal = False And bolXhY = False And bolXuY = False Then dZW = CDbl(txtInput.Text)
        If bolPlus = True Then dZW = dZW + CDbl(txtInput.Text) : bolPlus = False
        If bolMinus = True Then dZW = dZW - CDbl(txtInput.Text) : bolMinus = False
        If bolMal = True Then dZW = dZW * CDbl(txtInput.Text) : bolMal = False
        If bolDurch = True Then dZW = dZW / CDbl(txtInput.Text) : bolDurch = False
        If bolXhY = True Then dZW = dZW ^ CDbl(txtInput.Text) : bolXhY = False
        If bolXuY = True Then
            Dim i As Integer = 0, result As Double = 1
            For i = 1 To CInt(CDbl(txtInput.Text))
                result = result * (dZW - i + 1) / i
            Next
            dZW = result
            bolXuY = False
        End If
        bolGleich = -1
        bolMinus = True
        lblZW.Text = CStr(dZW)
    End Sub

    ''' <summary>
    ''' Same evaluation block as btPlus_Click, leaving multiplication pending.
    ''' </summary>
    Private Sub btMal_Click(sender As Object, e As EventArgs) Handles btMal.Click
        If Not IsNumeric(txtInput.Text) Then Exit Sub
        If bolPlus = False And bolMinus = False And bolDurch = False And bolMal = False And bolXhY = False And bolXuY = False Then dZW = CDbl(txtInput.Text)
        If bolPlus = True Then dZW = dZW + CDbl(txtInput.Text) : bolPlus = False
        If bolMinus = True Then dZW = dZW - CDbl(txtInput.Text) : bolMinus = False
        If bolMal = True Then dZW = dZW * CDbl(txtInput.Text) : bolMal = False
        If bolDurch = True Then dZW = dZW / CDbl(txtInput.Text) : bolDurch = False
        If bolXhY = True Then dZW = dZW ^ CDbl(txtInput.Text) : bolXhY = False
        If bolXuY = True Then
            Dim i As Integer = 0, result As Double = 1
            For i = 1 To CInt(CDbl(txtInput.Text))
                result = result * (dZW - i + 1) / i
            Next
            dZW = result
            bolXuY = False
        End If
        bolGleich = -1
        bolMal = True
        lblZW.Text = CStr(dZW)
    End Sub

    ''' <summary>
    ''' Same evaluation block as btPlus_Click, leaving division pending.
    ''' </summary>
    Private Sub btDurch_Click(sender As Object, e As EventArgs) Handles btDurch.Click
        If Not IsNumeric(txtInput.Text) Then Exit Sub
        If bolPlus = False And bolMinus = False And bolDurch = False And bolMal = False And bolXhY = False And bolXuY = False Then dZW = CDbl(txtInput.Text)
        If bolPlus = True Then dZW = dZW + CDbl(txtInput.Text) : bolPlus = False
        If bolMinus = True Then dZW = dZW - CDbl(txtInput.Text) : bolMinus = False
        If bolMal = True Then dZW = dZW * CDbl(txtInput.Text) : bolMal = False
        If bolDurch = True Then dZW = dZW / CDbl(txtInput.Text) : bolDurch = False
        If bolXhY = True Then dZW = dZW ^ CDbl(txtInput.Text) : bolXhY = False
        If bolXuY = True Then
            Dim i As Integer = 0, result As Double = 1
            For i = 1 To CInt(CDbl(txtInput.Text))
                result = result * (dZW - i + 1) / i
            Next
            dZW = result
            bolXuY = False
        End If
        bolGleich = -1
        bolDurch = True
        lblZW.Text = CStr(dZW)
    End Sub

    ''' <summary>
    ''' Evaluates the pending operator like the operator keys, then shows the result and sets dZW to
    ''' 0. With no flag left set, the next operator key loads dZW from the display, so chaining
    ''' continues from the result.
    ''' </summary>
    Private Sub btGleich_Click(sender As Object, e As EventArgs) Handles btGleich.Click
        If Not IsNumeric(txtInput.Text) Then Exit Sub
        If bolPlus = False And bolMinus = False And bolDurch = False And bolMal = False And bolXhY = False And bolXuY = False Then dZW = CDbl(txtInput.Text)
        If bolPlus = True Then dZW = dZW + CDbl(txtInput.Text) : bolPlus = False
        If bolMinus = True Then dZW = dZW - CDbl(txtInput.Text) : bolMinus = False
        If bolMal = True Then dZW = dZW * CDbl(txtInput.Text) : bolMal = False
        If bolDurch = True Then dZW = dZW / CDbl(txtInput.Text) : bolDurch = False
        If bolXhY = True Then dZW = dZW ^ CDbl(txtInput.Text) : bolXhY = False
        If bolXuY = True Then
            Dim i As Integer = 0, result As Double = 1
            For i = 1 To CInt(CDbl(txtInput.Text))
                result = result * (dZW - i + 1) / i
            Next
            dZW = result
            bolXuY = False
        End If
        bolGleich = -1
        txtInput.Text = CStr(dZW)
        lblZW.Text = CStr(dZW)
        dZW = 0
    End Sub

    ' Funktionen

    Private Sub btQuadrat_Click(sender As Object, e As EventArgs) Handles btQuadrat.Click
        On Error GoTo L0
        ' Non-numeric input raises in CDbl and shows "ERROR". flgErgebnis is not set here, but
        ' bolGleich = -1 still makes the next digit replace the result.
        txtInput.Text = CDbl(txtInput.Text) * CDbl(txtInput.Text)
        bolGleich = -1
        flgKomma = 0
        Exit Sub
L0:     txtInput.Text = "ERROR"
    End Sub

    Private Sub btKubik_Click(sender As Object, e As EventArgs) Handles btKubik.Click
        On Error GoTo L0
        txtInput.Text = CDbl(txtInput.Text) * CDbl(txtInput.Text) * CDbl(txtInput.Text)
        bolGleich = -1
        flgKomma = 0
        Exit Sub
L0:     txtInput.Text = "ERROR"
    End Sub

    Private Sub btSQR_Click(sender As Object, e As EventArgs) Handles btSQR.Click
        On Error GoTo L0
        ' Math.Sqrt of a negative number returns NaN instead of raising, so the error label is not
        ' reached for it.
        txtInput.Text = Math.Sqrt(CDbl(txtInput.Text))
        bolGleich = -1
        flgErgebnis = 1
        flgKomma = 0
        Exit Sub
L0:     txtInput.Text = "ERROR"
    End Sub

    Private Sub btCUR_Click(sender As Object, e As EventArgs) Handles btCUR.Click
        On Error GoTo L0
        ' Cube root taken of the magnitude with the sign restored, since a negative base raised to
        ' 1/3 gives NaN; -8 becomes -(8^(1/3)) = -2.
        If CDbl(txtInput.Text) < 0 Then
            txtInput.Text = -(Math.Abs(CDbl(txtInput.Text)) ^ (1 / 3))
        Else
            txtInput.Text = Math.Abs(CDbl(txtInput.Text)) ^ (1 / 3)
        End If
        bolGleich = -1
        flgKomma = 0
        Exit Sub
L0:     txtInput.Text = "ERROR"
    End Sub

    Private Sub btReziprok_Click(sender As Object, e As EventArgs) Handles btReziprok.Click
        On Error GoTo L0
        ' 1/0 in Double gives Infinity without an error.
        txtInput.Text = 1 / CDbl(txtInput.Text)
        bolGleich = -1
        flgKomma = 0
        Exit Sub
L0:     txtInput.Text = "ERROR"
    End Sub

    Private Sub btEhX_Click(sender As Object, e As EventArgs) Handles btEhX.Click
        On Error GoTo L0
        txtInput.Text = Math.E ^ CDbl(txtInput.Text)
        bolGleich = -1
        flgKomma = 0
        Exit Sub
L0:     txtInput.Text = "ERROR"
    End Sub

    Private Sub bt10hX_Click(sender As Object, e As EventArgs) Handles bt10hX.Click
        On Error GoTo L0
        txtInput.Text = 10 ^ CDbl(txtInput.Text)
        bolGleich = -1
        flgKomma = 0
        Exit Sub
L0:     txtInput.Text = "ERROR"
    End Sub

    Private Sub btXFak_Click(sender As Object, e As EventArgs) Handles btXFak.Click
        On Error GoTo L0

        ' Integer check: CInt rounds to nearest with halves to even, so 4.5 becomes 4, differs
        ' from 4.5 and takes the "ERROR" branch.
        If (CDbl(txtInput.Text) = CInt(txtInput.Text)) Then
            Dim result As Double = 1
            Dim d As Double = CDbl(txtInput.Text)

            ' Inputs outside 0 to 73 show "ERROR" and still mark the display as a result.
            If d > 73 Or d < 0 Then
                txtInput.Text = "ERROR"
                bolGleich = -1
                Exit Sub
            End If

            If d = 0 Or d = 1 Then
                txtInput.Text = "1"
            Else
                ' Multiplies from d down to 1; d = 5 gives 5·4·3·2·1 = 120.
                For i As Double = d To 1 Step -1
                    result *= i
                Next
                txtInput.Text = CStr(result)
            End If
        Else
            txtInput.Text = "ERROR"
        End If
        bolGleich = -1
        flgKomma = 0
        Exit Sub
L0:     txtInput.Text = "ERROR"
    End Sub

    ''' <summary>
    ''' Leaves a power pending, evaluated as dZW ^ display by the next operator key or equals; 2,
    ''' x^y, 10, = gives 1024.
    ''' </summary>
    Private Sub btXhY_Click(sender As Object, e As EventArgs) Handles btXhY.Click
        If Not IsNumeric(txtInput.Text) Then Exit Sub
        If bolPlus = False And bolMinus = False And bolDurch = False And bolMal = False And bolXhY = False And bolXuY = False Then dZW = CDbl(txtInput.Text)
        If bolPlus = True Then dZW = dZW + CDbl(txtInput.Text) : bolPlus = False
        If bolMinus = True Then dZW = dZW - CDbl(txtInput.Text) : bolMinus = False
        If bolMal = True Then dZW = dZW * CDbl(txtInput.Text) : bolMal = False
        If bolDurch = True Then dZW = dZW / CDbl(txtInput.Text) : bolDurch = False
        If bolXhY = True Then dZW = dZW ^ CDbl(txtInput.Text) : bolXhY = False
        If bolXuY = True Then
            Dim i As Integer = 0, result As Double = 1
            For i = 1 To CInt(CDbl(txtInput.Text))
                result = result * (dZW - i + 1) / i
            Next
            dZW = result
            bolXuY = False
        End If
        bolGleich = -1
        bolXhY = True
        lblZW.Text = CStr(dZW)
    End Sub

    ''' <summary>
    ''' Leaves "x over y" pending, evaluated by the loop shared with the other operator keys; 5,
    ''' over, 2, = gives 10.
    ''' </summary>
    Private Sub btXuberY_Click(sender As Object, e As EventArgs) Handles btXuberY.Click
        If Not IsNumeric(txtInput.Text) Then Exit Sub
        If bolPlus = False And bolMinus = False And bolDurch = False And bolMal = False And bolXhY = False And bolXuY = False Then dZW = CDbl(txtInput.Text)
        If bolPlus = True Then dZW = dZW + CDbl(txtInput.Text) : bolPlus = False
        If bolMinus = True Then dZW = dZW - CDbl(txtInput.Text) : bolMinus = False
        If bolMal = True Then dZW = dZW * CDbl(txtInput.Text) : bolMal = False
        If bolDurch = True Then dZW = dZW / CDbl(txtInput.Text) : bolDurch = False
        If bolXhY = True Then dZW = dZW ^ CDbl(txtInput.Text) : bolXhY = False
        If bolXuY = True Then
            Dim i As Integer = 0, result As Double = 1
            For i = 1 To CInt(CDbl(txtInput.Text))
                result = result * (dZW - i + 1) / i
            Next
            dZW = result
            bolXuY = False
        End If
        bolGleich = -1
        bolXuY = True
        lblZW.Text = CStr(dZW)
    End Sub

End Class
