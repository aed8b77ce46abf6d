Namespace RADIO_LM
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FajlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PretragaStanicaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AžuriranjaProgramaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlušanjeUPozadiniToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiniModToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IzadjiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioStaniceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioTunes80sToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioVladimirciToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioPingvinToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioMoravaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioB92ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioBNToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioASToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioBrčkoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioJavorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioTopFMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PodešavanjaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TemaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlavaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CyanToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZelenaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BelaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LjubičastaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PomoćToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlušanjeUPozadiniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MINIModToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IzadjiIzProgramaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrikažiRadioStaniceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioTunes80sToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioVladimirciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioPingvinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioMoravaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioB92ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioBeogradIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OKRadioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PodešavanjaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PomoćToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IzadjiIzProgramaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IzadjiIzProgramaToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FajlToolStripMenuItem, Me.RadioStaniceToolStripMenuItem, Me.PodešavanjaToolStripMenuItem, Me.PomoćToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.TabIndex = 0
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgramToolStripMenuItem, Me.PrikažiRadioStaniceToolStripMenuItem, Me.PodešavanjaToolStripMenuItem1, Me.PomoćToolStripMenuItem1, Me.IzadjiIzProgramaToolStripMenuItem1})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem29, Me.ToolStripMenuItem30, Me.IzadjiIzProgramaToolStripMenuItem3})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'FajlToolStripMenuItem
        '
        Me.FajlToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PretragaStanicaToolStripMenuItem, Me.AžuriranjaProgramaToolStripMenuItem1, Me.SlušanjeUPozadiniToolStripMenuItem1, Me.MiniModToolStripMenuItem1, Me.IzadjiToolStripMenuItem})
        Me.FajlToolStripMenuItem.Name = "FajlToolStripMenuItem"
        Me.FajlToolStripMenuItem.Text = "Fajl"
        '
        'PretragaStanicaToolStripMenuItem
        '
        Me.PretragaStanicaToolStripMenuItem.Name = "PretragaStanicaToolStripMenuItem"
        Me.PretragaStanicaToolStripMenuItem.Text = "Pretraga stanica..."
        '
        'AžuriranjaProgramaToolStripMenuItem1
        '
        Me.AžuriranjaProgramaToolStripMenuItem1.Name = "AžuriranjaProgramaToolStripMenuItem1"
        Me.AžuriranjaProgramaToolStripMenuItem1.Text = "Ažuriranja programa..."
        '
        'SlušanjeUPozadiniToolStripMenuItem1
        '
        Me.SlušanjeUPozadiniToolStripMenuItem1.Name = "SlušanjeUPozadiniToolStripMenuItem1"
        Me.SlušanjeUPozadiniToolStripMenuItem1.Text = "Slušanje u pozadini"
        '
        'MiniModToolStripMenuItem1
        '
        Me.MiniModToolStripMenuItem1.Name = "MiniModToolStripMenuItem1"
        Me.MiniModToolStripMenuItem1.Text = "MINI mod"
        '
        'IzadjiToolStripMenuItem
        '
        Me.IzadjiToolStripMenuItem.Name = "IzadjiToolStripMenuItem"
        Me.IzadjiToolStripMenuItem.Text = "Izađi"
        '
        'RadioStaniceToolStripMenuItem
        '
        Me.RadioStaniceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RadioTunes80sToolStripMenuItem1, Me.RadioVladimirciToolStripMenuItem1, Me.RadioPingvinToolStripMenuItem1, Me.RadioMoravaToolStripMenuItem1, Me.RadioB92ToolStripMenuItem1, Me.RadioBNToolStripMenuItem1, Me.RadioASToolStripMenuItem, Me.ToolStripMenuItem28, Me.RadioSToolStripMenuItem, Me.RadioBrčkoToolStripMenuItem, Me.RadioJavorToolStripMenuItem, Me.RadioTopFMToolStripMenuItem})
        Me.RadioStaniceToolStripMenuItem.Name = "RadioStaniceToolStripMenuItem"
        Me.RadioStaniceToolStripMenuItem.Text = "Radio stanice"
        '
        'RadioTunes80sToolStripMenuItem1
        '
        Me.RadioTunes80sToolStripMenuItem1.Name = "RadioTunes80sToolStripMenuItem1"
        Me.RadioTunes80sToolStripMenuItem1.Text = "RadioTunes 80s"
        '
        'RadioVladimirciToolStripMenuItem1
        '
        Me.RadioVladimirciToolStripMenuItem1.Name = "RadioVladimirciToolStripMenuItem1"
        Me.RadioVladimirciToolStripMenuItem1.Text = "Radio Vladimirci"
        '
        'RadioPingvinToolStripMenuItem1
        '
        Me.RadioPingvinToolStripMenuItem1.Name = "RadioPingvinToolStripMenuItem1"
        Me.RadioPingvinToolStripMenuItem1.Text = "Radio Pingvin"
        '
        'RadioMoravaToolStripMenuItem1
        '
        Me.RadioMoravaToolStripMenuItem1.Name = "RadioMoravaToolStripMenuItem1"
        Me.RadioMoravaToolStripMenuItem1.Text = "Radio Morava"
        '
        'RadioB92ToolStripMenuItem1
        '
        Me.RadioB92ToolStripMenuItem1.Name = "RadioB92ToolStripMenuItem1"
        Me.RadioB92ToolStripMenuItem1.Text = "Radio B92"
        '
        'RadioBNToolStripMenuItem1
        '
        Me.RadioBNToolStripMenuItem1.Name = "RadioBNToolStripMenuItem1"
        Me.RadioBNToolStripMenuItem1.Text = "Radio BN"
        '
        'RadioASToolStripMenuItem
        '
        Me.RadioASToolStripMenuItem.Name = "RadioASToolStripMenuItem"
        Me.RadioASToolStripMenuItem.Text = "Radio AS"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Text = "Fokus Radio"
        '
        'RadioSToolStripMenuItem
        '
        Me.RadioSToolStripMenuItem.Name = "RadioSToolStripMenuItem"
        Me.RadioSToolStripMenuItem.Text = "Radio S"
        '
        'RadioBrčkoToolStripMenuItem
        '
        Me.RadioBrčkoToolStripMenuItem.Name = "RadioBrčkoToolStripMenuItem"
        Me.RadioBrčkoToolStripMenuItem.Text = "Radio Brčko"
        '
        'RadioJavorToolStripMenuItem
        '
        Me.RadioJavorToolStripMenuItem.Name = "RadioJavorToolStripMenuItem"
        Me.RadioJavorToolStripMenuItem.Text = "Radio Javor"
        '
        'RadioTopFMToolStripMenuItem
        '
        Me.RadioTopFMToolStripMenuItem.Name = "RadioTopFMToolStripMenuItem"
        Me.RadioTopFMToolStripMenuItem.Text = "Radio TopFM"
        '
        'PodešavanjaToolStripMenuItem
        '
        Me.PodešavanjaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TemaToolStripMenuItem})
        Me.PodešavanjaToolStripMenuItem.Name = "PodešavanjaToolStripMenuItem"
        Me.PodešavanjaToolStripMenuItem.Text = "Podešavanja"
        '
        'TemaToolStripMenuItem
        '
        Me.TemaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlavaToolStripMenuItem, Me.CyanToolStripMenuItem1, Me.ZelenaToolStripMenuItem, Me.BelaToolStripMenuItem, Me.DarkToolStripMenuItem, Me.LjubičastaToolStripMenuItem})
        Me.TemaToolStripMenuItem.Name = "TemaToolStripMenuItem"
        Me.TemaToolStripMenuItem.Text = "Tema"
        '
        'PlavaToolStripMenuItem
        '
        Me.PlavaToolStripMenuItem.Name = "PlavaToolStripMenuItem"
        Me.PlavaToolStripMenuItem.Text = "Plava"
        '
        'CyanToolStripMenuItem1
        '
        Me.CyanToolStripMenuItem1.Name = "CyanToolStripMenuItem1"
        Me.CyanToolStripMenuItem1.Text = "Cyan"
        '
        'ZelenaToolStripMenuItem
        '
        Me.ZelenaToolStripMenuItem.Name = "ZelenaToolStripMenuItem"
        Me.ZelenaToolStripMenuItem.Text = "Zelena"
        '
        'BelaToolStripMenuItem
        '
        Me.BelaToolStripMenuItem.Name = "BelaToolStripMenuItem"
        Me.BelaToolStripMenuItem.Text = "Bela"
        '
        'DarkToolStripMenuItem
        '
        Me.DarkToolStripMenuItem.Name = "DarkToolStripMenuItem"
        Me.DarkToolStripMenuItem.Text = "Dark"
        '
        'LjubičastaToolStripMenuItem
        '
        Me.LjubičastaToolStripMenuItem.Name = "LjubičastaToolStripMenuItem"
        Me.LjubičastaToolStripMenuItem.Text = "Ljubičasta"
        '
        'PomoćToolStripMenuItem
        '
        Me.PomoćToolStripMenuItem.Name = "PomoćToolStripMenuItem"
        Me.PomoćToolStripMenuItem.Text = "Pomoć"
        '
        'ProgramToolStripMenuItem
        '
        Me.ProgramToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SlušanjeUPozadiniToolStripMenuItem, Me.MINIModToolStripMenuItem, Me.IzadjiIzProgramaToolStripMenuItem})
        Me.ProgramToolStripMenuItem.Name = "ProgramToolStripMenuItem"
        Me.ProgramToolStripMenuItem.Text = "Program"
        '
        'SlušanjeUPozadiniToolStripMenuItem
        '
        Me.SlušanjeUPozadiniToolStripMenuItem.Name = "SlušanjeUPozadiniToolStripMenuItem"
        Me.SlušanjeUPozadiniToolStripMenuItem.Text = "Slušanje u pozadini"
        '
        'MINIModToolStripMenuItem
        '
        Me.MINIModToolStripMenuItem.Name = "MINIModToolStripMenuItem"
        Me.MINIModToolStripMenuItem.Text = "MINI mod"
        '
        'IzadjiIzProgramaToolStripMenuItem
        '
        Me.IzadjiIzProgramaToolStripMenuItem.Name = "IzadjiIzProgramaToolStripMenuItem"
        Me.IzadjiIzProgramaToolStripMenuItem.Text = "Izađi iz programa"
        '
        'PrikažiRadioStaniceToolStripMenuItem
        '
        Me.PrikažiRadioStaniceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RadioTunes80sToolStripMenuItem, Me.RadioVladimirciToolStripMenuItem, Me.RadioPingvinToolStripMenuItem, Me.RadioMoravaToolStripMenuItem, Me.RadioB92ToolStripMenuItem, Me.RadioBeogradIToolStripMenuItem, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.OKRadioToolStripMenuItem, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11})
        Me.PrikažiRadioStaniceToolStripMenuItem.Name = "PrikažiRadioStaniceToolStripMenuItem"
        Me.PrikažiRadioStaniceToolStripMenuItem.Text = "Prikaži radio stanice"
        '
        'RadioTunes80sToolStripMenuItem
        '
        Me.RadioTunes80sToolStripMenuItem.Name = "RadioTunes80sToolStripMenuItem"
        Me.RadioTunes80sToolStripMenuItem.Text = "RadioTunes 80s"
        '
        'RadioVladimirciToolStripMenuItem
        '
        Me.RadioVladimirciToolStripMenuItem.Name = "RadioVladimirciToolStripMenuItem"
        Me.RadioVladimirciToolStripMenuItem.Text = "Radio Vladimirci"
        '
        'RadioPingvinToolStripMenuItem
        '
        Me.RadioPingvinToolStripMenuItem.Name = "RadioPingvinToolStripMenuItem"
        Me.RadioPingvinToolStripMenuItem.Text = "Radio Pingvin"
        '
        'RadioMoravaToolStripMenuItem
        '
        Me.RadioMoravaToolStripMenuItem.Name = "RadioMoravaToolStripMenuItem"
        Me.RadioMoravaToolStripMenuItem.Text = "Radio Morava"
        '
        'RadioB92ToolStripMenuItem
        '
        Me.RadioB92ToolStripMenuItem.Name = "RadioB92ToolStripMenuItem"
        Me.RadioB92ToolStripMenuItem.Text = "Radio B92"
        '
        'RadioBeogradIToolStripMenuItem
        '
        Me.RadioBeogradIToolStripMenuItem.Name = "RadioBeogradIToolStripMenuItem"
        Me.RadioBeogradIToolStripMenuItem.Text = "Radio Beograd I"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Text = "Radio Index"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Text = "Naxi Radio"
        '
        'OKRadioToolStripMenuItem
        '
        Me.OKRadioToolStripMenuItem.Name = "OKRadioToolStripMenuItem"
        Me.OKRadioToolStripMenuItem.Text = "OK Radio"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Text = "Radio BN"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Text = "Radio AS"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Text = "Fokus Radio"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Text = "Radio S"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Text = "Radio Brčko"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Text = "Radio Javor"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Text = "Radio TopFM"
        '
        'PodešavanjaToolStripMenuItem1
        '
        Me.PodešavanjaToolStripMenuItem1.Name = "PodešavanjaToolStripMenuItem1"
        Me.PodešavanjaToolStripMenuItem1.Text = "Podešavanja"
        '
        'PomoćToolStripMenuItem1
        '
        Me.PomoćToolStripMenuItem1.Name = "PomoćToolStripMenuItem1"
        Me.PomoćToolStripMenuItem1.Text = "Pomoć"
        '
        'IzadjiIzProgramaToolStripMenuItem1
        '
        Me.IzadjiIzProgramaToolStripMenuItem1.Name = "IzadjiIzProgramaToolStripMenuItem1"
        Me.IzadjiIzProgramaToolStripMenuItem1.Text = "Izađi iz programa"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.ToolStripMenuItem20, Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripMenuItem26, Me.ToolStripMenuItem27})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Text = "Radio stanice"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Text = "RadioTunes 80s"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Text = "Radio Vladimirci"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Text = "Radio Pingvin"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Text = "Radio Morava"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Text = "Radio B92"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Text = "Radio Beograd I"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Text = "Radio Index"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Text = "Naxi Radio"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Text = "OK Radio"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Text = "Radio BN"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Text = "Radio AS"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Text = "Fokus Radio"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Text = "Radio S"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Text = "Radio Brčko"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Text = "Radio Javor"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Text = "Radio TopFM"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Text = "Vrati se u program"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Text = "Zaustavi"
        '
        'IzadjiIzProgramaToolStripMenuItem3
        '
        Me.IzadjiIzProgramaToolStripMenuItem3.Name = "IzadjiIzProgramaToolStripMenuItem3"
        Me.IzadjiIzProgramaToolStripMenuItem3.Text = "Izađi iz programa"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "RadioLM"
        Me.NotifyIcon1.Visible = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TrackBar1)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(496, 170)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = "Radio"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "87.50 MHz"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Nema signala"
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(6, 72)
        Me.TrackBar1.Maximum = 200
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(484, 45)
        Me.TrackBar1.TabIndex = 4
        Me.TrackBar1.TickFrequency = 10
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 134)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(90, 23)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Pusti"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(108, 134)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 23)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Zaustavi"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(204, 134)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 23)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "Zaustavi"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(376, 134)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Prikaži stanice"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(300, 134)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(70, 23)
        Me.Button6.TabIndex = 9
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.TrackBar2)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 203)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 80)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.Text = "Zvuk"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Jačina zvuka:"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(10, 42)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(30, 23)
        Me.Button8.TabIndex = 12
        Me.Button8.Text = "-"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(46, 42)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(30, 23)
        Me.Button9.TabIndex = 13
        Me.Button9.Text = "+"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(90, 46)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 14
        Me.CheckBox1.Text = "Bez zvuka"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TrackBar2
        '
        Me.TrackBar2.Location = New System.Drawing.Point(10, 70)
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(180, 45)
        Me.TrackBar2.TabIndex = 15
        Me.TrackBar2.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Location = New System.Drawing.Point(220, 203)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(288, 145)
        Me.GroupBox3.TabIndex = 16
        Me.GroupBox3.Text = "Informacije"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Frekvencija, mesto i žanr:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(20, 36)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Infromacija nije dostupna"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Infromacija nije dostupna"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(20, 68)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "Infromacija nije dostupna"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Ocene:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(20, 106)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 22
        Me.Label19.Text = "Infromacija nije dostupna"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(20, 122)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "Infromacija nije dostupna"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(12, 291)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(200, 23)
        Me.Button7.TabIndex = 24
        Me.Button7.Text = "Slušanje u pozadini"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(12, 320)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(200, 23)
        Me.Button13.TabIndex = 25
        Me.Button13.Text = "Automatsko pokretanje..."
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(600, 27)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 23)
        Me.Button14.TabIndex = 26
        Me.Button14.Text = "Button14"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(600, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 27
        Me.Label6.Text = ""
        Me.Label6.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cyan
        Me.ClientSize = New System.Drawing.Size(520, 355)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RadioLM"
        Me.MenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadioBeogradIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OKRadioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IzadjiIzProgramaToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents RadioStaniceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioTunes80sToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioVladimirciToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioPingvinToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioMoravaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioB92ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioBNToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioASToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioBrčkoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioJavorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioTopFMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SlušanjeUPozadiniToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MiniModToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
End Namespace
