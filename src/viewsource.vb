Public Class viewsource
    Private Sub viewsource_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Url is Nothing before any page has loaded, so this line then throws.
        Label2.Text = main.WebBrowser1.Url.AbsoluteUri
        TextBox1.Text = main.WebBrowser1.DocumentText
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
