' Keeps complex numbers in memory slots on the calculator form: btMemPlus1 to btMemPlus8 add the
' displayed result to txtMem1 to txtMem8, and btMemMinus1 and btMemMinus2 subtract it from txtMem1
' and txtMem2. Each handler does the same steps. RSJS splits the memory text and R1J1 splits
' txtResult, the parts are read back from txtRS, txtJS, txtR1 and txtJ1, the real and imaginary
' parts are combined separately, and the sum is written back as text. The scratch boxes and the
' form-level RS, JS, R1 and J1 are shared by every handler and are cleared or overwritten on each
' click. Double-clicking the reactance labels copies a reactance into txtResult as a purely
' imaginary value.
Partial Public Class frmKomplex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the capacitive value as a negative imaginary part. Math.Abs means the minus sign
    ''' comes from the text and not from dXC, so dXC = 50 and dXC = -50 both give "0 - 50 j".
    ''' </summary>
    Private Sub lblXC_DoubleClick(sender As Object, e As System.EventArgs) Handles lblXC.DoubleClick
        txtResult.Text = "0 - " & Math.Abs(dXC) & " j"
    End Sub

    ''' <summary>
    ''' Inductive counterpart: the magnitude of dXL always appears after "+", so dXL = 20 gives "0 +
    ''' 20 j".
    ''' </summary>
    Private Sub lblXL_DoubleClick(sender As Object, e As System.EventArgs) Handles lblXL.DoubleClick
        txtResult.Text = "0 + " & Math.Abs(dXL) & " j"
    End Sub

    ''' <summary>
    ''' Adds the displayed result to slot 1. An empty slot simply takes the result text; otherwise
    ''' memory and result are split into real and imaginary parts, added part by part, and
    ''' reformatted into txtMem1.
    ''' </summary>
    Private Sub btMemPlus1_Click(sender As System.Object, e As System.EventArgs) Handles btMemPlus1.Click

        ' Any runtime error below, such as CDbl failing on non-numeric text, jumps to
        ' Errorhandler. txtMem1 is only assigned at the very end of the Else branch, so a failure
        ' keeps the previous memory value.
        On Error GoTo Errorhandler

        ' The first store copies the text verbatim, without parsing or normalising. Whatever
        ' txtResult shows, including "-j" or "ERROR", becomes the slot content, and no error can
        ' occur on this path.
        If txtMem1.Text = "" Then
            RS = 0
            JS = 0
            txtMem1.Text = txtResult.Text
        Else

            ' The values must end up in txtRS and txtJS as numeric text, because they are read
            ' back from there with CDbl a few lines below.
            RSJS(txtMem1.Text)

            ' These four checks rewrite bare imaginary-unit forms into the full "real ± imag j"
            ' form before R1J1 splits the text. The rewritten text also stays visible in txtResult
            ' afterwards.
            If txtResult.Text = "1 j" Then
                txtResult.Text = "0 + 1 j"
            End If

            If txtResult.Text = "- 1 j" Then
                txtResult.Text = "0 - 1 j"
            End If

            If txtResult.Text = "-j" Then
                txtResult.Text = "0 - 1 j"
            End If

            If txtResult.Text = "+j" Then
                txtResult.Text = "0 + 1 j"
            End If

            ' Splits the (possibly rewritten) result. The code then expects its real and imaginary
            ' parts as numeric text in txtR1 and txtJ1.
            R1J1(txtResult.Text)

            ' CDbl uses the current culture's number format. Empty or non-numeric text raises an
            ' error here and goes to Errorhandler.
            R1 = CDbl(txtR1.Text)
            RS = CDbl(txtRS.Text)
            J1 = CDbl(txtJ1.Text)
            JS = CDbl(txtJS.Text)

            Dim R As Double
            Dim J As Double

            ' Real and imaginary parts are added independently. Example: RS = 3, JS = 4, R1 = 1,
            ' J1 = -6 gives R = 4, J = -2.
            R = RS + R1
            J = JS + J1

            ' Exactly one of the three sign cases matches. With J = -2 and R = 4, the last case
            ' writes "4 - 2 j" using the magnitude of J.
            If J > 0 Then
                txtMem1.Text = R & " + " & J & " j"
            End If
            ' When the imaginary parts cancel, only the real number is stored, converted
            ' implicitly to its default string form, for example "4" with no "j".
            If J = 0 Then
                txtMem1.Text = R
            End If
            If J < 0 Then
                txtMem1.Text = R & " - " & Math.Abs(J) & " j"
            End If

        End If

        ' Clears the shared scratch fields on the success path so the next operation starts
        ' without leftover parts. bolGleich is set True on both this path and the error path.
        txtR1.Text = ""
        txtRS.Text = ""
        txtJ1.Text = ""
        txtJS.Text = ""
        txtRSJS.Text = ""
        txtResult.Focus()
        txtSK1.Text = ""
        bolGleich = True

        ' Starts the selection at the text length, which puts the caret at the end of txtResult.
        txtResult.Select(Len(txtResult.Text), 1)
        Exit Sub

' Reports the failure only in txtResult and clears the same scratch fields. The memory slot is
' left as it was before the click.
Errorhandler:

        txtResult.Text = "ERROR"
        txtR1.Text = ""
        txtRS.Text = ""
        txtJ1.Text = ""
        txtJS.Text = ""
        txtRSJS.Text = ""
        txtSK1.Text = ""
        bolGleich = True

        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    ''' <summary>
    ''' Same steps as btMemPlus1_Click, applied to txtMem2. A change to the normalisation or output
    ''' format has to be repeated in every MemPlus and MemMinus handler to keep the slots
    ''' consistent.
    ''' </summary>
    Private Sub btMemPlus2_Click(sender As System.Object, e As System.EventArgs) Handles btMemPlus2.Click

        On Error GoTo Errorhandler

        ' An empty slot stores the result as-is. RS and JS are zeroed here but are not used again
        ' in this branch.
        If txtMem2.Text = "" Then
            RS = 0
            JS = 0
            txtMem2.Text = txtResult.Text
        Else

            RSJS(txtMem2.Text)

            If txtResult.Text = "1 j" Then
                txtResult.Text = "0 + 1 j"
            End If

            If txtResult.Text = "- 1 j" Then
                txtResult.Text = "0 - 1 j"
            End If

            If txtResult.Text = "-j" Then
                txtResult.Text = "0 - 1 j"
            End If

            If txtResult.Text = "+j" Then
                txtResult.Text = "0 + 1 j"
            End If

            R1J1(txtResult.Text)

            R1 = CDbl(txtR1.Text)
            RS = CDbl(txtRS.Text)
            J1 = CDbl(txtJ1.Text)
            JS = CDbl(txtJS.Text)

            Dim R As Double
            Dim J As Double

            ' Example: memory "2 + 3 j" and result "1 - 3 j" give R = 3 and J = 0, so txtMem2
            ' becomes just "3".
            R = RS + R1
            J = JS + J1

            If J > 0 Then
                txtMem2.Text = R & " + " & J & " j"
            End If
            If J = 0 Then
                txtMem2.Text = R
            End If
            If J < 0 Then
                txtMem2.Text = R & " - " & Math.Abs(J) & " j"
            End If

        End If

        txtR1.Text = ""
        txtRS.Text = ""
        txtJ1.Text = ""
        txtJS.Text = ""
        txtRSJS.Text = ""
        txtResult.Focus()
        txtSK1.Text = ""
        bolGleich = True

        txtResult.Select(Len(txtResult.Text), 1)

        Exit Sub

