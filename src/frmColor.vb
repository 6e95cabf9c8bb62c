Public Class frmColor

    ' Farbauswahl für frmDreiecke: bolColor (modMain) sagt, welches Element die gewählte Farbe bekommt.
    Private ReadOnly Farben() As Color = {Color.Black, Color.White, Color.Gray, Color.Silver,
        Color.Red, Color.Maroon, Color.Orange, Color.Yellow, Color.Lime, Color.Green,
        Color.Cyan, Color.Teal, Color.Blue, Color.Navy, Color.Magenta, Color.Purple}

    Private Sub frmColor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Farbfelder anlegen
        For Each c As Color In Farben
            Dim bt As New Button With {.BackColor = c, .Size = New Size(36, 30), .FlatStyle = FlatStyle.Flat}
            AddHandler bt.Click, AddressOf Farbfeld_Click
            pnlFarben.Controls.Add(bt)
        Next
    End Sub

    Private Sub Farbfeld_Click(sender As Object, e As EventArgs)
        lblNew.BackColor = CType(sender, Button).BackColor
    End Sub

    Private Sub btOK_Click(sender As Object, e As EventArgs) Handles btOK.Click
        Dim c As Color = lblNew.BackColor
        ' Höhen, Winkel- und Seitenhalbierende haben je eine gemeinsame Farbe (so wird sie in Dreiecke.ini gespeichert)
        With frmDreiecke
            Select Case bolColor
                Case 1 : .txtSA.BackColor = c
                Case 2 : .txtSB.BackColor = c
                Case 3 : .txtSC.BackColor = c
                Case 4 To 6 : .txtHA.BackColor = c : .txtHB.BackColor = c : .txtHC.BackColor = c
                Case 7 : .txtRU.BackColor = c
                Case 8 : .txtRI.BackColor = c
                Case 9 To 11 : .txtWHA.BackColor = c : .txtWHB.BackColor = c : .txtWHC.BackColor = c
                Case 12 To 14 : .txtSHA.BackColor = c : .txtSHB.BackColor = c : .txtSHC.BackColor = c
                Case 15 : .cbMSA.BackColor = c : .cbMSB.BackColor = c : .cbMSC.BackColor = c
                Case 16 : .lblBG.BackColor = c : .lblA.BackColor = c : .lblB.BackColor = c : .lblC.BackColor = c
                Case 17 : .lblA.ForeColor = c : .lblB.ForeColor = c : .lblC.ForeColor = c
            End Select
        End With
        Close()
        ' Dreieck mit der neuen Farbe neu zeichnen, falls schon eines berechnet ist
        If frmDreiecke.txtUU.Text <> "" Then frmDreiecke.btStart_Click(sender, e)
    End Sub

    Private Sub btAbbrechen_Click(sender As Object, e As EventArgs) Handles btAbbrechen.Click
        Close()
    End Sub
End Class
