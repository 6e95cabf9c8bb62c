''' <summary>
''' On load, passes itself, lblEigenschaften and the shared flag bolEigenschaften3 to
''' EigenschaftenZeigen, and resets that flag to 0 on closing.
''' </summary>
Public Class frmEigenschaften3

    Private Sub frmEigenschaften3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        EigenschaftenZeigen(Me, lblEigenschaften, bolEigenschaften3)
    End Sub

    Private Sub frmEigenschaften3_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        bolEigenschaften3 = 0 'Fenster wieder frei
    End Sub
End Class
