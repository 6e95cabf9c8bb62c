' Solves cubic equations A·x³ + B·x² + C·x + D = 0 through a keypad-driven form. The four
' coefficient boxes are edited by on-screen digit, comma, backspace, sign and clear buttons, and
' each button acts on whichever box's radio button is checked. Per-field flags record whether a
' box holds a placeholder or result that the next digit replaces, and whether a comma was typed.
' The calculate handler reads all four boxes and passes them to KubGl, which returns one text of
' the form "x1 = … ; x2 = … ; x3 = …". The handler splits that text at its "=" signs into three
' labels, and the X buttons copy a label into frmMain's input box.
Imports System.Math

Public Class frmKubiGlei
    ''' <summary>
    ''' 1 means field A shows a placeholder "0" or a computed value, so the next digit replaces the
    ''' text instead of appending to it; Load, C, CE and a backspace down to one character set it,
    ''' while a digit or comma clears it.
    ''' </summary>
    Public flgErgebnisA As Byte
    Public flgErgebnisB As Byte
    Public flgErgebnisC As Byte
    Public flgErgebnisD As Byte
    ''' <summary>
    ''' Set to 1 once a comma is entered into field A; CE, C, a backspace that removes the trailing
    ''' comma, or a backspace down to one character reset it to 0.
    ''' </summary>
    Public flgKommaA As Byte
    Public flgKommaB As Byte
    Public flgKommaC As Byte
    Public flgKommaD As Byte

    ''' <summary>
    ''' Appends a 0 to every field whose radio button is checked. Example: after Clear, field A
    ''' holds "0" with flgErgebnisA = 1, so pressing 7 yields "7" rather than "07". An error jumps
    ''' to the empty Err label, so the handler ends silently and keeps any changes already made.
    ''' </summary>
    Private Sub bt0_Click(sender As Object, e As EventArgs) Handles bt0.Click
        On Error GoTo Err

        If rbA.Checked = True Then
            If flgErgebnisA = 1 Then txtA.Text = "" : flgErgebnisA = 0
            txtA.Text = txtA.Text & "0"
        End If

        If rbB.Checked = True Then
            If flgErgebnisB = 1 Then txtB.Text = "" : flgErgebnisB = 0
            txtB.Text = txtB.Text & "0"
        End If

        If rbC.Checked = True Then
            If flgErgebnisC = 1 Then txtC.Text = "" : flgErgebnisC = 0
            txtC.Text = txtC.Text & "0"
        End If

        If rbD.Checked = True Then
            If flgErgebnisD = 1 Then txtD.Text = "" : flgErgebnisD = 0
            txtD.Text = txtD.Text & "0"
        End If
