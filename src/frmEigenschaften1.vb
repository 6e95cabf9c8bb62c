''' <summary>
''' On load, passes itself, lblEigenschaften and the shared flag bolEigenschaften1 to
''' EigenschaftenZeigen, and resets that flag to 0 on closing.
''' </summary>
Public Class frmEigenschaften1

    Private Sub frmEigenschaften1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        EigenschaftenZeigen(Me, lblEigenschaften, bolEigenschaften1)
    End Sub

    Private Sub frmEigenschaften1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        bolEigenschaften1 = 0 'Fenster wieder frei
    End Sub
End Class
