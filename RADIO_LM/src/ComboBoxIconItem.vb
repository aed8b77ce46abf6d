Namespace RADIO_LM
''' <summary>
''' An entry of ComboIcon: its text and the index of its icon in the combo's ImageList, -1 for none.
''' </summary>
Public Class ComboBoxIconItem
    Public Property Text As String = ""
    Public Property ImageIndex As Integer = -1

    Public Overrides Function ToString() As String
        Return Text
    End Function
End Class
End Namespace
