' Checks a remote version file against a hard-coded version and, if the remote number is higher,
' enables the download button. That button opens a download page in the browser and ends the
' program. The check downloads the file to a temporary path, reads it, deletes it, strips its dots
' and then compares the numbers.
Imports System.IO
Imports System.IO.Path
Public Class updater
    Dim currentversion As String
    Dim RandomClass As Random = New Random
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Button2.Text = "Checking for updates"
        Me.Text = "Checking for updates"
        Button2.Enabled = False
        currentversion = "20"
        Dim Location As String

        ' Next excludes its upper bound, so the suffix runs from 10000 to 9999998.
        Dim RandomNumber As Integer = RandomClass.Next(10000, 9999999)
        Location = System.IO.Path.GetTempPath & "\latestversion" & RandomNumber.ToString
        Try
            My.Computer.Network.DownloadFile("http://updates.example/latestversion", Location)
        Catch ex As Exception
            MsgBox("Can't get/save updatefile. Are you connected to the internet and are you administrator?", MsgBoxStyle.Critical, "Whoops!")
            Button2.Text = "Check for updates"
            Button2.Enabled = True
            Exit Sub
        End Try

        Dim readUpdate As New System.IO.StreamReader(Location)
        ' Removing dots turns "1.2.3" into "123".
        Dim latestversion As String = readUpdate.ReadToEnd.Replace(".", "")
        readUpdate.Close()
        File.Delete(Location)
        ' Val compares the numbers, not the text: "20" against "100" (from "10.0") finds an update.
        If Val(currentversion) < Val(latestversion) Then
            Me.Text = "New update available!"
            Button2.Text = "New update available!"
            download.Enabled = True
            Button2.Enabled = True
        Else
            Me.Text = "No update available"
            Button2.Text = "No update available"
            Button2.Enabled = True
        End If
    End Sub

    Private Sub download_Click(sender As Object, e As EventArgs) Handles download.Click
        ' End stops the whole application right after the browser is launched.
        System.Diagnostics.Process.Start("https://downloads.example/latest/download")
        End
    End Sub
End Class
