' Filters keyboard input for seven text boxes on the form so that each one takes only a number
' made of digits, at most one sign character and at most one decimal comma. Every KeyPress handler
' looks at the typed character and at the current Text of its own box. It then passes the
' character, converts it, or replaces it with code 0. The handlers share no state and touch only
' their own box, but all seven apply the same rules in the same order, so a change to the rules
' has to be repeated in each of them.
Partial Public Class frmLinGS6x6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs before the typed character reaches txtA53, so every test below sees the text as it was
    ''' before this key. The result is the possibly replaced e.KeyChar and, in two cases, a direct
    ''' change to Text or SelectionStart.
    ''' </summary>
    Private Sub txtA53_KeyPress1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtA53.KeyPress
        Dim iASCII As Integer
        Dim sZeichen As String

        iASCII = Asc(e.KeyChar)

        ' Codes 3 and 22 are what Ctrl+C and Ctrl+V deliver in KeyPress. They are handed back
        ' unchanged so copy and paste keep working, and none of the digit, sign or separator rules
        ' below apply to them.
        If iASCII = 3 Or iASCII = 22 Then
            e.KeyChar = Chr(iASCII)
        Else
            ' A period is turned into a comma before any other check, so both keys act as the
            ' decimal separator; for example typing 1, 2, period and 5 yields 12,5.
            If iASCII = 46 Then iASCII = 44
            ' A second separator is dropped: with 12,5 in the box, another comma or period becomes
            ' code 0. Because the code then no longer equals 44, the empty-box step below cannot
            ' also fire for the same key.
            If InStr(1, txtA53.Text, ",") > 0 And iASCII = 44 Then
                iASCII = 0
            End If
            ' A separator typed into an empty box is not inserted as it is. The text is set to 0
            ' followed by a comma, and the caret is moved to the end so the next digit follows the
            ' comma, giving 0,75 rather than ,75.
            If txtA53.Text = "" And iASCII = 44 Then
                txtA53.Text = "0" & ","
                txtA53.SelectionStart = Len(txtA53.Text)
                iASCII = 0
            End If
            ' Backspace on a non-empty box first moves the caret to the end, so the box removes
            ' the last character rather than the one before the former caret; the key itself stays
            ' 8. On an empty box, backspace goes to the Else branch, where code 8 is not in the
            ' allowed list and is discarded.
            If iASCII = 8 And txtA53.Text <> "" Then
                txtA53.SelectionStart = Len(txtA53.Text)
            Else
                ' Only one sign character is kept in total: a minus is dropped if the text already
                ' holds a minus or a plus, so with -4 in the box a further minus becomes code 0.
                If (InStr(1, txtA53.Text, "-") > 0 Or InStr(1, txtA53.Text, "+") > 0) And iASCII = 45 Then
                    iASCII = 0
                End If
                ' Same rule for plus: with +4 or -4 already present, another plus is discarded.
                If (InStr(1, txtA53.Text, "+") > 0 Or InStr(1, txtA53.Text, "-") > 0) And iASCII = 43 Then
                    iASCII = 0
                End If
                sZeichen = Chr(iASCII)
                ' Whitelist: digits, comma, minus and plus keep their code. Every other character,
                ' including letters, spaces and any code 0 set above, ends as code 0.
                Select Case sZeichen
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
                        iASCII = 0
                End Select
                ' Writing the code back is how the handler accepts or rejects the key; code 0
                ' stands for every rejection made above.
                e.KeyChar = Chr(iASCII)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rules, in the same order, as the txtA53 handler, applied to txtA54. Example: with 3,1
    ''' in txtA54, a typed period becomes a comma and is then rejected because a comma is already
    ''' there.
    ''' </summary>
    Private Sub txtA54_KeyPress1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtA54.KeyPress
        Dim iASCII As Integer
        Dim sZeichen As String

        iASCII = Asc(e.KeyChar)

        If iASCII = 3 Or iASCII = 22 Then
            e.KeyChar = Chr(iASCII)
        Else
            If iASCII = 46 Then iASCII = 44
            If InStr(1, txtA54.Text, ",") > 0 And iASCII = 44 Then
                iASCII = 0
            End If
            ' An empty txtA54 that receives a comma or period is set to 0 plus a comma, and the
            ' key itself is swallowed.
            If txtA54.Text = "" And iASCII = 44 Then
                txtA54.Text = "0" & ","
                txtA54.SelectionStart = Len(txtA54.Text)
                iASCII = 0
            End If
            If iASCII = 8 And txtA54.Text <> "" Then
                txtA54.SelectionStart = Len(txtA54.Text)
            Else
                If (InStr(1, txtA54.Text, "-") > 0 Or InStr(1, txtA54.Text, "+") > 0) And iASCII = 45 Then
                    iASCII = 0
                End If
                If (InStr(1, txtA54.Text, "+") > 0 Or InStr(1, txtA54.Text, "-") > 0) And iASCII = 43 Then
                    iASCII = 0
                End If
                sZeichen = Chr(iASCII)
                Select Case sZeichen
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
                        iASCII = 0
                End Select
                e.KeyChar = Chr(iASCII)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same filter for txtA55. Example: with the box empty, Backspace skips the caret step, Chr(8)
    ''' lands in Case Else and is discarded.
    ''' </summary>
    Private Sub txtA55_KeyPress1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtA55.KeyPress
        Dim iASCII As Integer
        Dim sZeichen As String

        iASCII = Asc(e.KeyChar)

        If iASCII = 3 Or iASCII = 22 Then
            e.KeyChar = Chr(iASCII)
        Else
            If iASCII = 46 Then iASCII = 44
            If InStr(1, txtA55.Text, ",") > 0 And iASCII = 44 Then
                iASCII = 0
            End If
            If txtA55.Text = "" And iASCII = 44 Then
                txtA55.Text = "0" & ","
                txtA55.SelectionStart = Len(txtA55.Text)
                iASCII = 0
            End If
            If iASCII = 8 And txtA55.Text <> "" Then
                txtA55.SelectionStart = Len(txtA55.Text)
            Else
                ' With +2 in txtA55, a minus is refused here even though the box holds no minus,
                ' since either sign blocks the other.
                If (InStr(1, txtA55.Text, "-") > 0 Or InStr(1, txtA55.Text, "+") > 0) And iASCII = 45 Then
                    iASCII = 0
                End If
                If (InStr(1, txtA55.Text, "+") > 0 Or InStr(1, txtA55.Text, "-") > 0) And iASCII = 43 Then
                    iASCII = 0
                End If
                sZeichen = Chr(iASCII)
                Select Case sZeichen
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
                        iASCII = 0
                End Select
                e.KeyChar = Chr(iASCII)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same filter for txtA56. Example: with 7 in the box and minus pressed, no sign is present
    ''' yet, so the minus passes the sign checks and the whitelist and is inserted.
    ''' </summary>
    Private Sub txtA56_KeyPress1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtA56.KeyPress
        Dim iASCII As Integer
        Dim sZeichen As String

        iASCII = Asc(e.KeyChar)

        If iASCII = 3 Or iASCII = 22 Then
            e.KeyChar = Chr(iASCII)
        Else
            If iASCII = 46 Then iASCII = 44
            If InStr(1, txtA56.Text, ",") > 0 And iASCII = 44 Then
                iASCII = 0
            End If
            If txtA56.Text = "" And iASCII = 44 Then
                txtA56.Text = "0" & ","
                txtA56.SelectionStart = Len(txtA56.Text)
                iASCII = 0
            End If
            If iASCII = 8 And txtA56.Text <> "" Then
                txtA56.SelectionStart = Len(txtA56.Text)
            Else
                If (InStr(1, txtA56.Text, "-") > 0 Or InStr(1, txtA56.Text, "+") > 0) And iASCII = 45 Then
                    iASCII = 0
                End If
                If (InStr(1, txtA56.Text, "+") > 0 Or InStr(1, txtA56.Text, "-") > 0) And iASCII = 43 Then
                    iASCII = 0
                End If
                sZeichen = Chr(iASCII)
                Select Case sZeichen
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
                        iASCII = 0
                End Select
                e.KeyChar = Chr(iASCII)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same filter for txtB1. Like the A boxes, it reads and writes only its own control, so the
    ''' boxes can be filled in any order.
    ''' </summary>
    Private Sub txtB1_KeyPress1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtB1.KeyPress
        Dim iASCII As Integer
        Dim sZeichen As String

        iASCII = Asc(e.KeyChar)

        If iASCII = 3 Or iASCII = 22 Then
            e.KeyChar = Chr(iASCII)
        Else
            ' As in every handler here, the period-to-comma step must stay ahead of the comma
            ' checks, or a period would bypass them and be rejected by the whitelist instead.
            If iASCII = 46 Then iASCII = 44
            If InStr(1, txtB1.Text, ",") > 0 And iASCII = 44 Then
                iASCII = 0
            End If
            If txtB1.Text = "" And iASCII = 44 Then
                txtB1.Text = "0" & ","
                txtB1.SelectionStart = Len(txtB1.Text)
                iASCII = 0
            End If
            If iASCII = 8 And txtB1.Text <> "" Then
                txtB1.SelectionStart = Len(txtB1.Text)
            Else
                If (InStr(1, txtB1.Text, "-") > 0 Or InStr(1, txtB1.Text, "+") > 0) And iASCII = 45 Then
                    iASCII = 0
                End If
                If (InStr(1, txtB1.Text, "+") > 0 Or InStr(1, txtB1.Text, "-") > 0) And iASCII = 43 Then
                    iASCII = 0
                End If
                sZeichen = Chr(iASCII)
                Select Case sZeichen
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
                        iASCII = 0
                End Select
                e.KeyChar = Chr(iASCII)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same filter for txtB2. Example: with 12 in the box and x pressed, no conversion applies, x
    ''' is not in the whitelist and becomes code 0.
    ''' </summary>
    Private Sub txtB2_KeyPress1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtB2.KeyPress
        Dim iASCII As Integer
        Dim sZeichen As String

        iASCII = Asc(e.KeyChar)

        If iASCII = 3 Or iASCII = 22 Then
            e.KeyChar = Chr(iASCII)
        Else
            If iASCII = 46 Then iASCII = 44
            If InStr(1, txtB2.Text, ",") > 0 And iASCII = 44 Then
                iASCII = 0
            End If
            If txtB2.Text = "" And iASCII = 44 Then
                txtB2.Text = "0" & ","
                txtB2.SelectionStart = Len(txtB2.Text)
                iASCII = 0
            End If
            If iASCII = 8 And txtB2.Text <> "" Then
                txtB2.SelectionStart = Len(txtB2.Text)
            Else
                If (InStr(1, txtB2.Text, "-") > 0 Or InStr(1, txtB2.Text, "+") > 0) And iASCII = 45 Then
                    iASCII = 0
                End If
                If (InStr(1, txtB2.Text, "+") > 0 Or InStr(1, txtB2.Text, "-") > 0) And iASCII = 43 Then
                    iASCII = 0
                End If
                sZeichen = Chr(iASCII)
                Select Case sZeichen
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
                        iASCII = 0
                End Select
                e.KeyChar = Chr(iASCII)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Last copy of the filter, for txtB3. Example: 5,2 in the box, no selection, caret at the
    ''' start, Backspace pressed: the caret jumps to the end and the 2 is deleted, leaving 5 and the
    ''' comma.
    ''' </summary>
    Private Sub txtB3_KeyPress1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtB3.KeyPress
        Dim iASCII As Integer
        Dim sZeichen As String

        iASCII = Asc(e.KeyChar)

        If iASCII = 3 Or iASCII = 22 Then
            e.KeyChar = Chr(iASCII)
        Else
            If iASCII = 46 Then iASCII = 44
            If InStr(1, txtB3.Text, ",") > 0 And iASCII = 44 Then
                iASCII = 0
            End If
            If txtB3.Text = "" And iASCII = 44 Then
                txtB3.Text = "0" & ","
                txtB3.SelectionStart = Len(txtB3.Text)
                iASCII = 0
            End If
            If iASCII = 8 And txtB3.Text <> "" Then
                txtB3.SelectionStart = Len(txtB3.Text)
            Else
                If (InStr(1, txtB3.Text, "-") > 0 Or InStr(1, txtB3.Text, "+") > 0) And iASCII = 45 Then
                    iASCII = 0
                End If
                ' With -8 in txtB3, a plus is discarded here, so the box never holds two sign
                ' characters typed from the keyboard.
                If (InStr(1, txtB3.Text, "+") > 0 Or InStr(1, txtB3.Text, "-") > 0) And iASCII = 43 Then
                    iASCII = 0
                End If
                sZeichen = Chr(iASCII)
                Select Case sZeichen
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
                        iASCII = 0
                End Select
                ' An accepted digit, comma or sign keeps its own code here and is inserted by the
                ' box at the caret.
                e.KeyChar = Chr(iASCII)
            End If
        End If
    End Sub

End Class
