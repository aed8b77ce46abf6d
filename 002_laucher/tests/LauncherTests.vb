''' <summary>
''' The launcher's jobs, run through its default form instances as the program joins them.
''' </summary>
Public Class LauncherTests
    Private Shared Sub PumpUntil(done As Func(Of Boolean))
        Dim limit As Date = Date.Now.AddSeconds(60)
        Do Until done() OrElse Date.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(1)
        Loop
        Assert.True(done(), "timed out")
    End Sub

    <Fact>
    Public Sub FirstShowsTheSearchClosesItAndEndsOnSucess()
        Dim preparation As first = first
        preparation.Timer2.Interval = 1
        preparation.Show()
        PumpUntil(Function() preparation.ProgressBar1.Value >= 30)
        Dim search As BrowseStations = BrowseStations
        Assert.True(search.Visible)
        PumpUntil(Function() preparation.ProgressBar1.Value >= 150)
        Assert.True(search.IsDisposed)
        PumpUntil(Function() preparation.IsDisposed)
        Dim ready As Sucess = Sucess
        Assert.True(ready.Visible)
        Assert.Equal("RadioLM je spreman za rad!!!", ready.Label1.Text)
        ready.Button3.PerformClick()
        PumpUntil(Function() ready.IsDisposed)
    End Sub

    <Fact>
    Public Sub BrowseStationsTextsFollowTheBar()
        Dim search As New BrowseStations()
        search.Timer2.Interval = 20
        search.Show()
        Assert.Equal("Pokretanje pretrage...", search.Label2.Text)
        PumpUntil(Function() search.ProgressBar1.Value >= 66)
        Assert.Equal(66, search.ProgressBar1.Value)
        Assert.Equal("Dodavanje RADIO stanica:" & vbCrLf & "1.RadioTunes 80s", search.Label2.Text)
        PumpUntil(Function() search.ProgressBar1.Value >= 87)
        Assert.EndsWith(vbCrLf & "16.Radio TopFM" & vbCrLf & "Dodato je 16 RADIO stanica...", search.Label2.Text)
        search.Close()
    End Sub
End Class
