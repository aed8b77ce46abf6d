''' <summary>
''' The main window's jobs, through Form1 as the program opens it.
''' </summary>
Public Class PlayerTests
    Inherits FormTest

    Private Shared Sub AssertTuned(main As Form1, position As Integer, labels As String())
        ' The seven labels are compared in this fixed order, with Label1 and Label12 both carrying
        ' the frequency.
        Assert.Equal(position, main.TrackBar1.Value)
        Assert.Equal(labels, {main.Label1.Text, main.Label2.Text, main.Label12.Text, main.Label7.Text, main.Label17.Text, main.Label19.Text, main.Label21.Text})
    End Sub

    <Fact>
    Public Sub StartShowsTheSplashThenTheMainWindowWithItsMenus()
        Dim main As Form1 = Start("AutoStartStation == 0")
        Assert.True(main.Visible)
        Assert.Equal({"Fajl", "Radio stanice", "Podešavanja", "Pomoć"}, main.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text))
        ' Both station menus list the same 16 stations.
        Assert.Equal(16, main.PrikažiRadioStaniceToolStripMenuItem.DropDownItems.Count)
        Assert.Equal(16, main.ToolStripMenuItem2.DropDownItems.Count)
        ' While the window is shown, the tray icon uses ContextMenuStrip2; background listening
        ' swaps it for ContextMenuStrip1.
        Assert.Same(main.ContextMenuStrip2, main.NotifyIcon1.ContextMenuStrip)
    End Sub

    <Fact>
    Public Sub SliderTunesAStationOrShowsNoSignal()
        Dim main As Form1 = Start("AutoStartStation == 0")
        main.TrackBar1.Value = 109
        ' Setting Value does not raise Scroll, so OnScroll is raised to run the tuning handler.
        Raise(main.TrackBar1, "OnScroll", EventArgs.Empty)
        ' Frequency is 87.5 plus a tenth of the position: 109 gives 98.40, and likewise 8 gives
        ' 88.30, 187 gives 106.20 and 193 gives 106.80.
        AssertTuned(main, 109, {"98.40 MHz", "Radio BN", "98.40 MHz", "Republika Srpska(Biljeljina)", "Narodna", "Vrlo Dobar - 4.1", "Odličan - 4.5"})
        Assert.Equal({"98.40 MHz", "Radio BN"}, {MiniWidget.Label1.Text, MiniWidget.Label2.Text})
        ' Position 21 has a no-signal block and, after it, the station's block.
        main.TrackBar1.Value = 21
        Raise(main.TrackBar1, "OnScroll", EventArgs.Empty)
        ' At 21 the station's block runs after the no-signal block, so the station's name is what
        ' remains on both windows.
        Assert.Equal("Radio Vladimirci", main.Label2.Text)
        Assert.Equal("Radio Vladimirci", MiniWidget.Label2.Text)
        main.TrackBar1.Value = 110
        Raise(main.TrackBar1, "OnScroll", EventArgs.Empty)
        Dim none As String = "Infromacija nije dostupna"
        ' Position 110 holds no station, so the frequency is still worked out while the name and
        ' the other five labels take the no-signal texts.
        AssertTuned(main, 110, {"98.50 MHz", "Nema signala", none, none, none, none, none})
        Assert.Equal({"98.50 MHz", "Nema signala"}, {MiniWidget.Label1.Text, MiniWidget.Label2.Text})
    End Sub

    <Fact>
    Public Sub PustiTunesTheSlidersStationAndLeavesOtherPositionsAlone()
        Dim main As Form1 = Start("AutoStartStation == 0")
        main.TrackBar1.Value = 118
        main.Button3.PerformClick()
        Assert.Equal({"99.30 MHz", "Radio AS"}, {main.Label1.Text, main.Label2.Text})
        main.TrackBar1.Value = 119
        main.Button3.PerformClick()
        ' At 119, which holds no station, Button3 keeps 99.30 and Radio AS instead of showing no
        ' signal as scrolling does.
        Assert.Equal({"99.30 MHz", "Radio AS"}, {main.Label1.Text, main.Label2.Text})
    End Sub

    <Fact>
    Public Sub MenuItemsTuneTheirStations()
        Dim main As Form1 = Start("AutoStartStation == 0")
        main.ToolStripMenuItem12.PerformClick()
        ' A menu item also moves the slider, here to position 8.
        AssertTuned(main, 8, {"88.30 MHz", "RadioTunes 80s", "88.30 MHz", "SAD(NewYork)", "Klasični Rok", "Odličan - 4.6", "Vrlo Dobar - 3.8"})
        Assert.Equal("RadioTunes 80s", MiniWidget.Label2.Text)
        main.ToolStripMenuItem11.PerformClick()
        AssertTuned(main, 193, {"106.80 MHz", "Radio TopFM", "106.80 MHz", "Srbija(Beograd)", "Pop", "Vrlo Dobar - 4", "Vrlo Dobar - 3.7"})
    End Sub

    <Fact>
    Public Sub ThemeRecoloursTheWindowItsMenuAndTheListedForms()
        Dim main As Form1 = Start("AutoStartStation == 0")
        main.ZelenaToolStripMenuItem.PerformClick()
        Assert.Equal(Color.Green, main.BackColor)
        Assert.Equal(Color.Green, main.MenuStrip1.BackColor)
        Assert.Equal(Color.Green, My.Forms.TabControl.BackColor)
        Assert.Equal(Color.Green, BrowseStations.BackColor)
        ' The theme reaches forms that are not open, through their default instances.
        Assert.Equal(Color.Green, Topic1.BackColor)
    End Sub

    <Fact>
    Public Sub BackgroundListeningHidesTheWindowUntilTheTrayBringsItBack()
        Dim main As Form1 = Start("AutoStartStation == 0")
        main.Button7.PerformClick()
        Assert.False(main.Visible)
        Assert.Same(main.ContextMenuStrip1, main.NotifyIcon1.ContextMenuStrip)
        ' ToolStripMenuItem29 on the tray menu brings the window back and restores
        ' ContextMenuStrip2.
        main.ToolStripMenuItem29.PerformClick()
        Assert.True(main.Visible)
        Assert.Same(main.ContextMenuStrip2, main.NotifyIcon1.ContextMenuStrip)
    End Sub

    <Fact>
    Public Sub MiniModeShowsTheWidgetWhichFollowsTrayTuning()
        Dim main As Form1 = Start("AutoStartStation == 0")
        main.MiniModToolStripMenuItem1.PerformClick()
        Assert.False(main.Visible)
        Assert.True(MiniWidget.Visible)
        main.ToolStripMenuItem21.PerformClick()
        Assert.Equal("Radio BN", main.Label2.Text)
        ' The widget's label may change after the main window's, so the test pumps until it
        ' matches.
        PumpUntil(Function() MiniWidget.Label2.Text = "Radio BN")
        Assert.Equal("98.40 MHz", MiniWidget.Label1.Text)
    End Sub

    <Fact>
    Public Sub ButtonsAndItemsOpenTheirWindowsAndIzađiCloses()
        Dim main As Form1 = Start("AutoStartStation == 0")
        main.PrikažiRadioStaniceToolStripMenuItem.PerformClick()
        Assert.True(ViewStations.Visible)
        Dim lines As ListBox.ObjectCollection = ViewStations.ListBox1.Items
        ' Entries read as frequency, a dash, then name, in the same order as the menus, from first
        ' to sixteenth.
        Assert.Equal({16, "88.30 MHz - RadioTunes 80s", "106.80 MHz - Radio TopFM"}, {lines.Count, lines(0), lines(15)})
        main.Button13.PerformClick()
        Assert.True(AutoStart.Visible)
        ' AutoStart is closed so the next check proves the settings item opens it again.
        AutoStart.Close()
        main.PodešavanjaToolStripMenuItem1.PerformClick()
        Assert.True(AutoStart.Visible)
        main.PretragaStanicaToolStripMenuItem.PerformClick()
        Assert.True(BrowseStations.Visible)
        main.IzadjiToolStripMenuItem.PerformClick()
        PumpUntil(Function() main.IsDisposed)
    End Sub

    Private Declare Function MasterVolume Lib "user32" () As Integer

    <Fact>
    Public Sub VolumeButtonsRunThroughTheStandIn()
        Dim main As Form1 = Start("AutoStartStation == 0")
        ' Each volume button moves the level read back by one. Ticking CheckBox1 reads -1, and
        ' unticking it returns the level from before.
        Dim level As Integer = MasterVolume()
        main.Button9.PerformClick()
        Assert.Equal(level + 1, MasterVolume())
        level = MasterVolume()
        main.Button8.PerformClick()
        Assert.Equal(level - 1, MasterVolume())
        level = MasterVolume()
        main.CheckBox1.Checked = True
        Assert.Equal(-1, MasterVolume())
        main.CheckBox1.Checked = False
        Assert.Equal(level, MasterVolume())
    End Sub
End Class
