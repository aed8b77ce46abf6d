''' <summary>
''' Simulates a station search as a timed status display: Timer2 raises ProgressBar1 by one per
''' tick, and each tick picks Label2's text from a fixed table keyed on the bar's current value.
''' Only the bar value is read, so the percentages, station list and count shown all come from
''' string literals. Loading the form starts the sequence at once, and the click handlers restart it
''' from zero, stop and reset it, or resume it from where the bar stands. The bar value is the only
''' state these handlers share, and only the tick handler advances it.
''' </summary>
Public Class BrowseStations
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Starting Timer2 here runs the sequence as soon as the form loads, with no click needed. The
    ''' label can be set after the start because ticks are handled on this same UI thread, and none
    ''' can fire until Load returns.
    ''' </summary>
    Private Sub BrowseStations_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer2.Start()
        Label2.Text = "Pokretanje pretrage..."

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Each tick raises the bar by one, then maps the new value to a label text. The percentages in
    ''' the text are not computed from Value or Maximum: for example, value 10 shows 10% but value
    ''' 52 shows 88%.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' Increment stops at Maximum, so once the bar is full every later tick leaves Value
        ' unchanged and re-runs whichever branch matches that value.
        ProgressBar1.Increment(1)

        If ProgressBar1.Value = ProgressBar1.Maximum Then

        End If

        ' Values with no branch leave Label2 untouched, so the previous text stays. Values 1 to 4
        ' therefore keep the text set in Load or by a button.
        If ProgressBar1.Value = 5 Then
            Label2.Text = "Pretaga stanica(1%)"
        ElseIf ProgressBar1.Value = 6 Then
            Label2.Text = "Pretaga stanica(2%)"
        ElseIf ProgressBar1.Value = 7 Then
            Label2.Text = "Pretaga stanica(4%)"
        ElseIf ProgressBar1.Value = 8 Then
            Label2.Text = "Pretaga stanica(7%)"
        ElseIf ProgressBar1.Value = 9 Then
            Label2.Text = "Pretaga stanica(9%)"
        ElseIf ProgressBar1.Value = 10 Then
            Label2.Text = "Pretaga stanica(10%)"
        ElseIf ProgressBar1.Value = 11 Then
            Label2.Text = "Pretaga stanica(10%)"
        ElseIf ProgressBar1.Value = 12 Then
            Label2.Text = "Pretaga stanica(11%)"
        ElseIf ProgressBar1.Value = 13 Then
            Label2.Text = "Pretaga stanica(14%)"
        ElseIf ProgressBar1.Value = 14 Then
            Label2.Text = "Pretaga stanica(15%)"
        ElseIf ProgressBar1.Value = 15 Then
            Label2.Text = "Pretaga stanica(18%)"
        ElseIf ProgressBar1.Value = 16 Then
            Label2.Text = "Pretaga stanica(18%)"
        ElseIf ProgressBar1.Value = 17 Then
            Label2.Text = "Pretaga stanica(19%)"
        ElseIf ProgressBar1.Value = 18 Then
            Label2.Text = "Pretaga stanica(22%)"
        ElseIf ProgressBar1.Value = 19 Then
            Label2.Text = "Pretaga stanica(23%)"
        ElseIf ProgressBar1.Value = 20 Then
            Label2.Text = "Pretaga stanica(24%)"
        ElseIf ProgressBar1.Value = 21 Then
            Label2.Text = "Pretaga stanica(26%)"
        ElseIf ProgressBar1.Value = 22 Then
            Label2.Text = "Pretaga stanica(27%)"
        ElseIf ProgressBar1.Value = 23 Then
            Label2.Text = "Pretaga stanica(30%)"
        ElseIf ProgressBar1.Value = 24 Then
            Label2.Text = "Pretaga stanica(31%)"
        ElseIf ProgressBar1.Value = 25 Then
            Label2.Text = "Pretaga stanica(34%)"
        ElseIf ProgressBar1.Value = 28 Then
            Label2.Text = "Pretaga stanica(35%)"
        ElseIf ProgressBar1.Value = 29 Then
            Label2.Text = "Pretaga stanica(38%)"
        ElseIf ProgressBar1.Value = 30 Then
            Label2.Text = "Pretaga stanica(39%)"
        ElseIf ProgressBar1.Value = 32 Then
            Label2.Text = "Pretaga stanica(40%)"
        ElseIf ProgressBar1.Value = 34 Then
            Label2.Text = "Pretaga stanica(42%)"
        ElseIf ProgressBar1.Value = 35 Then
            Label2.Text = "Pretaga stanica(44%)"
        ElseIf ProgressBar1.Value = 36 Then
            Label2.Text = "Pretaga stanica(45%)"
        ElseIf ProgressBar1.Value = 37 Then
            Label2.Text = "Pretaga stanica(46%)"
        ElseIf ProgressBar1.Value = 39 Then
            Label2.Text = "Pretaga stanica(47%)"
        ElseIf ProgressBar1.Value = 40 Then
            Label2.Text = "Pretaga stanica(50%)"
        ElseIf ProgressBar1.Value = 42 Then
            Label2.Text = "Pretaga stanica(51%)"
        ElseIf ProgressBar1.Value = 43 Then
            Label2.Text = "Pretaga stanica(54%)"
        ElseIf ProgressBar1.Value = 46 Then
            Label2.Text = "Pretaga stanica(56%)"
        ElseIf ProgressBar1.Value = 47 Then
            Label2.Text = "Pretaga stanica(57%)"
        ElseIf ProgressBar1.Value = 49 Then
            Label2.Text = "Pretaga stanica(60%)"
        ElseIf ProgressBar1.Value = 50 Then
            Label2.Text = "Pretaga stanica(61%)"
        ElseIf ProgressBar1.Value = 51 Then
            Label2.Text = "Pretaga stanica(65%)"
        ElseIf ProgressBar1.Value = 52 Then
            Label2.Text = "Pretaga stanica(88%)"
        ElseIf ProgressBar1.Value = 54 Then
            Label2.Text = "Pretaga stanica(99%)"
        ElseIf ProgressBar1.Value = 60 Then
            Label2.Text = "Sakuplanje informacija RADIO Stanica..."
        ElseIf ProgressBar1.Value = 65 Then
            Label2.Text = "Dodavanje RADIO stanica:"
        ElseIf ProgressBar1.Value = 66 Then
            Label2.Text = "Dodavanje RADIO stanica:" + vbCrLf + "1.RadioTunes 80s"
        ElseIf ProgressBar1.Value = 68 Then
            Label2.Text = "Dodavanje RADIO stanica:" + vbCrLf + "1.RadioTunes 80s" + vbCrLf + "2.Radio Vladimirci"
        ElseIf ProgressBar1.Value = 69 Then
            Label2.Text = "Dodavanje RADIO stanica:" + vbCrLf + "1.RadioTunes 80s" + vbCrLf + "2.Radio Vladimirci" + vbCrLf + "3.Radio Pingvin"
        ElseIf ProgressBar1.Value = 70 Then
            Label2.Text = "Dodavanje RADIO stanica:" + vbCrLf + "1.RadioTunes 80s" + vbCrLf + "2.Radio Vladimirci" + vbCrLf + "3.Radio Pingvin" + vbCrLf + "4.Radio Morava"
        ElseIf ProgressBar1.Value = 72 Then
            Label2.Text = "Dodavanje RADIO stanica:" + vbCrLf + "1.RadioTunes 80s" + vbCrLf + "2.Radio Vladimirci" + vbCrLf + "3.Radio Pingvin" + vbCrLf + "4.Radio Morava" + vbCrLf + "5.Radio B92"
        ElseIf ProgressBar1.Value = 71 Then

        ElseIf ProgressBar1.Value = 75 Then
            Label2.Text = "Dodavanje RADIO stanica:" + vbCrLf + "1.RadioTunes 80s" + vbCrLf + "2.Radio Vladimirci" + vbCrLf + "3.Radio Pingvin" + vbCrLf + "4.Radio Morava" + vbCrLf + "5.Radio B92" + vbCrLf + "6.Radio Beograd I"
        ElseIf ProgressBar1.Value = 76 Then
            Label2.Text = "Dodavanje RADIO stanica:" + vbCrLf + "1.RadioTunes 80s" + vbCrLf + "2.Radio Vladimirci" + vbCrLf + "3.Radio Pingvin" + vbCrLf + "4.Radio Morava" + vbCrLf + "5.Radio B92" + vbCrLf + "6.Radio Beograd I" + vbCrLf + "7.Radio Index"
        ElseIf ProgressBar1.Value = 77 Then
            Label2.Text = "Dodavanje RADIO stanica:" + vbCrLf + "1.RadioTunes 80s" + vbCrLf + "2.Radio Vladimirci" + vbCrLf + "3.Radio Pingvin" + vbCrLf + "4.Radio Morava" + vbCrLf + "5.Radio B92" + vbCrLf + "6.Radio Beograd I" + vbCrLf + "7.Radio Index" + vbCrLf + "8.Naxi Radio"
        ElseIf ProgressBar1.Value = 78 Then
            Label2.Text = "Dodavanje RADIO stanica:" + vbCrLf + "1.RadioTunes 80s" + vbCrLf + "2.Radio Vladimirci" + vbCrLf + "3.Radio Pingvin" + vbCrLf + "4.Radio Morava" + vbCrLf + "5.Radio B92" + vbCrLf + "6.Radio Beograd I" + vbCrLf + "7.Radio Index" + vbCrLf + "8.Naxi Radio" + vbCrLf + "9.OK Radio"
        ElseIf ProgressBar1.Value = 79 Then
            Label2.Text = "Dodavanje RADIO stanica:" + vbCrLf + "1.RadioTunes 80s" + vbCrLf + "2.Radio Vladimirci" + vbCrLf + "3.Radio Pingvin" + vbCrLf + "4.Radio Morava" + vbCrLf + "5.Radio B92" + vbCrLf + "6.Radio Beograd I" + vbCrLf + "7.Radio Index" + vbCrLf + "8.Naxi Radio" + vbCrLf + "9.OK Radio" + vbCrLf + "10.Radio BN"
        ElseIf ProgressBar1.Value = 80 Then
            Label2.Text = "Dodavanje RADIO stanica:" + vbCrLf + "1.RadioTunes 80s" + vbCrLf + "2.Radio Vladimirci" + vbCrLf + "3.Radio Pingvin" + vbCrLf + "4.Radio Morava" + vbCrLf + "5.Radio B92" + vbCrLf + "6.Radio Beograd I" + vbCrLf + "7.Radio Index" + vbCrLf + "8.Naxi Radio" + vbCrLf + "9.OK Radio" + vbCrLf + "10.Radio BN" + vbCrLf + "11.Radio AS"
        ElseIf ProgressBar1.Value = 82 Then
            Label2.Text = "Dodavanje RADIO stanica:" + vbCrLf + "1.RadioTunes 80s" + vbCrLf + "2.Radio Vladimirci" + vbCrLf + "3.Radio Pingvin" + vbCrLf + "4.Radio Morava" + vbCrLf + "5.Radio B92" + vbCrLf + "6.Radio Beograd I" + vbCrLf + "7.Radio Index" + vbCrLf + "8.Naxi Radio" + vbCrLf + "9.OK Radio" + vbCrLf + "10.Radio BN" + vbCrLf + "11.Radio AS" + vbCrLf + "12.Fokus Radio"
        ElseIf ProgressBar1.Value = 83 Then

            Label2.Text = "Dodavanje RADIO stanica:" + vbCrLf + "1.RadioTunes 80s" + vbCrLf + "2.Radio Vladimirci" + vbCrLf + "3.Radio Pingvin" + vbCrLf + "4.Radio Morava" + vbCrLf + "5.Radio B92" + vbCrLf + "6.Radio Beograd I" + vbCrLf + "7.Radio Index" + vbCrLf + "8.Naxi Radio" + vbCrLf + "9.OK Radio" + vbCrLf + "10.Radio BN" + vbCrLf + "11.Radio AS" + vbCrLf + "12.Fokus Radio" + vbCrLf + "13.Radio S"

        ElseIf ProgressBar1.Value = 84 Then

            Label2.Text = "Dodavanje RADIO stanica:" + vbCrLf + "1.RadioTunes 80s" + vbCrLf + "2.Radio Vladimirci" + vbCrLf + "3.Radio Pingvin" + vbCrLf + "4.Radio Morava" + vbCrLf + "5.Radio B92" + vbCrLf + "6.Radio Beograd I" + vbCrLf + "7.Radio Index" + vbCrLf + "8.Naxi Radio" + vbCrLf + "9.OK Radio" + vbCrLf + "10.Radio BN" + vbCrLf + "11.Radio AS" + vbCrLf + "12.Fokus Radio" + vbCrLf + "13.Radio S" + vbCrLf + "14.Radio Brčko"

        ElseIf ProgressBar1.Value = 85 Then

            Label2.Text = "Dodavanje RADIO stanica:" + vbCrLf + "1.RadioTunes 80s" + vbCrLf + "2.Radio Vladimirci" + vbCrLf + "3.Radio Pingvin" + vbCrLf + "4.Radio Morava" + vbCrLf + "5.Radio B92" + vbCrLf + "6.Radio Beograd I" + vbCrLf + "7.Radio Index" + vbCrLf + "8.Naxi Radio" + vbCrLf + "9.OK Radio" + vbCrLf + "10.Radio BN" + vbCrLf + "11.Radio AS" + vbCrLf + "12.Fokus Radio" + vbCrLf + "13.Radio S" + vbCrLf + "14.Radio Brčko" + vbCrLf + "15.Radio Javor"

        ElseIf ProgressBar1.Value = 86 Then

            Label2.Text = "Dodavanje RADIO stanica:" + vbCrLf + "1.RadioTunes 80s" + vbCrLf + "2.Radio Vladimirci" + vbCrLf + "3.Radio Pingvin" + vbCrLf + "4.Radio Morava" + vbCrLf + "5.Radio B92" + vbCrLf + "6.Radio Beograd I" + vbCrLf + "7.Radio Index" + vbCrLf + "8.Naxi Radio" + vbCrLf + "9.OK Radio" + vbCrLf + "10.Radio BN" + vbCrLf + "11.Radio AS" + vbCrLf + "12.Fokus Radio" + vbCrLf + "13.Radio S" + vbCrLf + "14.Radio Brčko" + vbCrLf + "15.Radio Javor" + vbCrLf + "16.Radio TopFM"

        ElseIf ProgressBar1.Value = 87 Then

            ' The count line matches the 16 entries listed above only because both are literals.
            ' It must be edited by hand if a station line is added or removed.
            Label2.Text = "Dodavanje RADIO stanica:" + vbCrLf + "1.RadioTunes 80s" + vbCrLf + "2.Radio Vladimirci" + vbCrLf + "3.Radio Pingvin" + vbCrLf + "4.Radio Morava" + vbCrLf + "5.Radio B92" + vbCrLf + "6.Radio Beograd I" + vbCrLf + "7.Radio Index" + vbCrLf + "8.Naxi Radio" + vbCrLf + "9.OK Radio" + vbCrLf + "10.Radio BN" + vbCrLf + "11.Radio AS" + vbCrLf + "12.Fokus Radio" + vbCrLf + "13.Radio S" + vbCrLf + "14.Radio Brčko" + vbCrLf + "15.Radio Javor" + vbCrLf + "16.Radio TopFM" + vbCrLf + "Dodato je 16 RADIO stanica..."

        ElseIf ProgressBar1.Value = 88 Then

            ' This is the last text the handler writes. No branch for a higher value sets Label2,
            ' so this message stays until a button resets the label.
            Label2.Text = "Dodavanje RADIO stanica:" + vbCrLf + "1.RadioTunes 80s" + vbCrLf + "2.Radio Vladimirci" + vbCrLf + "3.Radio Pingvin" + vbCrLf + "4.Radio Morava" + vbCrLf + "5.Radio B92" + vbCrLf + "6.Radio Beograd I" + vbCrLf + "7.Radio Index" + vbCrLf + "8.Naxi Radio" + vbCrLf + "9.OK Radio" + vbCrLf + "10.Radio BN" + vbCrLf + "11.Radio AS" + vbCrLf + "12.Fokus Radio" + vbCrLf + "13.Radio S" + vbCrLf + "14.Radio Brčko" + vbCrLf + "15.Radio Javor" + vbCrLf + "16.Radio TopFM" + vbCrLf + "Dodato je 16 RADIO stanica..." + vbCrLf + "Završavanje pretrage..."

        ElseIf ProgressBar1.Value = 99 Then

        End If
    End Sub

    ''' <summary>
    ''' Resumes ticking without resetting ProgressBar1, so the sequence continues from the current
    ''' value. If the bar is already full, Value stays at Maximum and the label changes only if a
    ''' branch matches that value.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Timer2.Start()
        Label2.Text = "Pokretanje pretrage..."
    End Sub

    Private Sub RichTextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The string "0" is converted to the Integer 0 on assignment. Setting Value directly is
        ' the only way to rewind the sequence, since the tick handler only counts upward.
        ProgressBar1.Value = "0"
        Label2.Text = "Kliknite DUGME -Pretraži- za pokretanje" & vbCrLf & "pretrage RADIO stanica...."
        ' Stopping after the reset leaves the bar at zero and the prompt showing until a start
        ' handler runs Timer2 again.
        Timer2.Stop()
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ProgressBar1.Value = "0"
        Label2.Text = "Kliknite DUGME -Pretraži- za pokretanje" & vbCrLf & "pretrage RADIO stanica...."
        ' This is the same reset as above, but the timer is started. The sequence restarts from
        ' value 1 on the next tick, and the prompt shows until value 5 replaces it.
        Timer2.Start()
    End Sub

    Private Sub ProgressBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBar1.Click

    End Sub
End Class
