' Handles keyboard input, range checks and resets for the triangle form. The editable side and
' angle boxes accept keys only while their checkbox is ticked. Each keystroke is passed through
' Tastatureingabe, whose string answer decides whether the key is kept, swapped for another
' character or turned into a rewrite of the whole box. Angle boxes are range-checked when they
' lose focus, the boxes for computed values refuse all typing, and the shift boxes take whole
' numbers with one minus sign. btClear zeroes the public Double fields together with the texts it
' empties, and the unit combo box writes its unit into every length label.
Partial Public Class frmDreiecke
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Numeric values for the side, angle and result boxes with the same suffix; btClear zeroes
    ''' each field whose box it empties, and zeroes the three fields ending in b together with their
    ''' angle.
    ''' </summary>
    Public dSA, dSB, dSC, dWA, dWB, dWC, dHA, dHB, dHC, dUU, dFA, dRU, dRI, dWHA, dWHB, dWHC, dSHA, dSHB, dSHC, dWAb, dWBb, dWCb As Double
    ''' <summary>
    ''' Set to "good" or "bad" by the two rating buttons right before modGutSchlecht runs.
    ''' </summary>
    Public varGutSchlecht As String

    ''' <summary>
    ''' Filters a key for side C through Tastatureingabe, which gets the key's character code and
    ''' the current text and answers in one of three shapes: a lone "|" rejects the key; a code
    ''' followed by "|" replaces the key, e.g. "44|" gives vallPos 3 equal to the length, so x = 44
    ''' and the key becomes ","; a "|" followed by text, e.g. "|12,5", cancels the key and sets the
    ''' box to "12,5". Any other answer lets the key through unchanged.
    ''' </summary>
    Private Sub txtSC_KeyPress(ByVal sender As Object, e As KeyPressEventArgs) Handles txtSC.KeyPress
        ' Any runtime error, such as CInt failing on a non-numeric prefix, jumps to Fehler and
        ' discards the key.
        On Error GoTo Fehler
        ' While the checkbox is cleared, the box takes no typed input at all.
        If cbSC.Checked = False Then e.KeyChar = ControlChars.NullChar : Exit Sub
        Dim strVal As String
        Dim vallPos As Integer
        Dim x As Integer
        Dim varAsc As Integer : varAsc = Asc(e.KeyChar)
        Dim varTxt As String : varTxt = txtSC.Text
        strVal = Tastatureingabe(varAsc, varTxt)
        ' InStr returns 0 when the answer has no "|", and 0 matches neither branch below.
        vallPos = InStr(1, strVal, "|")
        If strVal = "|" Then e.KeyChar = ControlChars.NullChar : Exit Sub
        If vallPos > 1 And Len(strVal) = vallPos Then
            x = CInt(Mid(strVal, 1, vallPos - 1)) : e.KeyChar = Chr(x)
            ' A comma typed into an empty box becomes "0,". Starting the selection at the text
            ' length puts the caret after the comma, and the key is suppressed so the comma is not
            ' inserted a second time.
            If e.KeyChar = "," And varTxt = "" Then txtSC.Text = "0," : txtSC.Select(Len(txtSC.Text), 1) : e.KeyChar = ControlChars.NullChar : Exit Sub
            e.KeyChar = e.KeyChar
        ElseIf vallPos = 1 And Len(strVal) > 1 Then
            e.KeyChar = ControlChars.NullChar : txtSC.Text = Mid(strVal, vallPos + 1, Len(strVal) - vallPos)
        End If
        Exit Sub
Fehler:
        e.KeyChar = ControlChars.NullChar
    End Sub

    ''' <summary>
    ''' Same filter as for side C, gated by cbWA instead; the shapes of Tastatureingabe's answer are
    ''' handled identically.
    ''' </summary>
    Private Sub txtWA_KeyPress(ByVal sender As Object, e As KeyPressEventArgs) Handles txtWA.KeyPress
        On Error GoTo Fehler
        If cbWA.Checked = False Then e.KeyChar = ControlChars.NullChar : Exit Sub
        Dim strVal As String
        Dim vallPos As Integer
        Dim x As Integer
        Dim varAsc As Integer : varAsc = Asc(e.KeyChar)
        Dim varTxt As String : varTxt = txtWA.Text
        strVal = Tastatureingabe(varAsc, varTxt)
        vallPos = InStr(1, strVal, "|")
        If strVal = "|" Then e.KeyChar = ControlChars.NullChar : Exit Sub
        If vallPos > 1 And Len(strVal) = vallPos Then
            x = CInt(Mid(strVal, 1, vallPos - 1)) : e.KeyChar = Chr(x)
            If e.KeyChar = "," And varTxt = "" Then txtWA.Text = "0," : txtWA.Select(Len(txtWA.Text), 1) : e.KeyChar = ControlChars.NullChar : Exit Sub
            e.KeyChar = e.KeyChar
        ElseIf vallPos = 1 And Len(strVal) > 1 Then
            e.KeyChar = ControlChars.NullChar : txtWA.Text = Mid(strVal, vallPos + 1, Len(strVal) - vallPos)
        End If
        Exit Sub
Fehler:
        e.KeyChar = ControlChars.NullChar
    End Sub
    ''' <summary>
    ''' Checks the angle once the box loses focus. Values outside the open range 0 to 180, including
    ''' 0 and 180 themselves, show an error and return focus to the box. Empty or non-numeric text
    ''' makes CDbl fail, which jumps to Fehler and leaves without a message.
    ''' </summary>
    Private Sub txtWA_LostFocus(ByVal sender As Object, e As EventArgs) Handles txtWA.LostFocus
        On Error GoTo Fehler
        Dim varWA As Double = CDbl(txtWA.Text)
        If varWA <= 0 Or varWA >= 180 Then MsgBox("Der Winkel A muß kleiner 180° und größer als 0°  sein, " & ControlChars.CrLf & "damit ein Dreieck konstruierbar wird.", MsgBoxStyle.Critical, "Fehler") : txtWA.Focus()
