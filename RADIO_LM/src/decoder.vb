' Declares an empty decoder class that has no members.
Namespace RADIO_LM
Public Class decoder

End Class
End Namespace
