Public Class About

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        lblProductName.Text = "Product Name : " & My.Application.Info.ProductName
        lblVersion.Text = "Version : " & My.Application.Info.Version.ToString
        lblCompanyName.Text = "Company : " & My.Application.Info.CompanyName
        lblCopyright.Text = "Copyright : " & My.Application.Info.Copyright

    End Sub
End Class
