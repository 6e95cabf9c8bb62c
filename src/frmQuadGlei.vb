''' <summary>
''' Implements a calculator-style form that solves a x² + b x + c = 0. Digit, comma, backspace,
''' clear and sign buttons edit whichever of txtA, txtB or txtC has its radio button (rbA, rbB, rbC)
''' checked. btBerechnen parses the three boxes with CDbl and writes the roots into lblX1 and lblX2,
''' from where they can be copied into frmMain.txtInput. The per-box flgErgebnis fields carry state
''' between clicks: when set to 1, the next digit replaces the box's text instead of being appended,
''' so the placeholder "0" set by load, C, CE or backspace is overwritten. Most handlers use On
''' Error GoTo with an empty handler, so a runtime error simply ends the click, keeping whatever
''' changes were already made.
''' </summary>
Public Class frmQuadGlei

    ''' <summary>
    ''' Set to 1 when the box holds a placeholder that the next digit should replace. Each digit
    ''' handler resets it to 0 after emptying the box.
    ''' </summary>
    Public flgErgebnisA As Byte
    Public flgErgebnisB As Byte
    Public flgErgebnisC As Byte

    ''' <summary>
    ''' Set to 1 when btKomma adds a comma, and back to 0 by load, C, CE and by backspace when it
    ''' removes the comma. btKomma itself tests the text with InStr, not these fields.
    ''' </summary>
    Public flgKommaA As Byte
    Public flgKommaB As Byte
    Public flgKommaC As Byte

    ''' <summary>
    ''' For every box whose radio button is checked, a pending flgErgebnis first empties the box, so
    ''' "0" followed by 7 gives "7" rather than "07". Otherwise the digit is appended, so "12"
    ''' followed by 3 gives "123".
    ''' </summary>
    Private Sub bt0_Click(sender As System.Object, e As System.EventArgs) Handles bt0.Click
        ' Any runtime error jumps to the empty ErrorHandler and ends the click silently.
        On Error GoTo ErrorHandler

        If rbA.Checked Then
            If flgErgebnisA = 1 Then
                txtA.Text = ""
                flgErgebnisA = 0
            End If
            txtA.Text = txtA.Text & "0"
        End If

        If rbB.Checked Then
            If flgErgebnisB = 1 Then
                txtB.Text = ""
                flgErgebnisB = 0
            End If
            txtB.Text = txtB.Text & "0"
        End If

        If rbC.Checked Then
            If flgErgebnisC = 1 Then
                txtC.Text = ""
                flgErgebnisC = 0
            End If
            txtC.Text = txtC.Text & "0"
        End If

        Exit Sub

ErrorHandler:

    End Sub

    ''' <summary>
    ''' Same flow as bt0_Click with the digit 1. The handlers bt2 to bt9 below differ only in the
    ''' digit they append.
    ''' </summary>
    Private Sub bt1_Click(sender As System.Object, e As System.EventArgs) Handles bt1.Click
        On Error GoTo ErrorHandler

        If rbA.Checked Then
            If flgErgebnisA = 1 Then
                txtA.Text = ""
                flgErgebnisA = 0
            End If
            txtA.Text = txtA.Text & "1"
        End If

        If rbB.Checked Then
            If flgErgebnisB = 1 Then
                txtB.Text = ""
                flgErgebnisB = 0
            End If
            txtB.Text = txtB.Text & "1"
        End If

        If rbC.Checked Then
            If flgErgebnisC = 1 Then
                txtC.Text = ""
                flgErgebnisC = 0
            End If
            txtC.Text = txtC.Text & "1"
        End If

        Exit Sub

ErrorHandler:

    End Sub

    Private Sub bt2_Click(sender As System.Object, e As System.EventArgs) Handles bt2.Click
        On Error GoTo ErrorHandler

        If rbA.Checked Then
            If flgErgebnisA = 1 Then
                txtA.Text = ""
                flgErgebnisA = 0
            End If
            txtA.Text = txtA.Text & "2"
        End If

        If rbB.Checked Then
            If flgErgebnisB = 1 Then
                txtB.Text = ""
                flgErgebnisB = 0
            End If
            txtB.Text = txtB.Text & "2"
        End If

        If rbC.Checked Then
            If flgErgebnisC = 1 Then
                txtC.Text = ""
                flgErgebnisC = 0
            End If
            txtC.Text = txtC.Text & "2"
        End If

        Exit Sub

ErrorHandler:

    End Sub

    Private Sub bt3_Click(sender As System.Object, e As System.EventArgs) Handles bt3.Click
        On Error GoTo ErrorHandler

        If rbA.Checked Then
            If flgErgebnisA = 1 Then
                txtA.Text = ""
                flgErgebnisA = 0
            End If
            txtA.Text = txtA.Text & "3"
        End If

        If rbB.Checked Then
            If flgErgebnisB = 1 Then
                txtB.Text = ""
                flgErgebnisB = 0
            End If
            txtB.Text = txtB.Text & "3"
        End If

        If rbC.Checked Then
            If flgErgebnisC = 1 Then
                txtC.Text = ""
                flgErgebnisC = 0
            End If
            txtC.Text = txtC.Text & "3"
        End If

        Exit Sub

ErrorHandler:

    End Sub

    Private Sub bt4_Click(sender As System.Object, e As System.EventArgs) Handles bt4.Click
        On Error GoTo ErrorHandler

        If rbA.Checked Then
            If flgErgebnisA = 1 Then
                txtA.Text = ""
                flgErgebnisA = 0
            End If
            txtA.Text = txtA.Text & "4"
        End If

        If rbB.Checked Then
            If flgErgebnisB = 1 Then
                txtB.Text = ""
                flgErgebnisB = 0
            End If
            txtB.Text = txtB.Text & "4"
        End If

        If rbC.Checked Then
            If flgErgebnisC = 1 Then
                txtC.Text = ""
                flgErgebnisC = 0
            End If
            txtC.Text = txtC.Text & "4"
        End If

        Exit Sub

ErrorHandler:

    End Sub

    Private Sub bt5_Click(sender As System.Object, e As System.EventArgs) Handles bt5.Click
        On Error GoTo ErrorHandler

        If rbA.Checked Then
            If flgErgebnisA = 1 Then
                txtA.Text = ""
                flgErgebnisA = 0
            End If
            txtA.Text = txtA.Text & "5"
        End If

        If rbB.Checked Then
            If flgErgebnisB = 1 Then
                txtB.Text = ""
                flgErgebnisB = 0
            End If
            txtB.Text = txtB.Text & "5"
        End If

        If rbC.Checked Then
            If flgErgebnisC = 1 Then
                txtC.Text = ""
                flgErgebnisC = 0
            End If
            txtC.Text = txtC.Text & "5"
        End If

        Exit Sub

ErrorHandler:

    End Sub

    Private Sub bt6_Click(sender As System.Object, e As System.EventArgs) Handles bt6.Click
        On Error GoTo ErrorHandler

        If rbA.Checked Then
            If flgErgebnisA = 1 Then
                txtA.Text = ""
                flgErgebnisA = 0
            End If
            txtA.Text = txtA.Text & "6"
        End If

        If rbB.Checked Then
            If flgErgebnisB = 1 Then
                txtB.Text = ""
                flgErgebnisB = 0
            End If
            txtB.Text = txtB.Text & "6"
        End If

        If rbC.Checked Then
            If flgErgebnisC = 1 Then
                txtC.Text = ""
                flgErgebnisC = 0
            End If
            txtC.Text = txtC.Text & "6"
        End If

        Exit Sub

ErrorHandler:

    End Sub

    Private Sub bt7_Click(sender As System.Object, e As System.EventArgs) Handles bt7.Click
        On Error GoTo ErrorHandler

        If rbA.Checked Then
            If flgErgebnisA = 1 Then
                txtA.Text = ""
                flgErgebnisA = 0
            End If
            txtA.Text = txtA.Text & "7"
        End If

        If rbB.Checked Then
            If flgErgebnisB = 1 Then
                txtB.Text = ""
                flgErgebnisB = 0
            End If
            txtB.Text = txtB.Text & "7"
        End If

        If rbC.Checked Then
            If flgErgebnisC = 1 Then
                txtC.Text = ""
                flgErgebnisC = 0
            End If
            txtC.Text = txtC.Text & "7"
        End If

        Exit Sub

ErrorHandler:

    End Sub

    Private Sub bt8_Click(sender As System.Object, e As System.EventArgs) Handles bt8.Click
        On Error GoTo ErrorHandler

        If rbA.Checked Then
            If flgErgebnisA = 1 Then
                txtA.Text = ""
                flgErgebnisA = 0
            End If
            txtA.Text = txtA.Text & "8"
        End If

        If rbB.Checked Then
            If flgErgebnisB = 1 Then
                txtB.Text = ""
                flgErgebnisB = 0
            End If
            txtB.Text = txtB.Text & "8"
        End If

        If rbC.Checked Then
            If flgErgebnisC = 1 Then
                txtC.Text = ""
                flgErgebnisC = 0
            End If
            txtC.Text = txtC.Text & "8"
        End If

        Exit Sub

ErrorHandler:

    End Sub

    Private Sub bt9_Click(sender As System.Object, e As System.EventArgs) Handles bt9.Click
        On Error GoTo ErrorHandler

        If rbA.Checked Then
            If flgErgebnisA = 1 Then
                txtA.Text = ""
                flgErgebnisA = 0
            End If
            txtA.Text = txtA.Text & "9"
        End If

        If rbB.Checked Then
            If flgErgebnisB = 1 Then
                txtB.Text = ""
                flgErgebnisB = 0
            End If
            txtB.Text = txtB.Text & "9"
        End If

        If rbC.Checked Then
            If flgErgebnisC = 1 Then
                txtC.Text = ""
                flgErgebnisC = 0
            End If
            txtC.Text = txtC.Text & "9"
        End If

        Exit Sub

ErrorHandler:

    End Sub

    ''' <summary>
    ''' Adds a decimal comma to the checked box, with at most one comma per box.
    ''' </summary>
    Private Sub btKomma_Click(sender As System.Object, e As System.EventArgs) Handles btKomma.Click
        On Error GoTo ErrorHandler

        If rbA.Checked Then
            ' Exit Sub leaves the whole handler, so a box that already holds a comma gets no
            ' second one, and the later rbB and rbC blocks are skipped as well.
            If InStr(txtA.Text, ",") > 0 Then Exit Sub
            ' An empty box becomes "0,", so the number never starts with a bare comma.
            If txtA.Text = "" Then
                txtA.Text = "0" & ","
                flgKommaA = 1
                flgErgebnisA = 0
            Else
                txtA.Text = txtA.Text & ","
                flgKommaA = 1
                ' Without this reset, the box "0" left by CE would become "0," and the next digit
                ' would replace it. With the reset, pressing 5 gives "0,5".
                flgErgebnisA = 0
            End If
        End If

        If rbB.Checked Then
            If InStr(txtB.Text, ",") > 0 Then Exit Sub
            If txtB.Text = "" Then
                txtB.Text = "0" & ","
                flgKommaB = 1
                flgErgebnisB = 0
            Else
                txtB.Text = txtB.Text & ","
                flgKommaB = 1
                flgErgebnisB = 0
            End If
        End If

        If rbC.Checked Then
            If InStr(txtC.Text, ",") > 0 Then Exit Sub
            If txtC.Text = "" Then
                txtC.Text = "0" & ","
                flgKommaC = 1
                flgErgebnisC = 0
            Else
                txtC.Text = txtC.Text & ","
                flgKommaC = 1
                flgErgebnisC = 0
            End If
        End If

        Exit Sub

