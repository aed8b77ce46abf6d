''' <summary>
''' Base of the player's tests: each test works in a temporary current folder of its own, where the
''' program looks for Core32.txt, and every form it leaves open is closed after it.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Private ReadOnly home As String = Directory.GetCurrentDirectory()
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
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

    Protected Shared Sub PumpUntil(done As Func(Of Boolean))
        Dim limit As Date = Date.Now.AddSeconds(30)
        Do Until done() OrElse Date.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(1)
        Loop
        Assert.True(done(), "timed out")
    End Sub

    ''' <summary>
    ''' Raises a control's event the way the control itself does, through its protected On method.
    ''' </summary>
    Protected Shared Sub Raise(target As Object, onMethod As String, args As EventArgs)
        target.GetType().GetMethod(onMethod, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {args})
    End Sub

    ''' <summary>
    ''' Starts the program as its MyApplication does, with Core32.txt holding the given text (no
    ''' file for Nothing), and waits until the splash has handed over.
    ''' </summary>
    Protected Shared Function Start(core32 As String) As Form1
        If core32 IsNot Nothing Then File.WriteAllText("Core32.txt", core32)
        Dim splash As InitialForm = InitialForm
        splash.Timer2.Interval = 1
        splash.Show()
        PumpUntil(Function() splash.IsDisposed)
        Return Form1
    End Function
End Class
