''' <summary>
''' The mouse-gesture filter, fed right-button strokes whose points come from Cursor.Position.
''' </summary>
Public Class GestureTests
    ''' <summary>
    ''' These are Win32 message numbers for move and right-button down and up. The filter gets only
    ''' the number, so the handle and parameters stay zero and it takes the points from
    ''' Cursor.Position.
    ''' </summary>
    Private Const WM_MOUSEMOVE As Integer = &H200
    Private Const WM_RBUTTONDOWN As Integer = &H204
    Private Const WM_RBUTTONUP As Integer = &H205

    Private Shared Function Send(filter As GestureFilter, msg As Integer) As Boolean
        Dim m As Message = Message.Create(IntPtr.Zero, msg, IntPtr.Zero, IntPtr.Zero)
        Return filter.PreFilterMessage(m)
    End Function

    ''' <summary>
    ''' Moves the cursor from (200, 200) by each leg in ten steps between a right-button-down and
    ''' a right-button-up; returns what the filter answered to the button-up.
    ''' </summary>
    Private Shared Function Stroke(filter As GestureFilter, ParamArray legs As Size()) As Boolean
        Dim at As New Point(200, 200)
        Cursor.Position = at
        Send(filter, WM_RBUTTONDOWN)
        For Each leg As Size In legs
            For i As Integer = 1 To 10
                ' Integer division spreads a leg over ten growing steps: for leg (100, 0) from
                ' (200, 200) the cursor visits (210, 200), (220, 200) and so on up to (300, 200).
                Cursor.Position = at + New Size(leg.Width * i \ 10, leg.Height * i \ 10)
                Send(filter, WM_MOUSEMOVE)
            Next
            ' Each leg starts where the last one ended: legs (0, -100) then (100, 0) go up to
            ' (200, 100), then right to (300, 100).
            at += leg
        Next
        Return Send(filter, WM_RBUTTONUP)
    End Function

    Private Shared Function Recognised(filter As GestureFilter, ParamArray legs As Size()) As GestureType
        Dim seen As GestureType = GestureType.None
        ' The handler keeps the last type reported, and None remains if the filter raises nothing.
        AddHandler filter.Gestures, Sub(sender, e) seen = e.GestureType
        Stroke(filter, legs)
        Return seen
    End Function

    <Fact>
    Public Sub StrokesAreReportedByTheirDirections()
        Assert.Equal(GestureType.Right, Recognised(New GestureFilter(), New Size(100, 0)))
        Assert.Equal(GestureType.Left, Recognised(New GestureFilter(), New Size(-100, 0)))
        Assert.Equal(GestureType.UpAndRight, Recognised(New GestureFilter(), New Size(0, -100), New Size(100, 0)))
        Assert.Equal(GestureType.RightAndUp, Recognised(New GestureFilter(), New Size(100, 0), New Size(0, -100)))
        Assert.Equal(GestureType.DownAndRight, Recognised(New GestureFilter(), New Size(0, 100), New Size(100, 0)))
        Assert.Equal(GestureType.LeftAndDown, Recognised(New GestureFilter(), New Size(-100, 0), New Size(0, 100)))
    End Sub

    <Fact>
    Public Sub AnAcceptedGestureSwallowsTheButtonUp()
        Dim filter As New GestureFilter()
        ' With no handler accepting, the button-up is let through (False). Once AcceptGesture is
        ' set, PreFilterMessage returns True, and the message is kept from the window.
        Assert.False(Stroke(filter, New Size(0, -100)))
        AddHandler filter.Gestures, Sub(sender, e) e.AcceptGesture = True
        Assert.True(Stroke(filter, New Size(0, -100)))
    End Sub

    <Fact>
    Public Sub MaskedOrShortStrokesRaiseNothing()
        ' A filter built for Up alone ignores a rightward stroke, and a stroke of (8, -8) is too
        ' short to be reported.
        Assert.Equal(GestureType.None, Recognised(New GestureFilter(GestureType.Up), New Size(100, 0)))
        Assert.Equal(GestureType.None, Recognised(New GestureFilter(), New Size(8, -8)))
    End Sub
End Class