Fehler:
    End Sub

    ''' <summary>
    ''' Same filter as for side C, gated by cbWB.
    ''' </summary>
    Private Sub txtWB_KeyPress(ByVal sender As Object, e As KeyPressEventArgs) Handles txtWB.KeyPress
        On Error GoTo Fehler
        If cbWB.Checked = False Then e.KeyChar = ControlChars.NullChar : Exit Sub
        Dim strVal As String
        Dim vallPos As Integer
        Dim x As Integer
        Dim varAsc As Integer : varAsc = Asc(e.KeyChar)
        Dim varTxt As String : varTxt = txtWB.Text
        strVal = Tastatureingabe(varAsc, varTxt)
        vallPos = InStr(1, strVal, "|")
        If strVal = "|" Then e.KeyChar = ControlChars.NullChar : Exit Sub
        If vallPos > 1 And Len(strVal) = vallPos Then
            x = CInt(Mid(strVal, 1, vallPos - 1)) : e.KeyChar = Chr(x)
            If e.KeyChar = "," And varTxt = "" Then txtWB.Text = "0," : txtWB.Select(Len(txtWB.Text), 1) : e.KeyChar = ControlChars.NullChar : Exit Sub
            e.KeyChar = e.KeyChar
        ElseIf vallPos = 1 And Len(strVal) > 1 Then
            e.KeyChar = ControlChars.NullChar : txtWB.Text = Mid(strVal, vallPos + 1, Len(strVal) - vallPos)
        End If
        Exit Sub
Fehler:
        e.KeyChar = ControlChars.NullChar
    End Sub
    ''' <summary>
    ''' Same open-range check as for angle A, applied to the text of txtWB.
    ''' </summary>
    Private Sub txtWB_LostFocus(ByVal sender As Object, e As EventArgs) Handles txtWB.LostFocus
        On Error GoTo Fehler
        Dim varWB As Double = CDbl(txtWB.Text)
        If varWB <= 0 Or varWB >= 180 Then MsgBox("Der Winkel A muß kleiner 180° und größer als 0°  sein, " & ControlChars.CrLf & "damit ein Dreieck konstruierbar wird.", MsgBoxStyle.Critical, "Fehler") : txtWB.Focus()
