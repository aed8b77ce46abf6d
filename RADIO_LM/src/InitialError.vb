Namespace RADIO_LM
''' <summary>
''' Shown by InitialForm when Core32.txt holds no known choice: PassError's dialog with its own text; OK closes it.
''' </summary>
Public Class InitialError
    Inherits PassError

    Public Sub New()
        Label1.Text = "Greška pri pokretanju!!!"
    End Sub
End Class
End Namespace