ErrorHandler:

    End Sub

    ''' <summary>
    ''' Clears both result labels, then removes one character from the active box. A box of one
    ''' character is reset to the placeholder "0" with flgErgebnis set, so this button never leaves
    ''' a box empty.
    ''' </summary>
    Private Sub btBS_Click(sender As System.Object, e As System.EventArgs) Handles btBS.Click
        On Error GoTo ErrorHandler

        lblX1.Text = ""
        lblX2.Text = ""

        Dim intLen As Integer
        Dim intKomma As Integer

        If rbA.Checked Then
            intLen = Len(txtA.Text)
            ' intKomma is the 1-based position of the comma, or 0 if there is none. It is read
            ' before trimming, so it refers to the old text.
            intKomma = InStr(1, txtA.Text, ",")
            ' An empty box is left alone; the labels were already cleared above.
            If intLen < 1 Then Exit Sub
            ' For example, "7" becomes "0" with flgErgebnisA = 1, so typing 4 next yields "4".
            If intLen = 1 Then
                txtA.Text = Mid(txtA.Text, 1, intLen - 1)
                txtA.Text = "0"
                flgKommaA = 0
                flgErgebnisA = 1
            Else
                txtA.Text = Mid(txtA.Text, 1, intLen - 1)
                ' The comma was the last character only if its position equals the old length. For
                ' "3," the length is 2 and the comma is at 2, so removing it clears flgKommaA;
                ' "3,5" becomes "3," and keeps the flag.
                If intLen = intKomma Then
                    flgKommaA = 0
                End If
            End If
        End If

        If rbB.Checked Then
            intLen = Len(txtB.Text)
            intKomma = InStr(1, txtB.Text, ",")
            If intLen < 1 Then Exit Sub
            If intLen = 1 Then
                txtB.Text = Mid(txtB.Text, 1, intLen - 1)
                txtB.Text = "0"
                flgKommaB = 0
                flgErgebnisB = 1
            Else
                txtB.Text = Mid(txtB.Text, 1, intLen - 1)
                If intLen = intKomma Then
                    flgKommaB = 0
                End If
            End If
        End If

        If rbC.Checked Then
            intLen = Len(txtC.Text)
            intKomma = InStr(1, txtC.Text, ",")
            If intLen < 1 Then Exit Sub
            If intLen = 1 Then
                txtC.Text = Mid(txtC.Text, 1, intLen - 1)
                txtC.Text = "0"
                flgKommaC = 0
                flgErgebnisC = 1
            Else
                txtC.Text = Mid(txtC.Text, 1, intLen - 1)
                If intLen = intKomma Then
                    flgKommaC = 0
                End If
            End If
        End If

        Exit Sub

ErrorHandler:

    End Sub

    ''' <summary>
    ''' Resets only the checked boxes to the placeholder "0" and clears the labels. btC below resets
    ''' all three boxes regardless of the radio buttons.
    ''' </summary>
    Private Sub btCE_Click(sender As System.Object, e As System.EventArgs) Handles btCE.Click
        On Error GoTo ErrorHandler

        lblX1.Text = ""
        lblX2.Text = ""

        If rbA.Checked Then
            txtA.Text = "0"
            flgErgebnisA = 1
            flgKommaA = 0
        End If

        If rbB.Checked Then
            txtB.Text = "0"
            flgErgebnisB = 1
            flgKommaB = 0
        End If

        If rbC.Checked Then
            txtC.Text = "0"
            flgErgebnisC = 1
            flgKommaC = 0
        End If

        Exit Sub

ErrorHandler:

    End Sub

    Private Sub btPM_Click(sender As System.Object, e As System.EventArgs) Handles btPM.Click
        On Error GoTo ErrorHandler

        ' vorzeichen aktive textbox (Wert mal -1)

        If rbA.Checked Then
            ' CDbl parses the text, and the Double result is converted back to text on assignment.
            ' The box is therefore rewritten in the Double's default string form rather than as
            ' typed. Text that CDbl cannot parse raises an error and leaves the box unchanged.
            txtA.Text = CDbl(txtA.Text) * -1
        End If

        If rbB.Checked Then
            txtB.Text = CDbl(txtB.Text) * -1
        End If

        If rbC.Checked Then
            txtC.Text = CDbl(txtC.Text) * -1
        End If

        Exit Sub

ErrorHandler:

    End Sub

    ''' <summary>
    ''' Returns the form to the state set on load: all boxes show "0" with replace flags pending and
    ''' no results shown.
    ''' </summary>
    Private Sub btC_Click(sender As System.Object, e As System.EventArgs) Handles btC.Click
        On Error GoTo ErrorHandler

        txtA.Text = "0"
        txtB.Text = "0"
        txtC.Text = "0"

        lblX1.Text = ""
        lblX2.Text = ""

        flgErgebnisA = 1
        flgErgebnisB = 1
        flgErgebnisC = 1

        flgKommaA = 0
        flgKommaB = 0
        flgKommaC = 0

        Exit Sub

ErrorHandler:

    End Sub

    Private Sub btX1toX_Click(sender As System.Object, e As System.EventArgs) Handles btX1toX.Click
        On Error GoTo ErrorHandler

        ' Copies the label text as displayed, so "---", "ERROR", a complex expression or an empty
        ' string is passed on too.
        frmMain.txtInput.Text = lblX1.Text

        Exit Sub

ErrorHandler:

    End Sub

    Private Sub btX2toX_Click(sender As System.Object, e As System.EventArgs) Handles btX2toX.Click
        On Error GoTo ErrorHandler

        frmMain.txtInput.Text = lblX2.Text

        Exit Sub

ErrorHandler:

    End Sub

    ''' <summary>
    ''' Sets all three boxes to the placeholder with flgErgebnis pending, so the first digit typed
    ''' into any box replaces the "0". Unlike the button handlers, this has no error handler.
    ''' </summary>
    Private Sub frmQuadGlei_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        flgErgebnis = 1

        txtA.Text = "0"
        txtB.Text = "0"
        txtC.Text = "0"

        lblX1.Text = ""
        lblX2.Text = ""

        flgErgebnisA = 1
        flgErgebnisB = 1
        flgErgebnisC = 1

        flgKommaA = 0
        flgKommaB = 0
        flgKommaC = 0

    End Sub

    ''' <summary>
    ''' Parses a, b and c and picks a case in order: linear (a = 0), pure quadratic (b = 0), then
    ''' the p-q form with two real roots, one real root or complex roots. Each case fills both
    ''' labels and exits.
    ''' </summary>
    Private Sub btBerechnen_Click(sender As System.Object, e As System.EventArgs) Handles btBerechnen.Click
        On Error GoTo ErrorHandler

        lblX1.Text = ""
        lblX2.Text = ""

        Dim dblErg1 As Double
        Dim dblErg2 As Double

        Dim dblDisk As Double

        Dim a As Double
        Dim b As Double
        Dim c As Double

        Dim p As Double
        Dim q As Double

        ' CDbl parses with the current culture, so the comma added by btKomma is read as a decimal
        ' separator only where the culture uses one. Text that cannot be parsed jumps to
        ' ErrorHandler.
        a = CDbl(txtA.Text)
        b = CDbl(txtB.Text)
        c = CDbl(txtC.Text)

        ' nonquadratische gleichung
        If a = 0 And b <> 0 Then

            ' Solves b x + c = 0. For example, a = 0, b = 2, c = 4 gives -2, and lblX2 shows "---"
            ' because there is only one root.
            dblErg1 = -c / b
            lblX1.Text = dblErg1
            lblX2.Text = "---"
            flgErgebnis = 1
            flgKomma = 0
            Exit Sub

        End If

        ' falls B = 0
        If b = 0 Then
            ' With b = 0 the equation becomes x² = -c/a. For example, a = 1, c = -4 gives c / -a =
            ' 4 and the roots 2 and -2.
            If c / -a >= 0 Then
                dblErg1 = +Math.Sqrt(c / -a)
                dblErg2 = -Math.Sqrt(c / -a)
                lblX1.Text = dblErg1
                lblX2.Text = dblErg2
                flgErgebnis = 1
                flgKomma = 0
                Exit Sub
            Else
                ' A negative right-hand side gives imaginary roots of magnitude sqrt(|c/a|). For
                ' example, a = 1, c = 4 shows "2 * i" and "-2 * i".
                dblErg1 = +Math.Sqrt(Math.Abs(c / a))
                dblErg2 = -Math.Sqrt(Math.Abs(c / a))
                lblX1.Text = dblErg1 & " * i"
                lblX2.Text = -dblErg1 & " * i"
                flgErgebnis = 1
                flgKomma = 0
                Exit Sub
            End If
        End If

        ' Reached only with a and b both nonzero, because every earlier branch exits. Dividing by
        ' a gives the normalized form x² + p x + q = 0.
        p = b / a
        q = c / a

        ' Discriminant of the normalized form, (p/2)² - q. For example, a = 1, b = -3, c = 2 gives
        ' p = -3, q = 2 and 2.25 - 2 = 0.25.
        dblDisk = p / 2 * (p / 2) - q

        ' ERGEBNIS 2 Werte
        If dblDisk > 0 Then
            ' Continuing that example, -p/2 = 1.5 plus or minus the root term 0.5 gives 2 and 1.
            dblErg1 = -p / 2 + Math.Sqrt((p * p / 4) - q)
            dblErg2 = -p / 2 - Math.Sqrt((p * p / 4) - q)
            lblX1.Text = dblErg1
            lblX2.Text = dblErg2
            flgErgebnis = 1
            flgKomma = 0
            Exit Sub
        End If

        ' ERGEBNIS 1 Wert
        If dblDisk = 0 Then
            ' Reached only when the discriminant is exactly 0 as a Double. For example, a = 1, b =
            ' 2, c = 1 gives p = 2, q = 1 and the double root -1 in both labels.
            dblErg1 = -p / 2
            dblErg2 = -p / 2
            lblX1.Text = dblErg1
            lblX2.Text = dblErg2
            flgErgebnis = 1
            flgKomma = 0
            Exit Sub
        End If

        ' ERGEBNIS KOMPLEX
        If dblDisk < 0 Then
            Dim di As Double
            ' The imaginary part is the square root of the negated discriminant. For example, a =
            ' 1, b = 2, c = 5 gives p = 2, q = 5, a discriminant of -4 and di = 2, shown as "-1 +
            ' j * 2" and "-1 - j * 2".
            di = Math.Sqrt(-((p * p / 4) - q))
            lblX1.Text = -p / 2 & " + j * " & di
            lblX2.Text = -p / 2 & " - j * " & di
            flgErgebnis = 1
            flgKomma = 0
            Exit Sub
        End If

        Exit Sub

