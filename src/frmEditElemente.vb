''' <summary>
''' Edits the records of the shared table arrEl one row at a time and writes the whole table back to
''' Elemente.csv in the application folder. The row number lives in cb0.Text, and every change to
''' that text reloads fields 1–26 into txt1–txt26. The navigation buttons only rewrite that text and
''' leave the loading to the TextChanged handler. Key handlers on the 26 boxes keep pipes and Enter
''' out and show btDSSpeichern after an edit. Saving copies the boxes into the current row, strips
''' pipes and line breaks, and rewrites rows 0 to 118 as pipe-separated lines.
''' </summary>
Public Class frmEditElemente
    Private Sub frmEditElemente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the text actually changes, this assignment already raises TextChanged and loads row
        ' 1. The explicit copies below make sure the boxes are filled even when cb0 already showed
        ' "1".
        cb0.Text = "1"
        txt1.Text = arrEl(1, 1)
        txt2.Text = arrEl(1, 2)
        txt3.Text = arrEl(1, 3)
        txt4.Text = arrEl(1, 4)
        txt5.Text = arrEl(1, 5)
        txt6.Text = arrEl(1, 6)
        txt7.Text = arrEl(1, 7)
        txt8.Text = arrEl(1, 8)
        txt9.Text = arrEl(1, 9)
        txt10.Text = arrEl(1, 10)
        txt11.Text = arrEl(1, 11)
        txt12.Text = arrEl(1, 12)
        txt13.Text = arrEl(1, 13)
        txt14.Text = arrEl(1, 14)
        txt15.Text = arrEl(1, 15)
        txt16.Text = arrEl(1, 16)
        txt17.Text = arrEl(1, 17)
        txt18.Text = arrEl(1, 18)
        txt19.Text = arrEl(1, 19)
        txt20.Text = arrEl(1, 20)
        txt21.Text = arrEl(1, 21)
        txt22.Text = arrEl(1, 22)
        txt23.Text = arrEl(1, 23)
        txt24.Text = arrEl(1, 24)
        txt25.Text = arrEl(1, 25)
        txt26.Text = arrEl(1, 26)
    End Sub
    ''' <summary>
    ''' Loads row CInt(cb0.Text) into the boxes and hides the save button, so an edit that was not
    ''' saved is dropped on switching rows. Any failure jumps to L0 and falls back to row 1.
    ''' </summary>
    Private Sub cb0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb0.SelectedIndexChanged
        ' Covers several cases: a non-numeric or empty text where CInt throws, and a negative
        ' number where the arrEl index fails. For example, "-3" passes the > 118 test, fails on
        ' the first read and ends at row 1. "0" passes and shows row 0.
        On Error GoTo L0
        ' 118 is the highest row this form navigates to or saves. Larger numbers are sent to the
        ' fallback without touching arrEl.
        If CInt(cb0.Text) > 118 Then
            GoTo L0
        End If
        btDSSpeichern.Visible = False
        txt1.Text = arrEl(CInt(cb0.Text), 1)
        txt2.Text = arrEl(CInt(cb0.Text), 2)
        txt3.Text = arrEl(CInt(cb0.Text), 3)
        txt4.Text = arrEl(CInt(cb0.Text), 4)
        txt5.Text = arrEl(CInt(cb0.Text), 5)
        txt6.Text = arrEl(CInt(cb0.Text), 6)
        txt7.Text = arrEl(CInt(cb0.Text), 7)
        txt8.Text = arrEl(CInt(cb0.Text), 8)
        txt9.Text = arrEl(CInt(cb0.Text), 9)
        txt10.Text = arrEl(CInt(cb0.Text), 10)
        txt11.Text = arrEl(CInt(cb0.Text), 11)
        txt12.Text = arrEl(CInt(cb0.Text), 12)
        txt13.Text = arrEl(CInt(cb0.Text), 13)
        txt14.Text = arrEl(CInt(cb0.Text), 14)
        txt15.Text = arrEl(CInt(cb0.Text), 15)
        txt16.Text = arrEl(CInt(cb0.Text), 16)
        txt17.Text = arrEl(CInt(cb0.Text), 17)
        txt18.Text = arrEl(CInt(cb0.Text), 18)
        txt19.Text = arrEl(CInt(cb0.Text), 19)
        txt20.Text = arrEl(CInt(cb0.Text), 20)
        txt21.Text = arrEl(CInt(cb0.Text), 21)
        txt22.Text = arrEl(CInt(cb0.Text), 22)
        txt23.Text = arrEl(CInt(cb0.Text), 23)
        txt24.Text = arrEl(CInt(cb0.Text), 24)
        txt25.Text = arrEl(CInt(cb0.Text), 25)
        txt26.Text = arrEl(CInt(cb0.Text), 26)
        ' Stops here on success so the fallback below runs only after an error or an out-of-range
        ' number.
        Exit Sub