Fehler:
    End Sub

    ''' <summary>
    ''' Same filter as for side C, gated by cbWC.
    ''' </summary>
    Private Sub txtWC_KeyPress(ByVal sender As Object, e As KeyPressEventArgs) Handles txtWC.KeyPress
        On Error GoTo Fehler
        If cbWC.Checked = False Then e.KeyChar = ControlChars.NullChar : Exit Sub
        Dim strVal As String
        Dim vallPos As Integer
        Dim x As Integer
        Dim varAsc As Integer : varAsc = Asc(e.KeyChar)
        Dim varTxt As String : varTxt = txtWC.Text
        strVal = Tastatureingabe(varAsc, varTxt)
        vallPos = InStr(1, strVal, "|")
        If strVal = "|" Then e.KeyChar = ControlChars.NullChar : Exit Sub
        If vallPos > 1 And Len(strVal) = vallPos Then
            x = CInt(Mid(strVal, 1, vallPos - 1)) : e.KeyChar = Chr(x)
            If e.KeyChar = "," And varTxt = "" Then txtWC.Text = "0," : txtWC.Select(Len(txtWC.Text), 1) : e.KeyChar = ControlChars.NullChar : Exit Sub
            e.KeyChar = e.KeyChar
        ElseIf vallPos = 1 And Len(strVal) > 1 Then
            e.KeyChar = ControlChars.NullChar : txtWC.Text = Mid(strVal, vallPos + 1, Len(strVal) - vallPos)
        End If
        Exit Sub
Fehler:
        e.KeyChar = ControlChars.NullChar
    End Sub
    ''' <summary>
    ''' Same open-range check as for angle A, applied to the text of txtWC.
    ''' </summary>
    Private Sub txtWC_LostFocus(ByVal sender As Object, e As EventArgs) Handles txtWC.LostFocus
        On Error GoTo Fehler
        Dim varWC As Double = CDbl(txtWC.Text)
        If varWC <= 0 Or varWC >= 180 Then MsgBox("Der Winkel A muß kleiner 180° und größer als 0°  sein, " & ControlChars.CrLf & "damit ein Dreieck konstruierbar wird.", MsgBoxStyle.Critical, "Fehler") : txtWC.Focus()