Errorhandler:

        txtResult.Text = "ERROR"
        txtR1.Text = ""
        txtRS.Text = ""
        txtJ1.Text = ""
        txtJS.Text = ""
        txtRSJS.Text = ""
        txtSK1.Text = ""
        bolGleich = True

        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    ''' <summary>
    ''' Slot 3 version of the add-to-memory handler. RS, JS, R1 and J1 are form-level, so values
    ''' left by another slot's click are overwritten here before use.
    ''' </summary>
    Private Sub btMemPlus3_Click(sender As System.Object, e As System.EventArgs) Handles btMemPlus3.Click

        On Error GoTo Errorhandler

        If txtMem3.Text = "" Then
            RS = 0
            JS = 0
            txtMem3.Text = txtResult.Text
        Else

            RSJS(txtMem3.Text)

            If txtResult.Text = "1 j" Then
                txtResult.Text = "0 + 1 j"
            End If

            If txtResult.Text = "- 1 j" Then
                txtResult.Text = "0 - 1 j"
            End If

            If txtResult.Text = "-j" Then
                txtResult.Text = "0 - 1 j"
            End If

            If txtResult.Text = "+j" Then
                txtResult.Text = "0 + 1 j"
            End If

            R1J1(txtResult.Text)

            R1 = CDbl(txtR1.Text)
            RS = CDbl(txtRS.Text)
            J1 = CDbl(txtJ1.Text)
            JS = CDbl(txtJS.Text)

            Dim R As Double
            Dim J As Double

            ' Negative totals keep their sign in R. For example, RS = -5 and R1 = 2 give R = -3,
            ' which is written in front of the imaginary part.
            R = RS + R1
            J = JS + J1

            If J > 0 Then
                txtMem3.Text = R & " + " & J & " j"
            End If
            If J = 0 Then
                txtMem3.Text = R
            End If
            If J < 0 Then
                txtMem3.Text = R & " - " & Math.Abs(J) & " j"
            End If

        End If

        txtR1.Text = ""
        txtRS.Text = ""
        txtJ1.Text = ""
        txtJS.Text = ""
        txtRSJS.Text = ""
        txtResult.Focus()
        txtSK1.Text = ""
        bolGleich = True

        txtResult.Select(Len(txtResult.Text), 1)

        Exit Sub

