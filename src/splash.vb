''' <summary>
''' On load, this form starts a timer whose ticks each show a random joke message and advance a tick
''' counter. The eighth tick shows a loading message and fills the progress bar. The ninth tick
''' hides this form and shows the main form.
''' </summary>
Public Class splash
    ''' <summary>
    ''' Counts the ticks since load; the load handler resets it and the tick handler checks it.
    ''' </summary>
    Dim count As Integer

    Private Sub splash_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        setRandomText.Start()
        count = 0
    End Sub

    Private Sub setRandomText_Tick(sender As Object, e As EventArgs) Handles setRandomText.Tick
        Dim ms As New List(Of String)
        ms.Add("Upgrading to version 100.0...")
        ms.Add("Calling with mom...")
        ms.Add("Eating an apple...")
        ms.Add("Removing your favorites :O...")
        ms.Add("Creating Linux version...")
        ms.Add("Adding an pinch of salt...")
        ms.Add("Going to supermarket...")
        ms.Add("Starting the car...")
        ms.Add("Talking to my neighbour...")
        ms.Add("Moving to Holland...")
        ms.Add("Drinking some beer...")
        ms.Add("Making some diner for you...")
        ms.Add("Adding some text to the randomtext list...")
        ms.Add("Telling my wife that she must cook because im hungry...")
        ms.Add("Going to the Camping for a nice vacance....")
        ' Rnd gives a value in [0, 1), so with 15 messages the index is 0 to 14; for example, 0.5
        ' picks index 7.
        randomText.Text = ms(Int(Rnd() * ms.Count))
        count = count + 1

        ' Ticks are 500 ms apart: tick 8 (about 4 s) fills the bar, and tick 9 opens main.
        If count = 8 Then
            randomText.Text = "Loading program..."
            ProgressBar1.Increment(100)
        ElseIf count = 9 Then
            randomText.Text = "Loading program..."
            ' Later ticks match neither branch, so main is shown only once.
            Me.Hide()
            main.Show()
        End If

    End Sub


End Class
