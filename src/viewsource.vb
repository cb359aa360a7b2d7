''' <summary>
''' On load, copies the main browser's address and page HTML into text boxes unless no URL is
''' loaded; the button closes the form.
''' </summary>
Public Class viewsource
    Private Sub viewsource_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If main.WebBrowser1.Url Is Nothing Then Exit Sub
        urlBox.Text = main.WebBrowser1.Url.AbsoluteUri
        TextBox1.Text = main.WebBrowser1.DocumentText
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
