Imports System.IO
Imports System.Security.Permissions
Imports Microsoft.Win32
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '-----------------------------------BOSNA USPOSLOVNI DIO---------------------------------------'
    Private Sub RadiopostajaMirMeđugorjeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadiopostajaMirMeđugorjeToolStripMenuItem.Click
        ' Slider value is (frequency - 87.50 MHz) × 10, so 96.10 MHz gives 86. Setting it first
        ' means an out-of-range value throws before any label has changed.
        TrackBar1.Value = 86
        ' Label1, Label12 and MiniWidget.Label1 all get the same frequency literal, and nothing
        ' links them to the slider. Retuning this entry means editing all three strings and
        ' recomputing the slider. For example, 96.20 MHz would need the text "96.20 MHz" in each
        ' of the three and a slider of (96.20 - 87.50) × 10 = 87.
        Label1.Text = "96.10 MHz"
        ' Label2 holds the station name. The same literal is written again into MiniWidget.Label2
        ' below as a separate string, so renaming a station means changing both or the two windows
        ' disagree.
        Label2.Text = "Radiopostaja Mir Međugorje"
        ' The companion window mirrors only the name and the frequency. MiniWidget.Label2 takes
        ' Label2's text and MiniWidget.Label1 takes Label1's.
        MiniWidget.Label2.Text = "Radiopostaja Mir Međugorje"
        MiniWidget.Label1.Text = "96.10 MHz"
        ' Navigate only starts loading the page in the decoder form's browser and returns at once.
        ' A page that later fails to load leaves the labels as they were set here.
        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/mir-medugorje")
        ' Label12 repeats Label1's text. Each handler sets the two independently, so only keeping
        ' the literals equal keeps the two displays in step.
        Label12.Text = "96.10 MHz"
        ' Label7 takes a "Country(City)" string with no space before the parenthesis. Every
        ' handler in this file writes that shape.
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        ' Label17 holds the genre text: either one word or several joined by ", ", as other
        ' handlers here show.
        Label17.Text = "Duhovna"
        ' Label19 and Label21 each hold a rating word followed by a score. Across this file the
        ' word follows the score: Dobar goes with 3.1 to 3.4, Vrlo Dobar with 3.5 to 4.4 and
        ' Odličan with 4.5. A new score should take its word from the matching band.
        Label19.Text = "Vrlo Dobar - 3.6"
        Label21.Text = "Vrlo Dobar - 3.5"
    End Sub

    ''' <summary>
    ''' 96.50 MHz gives slider 90, i.e. (96.50 - 87.50) × 10.
    ''' </summary>
    Private Sub RadioBIRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioBIRToolStripMenuItem.Click
        ' Neither sender nor e is read, so every click writes the same constants. If the slider
        ' already sits at 90, the assignment changes nothing and TrackBar1 raises no ValueChanged
        ' event. Otherwise any ValueChanged handler runs now, while the labels still show the
        ' previous station.
        TrackBar1.Value = 90
        Label1.Text = "96.50 MHz"
        Label2.Text = "Radio BIR"
        MiniWidget.Label2.Text = "Radio BIR"
        MiniWidget.Label1.Text = "96.50 MHz"
        ' Each Navigate call replaces the page the decoder form's browser was heading to. After
        ' several quick clicks, the last station chosen decides which page ends up loaded, even
        ' though every click has already rewritten the labels.
        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/bir")
        Label12.Text = "96.50 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 3.8"
        Label21.Text = "Vrlo Dobar - 4"
    End Sub


    ''' <summary>
    ''' 97.50 MHz gives slider 100.
    ''' </summary>
    Private Sub RSGRadioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RSGRadioToolStripMenuItem.Click
        ' Slider ticks are 0.1 MHz apart, so 100 here and 99 for the 97.40 MHz handler are
        ' neighbouring positions. Off-by-one slider values therefore land on a real station's
        ' frequency rather than on an empty spot.
        TrackBar1.Value = 100
        Label1.Text = "97.50 MHz"
        Label2.Text = "RSG Radio"
        MiniWidget.Label2.Text = "RSG Radio"
        MiniWidget.Label1.Text = "97.50 MHz"
        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/rsg")
        Label12.Text = "97.50 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Zabavna"
        Label19.Text = "Vrlo Dobar - 3.6"
        Label21.Text = "Vrlo Dobar - 4.1"
    End Sub

    ''' <summary>
    ''' 98.10 MHz gives slider 106.
    ''' </summary>
    Private Sub RadioHercegBosneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioHercegBosneToolStripMenuItem.Click
        TrackBar1.Value = 106
        Label1.Text = "98.10 MHz"
        Label2.Text = "Radio Herceg Bosne"
        MiniWidget.Label2.Text = "Radio Herceg Bosne"
        MiniWidget.Label1.Text = "98.10 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/herceg-bosne-mostar.html")
        Label12.Text = "98.10 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Pop"
        ' 3.1 is the lowest score written to Label19 in this file, and it carries the word Dobar,
        ' matching the band used for scores below 3.5.
        Label19.Text = "Dobar 3.1"
        Label21.Text = "Vrlo Dobar - 3.8"
    End Sub

    ''' <summary>
    ''' 98.40 MHz gives slider 109.
    ''' </summary>
    Private Sub RadioBNToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioBNToolStripMenuItem.Click
        TrackBar1.Value = 109
        Label1.Text = "98.40 MHz"
        Label2.Text = "Radio BN"
        MiniWidget.Label2.Text = "Radio BN"
        MiniWidget.Label1.Text = "98.40 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/bn-bijeljina.html")
        Label12.Text = "98.40 MHz"
        ' Label7 names a different region here while the handler sits in the same block as the
        ' Sarajevo entries. Location strings are plain per-handler literals, not derived from
        ' where the handler appears or from the slider.
        Label7.Text = "Republika Srpska(Bijeljina)"
        Label17.Text = "Narodna, Folk"
        Label19.Text = "Vrlo Dobar - 4.1"
        Label21.Text = "Odličan - 4.5"
    End Sub

    ''' <summary>
    ''' 98.70 MHz gives slider 112.
    ''' </summary>
    Private Sub ToolStripMenuItem28_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem28.Click
        ' The menu item's name says nothing about the station. Only the literals below fix what
        ' this click shows, so the Handles clause is the way to match a menu entry to its handler.
        TrackBar1.Value = 112
        Label1.Text = "98.70 MHz"
        Label2.Text = "Radio M"
        MiniWidget.Label2.Text = "Radio M"
        MiniWidget.Label1.Text = "98.70 MHz"
        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/m")
        Label12.Text = "98.70 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Zabavna, Pop"
        Label19.Text = "Vrlo Dobar - 3.5"
        ' Label21 is below Label19 here (3.4 against 3.5), and each takes the word from its own
        ' band. The two ratings are independent values with no ordering rule between them.
        Label21.Text = "Dobar - 3.4"
    End Sub

    ''' <summary>
    ''' 101.20 MHz gives slider 137.
    ''' </summary>
    Private Sub RadioKalemeonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioKalemeonToolStripMenuItem.Click
        TrackBar1.Value = 137
        Label1.Text = "101.20 MHz"
        Label2.Text = "Radio Kalemeon"
        ' MiniWidget receives only the frequency and the name, never the location, genre or
        ' ratings. Showing more in the companion window means adding lines to every handler,
        ' because no shared routine sets these fields.
        MiniWidget.Label2.Text = "Radio Kalemeon"
        MiniWidget.Label1.Text = "101.20 MHz"
        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/kameleon")
        Label12.Text = "101.20 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Zabavna, Rok"
        Label19.Text = "Vrlo Dobar - 3.8"
        Label21.Text = "Vrlo Dobar - 4"
    End Sub
    ''' <summary>
    ''' 102.80 MHz gives slider 153.
    ''' </summary>
    Private Sub BobarRadioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BobarRadioToolStripMenuItem.Click
        ' No helper gathers these writes; each handler carries its own full copy. A display field
        ' added to one handler but not to its siblings keeps the previous station's text whenever
        ' one of those siblings is clicked.
        TrackBar1.Value = 153
        Label1.Text = "102.80 MHz"
        Label2.Text = "Bobar Radio"
        MiniWidget.Label2.Text = "Bobar Radio"
        MiniWidget.Label1.Text = "102.80 MHz"
        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/bobar")
        Label12.Text = "102.80 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Narodna, Zabavna"
        Label19.Text = "Vrlo Dobar - 4.3"
        Label21.Text = "Vrlo Dobar 4.1"
    End Sub

    ''' <summary>
    ''' 103.30 MHz gives slider 158.
    ''' </summary>
    Private Sub RadioMarijaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioMarijaToolStripMenuItem.Click
        TrackBar1.Value = 158
        Label1.Text = "103.30 MHz"
        Label2.Text = "Radio Marija"
        MiniWidget.Label2.Text = "Radio Marija"
        MiniWidget.Label1.Text = "103.30 MHz"
        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/marija")
        Label12.Text = "103.30 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Duhovna"
        Label19.Text = "Vrlo Dobar - 3.9"
        ' Label19 and Label21 may hold identical text, as here. Nothing requires the two ratings
        ' to differ.
        Label21.Text = "Vrlo Dobar - 3.9"
    End Sub

    ''' <summary>
    ''' 104.90 MHz gives slider 174.
    ''' </summary>
    Private Sub RadioBAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioBAToolStripMenuItem.Click
        TrackBar1.Value = 174
        Label1.Text = "104.90 MHz"
        Label2.Text = "Radio BA"
        MiniWidget.Label2.Text = "Radio BA"
        ' MiniWidget.Label2 is written before MiniWidget.Label1 here, and the reverse happens in
        ' some handlers below. None of these writes reads another control, so the order has no
        ' effect on the result.
        MiniWidget.Label1.Text = "104.90 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/ba-sarajevo.html")
        Label12.Text = "104.90 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Mix"
        Label19.Text = "Vrlo Dobar - 4.2"
        Label21.Text = "Vrlo Dobar - 3.8"
    End Sub

    ''' <summary>
    ''' 105.00 MHz gives slider 175.
    ''' </summary>
    Private Sub RadioBrčkoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioBrčkoToolStripMenuItem1.Click
        ' 175 is one tick above Radio BA's 174 because the two frequencies are 0.1 MHz apart. Two
        ' adjacent handlers therefore differ in the slider by exactly one.
        TrackBar1.Value = 175
        Label1.Text = "105.00 MHz"
        Label2.Text = "Radio Brčko"
        MiniWidget.Label2.Text = "Radio Brčko"
        MiniWidget.Label1.Text = "105.00 MHz"
        decoder.WebBrowser1.Navigate("http://streema.com/radios/play/4085")
        Label12.Text = "105.00 MHz"
        Label7.Text = "Republika Srpska(Brčko)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 4.0"
        Label21.Text = "Vrlo Dobar - 4.1"
    End Sub

    ''' <summary>
    ''' 106.90 MHz gives slider 194, the highest value set anywhere here.
    ''' </summary>
    Private Sub Radio8ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio8ToolStripMenuItem.Click
        ' Because 194 is the highest slider value in this file, TrackBar1.Maximum must stay at 194
        ' or above. Below that, this click throws before any label changes, while lower stations
        ' keep working.
        TrackBar1.Value = 194
        Label1.Text = "106.90 MHz"
        Label2.Text = "Radio 8"
        MiniWidget.Label2.Text = "Radio 8"
        MiniWidget.Label1.Text = "106.90 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/8-sarajevo.html")
        Label12.Text = "106.90 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        ' Three genres are joined with ", ". Label17 is plain text, so the list is shown exactly
        ' as written and is not split anywhere in this file.
        Label17.Text = "Narodna, Rok, Pop"
        Label19.Text = "Vrlo Dobar - 3.8"
        Label21.Text = "Vrlo Dobar - 3.6"
    End Sub

    '------------------------------------HRVATSKA------------------------------------------------'
    Private Sub ToolStripMenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem31.Click
        ' 88.60 MHz gives slider 11, i.e. (88.60 - 87.50) × 10.
        TrackBar1.Value = 11
        ' Moving City Radio to 88.90 MHz would need slider (88.90 - 87.50) × 10 = 14 and the text
        ' "88.90 MHz" in Label1, MiniWidget.Label1 and Label12.
        Label1.Text = "88.60 MHz"
        Label2.Text = "City Radio"
        MiniWidget.Label2.Text = "City Radio"
        MiniWidget.Label1.Text = "88.60 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/city-velika-gorica.html")
        Label12.Text = "88.60 MHz"
        ' The Croatian handlers use "Hrvatska(...)" in the same Country(City) shape as the Bosnian
        ' ones. Only the literal changes from section to section.
        Label7.Text = "Hrvatska(Zagreb)"
        Label17.Text = "Zabavna, Pop, Dance"
        Label19.Text = "Vrlo Dobar - 4.2"
        Label21.Text = "Vrlo Dobar - 3.7"
    End Sub

    ''' <summary>
    ''' Like every handler here, it ignores sender and e and writes fixed values. The suffix 1 in
    ''' the item name is what ties this click to Radio Dalmacija, so edits must follow the Handles
    ''' clause rather than the station text.
    ''' </summary>
    Private Sub RadioDalmacijaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioDalmacijaToolStripMenuItem1.Click
        Label1.Text = "88.30 MHz"
        Label2.Text = "Radio Dalmacija"
        MiniWidget.Label2.Text = "Radio Dalmacija"
        MiniWidget.Label1.Text = "88.30 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/dalmacija-split.html")
        ' Here the slider is set after the labels and Navigate, so an out-of-range value would
        ' throw only after those have already changed. 88.30 MHz gives (88.30 - 87.50) × 10 = 8.
        TrackBar1.Value = 8
        Label12.Text = "88.30 MHz"
        ' The location is a literal of its own and is not derived from the stream address passed
        ' to Navigate just above.
        Label7.Text = "Hrvatska(Dubrovnik)"
        Label17.Text = "Mix"
        Label19.Text = "Vrlo Dobar - 4.2"
        Label21.Text = "Vrlo Dobar - 3.9"
    End Sub

    ''' <summary>
    ''' Despite the item name, this shows HRT Prvi Program. Radio Dalmacija is handled by
    ''' RadioDalmacijaToolStripMenuItem1. 87.80 MHz gives slider 3.
    ''' </summary>
    Private Sub RadioDalmacijaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioDalmacijaToolStripMenuItem.Click
        ' 3 sits near the bottom of the scale. A frequency below 87.50 MHz, such as 87.40, would
        ' give (87.40 - 87.50) × 10 = −1, below every slider value used in this file.
        TrackBar1.Value = 3
        Label1.Text = "87.80 MHz"
        ' Label1 and MiniWidget.Label1 get the frequency before the name labels here. No write
        ' reads another, so this ordering is harmless.
        MiniWidget.Label1.Text = "87.80 MHz"
        Label2.Text = "HRT Prvi Program"
        MiniWidget.Label2.Text = "HRT Prvi Program"
        decoder.WebBrowser1.Navigate("http://www.hrt.hr/streamf/PROGRAM1")
        Label12.Text = "87.80 MHz"
        Label7.Text = "Hrvatska(Zagreb)"
        Label17.Text = "Mix"
        Label19.Text = "Vrlo Dobar - 4.2"
        Label21.Text = "Vrlo Dobar - 3.7"
    End Sub

    ''' <summary>
    ''' 88.10 MHz gives slider 6.
    ''' </summary>
    Private Sub HRTRadioSljemeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HRTRadioSljemeToolStripMenuItem.Click
        ' 6 here, 7 for Radio Vogošća and 8 for Radio Dalmacija fill three neighbouring ticks. A
        ' slider value one off would therefore point at another station's frequency while the
        ' labels still name this one.
        TrackBar1.Value = 6
        Label1.Text = "88.10 MHz"
        MiniWidget.Label1.Text = "88.10 MHz"
        Label2.Text = "HRT Radio Sljeme"
        MiniWidget.Label2.Text = "HRT Radio Sljeme"
        decoder.WebBrowser1.Navigate("http://www.hrt.hr/streamf/SLJEME")
        Label12.Text = "88.10 MHz"
        Label7.Text = "Hrvatska(Zagreb)"
        Label17.Text = "Zabavna"
        Label19.Text = "Vrlo Dobar - 4.1"
        Label21.Text = "Vrlo Dobar - 3.7"
    End Sub

    ''' <summary>
    ''' 89.70 MHz gives slider 22.
    ''' </summary>
    Private Sub AntenaZagrebToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AntenaZagrebToolStripMenuItem.Click
        ' 89.70 MHz maps to (89.70 - 87.50) × 10 = 22. Integer slider steps can only hold
        ' frequencies with one significant decimal.
        TrackBar1.Value = 22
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
    End Sub

    ''' <summary>
    ''' 90.30 MHz gives slider 28.
    ''' </summary>
    Private Sub ToolStripMenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem32.Click
        TrackBar1.Value = 28
        Label1.Text = "90.30 MHz"
        Label2.Text = "Radio Martin"
        MiniWidget.Label2.Text = "Radio Martin"
        MiniWidget.Label1.Text = "90.30 MHz"
        decoder.WebBrowser1.Navigate("http://radiomap.eu/hr/play/martin")
        Label12.Text = "90.30 MHz"
        Label7.Text = "Hrvatska(Zagreb)"
        Label17.Text = "Zabavna, Dance, Pop"
        ' 4.5 is the top score written in this file, and it always pairs with Odličan.
        Label19.Text = "Odličan - 4.5"
        Label21.Text = "Vrlo Dobar - 3.8"
    End Sub

    ''' <summary>
    ''' 90.50 MHz gives slider 30.
    ''' </summary>
    Private Sub ToolStripMenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem33.Click
        ' The slider value, labels and browser address all come from separate literals, so each
        ' one must be checked by hand when this entry is edited.
        TrackBar1.Value = 30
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
    End Sub

    ''' <summary>
    ''' 91.10 MHz gives slider 36.
    ''' </summary>
    Private Sub ToolStripMenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem35.Click
        ' Nothing here reads the browser's result. A stream page that never loads still leaves the
        ' display claiming this station and frequency.
        TrackBar1.Value = 36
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
    End Sub

    ''' <summary>
    ''' 91.60 MHz gives slider 41.
    ''' </summary>
    Private Sub ToolStripMenuItem36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem36.Click
        TrackBar1.Value = 41
        Label1.Text = "91.60 MHz"
        Label2.Text = "Radio Kaj"
        MiniWidget.Label2.Text = "Radio Kaj"
        MiniWidget.Label1.Text = "91.60 MHz"
        decoder.WebBrowser1.Navigate("http://radiomap.eu/hr/play/kaj")
        Label12.Text = "91.60 MHz"
        Label7.Text = "Hrvatska(Zagreb)"
        Label17.Text = "Narodna, Zabavna, Folk"
        Label19.Text = "Vrlo Dobar - 4"
        Label21.Text = "Vrlo Dobar - 4.1"
    End Sub

    ''' <summary>
    ''' 93.00 MHz gives slider 55.
    ''' </summary>
    Private Sub ToolStripMenuItem37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem37.Click
        ' A whole-MHz frequency still carries two decimals in the text, matching the "NN.NN MHz"
        ' shape used for Label1, Label12 and MiniWidget.Label1 throughout. 93.00 gives (93.00 -
        ' 87.50) × 10 = 55.
        TrackBar1.Value = 55
        Label1.Text = "93.00 MHz"
        Label2.Text = "Radio Samobor"
        MiniWidget.Label2.Text = "Radio Samobor"
        MiniWidget.Label1.Text = "93.00 MHz"
        decoder.WebBrowser1.Navigate("http://radiomap.eu/hr/play/samobor")
        Label12.Text = "93.00 MHz"
        Label7.Text = "Hrvatska(Zagreb)"
        Label17.Text = "Zabavna"
        Label19.Text = "Vrlo Dobar - 3.7"
        Label21.Text = "Vrlo Dobar - 4"
    End Sub

    '-----------------------------------------------------------SRBIJA------------------------------------------------'------------------'
    Private Sub ToolStripMenuItem12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        ' 89.60 MHz gives slider 21, i.e. (89.60 - 87.50) × 10.
        TrackBar1.Value = 21
        ' 21 here sits one tick below Antena Zagreb's 22. Neighbouring slider positions can belong
        ' to stations in different sections of the menu.
        Label1.Text = "89.60 MHz"
        Label2.Text = "Radio Vladimirci"
        MiniWidget.Label2.Text = "Radio Vladimirci"
        MiniWidget.Label1.Text = "89.60 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/vladimirci.html")
        Label12.Text = "89.60 MHz"
        Label7.Text = "Srbija(Šabac)"
        Label17.Text = "Zabavna, Narodna"
        Label19.Text = "Vrlo Dobar - 3.9"
        Label21.Text = "Odličan- 4.5"
    End Sub

    ''' <summary>
    ''' 90.90 MHz gives slider 34.
    ''' </summary>
    Private Sub ToolStripMenuItem13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        ' The slider value is fixed per station, so a change to the slider's scale would mean
        ' recomputing every constant in this file, not only this one.
        TrackBar1.Value = 34
        Label1.Text = "90.90 MHz"
        Label2.Text = "Radio S3"
        MiniWidget.Label2.Text = "Radio S3"
        MiniWidget.Label1.Text = "90.90 MHz"
        ' The browser address does not have to share a host with the other handlers. Navigate
        ' accepts any URL string, and the label writes do not depend on it.
        decoder.WebBrowser1.Navigate("http://www.smedia.rs/stream/index/pingvin")
        Label12.Text = "90.90 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Narodna, Zabavna"
        Label19.Text = "Odličan - 4.5"
        Label21.Text = "Vrlo Dobar - 3.6"
    End Sub

    ''' <summary>
    ''' 91.90 MHz gives slider 44.
    ''' </summary>
    Private Sub ToolStripMenuItem14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        ' 91.90 MHz gives (91.90 - 87.50) × 10 = 44.
        TrackBar1.Value = 44
        Label1.Text = "91.90 MHz"
        Label2.Text = "Radio Morava"
        MiniWidget.Label2.Text = "Radio Morava"
        MiniWidget.Label1.Text = "91.90 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/morava-jagodina.html")
        Label12.Text = "91.90 MHz"
        Label7.Text = "Srbija(Jagodina)"
        Label17.Text = "Narodna, Folk"
        Label19.Text = "Vrlo Dobar - 3.9"
        Label21.Text = "Vrlo Dobar - 4.0"
    End Sub

    ''' <summary>
    ''' 95.10 MHz gives slider 76.
    ''' </summary>
    Private Sub ToolStripMenuItem15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click

        ' The slider assignment is the first statement, so a range error stops the handler before
        ' Label1 or MiniWidget change.
        TrackBar1.Value = 76
        Label1.Text = "95.10 MHz"
        Label2.Text = "Radio B92"
        MiniWidget.Label2.Text = "Radio B92"
        MiniWidget.Label1.Text = "95.10 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/b92-beograd.html")
        Label12.Text = "95.10 MHz"
        Label7.Text = "Srbija(Beograd)"
        ' Four genres are joined with ", ". Label17 has no fixed length in this file, so the
        ' label's layout must allow long lists like this one.
        Label17.Text = "Rock, Dance, Klasična, Zabavna"
        Label19.Text = "Vrlo Dobar - 4.3"
        Label21.Text = "Vrlo Dobar - 4.4"
    End Sub

    ''' <summary>
    ''' 95.30 MHz gives slider 78.
    ''' </summary>
    Private Sub ToolStripMenuItem16_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        ' 95.30 MHz gives 78, two ticks above Radio B92's 76 at 95.10 MHz.
        TrackBar1.Value = 78
        Label1.Text = "95.30 MHz"
        Label2.Text = "Radio Beograd I"
        MiniWidget.Label2.Text = "Radio Beograd I"
        MiniWidget.Label1.Text = "95.30 MHz"
        decoder.WebBrowser1.Navigate("http://www.navidiku.eu/radio-stanice-uzivo/radio-beograd-1")
        Label12.Text = "95.30 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 3.6"
        Label21.Text = "Vrlo Dobar - 4.1"
    End Sub

    ''' <summary>
    ''' 96.30 MHz gives slider 88. Label7 is set before Label12 here, which changes nothing since
    ''' neither reads the other.
    ''' </summary>
    Private Sub ToolStripMenuItem17_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        TrackBar1.Value = 88
        Label1.Text = "96.30 MHz"
        Label2.Text = "Radio S2"
        MiniWidget.Label2.Text = "Radio S2"
        MiniWidget.Label1.Text = "96.30 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/index-beograd.html")
        Label7.Text = "Srbija(Beograd)"
        Label12.Text = "96.30 MHz"
        Label17.Text = "Pop, Retro"
        Label19.Text = "Vrlo Dobar - 4.3"
        Label21.Text = "Vrlo Dobar - 4.0"
    End Sub

    ''' <summary>
    ''' 96.90 MHz gives slider 94.
    ''' </summary>
    Private Sub ToolStripMenuItem18_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        ' 96.90 MHz gives (96.90 - 87.50) × 10 = 94.
        TrackBar1.Value = 94
        Label1.Text = "96.90 MHz"
        Label2.Text = "Naxi Radio"
        MiniWidget.Label2.Text = "Naxi Radio"
        MiniWidget.Label1.Text = "96.90 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/naxi-beograd.html")
        Label12.Text = "96.90 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Zabavna, Pop, Rock"
        Label19.Text = "Vrlo Dobar - 4.2"
        ' Both ratings carry the same score here; each still takes its word, Vrlo Dobar, from the
        ' 3.5 to 4.4 band.
        Label21.Text = "Vrlo Dobar - 4.2"
    End Sub

    ''' <summary>
    ''' 97.40 MHz gives slider 99.
    ''' </summary>
    Private Sub ToolStripMenuItem19_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click
        ' 97.40 MHz gives 99, one tick under RSG Radio's 100. A slip by one here would match that
        ' station's frequency while the labels still say OK Radio.
        TrackBar1.Value = 99
        Label1.Text = "97.40 MHz"
        Label2.Text = "OK Radio"
        MiniWidget.Label2.Text = "OK Radio"
        MiniWidget.Label1.Text = "97.40 MHz"
        decoder.WebBrowser1.Navigate("http://streema.com/radios/play/2903")
        Label12.Text = "97.40 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Narodna, Folk"
        Label19.Text = "Vrlo Dobar - 4.0"
        Label21.Text = "Vrlo Dobar - 4.4"
    End Sub

    ''' <summary>
    ''' 99.30 MHz gives slider 118.
    ''' </summary>
    Private Sub ToolStripMenuItem20_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        ' 99.30 MHz gives (99.30 - 87.50) × 10 = 118.
        TrackBar1.Value = 118
        Label1.Text = "99.30 MHz"
        Label2.Text = "Radio AS"
        MiniWidget.Label2.Text = "Radio AS"
        MiniWidget.Label1.Text = "99.30 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/as-sabac.html")
        Label12.Text = "99.30 MHz"
        ' The location names a city other than Beograd while keeping the "Srbija(...)" prefix.
        ' Only the literal inside the parentheses varies between these Serbian entries.
        Label7.Text = "Srbija(Šabac)"
        Label17.Text = "Narodna, Zabavna, Folk"
        Label19.Text = "Vrlo Dobar - 3.7"
        Label21.Text = "Vrlo Dobar - 4.1"
    End Sub

    ''' <summary>
    ''' 101.40 MHz gives slider 139.
    ''' </summary>
    Private Sub ToolStripMenuItem21_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        ' 101.40 MHz gives 139, two ticks above Radio Kalemeon's 137.
        TrackBar1.Value = 139
        Label1.Text = "101.40 MHz"
        Label2.Text = "Fokus Radio"
        MiniWidget.Label2.Text = "Fokus Radio"
        MiniWidget.Label1.Text = "101.40 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/fokus-beograd.html")
        Label12.Text = "101.40 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Zabavna, Pop"
        Label19.Text = "Vrlo Dobar - 4.3"
        Label21.Text = "Odličan - 4.5"
    End Sub

    ''' <summary>
    ''' 104.80 MHz gives slider 173.
    ''' </summary>
    Private Sub ToolStripMenuItem22_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        ' The slider, labels and MiniWidget are all written synchronously on the UI thread before
        ' the handler returns. Only the page load continues afterwards.
        TrackBar1.Value = 173
        Label1.Text = "104.80 MHz"
        Label2.Text = "Radio S1"
        MiniWidget.Label2.Text = "Radio S1"
        MiniWidget.Label1.Text = "104.80 MHz"
        decoder.WebBrowser1.Navigate("http://www.smedia.rs/stream/index/radios")
        Label12.Text = "104.80 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Pop, Zabavna, Rock"
        Label19.Text = "Vrlo Dobar - 4.4"
        Label21.Text = "Odličan - 4.5"
    End Sub

    ''' <summary>
    ''' 106.10 MHz gives slider 186.
    ''' </summary>
    Private Sub ToolStripMenuItem23_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        ' 186 here and 187 for Radio Javor are adjacent ticks for stations 0.1 MHz apart.
        TrackBar1.Value = 186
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
    End Sub

    ''' <summary>
    ''' 106.20 MHz gives slider 187.
    ''' </summary>
    Private Sub ToolStripMenuItem24_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem24.Click
        ' Label21's 3.3 falls in the Dobar band, while Label19's 3.5 opens the Vrlo Dobar band.
        ' The two words differ because the scores sit on either side of 3.5.
        TrackBar1.Value = 187
        Label1.Text = "106.20 MHz"
        Label2.Text = "Radio Javor"
        MiniWidget.Label2.Text = "Radio Javor"
        MiniWidget.Label1.Text = "106.20 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.net/radio-javor-ivanjica/")
        Label12.Text = "106.20 MHz"
        Label7.Text = "Srbija(Ivanjica)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 3.5"
        Label21.Text = "Dobar - 3.3"
    End Sub

    ''' <summary>
    ''' 106.80 MHz gives slider 193.
    ''' </summary>
    Private Sub ToolStripMenuItem25_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.Click
        ' 193 is one tick below Radio 8's 194, the top value in this file. Together they decide
        ' how high TrackBar1.Maximum must reach.
        TrackBar1.Value = 193
        Label1.Text = "106.80 MHz"
        Label2.Text = "Radio TopFM"
        MiniWidget.Label2.Text = "Radio TopFM"
        MiniWidget.Label1.Text = "106.80 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/top-fm-beograd.html")
        Label12.Text = "106.80 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Dance, House, Zabavna"
        Label19.Text = "Vrlo Dobar - 4"
        Label21.Text = "Vrlo Dobar - 3.7"
    End Sub

    ''' <summary>
    ''' The handlers from here on sit after the Serbian section marker but set Bosnia and
    ''' Herzegovina locations. 87.70 MHz gives slider 2.
    ''' </summary>
    Private Sub ToolStripMenuItem27_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem27.Click 'Radio Nes'
        ' 2 is the lowest slider value set in this file. Together with 194 elsewhere, TrackBar1's
        ' range must cover 2 to 194, or some station click throws on its first line.
        TrackBar1.Value = 2
        Label1.Text = "87.70 MHz"
        MiniWidget.Label1.Text = "87.70 MHz"
        Label2.Text = "Radio Nes"
        MiniWidget.Label2.Text = "Radio Nes"
        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/nes.htm")
        Label12.Text = "87.70 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Narodna, Zabavna"
        Label19.Text = "Vrlo Dobar - 4.4"
        Label21.Text = "Vrlo Dobar - 3.8"
    End Sub

    ''' <summary>
    ''' 88.20 MHz gives slider 7.
    ''' </summary>
    Private Sub ToolStripMenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem34.Click
        ' 88.20 MHz gives 7, between HRT Radio Sljeme's 6 and Radio Dalmacija's 8.
        TrackBar1.Value = 7
        Label1.Text = "88.20 MHz"
        MiniWidget.Label1.Text = "88.20 MHz"
        Label2.Text = "Radio Vogošća"
        MiniWidget.Label2.Text = "Radio Vogošća"
        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/vogosca")
        Label12.Text = "88.20 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Mix"
        Label19.Text = "Vrlo Dobar - 4"
        Label21.Text = "Vrlo Dobar - 3.9"
    End Sub

    ''' <summary>
    ''' 88.70 MHz gives slider 12.
    ''' </summary>
    Private Sub ToolStripMenuItem38_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem38.Click
        TrackBar1.Value = 12
        Label1.Text = "88.70 MHz"
        Label2.Text = "Radio RTRS"
        MiniWidget.Label2.Text = "Radio RTRS"
        MiniWidget.Label1.Text = "88.70 MHz"
        ' Label12 and the detail labels are all set before the browser call, so the whole display
        ' has changed by the time Navigate runs.
        Label12.Text = "88.70 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 3.7"
        Label21.Text = "Vrlo Dobar - 3.8"
        ' Navigate comes last here, but since it returns before the page loads, the order does not
        ' change what the labels show.
        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/rtrs_radio")
    End Sub

    ''' <summary>
    ''' 89.90 MHz gives slider 24.
    ''' </summary>
    Private Sub ToolStripMenuItem39_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem39.Click
        ' 89.90 MHz gives (89.90 - 87.50) × 10 = 24.
        TrackBar1.Value = 24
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
    End Sub

    ''' <summary>
    ''' 90.20 MHz gives slider 27.
    ''' </summary>
    Private Sub ToolStripMenuItem40_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem40.Click
        ' Like every other handler here, this one keeps no record of the current station beyond
        ' the control texts. Code that needs the current station must read it back from the labels
        ' or the slider.
        TrackBar1.Value = 27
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
    End Sub

    ''' <summary>
    ''' 90.80 MHz gives slider 33.
    ''' </summary>
    Private Sub ToolStripMenuItem41_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem41.Click
        ' 90.80 MHz gives 33, one tick below Radio S3's 34, another pair of neighbouring stations
        ' from different sections.
        TrackBar1.Value = 33
        Label1.Text = "90.80 MHz"
        Label2.Text = "Antena Sarajevo"
        MiniWidget.Label2.Text = "Antena Sarajevo"
        MiniWidget.Label1.Text = "90.80 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/antena-sarajevo.html")
        Label12.Text = "90.80 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Pop"
        Label19.Text = "Odličan - 4.5"
        Label21.Text = "Vrlo Dobar - 3.6"
    End Sub

End Class
