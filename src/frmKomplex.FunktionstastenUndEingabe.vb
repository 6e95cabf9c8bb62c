' Implements the function keys, the equals key and the keystroke filters of a complex-number
' calculator. Its display box holds values as text such as "3 + 4 j", with a comma as decimal
' separator. Each function key turns the display text into real and imaginary parts in the shared
' fields R1 and J1 (or RP and JP), computes a result and writes it back as "a + b j" or "a - b j",
' leaving out the j part when it is zero. Binary operations need RS and JS plus one operator flag
' to be set before btGleich_Click combines them with the value then on display. The flag bolGleich
' marks a shown result, so the next keystroke starts a fresh entry, and a runtime error in a
' handler ends with "ERROR" on the display.
Partial Public Class frmKomplex
    Inherits System.Windows.Forms.Form


    Private Sub btAbsBetrag_Click(sender As Object, e As System.EventArgs) Handles btAbsBetrag.Click
        On Error GoTo MyError
        ' Bare imaginary inputs get an explicit zero real part before parsing. Only these exact
        ' strings are matched, so text such as "2 j" passes unchanged.
        If txtResult.Text = "1 j" Then txtResult.Text = "0 + 1 j"
        If txtResult.Text = "- 1 j" Then txtResult.Text = "0 - 1 j"
        If txtResult.Text = "-j" Then txtResult.Text = "0 - 1 j"
        If txtResult.Text = "+j" Then txtResult.Text = "0 + 1 j"

        R1J1(txtResult.Text)
        ' The magnitude is sqrt(R1² + J1²): for 3 + 4 j this is sqrt(9 + 16) = 5, shown as a plain
        ' real number.
        RS = Math.Sqrt((R1 * R1) + (J1 * J1))
        txtResult.Text = RS

        txtResult.Focus()
        ' Setting bolGleich makes the next typed key clear this result instead of appending to it.
        bolGleich = True
        ' Puts the caret after the last character so further typing continues at the end.
        txtResult.Select(Len(txtResult.Text), 1)

        Exit Sub
MyError:
        txtResult.Text = "ERROR"
        bolGleich = True
    End Sub

    Private Sub btH2_Click(sender As Object, e As System.EventArgs) Handles btH2.Click
        On Error GoTo MyError
        If txtResult.Text = "1 j" Then txtResult.Text = "0 + 1 j"
        If txtResult.Text = "- 1 j" Then txtResult.Text = "0 - 1 j"
        If txtResult.Text = "-j" Then txtResult.Text = "0 - 1 j"
        If txtResult.Text = "+j" Then txtResult.Text = "0 + 1 j"

        R1J1(txtResult.Text)
        ' Stops if parsing left ERROR on the display, so the error text stays visible.
        If txtResult.Text = "ERROR" Then Exit Sub

        ' Squares by (a + b j)² = a² − b² + 2ab j: for 1 + 2 j, RS = 1 − 4 = −3 and JS = 4, shown
        ' as "-3 + 4 j". This overwrites RS and JS, which btGleich_Click reads as the stored
        ' operand.
        RS = (R1 * R1) - (J1 * J1)
        JS = 2 * R1 * J1

        ' The sign of the imaginary part picks the separator: a negative part is shown as " - "
        ' with its absolute value, and a zero part is left out.
        If JS > 0 Then
            txtResult.Text = RS & " + " & JS & " j"
            txtResult.Focus()
            bolGleich = True
            txtResult.Select(Len(txtResult.Text), 1)
            Exit Sub
        End If

        If JS < 0 Then
            txtResult.Text = RS & " - " & Math.Abs(JS) & " j"
            txtResult.Focus()
            bolGleich = True
            txtResult.Select(Len(txtResult.Text), 1)
            Exit Sub
        End If

        If JS = 0 Then
            txtResult.Text = RS
            txtResult.Focus()
            bolGleich = True
            txtResult.Select(Len(txtResult.Text), 1)
            Exit Sub
        End If

        Exit Sub
