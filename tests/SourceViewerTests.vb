''' <summary>
''' Opens the source viewer from the browser twice, checking each time that one viewer shows an
''' empty address and the placeholder source before any page loads, and that its first button
''' disposes it.
''' </summary>
Public Class SourceViewerTests
    <Fact>
    Public Sub ViewSourceOpensWithPlaceholderBeforeAnyPageAndClosesAgainAndAgain()
        Dim browser = Global.ObbeLor.My.MyProject.Forms.main
        browser.Show()
        For i = 1 To 2
            browser.sourceButton.PerformClick()
            Dim viewer = Application.OpenForms.OfType(Of viewsource)().Single()
            Assert.True(viewer.Visible)
            Assert.Equal("", viewer.urlBox.Text)
            Assert.Equal("<!-- No sourcecode reported -->", viewer.TextBox1.Text)
            viewer.Button1.PerformClick()
            Assert.True(viewer.IsDisposed)
        Next
    End Sub
End Class
