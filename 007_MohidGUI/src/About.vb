''' <summary>
''' Shows the application version and company on load. It turns the first 14 characters of the link
''' label into a link, which opens through the shell when clicked.
''' </summary>
Public Class About

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelVersion.Text = Application.ProductVersion
        LabelCompany.Text = Application.CompanyName
        LinkLabel1.Links.Add(0, 14, "www.hydro-model.example")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start(e.Link.LinkData.ToString)
    End Sub

End Class
