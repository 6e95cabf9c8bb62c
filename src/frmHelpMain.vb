''' <summary>
''' Hilfe zum Hauptfenster.
''' </summary>
Public Class frmHelpMain

    Private Sub btSchliessen_Click(sender As Object, e As EventArgs) Handles btSchliessen.Click
        Me.Close()
    End Sub
End Class
