' Drives the main radio window's event handlers. Tuning works by loading a station's web page into
' the browser on the decoder form: the slider position picks the station, and the two labels show
' its frequency and name. Menu items change the back color of this form and of every other form
' the program uses. Other handlers show or hide this window for background listening, record and
' play back audio through MCI, change the system volume, and open the program's other windows.
' Nothing is stored here between calls except what the controls and the default form instances
' hold.
Imports System.IO.Ports
Namespace RADIO_LM
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Load does no tuning of its own. It clicks Button14, so starting the program and pressing
    ''' that button follow the same path to the saved station.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Button14.PerformClick()

    End Sub
    ''' <summary>
    ''' Tunes the station saved in Core32.txt, which the still open InitialForm has read.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        InitialForm.Button1.PerformClick()
    End Sub

    ''' <summary>
    ''' One handler serves both the button and the settings menu item, so either of them opens the
    ''' same AutoStart window.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click, PodešavanjaToolStripMenuItem1.Click
        AutoStart.Show()
    End Sub

    ''' <summary>
    ''' Keeps MiniWidget in step with tuning that did not come from the slider (menus, autostart).
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        MiniWidget.Label1.Text = Label1.Text
        MiniWidget.Label2.Text = Label2.Text
    End Sub

    ''' <summary>
    ''' The button and the menu item share this handler and open the same station list.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, PrikažiRadioStaniceToolStripMenuItem.Click
        ViewStations.Show()

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub TemaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TemaToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Changes only this form and its menu strip. The theme handlers further down also recolor
    ''' every other form.
    ''' </summary>
    Private Sub PlavaToolStripMenuItem1_Click(sender As Object, e As EventArgs)

        Me.BackColor = Color.Blue
        Me.MenuStrip1.BackColor = Color.Blue
    End Sub

    Private Sub CyanToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.BackColor = Color.Cyan
        Me.MenuStrip1.BackColor = Color.Cyan
    End Sub

    ''' <summary>
    ''' Despite its name, this item sets the Bisque theme. Each other form is reached through its
    ''' Visual Basic default instance, which is created on first reference if it does not exist yet,
    ''' so a form gets the color before it is ever opened. A default form that is closed afterwards
    ''' is recreated on its next use and comes back with its designer color.
    ''' </summary>
    Private Sub PlavaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PlavaToolStripMenuItem.Click

        Me.BackColor = Color.Bisque
        Me.MenuStrip1.BackColor = Color.Bisque
        recordsucess.BackColor = Color.Bisque
        BrowseStations.BackColor = Color.Bisque
        BrowseDialog.BackColor = Color.Bisque
        ViewStations.BackColor = Color.Bisque
        RadioInfo.BackColor = Color.Bisque
        radio2.BackColor = Color.Bisque
        Radio3.BackColor = Color.Bisque
        Radio4.BackColor = Color.Bisque
        Radio5.BackColor = Color.Bisque
        Radio6.BackColor = Color.Bisque
        Radio7.BackColor = Color.Bisque
        Radio8.BackColor = Color.Bisque
        Radio9.BackColor = Color.Bisque
        Radio10.BackColor = Color.Bisque
        Radio11.BackColor = Color.Bisque
        Radio12.BackColor = Color.Bisque
        Radio13.BackColor = Color.Bisque
        Radio14.BackColor = Color.Bisque
        Radio15.BackColor = Color.Bisque
        Radio16.BackColor = Color.Bisque
        License.BackColor = Color.Bisque
        AboutForm.BackColor = Color.Bisque
        start.BackColor = Color.Bisque

        ' TabControl here is the form shown by the Pomoć items, not a tab page container. It is
        ' recolored with the two forms that follow it.
        TabControl.BackColor = Color.Bisque
        Topics.BackColor = Color.Bisque
        Topic1.BackColor = Color.Bisque
    End Sub

    Private Sub KlasičnaToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.BackColor = Color.BlueViolet
        Me.MenuStrip1.BackColor = Color.BlueViolet
    End Sub

    Private Sub DarkCyanToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.BackColor = Color.DarkCyan
        Me.MenuStrip1.BackColor = Color.DarkCyan

    End Sub

    ''' <summary>
    ''' Opens the help form. PomoćToolStripMenuItem1 further down does the same.
    ''' </summary>
    Private Sub PomoćToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PomoćToolStripMenuItem.Click
        TabControl.Show()

    End Sub

    ''' <summary>
    ''' Loads one fixed page into the decoder's browser. This replaces whatever station page was
    ''' playing there, and Button4 does the same thing.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click, ToolStripMenuItem30.Click
        decoder.WebBrowser1.Navigate("www.stopasasa.ru")
    End Sub

    ''' <summary>
    ''' Maps the slider position to a station. The frequency shown always equals 87.5 MHz plus the
    ''' slider value times 0.1 MHz. Each test is an exact match, so at most one block runs. A slider
    ''' value that matches no block leaves the labels and the page unchanged, so the previous
    ''' station keeps playing.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' Example: 87.5 + 8 × 0.1 = 88.3, which gives "88.30 MHz". Each block sets both labels,
        ' and Timer1 then copies them to MiniWidget.
        If TrackBar1.Value = 8 Then
            Label1.Text = "88.30 MHz"
            Label2.Text = "RadioTunes 80s"
            decoder.WebBrowser1.Navigate("http://tunein.com/radio/RadioTunes-80s-Rock-Hits-s163460/")


        End If

        If TrackBar1.Value = 21 Then
            Label1.Text = "89.60 MHz"
            Label2.Text = "Radio Vladimirci"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/vladimirci.html")


        End If

        If TrackBar1.Value = 34 Then
            Label1.Text = "90.90 MHz"
            Label2.Text = "Radio Pingvin"
            decoder.WebBrowser1.Navigate("http://www.radio-uzivo.com/stanica/Radio-Pingvin")

        End If
        If TrackBar1.Value = 44 Then
            Label1.Text = "91.90 MHz"
            Label2.Text = "Radio Morava"
            decoder.WebBrowser1.Navigate("http://delicast.com/radio/Radio_Morava")
        End If
        ' Slider value 76 gives 87.5 + 7.6 = 95.1 MHz, the value in the label.
        If TrackBar1.Value = 76 Then
            Label1.Text = "95.10 MHz"
            Label2.Text = "Radio B92"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/b92-beograd.html")


        End If
        If TrackBar1.Value = 78 Then
            Label1.Text = "95.30 MHz"
            Label2.Text = "Radio Beograd I"
            decoder.WebBrowser1.Navigate("http://delicast.com/radio/q:radio%20beograd%201/Radio_Beograd_1")

        End If
        If TrackBar1.Value = 88 Then
            Label1.Text = "96.30 MHz"
            Label2.Text = "Radio Index"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/index-beograd.html")
        End If

        If TrackBar1.Value = 94 Then
            Label1.Text = "96.90 MHz"
            Label2.Text = "Naxi Radio"
            decoder.WebBrowser1.Navigate("http://delicast.com/radio/Serbia/Naxi_Radio_96.9")
        End If

        If TrackBar1.Value = 99 Then
            Label1.Text = "97.40 MHz"
            Label2.Text = "OK Radio"
            decoder.WebBrowser1.Navigate("http://delicast.com/radio/Serbia/OK_Radio")
        End If

        If TrackBar1.Value = 109 Then
            Label1.Text = "98.40 MHz"
            Label2.Text = "Radio BN"
            decoder.WebBrowser1.Navigate("http://www.radiobn.net/2012/slusatebn.html#.VY1i-ptnXK0")
        End If

        If TrackBar1.Value = 118 Then
            Label1.Text = "99.30 MHz"
            Label2.Text = "Radio AS"
            decoder.WebBrowser1.Navigate("http://vaughnlive.tv/embed/video/radioas")
        End If

        If TrackBar1.Value = 139 Then
            Label1.Text = "101.40 MHz"
            Label2.Text = "Fokus Radio"
            decoder.WebBrowser1.Navigate("http://delicast.com/radio/q:radio%20fokus/Radio_Fokus")
        End If

        If TrackBar1.Value = 173 Then
            Label1.Text = "104.80 MHz"
            Label2.Text = "Radio S"
            decoder.WebBrowser1.Navigate("http://www.radio-uzivo.com/stanica/Radio-S")
        End If

        ' This station and the one before it are only two steps apart (173 and 175). They stay
        ' separate because each test checks for one exact slider value.
        If TrackBar1.Value = 175 Then
            Label1.Text = "105.00 MHz"
            Label2.Text = "Radio Brčko"
            decoder.WebBrowser1.Navigate("http://streema.com/radios/play/4085")
        End If

        If TrackBar1.Value = 187 Then
            Label1.Text = "106.20 MHz"
            Label2.Text = "Radio Javor"
            decoder.WebBrowser1.Navigate("http://www.radiojavor.rs")
        End If

        If TrackBar1.Value = 193 Then
            Label1.Text = "106.80 MHz"
            Label2.Text = "Radio TopFM"
            decoder.WebBrowser1.Navigate("http://tekstovi-pesama.com/radio-stanice/srbija/beograd/radio-topfm/18/")
        End If

    End Sub

    ''' <summary>
    ''' Loads the same fixed page as Button2, replacing the current station page.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        decoder.WebBrowser1.Navigate("www.stopasasa.ru")
    End Sub

    Private Sub TrackBar2_Scroll(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Sends WM_APPCOMMAND to this window with the handle as the source. The default window
    ''' procedure passes an unhandled app command up to the shell, so the system volume drops by one
    ''' step.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
    End Sub

    ''' <summary>
    ''' Same route as Button8, but raises the system volume one step.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_UP))
    End Sub

    ''' <summary>
    ''' The mute command toggles the system mute state rather than setting it.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs)
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_MUTE))
    End Sub

    ''' <summary>
    ''' Both branches send the same mute command because it toggles. The checkbox stays in step with
    ''' the real mute state only if both start out in agreement. A change of mute from outside this
    ''' program reverses their meaning.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_MUTE))
        Else
            SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_MUTE))
        End If
    End Sub
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Cyan theme. It reaches the same forms in the same order as the Bisque handler, so a form
    ''' added to one theme list has to be added to every one of them.
    ''' </summary>
    Private Sub CyanToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CyanToolStripMenuItem1.Click
        Me.BackColor = Color.Cyan
        Me.MenuStrip1.BackColor = Color.Cyan
        recordsucess.BackColor = Color.Cyan
        BrowseStations.BackColor = Color.Cyan
        BrowseDialog.BackColor = Color.Cyan
        ViewStations.BackColor = Color.Cyan
        RadioInfo.BackColor = Color.Cyan
        radio2.BackColor = Color.Cyan
        Radio3.BackColor = Color.Cyan
        Radio4.BackColor = Color.Cyan
        Radio5.BackColor = Color.Cyan
        Radio6.BackColor = Color.Cyan
        Radio7.BackColor = Color.Cyan
        Radio8.BackColor = Color.Cyan
        Radio9.BackColor = Color.Cyan
        Radio10.BackColor = Color.Cyan
        Radio11.BackColor = Color.Cyan
        Radio12.BackColor = Color.Cyan
        Radio13.BackColor = Color.Cyan
        Radio14.BackColor = Color.Cyan
        Radio15.BackColor = Color.Cyan
        Radio16.BackColor = Color.Cyan
        License.BackColor = Color.Cyan
        AboutForm.BackColor = Color.Cyan
        start.BackColor = Color.Cyan

        TabControl.BackColor = Color.Cyan
        Topics.BackColor = Color.Cyan
        Topic1.BackColor = Color.Cyan

    End Sub

    ''' <summary>
    ''' Violet theme, with the same form list as the other full themes.
    ''' </summary>
    Private Sub LjubičastaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LjubičastaToolStripMenuItem.Click
        Me.BackColor = Color.BlueViolet
        Me.MenuStrip1.BackColor = Color.BlueViolet
        recordsucess.BackColor = Color.BlueViolet
        BrowseStations.BackColor = Color.BlueViolet
        BrowseDialog.BackColor = Color.BlueViolet
        ViewStations.BackColor = Color.BlueViolet
        RadioInfo.BackColor = Color.BlueViolet
        radio2.BackColor = Color.BlueViolet
        Radio3.BackColor = Color.BlueViolet
        Radio4.BackColor = Color.BlueViolet
        Radio5.BackColor = Color.BlueViolet
        Radio6.BackColor = Color.BlueViolet
        Radio7.BackColor = Color.BlueViolet
        Radio8.BackColor = Color.BlueViolet
        Radio9.BackColor = Color.BlueViolet
        Radio10.BackColor = Color.BlueViolet
        Radio11.BackColor = Color.BlueViolet
        Radio12.BackColor = Color.BlueViolet
        Radio13.BackColor = Color.BlueViolet
        Radio14.BackColor = Color.BlueViolet
        Radio15.BackColor = Color.BlueViolet
        Radio16.BackColor = Color.BlueViolet
        License.BackColor = Color.BlueViolet
        AboutForm.BackColor = Color.BlueViolet
        start.BackColor = Color.BlueViolet

        TabControl.BackColor = Color.BlueViolet
        Topics.BackColor = Color.BlueViolet
        Topic1.BackColor = Color.BlueViolet

    End Sub

    ''' <summary>
    ''' Dark cyan theme, with the same form list.
    ''' </summary>
    Private Sub DarkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DarkToolStripMenuItem.Click
        Me.BackColor = Color.DarkCyan
        Me.MenuStrip1.BackColor = Color.DarkCyan
        recordsucess.BackColor = Color.DarkCyan
        BrowseStations.BackColor = Color.DarkCyan
        BrowseDialog.BackColor = Color.DarkCyan
        ViewStations.BackColor = Color.DarkCyan
        RadioInfo.BackColor = Color.DarkCyan
        radio2.BackColor = Color.DarkCyan
        Radio3.BackColor = Color.DarkCyan
        Radio4.BackColor = Color.DarkCyan
        Radio5.BackColor = Color.DarkCyan
        Radio6.BackColor = Color.DarkCyan
        Radio7.BackColor = Color.DarkCyan
        Radio8.BackColor = Color.DarkCyan
        Radio9.BackColor = Color.DarkCyan
        Radio10.BackColor = Color.DarkCyan
        Radio11.BackColor = Color.DarkCyan
        Radio12.BackColor = Color.DarkCyan
        Radio13.BackColor = Color.DarkCyan
        Radio14.BackColor = Color.DarkCyan
        Radio15.BackColor = Color.DarkCyan
        Radio16.BackColor = Color.DarkCyan
        License.BackColor = Color.DarkCyan
        AboutForm.BackColor = Color.DarkCyan
        start.BackColor = Color.DarkCyan

        TabControl.BackColor = Color.DarkCyan
        Topics.BackColor = Color.DarkCyan
        Topic1.BackColor = Color.DarkCyan

    End Sub

    Private Sub ŽutaToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Green theme, with the same form list.
    ''' </summary>
    Private Sub ZelenaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZelenaToolStripMenuItem.Click
        Me.BackColor = Color.Green
        Me.MenuStrip1.BackColor = Color.Green
        recordsucess.BackColor = Color.Green
        BrowseStations.BackColor = Color.Green
        BrowseDialog.BackColor = Color.Green
        ViewStations.BackColor = Color.Green
        RadioInfo.BackColor = Color.Green
        radio2.BackColor = Color.Green
        Radio3.BackColor = Color.Green
        Radio4.BackColor = Color.Green
        Radio5.BackColor = Color.Green
        Radio6.BackColor = Color.Green
        Radio7.BackColor = Color.Green
        Radio8.BackColor = Color.Green
        Radio9.BackColor = Color.Green
        Radio10.BackColor = Color.Green
        Radio11.BackColor = Color.Green
        Radio12.BackColor = Color.Green
        Radio13.BackColor = Color.Green
        Radio14.BackColor = Color.Green
        Radio15.BackColor = Color.Green
        Radio16.BackColor = Color.Green
        License.BackColor = Color.Green
        AboutForm.BackColor = Color.Green
        start.BackColor = Color.Green

        TabControl.BackColor = Color.Green
        Topics.BackColor = Color.Green
        Topic1.BackColor = Color.Green

    End Sub

    ''' <summary>
    ''' White theme, with the same form list.
    ''' </summary>
    Private Sub BelaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BelaToolStripMenuItem.Click
        Me.BackColor = Color.White
        Me.MenuStrip1.BackColor = Color.White
        recordsucess.BackColor = Color.White
        BrowseStations.BackColor = Color.White
        BrowseDialog.BackColor = Color.White
        ViewStations.BackColor = Color.White
        RadioInfo.BackColor = Color.White
        radio2.BackColor = Color.White
        Radio3.BackColor = Color.White
        Radio4.BackColor = Color.White
        Radio5.BackColor = Color.White
        Radio6.BackColor = Color.White
        Radio7.BackColor = Color.White
        Radio8.BackColor = Color.White
        Radio9.BackColor = Color.White
        Radio10.BackColor = Color.White
        Radio11.BackColor = Color.White
        Radio12.BackColor = Color.White
        Radio13.BackColor = Color.White
        Radio14.BackColor = Color.White
        Radio15.BackColor = Color.White
        Radio16.BackColor = Color.White
        License.BackColor = Color.White
        AboutForm.BackColor = Color.White
        start.BackColor = Color.White

        TabControl.BackColor = Color.White
        Topics.BackColor = Color.White
        Topic1.BackColor = Color.White
    End Sub

    Private Sub CrnaToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Starts recording through the MCI string interface. The device alias opened here is reused by
    ''' the save and close commands in Button11, so the two handlers must run as a start/stop pair.
    ''' </summary>
    Private Sub Button10_Click_1(sender As Object, e As EventArgs)
        Dim sreturn As String = ""
        ' "open new" creates an empty waveform recording device under the alias hrsSound. Every
        ' later command refers to the device by this alias.
        mciSendString("open new Type waveaudio Alias hrsSound", sreturn, 9, 9)
        ' Recording continues in the background until Button11 saves and closes the alias.
        mciSendString("record hrsSound", "", 9, 9)
        Label6.Text = "Snimanje..."
        Label6.Visible = True
    End Sub

    ''' <summary>
    ''' Stops the recording session begun in Button10_Click_1 and then confirms it with the
    ''' recordsucess window.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs)
        ' The save must come before close. Closing a "new" device throws away anything that has
        ' not been saved. The file lands at a fixed path on drive D, and each recording overwrites
        ' the last one.
        mciSendString("save hrsSound D:record1.mp3", "", 9, 9)
        ' Closing releases the alias, so a later Button10_Click_1 can open hrsSound again.
        mciSendString("close hrsSound", "", 0, 0)
        recordsucess.Show()
        Label6.Text = "Zaustavljeno..."
        Label6.Visible = False

    End Sub

    ''' <summary>
    ''' Plays back the file that Button11 saved, from the same fixed path.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs)

        Label6.Text = "Puštanje..."
        Label6.Visible = True
        ' Background mode returns at once while playback continues. The label stays on
        ' "Puštanje..." after the sound ends, because nothing here resets it.
        My.Computer.Audio.Play("D:record1.mp3", AudioPlayMode.Background)
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button7_Click_1(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Closes this main window.
    ''' </summary>
    Private Sub IzadjiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IzadjiToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)

    End Sub

    ''' <summary>
    ''' Opens drive D in the shell's file browser, where Button11 saves the recording.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs)
        System.Diagnostics.Process.Start("D:")
    End Sub

    ''' <summary>
    ''' Shows the decoder form, whose browser receives every Navigate call in this file.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs)
        decoder.Show()
    End Sub

    ''' <summary>
    ''' Opens the station search window.
    ''' </summary>
    Private Sub PretragaStanicaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PretragaStanicaToolStripMenuItem.Click
        BrowseStations.Show()
    End Sub

    Private Sub AžuriranjaProgramaToolStripMenuItem_Click(sender As Object, e As EventArgs)
        LOG1.Show()
    End Sub

    ''' <summary>
    ''' Hides the window and its taskbar button but leaves the tray icon's menu as it was. Button7
    ''' also swaps that menu.
    ''' </summary>
    Private Sub Button6_Click_1(sender As Object, e As EventArgs)
        Me.ShowInTaskbar = False
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Restores the window and taskbar button. It puts ContextMenuStrip2 back on the tray icon, so
    ''' the icon's menu differs depending on whether the window is visible or hidden.
    ''' </summary>
    Private Sub VratiSeUProgramToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem29.Click
        Me.ShowInTaskbar = True
        Me.Visible = True
        NotifyIcon1.ContextMenuStrip = ContextMenuStrip2

    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick


    End Sub


    ''' <summary>
    ''' Sends the program to the background. The window and taskbar button disappear, and the tray
    ''' icon gets ContextMenuStrip1. From that menu, item 29 brings the window back.
    ''' </summary>
    Private Sub Button7_Click_2(sender As Object, e As EventArgs) Handles Button7.Click
        Me.ShowInTaskbar = False
        Me.Visible = False
        NotifyIcon1.ContextMenuStrip = ContextMenuStrip1

    End Sub

    ''' <summary>
    ''' Opens the update log window.
    ''' </summary>
    Private Sub AžuriranjaProgramaToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AžuriranjaProgramaToolStripMenuItem1.Click

        LOG1.Show()

    End Sub

    ''' <summary>
    ''' Same hide-to-tray steps as Button7, reached from the menu.
    ''' </summary>
    Private Sub SlušanjeUPozadiniToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SlušanjeUPozadiniToolStripMenuItem.Click
        Me.ShowInTaskbar = False
        Me.Visible = False
        NotifyIcon1.ContextMenuStrip = ContextMenuStrip1
    End Sub

    ''' <summary>
    ''' Opens the update window.
    ''' </summary>
    Private Sub Button6_Click_2(sender As Object, e As EventArgs)
        UpdateForm.Show()

    End Sub

    Private Sub PomoćToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PomoćToolStripMenuItem1.Click
        TabControl.Show()

    End Sub

    Private Sub PretragaStanicaToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        BrowseStations.Show()

    End Sub

    ''' <summary>
    ''' Closes this main window, like the other exit items.
    ''' </summary>
    Private Sub IzadjiIzProgramaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IzadjiIzProgramaToolStripMenuItem.Click
        Me.Close()

    End Sub

    Private Sub AžuriranjeProgramaToolStripMenuItem_Click(sender As Object, e As EventArgs)
        LOG1.Show()

    End Sub

    ''' <summary>
    ''' Another exit item with the same effect.
    ''' </summary>
    Private Sub IzadjiIzProgramaToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles IzadjiIzProgramaToolStripMenuItem1.Click
        Me.Close()

    End Sub

    Private Sub Button6_Click_3(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Exit item wired to IzadjiIzProgramaToolStripMenuItem3 despite its method name. It also
    ''' closes the main window.
    ''' </summary>
    Private Sub IzadjiIzProgramaToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles IzadjiIzProgramaToolStripMenuItem3.Click
        Me.Close()
    End Sub
End Class
End Namespace
