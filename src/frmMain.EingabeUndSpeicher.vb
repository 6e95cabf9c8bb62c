' Filters keystrokes in txtInput and runs the two memory registers, whose values are stored as
' text in txtM1 and txtM2, plus a click toggle between "deg" and "rad". flgKomma records that a
' decimal separator has been typed; the TextChanged handler resets it and the KeyPress handler
' reads and sets it. Input may hold two numbers split by "#", and each may take one comma. Every
' memory handler sets flgErgebnis to 1 when it finishes; add and subtract skip this when the input
' is not numeric.
Partial Class frmMain
    Inherits System.Windows.Forms.Form


    Private Sub txtInput_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInput.TextChanged
        ' Clearing the box resets the separator flag that the "#" checks in txtInput_KeyPress
        ' read.
        If txtInput.Text = "" Then flgKomma = 0
    End Sub


    Private Sub txtInput_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInput.KeyPress
        Dim intKeyChar As Integer
        Dim strZahl1 As String
        Dim strZahl2 As String
        intKeyChar = Asc(e.KeyChar) 'Code der Eingabe

        ' With "#" present, the separator test runs per number: "1,5#2" accepts one more comma,
        ' and "1,5#2," rejects the next one at the commas-in-both check.
        If InStr(txtInput.Text, "#") <> 0 Then
            strZahl1 = Mid(txtInput.Text, 1, InStr(txtInput.Text, "#") - 1)
            strZahl2 = Mid(txtInput.Text, InStr(txtInput.Text, "#") + 1, Len(txtInput.Text) - InStr(txtInput.Text, "#"))
            If flgKomma = 1 And InStr(strZahl1, ",") = 0 And InStr(strZahl2, ",") > 0 And (e.KeyChar = "," Or e.KeyChar = ".") Then
                e.KeyChar = vbNullChar
                Exit Sub
            End If
            If flgKomma = 1 And InStr(strZahl1, ",") > 0 And InStr(strZahl2, ",") > 0 And (e.KeyChar = "," Or e.KeyChar = ".") Then
                e.KeyChar = vbNullChar
                Exit Sub
            End If
            If flgKomma = 0 And InStr(strZahl1, ",") = 0 And InStr(strZahl2, ",") = 0 And (e.KeyChar = "," Or e.KeyChar = ".") Then flgKomma = 1
            If flgKomma = 1 Then
                If flgKomma = 1 And InStr(strZahl1, ",") > 0 And InStr(strZahl2, ",") = 0 And (e.KeyChar = "," Or e.KeyChar = ".") Then flgKomma = 0
            End If
        End If

        ' A dot becomes a comma before any later test, so both keys count as the same separator.
        If intKeyChar = 46 Then intKeyChar = 44 : e.KeyChar = ","
        ' This check applies only without "#": "3,1" rejects a second comma, while commas after
        ' "#" were judged above.
        If InStr(txtInput.Text, ",") > 0 And intKeyChar = 44 And InStr(txtInput.Text, "#") = 0 Then
            e.KeyChar = vbNullChar
            Exit Sub
        End If

        Select Case e.KeyChar
            Case "0" To "9", ",", "-", "+", "#", "A", "B", "C", "D", "E", "F"            'Ziffern, Hexziffern und Zeichen zulassen
            ' Lowercase hex digits are raised by 32, e.g. "a" (97) becomes "A" (65), and are
            ' written back at the end.
            Case "a", "b", "c", "d", "e", "f" : intKeyChar = intKeyChar - 32 'Kleinbuchstaben in Großbuchstaben
            Case Else : e.KeyChar = vbNullChar : Exit Sub 'sonstige Zeichen unterdrücken
        End Select

        If intKeyChar = 0 Then
            e.KeyChar = vbNullChar
            Exit Sub
        End If

        ' An accepted comma also sets flgKomma, so it is set even when the text has no "#".
        If (e.KeyChar = ",") Then
            e.KeyChar = Chr(intKeyChar)
            flgKomma = 1
            Exit Sub
        Else
            e.KeyChar = Chr(intKeyChar)
        End If
    End Sub

    Private Sub txtRadDeg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRadDeg.Click
        ' Exit Sub keeps the second test from flipping the text straight back.
        If txtRadDeg.Text = "deg" Then txtRadDeg.Text = "rad" : Exit Sub
        If txtRadDeg.Text = "rad" Then txtRadDeg.Text = "deg" : Exit Sub
    End Sub


    Private Sub btM1P_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btM1P.Click
        ' An empty register or input counts as 0 and is written back as "0". Text that is not a
        ' number, for example one that contains "#", leaves the register as it is.
        If txtM1.Text = "" Then txtM1.Text = "0"
        If txtInput.Text = "" Then txtInput.Text = "0"
        If Not IsNumeric(txtInput.Text) Then Exit Sub
        ' The sum is written back as text, e.g. 2 + "3,5" gives "5,5".
        txtM1.Text = CDbl(txtM1.Text) + CDbl(txtInput.Text)
        flgErgebnis = 1
    End Sub

    Private Sub btM1M_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btM1M.Click
        If txtM1.Text = "" Then txtM1.Text = "0"
        If txtInput.Text = "" Then txtInput.Text = "0"
        If Not IsNumeric(txtInput.Text) Then Exit Sub
        txtM1.Text = CDbl(txtM1.Text) - CDbl(txtInput.Text)
        flgErgebnis = 1
    End Sub

    Private Sub btM1R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btM1R.Click
        ' Passing the register through CDbl writes the recalled value in number form, e.g. "007"
        ' recalls as "7".
        If txtM1.Text = "" Then txtInput.Text = "0" Else txtInput.Text = CDbl(txtM1.Text)
        flgErgebnis = 1
    End Sub

    Private Sub btM1C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btM1C.Click
        ' An empty register is read as 0 by the other handlers.
        txtM1.Text = ""
        flgErgebnis = 1
    End Sub

    Private Sub btM1X_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btM1X.Click
        Dim strSpeicher As String
        If txtM1.Text = "" Then txtM1.Text = "0"
        If txtInput.Text = "" Then txtInput.Text = "0"
        ' The two texts swap unconverted, so input with "#" moves into the register as it is.
        strSpeicher = txtInput.Text
        txtInput.Text = txtM1.Text
        txtM1.Text = strSpeicher
        flgErgebnis = 1
    End Sub

    Private Sub btM2P_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btM2P.Click
        ' M2 follows the same empty-as-zero and numeric rules as M1.
        If txtM2.Text = "" Then txtM2.Text = "0"
        If txtInput.Text = "" Then txtInput.Text = "0"
        If Not IsNumeric(txtInput.Text) Then Exit Sub
        txtM2.Text = CDbl(txtM2.Text) + CDbl(txtInput.Text)
        flgErgebnis = 1
    End Sub

    Private Sub btM2M_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btM2M.Click
        If txtM2.Text = "" Then txtM2.Text = "0"
        If txtInput.Text = "" Then txtInput.Text = "0"
        If Not IsNumeric(txtInput.Text) Then Exit Sub
        txtM2.Text = CDbl(txtM2.Text) - CDbl(txtInput.Text)
        flgErgebnis = 1
    End Sub

    Private Sub btM2R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btM2R.Click
        ' Recall from M2 also reads an empty register as "0".
        If txtM2.Text = "" Then txtInput.Text = "0" Else txtInput.Text = CDbl(txtM2.Text)
        flgErgebnis = 1
    End Sub

End Class
