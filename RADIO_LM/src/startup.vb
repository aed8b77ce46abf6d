Namespace RADIO_LM
''' <summary>
''' The first-run window, shown when Core32.txt holds "null". Button10 opens AutoStart and stays
''' disabled until AutoStart's Postavi enables it again.
''' </summary>
Public Class startup
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Button10.Enabled = False
        AutoStart.Show()
    End Sub
End Class
End Namespace
