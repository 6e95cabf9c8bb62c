' Mirrors the text of 36 boxes named txtA11 to txtA66 and of txtB1 to txtB6 into matching labels,
' and filters keystrokes for txtA11 to txtA15 so that only signed decimal numbers with a comma can
' be typed into them. Each TextChanged handler copies its box's text into its label, and for the
' first row and txtB1 into a second label ending in G as well. It then calls Loeschen followed by
' Loesung_ausblenden, so every edit runs the same two calls in that order. The KeyPress handlers
' run before a character is inserted and rewrite e.KeyChar. Any text change they cause then fires
' the matching TextChanged handler.
Partial Public Class frmLinGS6x6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every mouse move over the label, so the tooltip always follows the label's current
    ''' text rather than the text it had when the form was built.
    ''' </summary>
    Private Sub lblMSGBox_MouseMove1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblMSGBox.MouseMove
        ' An empty tooltip string gives no tip, so a blank label shows nothing on hover; any text
        ' at all gets the fixed caption "Fehlermeldung".
        If lblMSGBox.Text = "" Then
            ToolTip1.SetToolTip(lblMSGBox, "")
        Else
            ToolTip1.SetToolTip(lblMSGBox, "Fehlermeldung")
        End If
    End Sub


    ''' <summary>
    ''' Fires for typed keys and for assignments to Text, including the "0," that the KeyPress
    ''' handler writes, so both labels stay equal to the box in every case.
    ''' </summary>
    Private Sub txtA11_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA11.TextChanged
        lblA11.Text = txtA11.Text
        lblA11G.Text = txtA11.Text
        ' Loeschen must come before Loesung_ausblenden; every handler in this file keeps that
        ' order, and a new handler should too.
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA12_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA12.TextChanged
        lblA12.Text = txtA12.Text
        lblA12G.Text = txtA12.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA13_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA13.TextChanged
        lblA13.Text = txtA13.Text
        lblA13G.Text = txtA13.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA14_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA14.TextChanged
        lblA14.Text = txtA14.Text
        lblA14G.Text = txtA14.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA15_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA15.TextChanged
        lblA15.Text = txtA15.Text
        lblA15G.Text = txtA15.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    ''' <summary>
    ''' Row 1 boxes, txtA11 to txtA16, each feed two labels, lblA1x and lblA1xG; a change here must
    ''' update both or the two copies drift apart.
    ''' </summary>
    Private Sub txtA16_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA16.TextChanged
        lblA16.Text = txtA16.Text
        lblA16G.Text = txtA16.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    ''' <summary>
    ''' From row 2 on, each box feeds only one label; otherwise the handler is the same as those for
    ''' row 1.
    ''' </summary>
    Private Sub txtA21_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA21.TextChanged
        lblA21.Text = txtA21.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA22_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA22.TextChanged
        lblA22.Text = txtA22.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA23_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA23.TextChanged
        lblA23.Text = txtA23.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA24_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA24.TextChanged
        lblA24.Text = txtA24.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA25_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA25.TextChanged
        lblA25.Text = txtA25.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA26_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA26.TextChanged
        lblA26.Text = txtA26.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA31_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA31.TextChanged
        lblA31.Text = txtA31.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA32_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA32.TextChanged
        lblA32.Text = txtA32.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA33_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA33.TextChanged
        lblA33.Text = txtA33.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA34_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA34.TextChanged
        ' The label is written as lbla34; Visual Basic ignores case in names, so this is the same
        ' control pattern as the other rows.
        lbla34.Text = txtA34.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA35_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA35.TextChanged
        lblA35.Text = txtA35.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA36_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA36.TextChanged
        lblA36.Text = txtA36.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA41_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA41.TextChanged
        lblA41.Text = txtA41.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA42_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA42.TextChanged
        lblA42.Text = txtA42.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA43_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA43.TextChanged
        lblA43.Text = txtA43.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA44_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA44.TextChanged
        lblA44.Text = txtA44.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA45_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA45.TextChanged
        lblA45.Text = txtA45.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA46_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA46.TextChanged
        lblA46.Text = txtA46.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA51_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA51.TextChanged
        lblA51.Text = txtA51.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA52_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA52.TextChanged
        lblA52.Text = txtA52.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA53_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA53.TextChanged
        lblA53.Text = txtA53.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA54_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA54.TextChanged
        lblA54.Text = txtA54.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA55_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA55.TextChanged
        lblA55.Text = txtA55.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA56_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA56.TextChanged
        lblA56.Text = txtA56.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA61_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA61.TextChanged
        lblA61.Text = txtA61.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA62_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA62.TextChanged
        lblA62.Text = txtA62.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA63_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA63.TextChanged
        lblA63.Text = txtA63.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA64_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA64.TextChanged
        lblA64.Text = txtA64.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA65_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA65.TextChanged
        lblA65.Text = txtA65.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtA66_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtA66.TextChanged
        lblA66.Text = txtA66.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    ''' <summary>
    ''' txtB1 is the only B box that also feeds a G label; txtB2 to txtB6 update one label each.
    ''' </summary>
    Private Sub txtB1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtB1.TextChanged
        lblB1.Text = txtB1.Text
        lblB1G.Text = txtB1.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtB2_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtB2.TextChanged
        lblB2.Text = txtB2.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtB3_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtB3.TextChanged
        lblB3.Text = txtB3.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtB4_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtB4.TextChanged
        lblB4.Text = txtB4.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtB5_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtB5.TextChanged
        lblB5.Text = txtB5.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    Private Sub txtB6_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtB6.TextChanged
        lblB6.Text = txtB6.Text
        Loeschen()
        Loesung_ausblenden()
    End Sub
    ''' <summary>
    ''' Key filter for txtA11: it checks the key against the box's text before the key is applied
    ''' and sets e.KeyChar to the key to insert, or to the null character to drop it.
    ''' </summary>
    Private Sub txtA11_KeyPress1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtA11.KeyPress
        Dim ASCII = Asc(e.KeyChar)
        ' Ctrl+C (3) and Ctrl+V (22) pass through unchanged so copy and paste still work; pasted
        ' text is not checked by this filter.
        If ASCII = 3 Or ASCII = 22 Then e.KeyChar = Chr(ASCII) : Exit Sub
        ' A period is turned into a comma, so both keys give the same decimal separator.
        If ASCII = 46 Then ASCII = 44
        ' Only one comma is allowed; a second one is zeroed, for example typing "," into "3,5"
        ' leaves "3,5".
        If InStr(1, txtA11.Text, ",") > 0 And ASCII = 44 Then ASCII = 0
        ' Worked case: in an empty box the user types "." ; it becomes 44, no comma exists yet, so
        ' Text is set to "0," with the caret after it and the key is dropped, giving "0," rather
        ' than "0,,". The Text assignment fires txtA11_TextChanged once.
        If txtA11.Text = "" And ASCII = 44 Then txtA11.Text = "0," : txtA11.SelectionStart = Len(txtA11.Text) : ASCII = 0
        ' Backspace in a non-empty box first moves the caret to the end, so it always deletes the
        ' last character: with "12,5" and the caret after "1", the result is "12,". Exit Sub keeps
        ' KeyChar at 8, which the whitelist below would otherwise reject. In an empty box
        ' backspace falls through and is dropped.
        If ASCII = 8 And txtA11.Text <> "" Then txtA11.SelectionStart = Len(txtA11.Text) : Exit Sub
        ' Only one sign is allowed: once the text holds "-" or "+", another minus is zeroed, for
        ' example "-3" stays "-3" when "-" is pressed.
        If (InStr(1, txtA11.Text, "-") > 0 Or InStr(1, txtA11.Text, "+") > 0) And ASCII = 45 Then ASCII = 0
        ' Same check for a plus key, so a box never gets both signs or two of the same.
        If (InStr(1, txtA11.Text, "+") > 0 Or InStr(1, txtA11.Text, "-") > 0) And ASCII = 43 Then ASCII = 0
        Dim Zeichen As String = Chr(ASCII), Taste As String = Zeichen
        ' Whitelist: only digits, the comma and the two signs survive. Letters, spaces and any key
        ' already zeroed above (Chr(0) is not listed) end up as 0.
        Select Case Taste
            ' This branch is empty on purpose: a matching character keeps its value.
            Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", ",", "-", "+"
            Case Else
                ASCII = 0
        End Select
        ' The result is written back to the event, so the text box inserts either the accepted
        ' character or the null character in place of the typed key.
        e.KeyChar = Chr(ASCII)
    End Sub

    ''' <summary>
    ''' Same filter as for txtA11, applied to txtA12; the five handlers in this file are copies, so
    ''' a rule change has to be made in all of them to keep the boxes consistent.
    ''' </summary>
    Private Sub txtA12_KeyPress1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtA12.KeyPress
        Dim ASCII = Asc(e.KeyChar)
        If ASCII = 3 Or ASCII = 22 Then e.KeyChar = Chr(ASCII) : Exit Sub
        If ASCII = 46 Then ASCII = 44
        If InStr(1, txtA12.Text, ",") > 0 And ASCII = 44 Then ASCII = 0
        ' The "0," insertion here fires txtA12_TextChanged, which updates lblA12 and lblA12G and
        ' runs Loeschen and Loesung_ausblenden before the key handler returns.
        If txtA12.Text = "" And ASCII = 44 Then txtA12.Text = "0," : txtA12.SelectionStart = Len(txtA12.Text) : ASCII = 0
        If ASCII = 8 And txtA12.Text <> "" Then txtA12.SelectionStart = Len(txtA12.Text) : Exit Sub
        If (InStr(1, txtA12.Text, "-") > 0 Or InStr(1, txtA12.Text, "+") > 0) And ASCII = 45 Then ASCII = 0
        If (InStr(1, txtA12.Text, "+") > 0 Or InStr(1, txtA12.Text, "-") > 0) And ASCII = 43 Then ASCII = 0
        Dim Zeichen As String = Chr(ASCII), Taste As String = Zeichen
        Select Case Taste
            Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", ",", "-", "+"
            Case Else
                ASCII = 0
        End Select
        e.KeyChar = Chr(ASCII)
    End Sub

    ''' <summary>
    ''' Same filter for txtA13, with the same order of checks: clipboard keys, period to comma, one
    ''' comma, leading "0,", backspace at end, one sign, whitelist.
    ''' </summary>
    Private Sub txtA13_KeyPress1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtA13.KeyPress
        Dim ASCII = Asc(e.KeyChar)
        If ASCII = 3 Or ASCII = 22 Then e.KeyChar = Chr(ASCII) : Exit Sub
        If ASCII = 46 Then ASCII = 44
        If InStr(1, txtA13.Text, ",") > 0 And ASCII = 44 Then ASCII = 0
        If txtA13.Text = "" And ASCII = 44 Then txtA13.Text = "0," : txtA13.SelectionStart = Len(txtA13.Text) : ASCII = 0
        If ASCII = 8 And txtA13.Text <> "" Then txtA13.SelectionStart = Len(txtA13.Text) : Exit Sub
        If (InStr(1, txtA13.Text, "-") > 0 Or InStr(1, txtA13.Text, "+") > 0) And ASCII = 45 Then ASCII = 0
        If (InStr(1, txtA13.Text, "+") > 0 Or InStr(1, txtA13.Text, "-") > 0) And ASCII = 43 Then ASCII = 0
        Dim Zeichen As String = Chr(ASCII), Taste As String = Zeichen
        Select Case Taste
            Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", ",", "-", "+"
            Case Else
                ASCII = 0
        End Select
        e.KeyChar = Chr(ASCII)
    End Sub

    ''' <summary>
    ''' Same filter for txtA14; the handler name uses lower case but Handles binds it to
    ''' txtA14.KeyPress.
    ''' </summary>
    Private Sub txta14_KeyPress1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtA14.KeyPress
        Dim ASCII = Asc(e.KeyChar)
        If ASCII = 3 Or ASCII = 22 Then e.KeyChar = Chr(ASCII) : Exit Sub
        If ASCII = 46 Then ASCII = 44
        If InStr(1, txtA14.Text, ",") > 0 And ASCII = 44 Then ASCII = 0
        If txtA14.Text = "" And ASCII = 44 Then txtA14.Text = "0," : txtA14.SelectionStart = Len(txtA14.Text) : ASCII = 0
        ' As in the other handlers, moving SelectionStart before returning means a backspace never
        ' removes a character from the middle of the number.
        If ASCII = 8 And txtA14.Text <> "" Then txtA14.SelectionStart = Len(txtA14.Text) : Exit Sub
        If (InStr(1, txtA14.Text, "-") > 0 Or InStr(1, txtA14.Text, "+") > 0) And ASCII = 45 Then ASCII = 0
        If (InStr(1, txtA14.Text, "+") > 0 Or InStr(1, txtA14.Text, "-") > 0) And ASCII = 43 Then ASCII = 0
        Dim Zeichen As String = Chr(ASCII), Taste As String = Zeichen
        Select Case Taste
            Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", ",", "-", "+"
            Case Else
                ASCII = 0
        End Select
        e.KeyChar = Chr(ASCII)
    End Sub

    ''' <summary>
    ''' Same filter for txtA15, the last box of the first row that has key filtering in this file.
    ''' </summary>
    Private Sub txta15_KeyPress1(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtA15.KeyPress
        Dim ASCII = Asc(e.KeyChar)
        If ASCII = 3 Or ASCII = 22 Then e.KeyChar = Chr(ASCII) : Exit Sub
        If ASCII = 46 Then ASCII = 44
        If InStr(1, txtA15.Text, ",") > 0 And ASCII = 44 Then ASCII = 0
        ' Worked case: with an empty box, "," becomes "0," and the caret sits at position 2, so
        ' the next digit, for example "7", gives "0,7".
        If txtA15.Text = "" And ASCII = 44 Then txtA15.Text = "0," : txtA15.SelectionStart = Len(txtA15.Text) : ASCII = 0
        If ASCII = 8 And txtA15.Text <> "" Then txtA15.SelectionStart = Len(txtA15.Text) : Exit Sub
        If (InStr(1, txtA15.Text, "-") > 0 Or InStr(1, txtA15.Text, "+") > 0) And ASCII = 45 Then ASCII = 0
        If (InStr(1, txtA15.Text, "+") > 0 Or InStr(1, txtA15.Text, "-") > 0) And ASCII = 43 Then ASCII = 0
        Dim Zeichen As String = Chr(ASCII), Taste As String = Zeichen
        Select Case Taste
            Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", ",", "-", "+"
            Case Else
                ASCII = 0
        End Select
        ' Keys that became 0 here insert nothing, and the box's text stays unchanged, so
        ' txtA15_TextChanged does not run for a rejected key.
        e.KeyChar = Chr(ASCII)
    End Sub
End Class
