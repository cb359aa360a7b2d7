<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Ui
    ' Pumps the message loop until the condition holds or the seconds have passed.
    Public Function WaitFor(condition As Func(Of Boolean), seconds As Double) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        Do Until condition() OrElse DateTime.Now > deadline
            ' DoEvents lets the splash's timers tick, since the test thread runs no message loop
            ' of its own.
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        ' The condition is checked once more, so one that is met just after the deadline still
        ' counts.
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

    <Fact>
    Public Sub SplashTicksCanShowEveryMessage()
        Dim s As New splash()
        ' OnTick is the protected method that raises Tick, so calling it by reflection fires the
        ' splash's handler at once, without waiting on the interval.
        Dim tick = GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim seen As New HashSet(Of String)
        For i = 1 To 2000
            tick.Invoke(s.setRandomText, {EventArgs.Empty})
            seen.Add(s.randomText.Text)
        Next
        ' The loading text is dropped so that only the other messages are counted.
        seen.Remove("Loading program...")
        Assert.Equal(15, seen.Count)
    End Sub
End Class
