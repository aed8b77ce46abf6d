Namespace RADIO_LM
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Slajder->Label"

    ''' <summary>
    ''' Scroll handler for TrackBar1. It turns the slider position into a frequency and copies that
    ''' frequency, plus station details, into this form and into MiniWidget. The slider position
    ''' maps to 87.50 MHz plus 0.10 MHz per step, so Value 8 gives 87.50 + 0.80 = 88.30 MHz and
    ''' Value 200 gives 107.50 MHz.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll

        ' The blocks are not in numeric order (Value 1 is tested before Value 0). That is harmless
        ' because a given Value matches only its own blocks. Order matters only where one value
        ' has several blocks, as 20 and 21 do further down.
        If TrackBar1.Value = 1 Then
            ' Frequency text is typed by hand with two decimals: 87.50 + 1 × 0.10 = 87.60. Any
            ' change to the step or start point means rewriting every block's literal.
            Label1.Text = "87.60 MHz"
            ' The widget shows the same frequency text as Label1. Both must be written in each
            ' block or the two windows will disagree after a scroll.
            MiniWidget.Label1.Text = "87.60 MHz"
            ' A no-signal block does not navigate itself; the check at the end of this handler
            ' stops the station page that was loaded last.
            Label2.Text = "Nema signala"
            ' The end check after the last block compares the form's Label2, not this widget
            ' label, against this exact string. The form-side write therefore decides whether
            ' Button2_Click runs. The widget text is only displayed, so if the two were ever
            ' spelled differently, the widget would show one thing while the stop logic followed
            ' the other.
            MiniWidget.Label2.Text = "Nema signala"
            ' Label12, Label7, Label17, Label19 and Label21 are all reset to the placeholder. This
            ' stops the previous station's frequency, location, genre and ratings from staying on
            ' screen after moving off a station.
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            ' Label21 is the last assignment in every no-signal block, but the handler does not
            ' leave after a match. Each remaining If test is still evaluated, fails for this
            ' Value, and control then reaches the end check. A scroll to position 1 therefore runs
            ' a couple of hundred cheap integer comparisons before the station page is stopped.
            Label21.Text = "Infromacija nije dostupna"
        End If

        ' Value 0 is the lowest position shown here: 87.50 + 0 × 0.10 = 87.50 MHz.
        If TrackBar1.Value = 0 Then
            ' At the bottom of the range the frequency is the start value itself, 87.50 + 0 ×
            ' 0.10. This block sets Label2 to the no-signal text, so the end check calls
            ' Button2_Click and replaces whatever page was loaded when the slider reached zero.
            Label1.Text = "87.50 MHz"
            MiniWidget.Label1.Text = "87.50 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            ' The Value 0 block writes the same nine labels as the Value 1 block above it, and
            ' nothing else. Neither block touches decoder, so the page change on arriving here
            ' comes only from the end check.
            Label21.Text = "Infromacija nije dostupna"
        End If

        ' Value 2: 87.50 + 2 × 0.10 = 87.70 MHz. Every no-signal block has this shape. Only the
        ' frequency text varies between them, written identically into Label1 and
        ' MiniWidget.Label1, while Label2 and the five detail labels get the same fixed strings.
        If TrackBar1.Value = 2 Then
            Label1.Text = "87.70 MHz"
            MiniWidget.Label1.Text = "87.70 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 3: 87.50 + 0.30 = 87.80 MHz. An arrow key or a single small step moves the slider
        ' by one and lands on the next block. A page jump or a drag can skip many positions, and
        ' then only the block for the landing Value runs, so the skipped frequencies are never
        ' shown.
        If TrackBar1.Value = 3 Then
            Label1.Text = "87.80 MHz"
            MiniWidget.Label1.Text = "87.80 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            ' Resetting Label21 here changes what is shown only when the slider arrives from a
            ' station position. Arriving from another no-signal position, the label already holds
            ' the placeholder and the assignment writes the same text again.
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 4: 87.50 + 0.40 = 87.90 MHz.
        If TrackBar1.Value = 4 Then
            ' Timer1_Tick copies the form's Label1 into MiniWidget.Label1, so the assignment here
            ' and the widget assignment on the next line must carry the same string. If they
            ' differed, the widget would show this block's text until the timer ticked and then
            ' switch to the form's.
            Label1.Text = "87.90 MHz"
            MiniWidget.Label1.Text = "87.90 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 5: 87.50 + 0.50 = 88.00 MHz, the first whole-MHz step above the start.
        If TrackBar1.Value = 5 Then
            ' Frequencies that fall on a whole MHz, like this 88.00, still carry two zero
            ' decimals. Every frequency string below 100 MHz is therefore five characters before
            ' the space and unit, for example "88.00" in "88.00 MHz".
            Label1.Text = "88.00 MHz"
            MiniWidget.Label1.Text = "88.00 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 6: 87.50 + 0.60 = 88.10 MHz. Nothing in the handler computes this text from the
        ' slider. A mistyped digit in Label1 here would show a frequency that disagrees with the
        ' position, and no code would catch it.
        If TrackBar1.Value = 6 Then
            Label1.Text = "88.10 MHz"
            MiniWidget.Label1.Text = "88.10 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 7: 87.50 + 0.70 = 88.20 MHz, the last no-signal position before the first station
        ' at 8. Moving from 7 up to 8 navigates to that station's page. Moving back down from 8
        ' lands here, sets the no-signal text, and the end check replaces the station page.
        If TrackBar1.Value = 7 Then
            Label1.Text = "88.20 MHz"
            MiniWidget.Label1.Text = "88.20 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            ' Once all five detail labels are back on the placeholder, a user coming down from
            ' position 8 sees none of that station's location, genre or ratings left over.
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' First station position. A station block differs from a no-signal block in three ways: it
        ' names the station in Label2, it navigates the embedded browser, and it fills the five
        ' detail labels with real values instead of the placeholder.
        If TrackBar1.Value = 8 Then
            ' Value 8: 87.50 + 8 × 0.10 = 88.30 MHz. Button3_Click in the handlers file repeats
            ' this position, frequency, name and address for its own tuning path. Editing a
            ' station here without editing it there makes the two paths show and load different
            ' things for the same position.
            Label1.Text = "88.30 MHz"
            Label2.Text = "RadioTunes 80s"
            ' WebBrowser.Navigate starts loading and returns at once. The labels below are set
            ' whether or not the page finishes loading.
            decoder.WebBrowser1.Navigate("http://tunein.com/radio/RadioTunes-80s-Rock-Hits-s163460/")
            ' In station blocks the widget labels are written after the Navigate call, not before
            ' it. Navigate returns at once, so the widget still updates in the same pass, before
            ' the handler reaches the end check.
            MiniWidget.Label1.Text = "88.30 MHz"
            MiniWidget.Label2.Text = "RadioTunes 80s"
            ' For a station, Label12 repeats the frequency already in Label1. For no-signal
            ' positions it holds the placeholder instead.
            Label12.Text = "88.30 MHz"
            ' Label7 holds the location, Label17 the genre, and Label19 and Label21 the two
            ' ratings. These are display strings only; nothing here parses the numbers in the
            ' ratings.
            Label7.Text = "SAD(NewYork)"
            Label17.Text = "Klasični Rok"
            ' Each rating string is a grade word, a dash, and a number, for example "Odličan -
            ' 4.6". It is set as literal text, so the word and the number are not kept in step by
            ' any code.
            Label19.Text = "Odličan - 4.6"
            ' Label2 now holds the station name rather than the no-signal text, so the end check
            ' does not call Button2_Click and the page started above keeps loading.
            Label21.Text = "Vrlo Dobar - 3.8"
        End If
        ' Value 9: 87.50 + 0.90 = 88.40 MHz, one step above the first station. The Label2 write in
        ' this block makes the end check stop the station page when the slider leaves position 8
        ' upward.
        If TrackBar1.Value = 9 Then
            Label1.Text = "88.40 MHz"
            MiniWidget.Label1.Text = "88.40 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' From this value on, Label2 is written before the MiniWidget labels. The order of these
        ' plain text assignments has no effect on the result.
        If TrackBar1.Value = 10 Then
            ' Value 10: 87.50 + 1.00 = 88.50 MHz. Ten steps cover exactly one MHz, so every
            ' position ending in 0 shows a frequency ending in .50, and every position ending in 5
            ' shows one ending in .00.
            Label1.Text = "88.50 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "88.50 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 11: 88.60 MHz. Any literal in this handler can be checked by adding 875 to the
        ' Value and reading the result in tenths: 11 + 875 = 886, which is 88.6, written 88.60.
        ' The same rule gives 8 + 875 = 883 for 88.30 and 193 + 875 = 1068 for 106.80.
        If TrackBar1.Value = 11 Then
            Label1.Text = "88.60 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "88.60 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 12: 12 + 875 = 887 tenths, 88.70 MHz. The block has no decoder call, so a page
        ' still loaded from an earlier station is stopped only through the end check.
        If TrackBar1.Value = 12 Then
            Label1.Text = "88.70 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "88.70 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 13: 888 tenths, 88.80 MHz. The no-signal text written into Label2 here must match
        ' the comparison string in the end check character for character. If only one of them were
        ' reworded, moving onto a no-signal position would leave the previous station's page
        ' running.
        If TrackBar1.Value = 13 Then
            Label1.Text = "88.80 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "88.80 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 14: 889 tenths, 88.90 MHz, the last position below 89 MHz. Like every empty
        ' position, it writes the frequency twice and the placeholder five times.
        If TrackBar1.Value = 14 Then
            Label1.Text = "88.90 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "88.90 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 15: 890 tenths, 89.00 MHz, another whole-MHz point, written with two zero decimals
        ' like every other frequency here.
        If TrackBar1.Value = 15 Then
            Label1.Text = "89.00 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "89.00 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 16: 89.10 MHz. In this block the widget labels are written Label2 first, then
        ' Label1. Swapping them has no visible effect, because the windows repaint only after the
        ' handler returns to the message loop.
        If TrackBar1.Value = 16 Then
            Label1.Text = "89.10 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "89.10 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 17: 87.50 + 1.70 = 89.20 MHz. The positions from here to 19 are plain single
        ' no-signal blocks. The repeated blocks start at 20.
        If TrackBar1.Value = 17 Then
            Label1.Text = "89.20 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "89.20 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 18: 89.30 MHz. A station placed here would need the three changes a station block
        ' has: a name in Label2, a Navigate call, and real values in the detail labels. It would
        ' also need a matching block in Button3_Click.
        If TrackBar1.Value = 18 Then
            Label1.Text = "89.30 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "89.30 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 19: 89.40 MHz, the last position before the repeated blocks for 20 and 21. Its
        ' block is an ordinary no-signal block, and the end check stops any page loaded before.
        If TrackBar1.Value = 19 Then
            Label1.Text = "89.40 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "89.40 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 20 has three blocks (this one and two below), and all three run on every scroll to
        ' position 20. This is the only one that updates MiniWidget. Label1, Label2 and the detail
        ' labels on the form are written again by the two later blocks, so a change made only here
        ' will be overwritten.
        If TrackBar1.Value = 20 Then
            ' Value 20: 87.50 + 2.00 = 89.50 MHz. The text written here matches the two later
            ' Value 20 blocks exactly, so whichever block runs last, the visible result is the
            ' same.
            Label1.Text = "89.50 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            ' Only this first Value 20 block writes MiniWidget.Label1. Timer1_Tick also copies
            ' Label1's final 89.50 MHz text into the widget, so the widget shows the same
            ' frequency either way.
            MiniWidget.Label1.Text = "89.50 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 21 also has a second block, further below, which runs after this one. The form and widget
        ' labels set here are all replaced by that later block, so the no-signal text below is
        ' never what stays visible for 89.60 MHz.
        If TrackBar1.Value = 21 Then
            ' The Label2 text set here does not survive. The later Value 21 block rewrites Label2
            ' with the station name before the end check reads it, so this assignment never causes
            ' a stop.
            Label1.Text = "89.60 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "89.60 MHz"
            ' The detail labels reset here are refilled with the station's data by the later Value
            ' 21 block. No repaint happens between the two blocks, so the placeholder is never
            ' shown for this position.
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Second block for Value 20. It rewrites the form labels with the same text as the first
        ' block and leaves MiniWidget untouched, so the widget keeps what the first block wrote.
        If TrackBar1.Value = 20 Then
            ' In source order this block sits between the two Value 21 blocks. Value cannot be 20
            ' and 21 at once, so this block never mixes with either of them.
            Label1.Text = "89.50 MHz"
            Label2.Text = "Nema signala"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Third block for Value 20. It writes the same text again; because it runs last, this is
        ' the block whose values stay on the main form.
        If TrackBar1.Value = 20 Then
            ' Label2 ends as the no-signal text after this block, so at position 20 the end check
            ' calls Button2_Click, as at any other empty position.
            Label1.Text = "89.50 MHz"
            Label2.Text = "Nema signala"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Runs after the first Value 21 block and overwrites every label that block set. It must
        ' stay below that block: moved above it, 89.60 MHz would end up showing "Nema signala"
        ' with the station's page still loaded in the browser.
        If TrackBar1.Value = 21 Then
            ' Value 21: 87.50 + 2.10 = 89.60 MHz.
            Label1.Text = "89.60 MHz"
            ' This is the Label2 value the end check sees at position 21, so the page loaded on
            ' the next line is not stopped.
            Label2.Text = "Radio Vladimirci"
            ' Position 21 navigates once per scroll, because the earlier Value 21 block has no
            ' Navigate call. Each separate arrival at 21, however, starts the load again from the
            ' beginning, even if the same page is already open.
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/vladimirci.html")
            MiniWidget.Label2.Text = "Radio Vladimirci"
            MiniWidget.Label1.Text = "89.60 MHz"
            Label12.Text = "89.60 MHz"
            ' The location is written as a country followed by a town in parentheses. Nothing
            ' parses it, so any free text is accepted.
            Label7.Text = "Srbija(Šabac)"
            Label17.Text = "Narodna"
            Label19.Text = "Vrlo Dobar - 3.9"
            ' This rating has no space before the dash, unlike most others. The string is only
            ' displayed, so no code depends on the difference.
            Label21.Text = "Odličan- 4.5"
        End If
        ' Value 22: 875 + 22 = 897 tenths, 89.70 MHz, one step above the station at 21. Arriving
        ' here sets the no-signal text, so the end check replaces that station's page.
        If TrackBar1.Value = 22 Then
            Label1.Text = "89.70 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "89.70 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 23: 898 tenths, 89.80 MHz. Positions 22 to 33 form a run of twelve empty positions
        ' between the stations at 21 and 34.
        If TrackBar1.Value = 23 Then
            Label1.Text = "89.80 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "89.80 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 24 Then
            Label1.Text = "89.90 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "89.90 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 25: 87.50 + 2.50 = 90.00 MHz, the first position at or above 90 MHz.
        If TrackBar1.Value = 25 Then
            Label1.Text = "90.00 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "90.00 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 26 Then
            Label1.Text = "90.10 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "90.10 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 27: 902 tenths, 90.20 MHz. In the placeholder lines below, the spelling must stay
        ' the same in every block, or the same field would show different text depending on the
        ' position left empty.
        If TrackBar1.Value = 27 Then
            Label1.Text = "90.20 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "90.20 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 28 Then
            Label1.Text = "90.30 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "90.30 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If

        ' Value 29: 904 tenths, 90.40 MHz. This block starts after a blank line, but layout has no
        ' effect; it runs exactly like its neighbours.
        If TrackBar1.Value = 29 Then
            Label1.Text = "90.40 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "90.40 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 30 Then
            Label1.Text = "90.50 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "90.50 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 31: 906 tenths, 90.60 MHz. As with all no-signal blocks, the browser is reached
        ' only through the end check, never from inside the block.
        If TrackBar1.Value = 31 Then
            Label1.Text = "90.60 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "90.60 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 32 Then
            Label1.Text = "90.70 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "90.70 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 33: 908 tenths, 90.80 MHz, one step below the station at 34. Scrolling up from
        ' here loads that page, and scrolling from 34 down to here stops it through the end check.
        If TrackBar1.Value = 33 Then
            Label1.Text = "90.80 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "90.80 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Station position 34: 87.50 + 3.40 = 90.90 MHz.
        If TrackBar1.Value = 34 Then
            ' The frequency in Label1 and the one written to Label12 below are separate typed
            ' literals. Nothing keeps them equal except whoever edits the block.
            Label1.Text = "90.90 MHz"
            Label2.Text = "Radio Pingvin"
            ' Only station blocks navigate. Scrolling past this position to a no-signal one leaves
            ' this page open in the browser.
            decoder.WebBrowser1.Navigate("http://www.radio-uzivo.com/stanica/Radio-Pingvin")
            ' The widget's name and frequency must match the form's Label2 and Label1 here.
            ' Timer1_Tick copies the form labels into the widget, so any difference would be
            ' overwritten on the next tick.
            MiniWidget.Label2.Text = "Radio Pingvin"
            MiniWidget.Label1.Text = "90.90 MHz"
            ' Label12 is the detail panel's own frequency field. Only station blocks set it to a
            ' frequency, and every other block sets it to the placeholder, so its text also shows
            ' whether the position has a station.
            Label12.Text = "90.90 MHz"
            Label7.Text = "Srbija(Beograd)"
            Label17.Text = "Zabavna"
            Label19.Text = "Odličan - 4.5"
            Label21.Text = "Vrlo Dobar - 3.6"
        End If
        ' Value 35: 910 tenths, 91.00 MHz. The ten steps from 34 to 44 are one MHz, and positions
        ' 35 to 43 between the two stations are all empty.
        If TrackBar1.Value = 35 Then
            Label1.Text = "91.00 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "91.00 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 36 Then
            Label1.Text = "91.10 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "91.10 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 37: 912 tenths, 91.20 MHz. Only Label1 and MiniWidget.Label1 change from the
        ' blocks around it.
        If TrackBar1.Value = 37 Then
            Label1.Text = "91.20 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "91.20 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 38 Then
            Label1.Text = "91.30 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "91.30 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 39 Then
            Label1.Text = "91.40 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "91.40 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 40: 87.50 + 4.00 = 91.50 MHz, a fifth of the way through the 0 to 200 positions.
        If TrackBar1.Value = 40 Then
            Label1.Text = "91.50 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "91.50 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 41 Then
            Label1.Text = "91.60 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "91.60 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 42: 917 tenths, 91.70 MHz. An empty position like this leaves Label12 on the
        ' placeholder, so the detail panel shows no frequency even though Label1 does.
        If TrackBar1.Value = 42 Then
            Label1.Text = "91.70 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "91.70 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 43: 918 tenths, 91.80 MHz, one step below the station at 44. Its block sets the
        ' no-signal text, so arriving here from 44 stops that page.
        If TrackBar1.Value = 43 Then
            Label1.Text = "91.80 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "91.80 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Station position 44: 87.50 + 4.40 = 91.90 MHz.
        If TrackBar1.Value = 44 Then
            ' Value 44: 875 + 44 = 919 tenths, 91.90 MHz. Like every station block, it writes the
            ' same nine labels as a no-signal block and adds one Navigate call.
            Label1.Text = "91.90 MHz"
            Label2.Text = "Radio Morava"
            ' Navigate is given the address as text. The browser in decoder resolves and loads it
            ' on its own, and this handler neither waits nor checks that the page exists.
            decoder.WebBrowser1.Navigate("http://delicast.com/radio/Radio_Morava")
            MiniWidget.Label2.Text = "Radio Morava"
            MiniWidget.Label1.Text = "91.90 MHz"
            Label12.Text = "91.90 MHz"
            ' The genre in Label17 is a plain word shared by several stations. Nothing here
            ' groups, filters or compares by it.
            Label7.Text = "Srbija(Jagodina)"
            Label17.Text = "Narodna"
            Label19.Text = "Vrlo Dobar - 3.9"
            Label21.Text = "Vrlo Dobar - 4.0"
        End If
        ' Value 45: 920 tenths, 92.00 MHz. From here to 75 there is no station, so each of these
        ' 31 positions sets the no-signal text and ends in the stop call.
        If TrackBar1.Value = 45 Then
            Label1.Text = "92.00 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "92.00 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 46 Then
            Label1.Text = "92.10 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "92.10 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 47 Then
            Label1.Text = "92.20 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "92.20 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 48: 923 tenths, 92.30 MHz. Scrolling across this empty stretch runs Button2_Click
        ' at every step, each time navigating the browser to the same address.
        If TrackBar1.Value = 48 Then
            Label1.Text = "92.30 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "92.30 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 49 Then
            Label1.Text = "92.40 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "92.40 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 50: 87.50 + 5.00 = 92.50 MHz, a quarter of the way through the 0 to 200 positions.
        If TrackBar1.Value = 50 Then
            Label1.Text = "92.50 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "92.50 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 51 Then
            Label1.Text = "92.60 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "92.60 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 52 Then
            Label1.Text = "92.70 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "92.70 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 53 Then
            Label1.Text = "92.80 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "92.80 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 54 Then
            Label1.Text = "92.90 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "92.90 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 55: 930 tenths, 93.00 MHz. Three digits of MHz do not begin until 100.00, so this
        ' text still has the shorter five-character number.
        If TrackBar1.Value = 55 Then
            Label1.Text = "93.00 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "93.00 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 56 Then
            Label1.Text = "93.10 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "93.10 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 57 Then
            Label1.Text = "93.20 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "93.20 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 58 Then
            Label1.Text = "93.30 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "93.30 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 59 Then
            Label1.Text = "93.40 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "93.40 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 60: 87.50 + 6.00 = 93.50 MHz. The same block shape repeats with the frequency as
        ' its only variable part.
        If TrackBar1.Value = 60 Then
            Label1.Text = "93.50 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "93.50 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 61 Then
            Label1.Text = "93.60 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "93.60 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 62 Then
            Label1.Text = "93.70 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "93.70 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 63 Then
            Label1.Text = "93.80 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "93.80 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 64 Then
            Label1.Text = "93.90 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "93.90 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 65: 940 tenths, 94.00 MHz. A new station anywhere in this stretch would replace
        ' this kind of block. It would not be added as a second block, which would make the
        ' position run twice, as at 20 and 21.
        If TrackBar1.Value = 65 Then
            Label1.Text = "94.00 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "94.00 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 66 Then
            Label1.Text = "94.10 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "94.10 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 67 Then
            Label1.Text = "94.20 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "94.20 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 68 Then
            Label1.Text = "94.30 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "94.30 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 69 Then
            Label1.Text = "94.40 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "94.40 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 70: 87.50 + 7.00 = 94.50 MHz. Like its neighbours it clears all five detail
        ' labels, so nothing from the station at 44 can still be on screen.
        If TrackBar1.Value = 70 Then
            Label1.Text = "94.50 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "94.50 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 71 Then
            Label1.Text = "94.60 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "94.60 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 72 Then
            Label1.Text = "94.70 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "94.70 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 73 Then
            Label1.Text = "94.80 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "94.80 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 74 Then
            Label1.Text = "94.90 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "94.90 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 75: 950 tenths, 95.00 MHz, one step below the station at 76. It ends the longest
        ' empty stretch below 100 MHz, which ran from 45 to 75.
        If TrackBar1.Value = 75 Then
            Label1.Text = "95.00 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "95.00 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Station position 76: 87.50 + 7.60 = 95.10 MHz.
        If TrackBar1.Value = 76 Then
            ' Value 76: 76 + 875 = 951 tenths, 95.10 MHz. This block writes its station name into
            ' Label2, so the end check leaves the page it loads running.
            Label1.Text = "95.10 MHz"
            Label2.Text = "Radio B92"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/b92-beograd.html")
            MiniWidget.Label2.Text = "Radio B92"
            MiniWidget.Label1.Text = "95.10 MHz"
            ' Label12 gets the same text as Label1 here, so a new station block must set both. The
            ' next empty position will reset Label12 to the placeholder without touching the rule
            ' that they match for stations.
            Label12.Text = "95.10 MHz"
            Label7.Text = "Srbija(Beograd)"
            Label17.Text = "Zabavna"
            Label19.Text = "Vrlo Dobar - 4.3"
            Label21.Text = "Vrlo Dobar - 4.4"
        End If
        ' Value 77: 95.20 MHz, the single empty position between two stations. Scrolling 76, 77,
        ' 78 loads the first station's page, stops it at 77 through the end check, then loads the
        ' second station's page.
        If TrackBar1.Value = 77 Then
            Label1.Text = "95.20 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "95.20 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Station position 78: 87.50 + 7.80 = 95.30 MHz. This station sits two steps above the one
        ' at 76, with only position 77 between them.
        If TrackBar1.Value = 78 Then
            Label1.Text = "95.30 MHz"
            Label2.Text = "Radio Beograd I"
            ' The address contains an already percent-encoded space (%20) and is passed to
            ' Navigate exactly as written.
            decoder.WebBrowser1.Navigate("http://delicast.com/radio/q:radio%20beograd%201/Radio_Beograd_1")
            ' The widget is updated after the browser call, as in every station block. All nine
            ' label writes finish before the handler returns, whatever the browser is doing.
            MiniWidget.Label2.Text = "Radio Beograd I"
            MiniWidget.Label1.Text = "95.30 MHz"
            Label12.Text = "95.30 MHz"
            Label7.Text = "Srbija(Beograd)"
            Label17.Text = "Opera"
            Label19.Text = "Vrlo Dobar - 3.6"
            Label21.Text = "Vrlo Dobar - 4.1"
        End If
        ' Value 79: 954 tenths, 95.40 MHz, one step above the station at 78. It stops that
        ' station's page through the end check.
        If TrackBar1.Value = 79 Then
            Label1.Text = "95.40 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "95.40 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 80 Then
            Label1.Text = "95.50 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "95.50 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 81 Then
            Label1.Text = "95.60 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "95.60 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 82 Then
            Label1.Text = "95.70 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "95.70 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 83 Then
            Label1.Text = "95.80 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "95.80 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 84 Then
            Label1.Text = "95.90 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "95.90 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 85: 960 tenths, 96.00 MHz. The blank line inside this block has no effect.
        If TrackBar1.Value = 85 Then
            Label1.Text = "96.00 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "96.00 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"

        End If
        ' Value 86: 961 tenths, 96.10 MHz. Two steps below the station at 88, it is still a
        ' no-signal position.
        If TrackBar1.Value = 86 Then
            Label1.Text = "96.10 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "96.10 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 87 Then
            Label1.Text = "96.20 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "96.20 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Station position 88: 87.50 + 8.80 = 96.30 MHz.
        If TrackBar1.Value = 88 Then
            Label1.Text = "96.30 MHz"
            ' A station name appears in three places: Label2, MiniWidget.Label2, and the matching
            ' block in Button3_Click. A rename has to reach all three for the two tuning paths to
            ' agree.
            Label2.Text = "Radio Index"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/index-beograd.html")
            MiniWidget.Label2.Text = "Radio Index"
            MiniWidget.Label1.Text = "96.30 MHz"
            Label12.Text = "96.30 MHz"
            Label7.Text = "Srbija(Beograd)"
            Label17.Text = "Zabavna"
            Label19.Text = "Vrlo Dobar - 4.3"
            Label21.Text = "Vrlo Dobar - 4.0"
        End If
        ' Value 89: 964 tenths, 96.40 MHz, starting the five empty positions up to the station at
        ' 94.
        If TrackBar1.Value = 89 Then
            Label1.Text = "96.40 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "96.40 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 90 Then
            Label1.Text = "96.50 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "96.50 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 91 Then
            Label1.Text = "96.60 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "96.60 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 92 Then
            Label1.Text = "96.70 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "96.70 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 93 Then
            Label1.Text = "96.80 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "96.80 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Station position 94: 87.50 + 9.40 = 96.90 MHz.
        If TrackBar1.Value = 94 Then
            Label1.Text = "96.90 MHz"
            Label2.Text = "Naxi Radio"
            decoder.WebBrowser1.Navigate("http://delicast.com/radio/Serbia/Naxi_Radio_96.9")
            MiniWidget.Label2.Text = "Naxi Radio"
            MiniWidget.Label1.Text = "96.90 MHz"
            Label12.Text = "96.90 MHz"
            Label7.Text = "Srbija(Beograd)"
            Label17.Text = "Zabavna"
            Label19.Text = "Vrlo Dobar - 4.2"
            ' Both rating labels get the same text here. They are independent fields, and nothing
            ' requires them to differ.
            Label21.Text = "Vrlo Dobar - 4.2"
        End If
        ' Value 95: 970 tenths, 97.00 MHz. The stations at 94 and 99 are five steps apart, and
        ' positions 95 to 98 each stop the page that was loaded before.
        If TrackBar1.Value = 95 Then
            Label1.Text = "97.00 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "97.00 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 96 Then
            Label1.Text = "97.10 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "97.10 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 97 Then
            Label1.Text = "97.20 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "97.20 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 98 Then
            Label1.Text = "97.30 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "97.30 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Station position 99: 87.50 + 9.90 = 97.40 MHz.
        If TrackBar1.Value = 99 Then
            Label1.Text = "97.40 MHz"
            ' The station name goes into Label2 before the browser call. The end check reads
            ' Label2 only after the last block, so this order does not affect whether the page is
            ' stopped.
            Label2.Text = "OK Radio"
            decoder.WebBrowser1.Navigate("http://delicast.com/radio/Serbia/OK_Radio")
            MiniWidget.Label2.Text = "OK Radio"
            MiniWidget.Label1.Text = "97.40 MHz"
            Label12.Text = "97.40 MHz"
            Label7.Text = "Srbija(Beograd)"
            Label17.Text = "Zabavna"
            Label19.Text = "Vrlo Dobar - 4.0"
            Label21.Text = "Vrlo Dobar - 4.4"
        End If
        ' Value 100: 87.50 + 10.00 = 97.50 MHz, the midpoint of the 0 to 200 positions.
        If TrackBar1.Value = 100 Then
            Label1.Text = "97.50 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "97.50 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 101 Then
            Label1.Text = "97.60 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "97.60 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 102 Then
            Label1.Text = "97.70 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "97.70 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 103 Then
            Label1.Text = "97.80 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "97.80 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 104 Then
            Label1.Text = "97.90 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "97.90 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 105 Then
            Label1.Text = "98.00 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "98.00 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 106 Then
            Label1.Text = "98.10 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "98.10 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 107 Then
            Label1.Text = "98.20 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "98.20 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 108 Then
            Label1.Text = "98.30 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "98.30 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Station position 109: 87.50 + 10.90 = 98.40 MHz.
        If TrackBar1.Value = 109 Then
            Label1.Text = "98.40 MHz"
            Label2.Text = "Radio BN"
            ' The address ends in a fragment after '#'. Navigate receives the whole string,
            ' fragment included.
            decoder.WebBrowser1.Navigate("http://www.radiobn.net/2012/slusatebn.html#.VY1i-ptnXK0")
            MiniWidget.Label2.Text = "Radio BN"
            MiniWidget.Label1.Text = "98.40 MHz"
            Label12.Text = "98.40 MHz"
            ' The location text for this station names a region other than Srbija. Label7 is free
            ' text, not limited to one country format.
            Label7.Text = "Republika Srpska(Biljeljina)"
            ' The genre and ratings are typed into each station block by hand. The same genre word
            ' used here and at 21 or 44 is not shared in code, so changing its spelling means
            ' editing every block that uses it.
            Label17.Text = "Narodna"
            Label19.Text = "Vrlo Dobar - 4.1"
            Label21.Text = "Odličan - 4.5"
        End If
        ' Value 110: 985 tenths, 98.50 MHz, one step above the station at 109. It sets the
        ' no-signal text, so that station's page is stopped.
        If TrackBar1.Value = 110 Then
            Label1.Text = "98.50 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "98.50 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 111 Then
            Label1.Text = "98.60 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "98.60 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 112 Then
            Label1.Text = "98.70 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "98.70 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 113 Then
            Label1.Text = "98.80 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "98.80 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 114 Then
            Label1.Text = "98.90 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "98.90 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 115 Then
            Label1.Text = "99.00 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "99.00 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 116 Then
            Label1.Text = "99.10 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "99.10 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 117 Then
            Label1.Text = "99.20 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "99.20 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Station position 118: 87.50 + 11.80 = 99.30 MHz.
        If TrackBar1.Value = 118 Then
            Label1.Text = "99.30 MHz"
            Label2.Text = "Radio AS"
            ' This Navigate call is what Label2's station name depends on to stay playing. Because
            ' Label2 is not the no-signal text, the end check leaves this page loading.
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/as-sabac.html")
            MiniWidget.Label2.Text = "Radio AS"
            MiniWidget.Label1.Text = "99.30 MHz"
            Label12.Text = "99.30 MHz"
            Label7.Text = "Srbija(Šabac)"
            Label17.Text = "Narodna"
            Label19.Text = "Vrlo Dobar - 3.7"
            Label21.Text = "Vrlo Dobar - 4.1"
        End If
        ' Value 119: 994 tenths, 99.40 MHz. It begins twenty empty positions up to the station at
        ' 139, the second-longest gap between stations.
        If TrackBar1.Value = 119 Then
            Label1.Text = "99.40 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "99.40 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 120 Then
            Label1.Text = "99.50 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "99.50 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 121 Then
            Label1.Text = "99.60 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "99.60 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 122 Then
            Label1.Text = "99.70 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "99.70 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 123 Then
            Label1.Text = "99.80 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "99.80 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 124 Then
            Label1.Text = "99.90 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "99.90 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 125: 87.50 + 12.50 = 100.00 MHz. From here up the frequency text has three digits
        ' before the decimal point, so Label1 and MiniWidget.Label1 hold one character more than
        ' at lower positions.
        If TrackBar1.Value = 125 Then
            Label1.Text = "100.00 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "100.00 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 126 Then
            ' Value 126: 1001 tenths, 100.10 MHz. As in the block above, the text now has three
            ' digits before the decimal point. A label sized for the shorter text would need
            ' AutoSize or room for one more character.
            Label1.Text = "100.10 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "100.10 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 127 Then
            Label1.Text = "100.20 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "100.20 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 128 Then
            Label1.Text = "100.30 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "100.30 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 129 Then
            Label1.Text = "100.40 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "100.40 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 130 Then
            Label1.Text = "100.50 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "100.50 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 131 Then
            Label1.Text = "100.60 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "100.60 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 132 Then
            Label1.Text = "100.70 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "100.70 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 133 Then
            Label1.Text = "100.80 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "100.80 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 134 Then
            Label1.Text = "100.90 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "100.90 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 135 Then
            Label1.Text = "101.00 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "101.00 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 136 Then
            Label1.Text = "101.10 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "101.10 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 137 Then
            Label1.Text = "101.20 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "101.20 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 138 Then
            Label1.Text = "101.30 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "101.30 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Station position 139: 87.50 + 13.90 = 101.40 MHz.
        If TrackBar1.Value = 139 Then
            Label1.Text = "101.40 MHz"
            Label2.Text = "Fokus Radio"
            ' The quoted address already contains percent-encoding for its space and is handed to
            ' the browser unchanged. No encoding step runs in this handler.
            decoder.WebBrowser1.Navigate("http://delicast.com/radio/q:radio%20fokus/Radio_Fokus")

            MiniWidget.Label2.Text = "Fokus Radio"
            MiniWidget.Label1.Text = "101.40 MHz"
            Label12.Text = "101.40 MHz"
            Label7.Text = "Srbija(Beograd)"
            Label17.Text = "Zabavna"
            Label19.Text = "Vrlo Dobar - 4.3"
            Label21.Text = "Odličan - 4.5"
        End If
        ' Value 140: 87.50 + 14.00 = 101.50 MHz, one step above the station at 139, so arriving
        ' here stops that station's page.
        If TrackBar1.Value = 140 Then
            Label1.Text = "101.50 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "101.50 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 141 Then
            Label1.Text = "101.60 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "101.60 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 142 Then
            Label1.Text = "101.70 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "101.70 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 143 Then
            Label1.Text = "101.80 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "101.80 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 144 Then
            Label1.Text = "101.90 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "101.90 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 145: 1020 tenths, 102.00 MHz. Positions 140 to 172 hold no station, so this whole
        ' run repeats the no-signal block with only the frequency changed.
        If TrackBar1.Value = 145 Then
            Label1.Text = "102.00 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "102.00 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 146 Then
            Label1.Text = "102.10 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "102.10 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 147 Then
            Label1.Text = "102.20 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "102.20 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 148 Then
            Label1.Text = "102.30 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "102.30 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 149 Then
            Label1.Text = "102.40 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "102.40 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 150 Then
            Label1.Text = "102.50 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "102.50 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 151 Then
            Label1.Text = "102.60 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "102.60 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 152 Then
            Label1.Text = "102.70 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "102.70 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 153 Then
            Label1.Text = "102.80 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "102.80 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 154 Then
            Label1.Text = "102.90 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "102.90 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 155: 1030 tenths, 103.00 MHz. Nothing in this stretch reads Label12 or the rating
        ' labels back; they are written only for display.
        If TrackBar1.Value = 155 Then
            Label1.Text = "103.00 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "103.00 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 156 Then
            Label1.Text = "103.10 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "103.10 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 157 Then
            Label1.Text = "103.20 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "103.20 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 158 Then
            Label1.Text = "103.30 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "103.30 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 159 Then
            Label1.Text = "103.40 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "103.40 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 160 Then
            Label1.Text = "103.50 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "103.50 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 161 Then
            Label1.Text = "103.60 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "103.60 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 162 Then
            Label1.Text = "103.70 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "103.70 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 163 Then
            Label1.Text = "103.80 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "103.80 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 164 Then
            Label1.Text = "103.90 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "103.90 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 165: 1040 tenths, 104.00 MHz. Every block in this run still touches MiniWidget, so
        ' the widget follows the slider across the empty range too.
        If TrackBar1.Value = 165 Then
            Label1.Text = "104.00 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "104.00 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 166 Then
            Label1.Text = "104.10 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "104.10 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 167 Then
            Label1.Text = "104.20 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "104.20 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 168 Then
            Label1.Text = "104.30 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "104.30 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 169 Then
            Label1.Text = "104.40 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "104.40 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 170 Then
            Label1.Text = "104.50 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "104.50 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 171 Then
            Label1.Text = "104.60 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "104.60 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 172 Then
            Label1.Text = "104.70 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "104.70 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Station position 173: 87.50 + 17.30 = 104.80 MHz.
        If TrackBar1.Value = 173 Then
            ' Value 173: 173 + 875 = 1048 tenths, 104.80 MHz. It ends the 33 empty positions from
            ' 140 to 172, the longest run between stations.
            Label1.Text = "104.80 MHz"
            Label2.Text = "Radio S"
            decoder.WebBrowser1.Navigate("http://www.radio-uzivo.com/stanica/Radio-S")
            MiniWidget.Label2.Text = "Radio S"
            MiniWidget.Label1.Text = "104.80 MHz"
            Label12.Text = "104.80 MHz"
            Label7.Text = "Srbija(Beograd)"
            Label17.Text = "Zabavna"
            Label19.Text = "Vrlo Dobar - 4.4"
            Label21.Text = "Odličan - 4.5"
        End If
        ' Value 174: 104.90 MHz, the single empty position between the stations at 173 and 175.
        ' Passing through it stops the first station's page before the second one loads.
        If TrackBar1.Value = 174 Then
            Label1.Text = "104.90 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "104.90 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Station position 175: 87.50 + 17.50 = 105.00 MHz, two steps above the station at 173.
        If TrackBar1.Value = 175 Then
            Label1.Text = "105.00 MHz"
            ' The station name comes from Label2 alone. The address below is not derived from it,
            ' so renaming the station leaves the page unchanged and changing the page leaves the
            ' name unchanged.
            Label2.Text = "Radio Brčko"
            ' Navigate takes any address string. Here it is a player page identified by a number,
            ' not a page named after the station.
            decoder.WebBrowser1.Navigate("http://streema.com/radios/play/4085")
            MiniWidget.Label2.Text = "Radio Brčko"
            MiniWidget.Label1.Text = "105.00 MHz"
            Label12.Text = "105.00 MHz"
            Label7.Text = "Republika Srpska(Brčko)"
            Label17.Text = "Narodna"
            Label19.Text = "Vrlo Dobar - 4.0"
            Label21.Text = "Vrlo Dobar - 4.1"
        End If
        ' Value 176: 1051 tenths, 105.10 MHz, one step above the station at 175, so it stops that
        ' page through the end check.
        If TrackBar1.Value = 176 Then
            Label1.Text = "105.10 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "105.10 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 177 Then
            Label1.Text = "105.20 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "105.20 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 178 Then
            Label1.Text = "105.30 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "105.30 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 179 Then
            Label1.Text = "105.40 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "105.40 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 180 Then
            Label1.Text = "105.50 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "105.50 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 181 Then
            Label1.Text = "105.60 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "105.60 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 182 Then
            Label1.Text = "105.70 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "105.70 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 183 Then
            Label1.Text = "105.80 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "105.80 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 184 Then
            Label1.Text = "105.90 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "105.90 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 185: 1060 tenths, 106.00 MHz, two steps below the station at 187.
        If TrackBar1.Value = 185 Then
            Label1.Text = "106.00 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "106.00 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 186 Then
            Label1.Text = "106.10 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "106.10 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Station position 187: 87.50 + 18.70 = 106.20 MHz.
        If TrackBar1.Value = 187 Then
            ' Value 187: 1062 tenths, 106.20 MHz. It loads a page and sets the station name, so
            ' the end check lets it play.
            Label1.Text = "106.20 MHz"
            Label2.Text = "Radio Javor"
            ' This address has no path, so the browser opens the site's start page.
            decoder.WebBrowser1.Navigate("http://www.radiojavor.rs")
            MiniWidget.Label2.Text = "Radio Javor"
            MiniWidget.Label1.Text = "106.20 MHz"
            Label12.Text = "106.20 MHz"
            Label7.Text = "Srbija(Ivanjica)"
            Label17.Text = "Pop"
            Label19.Text = "Vrlo Dobar - 3.5"
            ' The second rating uses a lower grade word than the others with a lower number. Word
            ' and number are one typed string, so whoever edits it keeps them consistent.
            Label21.Text = "Dobar - 3.3"
        End If
        ' Value 188: 1063 tenths, 106.30 MHz, starting the empty positions 188 to 192 before the
        ' station at 193.
        If TrackBar1.Value = 188 Then
            Label1.Text = "106.30 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "106.30 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 189 Then
            Label1.Text = "106.40 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "106.40 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 190 Then
            Label1.Text = "106.50 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "106.50 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 191 Then
            Label1.Text = "106.60 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "106.60 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 192 Then
            Label1.Text = "106.70 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "106.70 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Station position 193: 87.50 + 19.30 = 106.80 MHz.
        If TrackBar1.Value = 193 Then
            ' Value 193: 1068 tenths, 106.80 MHz, the highest station position. Every position
            ' above it up to 200 is empty.
            Label1.Text = "106.80 MHz"
            Label2.Text = "Radio TopFM"
            decoder.WebBrowser1.Navigate("http://tekstovi-pesama.com/radio-stanice/srbija/beograd/radio-topfm/18/")
            MiniWidget.Label2.Text = "Radio TopFM"
            MiniWidget.Label1.Text = "106.80 MHz"
            Label12.Text = "106.80 MHz"
            Label7.Text = "Srbija(Beograd)"
            Label17.Text = "Pop"
            ' The rating number here is written without a decimal, unlike the other ratings. Since
            ' the label only displays text, no code depends on the format.
            Label19.Text = "Vrlo Dobar - 4"
            Label21.Text = "Vrlo Dobar - 3.7"
        End If
        ' Value 194: 1069 tenths, 106.90 MHz, one step above the last station, so arriving here
        ' stops its page through the end check.
        If TrackBar1.Value = 194 Then
            Label1.Text = "106.90 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "106.90 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 195 Then
            ' Value 195: 1070 tenths, 107.00 MHz, the last whole-MHz point in the tested range.
            Label1.Text = "107.00 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "107.00 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 196 Then
            Label1.Text = "107.10 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "107.10 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 197 Then
            Label1.Text = "107.20 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "107.20 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 198 Then
            Label1.Text = "107.30 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "107.30 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        If TrackBar1.Value = 199 Then
            Label1.Text = "107.40 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "107.40 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 200 is the highest position tested: 87.50 + 20.00 = 107.50 MHz. Any Value outside
        ' 0 to 200 matches no block, so every label keeps its previous text and no station page is
        ' loaded.
        If TrackBar1.Value = 200 Then
            Label1.Text = "107.50 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "107.50 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            ' After this last block, control reaches the end check with Label2 as the matching
            ' block left it. For 200 that is the no-signal text, so Button2_Click runs. For a
            ' Value no block tests, Label2 keeps its old text, and if that was already the
            ' no-signal text, Button2_Click runs again.
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' A no-signal position stops the station that was playing through Zaustavi's handler.
        If Label2.Text = "Nema signala" Then Button2_Click(sender, e)
    End Sub

#End Region

End Class
End Namespace
