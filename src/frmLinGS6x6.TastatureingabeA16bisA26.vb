' Filters the keystrokes of seven numeric text boxes so that each accepts only digits, one decimal
' comma and one sign. Every handler copies the key code into KeyAscii and runs it through the same
' chain of rules. Ctrl+V and Ctrl+C pass at once, and a period becomes a comma. A second comma or
' a second sign is zeroed, and a comma typed into an empty box prefills "0,". Backspace passes on
' a non-empty box, and any other character is zeroed. The result is written back to e.KeyChar. The
' handlers share no state; each reads only its own box's text.
Partial Public Class frmLinGS6x6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles txtA16. The key code is read once into KeyAscii, and each rule edits it in turn, so
    ''' a later rule sees the result of earlier ones, e.g. the comma checks also catch a typed
    ''' period.
    ''' </summary>
    Private Sub txta16_KeyPress1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtA16.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        'Copy and paste
        If KeyAscii = 22 Or KeyAscii = 3 Then
            ' Codes 22 and 3 are Ctrl+V and Ctrl+C. Returning here keeps them from reaching the
            ' Case Else below, which would zero them.
            e.KeyChar = Chr(KeyAscii)
            Exit Sub
        End If
        'Ersetze Punkt durch Komma
        If KeyAscii = 46 Then KeyAscii = 44
        'only one comma allowed
        If InStr(1, txtA16.Text, ",") > 0 And KeyAscii = 44 Then KeyAscii = 0
        'zero comma as default
        If txtA16.Text = "" And KeyAscii = 44 Then
            ' Example: in an empty box the user presses "." (46). It becomes 44, no comma exists
            ' yet, so the box becomes "0," and the next digit follows the comma.
            txtA16.Text = "0,"
            txtA16.SelectionStart = Len(txtA16.Text)
            ' Zeroing the key stops the typed comma from being added again after the prefilled
            ' "0,".
            KeyAscii = 0
        End If
        'Backspace allowed
        If KeyAscii = 8 And txtA16.Text <> "" Then
            ' Moving the caret to the end makes the backspace, still passed through unchanged,
            ' delete the last character rather than the one at the caret. On an empty box this
            ' branch is skipped, and code 8 reaches Case Else.
            txtA16.SelectionStart = Len(txtA16.Text)
            Exit Sub
        End If
        'only one +/- - sign allowed
        If (InStr(1, txtA16.Text, "-") > 0 Or InStr(1, txtA16.Text, "+") > 0) And KeyAscii = 45 Then KeyAscii = 0
        ' Plus (43) is refused when either sign is already in the box, matching the minus rule
        ' above. With "-4", both "+" and "-" are zeroed.
        If (InStr(1, txtA16.Text, "+") > 0 Or InStr(1, txtA16.Text, "-") > 0) And KeyAscii = 43 Then KeyAscii = 0
        Dim Temp As String = Chr(KeyAscii)
        ' Allowed characters fall into empty cases and keep their code. Anything else, including
        ' letters and spaces, becomes 0, the value every rejected key ends with.
        Select Case Temp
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
                KeyAscii = 0
        End Select
        ' This write-back is what makes a typed period appear as a comma, e.g. "3" then "." gives
        ' "3,".
        e.KeyChar = Chr(KeyAscii)
    End Sub

    ''' <summary>
    ''' Same rule chain for txtA21. Each handler names its own box directly instead of using sender,
    ''' so copying it to another box means renaming every box reference inside.
    ''' </summary>
    Private Sub txtA21_KeyPress1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtA21.KeyPress
        ' KeyAscii is a local copy, so rule changes reach the box only through the final
        ' assignment to e.KeyChar.
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        'Copy and paste
        If KeyAscii = 22 Or KeyAscii = 3 Then
            e.KeyChar = Chr(KeyAscii)
            Exit Sub
        End If
        'Ersetze Punkt durch Komma
        If KeyAscii = 46 Then KeyAscii = 44
        'only one comma allowed
        If InStr(1, txtA21.Text, ",") > 0 And KeyAscii = 44 Then KeyAscii = 0
        'zero comma as default
        If txtA21.Text = "" And KeyAscii = 44 Then
            ' Setting Text in code raises no KeyPress, so the prefilled "0," is not run through
            ' this filter.
            txtA21.Text = "0,"
            txtA21.SelectionStart = Len(txtA21.Text)
            KeyAscii = 0
        End If
        'Backspace allowed
        If KeyAscii = 8 And txtA21.Text <> "" Then
            txtA21.SelectionStart = Len(txtA21.Text)
            ' The early exit skips the allowed-character check, which does not list code 8.
            Exit Sub
        End If
        'only one +/- - sign allowed
        If (InStr(1, txtA21.Text, "-") > 0 Or InStr(1, txtA21.Text, "+") > 0) And KeyAscii = 45 Then KeyAscii = 0
        If (InStr(1, txtA21.Text, "+") > 0 Or InStr(1, txtA21.Text, "-") > 0) And KeyAscii = 43 Then KeyAscii = 0
        ' After a rejection KeyAscii is 0, and Chr(0) matches no listed case, so Case Else keeps
        ' it at 0.
        Dim Temp As String = Chr(KeyAscii)
        Select Case Temp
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
                KeyAscii = 0
        End Select
        ' The key txtA21 receives is the original key, a period turned into a comma, or 0.
        e.KeyChar = Chr(KeyAscii)
    End Sub

    ''' <summary>
    ''' Filter for txtA22. The two early exits, for the control keys and for backspace, skip the
    ''' final Select, so those codes are never checked against the allowed list.
    ''' </summary>
    Private Sub txtA22_KeyPress1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtA22.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        'Copy and paste
        If KeyAscii = 22 Or KeyAscii = 3 Then
            e.KeyChar = Chr(KeyAscii)
            Exit Sub
        End If
        'Ersetze Punkt durch Komma
        If KeyAscii = 46 Then KeyAscii = 44
        'only one comma allowed
        If InStr(1, txtA22.Text, ",") > 0 And KeyAscii = 44 Then KeyAscii = 0
        'zero comma as default
        If txtA22.Text = "" And KeyAscii = 44 Then
            txtA22.Text = "0,"
            ' Len of "0," is 2, so the caret sits after the comma.
            txtA22.SelectionStart = Len(txtA22.Text)
            KeyAscii = 0
        End If
        'Backspace allowed
        If KeyAscii = 8 And txtA22.Text <> "" Then
            txtA22.SelectionStart = Len(txtA22.Text)
            Exit Sub
        End If
        'only one +/- - sign allowed
        If (InStr(1, txtA22.Text, "-") > 0 Or InStr(1, txtA22.Text, "+") > 0) And KeyAscii = 45 Then KeyAscii = 0
        ' InStr returns 0 when a sign is absent, so only a sign already present anywhere in the
        ' text blocks the plus.
        If (InStr(1, txtA22.Text, "+") > 0 Or InStr(1, txtA22.Text, "-") > 0) And KeyAscii = 43 Then KeyAscii = 0
        Dim Temp As String = Chr(KeyAscii)
        Select Case Temp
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
                KeyAscii = 0
        End Select
        e.KeyChar = Chr(KeyAscii)
    End Sub

    ''' <summary>
    ''' Filter for txtA23. A leading sign passes because the empty text holds neither sign yet, e.g.
    ''' "-" then "1" gives "-1".
    ''' </summary>
    Private Sub txtA23_KeyPress1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtA23.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        'Copy and paste
        If KeyAscii = 22 Or KeyAscii = 3 Then
            e.KeyChar = Chr(KeyAscii)
            Exit Sub
        End If
        'Ersetze Punkt durch Komma
        If KeyAscii = 46 Then KeyAscii = 44
        'only one comma allowed
        If InStr(1, txtA23.Text, ",") > 0 And KeyAscii = 44 Then KeyAscii = 0
        'zero comma as default
        If txtA23.Text = "" And KeyAscii = 44 Then
            ' The comma-uniqueness rule has already run, but it cannot fire here, because empty
            ' text holds no comma.
            txtA23.Text = "0,"
            txtA23.SelectionStart = Len(txtA23.Text)
            KeyAscii = 0
        End If
        'Backspace allowed
        If KeyAscii = 8 And txtA23.Text <> "" Then
            txtA23.SelectionStart = Len(txtA23.Text)
            Exit Sub
        End If
        'only one +/- - sign allowed
        If (InStr(1, txtA23.Text, "-") > 0 Or InStr(1, txtA23.Text, "+") > 0) And KeyAscii = 45 Then KeyAscii = 0
        If (InStr(1, txtA23.Text, "+") > 0 Or InStr(1, txtA23.Text, "-") > 0) And KeyAscii = 43 Then KeyAscii = 0
        Dim Temp As String = Chr(KeyAscii)
        Select Case Temp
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
                KeyAscii = 0
        End Select
        e.KeyChar = Chr(KeyAscii)
    End Sub

    ''' <summary>
    ''' Filter for txtA24. Digits 48 to 57 pass every rule unchanged, so any number of them is
    ''' accepted.
    ''' </summary>
    Private Sub txtA24_KeyPress1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtA24.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        'Copy and paste
        If KeyAscii = 22 Or KeyAscii = 3 Then
            e.KeyChar = Chr(KeyAscii)
            Exit Sub
        End If
        'Ersetze Punkt durch Komma
        If KeyAscii = 46 Then KeyAscii = 44
        'only one comma allowed
        If InStr(1, txtA24.Text, ",") > 0 And KeyAscii = 44 Then KeyAscii = 0
        'zero comma as default
        If txtA24.Text = "" And KeyAscii = 44 Then
            txtA24.Text = "0,"
            txtA24.SelectionStart = Len(txtA24.Text)
            KeyAscii = 0
        End If
        'Backspace allowed
        If KeyAscii = 8 And txtA24.Text <> "" Then
            ' Only a non-empty box takes this path, so Len is at least 1 and the caret lands after
            ' the last character.
            txtA24.SelectionStart = Len(txtA24.Text)
            Exit Sub
        End If
        'only one +/- - sign allowed
        If (InStr(1, txtA24.Text, "-") > 0 Or InStr(1, txtA24.Text, "+") > 0) And KeyAscii = 45 Then KeyAscii = 0
        If (InStr(1, txtA24.Text, "+") > 0 Or InStr(1, txtA24.Text, "-") > 0) And KeyAscii = 43 Then KeyAscii = 0
        Dim Temp As String = Chr(KeyAscii)
        Select Case Temp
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
                KeyAscii = 0
        End Select
        e.KeyChar = Chr(KeyAscii)
    End Sub

    ''' <summary>
    ''' Filter for txtA25. Every test reads txtA25.Text as it is before the key is applied.
    ''' </summary>
    Private Sub txtA25_KeyPress1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtA25.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        'Copy and paste
        If KeyAscii = 22 Or KeyAscii = 3 Then
            e.KeyChar = Chr(KeyAscii)
            Exit Sub
        End If
        'Ersetze Punkt durch Komma
        If KeyAscii = 46 Then KeyAscii = 44
        'only one comma allowed
        If InStr(1, txtA25.Text, ",") > 0 And KeyAscii = 44 Then KeyAscii = 0
        'zero comma as default
        If txtA25.Text = "" And KeyAscii = 44 Then
            txtA25.Text = "0,"
            txtA25.SelectionStart = Len(txtA25.Text)
            KeyAscii = 0
        End If
        'Backspace allowed
        If KeyAscii = 8 And txtA25.Text <> "" Then
            txtA25.SelectionStart = Len(txtA25.Text)
            Exit Sub
        End If
        'only one +/- - sign allowed
        If (InStr(1, txtA25.Text, "-") > 0 Or InStr(1, txtA25.Text, "+") > 0) And KeyAscii = 45 Then KeyAscii = 0
        ' Checked before the Select, so a refused plus arrives there as 0 and stays rejected.
        If (InStr(1, txtA25.Text, "+") > 0 Or InStr(1, txtA25.Text, "-") > 0) And KeyAscii = 43 Then KeyAscii = 0
        Dim Temp As String = Chr(KeyAscii)
        Select Case Temp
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
                KeyAscii = 0
        End Select
        e.KeyChar = Chr(KeyAscii)
    End Sub

    ''' <summary>
    ''' Filter for txtA26, with the same order of rules. The period-to-comma swap must stay ahead of
    ''' the comma checks, or a period would bypass them.
    ''' </summary>
    Private Sub txtA26_KeyPress1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtA26.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        'Copy and paste
        If KeyAscii = 22 Or KeyAscii = 3 Then
            e.KeyChar = Chr(KeyAscii)
            Exit Sub
        End If
        'Ersetze Punkt durch Komma
        If KeyAscii = 46 Then KeyAscii = 44
        'only one comma allowed
        If InStr(1, txtA26.Text, ",") > 0 And KeyAscii = 44 Then KeyAscii = 0
        'zero comma as default
        If txtA26.Text = "" And KeyAscii = 44 Then
            ' Example: an empty box and a typed "," gives "0,", with the typed comma itself
            ' dropped.
            txtA26.Text = "0,"
            txtA26.SelectionStart = Len(txtA26.Text)
            KeyAscii = 0
        End If
        'Backspace allowed
        If KeyAscii = 8 And txtA26.Text <> "" Then
            txtA26.SelectionStart = Len(txtA26.Text)
            Exit Sub
        End If
        'only one +/- - sign allowed
        If (InStr(1, txtA26.Text, "-") > 0 Or InStr(1, txtA26.Text, "+") > 0) And KeyAscii = 45 Then KeyAscii = 0
        If (InStr(1, txtA26.Text, "+") > 0 Or InStr(1, txtA26.Text, "-") > 0) And KeyAscii = 43 Then KeyAscii = 0
        Dim Temp As String = Chr(KeyAscii)
        Select Case Temp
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
                KeyAscii = 0
        End Select
        ' Writes the edited code back. A rejected key leaves here as Chr(0).
        e.KeyChar = Chr(KeyAscii)
    End Sub

End Class
