' Restricts typing in nine text boxes to digits, plus and minus signs and at most one decimal
' comma. Each KeyPress handler runs the same steps against its own box: the Ctrl+C and Ctrl+V
' codes pass straight through, a period is rewritten as a comma, a second comma is blanked,
' backspace moves the caret to the end, and any other character outside the allowed set is
' replaced. The handlers share no state. Each reads only its own box's current Text, so the comma
' check sees the text as it was before the key lands.
Partial Public Class frmLinGS3x3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filters each key for txtA12 before the box inserts it, by rewriting e.KeyChar rather than
    ''' setting Handled.
    ''' </summary>
    Private Sub txtA12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtA12.KeyPress

        Dim KC As String
        ' Codes 3 and 22 are Ctrl+C and Ctrl+V, and returning early lets copy and paste work; text
        ' pasted this way is not run through the character filter below.
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
            Exit Sub
        End If
        ' A typed period becomes a comma, so either key produces the same decimal separator in the
        ' box.
        If Asc(e.KeyChar) = 46 Then
            e.KeyChar = ","
        End If

        ' This runs after the period rewrite, so a period is blocked too once a comma exists.
        ' Example: with Text "3,5", a typed '.' becomes ',' and is then blanked here.
        If InStr(1, txtA12.Text, ",", CompareMethod.Binary) > 0 And Asc(e.KeyChar) = 44 Then
            e.KeyChar = ""           ' Disallow a second comma
        End If

        ' Code 8 is backspace, and it is not suppressed: the caret is first moved to the end of
        ' the text, so the key removes the last character rather than the one before the caret's
        ' old position.
        If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
            txtA12.Select(Len(txtA12.Text), 1)

        Else
            ' KeyChar is a Char, and copying it into a String lets Select Case compare it with the
            ' string literals.
            KC = e.KeyChar

            Select Case KC
                ' Digits, the comma and both sign characters are kept unchanged; signs are not
                ' limited in number or position, only the comma is.
                Case Is = "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", ",", "-", "+"
                Case Else
                    ' Everything else, including letters, spaces and a comma already blanked
                    ' above, is overwritten so the typed character is not entered.
                    e.KeyChar = ""
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same filtering as txtA12, applied to txtA22; the comma test reads txtA22's own text, so each
    ''' box may hold one comma.
    ''' </summary>
    Private Sub txtA22_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtA22.KeyPress

        Dim KC As String
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
            Exit Sub
        End If
        If Asc(e.KeyChar) = 46 Then
            e.KeyChar = ","
        End If

        If InStr(1, txtA22.Text, ",", CompareMethod.Binary) > 0 And Asc(e.KeyChar) = 44 Then
            e.KeyChar = ""           ' Disallow a second comma
        End If

        If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
            txtA22.Select(Len(txtA22.Text), 1)

        Else
            KC = e.KeyChar

            Select Case KC
                Case Is = "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", ",", "-", "+"
                Case Else
                    e.KeyChar = ""
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Applies the txtA12 rules to txtA32; editing one handler does not change the others, so a
    ''' rule change must be copied into all nine.
    ''' </summary>
    Private Sub txtA32_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtA32.KeyPress

        Dim KC As String
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
            Exit Sub
        End If
        If Asc(e.KeyChar) = 46 Then
            e.KeyChar = ","
        End If

        If InStr(1, txtA32.Text, ",", CompareMethod.Binary) > 0 And Asc(e.KeyChar) = 44 Then
            e.KeyChar = ""           ' Disallow a second comma
        End If

        If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
            txtA32.Select(Len(txtA32.Text), 1)

        Else
            KC = e.KeyChar

            Select Case KC
                Case Is = "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", ",", "-", "+"
                Case Else
                    e.KeyChar = ""
            End Select
        End If

    End Sub

    ''' <summary>
    ''' txtA13 gets the same filter, and a period typed here is also turned into a comma before the
    ''' duplicate check.
    ''' </summary>
    Private Sub txtA13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtA13.KeyPress

        Dim KC As String
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
            Exit Sub
        End If
        If Asc(e.KeyChar) = 46 Then
            e.KeyChar = ","
        End If

        If InStr(1, txtA13.Text, ",", CompareMethod.Binary) > 0 And Asc(e.KeyChar) = 44 Then
            e.KeyChar = ""           ' Disallow a second comma
        End If

        If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
            txtA13.Select(Len(txtA13.Text), 1)

        Else
            KC = e.KeyChar

            Select Case KC
                Case Is = "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", ",", "-", "+"
                Case Else
                    e.KeyChar = ""
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Filter for txtA23, identical in steps and allowed characters to the other handlers.
    ''' </summary>
    Private Sub txtA23_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtA23.KeyPress

        Dim KC As String
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
            Exit Sub
        End If
        If Asc(e.KeyChar) = 46 Then
            e.KeyChar = ","
        End If

        If InStr(1, txtA23.Text, ",", CompareMethod.Binary) > 0 And Asc(e.KeyChar) = 44 Then
            e.KeyChar = ""           ' Disallow a second comma
        End If

        If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
            txtA23.Select(Len(txtA23.Text), 1)

        Else
            KC = e.KeyChar

            Select Case KC
                Case Is = "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", ",", "-", "+"
                Case Else
                    e.KeyChar = ""
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Filter for txtA33; text pasted with Ctrl+V still bypasses it and may contain any characters.
    ''' </summary>
    Private Sub txtA33_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtA33.KeyPress

        Dim KC As String
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
            Exit Sub
        End If
        If Asc(e.KeyChar) = 46 Then
            e.KeyChar = ","
        End If

        If InStr(1, txtA33.Text, ",", CompareMethod.Binary) > 0 And Asc(e.KeyChar) = 44 Then
            e.KeyChar = ""           ' Disallow a second comma
        End If

        If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
            txtA33.Select(Len(txtA33.Text), 1)

        Else
            KC = e.KeyChar

            Select Case KC
                Case Is = "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", ",", "-", "+"
                Case Else
                    e.KeyChar = ""
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Filter for txtB1, using the same rules as the txtA boxes.
    ''' </summary>
    Private Sub txtB1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtB1.KeyPress

        Dim KC As String
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
            Exit Sub
        End If
        If Asc(e.KeyChar) = 46 Then
            e.KeyChar = ","
        End If

        If InStr(1, txtB1.Text, ",", CompareMethod.Binary) > 0 And Asc(e.KeyChar) = 44 Then
            e.KeyChar = ""           ' Disallow a second comma
        End If

        If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
            txtB1.Select(Len(txtB1.Text), 1)

        Else
            KC = e.KeyChar

            Select Case KC
                Case Is = "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", ",", "-", "+"
                Case Else
                    e.KeyChar = ""
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Filter for txtB2; backspace here likewise deletes from the end of txtB2's text.
    ''' </summary>
    Private Sub txtB2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtB2.KeyPress

        Dim KC As String
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
            Exit Sub
        End If
        If Asc(e.KeyChar) = 46 Then
            e.KeyChar = ","
        End If

        If InStr(1, txtB2.Text, ",", CompareMethod.Binary) > 0 And Asc(e.KeyChar) = 44 Then
            e.KeyChar = ""           ' Disallow a second comma
        End If

        If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
            txtB2.Select(Len(txtB2.Text), 1)

        Else
            KC = e.KeyChar

            Select Case KC
                Case Is = "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", ",", "-", "+"
                Case Else
                    e.KeyChar = ""
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Filter for txtB3, the last of the nine handlers. Its comma check sees txtB3.Text before the
    ''' current key is added, so "7," blocks a further ',' or '.'.
    ''' </summary>
    Private Sub txtB3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtB3.KeyPress

        Dim KC As String
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
            Exit Sub
        End If
        If Asc(e.KeyChar) = 46 Then
            e.KeyChar = ","
        End If

        If InStr(1, txtB3.Text, ",", CompareMethod.Binary) > 0 And Asc(e.KeyChar) = 44 Then
            e.KeyChar = ""           ' Disallow a second comma
        End If

        If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
            txtB3.Select(Len(txtB3.Text), 1)

        Else
            KC = e.KeyChar

            Select Case KC
                Case Is = "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", ",", "-", "+"
                Case Else
                    e.KeyChar = ""
            End Select
        End If

    End Sub

End Class
