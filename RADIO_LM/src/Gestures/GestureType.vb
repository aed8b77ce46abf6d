' Gesture directions as bit flags, each a distinct power of two, so several can be combined with
' Or and tested with And.
Namespace RADIO_LM.Gestures
<Flags()> _
Public Enum GestureType
    None = &H0

    Up = &H1
    Down = &H2
    Left = &H4
    Right = &H8

    UpAndLeft = &H10
    DownAndLeft = &H20
    DownAndRight = &H40
    UpAndRight = &H80

    LeftAndUp = &H100
    LeftAndDown = &H200
    RightAndDown = &H400
    RightAndUp = &H800

    ''' <summary>
    ''' Combines all twelve direction flags, giving &amp;HFFF.
    ''' </summary>
    AllTypes = Up Or Down Or Left Or Right Or UpAndLeft Or DownAndLeft Or _
               DownAndRight Or UpAndRight Or LeftAndUp Or LeftAndDown Or _
               RightAndDown Or RightAndUp
End Enum
End Namespace
