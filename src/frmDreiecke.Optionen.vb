' Wires the form's option controls so that changing one of them reruns the work on the current
' input, and keeps the unit labels in step with the chosen unit. Most handlers share one guard.
' They return if all six input boxes (txtSA, txtSB, txtSC, txtWA, txtWB, txtWC) are empty, or if
' any box whose paired check box is checked is empty. Otherwise they call btClear_Click and then
' btStart_Click, passing their own sender and event args. The two option buttons skip the guard,
' and the unit combo box copies its text into the unit labels.
Partial Public Class frmDreiecke
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bound to CheckedChanged, so it runs on every change of cbHB.Checked, whether the user clicks
    ''' or code assigns the property. If the guard passes, a programmatic change also triggers the
    ''' clear-and-start pair below.
    ''' </summary>
    Private Sub cbHB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbHB.CheckedChanged
        ' No text in any of the six boxes means there is no input, so nothing is redone. VB's And
        ' does not short-circuit, so every Text is read, but the result is the same as with
        ' AndAlso.
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then
            Exit Sub
        End If
        ' Each checked box needs text in its paired box. Example: cbSA is checked, txtSA is empty
        ' and txtSB holds 4. The all-empty test above fails because txtSB has text, but this line
        ' then exits. If cbSA is checked, txtSA holds 5 and no other box is checked, all six tests
        ' pass and the handler goes on.
        If cbSA.Checked And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked And txtWC.Text = "" Then Exit Sub
        ' Clear is called before start, and both receive this handler's sender and e, so they see
        ' the check box rather than a button as sender.
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Same guard and calls as cbHB_CheckedChanged, here for cbHC. A change to the guard's
    ''' conditions has to be repeated in every copy in this file to keep the handlers consistent.
    ''' </summary>
    Private Sub cbHC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbHC.CheckedChanged
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then
            Exit Sub
        End If
        If cbSA.Checked And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Unlike the cbHB and cbHC handlers, this one and the ones below listen to Click. Assigning
    ''' Checked in code therefore does not run them on its own.
    ''' </summary>
    Private Sub cbWHA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbWHA.Click
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then
            Exit Sub
        End If
        If cbSA.Checked And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The handlers for cbWHB, cbWHC, cbSHA, cbSHB, cbSHC, cbRI, cbRU, cbMSA, cbMSB and cbMSC
    ''' repeat the same guard and the same clear-then-start calls. They differ only in the control
    ''' they handle.
    ''' </summary>
    Private Sub cbWHB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbWHB.Click
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then
            Exit Sub
        End If
        If cbSA.Checked And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub

    Private Sub cbWHC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbWHC.Click
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then
            Exit Sub
        End If
        If cbSA.Checked And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub

    Private Sub cbSHA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSHA.Click
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then
            Exit Sub
        End If
        If cbSA.Checked And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub

    Private Sub cbSHB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSHB.Click
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then
            Exit Sub
        End If
        If cbSA.Checked And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub

    Private Sub cbSHC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSHC.Click
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then
            Exit Sub
        End If
        If cbSA.Checked And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub

    Private Sub cbRI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbRI.Click
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then
            Exit Sub
        End If
        ' The guard tests only for empty text. A box holding text that is not a number passes it,
        ' and how that text is handled is left to btStart_Click.
        If cbSA.Checked And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub

    Private Sub cbRU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbRU.Click
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then
            Exit Sub
        End If
        If cbSA.Checked And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub

    Private Sub cbMSA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMSA.Click
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then
            Exit Sub
        End If
        If cbSA.Checked And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub

    Private Sub cbMSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMSB.Click
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then
            Exit Sub
        End If
        If cbSA.Checked And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub

    Private Sub cbMSC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMSC.Click
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then
            Exit Sub
        End If
        If cbSA.Checked And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Reads the combo box's displayed text after the selection has changed and pushes it into
    ''' every unit label. The labels keep that text until the next selection.
    ''' </summary>
    Private Sub cbEinheit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbEinheit.SelectedIndexChanged
        Dim s As String
        ' The same string goes into each of these labels. For example, selecting cm puts cm beside
        ' each of them, and lblFA below shows cm² because a superscript two is appended there
        ' alone.
        s = cbEinheit.Text
        lblSa.Text = s
        lblSb.Text = s
        lblSc.Text = s
        lblHA.Text = s
        lblHB.Text = s
        lblHC.Text = s
        lblUU.Text = s
        lblFA.Text = s & "²"
        lblRU.Text = s
        lblRI.Text = s
        lblWHA.Text = s
        lblWHB.Text = s
        lblWHC.Text = s
        lblSHA.Text = s
        lblSHB.Text = s
        lblSHC.Text = s
    End Sub

    ''' <summary>
    ''' Unlike the check-box handlers, the option buttons call clear and start with no guard, so
    ''' they run even when every input box is empty.
    ''' </summary>
    Private Sub ob1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ob1.Click
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Same as ob1_Click, for ob2. Click fires on each click, including a click on a button that is
    ''' already selected, so the pair runs again then too.
    ''' </summary>
    Private Sub ob2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ob2.Click
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub

    Private Sub txtShiftX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtShiftX.TextChanged
        If txtShiftX.Text = "" Or txtShiftX.Text = "0" Or txtShiftX.Text = "-" Or txtShiftX.Text = "-0" Then Exit Sub
    End Sub

    Private Sub txtShiftY_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtShiftY.TextChanged
        If txtShiftY.Text = "" Or txtShiftY.Text = "0" Or txtShiftY.Text = "-" Or txtShiftY.Text = "-0" Then Exit Sub
    End Sub

End Class
