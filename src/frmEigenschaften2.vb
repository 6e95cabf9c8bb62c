''' <summary>
''' On load, passes itself, lblEigenschaften and the shared flag bolEigenschaften2 to
''' EigenschaftenZeigen, and resets that flag to 0 on closing.
''' </summary>
Public Class frmEigenschaften2

    Private Sub frmEigenschaften2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        EigenschaftenZeigen(Me, lblEigenschaften, bolEigenschaften2)
    End Sub

    Private Sub frmEigenschaften2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        bolEigenschaften2 = 0 'Fenster wieder frei
    End Sub
End Class