Fehler:
    End Sub

    ''' <summary>
    ''' Clicking an input box whose checkbox is ticked calls Varianten_Zuruecksetzen; with the
    ''' checkbox cleared, the click does nothing.
    ''' </summary>
    Private Sub txtSA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSA.Click
        If cbSA.Checked = True Then Varianten_Zuruecksetzen()
    End Sub
    Private Sub txtSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSB.Click
        If cbSB.Checked = True Then Varianten_Zuruecksetzen()
    End Sub
    Private Sub txtSC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSC.Click
        If cbSC.Checked = True Then Varianten_Zuruecksetzen()
    End Sub

    ''' <summary>
    ''' The angle boxes follow the same rule as the side boxes, each with its own checkbox.
    ''' </summary>
    Private Sub txtWA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWA.Click
        If cbWA.Checked = True Then Varianten_Zuruecksetzen()
    End Sub
    Private Sub txtWB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWB.Click
        If cbWB.Checked = True Then Varianten_Zuruecksetzen()
    End Sub
    Private Sub txtWC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWC.Click
        If cbWC.Checked = True Then Varianten_Zuruecksetzen()
    End Sub

    ''' <summary>
    ''' Boxes for computed values swallow every typed character, so their text changes only from
    ''' code.
    ''' </summary>
    Private Sub txtHA_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtHA.KeyPress
        e.KeyChar = ControlChars.NullChar
    End Sub
    Private Sub txtHB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtHB.KeyPress
        e.KeyChar = ControlChars.NullChar
    End Sub
    Private Sub txtHC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtHC.KeyPress
        e.KeyChar = ControlChars.NullChar
    End Sub
    Private Sub txtUU_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtUU.KeyPress
        e.KeyChar = ControlChars.NullChar
    End Sub
    Private Sub txtFA_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFA.KeyPress
        e.KeyChar = ControlChars.NullChar
    End Sub
    Private Sub txtRU_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtRU.KeyPress
        e.KeyChar = ControlChars.NullChar
    End Sub
    Private Sub txtRI_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtRI.KeyPress
        e.KeyChar = ControlChars.NullChar
    End Sub
    Private Sub txtWHA_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtWHA.KeyPress
        e.KeyChar = ControlChars.NullChar
    End Sub
    Private Sub txtWHB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtWHB.KeyPress
        e.KeyChar = ControlChars.NullChar
    End Sub
    Private Sub txtWHC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtWHC.KeyPress
        e.KeyChar = ControlChars.NullChar
    End Sub
    Private Sub txtSHA_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSHA.KeyPress
        e.KeyChar = ControlChars.NullChar
    End Sub
    Private Sub txtSHB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSHB.KeyPress
        e.KeyChar = ControlChars.NullChar
    End Sub
    Private Sub txtSHC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSHC.KeyPress
        e.KeyChar = ControlChars.NullChar
    End Sub

    ''' <summary>
    ''' Integer-only variant of the filter for the X shift. Commas and periods are rejected before
    ''' Tastatureingabe is consulted. A minus sign skips the filter and is accepted only while the
    ''' text holds none yet, wherever the caret stands.
    ''' </summary>
    Private Sub txtShiftX_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtShiftX.KeyPress
        On Error GoTo Fehler
        If e.KeyChar = "," Or e.KeyChar = "." Then e.KeyChar = ControlChars.NullChar : Exit Sub
        If e.KeyChar = "-" And InStr(txtShiftX.Text, "-") = 0 Then Exit Sub
        If e.KeyChar = "-" And InStr(txtShiftX.Text, "-") > 0 Then e.KeyChar = ControlChars.NullChar : Exit Sub
        Dim strVal As String
        Dim vallPos As Integer
        Dim x As Integer
        Dim varAsc As Integer : varAsc = Asc(e.KeyChar)
        Dim varTxt As String : varTxt = txtShiftX.Text
        strVal = Tastatureingabe(varAsc, varTxt)
        vallPos = InStr(1, strVal, "|")
        If strVal = "|" Then e.KeyChar = ControlChars.NullChar : Exit Sub
        If vallPos > 1 And Len(strVal) = vallPos Then
            x = CInt(Mid(strVal, 1, vallPos - 1)) : e.KeyChar = Chr(x)
            If e.KeyChar = "," And varTxt = "" Then txtShiftX.Text = "0," : txtShiftX.Select(Len(txtShiftX.Text), 1) : e.KeyChar = ControlChars.NullChar : Exit Sub
            e.KeyChar = e.KeyChar
        ElseIf vallPos = 1 And Len(strVal) > 1 Then
            e.KeyChar = ControlChars.NullChar : txtShiftX.Text = Mid(strVal, vallPos + 1, Len(strVal) - vallPos)
        End If
        Exit Sub
