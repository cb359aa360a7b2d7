''' <summary>
''' Drives the updater against a loopback listener reached through the default web proxy. Check
''' builds each case and clicks the button, then returns the updater so each test can read its
''' button and download states and close it.
''' </summary>
Public Class UpdaterTests
    ' Opens the updater from the browser window, points the web proxy at a loopback port where the
    ' update server stand-in serves the version (or, for Nothing, where no server listens), and
    ' clicks "Check for updates". The "Whoops!" message box is closed as soon as it comes up.
    Private Function Check(version As String, ByRef whoops As Boolean) As updater
        Dim browser = Global.ObbeLor.My.MyProject.Forms.main
        browser.Show()
        browser.updaterButton.PerformClick()
        Dim u = Application.OpenForms.OfType(Of updater)().Single()
        ' Port 0 lets the system pick a free port, and the proxy set just below sends the
        ' updater's HTTP requests there.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port)
        Dim server As Threading.Tasks.Task = Nothing
        If version Is Nothing Then
            ' Stopping at once leaves the port refusing connections, which gives the no-server
            ' case.
            listener.Stop()
        Else
            Dim versionFile = Path.GetTempFileName()
            File.WriteAllText(versionFile, version)
            server = Threading.Tasks.Task.Run(Sub() UpdateServer.Answer(listener.AcceptTcpClient(), versionFile))
        End If
        Dim seen = False
        ' A Windows Forms timer ticks on this thread, so it can close the box only while the click
        ' below is still pumping messages.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    ' ToList copies the matches first, because closing a form
                                    ' changes OpenForms while it is being enumerated.
                                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Text = "Whoops!").ToList()
                                        seen = True
                                        box.Close()
                                    Next
                                End Sub
        closer.Start()
        u.Button2.PerformClick()
        closer.Stop()
        If server IsNot Nothing Then
            ' Waits at most five seconds for the reply to be written before the listener is
            ' stopped.
            server.Wait(5000)
            listener.Stop()
        End If
        whoops = seen
        Return u
    End Function

    <Theory>
    <InlineData("2.1")>
    <InlineData("10.0")>
    Public Sub NewerVersionEnablesDownload(version As String)
        Dim whoops As Boolean
        Dim u = Check(version, whoops)
        Assert.False(whoops)
        Assert.Equal("New update available!", u.Button2.Text)
        Assert.True(u.download.Enabled)
        u.Close()
    End Sub

    <Theory>
    <InlineData("2.0")>
    <InlineData("2.0" & vbLf)>
    Public Sub SameVersionFindsNoUpdate(version As String)
        Dim whoops As Boolean
        Dim u = Check(version, whoops)
        Assert.False(whoops)
        Assert.Equal("No update available", u.Button2.Text)
        Assert.False(u.download.Enabled)
        Assert.True(u.Button2.Enabled)
        u.Close()
    End Sub

    <Fact>
    Public Sub NoServerShowsWhoopsAndResetsTheCheck()
        Dim whoops As Boolean
        Dim u = Check(Nothing, whoops)
        Assert.True(whoops)
        Assert.Equal("Check for updates", u.Button2.Text)
        Assert.True(u.Button2.Enabled)
        Assert.False(u.download.Enabled)
        u.Close()
    End Sub
End Class
