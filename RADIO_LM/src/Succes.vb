Namespace RADIO_LM
''' <summary>
''' Shown by AutoStart when the choice is saved: PassError's dialog with its own text; OK closes it.
''' </summary>
Public Class Succes
    Inherits PassError

    Public Sub New()
        Label1.Text = "Uspešno sačuvano!!!"
    End Sub
End Class
End Namespace