MyError:
        txtResult.Text = "ERROR"
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    Private Sub btH3_Click(sender As Object, e As System.EventArgs) Handles btH3.Click
        On Error GoTo MyError

        If txtResult.Text = "1 j" Then txtResult.Text = "0 + 1 j"
        If txtResult.Text = "- 1 j" Then txtResult.Text = "0 - 1 j"
        If txtResult.Text = "-j" Then txtResult.Text = "0 - 1 j"
        If txtResult.Text = "+j" Then txtResult.Text = "0 + 1 j"

        R1J1(txtResult.Text)
        If txtResult.Text = "ERROR" Then Exit Sub

        RS = (R1 * R1) - (J1 * J1)
        JS = 2 * R1 * J1
        ' Forms the cube as the square (RS, JS) times the input again: for 1 + 2 j, R2 = 1·(−3) −
        ' 4·2 = −11 and J2 = (−3)·2 + 1·4 = −2, shown as "-11 - 2 j".
        R2 = R1 * RS - (JS * J1)
        J2 = RS * J1 + R1 * JS

        If J2 > 0 Then
            txtResult.Text = R2 & " + " & J2 & " j"
            txtResult.Focus()
            bolGleich = True
            txtResult.Select(Len(txtResult.Text), 1)
            Exit Sub
        End If

        If J2 < 0 Then
            txtResult.Text = R2 & " - " & Math.Abs(J2) & " j"
            txtResult.Focus()
            bolGleich = True
            txtResult.Select(Len(txtResult.Text), 1)
            Exit Sub
        End If

        If J2 = 0 Then
            txtResult.Text = R2
            txtResult.Focus()
            bolGleich = True
            txtResult.Select(Len(txtResult.Text), 1)
            Exit Sub
        End If

        Exit Sub
MyError:
        txtResult.Text = "ERROR"
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    Private Sub btHn_Click(sender As Object, e As System.EventArgs) Handles btHn.Click
        On Error GoTo MyError

        If txtResult.Text = "1 j" Then txtResult.Text = "0 + 1 j"
        If txtResult.Text = "- 1 j" Then txtResult.Text = "0 - 1 j"
        ' Unlike the other keys, this one also maps a lone "j" to "0 + 1 j".
        If txtResult.Text = "j" Then txtResult.Text = "0 + 1 j"
        If txtResult.Text = "-j" Then txtResult.Text = "0 - 1 j"
        If txtResult.Text = "+j" Then txtResult.Text = "0 + 1 j"

        ' RPJP takes the current display as the base. Clearing the display and setting bolHN makes
        ' the next entry the exponent, which btGleich_Click reads from R1.
        RPJP(txtResult.Text)
        txtResult.Text = ""
        bolHN = True
        txtResult.Focus()
        Exit Sub
MyError:
        txtResult.Text = "ERROR"
    End Sub

    Private Sub btKonKom_Click(sender As Object, e As System.EventArgs) Handles btKonKom.Click
        On Error GoTo MyError
        ' Only text containing a lowercase j is conjugated. A purely real value, or one whose
        ' imaginary part parses as zero, leaves the display unchanged.
        If InStr(1, txtResult.Text, "j", vbBinaryCompare) > 0 Then
            R1J1(txtResult.Text)
            ' Conjugation flips the sign of the imaginary part: 2 - 3 j becomes "2 + 3 j".
            If J1 < 0 Then
                txtResult.Text = R1 & " + " & Math.Abs(J1) & " j"
                txtResult.Focus()
                bolGleich = True
                txtResult.Select(Len(txtResult.Text), 1)
                Exit Sub
            ElseIf J1 > 0 Then
                txtResult.Text = R1 & " - " & Math.Abs(J1) & " j"
                txtResult.Focus()
                bolGleich = True
                txtResult.Select(Len(txtResult.Text), 1)
                Exit Sub
            End If
        End If
        Exit Sub
