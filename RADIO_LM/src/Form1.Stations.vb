' Tunes the radio to one of sixteen stations picked from menus, and hides the window for
' background or mini listening. Stations 1 to 9 only set the slider position and hand the rest to
' TrackBar1_Scroll. Stations 10 to 16 set the slider and then write the frequency, name, stream
' page in decoder.WebBrowser1, region, genre and two ratings themselves. Each station handler is
' wired to two or three menu items, so every copy of a station's entry runs the same code. The two
' hide handlers attach ContextMenuStrip1 to NotifyIcon1, giving the tray icon a menu while the
' window is hidden.
Namespace RADIO_LM
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' In this file these labels are written by the stations 10 to 16 handlers: Label12 repeats the
    ''' frequency shown in Label1, Label7 takes the region, Label17 the genre, and Label19 and
    ''' Label21 each take a rating word with a score.
    ''' </summary>
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label

    ''' <summary>
    ''' Stations 1 to 9 tune through the slider: each handler moves TrackBar1 to the station's
    ''' position and runs TrackBar1_Scroll, which writes every label, MiniWidget and the page.
    ''' </summary>
    Private Sub RadioTunes80sToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RadioTunes80sToolStripMenuItem.Click, RadioTunes80sToolStripMenuItem1.Click, ToolStripMenuItem12.Click
        ' Setting Value from code does not raise the Scroll event, so the direct call on the next
        ' line is what refreshes the display; the value must lie within TrackBar1's Minimum and
        ' Maximum or the setter throws.
        TrackBar1.Value = 8
        TrackBar1_Scroll(sender, e)
    End Sub

    Private Sub RadioVladimirciToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RadioVladimirciToolStripMenuItem.Click, RadioVladimirciToolStripMenuItem1.Click, ToolStripMenuItem13.Click
        TrackBar1.Value = 21
        TrackBar1_Scroll(sender, e)
    End Sub

    Private Sub RadioPingvinToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RadioPingvinToolStripMenuItem.Click, RadioPingvinToolStripMenuItem1.Click, ToolStripMenuItem14.Click
        TrackBar1.Value = 34
        TrackBar1_Scroll(sender, e)
    End Sub

    Private Sub RadioMoravaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RadioMoravaToolStripMenuItem.Click, RadioMoravaToolStripMenuItem1.Click, ToolStripMenuItem15.Click
        TrackBar1.Value = 44
        TrackBar1_Scroll(sender, e)
    End Sub

    Private Sub RadioB92ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RadioB92ToolStripMenuItem.Click, RadioB92ToolStripMenuItem1.Click, ToolStripMenuItem16.Click
        TrackBar1.Value = 76
        TrackBar1_Scroll(sender, e)
    End Sub

    Private Sub RadioBeogradIToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RadioBeogradIToolStripMenuItem.Click, ToolStripMenuItem17.Click
        TrackBar1.Value = 78
        TrackBar1_Scroll(sender, e)
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click, ToolStripMenuItem18.Click
        TrackBar1.Value = 88
        TrackBar1_Scroll(sender, e)
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click, ToolStripMenuItem19.Click
        TrackBar1.Value = 94
        TrackBar1_Scroll(sender, e)
    End Sub

    Private Sub OKRadioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OKRadioToolStripMenuItem.Click, ToolStripMenuItem20.Click
        TrackBar1.Value = 99
        TrackBar1_Scroll(sender, e)
    End Sub

    ''' <summary>
    ''' The handlers of stations 10 to 16 write the same controls in the same order. Each tuner
    ''' position follows (MHz − 87.5) × 10; for example, 98.40 MHz gives 109. Keep new stations on
    ''' this scale.
    ''' </summary>
    Private Sub RadioBNToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles RadioBNToolStripMenuItem1.Click, ToolStripMenuItem5.Click, ToolStripMenuItem21.Click
        ' Unlike stations 1 to 9 this handler does not call TrackBar1_Scroll, so every field it
        ' shows must be set here; leaving one out keeps the previous station's text in that label.
        TrackBar1.Value = 109
        Label1.Text = "98.40 MHz"
        Label2.Text = "Radio BN"
        ' Navigate starts loading the page in the decoder form's browser and returns before the
        ' page has loaded, so the label writes after it do not wait on the network.
        decoder.WebBrowser1.Navigate("http://www.radiobn.net/2012/slusatebn.html#.VY1i-ptnXK0")
        ' Label12 gets the same string as Label1, so changing a station's frequency means editing
        ' both strings and TrackBar1.Value together.
        Label12.Text = "98.40 MHz"
        Label7.Text = "Republika Srpska(Biljeljina)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 4.1"
        Label21.Text = "Odličan - 4.5"
    End Sub

    Private Sub RadioASToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RadioASToolStripMenuItem.Click, ToolStripMenuItem6.Click, ToolStripMenuItem22.Click
        ' On the tuner scale, (99.30 − 87.5) × 10 = 118.
        TrackBar1.Value = 118
        Label1.Text = "99.30 MHz"
        Label2.Text = "Radio AS"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/as-sabac.html")
        Label12.Text = "99.30 MHz"
        Label7.Text = "Srbija(Šabac)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 3.7"
        Label21.Text = "Vrlo Dobar - 4.1"

    End Sub

    Private Sub ToolStripMenuItem28_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem28.Click, ToolStripMenuItem7.Click, ToolStripMenuItem23.Click
        ' Here (101.40 − 87.5) × 10 = 139; a value off this scale would put the slider at a
        ' different point than the frequency written into Label1 and Label12.
        TrackBar1.Value = 139
        Label1.Text = "101.40 MHz"
        Label2.Text = "Fokus Radio"
        decoder.WebBrowser1.Navigate("http://delicast.com/radio/q:radio%20fokus/Radio_Fokus")
        Label12.Text = "101.40 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Zabavna"
        Label19.Text = "Vrlo Dobar - 4.3"
        Label21.Text = "Odličan - 4.5"

    End Sub

    Private Sub RadioSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RadioSToolStripMenuItem.Click, ToolStripMenuItem8.Click, ToolStripMenuItem24.Click
        TrackBar1.Value = 173
        Label1.Text = "104.80 MHz"
        Label2.Text = "Radio S"
        decoder.WebBrowser1.Navigate("http://www.radio-uzivo.com/stanica/Radio-S")
        Label12.Text = "104.80 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Zabavna"
        Label19.Text = "Vrlo Dobar - 4.4"
        Label21.Text = "Odličan - 4.5"

    End Sub

    Private Sub RadioBrčkoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RadioBrčkoToolStripMenuItem.Click, ToolStripMenuItem9.Click, ToolStripMenuItem25.Click
        ' Brčko sits only two steps above Radio S at 173, since 105.00 − 104.80 = 0.20 MHz and
        ' each 0.1 MHz is one slider step.
        TrackBar1.Value = 175
        Label1.Text = "105.00 MHz"
        Label2.Text = "Radio Brčko"
        decoder.WebBrowser1.Navigate("http://streema.com/radios/play/4085")
        Label12.Text = "105.00 MHz"
        Label7.Text = "Republika Srpska(Brčko)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 4.0"
        Label21.Text = "Vrlo Dobar - 4.1"

    End Sub

    Private Sub RadioJavorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RadioJavorToolStripMenuItem.Click, ToolStripMenuItem10.Click, ToolStripMenuItem26.Click
        TrackBar1.Value = 187
        Label1.Text = "106.20 MHz"
        Label2.Text = "Radio Javor"
        decoder.WebBrowser1.Navigate("http://www.radiojavor.rs")
        Label12.Text = "106.20 MHz"
        Label7.Text = "Srbija(Ivanjica)"
        Label17.Text = "Pop"
        Label19.Text = "Vrlo Dobar - 3.5"
        Label21.Text = "Dobar - 3.3"

    End Sub

    Private Sub RadioTopFMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RadioTopFMToolStripMenuItem.Click, ToolStripMenuItem11.Click, ToolStripMenuItem27.Click
        ' The highest position set in this file: (106.80 − 87.5) × 10 = 193, which TrackBar1's
        ' Maximum must allow.
        TrackBar1.Value = 193
        Label1.Text = "106.80 MHz"
        Label2.Text = "Radio TopFM"
        decoder.WebBrowser1.Navigate("http://tekstovi-pesama.com/radio-stanice/srbija/beograd/radio-topfm/18/")
        Label12.Text = "106.80 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Pop"
        Label19.Text = "Vrlo Dobar - 4"
        Label21.Text = "Vrlo Dobar - 3.7"

    End Sub

    Private Sub SlušanjeUPozadiniToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SlušanjeUPozadiniToolStripMenuItem1.Click
        ' ShowInTaskbar is cleared before the form is hidden, so no taskbar button is left for the
        ' hidden window; the form is hidden rather than closed, so its controls keep the current
        ' station.
        ShowInTaskbar = False
        Me.Visible = False
        ' The menu is assigned on every hide, so both hide paths leave the tray icon with the same
        ' right-click menu.
        NotifyIcon1.ContextMenuStrip = ContextMenuStrip1
    End Sub

    Private Sub MiniModToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles MiniModToolStripMenuItem1.Click, MINIModToolStripMenuItem.Click
        ShowInTaskbar = False
        Me.Visible = False
        ' MiniWidget is shown only after the main window is hidden, leaving the widget on screen
        ' in place of the main window.
        MiniWidget.Show()
        NotifyIcon1.ContextMenuStrip = ContextMenuStrip1
    End Sub
End Class
End Namespace
