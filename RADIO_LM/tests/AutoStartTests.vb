''' <summary>
''' First run and autostart: Core32.txt read by InitialForm at start, written by AutoStart.
''' </summary>
Public Class AutoStartTests
    Inherits FormTest

    <Fact>
    Public Sub SavedStationPlaysWhenTheMainWindowOpens()
        ' Station 7 in Core32.txt must leave the slider at 187 and fill both the main window's
        ' labels and the mini widget's labels before Start returns, so the saved choice is tuned
        ' while the splash hands over.
        Dim main As Form1 = Start("AutoStartStation == 7")
        Assert.Equal(187, main.TrackBar1.Value)
        Assert.Equal({"106.20 MHz", "Radio Javor", "106.20 MHz", "Srbija(Ivanjica)", "Pop"}, {main.Label1.Text, main.Label2.Text, main.Label12.Text, main.Label7.Text, main.Label17.Text})
        Assert.Equal({"106.20 MHz", "Radio Javor"}, {MiniWidget.Label1.Text, MiniWidget.Label2.Text})
        ' The splash's save writes the choice it read back where the next start reads it.
        InitialForm.Show()
        ' Deleting the file first means the next assertion can only pass if Button2 writes it
        ' again from the choice the splash read.
        File.Delete("Core32.txt")
        InitialForm.Button2.PerformClick()
        Assert.Equal("AutoStartStation == 7", File.ReadAllText("Core32.txt"))
    End Sub

    <Fact>
    Public Sub FirstRunClosesTheMainWindowAndShowsStartup()
        Start("null")
        ' The test passes whether the closed main window has left OpenForms or is only disposed;
        ' what it forbids is a live Form1.
        Assert.DoesNotContain(Application.OpenForms.OfType(Of Form1)(), Function(f) Not f.IsDisposed)
        Assert.True(startup.Visible)
        startup.Button10.PerformClick()
        Assert.False(startup.Button10.Enabled)
        Assert.True(AutoStart.Visible)
    End Sub

    <Theory>
    <InlineData("AutoStartStation == 8" & vbLf)>
    <InlineData(Nothing)>
    Public Sub UnreadableChoiceShowsInitialError(core32 As String)
        Dim seen As String = Nothing
        ' The timer ticks while Start pumps messages, so it can record the error dialog's text and
        ' press its Button3, letting the run go on to the main window.
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick, Sub()
                                        For Each dialog As InitialError In Application.OpenForms.OfType(Of InitialError)().ToList()
                                            seen = dialog.Label1.Text
                                            dialog.Button3.PerformClick()
                                        Next
                                    End Sub
            closer.Start()
            Dim main As Form1 = Start(core32)
            Assert.Equal("Greška pri pokretanju!!!", seen)
            ' Dismissing the error still ends with the main window shown.
            Assert.True(main.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub PostaviWritesTheChoiceOrReportsAMissingFile()
        ' A "null" file and a disabled Button10 reproduce a first run, so the test can see Postavi
        ' both write the file and enable startup's button again.
        File.WriteAllText("Core32.txt", "null")
        startup.Button10.Enabled = False
        AutoStart.Show()
        AutoStart.RadioButton8.Checked = True
        AutoStart.Button3.PerformClick()
        Assert.Equal("AutoStartStation == 8", File.ReadAllText("Core32.txt"))
        Assert.True(Succes.Visible)
        Assert.True(startup.Button10.Enabled)
        AutoStart.RadioButton16.Checked = True
        ' Button1 after picking station 16 leaves the file at 8, so only Button3 saves a choice.
        AutoStart.Button1.PerformClick()
        Assert.Equal("AutoStartStation == 8", File.ReadAllText("Core32.txt"))
        File.Delete("Core32.txt")
        AutoStart.Show()
        ' With Core32.txt gone, Button3 shows failed and does not create the file.
        AutoStart.Button3.PerformClick()
        Assert.True(failed.Visible)
        Assert.False(File.Exists("Core32.txt"))
    End Sub
End Class
