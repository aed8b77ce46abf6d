''' <summary>
''' A timed sequencer: each Timer2 tick raises ProgressBar1 by one, and at values 30, 150 and 999 it
''' opens BrowseStations, closes it, then shows Sucess and closes itself. Load starts the timer.
''' </summary>
Public Class first
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub first_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer2.Start()

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ProgressBar1.Increment(1)

        If ProgressBar1.Value = ProgressBar1.Maximum Then

        End If

        If ProgressBar1.Value = 30 Then
            BrowseStations.Show()

        ElseIf ProgressBar1.Value = 150 Then
            BrowseStations.Close()

        ElseIf ProgressBar1.Value = 999 Then
            Sucess.Show()
            Me.Close()

        End If
    End Sub

End Class
