Namespace RADIO_LM
''' <summary>
''' Shown by AutoStart when Core32.txt is missing: PassError's dialog with its own text; OK closes it.
''' </summary>
Public Class failed
    Inherits PassError

    Public Sub New()
        Label1.Text = "Čuvanje nije uspelo!!!"
    End Sub
End Class
End Namespace
