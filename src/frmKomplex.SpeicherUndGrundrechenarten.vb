' Provides the memory keys and the four basic operations for a form that holds complex values as
' text such as "3 + 4 j" in txtResult and in the eight boxes txtMem1 to txtMem8. The memory
' handlers recall, swap, clear or subtract the displayed value from a slot. Subtraction parses
' text through RSJS and R1J1 and writes the answer back in the same text form. The operator
' handlers share the accumulator fields RS and JS with one flag per operator: the first press
' loads the accumulator from the display, and later presses combine it with the newly entered
' value. DoppelClickRCL turns the displayed value into resistance, capacitance or inductance
' read-outs.
Partial Public Class frmKomplex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Subtracts the displayed value from memory slot 3 and stores the difference in txtMem3,
    ''' leaving the display itself as it was. Example: slot "5 + 3 j" minus display "2 - 1 j" gives
    ''' R3 = 3 and J3 = 4, so the slot becomes "3 + 4 j".
    ''' </summary>
    Private Sub btMemMinus3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemMinus3.Click
        ' Any failure in parsing or CDbl jumps to SubERROR before the slot is reassigned, so the
        ' slot never receives a partial difference.
        On Error GoTo SubERROR
        ' An empty slot counts as zero, so subtracting from it stores the negated display value.
        ' After this line the nonempty test below always passes.
        If txtMem3.Text = "" Then txtMem3.Text = "0+0j"
        If txtMem3.Text <> "" Then
            ' RSJS parses the slot, and its real and imaginary parts are read back from txtRS and
            ' txtJS below.
            RSJS(txtMem3.Text)
            ' A bare imaginary entry has no real part, so the display is rewritten to an explicit
            ' form before R1J1 parses it. For example, "+j" becomes "0 + 1 j" and "-j" becomes "0
            ' - 1 j".
            If txtResult.Text = "1 j" Then txtResult.Text = "0 + 1 j"
            If txtResult.Text = "- 1 j" Then txtResult.Text = "0 - 1 j"
            If txtResult.Text = "-j" Then txtResult.Text = "0 - 1 j"
            If txtResult.Text = "+j" Then txtResult.Text = "0 + 1 j"
            R1J1(txtResult.Text)
            ' Both operands go through the helper text boxes and CDbl. CDbl parses with the
            ' current culture, and an empty box raises an error that lands in SubERROR.
            R1 = CDbl(txtR1.Text)
            RS = CDbl(txtRS.Text)
            J1 = CDbl(txtJ1.Text)
            JS = CDbl(txtJS.Text)
            ' The order is slot minus display: RS and JS come from the memory, and R1 and J1 come
            ' from txtResult.
            Dim R3 As Double = RS - R1
            Dim J3 As Double = JS - J1
            ' A positive imaginary part is written as "R + J j" and a zero one is dropped
            ' entirely. A negative one is written as "R - |J| j" through Math.Abs, so no double
            ' minus appears.
            If J3 > 0 Then txtMem3.Text = CStr(R3) & " + " & CStr(J3) & " j"
            If J3 = 0 Then txtMem3.Text = CStr(R3)
            If J3 < 0 Then txtMem3.Text = CStr(R3) & " - " & CStr(Math.Abs(J3)) & " j"
        End If
        ' Clearing the helper boxes on success keeps stale parts from feeding a later operation
        ' that reads them.
        txtR1.Text = ""
        txtRS.Text = ""
        txtJ1.Text = ""
        txtJS.Text = ""
        txtRSJS.Text = ""
        txtResult.Focus()
        txtSK1.Text = ""
        ' Setting bolGleich marks the display as a finished value. Select starting at the text
        ' length puts the caret after the last character.
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)
        Exit Sub
' Shows ERROR in the display and performs the same cleanup as the success path, including setting
' bolGleich.
SubERROR:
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
    ''' Performs the same subtraction as the slot 3 handler, with txtMem4 as both source and
    ''' destination.
    ''' </summary>
    Private Sub btMemMinus4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemMinus4.Click
        On Error GoTo SubERROR
        ' An empty slot 4 is treated as zero, as with slot 3.
        If txtMem4.Text = "" Then txtMem4.Text = "0+0j"
        If txtMem4.Text <> "" Then
            RSJS(txtMem4.Text)
            If txtResult.Text = "1 j" Then txtResult.Text = "0 + 1 j"
            If txtResult.Text = "- 1 j" Then txtResult.Text = "0 - 1 j"
            If txtResult.Text = "-j" Then txtResult.Text = "0 - 1 j"
            If txtResult.Text = "+j" Then txtResult.Text = "0 + 1 j"
            R1J1(txtResult.Text)
            R1 = CDbl(txtR1.Text)
            RS = CDbl(txtRS.Text)
            J1 = CDbl(txtJ1.Text)
            JS = CDbl(txtJS.Text)
            Dim R3 As Double = RS - R1
            Dim J3 As Double = JS - J1
            ' Uses the same three-way sign formatting, so a purely real difference is stored
            ' without a "j" term.
            If J3 > 0 Then txtMem4.Text = CStr(R3) & " + " & CStr(J3) & " j"
            If J3 = 0 Then txtMem4.Text = CStr(R3)
            If J3 < 0 Then txtMem4.Text = CStr(R3) & " - " & CStr(Math.Abs(J3)) & " j"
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
SubERROR:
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
    ''' Performs the same subtraction as the slot 3 handler, applied to txtMem5.
    ''' </summary>
    Private Sub btMemMinus5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemMinus5.Click
        On Error GoTo SubERROR
        If txtMem5.Text = "" Then txtMem5.Text = "0+0j"
        If txtMem5.Text <> "" Then
            RSJS(txtMem5.Text)
            If txtResult.Text = "1 j" Then txtResult.Text = "0 + 1 j"
            If txtResult.Text = "- 1 j" Then txtResult.Text = "0 - 1 j"
            If txtResult.Text = "-j" Then txtResult.Text = "0 - 1 j"
            If txtResult.Text = "+j" Then txtResult.Text = "0 + 1 j"
            R1J1(txtResult.Text)
            R1 = CDbl(txtR1.Text)
            RS = CDbl(txtRS.Text)
            J1 = CDbl(txtJ1.Text)
            JS = CDbl(txtJS.Text)
            Dim R3 As Double = RS - R1
            Dim J3 As Double = JS - J1
            If J3 > 0 Then txtMem5.Text = CStr(R3) & " + " & CStr(J3) & " j"
            If J3 = 0 Then txtMem5.Text = CStr(R3)
            If J3 < 0 Then txtMem5.Text = CStr(R3) & " - " & CStr(Math.Abs(J3)) & " j"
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
SubERROR:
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
    ''' Performs the same subtraction as the slot 3 handler, applied to txtMem6.
    ''' </summary>
    Private Sub btMemMinus6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemMinus6.Click
        On Error GoTo SubERROR
        If txtMem6.Text = "" Then txtMem6.Text = "0+0j"
        If txtMem6.Text <> "" Then
            RSJS(txtMem6.Text)
            If txtResult.Text = "1 j" Then txtResult.Text = "0 + 1 j"
            If txtResult.Text = "- 1 j" Then txtResult.Text = "0 - 1 j"
            If txtResult.Text = "-j" Then txtResult.Text = "0 - 1 j"
            If txtResult.Text = "+j" Then txtResult.Text = "0 + 1 j"
            R1J1(txtResult.Text)
            R1 = CDbl(txtR1.Text)
            RS = CDbl(txtRS.Text)
            J1 = CDbl(txtJ1.Text)
            JS = CDbl(txtJS.Text)
            Dim R3 As Double = RS - R1
            Dim J3 As Double = JS - J1
            If J3 > 0 Then txtMem6.Text = CStr(R3) & " + " & CStr(J3) & " j"
            If J3 = 0 Then txtMem6.Text = CStr(R3)
            If J3 < 0 Then txtMem6.Text = CStr(R3) & " - " & CStr(Math.Abs(J3)) & " j"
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
SubERROR:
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
    ''' Performs the same subtraction as the slot 3 handler, applied to txtMem7.
    ''' </summary>
    Private Sub btMemMinus7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemMinus7.Click
        On Error GoTo SubERROR
        If txtMem7.Text = "" Then txtMem7.Text = "0+0j"
        If txtMem7.Text <> "" Then
            RSJS(txtMem7.Text)
            If txtResult.Text = "1 j" Then txtResult.Text = "0 + 1 j"
            If txtResult.Text = "- 1 j" Then txtResult.Text = "0 - 1 j"
            If txtResult.Text = "-j" Then txtResult.Text = "0 - 1 j"
            If txtResult.Text = "+j" Then txtResult.Text = "0 + 1 j"
            R1J1(txtResult.Text)
            R1 = CDbl(txtR1.Text)
            RS = CDbl(txtRS.Text)
            J1 = CDbl(txtJ1.Text)
            JS = CDbl(txtJS.Text)
            Dim R3 As Double = RS - R1
            Dim J3 As Double = JS - J1
            If J3 > 0 Then txtMem7.Text = CStr(R3) & " + " & CStr(J3) & " j"
            If J3 = 0 Then txtMem7.Text = CStr(R3)
            If J3 < 0 Then txtMem7.Text = CStr(R3) & " - " & CStr(Math.Abs(J3)) & " j"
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
SubERROR:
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
    ''' Performs the same subtraction as the slot 3 handler, applied to txtMem8.
    ''' </summary>
    Private Sub btMemMinus8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemMinus8.Click
        On Error GoTo SubERROR
        If txtMem8.Text = "" Then txtMem8.Text = "0+0j"
        If txtMem8.Text <> "" Then
            RSJS(txtMem8.Text)
            If txtResult.Text = "1 j" Then txtResult.Text = "0 + 1 j"
            If txtResult.Text = "- 1 j" Then txtResult.Text = "0 - 1 j"
            If txtResult.Text = "-j" Then txtResult.Text = "0 - 1 j"
            If txtResult.Text = "+j" Then txtResult.Text = "0 + 1 j"
            R1J1(txtResult.Text)
            R1 = CDbl(txtR1.Text)
            RS = CDbl(txtRS.Text)
            J1 = CDbl(txtJ1.Text)
            JS = CDbl(txtJS.Text)
            Dim R3 As Double = RS - R1
            Dim J3 As Double = JS - J1
            If J3 > 0 Then txtMem8.Text = CStr(R3) & " + " & CStr(J3) & " j"
            If J3 = 0 Then txtMem8.Text = CStr(R3)
            If J3 < 0 Then txtMem8.Text = CStr(R3) & " - " & CStr(Math.Abs(J3)) & " j"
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
SubERROR:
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
    ''' Recall copies the slot text into the display verbatim, without parsing, so an empty slot
    ''' empties the display and any stored text reappears unchanged.
    ''' </summary>
    Private Sub btMemR1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemR1.Click
        txtResult.Text = txtMem1.Text
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    Private Sub btMemR2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemR2.Click
        txtResult.Text = txtMem2.Text
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    Private Sub btMemR3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemR3.Click
        txtResult.Text = txtMem3.Text
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    Private Sub btMemR4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemR4.Click
        txtResult.Text = txtMem4.Text
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    Private Sub btMemR5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemR5.Click
        txtResult.Text = txtMem5.Text
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    Private Sub btMemR6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemR6.Click
        txtResult.Text = txtMem6.Text
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    Private Sub btMemR7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemR7.Click
        txtResult.Text = txtMem7.Text
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    Private Sub btMemR8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemR8.Click
        txtResult.Text = txtMem8.Text
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    ''' <summary>
    ''' Swaps the display and slot 1 through the temporary c, without parsing, so any text,
    ''' including ERROR, can move into a slot.
    ''' </summary>
    Private Sub btMemX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemX1.Click
        Dim c As String = txtResult.Text
        txtResult.Text = txtMem1.Text
        txtMem1.Text = c
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    ''' <summary>
    ''' Performs the same verbatim swap, between the display and slot 2.
    ''' </summary>
    Private Sub btMemX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemX2.Click
        Dim c As String = txtResult.Text
        txtResult.Text = txtMem2.Text
        txtMem2.Text = c
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    Private Sub btMemX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemX3.Click
        Dim c As String = txtResult.Text
        txtResult.Text = txtMem3.Text
        txtMem3.Text = c
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    Private Sub btMemX4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemX4.Click
        Dim c As String = txtResult.Text
        txtResult.Text = txtMem4.Text
        txtMem4.Text = c
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    Private Sub btMemX5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemX5.Click
        Dim c As String = txtResult.Text
        txtResult.Text = txtMem5.Text
        txtMem5.Text = c
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    Private Sub btMemX6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemX6.Click
        Dim c As String = txtResult.Text
        txtResult.Text = txtMem6.Text
        txtMem6.Text = c
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    Private Sub btMemX7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemX7.Click
        Dim c As String = txtResult.Text
        txtResult.Text = txtMem7.Text
        txtMem7.Text = c
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    Private Sub btMemX8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemX8.Click
        Dim c As String = txtResult.Text
        txtResult.Text = txtMem8.Text
        txtMem8.Text = c
        bolGleich = True
        txtResult.Select(Len(txtResult.Text), 1)
    End Sub

    ''' <summary>
    ''' Leaves the slot empty. A later subtract treats it as "0+0j", and a later recall shows an
    ''' empty display.
    ''' </summary>
    Private Sub btMemC1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemC1.Click
        txtMem1.Text = ""
    End Sub

    Private Sub btMemC2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemC2.Click
        txtMem2.Text = ""
    End Sub

    Private Sub btMemC3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemC3.Click
        txtMem3.Text = ""
    End Sub

    Private Sub btMemC4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemC4.Click
        txtMem4.Text = ""
    End Sub

    Private Sub btMemC5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemC5.Click
        txtMem5.Text = ""
    End Sub

    Private Sub btMemC6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemC6.Click
        txtMem6.Text = ""
    End Sub

    Private Sub btMemC7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemC7.Click
        txtMem7.Text = ""
    End Sub

    Private Sub btMemC8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMemC8.Click
        txtMem8.Text = ""
    End Sub

    ''' <summary>
    ''' Parses the displayed value and fills the R, C and L read-outs: the labels get component
    ''' values divided by the chosen unit factor, and the boxes get the raw parts.
    ''' </summary>
    Private Sub DoppelClickRCL()
        ' All six outputs are cleared first, so an empty display leaves them blank and stale
        ' values from an earlier analysis never remain.
        lblRXR.Text = ""
        lblRXC.Text = ""
        lblRXL.Text = ""
        txtRXR.Text = ""
        txtRXC.Text = ""
        txtRXL.Text = ""
        If txtResult.Text = "" Then
        Else
            ' RSJS leaves the real and imaginary parts in txtRS and txtJS, and the code reads them
            ' from there.
            RSJS(txtResult.Text)
            ' The read-out unit boxes take over the units currently selected in cbEinhR, cbEinhC
            ' and cbEinhL.
            cbEinhRR.Text = cbEinhR.Text
            cbEinhRC.Text = cbEinhC.Text
            cbEinhRL.Text = cbEinhL.Text
            Dim R As Double = CDbl(txtRS.Text)
            ' A non-negative real part is shown as resistance divided by EinhR of the chosen unit.
            ' For example, RS "1500" gives "1.5" if EinhR returns 1000. A negative real part shows
            ' ERROR instead.
            If R >= 0 Then
                lblRXR.Text = Format(CDbl(txtRS.Text) / EinhR(cbEinhRR.Text), "0.0")
                txtRXR.Text = txtRS.Text
            ElseIf R < 0 Then
                lblRXR.Text = "ERROR"
            End If
            ' The sign of the imaginary part selects the component. Zero means no reactance, so
            ' both C and L show "-".
            Dim J As Double = CDbl(txtJS.Text)
            If J = 0 Then
                lblRXC.Text = "-"
                lblRXL.Text = "-"
                txtRXL.Text = "-"
                txtRXC.Text = "-"
            ElseIf J < 0 Then
                ' Treats a negative reactance X as capacitive, using C = -1 / (X * dF) scaled by
                ' EinhC. The leading minus makes C positive; for example, X = -100 and dF = 1000
                ' give 1E-05 before scaling.
                lblRXC.Text = Format(-1 / (CDbl(txtJS.Text) * dF) / EinhC(cbEinhRC.Text), "0.000")
                txtRXC.Text = Format(CDbl(txtJS.Text), "0.000")
                txtRXL.Text = "-"
                lblRXL.Text = "-"
            ElseIf J > 0 Then
                ' Treats a positive reactance as inductive, using L = X / dF scaled by EinhL. For
                ' example, X = 100 and dF = 1000 give 0.1 before scaling.
                lblRXL.Text = Format(CDbl(txtJS.Text) / dF / EinhL(cbEinhRL.Text), "0.000")
                txtRXL.Text = Format(CDbl(txtJS.Text), "0.000")
                txtRXC.Text = "-"
                lblRXC.Text = "-"
            End If
        End If
    End Sub

    ''' <summary>
    ''' A double-click on any of the three read-out boxes reruns the whole analysis.
    ''' </summary>
    Private Sub txtRXR_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRXR.DoubleClick
        DoppelClickRCL()
    End Sub

    Private Sub txtRXC_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRXC.DoubleClick
        DoppelClickRCL()
    End Sub

    Private Sub txtRXL_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRXL.DoubleClick
        DoppelClickRCL()
    End Sub

    ''' <summary>
    ''' Each press parses the display into R1 and J1 and then empties it for the next entry. No sum
    ''' is written to the display here; it stays in RS and JS.
    ''' </summary>
    Private Sub btPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPlus.Click
        On Error GoTo SubERROR
        ' The first press loads the accumulator from the display and sets bolPlus. Later presses
        ' add the new entry to RS and JS.
        If bolPlus = False Then
            R1J1(txtResult.Text)
            txtResult.Text = ""
            RS = R1
            JS = J1
            bolPlus = True
        Else
            R1J1(txtResult.Text)
            txtResult.Text = ""
            RS = RS + R1
            JS = JS + J1
        End If
        txtResult.Focus()
        Exit Sub
' On a parse failure the display shows ERROR, while RS, JS and bolPlus keep their previous values.
SubERROR:
        txtResult.Text = "ERROR"
    End Sub

    ''' <summary>
    ''' Works like btPlus, but later entries are subtracted from the accumulator. For example, "5 +
    ''' 2 j" followed by "1 + 1 j" leaves RS = 4 and JS = 1.
    ''' </summary>
    Private Sub btMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMinus.Click
        On Error GoTo SubERROR
        If bolMinus = False Then
            R1J1(txtResult.Text)
            txtResult.Text = ""
            RS = R1
            JS = J1
            bolMinus = True
        Else
            R1J1(txtResult.Text)
            txtResult.Text = ""
            RS = RS - R1
            JS = JS - J1
        End If
        txtResult.Focus()
        Exit Sub
SubERROR:
        txtResult.Text = "ERROR"
    End Sub

    ''' <summary>
    ''' A bare "j" entry is first rewritten with an explicit zero real part. The first press loads
    ''' the accumulator, and later presses multiply it by the new entry.
    ''' </summary>
    Private Sub btMal_Cick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMal.Click
        On Error GoTo SubERROR
        If txtResult.Text = "1 j" Then txtResult.Text = "0 + 1 j"
        If txtResult.Text = "- 1 j" Then txtResult.Text = "0 - 1 j"
        If txtResult.Text = "-j" Then txtResult.Text = "0 - 1 j"
        If txtResult.Text = "+j" Then txtResult.Text = "0 + 1 j"
        If bolMal = False Then
            R1J1(txtResult.Text)
            txtResult.Text = ""
            RS = R1
            JS = J1
            bolMal = True
        Else
            R1J1(txtResult.Text)
            txtResult.Text = ""
            ' RSAlt keeps the old real part, because RS is overwritten before JS is computed.
            ' Without it the imaginary part of the product would use the new real part.
            Dim RSAlt As Double = RS
            ' Computes (a + bj)(c + dj) = (ac - bd) + (ad + bc)j. For example, (1 + 2j)(3 + 4j)
            ' gives RS = 3 - 8 = -5 and JS = 4 + 6 = 10, shown as "-5 + 10 j".
            RS = (RS * R1) - (JS * J1)
            JS = (RSAlt * J1) + (JS * R1)
            ' Unlike addition, the product is written to the display at once, with the same sign
            ' formatting as the memory results, and bolGleich is set.
            If JS = 0 Then
                txtResult.Text = CStr(RS)
            End If
            If JS > 0 Then
                txtResult.Text = CStr(RS) & " + " & CStr(JS) & " j"
            End If
            If JS < 0 Then
                txtResult.Text = CStr(RS) & " - " & CStr(Math.Abs(JS)) & " j"
            End If
            bolGleich = True
        End If
        txtResult.Focus()
        Exit Sub
SubERROR:
        txtResult.Text = "ERROR"
    End Sub

    ''' <summary>
    ''' Normalizes a bare "j" entry as btMal does. The first press loads the dividend into RS and
    ''' JS, and later presses divide the accumulator by the new entry.
    ''' </summary>
    Private Sub btDurch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDurch.Click
        On Error GoTo SubERROR
        If txtResult.Text = "1 j" Then txtResult.Text = "0 + 1 j"
        If txtResult.Text = "- 1 j" Then txtResult.Text = "0 - 1 j"
        If txtResult.Text = "-j" Then txtResult.Text = "0 - 1 j"
        If txtResult.Text = "+j" Then txtResult.Text = "0 + 1 j"
        If bolDurch = False Then
            R1J1(txtResult.Text)
            RS = R1
            JS = J1
            txtResult.Text = ""
            bolDurch = True
        Else
            R1J1(txtResult.Text)
            txtResult.Text = ""
            ' The divisor's squared magnitude c² + d² is zero only when both parts are exactly
            ' zero. That case goes to SubERROR with RS and JS untouched, and the display shows
            ' ERROR.
            If ((R1 * R1) + (J1 * J1)) = 0 Then GoTo SubERROR
            ' Computes (a + bj) / (c + dj) = ((ac + bd) + (bc - ad)j) / (c² + d²). For example, (1
            ' + 2j) / (3 + 4j) has divisor 25 and gives R2 = 11/25 = 0.44 and J2 = 2/25 = 0.08.
            R2 = ((RS * R1) + (JS * J1)) / ((R1 * R1) + (J1 * J1))
            J2 = ((JS * R1) - (RS * J1)) / ((R1 * R1) + (J1 * J1))
            ' The quotient becomes the new accumulator, while the display stays empty for the next
            ' entry.
            RS = R2
            JS = J2
        End If
        txtResult.Focus()
        Exit Sub
SubERROR:
        txtResult.Text = "ERROR"
    End Sub

End Class
