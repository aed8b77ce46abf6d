''' <summary>
''' The launcher's jobs, run through its default form instances as the program joins them.
''' </summary>
Public Class LauncherTests
    Private Shared Sub PumpUntil(done As Func(Of Boolean))
        ' The limit is 60 seconds here, twice FormTest's, for the launcher's longer runs.
        Dim limit As Date = Date.Now.AddSeconds(60)
        Do Until done() OrElse Date.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(1)
        Loop
        Assert.True(done(), "timed out")
    End Sub

    <Fact>
    Public Sub LauncherShowsTheSearchThenEndsOnSucess()
        Dim preparation As first = first
        ' A 1 ms Timer2 makes the preparation bar advance as fast as the message loop allows.
        preparation.Timer2.Interval = 1
        Dim searchShown, searchClosed As Boolean
        Dim ready As String = Nothing
        ' The watcher ticks inside the loop that Run starts and samples the bar. Between 30 and
        ' 150, BrowseStations must be visible, and from 150 it must be closed. It also presses OK
        ' on Sucess, which closes it and lets Run return.
        Using watcher As New Timer With {.Interval = 1}
            AddHandler watcher.Tick, Sub()
                                         Dim value As Integer = preparation.ProgressBar1.Value
                                         If value >= 30 AndAlso value < 150 Then searchShown = BrowseStations.Visible
                                         If value >= 150 Then searchClosed = Not Application.OpenForms.OfType(Of BrowseStations)().Any()
                                         For Each done As Sucess In Application.OpenForms.OfType(Of Sucess)().ToList()
                                             ready = done.Label1.Text
                                             done.Button3.PerformClick()
                                         Next
                                     End Sub
            watcher.Start()
            ' Run blocks until the launcher's last form closes, so the assertions below see the
            ' finished run.
            My.Application.Run({})
        End Using
        Assert.True(searchShown)
        Assert.True(searchClosed)
        Assert.Equal("RadioLM je spreman za rad!!!", ready)
    End Sub

    <Fact>
    Public Sub BrowseStationsTextsFollowTheBar()
        Dim search As New BrowseStations()
        search.Timer2.Interval = 20
        search.Show()
        Assert.Equal("Pokretanje pretrage...", search.Label2.Text)
        PumpUntil(Function() search.ProgressBar1.Value >= 66)
        ' The bar must stop on exactly 66, the value at which only the first station is listed; a
        ' step that jumped past it would fail here.
        Assert.Equal(66, search.ProgressBar1.Value)
        Assert.Equal("Dodavanje RADIO stanica:" & vbCrLf & "1.RadioTunes 80s", search.Label2.Text)
        PumpUntil(Function() search.ProgressBar1.Value >= 87)
        ' By 87 all 16 stations are listed and the count line is appended after them.
        Assert.EndsWith(vbCrLf & "16.Radio TopFM" & vbCrLf & "Dodato je 16 RADIO stanica...", search.Label2.Text)
        search.Close()
    End Sub
End Class
