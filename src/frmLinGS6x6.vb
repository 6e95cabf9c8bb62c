' Clear handler that empties the message label and all 42 input boxes, six rows of six A boxes
' plus one B box per row, then calls C_Result and returns focus to the first box.
Partial Public Class frmLinGS6x6
    Inherits System.Windows.Forms.Form

    Private Sub btClear_Click(sender As System.Object, e As System.EventArgs) Handles btClear.Click

        ' The message label is emptied first, so no earlier message stays next to the blank
        ' inputs.
        lblMSGBox.Text = ""

        'Löschen aller Eingabeboxen
        txtA11.Text = ""
        ' Boxes are named txtA<row><column>, with txtB<row> closing each row; any added box must
        ' also be listed here by hand.
        txtA12.Text = ""
        txtA13.Text = ""
        txtA14.Text = ""
        txtA15.Text = ""
        txtA16.Text = ""
        txtB1.Text = ""

        txtA21.Text = ""
        txtA22.Text = ""
        txtA23.Text = ""
        txtA24.Text = ""
        txtA25.Text = ""
        txtA26.Text = ""
        txtB2.Text = ""

        txtA31.Text = ""
        txtA32.Text = ""
        txtA33.Text = ""
        txtA34.Text = ""
        txtA35.Text = ""
        txtA36.Text = ""
        txtB3.Text = ""

        txtA41.Text = ""
        txtA42.Text = ""
        txtA43.Text = ""
        txtA44.Text = ""
        txtA45.Text = ""
        txtA46.Text = ""
        txtB4.Text = ""

        txtA51.Text = ""
        txtA52.Text = ""
        txtA53.Text = ""
        txtA54.Text = ""
        txtA55.Text = ""
        txtA56.Text = ""
        txtB5.Text = ""

        txtA61.Text = ""
        txtA62.Text = ""
        txtA63.Text = ""
        txtA64.Text = ""
        txtA65.Text = ""
        txtA66.Text = ""
        txtB6.Text = ""

        'Löschen der Ergebnisfelder
        C_Result()

        'Cursor zum ersten Textfeld
        txtA11.Focus()
    End Sub

End Class