ErrorHandler:

        ' A failed parse or other runtime error shows "ERROR" in lblX1, while lblX2 stays empty
        ' from the reset at the start.
        lblX1.Text = "ERROR"

    End Sub

    ''' <summary>
    ''' Key code 8 (backspace) passes through unchanged. Every other character is replaced by Chr of
    ''' what InputZahlenUndKomma returns for the key code and the box's text before the key is
    ''' applied, so that function decides which character reaches the box.
    ''' </summary>
    Private Sub txtA_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtA.KeyPress

        Dim lngKey As Integer
        Dim strNum As String

        lngKey = Asc(e.KeyChar)
        strNum = txtA.Text

        If lngKey = 8 Then
            ' rücktaste ist erlaubt
        Else
            e.KeyChar = Chr(InputZahlenUndKomma(lngKey, strNum))
        End If

    End Sub

    ''' <summary>
    ''' Same handling as txtA_KeyPress, using txtB's current text.
    ''' </summary>
    Private Sub txtB_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtB.KeyPress

        Dim lngKey As Integer
        Dim strNum As String

        lngKey = Asc(e.KeyChar)
        strNum = txtB.Text

        If lngKey = 8 Then
            ' rücktaste ist erlaubt
        Else
            e.KeyChar = Chr(InputZahlenUndKomma(lngKey, strNum))
        End If

    End Sub

    ''' <summary>
    ''' Same handling as txtA_KeyPress, using txtC's current text.
    ''' </summary>
    Private Sub txtC_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtC.KeyPress

        Dim lngKey As Integer
        Dim strNum As String

        lngKey = Asc(e.KeyChar)
        strNum = txtC.Text

        If lngKey = 8 Then
            ' rücktaste ist erlaubt
        Else
            e.KeyChar = Chr(InputZahlenUndKomma(lngKey, strNum))
        End If

    End Sub

End Class
