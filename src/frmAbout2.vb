''' <summary>The version information box: the product's name, version and copyright.</summary>
Public Class frmAbout2
    Private Sub frmAbout2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblProduct.Text = AppInfo.ProductName
        lblVersion.Text = "バージョン " & AppInfo.Version.ToString
        lblCopyright.Text = AppInfo.Copyright
    End Sub
End Class