Errorhandler:

        txtResult.Text = "ERROR"
        txtR1.Text = ""
        txtRS.Text = ""
        txtJ1.Text = ""
        txtJS.Text = ""
        txtRSJS.Text = ""
        txtSK1.Text = ""
        bolGleich = True

        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    ''' <summary>
    ''' Slot 4 version. Its only difference from the other MemPlus handlers is the memory text box
    ''' it reads and writes.
    ''' </summary>
    Private Sub btMemPlus4_Click(sender As System.Object, e As System.EventArgs) Handles btMemPlus4.Click

        On Error GoTo Errorhandler

        If txtMem4.Text = "" Then
            RS = 0
            JS = 0
            txtMem4.Text = txtResult.Text
        Else

            RSJS(txtMem4.Text)

            If txtResult.Text = "1 j" Then
                txtResult.Text = "0 + 1 j"
            End If

            If txtResult.Text = "- 1 j" Then
                txtResult.Text = "0 - 1 j"
            End If

            If txtResult.Text = "-j" Then
                txtResult.Text = "0 - 1 j"
            End If

            If txtResult.Text = "+j" Then
                txtResult.Text = "0 + 1 j"
            End If

            R1J1(txtResult.Text)

            R1 = CDbl(txtR1.Text)
            RS = CDbl(txtRS.Text)
            J1 = CDbl(txtJ1.Text)
            JS = CDbl(txtJS.Text)

            Dim R As Double
            Dim J As Double

            R = RS + R1
            J = JS + J1

            ' The first matching format decides the output. J = 0.5 gives "R + 0.5 j", and J =
            ' -0.5 gives "R - 0.5 j".
            If J > 0 Then
                txtMem4.Text = R & " + " & J & " j"
            End If
            If J = 0 Then
                txtMem4.Text = R
            End If
            If J < 0 Then
                txtMem4.Text = R & " - " & Math.Abs(J) & " j"
            End If

        End If

        txtR1.Text = ""
        txtRS.Text = ""
        txtJ1.Text = ""
        txtJS.Text = ""
        txtRSJS.Text = ""
        txtResult.Focus()
        txtSK1.Text = ""
        bolGleich = True


        txtResult.Select(Len(txtResult.Text), 1)
        Exit Sub