MyError:
        txtResult.Text = "ERROR"
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    Private Sub bt1DurchX_Click(sender As Object, e As System.EventArgs) Handles bt1DurchX.Click
        On Error GoTo MyError
        If txtResult.Text = "1 j" Then txtResult.Text = "0 + 1 j"
        If txtResult.Text = "- 1 j" Then txtResult.Text = "0 - 1 j"
        If txtResult.Text = "-j" Then txtResult.Text = "0 - 1 j"
        If txtResult.Text = "+j" Then txtResult.Text = "0 + 1 j"

        R1J1(txtResult.Text)
        ' Double division by zero gives infinity or NaN rather than raising an error, so a zero
        ' magnitude is sent to ERROR explicitly.
        If ((R1 * R1) + (J1 * J1)) = 0 Then GoTo MyError
        ' The reciprocal is (a − b j)/(a² + b²): for 3 + 4 j the divisor is 25, RS = 0,12 and JS =
        ' −0,16, shown as "0,12 - 0,16 j".
        RS = R1 / ((R1 * R1) + (J1 * J1))
        JS = (-J1) / ((R1 * R1) + (J1 * J1))

        If JS > 0 Then
            txtResult.Text = RS & " + " & JS & " j"
            txtResult.Focus()
            bolGleich = True
            txtResult.Select(Len(txtResult.Text), 1)
            Exit Sub
        End If

        If JS < 0 Then
            txtResult.Text = RS & " - " & Math.Abs(JS) & " j"
            txtResult.Focus()
            bolGleich = True
            txtResult.Select(Len(txtResult.Text), 1)
            Exit Sub
        End If

        If JS = 0 Then
            txtResult.Text = RS
            txtResult.Focus()
            bolGleich = True
            txtResult.Select(Len(txtResult.Text), 1)
            Exit Sub
        End If

        ' Reached only when JS is NaN, which fails all three comparisons above. The display then
        ' keeps its old text.
        txtResult.Focus()
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)

        Exit Sub
MyError:
        txtResult.Text = "ERROR"
        txtResult.Focus()
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    Private Sub btPM_Click(sender As Object, e As System.EventArgs) Handles btPM.Click
        On Error GoTo MyError

        If txtResult.Text = "1 j" Then txtResult.Text = "0 + 1 j"
        If txtResult.Text = "- 1 j" Then txtResult.Text = "0 - 1 j"
        If txtResult.Text = "-j" Then txtResult.Text = "0 - 1 j"
        If txtResult.Text = "+j" Then txtResult.Text = "0 + 1 j"

        R1J1(txtResult.Text)

        ' Only the real part changes sign while JS keeps J1, so 2 + 3 j becomes "-2 + 3 j".
        RS = (-1) * R1
        JS = J1

        If J1 = 0 Then
            txtResult.Text = RS
            txtResult.Focus()
            bolGleich = True
            txtResult.Select(Len(txtResult.Text), 1)
            bolGleich = True
            txtResult.Select(Len(txtResult.Text), 1)
            Exit Sub
        End If

        If J1 > 0 Then
            txtResult.Text = RS & " + " & JS & " j"
            txtResult.Focus()
            bolGleich = True
            txtResult.Select(Len(txtResult.Text), 1)
            Exit Sub
        End If

        If J1 < 0 Then
            txtResult.Text = RS & " - " & Math.Abs(JS) & " j"
            txtResult.Focus()
            bolGleich = True
            txtResult.Select(Len(txtResult.Text), 1)
            Exit Sub
        End If

        Exit Sub