Exit Sub
Err:
    End Sub

    ''' <summary>
    ''' Follows the same replace-or-append rule as the 0 key, for the digit 1.
    ''' </summary>
    Private Sub bt1_Click(sender As Object, e As EventArgs) Handles bt1.Click
        On Error GoTo Err

        If rbA.Checked = True Then
            If flgErgebnisA = 1 Then txtA.Text = "" : flgErgebnisA = 0
            txtA.Text = txtA.Text & "1"
        End If

        If rbB.Checked = True Then
            If flgErgebnisB = 1 Then txtB.Text = "" : flgErgebnisB = 0
            txtB.Text = txtB.Text & "1"
        End If

        If rbC.Checked = True Then
            If flgErgebnisC = 1 Then txtC.Text = "" : flgErgebnisC = 0
            txtC.Text = txtC.Text & "1"
        End If

        If rbD.Checked = True Then
            If flgErgebnisD = 1 Then txtD.Text = "" : flgErgebnisD = 0
            txtD.Text = txtD.Text & "1"
        End If
Exit Sub
Err:
    End Sub

    Private Sub bt2_Click(sender As Object, e As EventArgs) Handles bt2.Click
        On Error GoTo Err

        If rbA.Checked = True Then
            If flgErgebnisA = 1 Then txtA.Text = "" : flgErgebnisA = 0
            txtA.Text = txtA.Text & "2"
        End If

        If rbB.Checked = True Then
            If flgErgebnisB = 1 Then txtB.Text = "" : flgErgebnisB = 0
            txtB.Text = txtB.Text & "2"
        End If

        If rbC.Checked = True Then
            If flgErgebnisC = 1 Then txtC.Text = "" : flgErgebnisC = 0
            txtC.Text = txtC.Text & "2"
        End If

        If rbD.Checked = True Then
            If flgErgebnisD = 1 Then txtD.Text = "" : flgErgebnisD = 0
            txtD.Text = txtD.Text & "2"
        End If
Exit Sub
Err:
    End Sub

    Private Sub bt3_Click(sender As Object, e As EventArgs) Handles bt3.Click
        On Error GoTo Err

        If rbA.Checked = True Then
            If flgErgebnisA = 1 Then txtA.Text = "" : flgErgebnisA = 0
            txtA.Text = txtA.Text & "3"
        End If

        If rbB.Checked = True Then
            If flgErgebnisB = 1 Then txtB.Text = "" : flgErgebnisB = 0
            txtB.Text = txtB.Text & "3"
        End If

        If rbC.Checked = True Then
            If flgErgebnisC = 1 Then txtC.Text = "" : flgErgebnisC = 0
            txtC.Text = txtC.Text & "3"
        End If

        If rbD.Checked = True Then
            If flgErgebnisD = 1 Then txtD.Text = "" : flgErgebnisD = 0
            txtD.Text = txtD.Text & "3"
        End If
Exit Sub
Err:
    End Sub

    Private Sub bt4_Click(sender As Object, e As EventArgs) Handles bt4.Click
        On Error GoTo Err

        If rbA.Checked = True Then
            If flgErgebnisA = 1 Then txtA.Text = "" : flgErgebnisA = 0
            txtA.Text = txtA.Text & "4"
        End If

        If rbB.Checked = True Then
            If flgErgebnisB = 1 Then txtB.Text = "" : flgErgebnisB = 0
            txtB.Text = txtB.Text & "4"
        End If

        If rbC.Checked = True Then
            If flgErgebnisC = 1 Then txtC.Text = "" : flgErgebnisC = 0
            txtC.Text = txtC.Text & "4"
        End If

        If rbD.Checked = True Then
            If flgErgebnisD = 1 Then txtD.Text = "" : flgErgebnisD = 0
            txtD.Text = txtD.Text & "4"
        End If
Exit Sub
Err:
    End Sub

    Private Sub bt5_Click(sender As Object, e As EventArgs) Handles bt5.Click
        On Error GoTo Err

        If rbA.Checked = True Then
            If flgErgebnisA = 1 Then txtA.Text = "" : flgErgebnisA = 0
            txtA.Text = txtA.Text & "5"
        End If

        If rbB.Checked = True Then
            If flgErgebnisB = 1 Then txtB.Text = "" : flgErgebnisB = 0
            txtB.Text = txtB.Text & "5"
        End If

        If rbC.Checked = True Then
            If flgErgebnisC = 1 Then txtC.Text = "" : flgErgebnisC = 0
            txtC.Text = txtC.Text & "5"
        End If

        If rbD.Checked = True Then
            If flgErgebnisD = 1 Then txtD.Text = "" : flgErgebnisD = 0
            txtD.Text = txtD.Text & "5"
        End If
Exit Sub
Err:
    End Sub

    Private Sub bt6_Click(sender As Object, e As EventArgs) Handles bt6.Click
        On Error GoTo Err

        If rbA.Checked = True Then
            If flgErgebnisA = 1 Then txtA.Text = "" : flgErgebnisA = 0
            txtA.Text = txtA.Text & "6"
        End If

        If rbB.Checked = True Then
            If flgErgebnisB = 1 Then txtB.Text = "" : flgErgebnisB = 0
            txtB.Text = txtB.Text & "6"
        End If

        If rbC.Checked = True Then
            If flgErgebnisC = 1 Then txtC.Text = "" : flgErgebnisC = 0
            txtC.Text = txtC.Text & "6"
        End If

        If rbD.Checked = True Then
            If flgErgebnisD = 1 Then txtD.Text = "" : flgErgebnisD = 0
            txtD.Text = txtD.Text & "6"
        End If
Exit Sub
Err:
    End Sub

    Private Sub bt7_Click(sender As Object, e As EventArgs) Handles bt7.Click
        On Error GoTo Err

        If rbA.Checked = True Then
            If flgErgebnisA = 1 Then txtA.Text = "" : flgErgebnisA = 0
            txtA.Text = txtA.Text & "7"
        End If

        If rbB.Checked = True Then
            If flgErgebnisB = 1 Then txtB.Text = "" : flgErgebnisB = 0
            txtB.Text = txtB.Text & "7"
        End If

        If rbC.Checked = True Then
            If flgErgebnisC = 1 Then txtC.Text = "" : flgErgebnisC = 0
            txtC.Text = txtC.Text & "7"
        End If

        If rbD.Checked = True Then
            If flgErgebnisD = 1 Then txtD.Text = "" : flgErgebnisD = 0
            txtD.Text = txtD.Text & "7"
        End If
Exit Sub
Err:
    End Sub

    Private Sub bt8_Click(sender As Object, e As EventArgs) Handles bt8.Click
        On Error GoTo Err

        If rbA.Checked = True Then
            If flgErgebnisA = 1 Then txtA.Text = "" : flgErgebnisA = 0
            txtA.Text = txtA.Text & "8"
        End If

        If rbB.Checked = True Then
            If flgErgebnisB = 1 Then txtB.Text = "" : flgErgebnisB = 0
            txtB.Text = txtB.Text & "8"
        End If

        If rbC.Checked = True Then
            If flgErgebnisC = 1 Then txtC.Text = "" : flgErgebnisC = 0
            txtC.Text = txtC.Text & "8"
        End If

        If rbD.Checked = True Then
            If flgErgebnisD = 1 Then txtD.Text = "" : flgErgebnisD = 0
            txtD.Text = txtD.Text & "8"
        End If
Exit Sub
Err:
    End Sub

    ''' <summary>
    ''' Like the other digit keys, each of the four If blocks runs independently, so every checked
    ''' field receives the digit.
    ''' </summary>
    Private Sub bt9_Click(sender As Object, e As EventArgs) Handles bt9.Click
        On Error GoTo Err

        If rbA.Checked = True Then
            If flgErgebnisA = 1 Then txtA.Text = "" : flgErgebnisA = 0
            txtA.Text = txtA.Text & "9"
        End If

        If rbB.Checked = True Then
            If flgErgebnisB = 1 Then txtB.Text = "" : flgErgebnisB = 0
            txtB.Text = txtB.Text & "9"
        End If

        If rbC.Checked = True Then
            If flgErgebnisC = 1 Then txtC.Text = "" : flgErgebnisC = 0
            txtC.Text = txtC.Text & "9"
        End If

        If rbD.Checked = True Then
            If flgErgebnisD = 1 Then txtD.Text = "" : flgErgebnisD = 0
            txtD.Text = txtD.Text & "9"
        End If
Exit Sub
Err:
    End Sub

    ''' <summary>
    ''' Adds the decimal comma at most once per field, and an empty field becomes "0,". After Clear,
    ''' "0" plus a comma gives "0,", and the flag is cleared so the next 5 gives "0,5".
    ''' </summary>
    Private Sub btKomma_Click(sender As Object, e As EventArgs) Handles btKomma.Click
        On Error GoTo Err

        If rbA.Checked = True Then
            ' Exit Sub here also skips the checks for fields B to D.
            If InStr(txtA.Text, ",") > 0 Then Exit Sub
            If txtA.Text = "" Then txtA.Text = "0," : flgKommaA = 1 : flgErgebnisA = 0 Else txtA.Text = txtA.Text & "," : flgKommaA = 1 : flgErgebnisA = 0
        End If

        If rbB.Checked = True Then
            If InStr(txtB.Text, ",") > 0 Then Exit Sub
            If txtB.Text = "" Then txtB.Text = "0," : flgKommaB = 1 : flgErgebnisB = 0 Else txtB.Text = txtB.Text & "," : flgKommaB = 1 : flgErgebnisB = 0
        End If

        If rbC.Checked = True Then
            If InStr(txtC.Text, ",") > 0 Then Exit Sub
            If txtC.Text = "" Then txtC.Text = "0," : flgKommaC = 1 : flgErgebnisC = 0 Else txtC.Text = txtC.Text & "," : flgKommaC = 1 : flgErgebnisC = 0
        End If

        If rbD.Checked = True Then
            If InStr(txtD.Text, ",") > 0 Then Exit Sub
            If txtD.Text = "" Then txtD.Text = "0," : flgKommaD = 1 : flgErgebnisD = 0 Else txtD.Text = txtD.Text & "," : flgKommaD = 1 : flgErgebnisD = 0
        End If
Exit Sub
Err:
    End Sub

    ''' <summary>
    ''' Removes the last character of the selected field and blanks the three result labels, because
    ''' the shown roots no longer match the coefficients.
    ''' </summary>
    Private Sub btBS_Click(sender As Object, e As EventArgs) Handles btBS.Click
        On Error GoTo Err

        Dim Kommaposition As Integer
        Dim Textlaenge As Integer

        lblX1.Text = ""
        lblX2.Text = ""
        lblX3.Text = ""

        If rbA.Checked = True Then
            Textlaenge = Len(txtA.Text)
            Kommaposition = InStr(1, txtA.Text, ",")
            ' An empty field ends the whole handler, so later fields are not touched.
            If Textlaenge < 1 Then Exit Sub
            ' Deleting the only character leaves the placeholder "0" with the replace flag set, so
            ' the field never becomes empty through this key.
            If Textlaenge = 1 Then
                txtA.Text = Mid(txtA.Text, 1, Textlaenge - 1)
                txtA.Text = "0"
                flgKommaA = 0
                flgErgebnisA = 1
            Else
                txtA.Text = Mid(txtA.Text, 1, Textlaenge - 1)
                ' InStr is 1-based, so a comma position equal to the old length means the removed
                ' character was the comma. Example: "3," has length 2 and comma position 2, so the
                ' flag resets.
                If Textlaenge = Kommaposition Then flgKommaA = 0
            End If
        End If

        If rbB.Checked = True Then
            Textlaenge = Len(txtB.Text)
            Kommaposition = InStr(1, txtB.Text, ",")
            If Textlaenge < 1 Then Exit Sub
            If Textlaenge = 1 Then
                txtB.Text = Mid(txtB.Text, 1, Textlaenge - 1)
                txtB.Text = "0"
                flgKommaB = 0
                flgErgebnisB = 1
            Else
                txtB.Text = Mid(txtB.Text, 1, Textlaenge - 1)
                If Textlaenge = Kommaposition Then flgKommaB = 0
            End If
        End If

        If rbC.Checked = True Then
            Textlaenge = Len(txtC.Text)
            Kommaposition = InStr(1, txtC.Text, ",")
            If Textlaenge < 1 Then Exit Sub
            If Textlaenge = 1 Then
                txtC.Text = Mid(txtC.Text, 1, Textlaenge - 1)
                txtC.Text = "0"
                flgKommaC = 0
                flgErgebnisC = 1
            Else
                txtC.Text = Mid(txtC.Text, 1, Textlaenge - 1)
                If Textlaenge = Kommaposition Then flgKommaC = 0
            End If
        End If

        If rbD.Checked = True Then
            Textlaenge = Len(txtD.Text)
            Kommaposition = InStr(1, txtD.Text, ",")
            If Textlaenge < 1 Then Exit Sub
            If Textlaenge = 1 Then
                txtD.Text = Mid(txtD.Text, 1, Textlaenge - 1)
                txtD.Text = "0"
                flgKommaD = 0
                flgErgebnisD = 1
            Else
                txtD.Text = Mid(txtD.Text, 1, Textlaenge - 1)
                If Textlaenge = Kommaposition Then flgKommaD = 0
            End If
        End If
Exit Sub
Err:
    End Sub

    ''' <summary>
    ''' Resets only the selected field to the replaceable "0", while Clear resets all four.
    ''' </summary>
    Private Sub btCE_Click(sender As Object, e As EventArgs) Handles btCE.Click
        On Error GoTo Err

        lblX1.Text = ""
        lblX2.Text = ""
        lblX3.Text = ""
        If rbA.Checked = True Then txtA.Text = "0" : flgErgebnisA = 1 : flgKommaA = 0
        If rbB.Checked = True Then txtB.Text = "0" : flgErgebnisB = 1 : flgKommaB = 0
        If rbC.Checked = True Then txtC.Text = "0" : flgErgebnisC = 1 : flgKommaC = 0
        If rbD.Checked = True Then txtD.Text = "0" : flgErgebnisD = 1 : flgKommaD = 0
