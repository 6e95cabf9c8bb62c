' Restricts keyboard input in seven text boxes of the form (txtA31 to txtA36 and txtA41) to signed
' decimal numbers that use a comma as the separator. Each box has its own KeyPress handler, bound
' through Handles, and all seven handlers run the same logic. A handler reads only its own box's
' Text and caret, and no handler shares state with another. It checks the typed character against
' the text already in the box, then rewrites or drops it by replacing e.KeyChar; in one case it
' writes the Text itself. A rule change has to be copied into all seven handlers to keep the boxes
' behaving alike.
Partial Public Class frmLinGS6x6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filters one keystroke for txtA31 before the text box inserts it. The character becomes a
    ''' code that is adjusted or set to 0 step by step and then written back to e.KeyChar, where 0
    ''' marks a dropped key. Every check reads txtA31.Text as it was before this key, so the rules
    ''' test whether a character is present anywhere in the text, not where the caret is.
    ''' </summary>
    Private Sub txtA31_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles txtA31.KeyPress
        Dim asciiZahl As Integer
        asciiZahl = Asc(e.KeyChar)
        ' Codes 3 and 22 are the control characters that Ctrl+C and Ctrl+V produce. They are
        ' returned unchanged so copy and paste keep working, which also means pasted text skips
        ' every rule below.
        If asciiZahl = 3 Or asciiZahl = 22 Then
            e.KeyChar = Chr(asciiZahl)
        Else
            ' A period (46) is turned into a comma (44), so both keys give the same decimal
            ' separator; for example '.' typed after "3" gives "3,".
            If asciiZahl = 46 Then
                asciiZahl = 44
            End If
            ' Only one comma per box: a second one, from either key, becomes 0. Because asciiZahl
            ' is already 0 here, the empty-text check below cannot also fire for the same key.
            If InStr(1, txtA31.Text, ",") > 0 And asciiZahl = 44 Then
                asciiZahl = 0
            End If
            ' A comma typed into an empty box writes "0," itself and drops the key, then moves the
            ' caret to the end so the next digit follows the comma; typing '.' then '5' into an
            ' empty box gives "0,5".
            If txtA31.Text = "" And asciiZahl = 44 Then
                txtA31.Text = "0,"
                txtA31.SelectionStart = Len(txtA31.Text)
                asciiZahl = 0
            End If
            ' Backspace on a non-empty box moves the caret to the end and leaves the key as code
            ' 8, so the deletion happens at the end of the text rather than at the caret. On an
            ' empty box, backspace goes to the Else branch and is dropped by Case Else.
            If asciiZahl = 8 And txtA31.Text <> "" Then
                txtA31.SelectionStart = Len(txtA31.Text)
            Else
                ' At most one sign per box: a minus is refused if a minus or a plus is already
                ' present, and the next check does the same for a plus.
                If (InStr(1, txtA31.Text, "-") > 0 Or InStr(1, txtA31.Text, "+") > 0) And asciiZahl = 45 Then
                    asciiZahl = 0
                End If
                If (InStr(1, txtA31.Text, "+") > 0 Or InStr(1, txtA31.Text, "-") > 0) And asciiZahl = 43 Then
                    asciiZahl = 0
                End If
                ' Whitelist of digits, comma, minus and plus. Select Case runs only the first Case
                ' that matches, and the empty branches leave asciiZahl unchanged. Anything else,
                ' including a 0 set by an earlier step, goes to Case Else and stays 0.
                Select Case Chr(asciiZahl)
                    Case "0"
                        asciiZahl = asciiZahl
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
                    ' Letters, spaces and other symbols end up here; for example 'a' (97) becomes
                    ' 0.
                    Case Else
                        asciiZahl = 0
                End Select
                ' Writing the result back is what applies the filter: the text box inserts a kept
                ' or rewritten code, and 0 is the value these handlers use to drop the key.
                e.KeyChar = Chr(asciiZahl)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same filter as the txtA31 handler, applied to txtA32; a change to the rules must be made the
    ''' same way in all seven handlers.
    ''' </summary>
    Private Sub txtA32_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles txtA32.KeyPress
        Dim asciiZahl As Integer
        asciiZahl = Asc(e.KeyChar)
        If asciiZahl = 3 Or asciiZahl = 22 Then
            e.KeyChar = Chr(asciiZahl)
        Else
            If asciiZahl = 46 Then
                asciiZahl = 44
            End If
            If InStr(1, txtA32.Text, ",") > 0 And asciiZahl = 44 Then
                asciiZahl = 0
            End If
            If txtA32.Text = "" And asciiZahl = 44 Then
                ' Within this handler, the only direct write to Text is here; everywhere else the
                ' box changes only through the returned KeyChar.
                txtA32.Text = "0,"
                txtA32.SelectionStart = Len(txtA32.Text)
                asciiZahl = 0
            End If
            If asciiZahl = 8 And txtA32.Text <> "" Then
                txtA32.SelectionStart = Len(txtA32.Text)
            Else
                If (InStr(1, txtA32.Text, "-") > 0 Or InStr(1, txtA32.Text, "+") > 0) And asciiZahl = 45 Then
                    asciiZahl = 0
                End If
                If (InStr(1, txtA32.Text, "+") > 0 Or InStr(1, txtA32.Text, "-") > 0) And asciiZahl = 43 Then
                    asciiZahl = 0
                End If
                Select Case Chr(asciiZahl)
                    Case "0"
                        asciiZahl = asciiZahl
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
                        asciiZahl = 0
                End Select
                e.KeyChar = Chr(asciiZahl)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same filter for txtA33: period becomes comma, one comma, one sign, digits only, with copy
    ''' and paste passed through.
    ''' </summary>
    Private Sub txtA33_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles txtA33.KeyPress
        Dim asciiZahl As Integer
        asciiZahl = Asc(e.KeyChar)
        If asciiZahl = 3 Or asciiZahl = 22 Then
            e.KeyChar = Chr(asciiZahl)
        Else
            If asciiZahl = 46 Then
                asciiZahl = 44
            End If
            If InStr(1, txtA33.Text, ",") > 0 And asciiZahl = 44 Then
                asciiZahl = 0
            End If
            If txtA33.Text = "" And asciiZahl = 44 Then
                txtA33.Text = "0,"
                txtA33.SelectionStart = Len(txtA33.Text)
                asciiZahl = 0
            End If
            ' As in the other handlers, backspace keeps its code 8 and acts at the end of the
            ' text, since the caret is moved there first.
            If asciiZahl = 8 And txtA33.Text <> "" Then
                txtA33.SelectionStart = Len(txtA33.Text)
            Else
                If (InStr(1, txtA33.Text, "-") > 0 Or InStr(1, txtA33.Text, "+") > 0) And asciiZahl = 45 Then
                    asciiZahl = 0
                End If
                If (InStr(1, txtA33.Text, "+") > 0 Or InStr(1, txtA33.Text, "-") > 0) And asciiZahl = 43 Then
                    asciiZahl = 0
                End If
                Select Case Chr(asciiZahl)
                    Case "0"
                        asciiZahl = asciiZahl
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
                        asciiZahl = 0
                End Select
                e.KeyChar = Chr(asciiZahl)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same filter for txtA34, reading only txtA34's own text and caret.
    ''' </summary>
    Private Sub txtA34_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles txtA34.KeyPress
        Dim asciiZahl As Integer
        asciiZahl = Asc(e.KeyChar)
        If asciiZahl = 3 Or asciiZahl = 22 Then
            e.KeyChar = Chr(asciiZahl)
        Else
            If asciiZahl = 46 Then
                asciiZahl = 44
            End If
            If InStr(1, txtA34.Text, ",") > 0 And asciiZahl = 44 Then
                asciiZahl = 0
            End If
            If txtA34.Text = "" And asciiZahl = 44 Then
                txtA34.Text = "0,"
                txtA34.SelectionStart = Len(txtA34.Text)
                asciiZahl = 0
            End If
            If asciiZahl = 8 And txtA34.Text <> "" Then
                txtA34.SelectionStart = Len(txtA34.Text)
            Else
                If (InStr(1, txtA34.Text, "-") > 0 Or InStr(1, txtA34.Text, "+") > 0) And asciiZahl = 45 Then
                    asciiZahl = 0
                End If
                If (InStr(1, txtA34.Text, "+") > 0 Or InStr(1, txtA34.Text, "-") > 0) And asciiZahl = 43 Then
                    asciiZahl = 0
                End If
                Select Case Chr(asciiZahl)
                    Case "0"
                        asciiZahl = asciiZahl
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
                        asciiZahl = 0
                End Select
                e.KeyChar = Chr(asciiZahl)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same filter for txtA35; the order of the checks matters, because each one sees the code the
    ''' earlier steps may already have changed.
    ''' </summary>
    Private Sub txtA35_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles txtA35.KeyPress
        Dim asciiZahl As Integer
        asciiZahl = Asc(e.KeyChar)
        If asciiZahl = 3 Or asciiZahl = 22 Then
            e.KeyChar = Chr(asciiZahl)
        Else
            If asciiZahl = 46 Then
                asciiZahl = 44
            End If
            If InStr(1, txtA35.Text, ",") > 0 And asciiZahl = 44 Then
                asciiZahl = 0
            End If
            If txtA35.Text = "" And asciiZahl = 44 Then
                txtA35.Text = "0,"
                txtA35.SelectionStart = Len(txtA35.Text)
                asciiZahl = 0
            End If
            If asciiZahl = 8 And txtA35.Text <> "" Then
                txtA35.SelectionStart = Len(txtA35.Text)
            Else
                If (InStr(1, txtA35.Text, "-") > 0 Or InStr(1, txtA35.Text, "+") > 0) And asciiZahl = 45 Then
                    asciiZahl = 0
                End If
                If (InStr(1, txtA35.Text, "+") > 0 Or InStr(1, txtA35.Text, "-") > 0) And asciiZahl = 43 Then
                    asciiZahl = 0
                End If
                Select Case Chr(asciiZahl)
                    Case "0"
                        asciiZahl = asciiZahl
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
                        asciiZahl = 0
                End Select
                e.KeyChar = Chr(asciiZahl)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same filter for txtA36, the last of the six boxes txtA31 to txtA36.
    ''' </summary>
    Private Sub txtA36_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles txtA36.KeyPress
        Dim asciiZahl As Integer
        asciiZahl = Asc(e.KeyChar)
        If asciiZahl = 3 Or asciiZahl = 22 Then
            e.KeyChar = Chr(asciiZahl)
        Else
            If asciiZahl = 46 Then
                asciiZahl = 44
            End If
            If InStr(1, txtA36.Text, ",") > 0 And asciiZahl = 44 Then
                asciiZahl = 0
            End If
            If txtA36.Text = "" And asciiZahl = 44 Then
                txtA36.Text = "0,"
                txtA36.SelectionStart = Len(txtA36.Text)
                asciiZahl = 0
            End If
            If asciiZahl = 8 And txtA36.Text <> "" Then
                txtA36.SelectionStart = Len(txtA36.Text)
            Else
                If (InStr(1, txtA36.Text, "-") > 0 Or InStr(1, txtA36.Text, "+") > 0) And asciiZahl = 45 Then
                    asciiZahl = 0
                End If
                If (InStr(1, txtA36.Text, "+") > 0 Or InStr(1, txtA36.Text, "-") > 0) And asciiZahl = 43 Then
                    asciiZahl = 0
                End If
                Select Case Chr(asciiZahl)
                    Case "0"
                        asciiZahl = asciiZahl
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
                        asciiZahl = 0
                End Select
                e.KeyChar = Chr(asciiZahl)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same filter for txtA41, the only box outside the txtA31 to txtA36 run that this form filters
    ''' this way.
    ''' </summary>
    Private Sub txtA41_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles txtA41.KeyPress
        Dim asciiZahl As Integer
        asciiZahl = Asc(e.KeyChar)
        If asciiZahl = 3 Or asciiZahl = 22 Then
            e.KeyChar = Chr(asciiZahl)
        Else
            If asciiZahl = 46 Then
                asciiZahl = 44
            End If
            If InStr(1, txtA41.Text, ",") > 0 And asciiZahl = 44 Then
                asciiZahl = 0
            End If
            If txtA41.Text = "" And asciiZahl = 44 Then
                txtA41.Text = "0,"
                txtA41.SelectionStart = Len(txtA41.Text)
                asciiZahl = 0
            End If
            If asciiZahl = 8 And txtA41.Text <> "" Then
                txtA41.SelectionStart = Len(txtA41.Text)
            Else
                If (InStr(1, txtA41.Text, "-") > 0 Or InStr(1, txtA41.Text, "+") > 0) And asciiZahl = 45 Then
                    asciiZahl = 0
                End If
                ' A plus is refused when either sign is already in the text, matching the minus
                ' rule just above.
                If (InStr(1, txtA41.Text, "+") > 0 Or InStr(1, txtA41.Text, "-") > 0) And asciiZahl = 43 Then
                    asciiZahl = 0
                End If
                Select Case Chr(asciiZahl)
                    Case "0"
                        asciiZahl = asciiZahl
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
                        asciiZahl = 0
                End Select
                ' A key reduced to 0 by any earlier step is dropped here; a kept digit, comma or
                ' sign is inserted at the caret.
                e.KeyChar = Chr(asciiZahl)
            End If
        End If
    End Sub

End Class