Errorhandler:

        txtResult.Text = "ERROR"
        txtR1.Text = ""
        txtRS.Text = ""
        txtJ1.Text = ""
        txtJS.Text = ""
        txtRSJS.Text = ""
        txtSK1.Text = ""
        bolGleich = True

        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    ''' <summary>
    ''' Slot 5 version, with the same error behaviour: a failure before the final assignment leaves
    ''' txtMem5 unchanged and shows "ERROR".
    ''' </summary>
    Private Sub btMemPlus5_Click(sender As System.Object, e As System.EventArgs) Handles btMemPlus5.Click

        On Error GoTo Errorhandler
        If txtMem5.Text = "" Then
            RS = 0
            JS = 0
            txtMem5.Text = txtResult.Text
        Else

            RSJS(txtMem5.Text)

            If txtResult.Text = "1 j" Then
                txtResult.Text = "0 + 1 j"
            End If

            If txtResult.Text = "- 1 j" Then
                txtResult.Text = "0 - 1 j"
            End If

            If txtResult.Text = "-j" Then
                txtResult.Text = "0 - 1 j"
            End If

            If txtResult.Text = "+j" Then
                txtResult.Text = "0 + 1 j"
            End If

            R1J1(txtResult.Text)

            R1 = CDbl(txtR1.Text)
            RS = CDbl(txtRS.Text)
            J1 = CDbl(txtJ1.Text)
            JS = CDbl(txtJS.Text)

            Dim R As Double
            Dim J As Double

            R = RS + R1
            J = JS + J1

            If J > 0 Then
                txtMem5.Text = R & " + " & J & " j"
            End If
            If J = 0 Then
                txtMem5.Text = R
            End If
            If J < 0 Then
                txtMem5.Text = R & " - " & Math.Abs(J) & " j"
            End If

        End If

        txtR1.Text = ""
        txtRS.Text = ""
        txtJ1.Text = ""
        txtJS.Text = ""
        txtRSJS.Text = ""
        txtResult.Focus()
        txtSK1.Text = ""
        bolGleich = True

        txtResult.Select(Len(txtResult.Text), 1)
        Exit Sub

Errorhandler:

        txtResult.Text = "ERROR"
        txtR1.Text = ""
        txtRS.Text = ""
        txtJ1.Text = ""
        txtJS.Text = ""
        txtRSJS.Text = ""
        txtSK1.Text = ""
        bolGleich = True

        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    ''' <summary>
    ''' Slot 6 version of the memory add.
    ''' </summary>
    Private Sub btMemPlus6_Click(sender As System.Object, e As System.EventArgs) Handles btMemPlus6.Click

        On Error GoTo Errorhandler
        If txtMem6.Text = "" Then
            RS = 0
            JS = 0
            txtMem6.Text = txtResult.Text
        Else

            RSJS(txtMem6.Text)

            If txtResult.Text = "1 j" Then
                txtResult.Text = "0 + 1 j"
            End If

            If txtResult.Text = "- 1 j" Then
                txtResult.Text = "0 - 1 j"
            End If

            If txtResult.Text = "-j" Then
                txtResult.Text = "0 - 1 j"
            End If

            If txtResult.Text = "+j" Then
                txtResult.Text = "0 + 1 j"
            End If

            R1J1(txtResult.Text)

            R1 = CDbl(txtR1.Text)
            RS = CDbl(txtRS.Text)
            J1 = CDbl(txtJ1.Text)
            JS = CDbl(txtJS.Text)

            Dim R As Double
            Dim J As Double

            ' Only these two sums depend on the operation. The MemMinus handlers differ from this
            ' pattern by using subtraction at the same point.
            R = RS + R1
            J = JS + J1

            If J > 0 Then
                txtMem6.Text = R & " + " & J & " j"
            End If
            If J = 0 Then
                txtMem6.Text = R
            End If
            If J < 0 Then
                txtMem6.Text = R & " - " & Math.Abs(J) & " j"
            End If

        End If

        txtR1.Text = ""
        txtRS.Text = ""
        txtJ1.Text = ""
        txtJS.Text = ""
        txtRSJS.Text = ""
        txtResult.Focus()
        txtSK1.Text = ""
        bolGleich = True

        txtResult.Select(Len(txtResult.Text), 1)
        Exit Sub

Errorhandler:

        txtResult.Text = "ERROR"
        txtR1.Text = ""
        txtRS.Text = ""
        txtJ1.Text = ""
        txtJS.Text = ""
        txtRSJS.Text = ""
        txtSK1.Text = ""
        bolGleich = True

        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    ''' <summary>
    ''' Slot 7 version of the memory add.
    ''' </summary>
    Private Sub btMemPlus7_Click(sender As System.Object, e As System.EventArgs) Handles btMemPlus7.Click

        On Error GoTo Errorhandler

        If txtMem7.Text = "" Then
            RS = 0
            JS = 0
            txtMem7.Text = txtResult.Text
        Else

            RSJS(txtMem7.Text)

            If txtResult.Text = "1 j" Then
                txtResult.Text = "0 + 1 j"
            End If

            If txtResult.Text = "- 1 j" Then
                txtResult.Text = "0 - 1 j"
            End If

            If txtResult.Text = "-j" Then
                txtResult.Text = "0 - 1 j"
            End If

            If txtResult.Text = "+j" Then
                txtResult.Text = "0 + 1 j"
            End If

            R1J1(txtResult.Text)

            R1 = CDbl(txtR1.Text)
            RS = CDbl(txtRS.Text)
            J1 = CDbl(txtJ1.Text)
            JS = CDbl(txtJS.Text)

            Dim R As Double
            Dim J As Double

            R = RS + R1
            J = JS + J1

            If J > 0 Then
                txtMem7.Text = R & " + " & J & " j"
            End If
            If J = 0 Then
                txtMem7.Text = R
            End If
            If J < 0 Then
                txtMem7.Text = R & " - " & Math.Abs(J) & " j"
            End If

        End If

        txtR1.Text = ""
        txtRS.Text = ""
        txtJ1.Text = ""
        txtJS.Text = ""
        txtRSJS.Text = ""
        txtResult.Focus()
        txtSK1.Text = ""
        bolGleich = True

        txtResult.Select(Len(txtResult.Text), 1)
        Exit Sub

