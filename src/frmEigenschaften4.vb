''' <summary>
''' On load, passes itself, lblEigenschaften and the shared flag bolEigenschaften4 to
''' EigenschaftenZeigen, and resets that flag to 0 on closing.
''' </summary>
Public Class frmEigenschaften4

    Private Sub frmEigenschaften4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        EigenschaftenZeigen(Me, lblEigenschaften, bolEigenschaften4)
    End Sub

    Private Sub frmEigenschaften4_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        bolEigenschaften4 = 0 'Fenster wieder frei
    End Sub
End Class
