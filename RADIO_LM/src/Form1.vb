' Holds the form's control fields and the private native declarations it uses for volume and MCI
' commands. Each control sits in a WithEvents field, so its events reach any method that names the
' field in a Handles clause. The three app-command constants only work as the lParam of
' WM_APPCOMMAND through SendMessageW. mciSendString is a separate text-command channel that shares
' no state with the volume path.
Namespace RADIO_LM
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because each field is WithEvents, assigning a new control moves every Handles-clause
    ''' subscription to that instance and detaches the old one. Setting a field to Nothing leaves
    ''' those handlers unattached.
    ''' </summary>
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FajlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PomoćToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PodešavanjaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents IzadjiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PretragaStanicaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TemaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CyanToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlavaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZelenaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BelaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DarkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LjubičastaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents AžuriranjaProgramaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SlušanjeUPozadiniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IzadjiIzProgramaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PodešavanjaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PomoćToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IzadjiIzProgramaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrikažiRadioStaniceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MINIModToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioTunes80sToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioVladimirciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioPingvinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioMoravaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioB92ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The volume buttons send WM_APPCOMMAND through user32; the app command sits in lParam's high
    ''' word. The unwired recording handlers drive winmm's MCI.
    ''' </summary>
    Private Declare Function SendMessageW Lib "user32" (ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    ''' <summary>
    ''' SendMessageW delivers this message synchronously. The call returns only after the target
    ''' window's procedure has handled it, and the IntPtr it returns is that procedure's result.
    ''' </summary>
    Private Const WM_APPCOMMAND As Integer = &H319
    ''' <summary>
    ''' These values are already shifted into the high word so they can be passed as lParam
    ''' unchanged. Mute is 8 &lt;&lt; 16 = &amp;H80000, down is 9 &lt;&lt; 16 = &amp;H90000 and up
    ''' is 10 &lt;&lt; 16 = &amp;HA0000. The low word, read as key-state flags, stays zero.
    ''' </summary>
    Private Const APPCOMMAND_VOLUME_MUTE As Integer = &H80000
    Private Const APPCOMMAND_VOLUME_DOWN As Integer = &H90000
    Private Const APPCOMMAND_VOLUME_UP As Integer = &HA0000
    ''' <summary>
    ''' The Ansi entry point converts the command text to the system code page before the call. It
    ''' returns zero on success or an MCI error code otherwise. uReturnLength must not exceed the
    ''' characters the lpstrReturnString buffer actually holds.
    ''' </summary>
    Private Declare Function mciSendString Lib "winmm" Alias "mciSendStringA" (ByVal lpstrCommand As String, ByVal lpstrReturnString As String, ByVal uReturnLength As Integer, ByVal hwndCallback As Integer) As Integer
End Class
End Namespace
