Partial Class frmLinGS3x3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Unter Mono zeichnet ein Label keinen Text, der höher ist als das Label selbst. Die Labels der
    ''' Determinanten (Höhe 14) werden deshalb so hoch wie ihre Schrift gemacht.
    ''' </summary>
    Private Sub frmLinGS3x3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each c As Control In Controls
            If TypeOf c Is Label AndAlso c.Text <> "" AndAlso c.Height < c.Font.Height Then c.Height = c.Font.Height
        Next
    End Sub
End Class
