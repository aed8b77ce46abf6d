' A startup form that loads a saved auto-start setting, lets the user apply or save it, and
' advances a progress bar until it hands over to Form1. On load it starts Timer2 and copies
' Core32.txt into RichTextBox1. Each tick grows the bar, and when the bar reaches 99 the form
' shows Form1 and closes itself. Button1_Click maps the box text to one preset station, writing
' its display text onto the default instances Form1 and MiniWidget and sending decoder's browser
' to a page. Button2_Click writes the box back to the file for the next load.
Imports System.IO

Namespace RADIO_LM
Public Class InitialForm

    ''' <summary>
    ''' Starts the timer before reading the file, so the hand-off to Form1 happens whether or not
    ''' Core32.txt exists; when the file is missing the box is left as it was.
    ''' </summary>
    Private Sub InitialForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer2.Start()
        ' A bare file name resolves against the process's current directory, which is the same
        ' place Button2_Click saves it.
        Const FILE_NAME As String = "Core32.txt"

        If File.Exists(FILE_NAME) = True Then
            Dim objReader As New StreamReader(FILE_NAME)

            ' The whole file, including any line breaks, becomes the box text that Button1_Click
            ' later compares against.
            RichTextBox1.Text = objReader.ReadToEnd
            objReader.Close()

        End If
    End Sub

    ''' <summary>
    ''' Applies the setting held in the box. The branch is chosen by comparing the entire text to
    ''' fixed strings, so "AutoStartStation == 3" selects the 90.90 MHz preset. Each station branch
    ''' sets the frequency on Form1.Label1, Form1.Label12 and MiniWidget.Label1, sets the station
    ''' name on Form1.Label2 and MiniWidget.Label2, fills the location, genre and two rating labels
    ''' on Form1, and navigates decoder.WebBrowser1.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The comparison is exact and case-sensitive, so a trailing space or newline in the box
        ' makes every test fail and ends in the final Else.
        If RichTextBox1.Text = "AutoStartStation == 1" Then
            ' The trackbar position is the frequency in tenths of a MHz above 87.5: 88.30 gives
            ' (88.3 - 87.5) * 10 = 8, and 106.80 in setting 16 gives 193.
            Form1.TrackBar1.Value = 8
            Form1.Label1.Text = "88.30 MHz"
            Form1.Label2.Text = "RadioTunes 80s"
            ' Only this call goes to decoder. The other lines in a branch just set display text,
            ' so the order of the label assignments does not matter.
            decoder.WebBrowser1.Navigate("http://tunein.com/radio/RadioTunes-80s-Rock-Hits-s163460/")
            MiniWidget.Label1.Text = "88.30 MHz"
            MiniWidget.Label2.Text = "RadioTunes 80s"
            Form1.Label12.Text = "88.30 MHz"
            Form1.Label7.Text = "SAD(NewYork)"
            Form1.Label17.Text = "Klasični Rok"
            Form1.Label19.Text = "Odličan - 4.6"
            Form1.Label21.Text = "Vrlo Dobar - 3.8"
        ElseIf RichTextBox1.Text = "AutoStartStation == 0" Then
            ' Setting 0 only navigates the browser; the trackbar and all labels keep whatever
            ' values they already hold.
            decoder.WebBrowser1.Navigate("www.stopstation.example")
        ElseIf RichTextBox1.Text = "AutoStartStation == 2" Then
            ' Same pattern as the first branch. For 89.60 MHz, (89.6 - 87.5) * 10 gives the
            ' position 21.
            Form1.TrackBar1.Value = 21
            Form1.Label1.Text = "89.60 MHz"
            Form1.Label2.Text = "Radio Vladimirci"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/vladimirci.html")
            MiniWidget.Label2.Text = "Radio Vladimirci"
            MiniWidget.Label1.Text = "89.60 MHz"
            Form1.Label12.Text = "89.60 MHz"
            Form1.Label7.Text = "Srbija(Šabac)"
            Form1.Label17.Text = "Narodna"
            Form1.Label19.Text = "Vrlo Dobar - 3.9"
            Form1.Label21.Text = "Odličan- 4.5"
        ElseIf RichTextBox1.Text = "AutoStartStation == 3" Then
            Form1.TrackBar1.Value = 34
            Form1.Label1.Text = "90.90 MHz"
            Form1.Label2.Text = "Radio Pingvin"
            decoder.WebBrowser1.Navigate("http://www.radio-uzivo.com/stanica/Radio-Pingvin")
            MiniWidget.Label2.Text = "Radio Pingvin"
            MiniWidget.Label1.Text = "90.90 MHz"
            Form1.Label12.Text = "90.90 MHz"
            Form1.Label7.Text = "Srbija(Beograd)"
            Form1.Label17.Text = "Zabavna"
            Form1.Label19.Text = "Odličan - 4.5"
            Form1.Label21.Text = "Vrlo Dobar - 3.6"
        ElseIf RichTextBox1.Text = "AutoStartStation == 4" Then
            Form1.TrackBar1.Value = 44
            Form1.Label1.Text = "91.90 MHz"
            Form1.Label2.Text = "Radio Morava"
            decoder.WebBrowser1.Navigate("http://delicast.com/radio/Radio_Morava")
            MiniWidget.Label2.Text = "Radio Morava"
            MiniWidget.Label1.Text = "91.90 MHz"
            Form1.Label12.Text = "91.90 MHz"
            Form1.Label7.Text = "Srbija(Jagodina)"
            Form1.Label17.Text = "Narodna"
            Form1.Label19.Text = "Vrlo Dobar - 3.9"
            Form1.Label21.Text = "Vrlo Dobar - 4.0"
        ElseIf RichTextBox1.Text = "AutoStartStation == 5" Then
            Form1.TrackBar1.Value = 76
            Form1.Label1.Text = "95.10 MHz"
            Form1.Label2.Text = "Radio B92"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/b92-beograd.html")
            MiniWidget.Label2.Text = "Radio B92"
            MiniWidget.Label1.Text = "95.10 MHz"
            Form1.Label12.Text = "95.10 MHz"
            Form1.Label7.Text = "Srbija(Beograd)"
            Form1.Label17.Text = "Zabavna"
            Form1.Label19.Text = "Vrlo Dobar - 4.3"
            Form1.Label21.Text = "Vrlo Dobar - 4.4"
        ElseIf RichTextBox1.Text = "AutoStartStation == 6" Then
            Form1.TrackBar1.Value = 78
            Form1.Label1.Text = "95.30 MHz"
            Form1.Label2.Text = "Radio Beograd I"
            decoder.WebBrowser1.Navigate("http://delicast.com/radio/q:radio%20beograd%201/Radio_Beograd_1")
            MiniWidget.Label2.Text = "Radio Beograd I"
            MiniWidget.Label1.Text = "95.30 MHz"
            Form1.Label12.Text = "95.30 MHz"
            Form1.Label7.Text = "Srbija(Beograd)"
            Form1.Label17.Text = "Opera"
            Form1.Label19.Text = "Vrlo Dobar - 3.6"
            Form1.Label21.Text = "Vrlo Dobar - 4.1"
        ElseIf RichTextBox1.Text = "AutoStartStation == 7" Then
            ' The branches are not in frequency order: setting 7 is 106.20 MHz (position 187),
            ' while settings 8 to 16 are higher positions again except where listed.
            Form1.TrackBar1.Value = 187
            Form1.Label1.Text = "106.20 MHz"
            Form1.Label2.Text = "Radio Javor"
            decoder.WebBrowser1.Navigate("http://www.radiojavor.rs")
            MiniWidget.Label2.Text = "Radio Javor"
            MiniWidget.Label1.Text = "106.20 MHz"
            Form1.Label12.Text = "106.20 MHz"
            Form1.Label7.Text = "Srbija(Ivanjica)"
            Form1.Label17.Text = "Pop"
            Form1.Label19.Text = "Vrlo Dobar - 3.5"
            Form1.Label21.Text = "Dobar - 3.3"
        ElseIf RichTextBox1.Text = "AutoStartStation == 8" Then
            Form1.TrackBar1.Value = 88
            Form1.Label1.Text = "96.30 MHz"
            Form1.Label2.Text = "Radio Index"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/index-beograd.html")
            MiniWidget.Label2.Text = "Radio Index"
            MiniWidget.Label1.Text = "96.30 MHz"
            Form1.Label12.Text = "96.30 MHz"
            Form1.Label7.Text = "Srbija(Beograd)"
            Form1.Label17.Text = "Zabavna"
            Form1.Label19.Text = "Vrlo Dobar - 4.3"
            Form1.Label21.Text = "Vrlo Dobar - 4.0"
        ElseIf RichTextBox1.Text = "AutoStartStation == 9" Then
            Form1.TrackBar1.Value = 94
            Form1.Label1.Text = "96.90 MHz"
            Form1.Label2.Text = "Naxi Radio"
            decoder.WebBrowser1.Navigate("http://delicast.com/radio/Serbia/Naxi_Radio_96.9")
            MiniWidget.Label2.Text = "Naxi Radio"
            MiniWidget.Label1.Text = "96.90 MHz"
            Form1.Label12.Text = "96.90 MHz"
            Form1.Label7.Text = "Srbija(Beograd)"
            Form1.Label17.Text = "Zabavna"
            Form1.Label19.Text = "Vrlo Dobar - 4.2"
            Form1.Label21.Text = "Vrlo Dobar - 4.2"
        ElseIf RichTextBox1.Text = "AutoStartStation == 10" Then
            Form1.TrackBar1.Value = 99
            Form1.Label1.Text = "97.40 MHz"
            Form1.Label2.Text = "OK Radio"
            decoder.WebBrowser1.Navigate("http://delicast.com/radio/Serbia/OK_Radio")
            MiniWidget.Label2.Text = "OK Radio"
            MiniWidget.Label1.Text = "97.40 MHz"
            Form1.Label12.Text = "97.40 MHz"
            Form1.Label7.Text = "Srbija(Beograd)"
            Form1.Label17.Text = "Zabavna"
            Form1.Label19.Text = "Vrlo Dobar - 4.0"
            Form1.Label21.Text = "Vrlo Dobar - 4.4"
        ElseIf RichTextBox1.Text = "AutoStartStation == 11" Then
            Form1.TrackBar1.Value = 109
            Form1.Label1.Text = "98.40 MHz"
            Form1.Label2.Text = "Radio BN"
            decoder.WebBrowser1.Navigate("http://www.radiobn.net/2012/slusatebn.html#.VY1i-ptnXK0")
            MiniWidget.Label2.Text = "Radio BN"
            MiniWidget.Label1.Text = "98.40 MHz"
            Form1.Label12.Text = "98.40 MHz"
            Form1.Label7.Text = "Republika Srpska(Biljeljina)"
            Form1.Label17.Text = "Narodna"
            Form1.Label19.Text = "Vrlo Dobar - 4.1"
            Form1.Label21.Text = "Odličan - 4.5"
        ElseIf RichTextBox1.Text = "AutoStartStation == 12" Then
            Form1.TrackBar1.Value = 118
            Form1.Label1.Text = "99.30 MHz"
            Form1.Label2.Text = "Radio AS"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/as-sabac.html")
            MiniWidget.Label2.Text = "Radio AS"
            MiniWidget.Label1.Text = "99.30 MHz"
            Form1.Label12.Text = "99.30 MHz"
            Form1.Label7.Text = "Srbija(Šabac)"
            Form1.Label17.Text = "Narodna"
            Form1.Label19.Text = "Vrlo Dobar - 3.7"
            Form1.Label21.Text = "Vrlo Dobar - 4.1"
        ElseIf RichTextBox1.Text = "AutoStartStation == 13" Then
            Form1.TrackBar1.Value = 139
            Form1.Label1.Text = "101.40 MHz"
            Form1.Label2.Text = "Fokus Radio"
            decoder.WebBrowser1.Navigate("http://delicast.com/radio/q:radio%20fokus/Radio_Fokus")
            MiniWidget.Label2.Text = "Fokus Radio"
            MiniWidget.Label1.Text = "101.40 MHz"
            Form1.Label12.Text = "101.40 MHz"
            Form1.Label7.Text = "Srbija(Beograd)"
            Form1.Label17.Text = "Zabavna"
            Form1.Label19.Text = "Vrlo Dobar - 4.3"
            Form1.Label21.Text = "Odličan - 4.5"
        ElseIf RichTextBox1.Text = "AutoStartStation == 14" Then
            Form1.TrackBar1.Value = 173
            Form1.Label1.Text = "104.80 MHz"
            Form1.Label2.Text = "Radio S"
            decoder.WebBrowser1.Navigate("http://www.radio-uzivo.com/stanica/Radio-S")
            MiniWidget.Label2.Text = "Radio S"
            MiniWidget.Label1.Text = "104.80 MHz"
            Form1.Label12.Text = "104.80 MHz"
            Form1.Label7.Text = "Srbija(Beograd)"
            Form1.Label17.Text = "Zabavna"
            Form1.Label19.Text = "Vrlo Dobar - 4.4"
            Form1.Label21.Text = "Odličan - 4.5"
        ElseIf RichTextBox1.Text = "AutoStartStation == 15" Then
            Form1.TrackBar1.Value = 175
            Form1.Label1.Text = "105.00 MHz"
            Form1.Label2.Text = "Radio Brčko"
            decoder.WebBrowser1.Navigate("http://streema.com/radios/play/4085")
            MiniWidget.Label2.Text = "Radio Brčko"
            MiniWidget.Label1.Text = "105.00 MHz"
            Form1.Label12.Text = "105.00 MHz"
            Form1.Label7.Text = "Republika Srpska(Brčko)"
            Form1.Label17.Text = "Narodna"
            Form1.Label19.Text = "Vrlo Dobar - 4.0"
            Form1.Label21.Text = "Vrlo Dobar - 4.1"
        ElseIf RichTextBox1.Text = "AutoStartStation == 16" Then
            Form1.TrackBar1.Value = 193
            Form1.Label1.Text = "106.80 MHz"
            Form1.Label2.Text = "Radio TopFM"
            decoder.WebBrowser1.Navigate("http://tekstovi-pesama.com/radio-stanice/srbija/beograd/radio-topfm/18/")
            MiniWidget.Label2.Text = "Radio TopFM"
            MiniWidget.Label1.Text = "106.80 MHz"
            Form1.Label12.Text = "106.80 MHz"
            Form1.Label7.Text = "Srbija(Beograd)"
            Form1.Label17.Text = "Pop"
            Form1.Label19.Text = "Vrlo Dobar - 4"
            Form1.Label21.Text = "Vrlo Dobar - 3.7"
        ElseIf RichTextBox1.Text = "null" Then
            Form1.Close()
            startup.Show()

        Else
            ' Any text that matches none of the settings, including an empty box, opens
            ' InitialError modally, so this handler waits until that dialog is dismissed.
            InitialError.ShowDialog()

        End If
    End Sub

    ''' <summary>
    ''' Each tick adds 3 to the bar. Starting from 0, the bar reaches 99 after 33 ticks, and the
    ''' tick interval controls how long this form stays up.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ProgressBar1.Increment(3)
        ' The test is an equality check, so the hand-off only fires if the increments land exactly
        ' on 99. The bar's starting value and maximum must allow that.
        If ProgressBar1.Value = 99 Then
            ' Form1 is shown before this form closes, so the window that Button1_Click has already
            ' filled in becomes visible.
            Form1.Show()
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Saving only affects a later load. Button1_Click reads the box directly and never rereads the
    ''' file.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Writes the box contents as plain text to Core32.txt in the current folder, where
        ' InitialForm_Load reads it.
        RichTextBox1.SaveFile("Core32.txt", RichTextBoxStreamType.PlainText)
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub
End Class
End Namespace
