''' <summary>
''' Lets the user pick one of sixteen fixed colours for an element of frmDreiecke. Loading fills
''' pnlFarben with one flat button per colour, and clicking one copies its colour into lblNew as a
''' preview. OK applies that preview colour to the target chosen by the shared value bolColor,
''' closes the form and redraws the triangle if a result exists.
''' </summary>
Public Class frmColor

    ' Farbauswahl für frmDreiecke: bolColor (modMain) sagt, welches Element die gewählte Farbe bekommt.
    Private ReadOnly Farben() As Color = {Color.Black, Color.White, Color.Gray, Color.Silver,
        Color.Red, Color.Maroon, Color.Orange, Color.Yellow, Color.Lime, Color.Green,
        Color.Cyan, Color.Teal, Color.Blue, Color.Navy, Color.Magenta, Color.Purple}

    Private Sub frmColor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Farbfelder anlegen
        For Each c As Color In Farben
            ' The colour lives only in the button's BackColor, which Farbfeld_Click reads back, so
            ' no separate lookup table is needed.
            Dim bt As New Button With {.BackColor = c, .Size = New Size(36, 30), .FlatStyle = FlatStyle.Flat}
            AddHandler bt.Click, AddressOf Farbfeld_Click
            pnlFarben.Controls.Add(bt)
        Next
    End Sub

    Private Sub Farbfeld_Click(sender As Object, e As EventArgs)
        lblNew.BackColor = CType(sender, Button).BackColor
    End Sub

    Private Sub btOK_Click(sender As Object, e As EventArgs) Handles btOK.Click
        ' OK without any click applies whatever BackColor lblNew already has.
        Dim c As Color = lblNew.BackColor
        With frmDreiecke
            ' Values outside 1–17 match no case, so nothing changes but the form still closes; 16
            ' sets label backgrounds, 17 the same labels' text colour.
            Select Case bolColor
                Case 1 : .txtSA.BackColor = c
                Case 2 : .txtSB.BackColor = c
                Case 3 : .txtSC.BackColor = c
                Case 4 : .txtHA.BackColor = c
                Case 5 : .txtHB.BackColor = c
                Case 6 : .txtHC.BackColor = c
                Case 7 : .txtRU.BackColor = c
                Case 8 : .txtRI.BackColor = c
                Case 9 : .txtWHA.BackColor = c
                Case 10 : .txtWHB.BackColor = c
                Case 11 : .txtWHC.BackColor = c
                Case 12 : .txtSHA.BackColor = c
                Case 13 : .txtSHB.BackColor = c
                Case 14 : .txtSHC.BackColor = c
                Case 15 : .cbMSA.BackColor = c : .cbMSB.BackColor = c : .cbMSC.BackColor = c
                Case 16 : .lblBG.BackColor = c : .lblA.BackColor = c : .lblB.BackColor = c : .lblC.BackColor = c
                Case 17 : .lblA.ForeColor = c : .lblB.ForeColor = c : .lblC.ForeColor = c
            End Select
        End With
        ' The handler keeps running after Close, so the redraw below still happens whenever txtUU
        ' is filled.
        Close()
        ' Dreieck mit der neuen Farbe neu zeichnen, falls schon eines berechnet ist
        If frmDreiecke.txtUU.Text <> "" Then frmDreiecke.btStart_Click(sender, e)
    End Sub

    Private Sub btAbbrechen_Click(sender As Object, e As EventArgs) Handles btAbbrechen.Click
        Close()
    End Sub
End Class
