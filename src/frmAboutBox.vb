''' <summary>
''' Info über das Programm: Titel, Version, Copyright und Beschreibung aus den Assembly-Angaben.
''' </summary>
Public Class frmAboutBox

    Private Sub frmAboutBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Info über " & My.Application.Info.Title
        LabelProductName.Text = My.Application.Info.ProductName
        LabelVersion.Text = "Version " & My.Application.Info.Version.ToString
        LabelCopyright.Text = My.Application.Info.Copyright
        LabelCompanyName.Text = My.Application.Info.CompanyName
        TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