L0:
        ' Setting the text raises TextChanged again, which re-enters this handler and loads row 1.
        cb0.Text = "1"
    End Sub
    ''' <summary>
    ''' Each text change reloads, including typing in the combo box. Entering "12" loads row 1 after
    ''' the first key and row 12 after the second.
    ''' </summary>
    Private Sub cb0_TextChanged(sender As Object, e As EventArgs) Handles cb0.TextChanged
        cb0_SelectedIndexChanged(sender, e)
        btDSSpeichern.Visible = False
    End Sub
    ''' <summary>
    ''' Jumps to the first row; the reload happens through cb0_TextChanged.
    ''' </summary>
    Private Sub btED_Click(sender As Object, e As EventArgs) Handles btED.Click
        cb0.Text = "1"
        btDSSpeichern.Visible = False
    End Sub
    ''' <summary>
    ''' Steps back one row. The reload comes from the TextChanged event that the new text raises.
    ''' </summary>
    Private Sub btVD_Click(sender As Object, e As EventArgs) Handles btVD.Click
        ' Compares text, not numbers, so only the exact string "1" is stopped here. From "0", the
        ' step gives "-1", which the load handler turns back into row 1.
        If cb0.Text = "1" Then
            MsgBox("Sie sind im 1. Datenstz.")
            Exit Sub
        End If
        cb0.Text = CStr(CInt(cb0.Text) - 1)
        btDSSpeichern.Visible = False
    End Sub
    ''' <summary>
    ''' Steps forward one row, again loading through TextChanged.
    ''' </summary>
    Private Sub btND_Click(sender As Object, e As EventArgs) Handles btND.Click
        ' Row 118 is the upper end. Stepping from "117" gives "118", and the next press shows the
        ' message instead.
        If cb0.Text = "118" Then
            MsgBox("Sie sind im letzten Datenstz.")
            Exit Sub
        End If
        cb0.Text = CStr(CInt(cb0.Text) + 1)
        btDSSpeichern.Visible = False
    End Sub
    ''' <summary>
    ''' Jumps to row 118, the last row written by the save loop.
    ''' </summary>
    Private Sub btLD_Click(sender As Object, e As EventArgs) Handles btLD.Click
        cb0.Text = "118"
        btDSSpeichern.Visible = False
    End Sub
    ''' <summary>
    ''' Commits the boxes to the current row, then overwrites the whole file from arrEl. Other rows
    ''' are written as they are in memory.
    ''' </summary>
    Private Sub btDSSpeichern_Click(sender As Object, e As EventArgs) Handles btDSSpeichern.Click
        Dim wz As String = ""
        ' Resolves to Elemente.csv beside the executable, the same file the full table is written
        ' to below.
        Dim text As String = My.Application.Info.DirectoryPath & "\Elemente.csv"
        ' Taken from the combo text at the moment of saving. The button is hidden whenever the row
        ' changes, so this is the row the edits were made in.
        Dim nummer As Integer = CInt(cb0.Text)
        arrEl(nummer, 1) = txt1.Text
        arrEl(nummer, 2) = txt2.Text
        arrEl(nummer, 3) = txt3.Text
        arrEl(nummer, 4) = txt4.Text
        arrEl(nummer, 5) = txt5.Text
        arrEl(nummer, 6) = txt6.Text
        arrEl(nummer, 7) = txt7.Text
        arrEl(nummer, 8) = txt8.Text
        arrEl(nummer, 9) = txt9.Text
        arrEl(nummer, 10) = txt10.Text
        arrEl(nummer, 11) = txt11.Text
        arrEl(nummer, 12) = txt12.Text
        arrEl(nummer, 13) = txt13.Text
        arrEl(nummer, 14) = txt14.Text
        arrEl(nummer, 15) = txt15.Text
        arrEl(nummer, 16) = txt16.Text
        arrEl(nummer, 17) = txt17.Text
        arrEl(nummer, 18) = txt18.Text
        arrEl(nummer, 19) = txt19.Text
        arrEl(nummer, 20) = txt20.Text
        arrEl(nummer, 21) = txt21.Text
        arrEl(nummer, 22) = txt22.Text
        arrEl(nummer, 23) = txt23.Text
        arrEl(nummer, 24) = txt24.Text
        arrEl(nummer, 25) = txt25.Text
        arrEl(nummer, 26) = txt26.Text
        ' Pasted text bypasses the KeyPress filters, so pipes and line breaks are removed here.
        ' Otherwise they would split a field or a line in the file. For example, "Fe|x" plus a
        ' line break is stored as "Fex".
        For k As Integer = 1 To 26
            arrEl(nummer, k) = Replace(Replace(Replace(CStr(arrEl(nummer, k)), "|", ""), vbCr, ""), vbLf, "")
        Next
        ' A StreamWriter created from a path alone replaces any existing file rather than
        ' appending to it.
        Using objWriter As New System.IO.StreamWriter(text)
            ' Writes 119 lines, one per row from 0 to 118. Row 0 is written even though the
            ' navigation buttons never go below row 1.
            For i As Integer = 0 To 118
                ' Each line holds 27 fields, 0 to 26, joined by 26 pipes. Column 0 is written back
                ' as read and is never edited on this form, and an empty field leaves two adjacent
                ' pipes.
                wz = arrEl(i, 0) & "|" & arrEl(i, 1) & "|" & arrEl(i, 2) & "|" & arrEl(i, 3) & "|" & arrEl(i, 4) & "|" & arrEl(i, 5) & "|" & arrEl(i, 6) & "|" & arrEl(i, 7) & "|" & arrEl(i, 8) & "|" & arrEl(i, 9) & "|" & arrEl(i, 10) & "|" & arrEl(i, 11) & "|" & arrEl(i, 12) & "|" & arrEl(i, 13) & "|" & arrEl(i, 14) & "|" & arrEl(i, 15) & "|" & arrEl(i, 16) & "|" & arrEl(i, 17) & "|" & arrEl(i, 18) & "|" & arrEl(i, 19) & "|" & arrEl(i, 20) & "|" & arrEl(i, 21) & "|" & arrEl(i, 22) & "|" & arrEl(i, 23) & "|" & arrEl(i, 24) & "|" & arrEl(i, 25) & "|" & arrEl(i, 26)
                objWriter.WriteLine(wz)
            Next
            objWriter.Close()
        End Using
        ' Hidden again so the button only reappears after a further edit.
        btDSSpeichern.Visible = False
    End Sub
    ''' <summary>
    ''' Enter and the pipe are swallowed by replacing the character with Chr(0), so neither reaches
    ''' the text box. Any other key, Backspace included, counts as an edit and reveals the save
    ''' button. The same pattern repeats for txt2 to txt26.
    ''' </summary>
    Private Sub txt1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt1.KeyPress
        If e.KeyChar.ToString = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt2.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt3.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt4.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt5.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt6.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt7.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt8_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt8.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt9_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt9.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt10_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt10.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt11_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt11.KeyPress
        If e.KeyChar.ToString = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt12_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt12.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt13_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt13.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt14_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt14.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt15_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt15.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt16_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt16.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt17_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt17.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt18_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt18.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt19_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt19.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt20_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt20.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt21_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt21.KeyPress
        If e.KeyChar.ToString = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt22_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt22.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt23_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt23.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt24_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt24.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt25_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt25.KeyPress
        ' In this box a suppressed key also copies the current text into a local variable that is
        ' not read again.
        Dim wz As String
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
            wz = txt25.Text
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    Private Sub txt26_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt26.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = "|" Then
            e.KeyChar = Chr(0)
        Else
            btDSSpeichern.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Delete does not raise KeyPress, so this shared KeyDown handler covers it for all 26 boxes
    ''' and still reveals the save button.
    ''' </summary>
    Private Sub txt_KeyDown(sender As Object, e As KeyEventArgs) Handles txt1.KeyDown, txt2.KeyDown, txt3.KeyDown, txt4.KeyDown, txt5.KeyDown, txt6.KeyDown, txt7.KeyDown, txt8.KeyDown, txt9.KeyDown, txt10.KeyDown, txt11.KeyDown, txt12.KeyDown, txt13.KeyDown, txt14.KeyDown, txt15.KeyDown, txt16.KeyDown, txt17.KeyDown, txt18.KeyDown, txt19.KeyDown, txt20.KeyDown, txt21.KeyDown, txt22.KeyDown, txt23.KeyDown, txt24.KeyDown, txt25.KeyDown, txt26.KeyDown
        If e.KeyCode = Keys.Delete Then
            btDSSpeichern.Visible = True
        End If
    End Sub

End Class