Errorhandler:

        txtResult.Text = "ERROR"
        txtR1.Text = ""
        txtRS.Text = ""
        txtJ1.Text = ""
        txtJS.Text = ""
        txtRSJS.Text = ""
        txtSK1.Text = ""
        bolGleich = True

        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    ''' <summary>
    ''' Slot 8 version of the memory add.
    ''' </summary>
    Private Sub btMemPlus8_Click(sender As System.Object, e As System.EventArgs) Handles btMemPlus8.Click

        On Error GoTo Errorhandler
        If txtMem8.Text = "" Then
            RS = 0
            JS = 0
            txtMem8.Text = txtResult.Text
        Else

            RSJS(txtMem8.Text)

            If txtResult.Text = "1 j" Then
                txtResult.Text = "0 + 1 j"
            End If

            If txtResult.Text = "- 1 j" Then
                txtResult.Text = "0 - 1 j"
            End If

            If txtResult.Text = "-j" Then
                txtResult.Text = "0 - 1 j"
            End If

            If txtResult.Text = "+j" Then
                txtResult.Text = "0 + 1 j"
            End If

            R1J1(txtResult.Text)

            R1 = CDbl(txtR1.Text)
            RS = CDbl(txtRS.Text)
            J1 = CDbl(txtJ1.Text)
            JS = CDbl(txtJS.Text)

            Dim R As Double
            Dim J As Double

            R = RS + R1
            J = JS + J1

            If J > 0 Then
                txtMem8.Text = R & " + " & J & " j"
            End If
            If J = 0 Then
                txtMem8.Text = R
            End If
            If J < 0 Then
                txtMem8.Text = R & " - " & Math.Abs(J) & " j"
            End If

        End If

        txtR1.Text = ""
        txtRS.Text = ""
        txtJ1.Text = ""
        txtJS.Text = ""
        txtRSJS.Text = ""
        txtResult.Focus()
        txtSK1.Text = ""
        bolGleich = True

        txtResult.Select(Len(txtResult.Text), 1)

        Exit Sub

' The "ERROR" text stays in txtResult. If a slot is empty and a MemPlus button is pressed next,
' that text is stored verbatim into the slot.
Errorhandler:

        txtResult.Text = "ERROR"
        txtR1.Text = ""
        txtRS.Text = ""
        txtJ1.Text = ""
        txtJS.Text = ""
        txtRSJS.Text = ""
        txtSK1.Text = ""
        bolGleich = True

        txtResult.Select(Len(txtResult.Text), 1)

    End Sub

    ''' <summary>
    ''' Subtracts the displayed result from slot 1, computing memory minus result. Unlike the
    ''' MemPlus handlers, an empty slot is treated as zero rather than simply taking the result.
    ''' </summary>
    Private Sub btMemMinus1_Click(sender As System.Object, e As System.EventArgs) Handles btMemMinus1.Click

        On Error GoTo Errorhandler

        ' Seeds an empty slot with a zero complex value, so the calculation below yields the
        ' negated result.
        If txtMem1.Text = "" Then
            txtMem1.Text = "0+0j"
        End If

        ' This condition is true in every case, because the slot was either already non-empty or
        ' was just seeded.
        If txtMem1.Text <> "" Then
            RSJS(txtMem1.Text)

            If txtResult.Text = "1 j" Then
                txtResult.Text = "0 + 1 j"
            End If

            If txtResult.Text = "- 1 j" Then
                txtResult.Text = "0 - 1 j"
            End If

            If txtResult.Text = "-j" Then
                txtResult.Text = "0 - 1 j"
            End If

            If txtResult.Text = "+j" Then
                txtResult.Text = "0 + 1 j"
            End If

            R1J1(txtResult.Text)

            R1 = CDbl(txtR1.Text)
            RS = CDbl(txtRS.Text)
            J1 = CDbl(txtJ1.Text)
            JS = CDbl(txtJS.Text)

            Dim R As Double
            Dim J As Double

            ' Operand order matters here: memory minus result. Example: memory "0+0j" read as zero
            ' parts, and result "2 + 5 j", give R = -2 and J = -5, so the slot shows "-2 - 5 j".
            R = RS - R1
            J = JS - J1

            If J > 0 Then
                txtMem1.Text = R & " + " & J & " j"
            End If
            If J = 0 Then
                txtMem1.Text = R
            End If
            If J < 0 Then
                txtMem1.Text = R & " - " & Math.Abs(J) & " j"
            End If
        End If

        txtR1.Text = ""
        txtRS.Text = ""
        txtJ1.Text = ""
        txtJS.Text = ""
        txtRSJS.Text = ""
        txtResult.Focus()
        txtSK1.Text = ""
        bolGleich = True

        txtResult.Select(Len(txtResult.Text), 1)
        Exit Sub

' An error can occur after the seeding step. In that case the slot keeps "0+0j" instead of
' returning to empty.
Errorhandler:

        txtResult.Text = "ERROR"
        txtR1.Text = ""
        txtRS.Text = ""
        txtJ1.Text = ""
        txtJS.Text = ""
        txtRSJS.Text = ""
        txtSK1.Text = ""
        bolGleich = True

        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    ''' <summary>
    ''' Slot 2 version of the memory subtract, following the same seed, split, subtract and format
    ''' steps as btMemMinus1_Click.
    ''' </summary>
    Private Sub btMemMinus2_Click(sender As System.Object, e As System.EventArgs) Handles btMemMinus2.Click

        On Error GoTo Errorhandler

        ' Seeding makes a first MemMinus on an empty slot store the negated result, whereas a
        ' first MemPlus stores the result text unchanged.
        If txtMem2.Text = "" Then
            txtMem2.Text = "0+0j"
        End If

        If txtMem2.Text <> "" Then
            RSJS(txtMem2.Text)

            If txtResult.Text = "1 j" Then
                txtResult.Text = "0 + 1 j"
            End If

            If txtResult.Text = "- 1 j" Then
                txtResult.Text = "0 - 1 j"
            End If

            If txtResult.Text = "-j" Then
                txtResult.Text = "0 - 1 j"
            End If

            If txtResult.Text = "+j" Then
                txtResult.Text = "0 + 1 j"
            End If

            R1J1(txtResult.Text)

            R1 = CDbl(txtR1.Text)
            RS = CDbl(txtRS.Text)
            J1 = CDbl(txtJ1.Text)
            JS = CDbl(txtJS.Text)

            Dim R As Double
            Dim J As Double

            ' Example: memory "5 + 2 j" and result "1 + 2 j" give R = 4 and J = 0, so the slot
            ' becomes "4".
            R = RS - R1
            J = JS - J1

            If J > 0 Then
                txtMem2.Text = R & " + " & J & " j"
            End If
            If J = 0 Then
                txtMem2.Text = R
            End If
            If J < 0 Then
                txtMem2.Text = R & " - " & Math.Abs(J) & " j"
            End If
        End If

        txtR1.Text = ""
        txtRS.Text = ""
        txtJ1.Text = ""
        txtJS.Text = ""
        txtRSJS.Text = ""
        txtResult.Focus()
        txtSK1.Text = ""
        bolGleich = True

        txtResult.Select(Len(txtResult.Text), 1)
        Exit Sub

' Same recovery as the other handlers: "ERROR" in txtResult, scratch fields cleared, caret at the
' end, and the memory text left as it stood when the error occurred.
Errorhandler:

        txtResult.Text = "ERROR"
        txtR1.Text = ""
        txtRS.Text = ""
        txtJ1.Text = ""
        txtJS.Text = ""
        txtRSJS.Text = ""
        txtSK1.Text = ""
        bolGleich = True

        txtResult.Select(Len(txtResult.Text), 1)

    End Sub

End Class
