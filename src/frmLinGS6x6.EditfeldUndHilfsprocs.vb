' Keeps a form's number entry boxes to digits, at most one decimal comma and at most one sign, and
' resets or toggles what the form displays. Each KeyPress handler sees a key before its TextBox
' inserts it, then lets it through, rewrites it, or replaces it with Chr(0); in the x to w boxes
' every typed key is overwritten. C_Result empties the result boxes and writes placeholder names
' into the coefficient labels. Loesung_ausblenden reads those same label texts to decide which
' result rows to show, so what it shows depends on whatever was last written to the labels. The
' help button opens a second form.
Partial Public Class frmLinGS6x6
    Inherits Form
#Region "   Editfeld"
    ''' <summary>
    ''' Filters each key for txtB4 so the box can hold only digits, one comma and one sign. A
    ''' rejected key ends with c = 0 and is sent on as Chr(0) instead of the typed character.
    ''' </summary>
    Private Sub txtB4_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtB4.KeyPress
        Dim c As Integer
        c = Asc(e.KeyChar)
        ' These codes are handled before any other rule, so nothing below can turn them into 0.
        If c = 3 Or c = 22 Then                         ' z.B. Strg-C, Strg-V
            e.KeyChar = Chr(c)
        Else
            ' A period (46) is read as a comma (44), so either key enters the decimal separator;
            ' e.g. typing '.' after "3" yields "3,".
            If c = 46 Then c = 44
            ' Only one comma per box: a second comma, whether typed as ',' or '.', becomes 0.
            If InStr(1, txtB4.Text, ",", vbBinaryCompare) > 0 And c = 44 Then c = 0
            ' A comma typed into an empty box writes "0," directly and moves the caret past it.
            ' Setting c to 0 keeps the key from adding a second comma, so '.' into an empty box
            ' gives "0,".
            If txtB4.Text = "" And c = 44 Then
                txtB4.Text = "0," : txtB4.SelectionStart = Len(txtB4.Text) : c = 0
            End If
            ' Backspace on non-empty text moves the caret to the end and lets code 8 through, so
            ' it removes the last character wherever the caret was. On an empty box, code 8 falls
            ' to the Else branch and is rejected by Case Else.
            If c = 8 And txtB4.Text <> "" Then
                ' z.B. Backspace
                txtB4.SelectionStart = Len(txtB4.Text)
            Else
                ' One sign per box: once the text holds '-' or '+', a further '-' (45) or '+' (43)
                ' becomes 0. Only the presence of a sign is checked, not its position.
                If (InStr(1, txtB4.Text, "-", vbBinaryCompare) > 0 Or InStr(1, txtB4.Text, "+", vbBinaryCompare) > 0) And c = 45 Then c = 0
                If (InStr(1, txtB4.Text, "+", vbBinaryCompare) > 0 Or InStr(1, txtB4.Text, "-", vbBinaryCompare) > 0) And c = 43 Then c = 0
                ' Digits, comma, minus and plus keep their code. Any other key, including one
                ' already set to 0 by the rules above, ends as 0.
                Select Case Chr(c)
                    Case "0"
                    Case "1"
                    Case "2"
                    Case "3"
                    Case "4"
                    Case "5"
                    Case "6"
                    Case "7"
                    Case "8"
                    Case "9"
                    Case "0"
                    Case ","
                    Case "-"
                    Case "+"
                    Case Else
                        c = 0
                End Select
                ' Writes the possibly changed code back; this is the character the TextBox then
                ' receives.
                e.KeyChar = Chr(c)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same rules as the txtB4 handler, applied to txtB5. Every reference to the box is written
    ''' out, so a change to the rules must be repeated in each copy.
    ''' </summary>
    Private Sub txtB5_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtB5.KeyPress
        Dim c As Integer
        c = Asc(e.KeyChar)
        If c = 3 Or c = 22 Then                         ' z.B. Strg-C, Strg-V
            e.KeyChar = Chr(c)
        Else
            If c = 46 Then c = 44
            If InStr(1, txtB5.Text, ",", vbBinaryCompare) > 0 And c = 44 Then c = 0
            If txtB5.Text = "" And c = 44 Then
                txtB5.Text = "0," : txtB5.SelectionStart = Len(txtB5.Text) : c = 0
            End If
            If c = 8 And txtB5.Text <> "" Then
                ' z.B. Backspace
                txtB5.SelectionStart = Len(txtB5.Text)
            Else
                If (InStr(1, txtB5.Text, "-", vbBinaryCompare) > 0 Or InStr(1, txtB5.Text, "+", vbBinaryCompare) > 0) And c = 45 Then c = 0
                If (InStr(1, txtB5.Text, "+", vbBinaryCompare) > 0 Or InStr(1, txtB5.Text, "-", vbBinaryCompare) > 0) And c = 43 Then c = 0
                Select Case Chr(c)
                    Case "0"
                    Case "1"
                    Case "2"
                    Case "3"
                    Case "4"
                    Case "5"
                    Case "6"
                    Case "7"
                    Case "8"
                    Case "9"
                    Case "0"
                    Case ","
                    Case "-"
                    Case "+"
                    Case Else
                        c = 0
                End Select
                e.KeyChar = Chr(c)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Third copy of the txtB4 rules, this time for txtB6.
    ''' </summary>
    Private Sub txtB6_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtB6.KeyPress
        Dim c As Integer
        c = Asc(e.KeyChar)
        If c = 3 Or c = 22 Then                         ' z.B. Strg-C, Strg-V
            e.KeyChar = Chr(c)
        Else
            If c = 46 Then c = 44
            If InStr(1, txtB6.Text, ",", vbBinaryCompare) > 0 And c = 44 Then c = 0
            If txtB6.Text = "" And c = 44 Then
                txtB6.Text = "0," : txtB6.SelectionStart = Len(txtB6.Text) : c = 0
            End If
            If c = 8 And txtB6.Text <> "" Then
                ' z.B. Backspace
                txtB6.SelectionStart = Len(txtB6.Text)
            Else
                If (InStr(1, txtB6.Text, "-", vbBinaryCompare) > 0 Or InStr(1, txtB6.Text, "+", vbBinaryCompare) > 0) And c = 45 Then c = 0
                If (InStr(1, txtB6.Text, "+", vbBinaryCompare) > 0 Or InStr(1, txtB6.Text, "-", vbBinaryCompare) > 0) And c = 43 Then c = 0
                Select Case Chr(c)

                    Case "0"
                    Case "1"
                    Case "2"
                    Case "3"
                    Case "4"
                    Case "5"
                    Case "6"
                    Case "7"
                    Case "8"
                    Case "9"
                    Case "0"
                    Case ","
                    Case "-"
                    Case "+"
                    Case Else
                        c = 0
                End Select
                e.KeyChar = Chr(c)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same key filter as for txtA12, for the six coefficient boxes of row 6.
    ''' </summary>
    Private Sub txtA6x_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtA61.KeyPress, txtA62.KeyPress, txtA63.KeyPress, txtA64.KeyPress, txtA65.KeyPress, txtA66.KeyPress
        ' sender is the box that raised the event, so one handler serves txtA61 to txtA66 and each
        ' rule reads that box's own text.
        Dim Box As TextBox = sender
        Dim ASCII = Asc(e.KeyChar)
        ' Exit Sub after passing codes 3 and 22 does the job of the outer Else in the txtB
        ' handlers.
        If ASCII = 3 Or ASCII = 22 Then e.KeyChar = Chr(ASCII) : Exit Sub
        If ASCII = 46 Then ASCII = 44
        If InStr(1, Box.Text, ",") > 0 And ASCII = 44 Then ASCII = 0
        If Box.Text = "" And ASCII = 44 Then Box.Text = "0," : Box.SelectionStart = Len(Box.Text) : ASCII = 0
        ' After moving the caret to the end, backspace leaves the sub with its key unchanged. Code
        ' 8 therefore reaches the Select below only when the box is empty, and is rejected there.
        If ASCII = 8 And Box.Text <> "" Then Box.SelectionStart = Len(Box.Text) : Exit Sub
        ' Merges the two sign checks of the txtB handlers into one: once any sign is present, both
        ' '-' and '+' are dropped.
        If (InStr(1, Box.Text, "-") > 0 Or InStr(1, Box.Text, "+") > 0) And (ASCII = 45 Or ASCII = 43) Then ASCII = 0
        ' Whitelist in a single Case list. Anything else, including a 0 set by the rules above, is
        ' sent as Chr(0).
        Select Case Chr(ASCII)
            Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", ",", "-", "+"
            Case Else
                ASCII = 0
        End Select
        e.KeyChar = Chr(ASCII)
    End Sub
    ''' <summary>
    ''' Overwrites every key typed into txtX, so the typed character never reaches the box. The
    ''' handlers below do the same for txtY, txtZ, txtU, txtV and txtW; C_Result clears these boxes
    ''' and Loesung_ausblenden shows or hides them.
    ''' </summary>
    Private Sub txtX_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtX.KeyPress
        e.KeyChar = ""
    End Sub
    Private Sub txtY_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtY.KeyPress
        e.KeyChar = ""
    End Sub
    Private Sub txtZ_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZ.KeyPress
        e.KeyChar = ""
    End Sub
    Private Sub txtU_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtU.KeyPress
        e.KeyChar = ""
    End Sub
    Private Sub txtV_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtV.KeyPress
        e.KeyChar = ""
    End Sub
    Private Sub txtW_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtW.KeyPress
        e.KeyChar = ""
    End Sub
#End Region

#Region "   Hilfsprocs"
    ''' <summary>
    ''' Returns the display to its starting state: the six result boxes are emptied and every label
    ''' gets its own name as text, e.g. lblA11 shows "a11". In the label groups, the number of s
    ''' letters after a grows by one per group (as, ass, asss, assss), and each group starts one
    ''' column further right. The c and ac labels follow the same scheme.
    ''' </summary>
    Private Sub C_Result()
        txtX.Text = "" : txtY.Text = "" : txtZ.Text = "" : txtU.Text = "" : txtV.Text = "" : txtW.Text = ""
        lblX.Text = "x" : lblY.Text = "y" : lblZ.Text = "z" : lblU.Text = "u" : lblV.Text = "v" : lblW.Text = "w"
        lblA11.Text = "a11" : lblA12.Text = "a12" : lblA13.Text = "a13" : lblA14.Text = "a14" : lblA15.Text = "a15" : lblA16.Text = "a16" : lblB1.Text = "b1"
        lblC21.Text = "c21" : lblA21.Text = "a21" : lblA22.Text = "a22" : lblA23.Text = "a23" : lblA24.Text = "a24" : lblA25.Text = "a25" : lblA26.Text = "a26" : lblB2.Text = "b2"
        lblAC21.Text = "ac21" : lblAC22.Text = "ac22" : lblAC23.Text = "ac23" : lblAC24.Text = "ac24" : lblAC25.Text = "ac25" : lblAC26.Text = "ac26" : lblBC2.Text = "bc2"
        lblC31.Text = "c31" : lblA31.Text = "a31" : lblA32.Text = "a32" : lblA33.Text = "a33" : lbla34.Text = "a34" : lblA35.Text = "a35" : lblA36.Text = "a36" : lblB3.Text = "b3"
        lblAC31.Text = "ac31" : lblAc32.Text = "ac32" : lblAC33.Text = "ac33" : lblAC34.Text = "ac34" : lblAC35.Text = "ac35" : lblAC36.Text = "ac36" : lblBC3.Text = "bc3"
        lblC41.Text = "c41" : lblA41.Text = "a41" : lblA42.Text = "a42" : lblA43.Text = "a43" : lblA44.Text = "a44" : lblA45.Text = "a45" : lblA46.Text = "a46" : lblB4.Text = "b4"
        lblAC41.Text = "ac41" : lblAC42.Text = "ac42" : lblAC43.Text = "ac43" : lblAC44.Text = "ac44" : lblAC45.Text = "ac45" : lblAC46.Text = "ac46" : lblBC4.Text = "bc4"
        lblC51.Text = "c51" : lblA51.Text = "a51" : lblA52.Text = "a52" : lblA53.Text = "a53" : lblA54.Text = "a54" : lblA55.Text = "a55" : lblA56.Text = "a56" : lblB5.Text = "b5"
        lblAC51.Text = "ac51" : lblAC52.Text = "ac52" : lblAC53.Text = "ac53" : lblAC54.Text = "ac54" : lblAC55.Text = "ac55" : lblAC56.Text = "ac56" : lblBC5.Text = "bc5"
        lblC61.Text = "c61" : lblA61.Text = "a61" : lblA62.Text = "a62" : lblA63.Text = "a63" : lblA64.Text = "a64" : lblA65.Text = "a65" : lblA66.Text = "a66" : lblB6.Text = "b6"
        lblAC61.Text = "ac61" : lblAC62.Text = "ac62" : lblAC63.Text = "ac63" : lblAC64.Text = "ac64" : lblAC65.Text = "ac65" : lblAC66.Text = "ac66" : lblBC6.Text = "bc6"
        lblAs21.Text = "as21" : lblAs22.Text = "as22" : lblAs23.Text = "as23" : lblAs24.Text = "as24" : lblAs25.Text = "as25" : lblAs26.Text = "as26" : lblBs2.Text = "bs2"
        lblCs32.Text = "cs32" : lblAs31.Text = "as31" : lblAs32.Text = "as32" : lblAs33.Text = "as33" : lblAs34.Text = "as34" : lblAs35.Text = "as35" : lblAs36.Text = "as36" : lblBs3.Text = "bs3"
        lblAsC32.Text = "asc32" : lblAsC33.Text = "asc33" : lblAsC34.Text = "asc34" : lblAsC35.Text = "asc35" : lblAsC36.Text = "asc36" : lblBsC3.Text = "bsc3"
        lblCs42.Text = "cs42" : lblAs41.Text = "as41" : lblAs42.Text = "as42" : lblAs43.Text = "as43" : lblAs44.Text = "as44" : lblAs45.Text = "as45" : lblAs46.Text = "as46" : lblBs4.Text = "bs4"
        lblAsC42.Text = "asc42" : lblAsC43.Text = "asc43" : lblAsC44.Text = "asc44" : lblAsC45.Text = "asc45" : lblAsC46.Text = "asc46" : lblBsC4.Text = "bsc4"
        lblAs51.Text = "as51" : lblAs52.Text = "as52" : lblAs53.Text = "as53" : lblAs54.Text = "as54" : lblAs55.Text = "as55" : lblAs56.Text = "as56" : lblBs5.Text = "bs5"
        lblCs52.Text = "cs52"
        lblAsC52.Text = "asc52" : lblAsC53.Text = "asc53" : lblAsC54.Text = "asc54" : lblAsC55.Text = "asc55" : lblAsC56.Text = "asc56" : lblBsC5.Text = "bsc5"
        lblAs61.Text = "as61" : lblAs62.Text = "as62" : lblAs63.Text = "as63" : lblAs64.Text = "as64" : lblAs65.Text = "as65" : lblAs66.Text = "as66" : lblBs6.Text = "bs6"
        lblCs62.Text = "cs62" : lblAsC62.Text = "asc62" : lblAsC63.Text = "asc63" : lblAsC64.Text = "asc64" : lblAsC65.Text = "asc65" : lblAsC66.Text = "asc66" : lblBsC6.Text = "bsc6"
        lblAss32.Text = "ass32" : lblAss33.Text = "ass33" : lblAss34.Text = "ass34" : lblAss35.Text = "ass35" : lblAss36.Text = "ass36" : lblBss3.Text = "bss3"
        lblCs43.Text = "cs43"
        lblAss42.Text = "ass42" : lblAss43.Text = "ass43" : lblAss44.Text = "ass44" : lblAss45.Text = "ass45" : lblAss46.Text = "ass46" : lblBss4.Text = "bss4"
        lblAssC43.Text = "assc43" : lblAssC44.Text = "assc44" : lblAssC45.Text = "assc45" : lblAssC46.Text = "assc46" : lblBssC4.Text = "bssc4"
        lblAss52.Text = "ass52" : lblAss53.Text = "ass53" : lblAss54.Text = "ass54" : lblAss55.Text = "ass55" : lblAss56.Text = "ass56" : lblBss5.Text = "bss5"
        lblCs53.Text = "cs53"
        lblAssC53.Text = "assc53" : lblAssC54.Text = "assc54" : lblAssC55.Text = "assc55" : lblAssC56.Text = "assc56" : lblBssC5.Text = "bssc5"
        lblAss62.Text = "ass62" : lblAss63.Text = "ass63" : lblAss64.Text = "ass64" : lblAss65.Text = "ass65" : lblAss66.Text = "ass66" : lblBss6.Text = "bss6"
        lblCs63.Text = "cs63" : lblAssC63.Text = "assc63" : lblAssC64.Text = "assc64" : lblAssC65.Text = "assc65" : lblAssC66.Text = "assc66" : lblBssC6.Text = "bssc6"
        lblAsss43.Text = "asss43" : lblAsss44.Text = "asss44" : lblAsss45.Text = "asss45" : lblAsss46.Text = "asss46" : lblBsss4.Text = "bsss4"
        lblAsss53.Text = "asss53" : lblAsss54.Text = "asss54" : lblAsss55.Text = "asss55" : lblAsss56.Text = "asss56" : lblBsss5.Text = "bsss5"
        lblCs54.Text = "cs54" : lblAsssC54.Text = "asssc54" : lblAsssC55.Text = "asssc55" : lblAsssC56.Text = "asssc56" : lblBsssC5.Text = "bsssc5"
        lblAsss63.Text = "asss63" : lblAsss64.Text = "asss64" : lblAsss65.Text = "asss65" : lblAsss66.Text = "asss66" : lblBsss6.Text = "bsss6"
        lblCs64.Text = "cs64" : lblAsssC64.Text = "asssc64" : lblAsssC65.Text = "asssc65" : lblAsssC66.Text = "asssc66" : lblBsssC6.Text = "bsssc6"
        lblAssss54.Text = "assss54" : lblAssss55.Text = "assss55" : lblBssss5.Text = "bssss5"

        ' The G labels form a staircase: row 1 covers a11 to a15 and b1, and each following row
        ' starts one column later, ending with assss55 and bssss5.
        lblA11G.Text = "a11" : lblA12G.Text = "a12" : lblA13G.Text = "a13" : lblA14G.Text = "a14" : lblA15G.Text = "a15" : lblB1G.Text = "b1"
        lblAs22G.Text = "as22" : lblAs23G.Text = "as23" : lblAs24G.Text = "as24" : lblAs25G.Text = "as25" : lblBs2G.Text = "bs2"
        lblAss33G.Text = "ass33" : lblAss34G.Text = "ass34" : lblAss35G.Text = "ass35" : lblBss3G.Text = "bss3"
        lblAsss44G.Text = "asss44" : lblAsss45G.Text = "asss45" : lblBsss4G.Text = "bsss4"
        lblAssss55G.Text = "assss55" : lblBssss5G.Text = "bssss5"
    End Sub
    ''' <summary>
    ''' For each of the six rows, hides the result box and its four surrounding labels when all
    ''' seven labels of that row (six coefficients and the b value) read "0", and shows them
    ''' otherwise. Row 1 controls txtX; rows 2 to 6 control txtY, txtZ, txtU, txtV and txtW in that
    ''' order.
    ''' </summary>
    Private Sub Loesung_ausblenden()
        ' The test compares label texts as strings, so only the exact text "0" counts; "0,0" or
        ' "-0" keeps the row visible. Right after C_Result the labels hold names such as "a11", so
        ' every row is shown.
        If lblA11.Text = "0" And lblA12.Text = "0" And lblA13.Text = "0" And lblA14.Text = "0" And lblA15.Text = "0" And lblA16.Text = "0" And lblB1.Text = "0" Then
            txtX.Visible = False : lblP1LS.Visible = False : lblP1RS.Visible = False : lblPm1.Visible = False : lblXL.Visible = False
        Else
            txtX.Visible = True : lblP1LS.Visible = True : lblP1RS.Visible = True : lblPm1.Visible = True : lblXL.Visible = True
        End If
        If lblA21.Text = "0" And lblA22.Text = "0" And lblA23.Text = "0" And lblA24.Text = "0" And lblA25.Text = "0" And lblA26.Text = "0" And lblB2.Text = "0" Then
            txtY.Visible = False : lblP2LS.Visible = False : lblP2RS.Visible = False : lblPm2.Visible = False : lblYL.Visible = False
        Else
            txtY.Visible = True : lblP2LS.Visible = True : lblP2RS.Visible = True : lblPm2.Visible = True : lblYL.Visible = True
        End If
        If lblA31.Text = "0" And lblA32.Text = "0" And lblA33.Text = "0" And lbla34.Text = "0" And lblA35.Text = "0" And lblA36.Text = "0" And lblB3.Text = "0" Then
            txtZ.Visible = False : lblP3LS.Visible = False : lblP3RS.Visible = False : lblPm3.Visible = False : lblZL.Visible = False
        Else
            txtZ.Visible = True : lblP3LS.Visible = True : lblP3RS.Visible = True : lblPm3.Visible = True : lblZL.Visible = True
        End If
        If lblA41.Text = "0" And lblA42.Text = "0" And lblA43.Text = "0" And lblA44.Text = "0" And lblA45.Text = "0" And lblA46.Text = "0" And lblB4.Text = "0" Then
            txtU.Visible = False : lblP4LS.Visible = False : lblP4RS.Visible = False : lblPm4.Visible = False : lblUL.Visible = False
        Else
            txtU.Visible = True : lblP4LS.Visible = True : lblP4RS.Visible = True : lblPm4.Visible = True : lblUL.Visible = True
        End If
        If lblA51.Text = "0" And lblA52.Text = "0" And lblA53.Text = "0" And lblA54.Text = "0" And lblA55.Text = "0" And lblA56.Text = "0" And lblB5.Text = "0" Then
            txtV.Visible = False : lblP5LS.Visible = False : lblP5RS.Visible = False : lblPm5.Visible = False : lblVL.Visible = False
        Else
            txtV.Visible = True : lblP5LS.Visible = True : lblP5RS.Visible = True : lblPm5.Visible = True : lblVL.Visible = True
        End If
        If lblA61.Text = "0" And lblA62.Text = "0" And lblA63.Text = "0" And lblA64.Text = "0" And lblA65.Text = "0" And lblA66.Text = "0" And lblB6.Text = "0" Then
            txtW.Visible = False : lblP6LS.Visible = False : lblP6RS.Visible = False : lblPm6.Visible = False : lblWL.Visible = False
        Else
            txtW.Visible = True : lblP6LS.Visible = True : lblP6RS.Visible = True : lblPm6.Visible = True : lblWL.Visible = True
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Opens frmHelp6x6 through its default instance with Show, which does not wait for the help
    ''' form to close, so this form stays usable meanwhile.
    ''' </summary>
    Private Sub btHilfe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHilfe.Click
        frmHelp6x6.Show()
    End Sub
End Class
