' A license form whose Button3 closes it; ticking CheckBox1 enables that button and unticking
' disables it, and on load the rich text box's text is copied into the list box's Text.
Namespace RADIO_LM
Public Class License

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Re-run on every toggle, so unticking after ticking locks the close button again.
        If CheckBox1.Checked = True Then
            Button3.Enabled = True
        Else
            Button3.Enabled = False
            Exit Sub
        End If


    End Sub

    Private Sub License_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListBox1.Text = RichTextBox1.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
End Namespace
