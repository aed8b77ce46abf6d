''' <summary>
''' The player's jobs, run through its default form instances as the program joins them. Each test
''' works in a temporary current folder of its own, where the program looks for Core32.txt, and
''' closes every form it leaves open.
''' </summary>
Public Class PlayerTests
    Implements IDisposable

    Private ReadOnly home As String = Directory.GetCurrentDirectory()
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(folder)
        Directory.SetCurrentDirectory(folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Close()
        Next
        Application.DoEvents()
        Directory.SetCurrentDirectory(home)
        Directory.Delete(folder, True)
    End Sub

    Private Shared Sub PumpUntil(done As Func(Of Boolean))
        Dim limit As Date = Date.Now.AddSeconds(30)
        Do Until done() OrElse Date.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(1)
        Loop
        Assert.True(done(), "timed out")
    End Sub

    ''' <summary>
    ''' Starts the program as its MyApplication does, with Core32.txt holding the given text, and
    ''' waits until the splash has handed over to the main window.
    ''' </summary>
    Private Shared Function Start(core32 As String) As Form1
        If core32 IsNot Nothing Then File.WriteAllText("Core32.txt", core32)
        Dim splash As InitialForm = InitialForm
        splash.Timer2.Interval = 1
        splash.Show()
        PumpUntil(Function() splash.IsDisposed)
        Return Form1
    End Function

    <Fact>
    Public Sub StartShowsTheSplashThenTheMainWindowWithItsMenus()
        Dim main As Form1 = Start("AutoStartStation == 0")
        Assert.True(main.Visible)
        Assert.Equal({"Fajl", "Radio stanice", "Podešavanja", "Pomoć"}, main.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text))
        Assert.Equal(16, main.PrikažiRadioStaniceToolStripMenuItem.DropDownItems.Count)
        Assert.Equal(16, main.ToolStripMenuItem2.DropDownItems.Count)
        Assert.Same(main.ContextMenuStrip2, main.NotifyIcon1.ContextMenuStrip)
    End Sub
End Class
