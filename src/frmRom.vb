''' <summary>
''' Römische Zahlzeichen (I V X L C D M) in Dezimalzahlen umrechnen und zurück, von 1 bis 3999.
''' </summary>
Public Class frmRom

    ''' <summary>
    ''' Parallel to Zeichen by index and sorted from the largest value down, with subtractive pairs
    ''' such as 900 (CM) placed between the single symbols.
    ''' </summary>
    Private ReadOnly Werte() As Integer = {1000, 900, 500, 400, 100, 90, 50, 40, 10, 9, 5, 4, 1}
    Private ReadOnly Zeichen() As String = {"M", "CM", "D", "CD", "C", "XC", "L", "XL", "X", "IX", "V", "IV", "I"}

    Private Function DezZuRom(Zahl As Integer) As String
        Dim s As String = ""
        For i As Integer = 0 To Werte.Length - 1
            ' Greedy: each symbol is appended as often as it fits. For example, 1994 takes M, CM,
            ' XC and IV, giving MCMXCIV.
            Do While Zahl >= Werte(i)
                s &= Zeichen(i) : Zahl -= Werte(i)
            Loop
        Next
        Return s
    End Function

    Private Sub btRom2Dez_Click(sender As Object, e As EventArgs) Handles btRom2Dez.Click
        Dim s As String = UCase(Trim(txtRom.Text)), Zahl As Integer = 0, i As Integer = 0
        ' Von links die größten Zeichen abziehen; nur die übliche Schreibweise führt zurück auf dieselben Zeichen
        For k As Integer = 0 To Werte.Length - 1
            ' Near the end of s, Mid returns a shorter string, so the comparison fails and the
            ' loop moves on.
            Do While Mid(s, i + 1, Zeichen(k).Length) = Zeichen(k)
                Zahl += Werte(k) : i += Zeichen(k).Length
            Loop
        Next
        ' Converting back rejects non-standard forms. IIII parses to 4, but DezZuRom(4) gives IV.
        ' Unmatched characters leave i below the length.
        If s = "" Or i < s.Length OrElse DezZuRom(Zahl) <> s Then
            MsgBox("""" & txtRom.Text & """ ist keine gültige römische Zahl!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        txtDez.Text = CStr(Zahl)
    End Sub

    Private Sub btDez2Rom_Click(sender As Object, e As EventArgs) Handles btDez2Rom.Click
        Dim Zahl As Integer
        If Not Integer.TryParse(Trim(txtDez.Text), Zahl) OrElse Zahl < 1 Or Zahl > 3999 Then
            MsgBox("Bitte eine ganze Zahl von 1 bis 3999 eingeben!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        txtRom.Text = DezZuRom(Zahl)
    End Sub

    Private Sub btC_Click(sender As Object, e As EventArgs) Handles btC.Click
        txtRom.Text = "" : txtDez.Text = ""
    End Sub
End Class
