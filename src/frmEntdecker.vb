''' <summary>
''' Shows the label data stored in the shared array arrEl for the row whose number is in cbOZ,
''' starting with row 1 when the form loads. Picking a list item and typing both go through the same
''' handler, so every edit refreshes the four labels.
''' </summary>
Public Class frmEntdecker

    Private Sub frmEntdecker_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'Initialisieren:
        cbOZ.Text = "1"
        ' Columns 1, 19 and 20 are joined into one label, the same layout the handler uses for
        ' other rows.
        lblSymbolName.Text = arrEl(1, 1) & "  " & arrEl(1, 19) & " = " & arrEl(1, 20)
        lblJahr.Text = arrEl(1, 21)
        lblEntdecker.Text = arrEl(1, 22)
        lblLand.Text = arrEl(1, 23)
    End Sub

    Private Sub cbOZ_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbOZ.SelectedIndexChanged

        ' Empty or non-numeric text, or a number below 1, leaves the labels unchanged.
        If Not IsNumeric(cbOZ.Text) OrElse CDbl(cbOZ.Text) < 1 Then Exit Sub

        ' Numbers above 118 get a fixed message and the current year instead of an array lookup.
        If CDbl(cbOZ.Text) > 118 Then
            lblSymbolName.Text = "So etwas gibt es (noch) nicht."
            lblJahr.Text = Format(Now, "yyyy")
            lblEntdecker.Text = "Da kannst Du noch was entdecken!"
            lblLand.Text = ""
        Else
            ' The combo box text itself is the row index, converted implicitly.
            lblSymbolName.Text = arrEl(cbOZ.Text, 1) & "  " & arrEl(cbOZ.Text, 19) & " = " & arrEl(cbOZ.Text, 20)
            lblJahr.Text = arrEl(cbOZ.Text, 21)
            lblEntdecker.Text = arrEl(cbOZ.Text, 22)
            lblLand.Text = arrEl(cbOZ.Text, 23)

        End If

    End Sub

    ''' <summary>
    ''' Typing fires no selection change, so this handler calls the selection handler directly.
    ''' </summary>
    Private Sub cbOZ_TextChanged(sender As System.Object, e As System.EventArgs) Handles cbOZ.TextChanged
        cbOZ_SelectedIndexChanged(sender, e)
    End Sub
End Class