Fehler:
        e.KeyChar = ControlChars.NullChar
    End Sub
    ''' <summary>
    ''' Same integer filter as for the X shift, applied to txtShiftY.
    ''' </summary>
    Private Sub txtShiftY_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtShiftY.KeyPress
        On Error GoTo Fehler
        If e.KeyChar = "," Or e.KeyChar = "." Then e.KeyChar = ControlChars.NullChar : Exit Sub
        If e.KeyChar = "-" And InStr(txtShiftY.Text, "-") = 0 Then Exit Sub
        If e.KeyChar = "-" And InStr(txtShiftY.Text, "-") > 0 Then e.KeyChar = ControlChars.NullChar : Exit Sub
        Dim strVal As String
        Dim vallPos As Integer
        Dim x As Integer
        Dim varAsc As Integer : varAsc = Asc(e.KeyChar)
        Dim varTxt As String : varTxt = txtShiftY.Text
        strVal = Tastatureingabe(varAsc, varTxt)
        vallPos = InStr(1, strVal, "|")
        If strVal = "|" Then e.KeyChar = ControlChars.NullChar : Exit Sub
        If vallPos > 1 And Len(strVal) = vallPos Then
            x = CInt(Mid(strVal, 1, vallPos - 1)) : e.KeyChar = Chr(x)
            If e.KeyChar = "," And varTxt = "" Then txtShiftY.Text = "0," : txtShiftY.Select(Len(txtShiftY.Text), 1) : e.KeyChar = ControlChars.NullChar : Exit Sub
            e.KeyChar = e.KeyChar
        ElseIf vallPos = 1 And Len(strVal) > 1 Then
            e.KeyChar = ControlChars.NullChar : txtShiftY.Text = Mid(strVal, vallPos + 1, Len(strVal) - vallPos)
        End If
        Exit Sub
Fehler:
        e.KeyChar = ControlChars.NullChar
    End Sub

    ''' <summary>
    ''' The two rating buttons differ only in the string they store in varGutSchlecht before calling
    ''' modGutSchlecht.
    ''' </summary>
    Private Sub btGut_Click(sender As Object, e As EventArgs) Handles btGut.Click
        varGutSchlecht = "good"
        modGutSchlecht()
    End Sub
    Private Sub btSchlecht_Click(sender As Object, e As EventArgs) Handles btSchlecht.Click
        varGutSchlecht = "bad"
        modGutSchlecht()
    End Sub
    ''' <summary>
    ''' Empties only the side and angle boxes whose checkbox is cleared, so ticked inputs and their
    ''' fields survive. Every computed box and its field is reset in all cases.
    ''' </summary>
    Private Sub btClear_Click(sender As Object, e As EventArgs) Handles btClear.Click
        If cbSA.Checked = False Then txtSA.Text = "" : dSA = 0
        If cbSB.Checked = False Then txtSB.Text = "" : dSB = 0
        If cbSC.Checked = False Then txtSC.Text = "" : dSC = 0
        If cbWA.Checked = False Then txtWA.Text = "" : dWA = 0 : dWAb = 0
        If cbWB.Checked = False Then txtWB.Text = "" : dWB = 0 : dWBb = 0
        If cbWC.Checked = False Then txtWC.Text = "" : dWC = 0 : dWCb = 0
        txtHA.Text = "" : dHA = 0
        txtHB.Text = "" : dHB = 0
        txtHC.Text = "" : dHC = 0
        txtUU.Text = "" : dUU = 0
        txtFA.Text = "" : dFA = 0
        txtRU.Text = "" : dRU = 0
        txtRI.Text = "" : dRI = 0
        txtWHA.Text = "" : dWHA = 0
        txtWHB.Text = "" : dWHB = 0
        txtWHC.Text = "" : dWHC = 0
        txtSHA.Text = "" : dSHA = 0
        txtSHB.Text = "" : dSHB = 0
        txtSHC.Text = "" : dSHC = 0
        ' Re-enables all six input boxes and the start button, hides the three corner labels and
        ' removes the background image; Refresh repaints the form at once.
        txtSA.Enabled = True
        txtSB.Enabled = True
        txtSC.Enabled = True
        txtWA.Enabled = True
        txtWB.Enabled = True
        txtWC.Enabled = True
        btStart.Enabled = True
        lblA.Visible = False
        lblB.Visible = False
        lblC.Visible = False
        lblBG.Image = Nothing
        Refresh()
    End Sub
    ''' <summary>
    ''' Copies the chosen unit into every length label and a squared unit into the area label, e.g.
    ''' " cm" gives "cm" and "cm²".
    ''' </summary>
    Private Sub cbEinheit_Click(sender As Object, e As EventArgs) Handles cbEinheit.Click
        Dim varEinheit As String
        ' The list entries carry a leading space. Text that matches no case leaves varEinheit as
        ' Nothing, so the length labels end up empty and the area label shows only "²".
        Select Case cbEinheit.Text
            Case " m" : varEinheit = "m"
            Case " dm" : varEinheit = "dm"
            Case " cm" : varEinheit = "cm"
            Case " mm" : varEinheit = "mm"
            Case " km" : varEinheit = "km"
        End Select
        lblSa.Text = varEinheit
        lblSb.Text = varEinheit
        lblSc.Text = varEinheit
        lblHA.Text = varEinheit
        lblHB.Text = varEinheit
        lblHC.Text = varEinheit
        lblUU.Text = varEinheit
        lblFA.Text = varEinheit & "²"
        lblRU.Text = varEinheit
        lblRI.Text = varEinheit
        lblWHA.Text = varEinheit
        lblWHB.Text = varEinheit
        lblWHC.Text = varEinheit
        lblSHA.Text = varEinheit
        lblSHB.Text = varEinheit
        lblSHC.Text = varEinheit
    End Sub

    ''' <summary>
    ''' Opens the default instance of frmHelpDreieck modelessly, so this form stays usable.
    ''' </summary>
    Private Sub btHelp_Click(sender As Object, e As EventArgs) Handles btHelp.Click
        frmHelpDreieck.Show()
    End Sub

End Class