MyError:
        txtResult.Text = "ERROR"
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    Private Sub btBS_Click(sender As System.Object, e As System.EventArgs) Handles btBS.Click
        ' The empty check matters because Mid with a length of −1 raises an error, and this
        ' handler has no On Error handler.
        If txtResult.Text = "" Then Exit Sub
        txtResult.Text = Mid(txtResult.Text, 1, Len(txtResult.Text) - 1)
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    Private Sub btC_Click(sender As System.Object, e As System.EventArgs) Handles btC.Click
        ' Resets the display, every operand field, the pending-operation flags including bolHN,
        ' and the side result boxes and labels.
        txtResult.Text = ""
        txtResult.Focus()
        R1 = 0
        R2 = 0
        RS = 0
        RP = 0
        J1 = 0
        J2 = 0
        JS = 0
        JP = 0

        bolPlus = False
        bolMinus = False
        bolMal = False
        bolDurch = False
        bolHN = False

        txtR1.Text = ""
        txtR2.Text = ""
        txtJ1.Text = ""
        txtJ2.Text = ""
        txtRS.Text = ""
        txtJS.Text = ""
        txtRSJS.Text = ""
        txtSK1.Text = ""
        txtSK2.Text = ""
        txtRXR.Text = ""
        txtRXC.Text = ""
        txtRXL.Text = ""
        lblRXR.Text = ""
        lblRXC.Text = ""
        lblRXL.Text = ""

    End Sub

    Private Sub btGleich_Click(sender As System.Object, e As System.EventArgs) Handles btGleich.Click
        On Error GoTo MyError

        ' The value on display is the second operand, and RS and JS are read as the first.
        R1J1(txtResult.Text)
        If txtResult.Text = "ERROR" Then Exit Sub

        ' Each flag is tested in its own If, not an ElseIf chain, and cleared after use, so one
        ' press finishes one pending operation.
        If bolPlus = True Then
            R2 = R1 + RS
            J2 = J1 + JS
            If J2 = 0 Then
                txtResult.Text = R2
            ElseIf J2 > 0 Then
                txtResult.Text = R2 & " + " & J2 & " j"
            ElseIf J2 < 0 Then
                txtResult.Text = R2 & " - " & Math.Abs(J2) & " j"
            End If
            bolPlus = False
        End If

        If bolMinus = True Then
            ' Subtraction is the stored value minus the display: with RS = 5, JS = 2 and display 1
            ' + 1 j, the result is "4 + 1 j".
            R2 = RS - R1
            J2 = JS - J1
            If J2 = 0 Then
                txtResult.Text = R2
            ElseIf J2 > 0 Then
                txtResult.Text = R2 & " + " & J2 & " j"
            ElseIf J2 < 0 Then
                txtResult.Text = R2 & " - " & Math.Abs(J2) & " j"
            End If
            bolMinus = False
        End If

        If bolMal = True Then
            R2J2(txtResult.Text)
            txtResult.Text = ""
            ' The product is (RS + JS j)(R1 + J1 j): stored 1 + 2 j times displayed 3 + 4 j gives
            ' R2 = 3 − 8 = −5 and J2 = 4 + 6 = 10, shown as "-5 + 10 j".
            R2 = RS * R1 - JS * J1
            J2 = RS * J1 + JS * R1
            If J2 = 0 Then
                txtResult.Text = R2
            ElseIf J2 > 0 Then
                txtResult.Text = R2 & " + " & J2 & " j"
            ElseIf J2 < 0 Then
                txtResult.Text = R2 & " - " & Math.Abs(J2) & " j"
            End If
            bolMal = False
        End If

        If bolDurch = True Then
            R1J1(txtResult.Text)
            txtResult.Text = ""
            ' Division is (RS + JS j) / (R1 + J1 j), with the stored value as dividend. For
            ' example, (1 + 2 j) / (3 + 4 j) gives 11/25 = 0,44 and 2/25 = 0,08. A zero divisor
            ' shows ERROR.
            If (R1 * R1 + J1 * J1) = 0 Then GoTo MyError
            R2 = (RS * R1 + JS * J1) / (R1 * R1 + J1 * J1)
            J2 = (JS * R1 - RS * J1) / (R1 * R1 + J1 * J1)
            If J2 = 0 Then
                txtResult.Text = R2
            ElseIf J2 > 0 Then
                txtResult.Text = R2 & " + " & J2 & " j"
            ElseIf J2 < 0 Then
                txtResult.Text = R2 & " - " & Math.Abs(J2) & " j"
            End If
            bolDurch = False
        End If

        ' For the power step, the base went into RP and JP when btHn was pressed, and the exponent
        ' is the display value now in R1.
        If bolHN Then
            txtResult.Focus() : bolGleich = True
            ' A negative exponent on a zero base would divide by zero in the reciprocal branches
            ' below, so it is rejected first.
            If R1 < 0 And RP = 0 And JP = 0 Then GoTo MyError
            ' R1 is turned into text and searched for a comma, so the test for a fractional
            ' exponent follows the current culture's decimal separator. A fractional exponent is
            ' computed with the ^ operator only for a real base; with a non-zero imaginary part it
            ' gives ERROR.
            If InStr(1, R1, ",", vbBinaryCompare) > 0 And JP = 0 Then
                txtResult.Text = RP ^ R1  ' Nicht ganzzahlig
                bolHN = False
                Exit Sub
            ElseIf InStr(1, R1, ",", vbBinaryCompare) > 0 And JP <> 0 Then
                GoTo MyError
            End If
            Dim Tempr As Double
            Dim Tempj As Double
            Dim helpH As Double
            Dim helpJ As Double
            Dim n As Integer
            Dim H As Integer
            ' Converting the Double R1 to an Integer raises an overflow for exponents outside the
            ' Integer range, and that error lands in MyError.
            H = R1

            ' A non-zero base to the power 0 gives 1. For 0 to the power 0 the code writes ERROR
            ' and falls through to the common ending below.
            If H = 0 Then
                If RP <> 0 And JP <> 0 Then
                    txtResult.Text = 1
                ElseIf RP <> 0 And JP = 0 Then
                    txtResult.Text = 1
                ElseIf RP = 0 And JP <> 0 Then
                    txtResult.Text = 1
                ElseIf RP = 0 And JP = 0 Then
                    txtResult.Text = "ERROR"
                End If
            ElseIf H = 1 Then
                If JP = 0 Then
                    txtResult.Text = RP
                ElseIf JP > 0 Then
                    txtResult.Text = RP & " + " & JP & " j"
                ElseIf JP < 0 Then
                    txtResult.Text = RP & " - " & Math.Abs(JP) & " j"
                End If
                bolHN = False
                Exit Sub
            ElseIf H > 1 Then
                Tempr = RP
                Tempj = JP

                ' Multiplies the running value by the base H − 1 times: (1 + 1 j)³ goes from 1 + 1
                ' j to 0 + 2 j to −2 + 2 j.
                For n = 2 To H
                    helpH = Tempr * RP - Tempj * JP
                    helpJ = Tempr * JP + Tempj * RP
                    Tempr = helpH
                    Tempj = helpJ
                Next

                If Tempj = 0 Then
                    txtResult.Text = Tempr
                ElseIf Tempj > 0 Then
                    txtResult.Text = Tempr & " + " & Tempj & " j"
                ElseIf Tempj < 0 Then
                    txtResult.Text = Tempr & " - " & Math.Abs(Tempj) & " j"
                End If
                bolHN = False
                Exit Sub
            ElseIf H = -1 Then
                ' Exponent −1 is the reciprocal RP/(RP² + JP²) − JP/(RP² + JP²) j. The zero-base
                ' case was already sent to ERROR above.
                Tempr = RP / (RP * RP + JP * JP)
                Tempj = -JP / (RP * RP + JP * JP)

                If Tempj = 0 Then
                    txtResult.Text = Tempr
                ElseIf Tempj > 0 Then
                    txtResult.Text = Tempr & " + " & Tempj & " j"
                ElseIf Tempj < 0 Then
                    txtResult.Text = Tempr & " - " & Math.Abs(Tempj) & " j"
                End If
                bolHN = False
                Exit Sub
            ElseIf H < -1 Then
                ' Exponents below −1 raise the base to |H| with the same loop, then take the
                ' reciprocal and store it back in RP and JP. For example, (0 + 2 j)^−2 gives −4 +
                ' 0 j and then −0,25.
                H = Math.Abs(H)
                Tempr = RP
                Tempj = JP

                For n = 2 To H
                    helpH = Tempr * RP - Tempj * JP
                    helpJ = Tempr * JP + Tempj * RP
                    Tempr = helpH
                    Tempj = helpJ
                Next

                RP = Tempr / (Tempr * Tempr + Tempj * Tempj)
                JP = -Tempj / (Tempr * Tempr + Tempj * Tempj)
                If JP = 0 Then
                    txtResult.Text = RP
                ElseIf JP > 0 Then
                    txtResult.Text = RP & " + " & JP & " j"
                ElseIf JP < 0 Then
                    txtResult.Text = RP & " - " & Math.Abs(JP) & " j"
                End If
                bolHN = False
                Exit Sub
            End If
            bolHN = False
        End If


        ' Addition, subtraction, multiplication, division and the exponent-0 case all end here, so
        ' the caret and bolGleich are set for them in one place.
        txtResult.Focus()
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)

        Exit Sub
