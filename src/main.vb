Public Class main
    Private Sub goButton_Click(sender As Object, e As EventArgs) Handles goButton.Click
        WebBrowser1.Navigate(address.Text)
    End Sub

    Private Sub sourceButton_Click(sender As Object, e As EventArgs) Handles sourceButton.Click
        viewsource.Show()
    End Sub

    Private Sub updaterButton_Click(sender As Object, e As EventArgs) Handles updaterButton.Click
        updater.Show()
    End Sub

    Private Sub main_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The hidden splash is the application's main form: close it too, so that the program ends.
        Application.Exit()
    End Sub
End Class
