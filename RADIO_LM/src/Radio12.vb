Namespace RADIO_LM
''' <summary>
''' A window whose BackColor the theme handlers set; it has no content of its own.
''' </summary>
Public Class Radio12
    Inherits System.Windows.Forms.Form
End Class
End Namespace
