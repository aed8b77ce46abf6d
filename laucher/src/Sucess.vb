''' <summary>
''' Shown by first when the preparation ends; OK closes it, and with it the launcher.
''' </summary>
Public Class Sucess
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
