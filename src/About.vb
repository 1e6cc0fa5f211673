Public Class About

    ''' <summary>
    ''' Shows the title, version, company, copyright and description of the program's assembly.
    ''' </summary>
    Private Sub About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Text = "A propos de " & My.Application.Info.Title
        LabelProductName.Text = My.Application.Info.ProductName
        LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version)
        LabelCopyright.Text = My.Application.Info.Copyright
        LabelCompanyName.Text = My.Application.Info.CompanyName
        TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Close()
    End Sub
End Class
