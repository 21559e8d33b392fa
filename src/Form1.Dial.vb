Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on each user move of TrackBar1 and maps its Value to one 0.10 MHz step of the FM band:
    ''' frequency = 87.50 + Value × 0.10. So Value 0 gives 87.50 MHz, Value 2 gives 87.70 MHz and
    ''' Value 200 gives 107.50 MHz. Every block writes the same nine texts: the frequency and
    ''' station name on this form and on MiniWidget, plus five detail labels (repeated frequency,
    ''' location, genre and two ratings). Because every block overwrites all nine, no text from the
    ''' previous Value stays on screen. A new or edited block that skips one of them would leave the
    ''' old station's text showing next to the new frequency.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' The blocks are separate If statements, not ElseIf, so all 201 comparisons run on every
        ' Scroll event. Only one can match, because Value holds a single number, so the order of
        ' the blocks does not matter. A Value outside 0 to 200 matches none of them and leaves
        ' every label and the browser as they were. Scroll is raised by mouse and keyboard moves;
        ' setting TrackBar1.Value from code raises ValueChanged, which this handler is not
        ' attached to. Values 0 and 1 (87.50 and 87.60 MHz) are no-signal positions.
        If TrackBar1.Value = 0 Then
            ' Label1 and MiniWidget.Label1 always receive the same frequency text in every block,
            ' which keeps the widget in step with the main display.
            Label1.Text = "87.50 MHz"
            MiniWidget.Label1.Text = "87.50 MHz"
            ' A no-signal block puts "Nema signala" in both name labels and the unavailable text
            ' in all five detail labels. That includes Label12, which station blocks fill with the
            ' frequency.
            Label2.Text = "Nema signala"
            ' MiniWidget.Label2 gets the same name as Label2, but only this form's Label2 is read
            ' later. The check at the end of the handler compares Label2.Text, so the widget's
            ' copy has no effect on whether the browser is blanked.
            MiniWidget.Label2.Text = "Nema signala"
            Label12.Text = "Infromacija nije dostupna"
            ' Label7 holds the location. Station blocks write a country followed by a city in
            ' parentheses, with no space before the parenthesis. No-signal blocks write the
            ' unavailable text. The handler never reads this label back.
            Label7.Text = "Infromacija nije dostupna"
            ' Label17 holds the genre. Station blocks write one genre or a comma-separated list,
            ' such as "Narodna, Zabavna" at Value 2. The text is shown as written and is never
            ' split or checked.
            Label17.Text = "Infromacija nije dostupna"
            ' Label19 and Label21 hold the two ratings as plain text such as "Vrlo Dobar - 4.4".
            ' The handler never parses the number inside, so no range is checked and any text
            ' placed here is shown unchanged.
            Label19.Text = "Infromacija nije dostupna"
            ' Label21 is the last of the nine writes. When the block ends, control falls through
            ' to the next If, so every later comparison still runs before the browser check at the
            ' end.
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 1: 87.50 + 1 × 0.10 = 87.60 MHz. Apart from the frequency, this block writes the
        ' same eight texts as Value 0. A step between 0 and 1 therefore visibly changes only
        ' Label1 and MiniWidget.Label1.
        If TrackBar1.Value = 1 Then
            Label1.Text = "87.60 MHz"
            MiniWidget.Label1.Text = "87.60 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 2: 87.50 + 2 × 0.10 = 87.70 MHz. This is the first station block: it names the
        ' station, opens its page in decoder.WebBrowser1 and fills the detail labels.
        If TrackBar1.Value = 2 Then
            Label1.Text = "87.70 MHz"
            MiniWidget.Label1.Text = "87.70 MHz"
            ' Label2 now holds a station name instead of "Nema signala". The equality test at the
            ' end of the handler is therefore false, and the page requested below keeps loading
            ' instead of being replaced by the blank page.
            Label2.Text = "Radio Nes"
            ' Nothing copies Label2 into MiniWidget.Label2; each block writes the same literal
            ' twice. Renaming a station means changing both strings in its block, or the widget
            ' and the main form will show different names.
            MiniWidget.Label2.Text = "Radio Nes"
            ' Navigate returns before the page finishes loading, so the label writes that follow
            ' do not wait for the stream. No-signal blocks make no Navigate call of their own;
            ' the check at the end of this handler sends decoder.WebBrowser1 to a blank page
            ' instead. While the slider is dragged, Scroll fires for intermediate values too, so
            ' passing over a station value also starts its page. A later station or a later
            ' no-signal value replaces that page.
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/nes.htm")
            ' Station blocks repeat the frequency here, so Label12 matches Label1 only while a
            ' station is tuned.
            Label12.Text = "87.70 MHz"
            ' The location is a literal written per block. Several stations at other values write
            ' this same string, but nothing groups, sorts or looks up stations by location.
            Label7.Text = "Bosna i Hercegovina(Sarajevo)"
            Label17.Text = "Narodna, Zabavna"
            ' The two ratings are separate literals and neither is derived from the other. At
            ' 87.70 MHz the first is 4.4 and the second is 3.8.
            Label19.Text = "Vrlo Dobar - 4.4"
            Label21.Text = "Vrlo Dobar - 3.8"
        End If
        ' Value 3: 87.50 + 0.30 = 87.80 MHz, a station block.
        If TrackBar1.Value = 3 Then
            Label1.Text = "87.80 MHz"
            MiniWidget.Label1.Text = "87.80 MHz"
            Label2.Text = "HRT Prvi Program"
            MiniWidget.Label2.Text = "HRT Prvi Program"
            ' Each station block passes one fixed absolute address to Navigate. The handler never
            ' checks whether the page loads, so the detail labels below are written whether or not
            ' the address answers.
            decoder.WebBrowser1.Navigate("http://www.hrt.hr/streamf/PROGRAM1")
            Label12.Text = "87.80 MHz"
            Label7.Text = "Hrvatska(Zagreb)"
            Label17.Text = "Mix"
            Label19.Text = "Vrlo Dobar - 4.2"
            Label21.Text = "Vrlo Dobar - 3.7"
        End If
        ' Values 4 and 5 (87.90 and 88.00 MHz) are no-signal positions with identical text apart
        ' from the frequency.
        If TrackBar1.Value = 4 Then
            ' Value 4: 87.50 + 0.40 = 87.90 MHz. Stepping here from Value 3 puts "Nema signala" in
            ' Label2, so the end check sends the browser to the blank page and the 87.80 MHz page
            ' is replaced.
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
        ' Value 5: 87.50 + 0.50 = 88.00 MHz. Every frequency text has two decimals, so a whole
        ' megahertz shows as "88.00 MHz" and not "88 MHz". No number formatting happens at run
        ' time; the literal is shown exactly as written.
        If TrackBar1.Value = 5 Then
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
        ' Value 6: 87.50 + 0.60 = 88.10 MHz, a station block.
        If TrackBar1.Value = 6 Then
            Label1.Text = "88.10 MHz"
            MiniWidget.Label1.Text = "88.10 MHz"
            Label2.Text = "HRT Radio Sljeme"
            MiniWidget.Label2.Text = "HRT Radio Sljeme"
            ' Values 3, 6 and 30 pass addresses that differ only in their final path segment.
            ' There is no shared base address in the handler, so each of these blocks carries its
            ' full address.
            decoder.WebBrowser1.Navigate("http://www.hrt.hr/streamf/SLJEME")
            Label12.Text = "88.10 MHz"
            Label7.Text = "Hrvatska(Zagreb)"
            Label17.Text = "Zabavna"
            Label19.Text = "Vrlo Dobar - 4.1"
            Label21.Text = "Vrlo Dobar - 3.7"
        End If
        ' Value 7: 87.50 + 0.70 = 88.20 MHz, a station block.
        If TrackBar1.Value = 7 Then
            Label1.Text = "88.20 MHz"
            MiniWidget.Label1.Text = "88.20 MHz"
            ' The name contains a non-ASCII letter. VB strings are UTF-16, so the same literal
            ' goes into both name labels without any conversion step.
            Label2.Text = "Radio Vogošća"
            MiniWidget.Label2.Text = "Radio Vogošća"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/vogosca")
            Label12.Text = "88.20 MHz"
            Label7.Text = "Bosna i Hercegovina(Sarajevo)"
            Label17.Text = "Mix"
            ' Ratings are free text. Here the number is a whole 4, elsewhere it has one decimal,
            ' and the handler writes either form unchanged.
            Label19.Text = "Vrlo Dobar - 4"
            Label21.Text = "Vrlo Dobar - 3.9"
        End If
        ' Value 8: 87.50 + 0.80 = 88.30 MHz. Here Navigate comes before the MiniWidget writes;
        ' each statement sets a different target, so their order does not change the result.
        If TrackBar1.Value = 8 Then
            Label1.Text = "88.30 MHz"
            Label2.Text = "Radio Dalmacija"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/dalmacija-split.html")
            MiniWidget.Label1.Text = "88.30 MHz"
            MiniWidget.Label2.Text = "Radio Dalmacija"
            Label12.Text = "88.30 MHz"
            ' Among the Croatian stations, this is the only location naming a city other than the
            ' one used at 87.80, 88.10, 88.60 and the other Croatian positions.
            Label7.Text = "Hrvatska(Dubrovnik)"
            Label17.Text = "Mix"
            Label19.Text = "Vrlo Dobar - 4.2"
            Label21.Text = "Vrlo Dobar - 3.9"
        End If
        ' Values 9 and 10 (88.40 and 88.50 MHz) are no-signal positions. In the second one,
        ' MiniWidget.Label2 is written before MiniWidget.Label1, which has no effect on what is
        ' shown.
        If TrackBar1.Value = 9 Then
            ' Value 9: 87.50 + 0.90 = 88.40 MHz. Arriving from Value 8 makes the end check blank
            ' the 88.30 MHz page. Moving on to Value 10 requests the blank page once more.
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
        If TrackBar1.Value = 10 Then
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
        ' Value 11: 87.50 + 1.10 = 88.60 MHz, a station block.
        If TrackBar1.Value = 11 Then
            Label1.Text = "88.60 MHz"
            Label2.Text = "City Radio"
            MiniWidget.Label2.Text = "City Radio"
            MiniWidget.Label1.Text = "88.60 MHz"
            ' In this block Navigate follows both widget writes. By the time the 88.60 MHz page is
            ' requested, both forms already show the new frequency and name.
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/city-velika-gorica.html")
            Label12.Text = "88.60 MHz"
            Label7.Text = "Hrvatska(Zagreb)"
            ' This genre list has three entries joined by ", ". It is one literal and is not
            ' assembled from parts.
            Label17.Text = "Zabavna, Pop, Dance"
            Label19.Text = "Vrlo Dobar - 4.2"
            Label21.Text = "Vrlo Dobar - 3.7"
        End If
        ' Value 12: 87.50 + 1.20 = 88.70 MHz. Label12 is set before Navigate here; the outcome is
        ' the same as in the other station blocks.
        If TrackBar1.Value = 12 Then
            Label1.Text = "88.70 MHz"
            Label2.Text = "Radio RTRS"
            MiniWidget.Label2.Text = "Radio RTRS"
            MiniWidget.Label1.Text = "88.70 MHz"
            Label12.Text = "88.70 MHz"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/rtrs_radio")
            Label7.Text = "Bosna i Hercegovina(Sarajevo)"
            ' A single genre is written here, with no separator.
            Label17.Text = "Narodna"
            Label19.Text = "Vrlo Dobar - 3.7"
            Label21.Text = "Vrlo Dobar - 3.8"
        End If
        ' Values 13 through 20 (88.80 to 89.50 MHz) form a run of no-signal positions that differ
        ' only in the frequency text.
        If TrackBar1.Value = 13 Then
            ' Value 13: 87.50 + 1.30 = 88.80 MHz, the first position of the run. Coming from Value
            ' 12 replaces the 88.70 MHz page with the blank page through the final check.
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
        ' Value 14: 87.50 + 1.40 = 88.90 MHz. While the thumb moves inside this run, every Scroll
        ' event ends with another Navigate("about:blank"), because Label2 holds "Nema signala"
        ' each time. The browser shows a blank page before and after.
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
        ' Value 15: 87.50 + 1.50 = 89.00 MHz. Like every whole-megahertz position, it is written
        ' with two trailing zeros.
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
        ' Value 16: 87.50 + 1.60 = 89.10 MHz. This block never touches decoder.WebBrowser1 itself.
        ' Only the test after the last block does, so all blanking depends on that single check.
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
        ' Value 17: 87.50 + 1.70 = 89.20 MHz. PageUp, PageDown or a click on the track moves the
        ' thumb by LargeChange and raises Scroll once, for the final value only. Positions passed
        ' over in such a jump run no block at all.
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
        ' Value 18: 87.50 + 1.80 = 89.30 MHz. Each arrow-key step raises Scroll for the new value,
        ' so stepping through this run by keyboard runs one no-signal block per key press.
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
        ' Value 19: 87.50 + 1.90 = 89.40 MHz. Only the frequency text differs from Value 18, so
        ' the name and detail labels do not visibly change between the two.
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
        ' Value 20: 87.50 + 2.00 = 89.50 MHz, the last position of the run. One step up reaches
        ' the station at Value 21, whose Navigate call replaces the blank page.
        If TrackBar1.Value = 20 Then
            Label1.Text = "89.50 MHz"
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "89.50 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 21: 87.50 + 2.10 = 89.60 MHz, a station block.
        If TrackBar1.Value = 21 Then
            Label1.Text = "89.60 MHz"
            Label2.Text = "Radio Vladimirci"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/vladimirci.html")
            MiniWidget.Label2.Text = "Radio Vladimirci"
            MiniWidget.Label1.Text = "89.60 MHz"
            Label12.Text = "89.60 MHz"
            ' Value 118 writes this same location literal. Each block is independent, so editing
            ' one leaves the other as it is.
            Label7.Text = "Srbija(Šabac)"
            Label17.Text = "Zabavna, Narodna"
            Label19.Text = "Vrlo Dobar - 3.9"
            Label21.Text = "Odličan- 4.5"
        End If
        ' Value 22: 87.50 + 2.20 = 89.70 MHz, a station block.
        If TrackBar1.Value = 22 Then
            Label1.Text = "89.70 MHz"
            Label2.Text = "Antena Zagreb"
            MiniWidget.Label2.Text = "Antena Zagreb"
            MiniWidget.Label1.Text = "89.70 MHz"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/hr/play/antena-zagreb")
            Label12.Text = "89.70 MHz"
            Label7.Text = "Hrvatska(Zagreb)"
            Label17.Text = "Mix"
            Label19.Text = "Vrlo Dobar - 4"
            Label21.Text = "Vrlo Dobar - 4.2"
        End If
        ' Value 23 (89.80 MHz) is a single no-signal position between two stations.
        If TrackBar1.Value = 23 Then
            Label1.Text = "89.80 MHz"
            ' Value 23 lies between station positions 22 and 24. A step from 22 through 23 to 24
            ' therefore goes from one page to the blank page and then to another page, with
            ' exactly one Navigate call per Scroll event.
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "89.80 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 24: 87.50 + 2.40 = 89.90 MHz, a station block.
        If TrackBar1.Value = 24 Then
            Label1.Text = "89.90 MHz"
            Label2.Text = "ASK Radio"
            MiniWidget.Label2.Text = "ASK Radio"
            MiniWidget.Label1.Text = "89.90 MHz"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/ask-ilidza-sarajevo.html")
            Label12.Text = "89.90 MHz"
            Label7.Text = "Bosna i Hercegovina(Sarajevo)"
            Label17.Text = "Narodna, Zabavna"
            Label19.Text = "Vrlo Dobar - 4.1"
            Label21.Text = "Vrlo Dobar - 3.7"
        End If
        ' Values 25 and 26 (90.00 and 90.10 MHz) are no-signal positions.
        If TrackBar1.Value = 25 Then
            ' Value 25: 87.50 + 2.50 = 90.00 MHz. It is the first of two no-signal positions after
            ' the 89.90 MHz station, and the step here blanks that station's page.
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
        ' Value 26: 87.50 + 2.60 = 90.10 MHz. Value 27 is a station, so the blank page set here
        ' lasts only until the next step up.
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
        ' Value 27: 87.50 + 2.70 = 90.20 MHz, a station block.
        If TrackBar1.Value = 27 Then
            Label1.Text = "90.20 MHz"
            Label2.Text = "Radio Sarajevo"
            MiniWidget.Label2.Text = "Radio Sarajevo"
            MiniWidget.Label1.Text = "90.20 MHz"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/sarajevo")
            Label12.Text = "90.20 MHz"
            Label7.Text = "Bosna i Hercegovina(Sarajevo)"
            Label17.Text = "Zabavna, Pop, Rock, Dance"
            Label19.Text = "Vrlo Dobar - 4.4"
            Label21.Text = "Vrlo Dobar - 4"
        End If
        ' Value 28: 87.50 + 2.80 = 90.30 MHz, a station block.
        If TrackBar1.Value = 28 Then
            Label1.Text = "90.30 MHz"
            Label2.Text = "Radio Martin"
            MiniWidget.Label2.Text = "Radio Martin"
            MiniWidget.Label1.Text = "90.30 MHz"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/hr/play/martin")
            Label12.Text = "90.30 MHz"
            Label7.Text = "Hrvatska(Zagreb)"
            Label17.Text = "Zabavna, Dance, Pop"
            ' The rating word is part of the literal and is not computed. In this handler's
            ' literals, 4.5 and above go with "Odličan", 3.5 to 4.4 with "Vrlo Dobar", and 3.1 to
            ' 3.4 with "Dobar". A new rating has to carry its word explicitly.
            Label19.Text = "Odličan - 4.5"
            Label21.Text = "Vrlo Dobar - 3.8"
        End If
        ' Value 29 (90.40 MHz) is a single no-signal position.
        If TrackBar1.Value = 29 Then
            Label1.Text = "90.40 MHz"
            ' Value 29: 87.50 + 2.90 = 90.40 MHz. It sits between the stations at 28 and 30, so
            ' crossing it by single steps loads a page, then a blank page, then another page.
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "90.40 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Value 30: 87.50 + 3.00 = 90.50 MHz, a station block.
        If TrackBar1.Value = 30 Then
            Label1.Text = "90.50 MHz"
            Label2.Text = "HRT Drugi Program"
            MiniWidget.Label2.Text = "HRT Drugi Program"
            MiniWidget.Label1.Text = "90.50 MHz"
            decoder.WebBrowser1.Navigate("http://www.hrt.hr/streamf/PROGRAM2")
            Label12.Text = "90.50 MHz"
            Label7.Text = "Hrvatska(Zagreb)"
            Label17.Text = "Narodna"
            Label19.Text = "Vrlo Dobar - 3.7"
            Label21.Text = "Vrlo Dobar - 4.2"
        End If
        ' Values 31 and 32 (90.60 and 90.70 MHz) are no-signal positions.
        If TrackBar1.Value = 31 Then
            ' Value 31: 87.50 + 3.10 = 90.60 MHz. Arriving from the 90.50 MHz station blanks its
            ' page. The widget gets the same "Nema signala" text as the main form.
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
        ' Value 32: 87.50 + 3.20 = 90.70 MHz. It is the last no-signal position before the 90.80
        ' MHz station at Value 33.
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
        ' Value 33: 87.50 + 3.30 = 90.80 MHz, a station block.
        If TrackBar1.Value = 33 Then
            Label1.Text = "90.80 MHz"
            Label2.Text = "Antena Sarajevo"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/antena-sarajevo.html")
            MiniWidget.Label2.Text = "Antena Sarajevo"
            MiniWidget.Label1.Text = "90.80 MHz"
            Label12.Text = "90.80 MHz"
            Label7.Text = "Bosna i Hercegovina(Sarajevo)"
            Label17.Text = "Pop"
            Label19.Text = "Odličan - 4.5"
            Label21.Text = "Vrlo Dobar - 3.6"
        End If
        ' Value 34: 87.50 + 3.40 = 90.90 MHz, a station block.
        If TrackBar1.Value = 34 Then
            Label1.Text = "90.90 MHz"
            Label2.Text = "Radio S3"
            ' The address here and the one at Value 173 differ only in their final path segment.
            ' Each is still a complete literal of its own.
            decoder.WebBrowser1.Navigate("http://www.smedia.rs/stream/index/pingvin")
            MiniWidget.Label2.Text = "Radio S3"
            MiniWidget.Label1.Text = "90.90 MHz"
            Label12.Text = "90.90 MHz"
            Label7.Text = "Srbija(Beograd)"
            Label17.Text = "Narodna, Zabavna"
            Label19.Text = "Odličan - 4.5"
            Label21.Text = "Vrlo Dobar - 3.6"
        End If
        ' Value 35 (91.00 MHz) is a single no-signal position.
        If TrackBar1.Value = 35 Then
            ' Value 35: 87.50 + 3.50 = 91.00 MHz. It is a single no-signal step between the
            ' stations at 34 and 36.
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
        ' Value 36: 87.50 + 3.60 = 91.10 MHz, a station block.
        If TrackBar1.Value = 36 Then
            Label1.Text = "91.10 MHz"
            Label2.Text = "Otvoreni Radio"
            MiniWidget.Label2.Text = "Otvoreni Radio"
            MiniWidget.Label1.Text = "91.10 MHz"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/otvoreni-zagreb.html")
            Label12.Text = "91.10 MHz"
            Label7.Text = "Hrvatska(Zagreb)"
            Label17.Text = "Mix"
            Label19.Text = "Vrlo Dobar - 4.3"
            Label21.Text = "Vrlo Dobar - 3.9"
        End If
        ' Values 37 through 39 (91.20 to 91.40 MHz) are no-signal positions.
        If TrackBar1.Value = 37 Then
            ' Value 37: 87.50 + 3.70 = 91.20 MHz. It is the first of three no-signal positions,
            ' and arriving from Value 36 blanks the 91.10 MHz page.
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
        ' Value 38: 87.50 + 3.80 = 91.30 MHz. The main form and the widget both show the frequency
        ' and "Nema signala", and nothing else in the widget is written.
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
        ' Value 39: 87.50 + 3.90 = 91.40 MHz. It is the last position before the 91.50 MHz station
        ' at Value 40.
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
        ' Value 40: 87.50 + 4.00 = 91.50 MHz, a station block.
        If TrackBar1.Value = 40 Then
            Label1.Text = "91.50 MHz"
            Label2.Text = "Kalman Radio"
            MiniWidget.Label2.Text = "Kalman Radio"
            MiniWidget.Label1.Text = "91.50 MHz"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/kalman-sarajevo.html")
            Label12.Text = "91.50 MHz"
            Label7.Text = "Bosna i Hercegovina(Sarajevo)"
            Label17.Text = "Narodna"
            ' A first rating of 4.7 goes with "Odličan". The rating is still just text in Label19
            ' and is not compared with other stations.
            Label19.Text = "Odličan - 4.7"
            Label21.Text = "Vrlo Dobar - 4.2"
        End If
        ' Value 41: 87.50 + 4.10 = 91.60 MHz, a station block.
        If TrackBar1.Value = 41 Then
            Label1.Text = "91.60 MHz"
            Label2.Text = "Radio Kaj"
            MiniWidget.Label2.Text = "Radio Kaj"
            MiniWidget.Label1.Text = "91.60 MHz"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/hr/play/kaj")
            Label12.Text = "91.60 MHz"
            Label7.Text = "Hrvatska(Zagreb)"
            ' A three-genre list is written here as a single literal.
            Label17.Text = "Narodna, Zabavna, Folk"
            Label19.Text = "Vrlo Dobar - 4"
            Label21.Text = "Vrlo Dobar - 4.1"
        End If
        ' Values 42 and 43 (91.70 and 91.80 MHz) are no-signal positions.
        If TrackBar1.Value = 42 Then
            ' Value 42: 87.50 + 4.20 = 91.70 MHz. Stepping here from Value 41 replaces the 91.60
            ' MHz page with the blank page.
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
        ' Value 43: 87.50 + 4.30 = 91.80 MHz. One step up reaches the 91.90 MHz station.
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
        ' Value 44: 87.50 + 4.40 = 91.90 MHz, a station block.
        If TrackBar1.Value = 44 Then
            Label1.Text = "91.90 MHz"
            Label2.Text = "Radio Morava"
            ' Navigate comes right after Label2 in this block. The final check runs only after
            ' every block has finished, so this order does not change whether the page stays.
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/morava-jagodina.html")
            MiniWidget.Label2.Text = "Radio Morava"
            MiniWidget.Label1.Text = "91.90 MHz"
            Label12.Text = "91.90 MHz"
            Label7.Text = "Srbija(Jagodina)"
            Label17.Text = "Narodna, Folk"
            Label19.Text = "Vrlo Dobar - 3.9"
            Label21.Text = "Vrlo Dobar - 4.0"
        End If
        ' Values 45 through 54 (92.00 to 92.90 MHz) form a run of no-signal positions.
        If TrackBar1.Value = 45 Then
            ' Value 45: 87.50 + 4.50 = 92.00 MHz. It begins a run of ten no-signal positions;
            ' entering it from Value 44 blanks the 91.90 MHz page.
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
        ' Value 46: 87.50 + 4.60 = 92.10 MHz. All nine target texts are the same as at Value 45
        ' except the two frequency labels.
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
        ' Value 47: 87.50 + 4.70 = 92.20 MHz. A keyboard step here from Value 46 raises one Scroll
        ' event, which runs this block and then the blank-page check.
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
        ' Value 48: 87.50 + 4.80 = 92.30 MHz. Seven steps below the 93.00 MHz station at Value 55.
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
        ' Value 49: 87.50 + 4.90 = 92.40 MHz. The frequency text and its widget copy are always
        ' set together.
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
        ' Value 50: 87.50 + 5.00 = 92.50 MHz, one quarter of the way through the 0 to 200 range.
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
        ' Value 51: 87.50 + 5.10 = 92.60 MHz. Four steps below the next station at Value 55.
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
        ' Value 52: 87.50 + 5.20 = 92.70 MHz. The detail labels keep the unavailable text
        ' throughout this run.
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
        ' Value 53: 87.50 + 5.30 = 92.80 MHz. Two steps below Value 55.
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
        ' Value 54: 87.50 + 5.40 = 92.90 MHz, the last of the ten-position run. The next step
        ' reaches the 93.00 MHz station.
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
        ' Value 55: 87.50 + 5.50 = 93.00 MHz, a station block.
        If TrackBar1.Value = 55 Then
            Label1.Text = "93.00 MHz"
            Label2.Text = "Radio Samobor"
            MiniWidget.Label2.Text = "Radio Samobor"
            MiniWidget.Label1.Text = "93.00 MHz"
            ' Value 55 is the only station between Values 45 and 60. Its page replaces the blank
            ' page on arrival and is blanked again when the slider moves to 54 or 56.
            decoder.WebBrowser1.Navigate("http://radiomap.eu/hr/play/samobor")
            Label12.Text = "93.00 MHz"
            Label7.Text = "Hrvatska(Zagreb)"
            Label17.Text = "Zabavna"
            Label19.Text = "Vrlo Dobar - 3.7"
            Label21.Text = "Vrlo Dobar - 4"
        End If
        ' Values 56 through 60 (93.10 to 93.50 MHz) are no-signal positions.
        If TrackBar1.Value = 56 Then
            ' Value 56: 87.50 + 5.60 = 93.10 MHz. It is the first of five no-signal positions, and
            ' arriving from Value 55 blanks the 93.00 MHz page.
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
        ' Value 57: 87.50 + 5.70 = 93.20 MHz.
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
        ' Value 58: 87.50 + 5.80 = 93.30 MHz. This block is identical to Value 57 apart from the
        ' frequency.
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
        ' Value 59: 87.50 + 5.90 = 93.40 MHz. Two steps below the 93.60 MHz station.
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
        ' Value 60: 87.50 + 6.00 = 93.50 MHz, the last no-signal position before Value 61.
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
        ' Value 61: 87.50 + 6.10 = 93.60 MHz, a station block.
        If TrackBar1.Value = 61 Then
            Label1.Text = "93.60 MHz"
            Label2.Text = "OSM Radio"
            MiniWidget.Label2.Text = "OSM Radio"
            MiniWidget.Label1.Text = "93.60 MHz"
            ' This is the only Navigate between Values 56 and 75, so the whole stretch around it
            ' shows a blank page except at this position.
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/osm")
            Label12.Text = "93.60 MHz"
            Label7.Text = "Bosna i Hercegovina(Sarajevo)"
            Label17.Text = "Narodna"
            Label19.Text = "Vrlo Dobar - 3.7"
            Label21.Text = "Vrlo Dobar - 3.9"
        End If
        ' Values 62 through 75 (93.70 to 95.00 MHz) form the longest run below 98 MHz with no
        ' station.
        If TrackBar1.Value = 62 Then
            ' Value 62: 87.50 + 6.20 = 93.70 MHz. It is the first of fourteen no-signal positions,
            ' and arriving from Value 61 blanks the 93.60 MHz page.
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
        ' Value 64: 87.50 + 6.40 = 93.90 MHz. A drag through this run raises one Scroll event per
        ' value reached, and each one ends with a blank-page request.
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
        ' Value 65: 87.50 + 6.50 = 94.00 MHz, written with two trailing zeros.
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
        ' Value 67: 87.50 + 6.70 = 94.20 MHz. It lies midway through the fourteen-position run.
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
        ' Value 70: 87.50 + 7.00 = 94.50 MHz. Six steps below the 95.10 MHz station at Value 76.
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
        ' Value 73: 87.50 + 7.30 = 94.80 MHz.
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
        ' Value 75: 87.50 + 7.50 = 95.00 MHz, the last of the fourteen-position run before the
        ' station at Value 76.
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
        ' Value 76: 87.50 + 7.60 = 95.10 MHz, a station block.
        If TrackBar1.Value = 76 Then
            Label1.Text = "95.10 MHz"
            Label2.Text = "Radio B92"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/b92-beograd.html")
            MiniWidget.Label2.Text = "Radio B92"
            MiniWidget.Label1.Text = "95.10 MHz"
            Label12.Text = "95.10 MHz"
            Label7.Text = "Srbija(Beograd)"
            ' This genre list has four entries, still held in one literal in Label17.
            Label17.Text = "Rock, Dance, Klasična, Zabavna"
            Label19.Text = "Vrlo Dobar - 4.3"
            Label21.Text = "Vrlo Dobar - 4.4"
        End If
        ' Value 77 (95.20 MHz) is a single no-signal position.
        If TrackBar1.Value = 77 Then
            ' Value 77: 87.50 + 7.70 = 95.20 MHz. It is a single no-signal step between the
            ' stations at 76 and 78, so passing through it blanks one page before the next loads.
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
        ' Value 78: 87.50 + 7.80 = 95.30 MHz, a station block.
        If TrackBar1.Value = 78 Then
            Label1.Text = "95.30 MHz"
            Label2.Text = "Radio Beograd I"
            ' This block calls Navigate immediately after Label2, before the widget labels. Each
            ' statement writes a separate target, so the shown result is the same as in blocks
            ' with another order.
            decoder.WebBrowser1.Navigate("http://www.navidiku.eu/radio-stanice-uzivo/radio-beograd-1")
            MiniWidget.Label2.Text = "Radio Beograd I"
            MiniWidget.Label1.Text = "95.30 MHz"
            Label12.Text = "95.30 MHz"
            Label7.Text = "Srbija(Beograd)"
            Label17.Text = "Narodna"
            Label19.Text = "Vrlo Dobar - 3.6"
            Label21.Text = "Vrlo Dobar - 4.1"
        End If
        ' Values 79 through 85 (95.40 to 96.00 MHz) are no-signal positions.
        If TrackBar1.Value = 79 Then
            ' Value 79: 87.50 + 7.90 = 95.40 MHz. It is the first of seven no-signal positions,
            ' and arriving from Value 78 blanks the 95.30 MHz page.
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
        ' Value 81: 87.50 + 8.10 = 95.60 MHz.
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
        ' Value 83: 87.50 + 8.30 = 95.80 MHz. Three steps below the 96.10 MHz station.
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
        ' Value 85: 87.50 + 8.50 = 96.00 MHz, the last of the seven before Value 86.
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
        ' Value 86: 87.50 + 8.60 = 96.10 MHz, a station block.
        If TrackBar1.Value = 86 Then
            Label1.Text = "96.10 MHz"
            Label2.Text = "Radiopostaja Mir Međugorje"
            MiniWidget.Label2.Text = "Radiopostaja Mir Međugorje"
            MiniWidget.Label1.Text = "96.10 MHz"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/mir-medugorje")
            Label12.Text = "96.10 MHz"
            Label7.Text = "Bosna i Hercegovina(Sarajevo)"
            ' Value 158 writes this same genre literal. The two blocks are independent copies.
            Label17.Text = "Duhovna"
            Label19.Text = "Vrlo Dobar - 3.6"
            Label21.Text = "Vrlo Dobar - 3.5"
        End If
        ' Value 87 (96.20 MHz) is a single no-signal position.
        If TrackBar1.Value = 87 Then
            ' Value 87: 87.50 + 8.70 = 96.20 MHz. It is a single no-signal step between the
            ' stations at 86 and 88.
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
        ' Value 88: 87.50 + 8.80 = 96.30 MHz, a station block.
        If TrackBar1.Value = 88 Then
            Label1.Text = "96.30 MHz"
            Label2.Text = "Radio S2"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/index-beograd.html")
            MiniWidget.Label2.Text = "Radio S2"
            MiniWidget.Label1.Text = "96.30 MHz"
            Label12.Text = "96.30 MHz"
            Label7.Text = "Srbija(Beograd)"
            ' Genre is set to an empty string here, so Label17 is blank for this station rather
            ' than showing the unavailable text.
            Label17.Text = ""
            Label19.Text = "Vrlo Dobar - 4.3"
            Label21.Text = "Vrlo Dobar - 4.0"
        End If
        ' Value 89 (96.40 MHz) is a single no-signal position.
        If TrackBar1.Value = 89 Then
            ' Value 89: 87.50 + 8.90 = 96.40 MHz. It sits between the stations at 88 and 90.
            ' Moving 88 → 89 → 90 loads a page, blanks it, then loads another.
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
        ' Value 90: 87.50 + 9.00 = 96.50 MHz, a station block with only location filled among the
        ' details.
        If TrackBar1.Value = 90 Then
            Label1.Text = "96.50 MHz"
            Label2.Text = "Radio BIR"
            MiniWidget.Label2.Text = "Radio BIR"
            MiniWidget.Label1.Text = "96.50 MHz"
            ' Even with most details unavailable, this block still calls Navigate. Label2 holds
            ' the station name, so the final check does not blank the page.
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/bir")
            Label12.Text = "96.50 MHz"
            Label7.Text = "Bosna i Hercegovina(Sarajevo)"
            ' This station opens a stream but shows the unavailable text for genre and both
            ' ratings. That text in the detail labels therefore does not by itself mean no signal;
            ' Label2 holding "Nema signala" is the marker that no station is tuned.
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' Values 91 through 93 (96.60 to 96.80 MHz) are no-signal positions.
        If TrackBar1.Value = 91 Then
            ' Value 91: 87.50 + 9.10 = 96.60 MHz. Arriving from Value 90 replaces that page with
            ' the blank page.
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
        ' Value 92: 87.50 + 9.20 = 96.70 MHz.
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
        ' Value 93: 87.50 + 9.30 = 96.80 MHz. One step below the 96.90 MHz station.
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
        ' Value 94: 87.50 + 9.40 = 96.90 MHz, a station block.
        If TrackBar1.Value = 94 Then
            Label1.Text = "96.90 MHz"
            Label2.Text = "Naxi Radio"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/naxi-beograd.html")
            MiniWidget.Label2.Text = "Naxi Radio"
            MiniWidget.Label1.Text = "96.90 MHz"
            Label12.Text = "96.90 MHz"
            Label7.Text = "Srbija(Beograd)"
            Label17.Text = "Zabavna, Pop, Rock"
            Label19.Text = "Vrlo Dobar - 4.2"
            ' Both ratings are 4.2 here. They are still written as two separate literals, one per
            ' label.
            Label21.Text = "Vrlo Dobar - 4.2"
        End If
        ' Values 95 through 98 (97.00 to 97.30 MHz) are no-signal positions.
        If TrackBar1.Value = 95 Then
            ' Value 95: 87.50 + 9.50 = 97.00 MHz. It is the first of four no-signal positions
            ' after the 96.90 MHz station.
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
        ' Value 97: 87.50 + 9.70 = 97.20 MHz.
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
        ' Value 98: 87.50 + 9.80 = 97.30 MHz. One step below the 97.40 MHz station.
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
        ' Value 99: 87.50 + 9.90 = 97.40 MHz, a station block.
        If TrackBar1.Value = 99 Then
            Label1.Text = "97.40 MHz"
            Label2.Text = "OK Radio"
            ' Every station block passes an absolute address. Whatever that address returns is
            ' loaded into decoder.WebBrowser1 the same way as the other stations' pages.
            decoder.WebBrowser1.Navigate("http://streema.com/radios/play/2903")
            MiniWidget.Label2.Text = "OK Radio"
            MiniWidget.Label1.Text = "97.40 MHz"
            Label12.Text = "97.40 MHz"
            Label7.Text = "Srbija(Beograd)"
            Label17.Text = "Narodna, Folk"
            Label19.Text = "Vrlo Dobar - 4.0"
            Label21.Text = "Vrlo Dobar - 4.4"
        End If
        ' Value 100: 87.50 + 10.00 = 97.50 MHz, the midpoint of the 0 to 200 range and a station
        ' block.
        If TrackBar1.Value = 100 Then
            Label1.Text = "97.50 MHz"
            Label2.Text = "RSG Radio"
            MiniWidget.Label2.Text = "RSG Radio"
            MiniWidget.Label1.Text = "97.50 MHz"
            ' Values 99 and 100 are adjacent stations. A step between them goes straight from one
            ' page to the other with no blank page in between, because neither sets "Nema
            ' signala".
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/rsg")
            Label12.Text = "97.50 MHz"
            Label7.Text = "Bosna i Hercegovina(Sarajevo)"
            Label17.Text = "Zabavna"
            Label19.Text = "Vrlo Dobar - 3.6"
            Label21.Text = "Vrlo Dobar - 4.1"
        End If
        ' Values 101 through 105 (97.60 to 98.00 MHz) are no-signal positions.
        If TrackBar1.Value = 101 Then
            ' Value 101: 87.50 + 10.10 = 97.60 MHz. It is the first of five no-signal positions,
            ' and arriving from Value 100 blanks the 97.50 MHz page.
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
        ' Value 103: 87.50 + 10.30 = 97.80 MHz.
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
        ' Value 105: 87.50 + 10.50 = 98.00 MHz, the last of the five before the station at Value
        ' 106.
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
        ' Value 106: 87.50 + 10.60 = 98.10 MHz, a station block.
        If TrackBar1.Value = 106 Then
            Label1.Text = "98.10 MHz"
            Label2.Text = "Radio Herceg Bosne"
            MiniWidget.Label2.Text = "Radio Herceg Bosne"
            MiniWidget.Label1.Text = "98.10 MHz"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/herceg-bosne-mostar.html")
            Label12.Text = "98.10 MHz"
            Label7.Text = "Bosna i Hercegovina(Sarajevo)"
            Label17.Text = "Pop"
            ' This rating is written without the " - " separator used in most other rating
            ' literals. The label shows the literal exactly.
            Label19.Text = "Dobar 3.1"
            Label21.Text = "Vrlo Dobar - 3.8"
        End If
        ' Values 107 and 108 (98.20 and 98.30 MHz) are no-signal positions.
        If TrackBar1.Value = 107 Then
            ' Value 107: 87.50 + 10.70 = 98.20 MHz. Arriving from Value 106 blanks the 98.10 MHz
            ' page.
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
        ' Value 108: 87.50 + 10.80 = 98.30 MHz. One step below the 98.40 MHz station.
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
        ' Value 109: 87.50 + 10.90 = 98.40 MHz, a station block.
        If TrackBar1.Value = 109 Then
            Label1.Text = "98.40 MHz"
            Label2.Text = "Radio BN"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/bn-bijeljina.html")
            MiniWidget.Label2.Text = "Radio BN"
            MiniWidget.Label1.Text = "98.40 MHz"
            Label12.Text = "98.40 MHz"
            ' The location here starts with a different prefix from the other Bosnian locations in
            ' this handler. Label7 shows whatever literal each block writes.
            Label7.Text = "Republika Srpska(Bijeljina)"
            Label17.Text = "Narodna, Folk"
            Label19.Text = "Vrlo Dobar - 4.1"
            Label21.Text = "Odličan - 4.5"
        End If
        ' Values 110 and 111 (98.50 and 98.60 MHz) are no-signal positions.
        If TrackBar1.Value = 110 Then
            ' Value 110: 87.50 + 11.00 = 98.50 MHz. Arriving from Value 109 blanks the 98.40 MHz
            ' page.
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
        ' Value 111: 87.50 + 11.10 = 98.60 MHz. One step below the 98.70 MHz station.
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
        ' Value 112: 87.50 + 11.20 = 98.70 MHz, a station block.
        If TrackBar1.Value = 112 Then
            Label1.Text = "98.70 MHz"
            Label2.Text = "Radio M"
            MiniWidget.Label2.Text = "Radio M"
            MiniWidget.Label1.Text = "98.70 MHz"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/m")
            Label12.Text = "98.70 MHz"
            Label7.Text = "Bosna i Hercegovina(Sarajevo)"
            Label17.Text = "Zabavna, Pop"
            Label19.Text = "Vrlo Dobar - 3.5"
            ' A 3.4 rating goes with "Dobar" here, below the 3.5 that goes with "Vrlo Dobar"
            ' elsewhere in this handler.
            Label21.Text = "Dobar - 3.4"
        End If
        ' Values 113 through 136 (98.80 to 101.10 MHz) form the longest no-signal run in the
        ' handler; it crosses into three-digit frequencies at Value 125.
        If TrackBar1.Value = 113 Then
            ' Value 113: 87.50 + 11.30 = 98.80 MHz. It is the first of five no-signal positions
            ' before the station at Value 118.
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
        ' Value 115: 87.50 + 11.50 = 99.00 MHz.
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
        ' Value 117: 87.50 + 11.70 = 99.20 MHz. One step below the 99.30 MHz station.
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
        ' Value 118: 87.50 + 11.80 = 99.30 MHz. This station block sits inside the long no-signal
        ' stretch, so the run actually breaks here into 113–117 and 119–136.
        If TrackBar1.Value = 118 Then
            Label1.Text = "99.30 MHz"
            Label2.Text = "Radio AS"
            ' This Navigate is the only one between Values 113 and 136. A drag across that span
            ' shows this station's page only while the thumb is exactly on 118.
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/as-sabac.html")
            MiniWidget.Label2.Text = "Radio AS"
            MiniWidget.Label1.Text = "99.30 MHz"
            Label12.Text = "99.30 MHz"
            Label7.Text = "Srbija(Šabac)"
            Label17.Text = "Narodna, Zabavna, Folk"
            Label19.Text = "Vrlo Dobar - 3.7"
            Label21.Text = "Vrlo Dobar - 4.1"
        End If
        ' Value 119: 87.50 + 11.90 = 99.40 MHz. Arriving from Value 118 blanks the 99.30 MHz page
        ' and starts the eighteen-position run up to 136.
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
        ' Value 121: 87.50 + 12.10 = 99.60 MHz.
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
        ' Value 124: 87.50 + 12.40 = 99.90 MHz, the last frequency with two integer digits. The
        ' next block writes the first three-digit text.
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
        If TrackBar1.Value = 125 Then
            ' Value 125: 87.50 + 125 × 0.10 = 100.00 MHz. From here up, the frequency text has
            ' three integer digits and is one character longer than below 100 MHz.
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
        ' Value 126: 87.50 + 12.60 = 100.10 MHz. The text is ten characters long, one more than
        ' "99.90 MHz".
        If TrackBar1.Value = 126 Then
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
        ' Value 129: 87.50 + 12.90 = 100.40 MHz.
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
        ' Value 132: 87.50 + 13.20 = 100.70 MHz.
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
        ' Value 136: 87.50 + 13.60 = 101.10 MHz, the last position of the run that started at
        ' Value 119. The next step reaches the 101.20 MHz station.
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
        ' Value 137: 87.50 + 13.70 = 101.20 MHz, a station block.
        If TrackBar1.Value = 137 Then
            Label1.Text = "101.20 MHz"
            Label2.Text = "Radio Kameleon"
            MiniWidget.Label2.Text = "Radio Kameleon"
            MiniWidget.Label1.Text = "101.20 MHz"
            ' Arriving from Value 136, this Navigate replaces the blank page. Leaving for Value
            ' 138 blanks this page again.
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/kameleon")
            Label12.Text = "101.20 MHz"
            Label7.Text = "Bosna i Hercegovina(Sarajevo)"
            Label17.Text = "Zabavna, Rok"
            Label19.Text = "Vrlo Dobar - 3.8"
            Label21.Text = "Vrlo Dobar - 4"
        End If
        ' Value 138 (101.30 MHz) is a single no-signal position.
        If TrackBar1.Value = 138 Then
            ' Value 138: 87.50 + 13.80 = 101.30 MHz. It is a single no-signal step between the
            ' stations at 137 and 139.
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
        ' Value 139: 87.50 + 13.90 = 101.40 MHz, a station block.
        If TrackBar1.Value = 139 Then
            Label1.Text = "101.40 MHz"
            Label2.Text = "Fokus Radio"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/fokus-beograd.html")
            MiniWidget.Label2.Text = "Fokus Radio"
            MiniWidget.Label1.Text = "101.40 MHz"
            Label12.Text = "101.40 MHz"
            Label7.Text = "Srbija(Beograd)"
            Label17.Text = "Zabavna, Pop"
            Label19.Text = "Vrlo Dobar - 4.3"
            Label21.Text = "Odličan - 4.5"
        End If
        ' Values 140 through 152 (101.50 to 102.70 MHz) are no-signal positions.
        If TrackBar1.Value = 140 Then
            ' Value 140: 87.50 + 14.00 = 101.50 MHz. It is the first of thirteen no-signal
            ' positions, and arriving from Value 139 blanks the 101.40 MHz page.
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
        ' Value 145: 87.50 + 14.50 = 102.00 MHz, written with two trailing zeros.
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
        ' Value 150: 87.50 + 15.00 = 102.50 MHz, three quarters of the way through the 0 to 200
        ' range.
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
        ' Value 152: 87.50 + 15.20 = 102.70 MHz, the last of the thirteen. The next step reaches
        ' the 102.80 MHz station.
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
        ' Value 153: 87.50 + 15.30 = 102.80 MHz, a station block.
        If TrackBar1.Value = 153 Then
            Label1.Text = "102.80 MHz"
            Label2.Text = "Bobar Radio"
            MiniWidget.Label2.Text = "Bobar Radio"
            MiniWidget.Label1.Text = "102.80 MHz"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/bobar")
            Label12.Text = "102.80 MHz"
            Label7.Text = "Bosna i Hercegovina(Sarajevo)"
            Label17.Text = "Narodna, Zabavna"
            Label19.Text = "Vrlo Dobar - 4.3"
            ' This rating is written without the " - " separator. Label21 shows the literal as
            ' written.
            Label21.Text = "Vrlo Dobar 4.1"
        End If
        ' Values 154 through 157 (102.90 to 103.20 MHz) are no-signal positions.
        If TrackBar1.Value = 154 Then
            ' Value 154: 87.50 + 15.40 = 102.90 MHz. Arriving from Value 153 blanks the 102.80 MHz
            ' page.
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
        ' Value 157: 87.50 + 15.70 = 103.20 MHz, one step below the 103.30 MHz station.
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
        ' Value 158: 87.50 + 15.80 = 103.30 MHz, a station block.
        If TrackBar1.Value = 158 Then
            Label1.Text = "103.30 MHz"
            Label2.Text = "Radio Marija"
            MiniWidget.Label2.Text = "Radio Marija"
            MiniWidget.Label1.Text = "103.30 MHz"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/marija")
            Label12.Text = "103.30 MHz"
            Label7.Text = "Bosna i Hercegovina(Sarajevo)"
            Label17.Text = "Duhovna"
            Label19.Text = "Vrlo Dobar - 3.9"
            Label21.Text = "Vrlo Dobar - 3.9"
        End If
        ' Values 159 through 172 (103.40 to 104.70 MHz) are no-signal positions.
        If TrackBar1.Value = 159 Then
            ' Value 159: 87.50 + 15.90 = 103.40 MHz. It is the first of fourteen no-signal
            ' positions, and arriving from Value 158 blanks the 103.30 MHz page.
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
        ' Value 165: 87.50 + 16.50 = 104.00 MHz.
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
        ' Value 172: 87.50 + 17.20 = 104.70 MHz, the last of the fourteen. The next step reaches
        ' the 104.80 MHz station.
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
        ' Value 173: 87.50 + 17.30 = 104.80 MHz, the first of three stations on adjacent values.
        If TrackBar1.Value = 173 Then
            Label1.Text = "104.80 MHz"
            Label2.Text = "Radio S1"
            decoder.WebBrowser1.Navigate("http://www.smedia.rs/stream/index/radios")
            MiniWidget.Label2.Text = "Radio S1"
            MiniWidget.Label1.Text = "104.80 MHz"
            Label12.Text = "104.80 MHz"
            Label7.Text = "Srbija(Beograd)"
            Label17.Text = "Pop, Zabavna, Rock"
            Label19.Text = "Vrlo Dobar - 4.4"
            Label21.Text = "Odličan - 4.5"
        End If
        ' Value 174: 87.50 + 17.40 = 104.90 MHz, a station block.
        If TrackBar1.Value = 174 Then
            Label1.Text = "104.90 MHz"
            Label2.Text = "Radio BA"
            MiniWidget.Label2.Text = "Radio BA"
            MiniWidget.Label1.Text = "104.90 MHz"
            ' Moving from Value 173 to 174 calls Navigate with a new address directly. Label2
            ' changes from one station name to another and never equals "Nema signala", so no
            ' blank page is requested between them.
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/ba-sarajevo.html")
            Label12.Text = "104.90 MHz"
            Label7.Text = "Bosna i Hercegovina(Sarajevo)"
            Label17.Text = "Mix"
            Label19.Text = "Vrlo Dobar - 4.2"
            Label21.Text = "Vrlo Dobar - 3.8"
        End If
        ' Value 175: 87.50 + 17.50 = 105.00 MHz, a station block.
        If TrackBar1.Value = 175 Then
            Label1.Text = "105.00 MHz"
            Label2.Text = "Radio Brčko"
            ' Value 175 completes the three adjacent stations. Stepping from here to Value 176 is
            ' what blanks the page again.
            decoder.WebBrowser1.Navigate("http://streema.com/radios/play/4085")
            MiniWidget.Label2.Text = "Radio Brčko"
            MiniWidget.Label1.Text = "105.00 MHz"
            Label12.Text = "105.00 MHz"
            Label7.Text = "Republika Srpska(Brčko)"
            Label17.Text = "Narodna"
            Label19.Text = "Vrlo Dobar - 4.0"
            Label21.Text = "Vrlo Dobar - 4.1"
        End If
        ' Values 176 through 185 (105.10 to 106.00 MHz) are no-signal positions.
        If TrackBar1.Value = 176 Then
            ' Value 176: 87.50 + 17.60 = 105.10 MHz. It is the first of ten no-signal positions,
            ' and arriving from Value 175 blanks the 105.00 MHz page.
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
        ' Value 180: 87.50 + 18.00 = 105.50 MHz.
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
            Label12.Text = "Informacija nije dostupna"
            Label7.Text = "Informacija nije dostupna"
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
        ' Value 185: 87.50 + 18.50 = 106.00 MHz, the last of the ten before the station at Value
        ' 186.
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
        ' Value 186: 87.50 + 18.60 = 106.10 MHz, a station block.
        If TrackBar1.Value = 186 Then
            Label1.Text = "106.10 MHz"
            Label2.Text = "Radio Kiss"
            MiniWidget.Label2.Text = "Radio Kiss"
            MiniWidget.Label1.Text = "106.10 MHz"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/kiss-lazarevac.html")
            Label12.Text = "106.10 MHz"
            Label7.Text = "Srbija(Lazarevac)"
            Label17.Text = "Narodna, Zabavna"
            Label19.Text = "Vrlo Dobar - 4.1"
            Label21.Text = "Vrlo Dobar - 3.8"
        End If
        ' Value 187: 87.50 + 18.70 = 106.20 MHz, a station block.
        If TrackBar1.Value = 187 Then
            Label1.Text = "106.20 MHz"
            Label2.Text = "Radio Javor"
            ' The address here is on a different host from the one used at Value 186. The handler
            ' passes each address as written, with no shared base.
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.net/radio-javor-ivanjica/")
            MiniWidget.Label2.Text = "Radio Javor"
            MiniWidget.Label1.Text = "106.20 MHz"
            Label12.Text = "106.20 MHz"
            Label7.Text = "Srbija(Ivanjica)"
            Label17.Text = "Narodna"
            Label19.Text = "Vrlo Dobar - 3.5"
            Label21.Text = "Dobar - 3.3"
        End If
        ' Values 188 through 192 (106.30 to 106.70 MHz) are no-signal positions.
        If TrackBar1.Value = 188 Then
            ' Value 188: 87.50 + 18.80 = 106.30 MHz. It is the first of five no-signal positions,
            ' and arriving from Value 187 blanks the 106.20 MHz page.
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
        ' Value 190: 87.50 + 19.00 = 106.50 MHz.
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
        ' Value 192: 87.50 + 19.20 = 106.70 MHz. One step below the 106.80 MHz station.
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
        ' Value 193: 87.50 + 19.30 = 106.80 MHz, a station block.
        If TrackBar1.Value = 193 Then
            Label1.Text = "106.80 MHz"
            Label2.Text = "Radio TopFM"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/top-fm-beograd.html")
            MiniWidget.Label2.Text = "Radio TopFM"
            MiniWidget.Label1.Text = "106.80 MHz"
            Label12.Text = "106.80 MHz"
            Label7.Text = "Srbija(Beograd)"
            Label17.Text = "Dance, House, Zabavna"
            Label19.Text = "Vrlo Dobar - 4"
            Label21.Text = "Vrlo Dobar - 3.7"
        End If
        ' Value 194: 87.50 + 19.40 = 106.90 MHz, the highest station in the range.
        If TrackBar1.Value = 194 Then
            Label1.Text = "106.90 MHz"
            Label2.Text = "Radio 8"
            MiniWidget.Label2.Text = "Radio 8"
            MiniWidget.Label1.Text = "106.90 MHz"
            ' Values 193 and 194 are adjacent stations, so a step between them replaces one page
            ' with the other directly.
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/8-sarajevo.html")
            Label12.Text = "106.90 MHz"
            Label7.Text = "Bosna i Hercegovina(Sarajevo)"
            Label17.Text = "Narodna, Rok, Pop"
            Label19.Text = "Vrlo Dobar - 3.8"
            Label21.Text = "Vrlo Dobar - 3.6"
        End If
        ' Values 195 through 200 (107.00 to 107.50 MHz) are no-signal positions up to the top of
        ' the range.
        If TrackBar1.Value = 195 Then
            ' Value 195: 87.50 + 19.50 = 107.00 MHz. It begins the final run of six no-signal
            ' positions, and arriving from Value 194 blanks the 106.90 MHz page.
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
        ' Value 197: 87.50 + 19.70 = 107.20 MHz.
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
        ' Value 199: 87.50 + 19.90 = 107.40 MHz, one step below the top of the handled range.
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
        If TrackBar1.Value = 200 Then
            ' Value 200 is the top of the handled range: 87.50 + 200 × 0.10 = 107.50 MHz. Higher
            ' values change nothing on screen.
            Label1.Text = "107.50 MHz"
            ' This is the last Label2 write in the handler, and the check below reads Label2 after
            ' it. Every block must finish its writes before that test, which is why the test sits
            ' after all of them.
            Label2.Text = "Nema signala"
            MiniWidget.Label2.Text = "Nema signala"
            MiniWidget.Label1.Text = "107.50 MHz"
            Label12.Text = "Infromacija nije dostupna"
            Label7.Text = "Infromacija nije dostupna"
            Label17.Text = "Infromacija nije dostupna"
            Label19.Text = "Infromacija nije dostupna"
            Label21.Text = "Infromacija nije dostupna"
        End If
        ' When no station is tuned, a blank page replaces the last station's stream.
        If Label2.Text = "Nema signala" Then
            ' The test compares the whole text, so only an exact "Nema signala" in Label2 triggers
            ' the blank page. For a Value outside 0 to 200 no block ran, so Label2 still holds the
            ' previous event's text. If that text was "Nema signala" the blank page is requested
            ' again; otherwise the last station's page is left loaded.
            decoder.WebBrowser1.Navigate("about:blank")
        End If
    End Sub
End Class