' MyError also clears bolHN, so a failed power does not leave the next equals press in exponent
' mode.
MyError:
        txtResult.Text = "ERROR"
        bolGleich = True
        bolHN = False
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    Private Sub btHilfe_Click(sender As Object, e As System.EventArgs) Handles btHilfe.Click
        frmHelpKomplex.Show()
    End Sub

    Private Sub txtResult_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtResult.KeyPress
        Dim keyAscii As Integer

        ' After a result is shown, the first keystroke clears the display, whether or not the key
        ' itself is accepted below.
        If bolGleich Then
            txtResult.Text = ""
            bolGleich = False
        End If

        keyAscii = Asc(e.KeyChar)

        ' Character code 74 (J) is mapped to 106 (j) only for the tests below. The typed character
        ' itself is not changed.
        If keyAscii = 74 Then
            keyAscii = 106
        End If

        ' A second j is refused, so the display holds at most one imaginary marker.
        If InStr(txtResult.Text, "j", vbBinaryCompare) > 0 And keyAscii = 106 Then
            e.Handled = True
        ElseIf InStrRev(txtResult.Text, ",") > Math.Max(InStrRev(txtResult.Text, "+"), InStrRev(txtResult.Text, "-")) And keyAscii = 44 Then
            e.Handled = True
        ElseIf txtResult.Text = "" And e.KeyChar = "," Then
            txtResult.Text = "0,"
            txtResult.Select(Len(txtResult.Text), 1)
            e.Handled = True
        ElseIf txtResult.Text = "-" And e.KeyChar = "," Then
            txtResult.Text = "-0,"
            txtResult.Select(Len(txtResult.Text), 1)
            e.Handled = True
        ElseIf txtResult.Text = "+" And e.KeyChar = "," Then
            txtResult.Text = "+0,"
            txtResult.Select(Len(txtResult.Text), 1)
            e.Handled = True
        ElseIf keyAscii = 32 Or keyAscii = 48 Or keyAscii = 49 Or keyAscii = 50 Or keyAscii = 51 Or _
               keyAscii = 52 Or keyAscii = 53 Or keyAscii = 54 Or keyAscii = 55 Or keyAscii = 56 Or _
               keyAscii = 57 Or keyAscii = 43 Or keyAscii = 44 Or keyAscii = 45 Or keyAscii = 8 Or keyAscii = 106 Then
            ' Accepted keys are space, digits 0 to 9, +, comma, −, backspace and j. Any other key
            ' is discarded by marking it handled.
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Replacing the character with the null character keeps typed keys out of the memory boxes.
    ''' The same is done for all eight of them.
    ''' </summary>
    Private Sub txtMem1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtMem1.KeyPress
        e.KeyChar = Chr(0)
    End Sub

    Private Sub txtMem2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtMem2.KeyPress
        e.KeyChar = Chr(0)
    End Sub

    Private Sub txtMem3_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtMem3.KeyPress
        e.KeyChar = Chr(0)
    End Sub

    Private Sub txtMem4_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtMem4.KeyPress
        e.KeyChar = Chr(0)
    End Sub

    Private Sub txtMem5_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtMem5.KeyPress
        e.KeyChar = Chr(0)
    End Sub

    Private Sub txtMem6_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtMem6.KeyPress
        e.KeyChar = Chr(0)
    End Sub

    Private Sub txtMem7_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtMem7.KeyPress
        e.KeyChar = Chr(0)
    End Sub

    Private Sub txtMem8_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtMem8.KeyPress
        e.KeyChar = Chr(0)
    End Sub

