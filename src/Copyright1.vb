''' <summary>
''' Fills the window caption and four labels from the assembly's application info when the form
''' loads.
''' </summary>
Public Class Copyright1

    Private Sub Copyright1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Info über " & My.Application.Info.Title
        LabelProductName.Text = My.Application.Info.ProductName
        LabelVersion.Text = "Version " & My.Application.Info.Version.ToString
        LabelCopyright.Text = My.Application.Info.Copyright
        LabelCompanyName.Text = My.Application.Info.CompanyName
    End Sub

End Class
