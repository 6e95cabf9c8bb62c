' Solves a system of six linear equations in six unknowns, with coefficients A11–A66 and
' right-hand sides B1–B6 entered on the form, by Gaussian elimination without row exchange
' followed by back substitution. The Start handler first runs each input box's TextChanged handler
' and refuses to calculate while any box is empty. It then reads the coefficients from the
' lblA/lblB labels and writes every multiplier, scaled row and reduced row into its own label, so
' those labels are the shared working state. Each elimination round reads the previous round's
' labels, so the order of steps is fixed: row k of round k−1 is the pivot row for round k. The
' unknowns W, V, U, Z, Y and X are then solved from the bottom row upward and substituted back
' into the original equations as a check, which colours the message label and result boxes.
' Runtime errors go to a handler that reports the error number in the message label.
Partial Public Class frmLinGS6x6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole solve in one pass: validate, eliminate column by column, back-substitute,
    ''' then check. Values move between steps only as label text. VB's late binding turns that text
    ''' back into numbers for arithmetic and comparisons, so each label must hold a numeric string
    ''' when a later step reads it.
    ''' </summary>
    Private Sub btStart_Click(sender As System.Object, e As System.EventArgs) Handles btStart.Click
        ' Any runtime error in the body jumps to ErrorHandler and there is no Resume. The rest of
        ' the calculation is abandoned, and labels written before the error keep their new values.
        On Error GoTo ErrorHandler
        ' Called first, before any validation, so it runs on every click, even when an input later
        ' turns out to be empty.
        Loesung_ausblenden()
        ' The empty-field checks below report failure only by putting text into this label, and
        ' the later test for a non-empty message decides whether to calculate, so the label must
        ' start empty.
        lblMSGBox.Text = ""
        ' Each input box's TextChanged handler is run explicitly, row by row (six coefficients,
        ' then the right-hand side), before validation. The arithmetic further down reads the lblA
        ' and lblB labels rather than these text boxes.
        txtA11_TextChanged(sender, e)
        txtA12_TextChanged(sender, e)
        txtA13_TextChanged(sender, e)
        txtA14_TextChanged(sender, e)
        txtA15_TextChanged(sender, e)
        txtA16_TextChanged(sender, e)
        txtB1_TextChanged(sender, e)
        txtA21_TextChanged(sender, e)
        txtA22_TextChanged(sender, e)
        txtA23_TextChanged(sender, e)
        txtA24_TextChanged(sender, e)
        txtA25_TextChanged(sender, e)
        txtA26_TextChanged(sender, e)
        txtB2_TextChanged(sender, e)
        txtA31_TextChanged(sender, e)
        txtA32_TextChanged(sender, e)
        txtA33_TextChanged(sender, e)
        txtA34_TextChanged(sender, e)
        txtA35_TextChanged(sender, e)
        txtA36_TextChanged(sender, e)
        txtB3_TextChanged(sender, e)
        txtA41_TextChanged(sender, e)
        txtA42_TextChanged(sender, e)
        txtA43_TextChanged(sender, e)
        txtA44_TextChanged(sender, e)
        txtA45_TextChanged(sender, e)
        txtA46_TextChanged(sender, e)
        txtB4_TextChanged(sender, e)
        txtA51_TextChanged(sender, e)
        txtA52_TextChanged(sender, e)
        txtA53_TextChanged(sender, e)
        txtA54_TextChanged(sender, e)
        txtA55_TextChanged(sender, e)
        txtA56_TextChanged(sender, e)
        txtB5_TextChanged(sender, e)
        txtA61_TextChanged(sender, e)
        txtA62_TextChanged(sender, e)
        txtA63_TextChanged(sender, e)
        txtA64_TextChanged(sender, e)
        txtA65_TextChanged(sender, e)
        txtA66_TextChanged(sender, e)
        txtB6_TextChanged(sender, e)
        ' None of the checks exits early. Each empty box overwrites the message and takes focus,
        ' so the last empty box in the order A11…B6 is the one reported. For example, with A12 and
        ' B3 empty the message is "Feld B3 ist leer." and focus lands on txtB3. Only the empty
        ' string is caught here; a non-numeric entry passes and can fail later in conversion.
        If txtA11.Text = "" Then
            lblMSGBox.Text = "Feld A11 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA11.Focus()
        End If
        If txtA12.Text = "" Then
            lblMSGBox.Text = "Feld A12 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA12.Focus()
        End If
        If txtA13.Text = "" Then
            lblMSGBox.Text = "Feld A13 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA13.Focus()
        End If
        If txtA14.Text = "" Then
            lblMSGBox.Text = "Feld A14 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA14.Focus()
        End If
        If txtA15.Text = "" Then
            lblMSGBox.Text = "Feld A15 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA15.Focus()
        End If
        If txtA16.Text = "" Then
            lblMSGBox.Text = "Feld A16 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA16.Focus()
        End If
        If txtB1.Text = "" Then
            lblMSGBox.Text = "Feld B1 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtB1.Focus()
        End If
        If txtA21.Text = "" Then
            lblMSGBox.Text = "Feld A21 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA21.Focus()
        End If
        If txtA22.Text = "" Then
            lblMSGBox.Text = "Feld A22 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA22.Focus()
        End If
        If txtA23.Text = "" Then
            lblMSGBox.Text = "Feld A23 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA23.Focus()
        End If
        If txtA24.Text = "" Then
            lblMSGBox.Text = "Feld A24 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA24.Focus()
        End If
        If txtA25.Text = "" Then
            lblMSGBox.Text = "Feld A25 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA25.Focus()
        End If
        If txtA26.Text = "" Then
            lblMSGBox.Text = "Feld A26 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA26.Focus()
        End If
        If txtB2.Text = "" Then
            lblMSGBox.Text = "Feld B2 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtB2.Focus()
        End If
        If txtA31.Text = "" Then
            lblMSGBox.Text = "Feld A31 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA31.Focus()
        End If
        If txtA32.Text = "" Then
            lblMSGBox.Text = "Feld A32 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA32.Focus()
        End If
        If txtA33.Text = "" Then
            lblMSGBox.Text = "Feld A33 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA33.Focus()
        End If
        If txtA34.Text = "" Then
            lblMSGBox.Text = "Feld A34 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA34.Focus()
        End If
        If txtA35.Text = "" Then
            lblMSGBox.Text = "Feld A35 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA35.Focus()
        End If
        If txtA36.Text = "" Then
            lblMSGBox.Text = "Feld A36 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA36.Focus()
        End If
        If txtB3.Text = "" Then
            lblMSGBox.Text = "Feld B3 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtB3.Focus()
        End If
        If txtA41.Text = "" Then
            lblMSGBox.Text = "Feld A41 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA41.Focus()
        End If
        If txtA42.Text = "" Then
            lblMSGBox.Text = "Feld A42 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA42.Focus()
        End If
        If txtA43.Text = "" Then
            lblMSGBox.Text = "Feld A43 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA43.Focus()
        End If
        If txtA44.Text = "" Then
            lblMSGBox.Text = "Feld A44 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA44.Focus()
        End If
        If txtA45.Text = "" Then
            lblMSGBox.Text = "Feld A45 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA45.Focus()
        End If
        If txtA46.Text = "" Then
            lblMSGBox.Text = "Feld A46 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA46.Focus()
        End If
        If txtB4.Text = "" Then
            lblMSGBox.Text = "Feld B4 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtB4.Focus()
        End If
        If txtA51.Text = "" Then
            lblMSGBox.Text = "Feld A51 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA51.Focus()
        End If
        If txtA52.Text = "" Then
            lblMSGBox.Text = "Feld A52 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA52.Focus()
        End If
        If txtA53.Text = "" Then
            lblMSGBox.Text = "Feld A53 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA53.Focus()
        End If
        If txtA54.Text = "" Then
            lblMSGBox.Text = "Feld A54 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA54.Focus()
        End If
        If txtA55.Text = "" Then
            lblMSGBox.Text = "Feld A55 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA55.Focus()
        End If
        If txtA56.Text = "" Then
            lblMSGBox.Text = "Feld A56 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA56.Focus()
        End If
        If txtB5.Text = "" Then
            lblMSGBox.Text = "Feld B5 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtB5.Focus()
        End If
        If txtA61.Text = "" Then
            lblMSGBox.Text = "Feld A61 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA61.Focus()
        End If
        If txtA62.Text = "" Then
            lblMSGBox.Text = "Feld A62 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA62.Focus()
        End If
        If txtA63.Text = "" Then
            lblMSGBox.Text = "Feld A63 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA63.Focus()
        End If
        If txtA64.Text = "" Then
            lblMSGBox.Text = "Feld A64 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA64.Focus()
        End If
        If txtA65.Text = "" Then
            lblMSGBox.Text = "Feld A65 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA65.Focus()
        End If
        If txtA66.Text = "" Then
            lblMSGBox.Text = "Feld A66 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtA66.Focus()
        End If
        If txtB6.Text = "" Then
            lblMSGBox.Text = "Feld B6 ist leer."
            lblMSGBox.ForeColor = Color.Red
            txtB6.Focus()
        End If
        ' A non-empty message can only come from the empty-field checks here. The click then beeps
        ' and returns before any calculation label is touched.
        If lblMSGBox.Text <> "" Then
            Beep()
            Exit Sub
        Else
            ' Round 1 of elimination uses row 1 as the pivot row. The multiplier is C21 =
            ' −A21/A11; for example, A11 = 2 and A21 = 4 give C21 = −2. Adding C21 times row 1 to
            ' row 2 zeroes column 1. When A11 is 0 the multiplier is set to 0 instead of dividing,
            ' so row 2 passes through this round unchanged.
            If lblA11.Text = 0 Then
                lblC21.Text = "0"
            Else
                lblC21.Text = (-lblA21.Text / lblA11.Text)
            End If
            ' Row 1 scaled by the multiplier, one label per column. With C21 = −2 and A11 = 2,
            ' AC21 = −4. These products are stored as text and parsed again when the sums are
            ' formed.
            lblAC21.Text = (lblC21.Text * lblA11.Text)
            lblAC22.Text = (lblC21.Text * lblA12.Text)
            lblAC23.Text = (lblC21.Text * lblA13.Text)
            lblAC24.Text = (lblC21.Text * lblA14.Text)
            lblAC25.Text = (lblC21.Text * lblA15.Text)
            lblAC26.Text = (lblC21.Text * lblA16.Text)
            ' Rows 3 to 6 repeat the same pattern against the same pivot A11, each with its own
            ' multiplier (C31…C61) and its own scaled copy of row 1.
            If lblA11.Text = 0 Then
                lblC31.Text = "0"
            Else
                lblC31.Text = (-lblA31.Text / lblA11.Text)
            End If
            lblAC31.Text = (lblC31.Text * lblA11.Text)
            lblAc32.Text = (lblC31.Text * lblA12.Text)
            lblAC33.Text = (lblC31.Text * lblA13.Text)
            lblAC34.Text = (lblC31.Text * lblA14.Text)
            lblAC35.Text = (lblC31.Text * lblA15.Text)
            lblAC36.Text = (lblC31.Text * lblA16.Text)
            If lblA11.Text = 0 Then
                lblC41.Text = "0"
            Else
                lblC41.Text = (-lblA41.Text / lblA11.Text)
            End If
            lblAC41.Text = (lblC41.Text * lblA11.Text)
            lblAC42.Text = (lblC41.Text * lblA12.Text)
            lblAC43.Text = (lblC41.Text * lblA13.Text)
            lblAC44.Text = (lblC41.Text * lblA14.Text)
            lblAC45.Text = (lblC41.Text * lblA15.Text)
            lblAC46.Text = (lblC41.Text * lblA16.Text)
            If lblA11.Text = 0 Then
                lblC51.Text = "0"
            Else
                lblC51.Text = (-lblA51.Text / lblA11.Text)
            End If
            lblAC51.Text = (lblC51.Text * lblA11.Text)
            lblAC52.Text = (lblC51.Text * lblA12.Text)
            lblAC53.Text = (lblC51.Text * lblA13.Text)
            lblAC54.Text = (lblC51.Text * lblA14.Text)
            lblAC55.Text = (lblC51.Text * lblA15.Text)
            lblAC56.Text = (lblC51.Text * lblA16.Text)
            If lblA11.Text = 0 Then
                lblC61.Text = "0"
            Else
                lblC61.Text = (-lblA61.Text / lblA11.Text)
            End If
            lblAC61.Text = (lblC61.Text * lblA11.Text)
            lblAC62.Text = (lblC61.Text * lblA12.Text)
            lblAC63.Text = (lblC61.Text * lblA13.Text)
            lblAC64.Text = (lblC61.Text * lblA14.Text)
            lblAC65.Text = (lblC61.Text * lblA15.Text)
            lblAC66.Text = (lblC61.Text * lblA16.Text)
            ' The right-hand side B1 is scaled by the same multipliers, so each reduced equation
            ' stays equivalent to the original one. With B1 = 6 and C21 = −2, BC2 = −12.
            lblBC2.Text = (lblC21.Text * lblB1.Text)
            lblBC3.Text = (lblC31.Text * lblB1.Text)
            lblBC4.Text = (lblC41.Text * lblB1.Text)
            lblBC5.Text = (lblC51.Text * lblB1.Text)
            lblBC6.Text = (lblC61.Text * lblB1.Text)
            ' Row 2 after round 1 is the original row plus the scaled pivot row; each extra "s" in
            ' a name marks one more elimination round applied. With A21 = 4 and AC21 = −4, As21 =
            ' 0. CDbl forces numeric addition, because + between two strings would concatenate
            ' them.
            lblAs21.Text = (CDbl(lblA21.Text) + CDbl(lblAC21.Text))
            ' The entry that elimination should have made zero is snapped to "0" when rounding
            ' leaves a residue below 1E-09, such as 1E-17. No later step reads these eliminated
            ' cells, so this only changes what is displayed.
            If Math.Abs(CDbl(lblAs21.Text)) < 1.0E-09 Then lblAs21.Text = "0"
            lblAs22.Text = (CDbl(lblA22.Text) + CDbl(lblAC22.Text))
            lblAs23.Text = (CDbl(lblA23.Text) + CDbl(lblAC23.Text))
            lblAs24.Text = (CDbl(lblA24.Text) + CDbl(lblAC24.Text))
            lblAs25.Text = (CDbl(lblA25.Text) + CDbl(lblAC25.Text))
            lblAs26.Text = (CDbl(lblA26.Text) + CDbl(lblAC26.Text))
            lblBs2.Text = (CDbl(lblB2.Text) + CDbl(lblBC2.Text))
            lblAs31.Text = (CDbl(lblA31.Text) + CDbl(lblAC31.Text))
            If Math.Abs(CDbl(lblAs31.Text)) < 1.0E-09 Then lblAs31.Text = "0"
            lblAs32.Text = (CDbl(lblA32.Text) + CDbl(lblAc32.Text))
            lblAs33.Text = (CDbl(lblA33.Text) + CDbl(lblAC33.Text))
            lblAs34.Text = (CDbl(lbla34.Text) + CDbl(lblAC34.Text))
            lblAs35.Text = (CDbl(lblA35.Text) + CDbl(lblAC35.Text))
            lblAs36.Text = (CDbl(lblA36.Text) + CDbl(lblAC36.Text))
            lblBs3.Text = (CDbl(lblB3.Text) + CDbl(lblBC3.Text))
            ' Round 2 starts here, interleaved with round 1. Its pivot is As22, so it needs row 2
            ' and row 3 after round 1, both computed just above. A zero pivot gives a multiplier
            ' of 0, which leaves the row unchanged by this round; Y is then set to 0 during back
            ' substitution.
            If lblAs22.Text = 0 Then
                lblCs32.Text = "0"
            Else
                lblCs32.Text = (-lblAs32.Text / lblAs22.Text)
            End If
            ' Only columns 2 to 6 are scaled, because column 1 is already eliminated in both rows.
            ' The scaled right-hand side uses Bs2, the reduced B of row 2, not the original B2.
            lblAsC32.Text = (lblCs32.Text * lblAs22.Text)
            lblAsC33.Text = (lblCs32.Text * lblAs23.Text)
            lblAsC34.Text = (lblCs32.Text * lblAs24.Text)
            lblAsC35.Text = (lblCs32.Text * lblAs25.Text)
            lblAsC36.Text = (lblCs32.Text * lblAs26.Text)
            lblBsC3.Text = (lblCs32.Text * lblBs2.Text)
            ' Row 4's round-1 result is formed only now. This is safe because round 1 of any row
            ' depends only on row 1 and that row's own multiplier, both already set.
            lblAs41.Text = (CDbl(lblA41.Text) + CDbl(lblAC41.Text))
            If Math.Abs(CDbl(lblAs41.Text)) < 1.0E-09 Then lblAs41.Text = "0"
            lblAs42.Text = (CDbl(lblA42.Text) + CDbl(lblAC42.Text))
            lblAs43.Text = (CDbl(lblA43.Text) + CDbl(lblAC43.Text))
            lblAs44.Text = (CDbl(lblA44.Text) + CDbl(lblAC44.Text))
            lblAs45.Text = (CDbl(lblA45.Text) + CDbl(lblAC45.Text))
            lblAs46.Text = (CDbl(lblA46.Text) + CDbl(lblAC46.Text))
            lblBs4.Text = (CDbl(lblB4.Text) + CDbl(lblBC4.Text))
            If lblAs22.Text = 0 Then
                lblCs42.Text = "0"
            Else
                lblCs42.Text = (-lblAs42.Text / lblAs22.Text)
            End If
            lblAsC42.Text = (lblCs42.Text * lblAs22.Text)
            lblAsC43.Text = (lblCs42.Text * lblAs23.Text)
            lblAsC44.Text = (lblCs42.Text * lblAs24.Text)
            lblAsC45.Text = (lblCs42.Text * lblAs25.Text)
            lblAsC46.Text = (lblCs42.Text * lblAs26.Text)
            lblBsC4.Text = (lblCs42.Text * lblBs2.Text)
            lblAs51.Text = (CDbl(lblA51.Text) + CDbl(lblAC51.Text))
            If Math.Abs(CDbl(lblAs51.Text)) < 1.0E-09 Then lblAs51.Text = "0"
            lblAs52.Text = (CDbl(lblA52.Text) + CDbl(lblAC52.Text))
            lblAs53.Text = (CDbl(lblA53.Text) + CDbl(lblAC53.Text))
            lblAs54.Text = (CDbl(lblA54.Text) + CDbl(lblAC54.Text))
            lblAs55.Text = (CDbl(lblA55.Text) + CDbl(lblAC55.Text))
            lblAs56.Text = (CDbl(lblA56.Text) + CDbl(lblAC56.Text))
            lblBs5.Text = (CDbl(lblB5.Text) + CDbl(lblBC5.Text))
            If lblAs22.Text = 0 Then
                lblCs52.Text = "0"
            Else
                lblCs52.Text = (-lblAs52.Text / lblAs22.Text)
            End If
            lblAsC52.Text = (lblCs52.Text * lblAs22.Text)
            lblAsC53.Text = (lblCs52.Text * lblAs23.Text)
            lblAsC54.Text = (lblCs52.Text * lblAs24.Text)
            lblAsC55.Text = (lblCs52.Text * lblAs25.Text)
            lblAsC56.Text = (lblCs52.Text * lblAs26.Text)
            lblBsC5.Text = (lblCs52.Text * lblBs2.Text)
            lblAs61.Text = (CDbl(lblA61.Text) + CDbl(lblAC61.Text))
            If Math.Abs(CDbl(lblAs61.Text)) < 1.0E-09 Then lblAs61.Text = "0"
            lblAs62.Text = (CDbl(lblA62.Text) + CDbl(lblAC62.Text))
            lblAs63.Text = (CDbl(lblA63.Text) + CDbl(lblAC63.Text))
            lblAs64.Text = (CDbl(lblA64.Text) + CDbl(lblAC64.Text))
            lblAs65.Text = (CDbl(lblA65.Text) + CDbl(lblAC65.Text))
            lblAs66.Text = (CDbl(lblA66.Text) + CDbl(lblAC66.Text))
            lblBs6.Text = (CDbl(lblB6.Text) + CDbl(lblBC6.Text))
            If lblAs22.Text = 0 Then
                lblCs62.Text = "0"
            Else
                lblCs62.Text = (-lblAs62.Text / lblAs22.Text)
            End If
            lblAsC62.Text = (lblCs62.Text * lblAs22.Text)
            lblAsC63.Text = (lblCs62.Text * lblAs23.Text)
            lblAsC64.Text = (lblCs62.Text * lblAs24.Text)
            lblAsC65.Text = (lblCs62.Text * lblAs25.Text)
            lblAsC66.Text = (lblCs62.Text * lblAs26.Text)
            lblBsC6.Text = (lblCs62.Text * lblBs2.Text)
            ' Row 3 after two rounds is final. Its entries from column 3 on and Bss3 form the
            ' pivot row for round 3 and, later, the equation that Z is solved from.
            lblAss32.Text = (CDbl(lblAs32.Text) + CDbl(lblAsC32.Text))
            If Math.Abs(CDbl(lblAss32.Text)) < 1.0E-09 Then lblAss32.Text = "0"
            lblAss33.Text = (CDbl(lblAs33.Text) + CDbl(lblAsC33.Text))
            lblAss34.Text = (CDbl(lblAs34.Text) + CDbl(lblAsC34.Text))
            lblAss35.Text = (CDbl(lblAs35.Text) + CDbl(lblAsC35.Text))
            lblAss36.Text = (CDbl(lblAs36.Text) + CDbl(lblAsC36.Text))
            lblBss3.Text = (CDbl(lblBs3.Text) + CDbl(lblBsC3.Text))
            ' Row 4 after round 2; Ass43 feeds the round-3 multiplier for this row.
            lblAss42.Text = (CDbl(lblAs42.Text) + CDbl(lblAsC42.Text))
            If Math.Abs(CDbl(lblAss42.Text)) < 1.0E-09 Then lblAss42.Text = "0"
            lblAss43.Text = (CDbl(lblAs43.Text) + CDbl(lblAsC43.Text))
            lblAss44.Text = (CDbl(lblAs44.Text) + CDbl(lblAsC44.Text))
            lblAss45.Text = (CDbl(lblAs45.Text) + CDbl(lblAsC45.Text))
            lblAss46.Text = (CDbl(lblAs46.Text) + CDbl(lblAsC46.Text))
            lblBss4.Text = (CDbl(lblBs4.Text) + CDbl(lblBsC4.Text))
            ' Round 3 uses pivot Ass33 for rows 4, 5 and 6, with columns 3 to 6 scaled. A zero
            ' pivot again yields a 0 multiplier instead of a division.
            If lblAss33.Text = 0 Then
                lblCs43.Text = "0"
            Else
                lblCs43.Text = (-lblAss43.Text / lblAss33.Text)
            End If
            lblAssC43.Text = (lblCs43.Text * lblAss33.Text)
            lblAssC44.Text = (lblCs43.Text * lblAss34.Text)
            lblAssC45.Text = (lblCs43.Text * lblAss35.Text)
            lblAssC46.Text = (lblCs43.Text * lblAss36.Text)
            lblBssC4.Text = (lblCs43.Text * lblBss3.Text)
            ' Rows 5 and 6 go through round 2 only after the round-3 multiplier for row 4 is set.
            ' Their round-3 step follows immediately, using the same pivot row.
            lblAss52.Text = (CDbl(lblAs52.Text) + CDbl(lblAsC52.Text))
            If Math.Abs(CDbl(lblAss52.Text)) < 1.0E-09 Then lblAss52.Text = "0"
            lblAss53.Text = (CDbl(lblAs53.Text) + CDbl(lblAsC53.Text))
            lblAss54.Text = (CDbl(lblAs54.Text) + CDbl(lblAsC54.Text))
            lblAss55.Text = (CDbl(lblAs55.Text) + CDbl(lblAsC55.Text))
            lblAss56.Text = (CDbl(lblAs56.Text) + CDbl(lblAsC56.Text))
            lblBss5.Text = (CDbl(lblBs5.Text) + CDbl(lblBsC5.Text))
            If lblAss33.Text = 0 Then
                lblCs53.Text = "0"
            Else
                lblCs53.Text = (-lblAss53.Text / lblAss33.Text)
            End If
            lblAssC53.Text = (lblCs53.Text * lblAss33.Text)
            lblAssC54.Text = (lblCs53.Text * lblAss34.Text)
            lblAssC55.Text = (lblCs53.Text * lblAss35.Text)
            lblAssC56.Text = (lblCs53.Text * lblAss36.Text)
            lblBssC5.Text = (lblCs53.Text * lblBss3.Text)
            lblAss62.Text = (CDbl(lblAs62.Text) + CDbl(lblAsC62.Text))
            If Math.Abs(CDbl(lblAss62.Text)) < 1.0E-09 Then lblAss62.Text = "0"
            lblAss63.Text = (CDbl(lblAs63.Text) + CDbl(lblAsC63.Text))
            lblAss64.Text = (CDbl(lblAs64.Text) + CDbl(lblAsC64.Text))
            lblAss65.Text = (CDbl(lblAs65.Text) + CDbl(lblAsC65.Text))
            lblAss66.Text = (CDbl(lblAs66.Text) + CDbl(lblAsC66.Text))
            lblBss6.Text = (CDbl(lblBs6.Text) + CDbl(lblBsC6.Text))
            If lblAss33.Text = 0 Then
                lblCs63.Text = "0"
            Else
                lblCs63.Text = (-lblAss63.Text / lblAss33.Text)
            End If
            lblAssC63.Text = (lblCs63.Text * lblAss33.Text)
            lblAssC64.Text = (lblCs63.Text * lblAss34.Text)
            lblAssC65.Text = (lblCs63.Text * lblAss35.Text)
            lblAssC66.Text = (lblCs63.Text * lblAss36.Text)
            lblBssC6.Text = (lblCs63.Text * lblBss3.Text)
            ' Row 4 after three rounds is final: it keeps columns 4 to 6 and Bsss4 and serves as
            ' the round-4 pivot row and as U's equation.
            lblAsss43.Text = (CDbl(lblAss43.Text) + CDbl(lblAssC43.Text))
            If Math.Abs(CDbl(lblAsss43.Text)) < 1.0E-09 Then lblAsss43.Text = "0"
            lblAsss44.Text = (CDbl(lblAss44.Text) + CDbl(lblAssC44.Text))
            lblAsss45.Text = (CDbl(lblAss45.Text) + CDbl(lblAssC45.Text))
            lblAsss46.Text = (CDbl(lblAss46.Text) + CDbl(lblAssC46.Text))
            lblBsss4.Text = (CDbl(lblBss4.Text) + CDbl(lblBssC4.Text))
            lblAsss53.Text = (CDbl(lblAss53.Text) + CDbl(lblAssC53.Text))
            If Math.Abs(CDbl(lblAsss53.Text)) < 1.0E-09 Then lblAsss53.Text = "0"
            lblAsss54.Text = (CDbl(lblAss54.Text) + CDbl(lblAssC54.Text))
            lblAsss55.Text = (CDbl(lblAss55.Text) + CDbl(lblAssC55.Text))
            lblAsss56.Text = (CDbl(lblAss56.Text) + CDbl(lblAssC56.Text))
            lblBsss5.Text = (CDbl(lblBss5.Text) + CDbl(lblBssC5.Text))
            ' Round 4 pivots on Asss44 for rows 5 and 6; rows 5 and 6 must already have their
            ' round-3 results, formed just above.
            If lblAsss44.Text = 0 Then
                lblCs54.Text = "0"
            Else
                lblCs54.Text = (-lblAsss54.Text / lblAsss44.Text)
            End If
            lblAsssC54.Text = (lblCs54.Text * lblAsss44.Text)
            lblAsssC55.Text = (lblCs54.Text * lblAsss45.Text)
            lblAsssC56.Text = (lblCs54.Text * lblAsss46.Text)
            lblBsssC5.Text = (lblCs54.Text * lblBsss4.Text)
            lblAsss63.Text = (CDbl(lblAss63.Text) + CDbl(lblAssC63.Text))
            If Math.Abs(CDbl(lblAsss63.Text)) < 1.0E-09 Then lblAsss63.Text = "0"
            lblAsss64.Text = (CDbl(lblAss64.Text) + CDbl(lblAssC64.Text))
            lblAsss65.Text = (CDbl(lblAss65.Text) + CDbl(lblAssC65.Text))
            lblAsss66.Text = (CDbl(lblAss66.Text) + CDbl(lblAssC66.Text))
            lblBsss6.Text = (CDbl(lblBss6.Text) + CDbl(lblBssC6.Text))
            If lblAsss44.Text = 0 Then
                lblCs64.Text = "0"
            Else
                lblCs64.Text = (-lblAsss64.Text / lblAsss44.Text)
            End If
            lblAsssC64.Text = (lblCs64.Text * lblAsss44.Text)
            lblAsssC65.Text = (lblCs64.Text * lblAsss45.Text)
            lblAsssC66.Text = (lblCs64.Text * lblAsss46.Text)
            lblBsssC6.Text = (lblCs64.Text * lblBsss4.Text)
            ' Row 5 after four rounds is final and holds only columns 5 and 6; it becomes the
            ' round-5 pivot row and V's equation.
            lblAssss54.Text = (CDbl(lblAsss54.Text) + CDbl(lblAsssC54.Text))
            If Math.Abs(CDbl(lblAssss54.Text)) < 1.0E-09 Then lblAssss54.Text = "0"
            lblAssss55.Text = (CDbl(lblAsss55.Text) + CDbl(lblAsssC55.Text))
            lblAssss56.Text = (CDbl(lblAsss56.Text) + CDbl(lblAsssC56.Text))
            lblBssss5.Text = (CDbl(lblBsss5.Text) + CDbl(lblBsssC5.Text))
            lblAssss64.Text = (CDbl(lblAsss64.Text) + CDbl(lblAsssC64.Text))
            If Math.Abs(CDbl(lblAssss64.Text)) < 1.0E-09 Then lblAssss64.Text = "0"
            lblAssss65.Text = (CDbl(lblAsss65.Text) + CDbl(lblAsssC65.Text))
            lblAssss66.Text = (CDbl(lblAsss66.Text) + CDbl(lblAsssC66.Text))
            lblBssss6.Text = (CDbl(lblBsss6.Text) + CDbl(lblBsssC6.Text))
            ' Round 5, the last one, eliminates column 5 from row 6 using pivot Assss55.
            If lblAssss55.Text = 0 Then
                lblCs65.Text = "0"
            Else
                lblCs65.Text = (-lblAssss65.Text / lblAssss55.Text)
            End If
            lblAssssC65.Text = (lblCs65.Text * lblAssss55.Text)
            lblAssssC66.Text = (lblCs65.Text * lblAssss56.Text)
            lblBssssC6.Text = (lblCs65.Text * lblBssss5.Text)
            ' Row 6 is now reduced to the single equation Asssss66 · W = Bsssss6; the snapped
            ' column-5 entry is only displayed.
            lblAsssss65.Text = (CDbl(lblAssss65.Text) + CDbl(lblAssssC65.Text))
            If Math.Abs(CDbl(lblAsssss65.Text)) < 1.0E-09 Then lblAsssss65.Text = "0"
            lblAsssss66.Text = (CDbl(lblAssss66.Text) + CDbl(lblAssssC66.Text))
            lblBsssss6.Text = (CDbl(lblBssss6.Text) + CDbl(lblBssssC6.Text))
            ' Back substitution works on copies of the final pivot rows in the G labels, and each
            ' unknown is computed from those copies.
            lblBsssss6G.Text = lblBsssss6.Text
            lblAsssss66G.Text = lblAsssss66.Text
            ' U, V and W are Doubles; the label texts are converted to Double on assignment and in
            ' the arithmetic.
            Dim U, V, W As Double
            ' With Asssss66 = 4 and Bsssss6 = 8, W = 2. A zero diagonal sets W to 0 rather than
            ' dividing, so a singular system still produces a value, which the check below then
            ' tests.
            If lblAsssss66G.Text = 0 Then
                W = 0
            Else
                W = (lblBsssss6G.Text) / (lblAsssss66G.Text)
            End If
            lblW.Text = W
            ' The format shows at least one and up to eleven decimal places: 3 becomes "3.0", 2.5
            ' stays "2.5", and 1/3 becomes "0.33333333333".
            txtW.Text = Format(W, "0.0##########")
            lblBssss5G.Text = lblBssss5.Text
            lblAssss55G.Text = lblAssss55.Text
            lblAssss56G.Text = lblAssss56.Text
            ' V comes from row 5 after four rounds: V = (Bssss5 − Assss56·W)/Assss55. With Assss55
            ' = 2, Assss56 = 1, Bssss5 = 6 and W = 2, V = 2.
            If lblAssss55G.Text = 0 Then
                V = 0
            Else
                V = (lblBssss5G.Text - (lblAssss56G.Text * W)) / (lblAssss55G.Text)
            End If
            lblV.Text = V
            txtV.Text = Format(V, "0.0##########")
            lblBsss4G.Text = lblBsss4.Text
            lblAsss44G.Text = lblAsss44.Text
            lblAsss45G.Text = lblAsss45.Text
            lblAsss46G.Text = lblAsss46.Text
            ' U comes from row 4 after three rounds, subtracting the already-known V and W terms
            ' before dividing by the diagonal Asss44.
            If lblAsss44G.Text = 0 Then
                U = 0
            Else
                U = (lblBsss4G.Text - (lblAsss45G.Text * V) -
                (lblAsss46G.Text * W)) / (lblAsss44G.Text)
            End If
            lblU.Text = U
            txtU.Text = Format(U, "0.0##########")
            lblBss3G.Text = lblBss3.Text
            lblAss33G.Text = lblAss33.Text
            lblAss34G.Text = lblAss34.Text
            lblAss35G.Text = lblAss35.Text
            lblAss36G.Text = lblAss36.Text
            ' Solving runs from the last row upward (W, V, U, then Z, Y, X), because each equation
            ' needs all the unknowns to its right.
            Dim X, Y, Z As Double
            ' Z uses row 3 after two rounds; its columns 4 to 6 multiply U, V and W.
            If lblAss33G.Text = 0 Then
                Z = 0
            Else
                Z = (lblBss3G.Text - (lblAss34G.Text * U) -
                (lblAss35G.Text * V) - (lblAss36G.Text * W)) / (lblAss33G.Text)
            End If
            lblZ.Text = Z
            txtZ.Text = Format(Z, "0.0##########")
            lblBs2G.Text = lblBs2.Text
            lblAs26G.Text = lblAs26.Text
            lblAs25G.Text = lblAs25.Text
            lblAs24G.Text = lblAs24.Text
            lblAs23G.Text = lblAs23.Text
            lblAs22G.Text = lblAs22.Text
            ' Y uses row 2 after round 1, subtracting the terms of all four unknowns already
            ' found.
            If lblAs22G.Text = 0 Then
                Y = 0
            Else
                Y = (lblBs2G.Text - (lblAs26G.Text * W) -
                (lblAs25G.Text * V) - (lblAs24G.Text * U) - (lblAs23G.Text * Z)) / (lblAs22G.Text)
            End If
            lblY.Text = Y
            txtY.Text = Format(Y, "0.0##########")
            lblA11G.Text = lblA11.Text
            lblA12G.Text = lblA12.Text
            lblA13G.Text = lblA13.Text
            lblA14G.Text = lblA14.Text
            lblA15G.Text = lblA15.Text
            lblA16G.Text = lblA16.Text
            lblB1G.Text = lblB1.Text
            ' X uses the original row 1, the pivot row of round 1, with all five other unknowns
            ' substituted.
            If lblA11G.Text = 0 Then
                X = 0
            Else
                X = (lblB1G.Text - (lblA16G.Text * W) -
                (lblA15G.Text * V) - (lblA14G.Text * U) - (lblA13G.Text * Z) -
                 (lblA12G.Text * Y)) / (lblA11G.Text)
            End If
            lblX.Text = X
            txtX.Text = Format(X, "0.0##########")
            '   LS RS Probe
            lblP1LS.Text = (lblA11.Text * X) + (lblA12.Text * Y) + (lblA13.Text * Z) +
            (lblA14.Text * U) + (lblA15.Text * V) + (lblA16.Text * W)
            ' The left side was just computed from the original coefficients and the solved
            ' values. The right side is taken straight from the txtB1 box, not from the lblB1
            ' label, so the check compares against what was typed.
            lblP1RS.Text = txtB1.Text
            ' Both texts are converted back to numbers and must agree within an absolute 1E-10; a
            ' difference of 1E-11 counts as a match. Transparent resets any red left from an
            ' earlier run.
            If Math.Abs(lblP1LS.Text - lblP1RS.Text) > 0.0000000001 Then
                lblP1LS.BackColor = Color.Red
                lblP1RS.BackColor = Color.Red
            Else
                lblP1LS.BackColor = Color.Transparent
                lblP1RS.BackColor = Color.Transparent
            End If
            lblP2LS.Text = (lblA21.Text * X) + (lblA22.Text * Y) + (lblA23.Text * Z) +
            (lblA24.Text * U) + (lblA25.Text * V) + (lblA26.Text * W)
            lblP2RS.Text = txtB2.Text
            If Math.Abs(lblP2LS.Text - lblP2RS.Text) > 0.0000000001 Then
                lblP2LS.BackColor = Color.Red
                lblP2RS.BackColor = Color.Red
            Else
                lblP2LS.BackColor = Color.Transparent
                lblP2RS.BackColor = Color.Transparent
            End If
            lblP3LS.Text = (lblA31.Text * X) + (lblA32.Text * Y) + (lblA33.Text * Z) +
            (lbla34.Text * U) + (lblA35.Text * V) + (lblA36.Text * W)
            lblP3RS.Text = txtB3.Text
            If Math.Abs(lblP3LS.Text - lblP3RS.Text) > 0.0000000001 Then
                lblP3LS.BackColor = Color.Red
                lblP3RS.BackColor = Color.Red
            Else
                lblP3LS.BackColor = Color.Transparent
                lblP3RS.BackColor = Color.Transparent
            End If
            lblP4LS.Text = (lblA41.Text * X) + (lblA42.Text * Y) + (lblA43.Text * Z) +
            (lblA44.Text * U) + (lblA45.Text * V) + (lblA46.Text * W)
            lblP4RS.Text = txtB4.Text
            If Math.Abs(lblP4LS.Text - lblP4RS.Text) > 0.0000000001 Then
                lblP4LS.BackColor = Color.Red
                lblP4RS.BackColor = Color.Red
            Else
                lblP4LS.BackColor = Color.Transparent
                lblP4RS.BackColor = Color.Transparent
            End If
            lblP5LS.Text = (lblA51.Text * X) + (lblA52.Text * Y) + (lblA53.Text * Z) +
            (lblA54.Text * U) + (lblA55.Text * V) + (lblA56.Text * W)
            lblP5RS.Text = txtB5.Text
            If Math.Abs(lblP5LS.Text - lblP5RS.Text) > 0.0000000001 Then
                lblP5LS.BackColor = Color.Red
                lblP5RS.BackColor = Color.Red
            Else
                lblP5LS.BackColor = Color.Transparent
                lblP5RS.BackColor = Color.Transparent
            End If
            ' The same check for row 6 completes the six colour flags that the summary test below
            ' relies on.
            lblP6LS.Text = (lblA61.Text * X) + (lblA62.Text * Y) + (lblA63.Text * Z) +
            (lblA64.Text * U) + (lblA65.Text * V) + (lblA66.Text * W)
            lblP6RS.Text = txtB6.Text
            If Math.Abs(lblP6LS.Text - lblP6RS.Text) > 0.0000000001 Then
                lblP6LS.BackColor = Color.Red
                lblP6RS.BackColor = Color.Red
            Else
                lblP6LS.BackColor = Color.Transparent
                lblP6RS.BackColor = Color.Transparent
            End If
            ' The colours just set are the only record of each row's outcome, so this test must
            ' follow all six checks. One red row is enough to declare the solution wrong.
            If lblP1LS.BackColor = Color.Red Or lblP2LS.BackColor = Color.Red Or lblP3LS.BackColor = Color.Red Or
            lblP4LS.BackColor = Color.Red Or lblP5LS.BackColor = Color.Red Or lblP6LS.BackColor = Color.Red Or
            lblP1RS.BackColor = Color.Red Or lblP2RS.BackColor = Color.Red Or lblP3RS.BackColor = Color.Red Or
            lblP4RS.BackColor = Color.Red Or lblP5RS.BackColor = Color.Red Or lblP6RS.BackColor = Color.Red Then
                lblMSGBox.ForeColor = Color.Red
                lblMSGBox.Text =
                "Die Probe erbrachte keine Übereintimmung." & vbCrLf &
                "Die angezeigte Lösung ist nicht korrekt!" & vbCrLf &
                "Entweder handelt es sich um ein linear abhängiges Gleichungssystem oder" & vbCrLf &
                "vielleicht hilft es 2 Gleichungen miteinander zu vertauschen."
                ' The six result boxes are marked red together, since a failed check is not
                ' attributed to any single unknown.
                txtX.BackColor = Color.Red
                txtY.BackColor = Color.Red
                txtZ.BackColor = Color.Red
                txtU.BackColor = Color.Red
                txtV.BackColor = Color.Red
                txtW.BackColor = Color.Red
                Beep()
            Else
                ' Every row matched within the tolerance, so the message turns green and all
                ' result boxes are marked light green.
                lblMSGBox.ForeColor = Color.Green
                lblMSGBox.Text =
                "Die Probe ergab Übereinstimmung in allen Fällen. " & vbCrLf &
                "Die angezeigte Lösung ist korrekt!"
                txtX.BackColor = Color.LightGreen
                txtY.BackColor = Color.LightGreen
                txtZ.BackColor = Color.LightGreen
                txtU.BackColor = Color.LightGreen
                txtV.BackColor = Color.LightGreen
                txtW.BackColor = Color.LightGreen
            End If
        End If
        ' Ends the normal path so it does not run into the error handler below.
        Exit Sub
ErrorHandler:
        Beep()
        ' Error 11 gets a divide-by-zero message that suggests exchanging two equations or a
        ' linearly dependent system, and the handler returns. Results and colours from before the
        ' error stay as they were.
        If Err.Number = 11 Then
            lblMSGBox.ForeColor = Color.Red
            lblMSGBox.Text = "Fehler " & CStr(Err.Number) & vbCrLf &
                "Division durch 0! " & vbCrLf &
                "Vielleicht hilft es 2 Gleichungen miteinander zu vertauschen." & vbCrLf &
                "Es könnte auch ein linear abhängiges Gleichungssystem vorliegen."
            Exit Sub
        Else
            ' Any other runtime error, for instance a label text that cannot be converted to a
            ' number, is reported with its number and a generic hint. Execution then reaches the
            ' end of the Sub without touching any other label.
            lblMSGBox.ForeColor = Color.Red
            lblMSGBox.Text = "Fehler " & CStr(Err.Number) & vbCrLf &
                "Es ist ein Fehler aufgetreten." & vbCrLf & "Es könnte ein linear abhängiges Gleichungssystem vorliegen."
        End If
    End Sub

End Class