Exit Sub
Err:
    End Sub

    ''' <summary>
    ''' Flips the sign through a Double conversion, and the result is written back as that Double's
    ''' text. Text that cannot convert, such as an empty box, raises an error that ends the handler
    ''' silently.
    ''' </summary>
    Private Sub btPM_Click(sender As Object, e As EventArgs) Handles btPM.Click
        On Error GoTo Err

        If rbA.Checked = True Then
            txtA.Text = CDbl(txtA.Text) * -1
        End If

        If rbB.Checked = True Then
            txtB.Text = CDbl(txtB.Text) * -1
        End If

        If rbC.Checked = True Then
            txtC.Text = CDbl(txtC.Text) * -1
        End If

        If rbD.Checked = True Then
            txtD.Text = CDbl(txtD.Text) * -1
        End If
Exit Sub
Err:
    End Sub

    ''' <summary>
    ''' Resets all four coefficients to "0", marks each as replaceable with no comma, and blanks the
    ''' results.
    ''' </summary>
    Private Sub btC_Click(sender As Object, e As EventArgs) Handles btC.Click
        On Error GoTo Err

        txtA.Text = "0"
        txtB.Text = "0"
        txtC.Text = "0"
        txtD.Text = "0"
        lblX1.Text = ""
        lblX2.Text = ""
        lblX3.Text = ""
        flgErgebnisA = 1
        flgErgebnisB = 1
        flgErgebnisC = 1
        flgErgebnisD = 1
        flgKommaA = 0
        flgKommaB = 0
        flgKommaC = 0
        flgKommaD = 0
Exit Sub
Err:
    End Sub

    ''' <summary>
    ''' Copies the label text unchanged into frmMain's input box, so a complex root arrives as the
    ''' whole "re + im * i" text.
    ''' </summary>
    Private Sub btX1toX_Click(sender As Object, e As EventArgs) Handles btX1toX.Click
        On Error GoTo Err

        frmMain.txtInput.Text = lblX1.Text

Exit Sub
Err:
    End Sub

    Private Sub btX2toX_Click(sender As Object, e As EventArgs) Handles btX2toX.Click
        On Error GoTo Err

        frmMain.txtInput.Text = lblX2.Text
Exit Sub
Err:
    End Sub

    Private Sub btX3toX_Click(sender As Object, e As EventArgs) Handles btX3toX.Click
        On Error GoTo Err

        frmMain.txtInput.Text = lblX3.Text
Exit Sub
Err:
    End Sub

    ''' <summary>
    ''' Puts the form in the same state as the C button and also sets modMain.flgErgebnis to 1.
    ''' </summary>
    Private Sub frmKubiGlei_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        modMain.flgErgebnis = 1

        txtA.Text = "0"
        txtB.Text = "0"
        txtC.Text = "0"
        txtD.Text = "0"
        lblX1.Text = ""
        lblX2.Text = ""
        lblX3.Text = ""
        flgErgebnisA = 1
        flgErgebnisB = 1
        flgErgebnisC = 1
        flgErgebnisD = 1
        flgKommaA = 0
        flgKommaB = 0
        flgKommaC = 0
        flgKommaD = 0
    End Sub

    ''' <summary>
    ''' Computes the roots and fills the three labels. Any error, such as a coefficient that does
    ''' not convert or a cut length that goes negative, jumps to Err and shows "ERROR" in the first
    ''' label.
    ''' </summary>
    Private Sub btBerechnen_Click(sender As System.Object, e As System.EventArgs) Handles btBerechnen.Click
        On Error GoTo Err

        Dim A As Double
        Dim B As Double
        Dim C As Double
        Dim D As Double

        Dim Ergebnis As String
        Dim Xa As Integer
        Dim Xb As Integer
        Dim Xc As Integer

        lblX1.Text = ""
        lblX2.Text = ""
        lblX3.Text = ""

        ' Converting the String to a Double uses the current culture, so the comma typed by the
        ' keypad is read as the decimal separator where that culture uses one.
        A = txtA.Text
        B = txtB.Text
        C = txtC.Text
        D = txtD.Text
        ' With A = 0 the equation is not cubic and KubGl would return an empty text, so the
        ' handler stops with a message instead.
        If A = 0 Then lblX1.Text = "ERROR, da A = 0 !" : Exit Sub

        Ergebnis = KubGl(A, B, C, D)
        Xa = Len(Ergebnis)
        Xb = InStr(1, Ergebnis, "=")
        Xc = InStr(Xb + 1, Ergebnis, "=")
        ' The value starts two characters after the first "=" and ends before " ; x2 ", six
        ' characters. Example: for "x1 = 5 ; x2 = 3", Xb = 4 and Xc = 13, giving length 13 − 4 − 8
        ' = 1, which is "5".
        lblX1.Text = Mid(Ergebnis, Xb + 2, Xc - Xb - 8)
        ' The same cut between the second and third "=" signs. For complex roots it keeps the
        ' whole "re + im * i" part of x2.
        lblX2.Text = Mid(Ergebnis, Xc + 2, InStr(Xc + 1, Ergebnis, "=") - Xc - 8)
        ' Mid stops at the end of the text when the length is too large, so this takes everything
        ' after the third "=", including any trailing space.
        lblX3.Text = Mid(Ergebnis, InStr(Xc + 1, Ergebnis, "=") + 2, Xa - InStr(Xc + 1, Ergebnis, "="))
        Exit Sub
Err:
        lblX1.Text = "ERROR"

    End Sub

    ''' <summary>
    ''' Returns the three roots, rounded to four decimals, as one text "x1 = … ; x2 = … ; x3 = …".
    ''' Complex roots appear as "re + im * i" and "re - im * i". An empty text means A = 0.
    ''' </summary>
    Private Function KubGl(A As Double, B As Double, C As Double, D As Double) As String
        Dim p As Double
        Dim q As Double
        Dim z As Double
        Dim pRed As Double
        Dim U As Double
        Dim Discrimante As Double
        Dim x1 As Double
        Dim x2 As Double
        Dim x3 As Double
        Dim x_reA As Double
        Dim x_reB As Double
        Dim x_re As Double
        Dim x2_re As Double
        Dim x3_re As Double
        Dim x_im As Double
        Dim x_imB As Double
        Dim r As Double
        Dim Arg As Double
        Dim phi As Double
        Dim phi3 As Double
        Dim Ux As Double
        Dim Uy As Double
        Dim Uz As Double
        Dim Pi As Double

        Dim Bx1 As String
        Pi = 3.14159265358979
        Bx1 = ""

        If A = 0 Then KubGl = Bx1 : Exit Function

        ' Dividing by A gives the monic form x³ + p·x² + q·x + z = 0.
        p = B / A
        q = C / A
        z = D / A

        ' Substituting x = t − p/3 removes the square term and leaves t³ + pRed·t + U = 0.
        pRed = q - p * p / 3
        U = 2 * p * p * p / 27 - p * q / 3 + z
        ' Discriminant (U/2)² + (pRed/3)³: a positive value gives one real root and two complex
        ' ones, zero a repeated real root, and a negative value three distinct real roots.
        Discrimante = U * U / 4 + pRed * pRed * pRed / 27
        ' Setting a tiny discriminant to 0 lets the floating-point residue of a double root land
        ' exactly on 0 and take the middle branch. Any |discriminant| below 0.0000005 times the
        ' sum of the magnitudes of its two terms counts as 0.
        If Abs(Discrimante) < 0.0000005 * (U * U / 4 + Abs(pRed * pRed * pRed / 27)) Then Discrimante = 0
        If Discrimante > 0 Then

            ' Raising a negative Double to 1/3 gives NaN, so the cube root of a negative value is
            ' taken as −(|v|^(1/3)). The same guard is used for the second cube root below.
            If Sqrt(Discrimante) - 0.5 * U < 0 Then
                x_reA = -1 * ((-1 * (Sqrt(Discrimante) - 0.5 * U)) ^ (1 / 3))
            Else
                x_reA = (Sqrt(Discrimante) - 0.5 * U) ^ (1 / 3)
            End If
            If -Sqrt(Discrimante) - 0.5 * U < 0 Then
                x_reB = -1 * ((-1 * (-Sqrt(Discrimante) - 0.5 * U)) ^ (1 / 3))
            Else
                x_reB = (-Sqrt(Discrimante) - 0.5 * U) ^ (1 / 3)
            End If

            ' Cardano's formula gives t = u + v. Example x³ − 1 = 0: U = −1, pRed = 0,
            ' discriminant 0.25, so u = 1, v = 0 and x1 = 1.
            x_re = x_reA + x_reB
            x1 = x_re - p / 3
            ' Rounds half upward to four decimals, because Int floors. Example: 2.71828 → 27182.8
            ' + 0.5 = 27183.3 → 27183 → 2.7183.
            x1 = Int(x1 * 10000 + 0.5) / 10000

            ' The other two roots are the conjugate pair −(u+v)/2 ± i·(u−v)·√3/2. For x³ − 1 this
            ' is −0.5 ± 0.866·i.
            x2_re = -x_re * 0.5
            x_im = (x_reA - x_reB) * Sqrt(3) / 2
            x2 = x2_re - p / 3
            x2 = Int(x2 * 10000 + 0.5) / 10000

            ' Imaginary parts are stored as magnitudes because their signs are written as the
            ' literal "+" and "-" in the text.
            x_im = Abs(x_im)
            x_im = Int(x_im * 10000 + 0.5) / 10000

            x3_re = -x_re * 0.5
            x_imB = -(x_reA - x_reB) * Sqrt(3) / 2
            x3 = x3_re - p / 3
            x3 = Int(x3 * 10000 + 0.5) / 10000

            x_imB = Abs(x_imB)
            x_imB = Int(x_imB * 10000 + 0.5) / 10000

            Bx1 = "x1 = " & x1
            Bx1 = "x1 = " & x1 & " ; x2 = " & x2 & " + " & x_im & " * i ; x3 = " & x3 & " - " & x_imB & " * i "

        ElseIf Discrimante = 0 Then

            ' With a zero discriminant, u = v = ∛(−U/2), so both imaginary parts are 0 and the
            ' roots are 2u − p/3 and a double root −u − p/3. Example x³ − 3x + 2: U = 2, u = −1,
            ' giving x1 = −2 and x2 = x3 = 1. These are still written in the complex form with "+
            ' 0 * i".
            If -0.5 * U < 0 Then
                x_reA = -1 * ((0.5 * U) ^ (1 / 3))
            Else
                x_reA = (-0.5 * U) ^ (1 / 3)
            End If
            If -0.5 * U < 0 Then
                x_reB = -1 * ((0.5 * U) ^ (1 / 3))
            Else
                x_reB = (-0.5 * U) ^ (1 / 3)
            End If

            x_re = x_reA + x_reB
            x1 = x_re - p / 3
            x1 = Int(x1 * 10000 + 0.5) / 10000

            x2_re = -x_re * 0.5
            x_im = (x_reA - x_reB) * Sqrt(3) / 2
            x2 = x2_re - p / 3
            x2 = Int(x2 * 10000 + 0.5) / 10000

            x_im = Abs(x_im)
            x_im = Int(x_im * 10000 + 0.5) / 10000

            x3_re = -x_re * 0.5
            x_imB = -(x_reA - x_reB) * Sqrt(3) / 2
            x3 = x3_re - p / 3
            x3 = Int(x3 * 10000 + 0.5) / 10000

            x_imB = Abs(x_imB)
            x_imB = Int(x_imB * 10000 + 0.5) / 10000

            Bx1 = "x1 = " & x1
            Bx1 = "x1 = " & x1 & " ; x2 = " & x2 & " + " & x_im & " * i ; x3 = " & x3 & " - " & x_imB & " * i "

        ElseIf Discrimante < 0 Then

            ' The negative discriminant branch uses the trigonometric method. Here −U/(2r) is the
            ' cosine of an angle, and since pRed < 0 in this branch, the square roots are real.
            r = Sqrt(-1 * pRed * pRed * pRed / 27)
            Arg = -1 * U * 0.5 / r
            ' Computes arccos(Arg) as π/2 + atan(−Arg/√(1 − Arg²)), then converts it to degrees.
            phi = Atan(-Arg / Sqrt(-1 * Arg * Arg + 1)) + 0.5 * Pi
            phi = phi * 180 / Pi
            phi3 = phi / 3

            ' The roots of the reduced cubic are 2·√(−pRed/3)·cos(phi/3 + k·120°) for k = 0, 1, 2.
            ' Example x³ − 6x² + 11x − 6: pRed = −1 and U = 0, so phi = 90° and the angles 30°,
            ' 150° and 270° give t = 1, −1 and 0.
            Ux = 2 * Sqrt(-1 * pRed / 3) * Cos(phi3 * Pi / 180)
            Uy = 2 * Sqrt(-1 * pRed / 3) * Cos((phi3 + 120) * Pi / 180)
            Uz = 2 * Sqrt(-1 * pRed / 3) * Cos((phi3 + 240) * Pi / 180)

            ' B/(3A) equals p/3, so adding it back undoes the shift. In the example above this
            ' gives the roots 3, 1 and 2.
            x1 = Ux - B / (3 * A)
            x1 = Int(x1 * 10000 + 0.5) / 10000

            x2 = Uy - B / (3 * A)
            x2 = Int(x2 * 10000 + 0.5) / 10000

            x3 = Uz - B / (3 * A)
            x3 = Int(x3 * 10000 + 0.5) / 10000

            Bx1 = "x1 = " & x1 & " ; x2 = " & x2 & " ; x3 = " & x3

        End If

        KubGl = Bx1
    End Function

    ''' <summary>
    ''' Same discriminant formula as KubGl, rounded to 9 decimals. Returns 0 when A = 0.
    ''' </summary>
    Private Function Disc(A As Double, B As Double, C As Double, D As Double) As Double
        Dim p As Double
        Dim q As Double
        Dim Discrimante As Double
        Dim U As Double
        Dim z As Double

        If A = 0 Then Disc = 0 : Exit Function

        p = B / A
        q = C / A
        z = D / A

        ' In this function the variable named Discrimante holds the reduced coefficient q − p²/3,
        ' which matches pRed in KubGl.
        Discrimante = q - p * p / 3
        U = 2 * p * p * p / 27 - p * q / 3 + z
        Disc = U * U / 4 + Discrimante * Discrimante * Discrimante / 27
        ' Rounds half upward to nine decimals using the same Int-based scheme as the roots.
        Disc = Int(Disc * 1000000000 + 0.5) / 1000000000
    End Function

    ''' <summary>
    ''' Filters typed keys in field A. The other three boxes use the same handler logic.
    ''' </summary>
    Private Sub txtA_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtA.KeyPress
        Dim s As String
        Dim a As Integer

        a = Asc(e.KeyChar)
        s = txtA.Text
        ' Backspace, character code 8, passes through unchanged.
        If a = 8 Then Exit Sub
        ' Replaces the typed character with the one whose code InputZahlenUndKomma returns for
        ' this key code and the current text.
        e.KeyChar = Chr(InputZahlenUndKomma(a, s))
    End Sub

    Private Sub txtB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtB.KeyPress
        Dim s As String
        Dim a As Integer

        a = Asc(e.KeyChar)
        s = txtB.Text
        If a = 8 Then Exit Sub
        e.KeyChar = Chr(InputZahlenUndKomma(a, s))
    End Sub

    Private Sub txtC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtC.KeyPress
        Dim s As String
        Dim a As Integer

        a = Asc(e.KeyChar)
        s = txtC.Text
        If a = 8 Then Exit Sub
        e.KeyChar = Chr(InputZahlenUndKomma(a, s))
    End Sub

    Private Sub txtD_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtD.KeyPress
        Dim s As String
        Dim a As Integer

        a = Asc(e.KeyChar)
        s = txtD.Text
        If a = 8 Then Exit Sub
        e.KeyChar = Chr(InputZahlenUndKomma(a, s))
    End Sub

End Class
