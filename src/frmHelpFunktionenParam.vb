''' <summary>
''' Help form whose only code closes the window on btSchliessen.
''' </summary>
Public Class frmHelpFunktionenParam

    Private Sub btSchliessen_Click(sender As Object, e As EventArgs) Handles btSchliessen.Click
        Me.Close()
    End Sub

End Class