#Region "Kontrolle_Eingabe"


    Private Sub txtF_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtF.KeyPress
        Dim keyAscii As Integer
        keyAscii = Asc(e.KeyChar)

        ' Allows only digits, one decimal comma and backspace, with no sign, space or j, so this
        ' field takes only a non-negative real number.
        If InStr(txtF.Text, ",", vbBinaryCompare) > 0 And keyAscii = 44 Then
            e.Handled = True
        ElseIf keyAscii = 48 Or keyAscii = 49 Or keyAscii = 50 Or keyAscii = 51 Or _
                keyAscii = 52 Or keyAscii = 53 Or keyAscii = 54 Or keyAscii = 55 Or keyAscii = 56 Or _
                keyAscii = 57 Or keyAscii = 44 Or keyAscii = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Applies the same filter as txtF_KeyPress to txtR: digits, at most one comma, and backspace.
    ''' </summary>
    Private Sub txtR_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtR.KeyPress
        Dim keyAscii As Integer
        keyAscii = Asc(e.KeyChar)

        If InStr(txtR.Text, ",", vbBinaryCompare) > 0 And keyAscii = 44 Then
            e.Handled = True
        ElseIf keyAscii = 48 Or keyAscii = 49 Or keyAscii = 50 Or keyAscii = 51 Or _
                keyAscii = 52 Or keyAscii = 53 Or keyAscii = 54 Or keyAscii = 55 Or keyAscii = 56 Or _
                keyAscii = 57 Or keyAscii = 44 Or keyAscii = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Applies the same digits, single comma and backspace filter to txtC.
    ''' </summary>
    Private Sub txtC_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtC.KeyPress
        Dim keyAscii As Integer
        keyAscii = Asc(e.KeyChar)

        If InStr(txtC.Text, ",", vbBinaryCompare) > 0 And keyAscii = 44 Then
            e.Handled = True
        ElseIf keyAscii = 48 Or keyAscii = 49 Or keyAscii = 50 Or keyAscii = 51 Or _
                keyAscii = 52 Or keyAscii = 53 Or keyAscii = 54 Or keyAscii = 55 Or keyAscii = 56 Or _
                keyAscii = 57 Or keyAscii = 44 Or keyAscii = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Applies the same digits, single comma and backspace filter to txtL.
    ''' </summary>
    Private Sub txtL_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtL.KeyPress
        Dim keyAscii As Integer
        keyAscii = Asc(e.KeyChar)

        If InStr(txtL.Text, ",", vbBinaryCompare) > 0 And keyAscii = 44 Then
            e.Handled = True
        ElseIf keyAscii = 48 Or keyAscii = 49 Or keyAscii = 50 Or keyAscii = 51 Or _
                keyAscii = 52 Or keyAscii = 53 Or keyAscii = 54 Or keyAscii = 55 Or keyAscii = 56 Or _
                keyAscii = 57 Or keyAscii = 44 Or keyAscii = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub


#End Region

End Class
