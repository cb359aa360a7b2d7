<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Ui
    ' Pumps the message loop until the condition holds or the seconds have passed.
    Public Function WaitFor(condition As Func(Of Boolean), seconds As Double) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        Do Until condition() OrElse DateTime.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function
End Module

Public Class StartTests
    <Fact>
    Public Sub SplashFillsItsBarThenHidesAndOpensMain()
        Dim s As New splash()
        s.Show()
        Assert.True(WaitFor(Function() Not s.Visible, 15))
        Assert.Equal(100, s.ProgressBar1.Value)
        Assert.True(Application.OpenForms.OfType(Of main)().Any(Function(m) m.Visible))
    End Sub
End Class
