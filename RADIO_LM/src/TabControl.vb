Namespace RADIO_LM
''' <summary>
''' Acts as a small menu screen in which each button wired with a Handles clause opens another
''' screen through Show, and Button5 closes this one instead.
''' </summary>
Public Class TabControl


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    Private Sub TabControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Show opens each screen modelessly, so the help window stays usable alongside it.
        AboutForm.Show()
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' License opens the same way as the About screen, so this handler returns at once without
        ' waiting for that window to close.
        License.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Topics.Show()
    End Sub

    ''' <summary>
    ''' Close acts on this menu only; the screens it opened are not closed by this call.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        start.Show()
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The e-mail button opens the Login screen.
        Login.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The beginners button opens the start screen.
        start.Show()
    End Sub
End Class
End Namespace
