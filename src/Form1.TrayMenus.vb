Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handler pattern: the dial is set first. If the value were out of range, the exception would
    ''' come before any label changes, and the previous station would stay fully on screen.
    ''' </summary>
    Private Sub ToolStripMenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem42.Click
        ' 40 = (91.50 − 87.5) × 10.
        TrackBar1.Value = 40
        ' The frequency literal here, in Label12 and in MiniWidget.Label1 must agree with the dial
        ' value above. Changing one means recomputing and changing all of them.
        Label1.Text = "91.50 MHz"
        ' Label2 and MiniWidget.Label2 get the same station name, and Label1 and MiniWidget.Label1
        ' get the same frequency, so once this handler returns the form and the widget show one
        ' station.
        Label2.Text = "Kalman Radio"
        MiniWidget.Label2.Text = "Kalman Radio"
        MiniWidget.Label1.Text = "91.50 MHz"
        ' Navigate returns before the page loads. The labels below are set at once, whether or not
        ' the stream page ever loads.
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/kalman-sarajevo.html")
        ' Label12 repeats the text of Label1. It is written from a literal, not read from
        ' TrackBar1.Value, so it matches the dial only because the literals were worked out with
        ' the formula above.
        Label12.Text = "91.50 MHz"
        ' Label7, Label17, Label19 and Label21 are set on each selection. Every handler in this
        ' file writes all nine text targets, so no label keeps text from the station picked
        ' before.
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Narodna"
        Label19.Text = "Odličan - 4.7"
        Label21.Text = "Vrlo Dobar - 4.2"

    End Sub

    ''' <summary>
    ''' Same order of steps as the first handler. No two handlers here share a dial value, so
    ''' TrackBar1.Value alone identifies the last entry chosen, as long as nothing else moves the
    ''' dial.
    ''' </summary>
    Private Sub ToolStripMenuItem43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem43.Click
        ' 61 = (93.60 − 87.5) × 10.
        TrackBar1.Value = 61
        Label1.Text = "93.60 MHz"
        Label2.Text = "OSM Radio"
        MiniWidget.Label2.Text = "OSM Radio"
        MiniWidget.Label1.Text = "93.60 MHz"
        ' A new Navigate call replaces whatever decoder.WebBrowser1 was loading or showing.
        ' Picking another entry before a page finishes abandons the earlier load.
        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/osm")
        Label12.Text = "93.60 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 3.7"
        Label21.Text = "Vrlo Dobar - 3.9"
    End Sub

    ''' <summary>
    ''' 86 = (96.10 − 87.5) × 10. The value must lie within TrackBar1.Minimum and Maximum, or the
    ''' assignment throws ArgumentOutOfRangeException and none of the following lines run.
    ''' </summary>
    Private Sub ToolStripMenuItem44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem44.Click
        TrackBar1.Value = 86
        Label1.Text = "96.10 MHz"
        Label2.Text = "Radiopostaja Mir Međugorje"
        MiniWidget.Label2.Text = "Radiopostaja Mir Međugorje"
        MiniWidget.Label1.Text = "96.10 MHz"
        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/mir-medugorje")
        Label12.Text = "96.10 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        ' Label17 takes free text. Here it holds a single value, while other entries list several
        ' values separated by commas.
        Label17.Text = "Duhovna"
        Label19.Text = "Vrlo Dobar - 3.6"
        Label21.Text = "Vrlo Dobar - 3.5"
    End Sub

    ''' <summary>
    ''' 90 = (96.50 − 87.5) × 10.
    ''' </summary>
    Private Sub ToolStripMenuItem45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem45.Click
        ' Setting Value raises TrackBar1.ValueChanged when the value actually changes. Any handler
        ' attached to that event runs here, before the labels below change, and sees the new dial
        ' position next to the previous station's text.
        TrackBar1.Value = 90
        Label1.Text = "96.50 MHz"
        Label2.Text = "Radio BIR"
        MiniWidget.Label2.Text = "Radio BIR"
        MiniWidget.Label1.Text = "96.50 MHz"
        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/bir")
        Label12.Text = "96.50 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 3.8"
        Label21.Text = "Vrlo Dobar - 4"
    End Sub

    ''' <summary>
    ''' 100 = (97.50 − 87.5) × 10. Frequencies ending in .50 land on dial values ending in 0,
    ''' because the 87.5 base also ends in .5.
    ''' </summary>
    Private Sub ToolStripMenuItem46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem46.Click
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
    ''' 106 = (98.10 − 87.5) × 10.
    ''' </summary>
    Private Sub ToolStripMenuItem47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem47.Click
        TrackBar1.Value = 106
        Label1.Text = "98.10 MHz"
        Label2.Text = "Radio Herceg Bosne"
        MiniWidget.Label2.Text = "Radio Herceg Bosne"
        MiniWidget.Label1.Text = "98.10 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/herceg-bosne-mostar.html")
        Label12.Text = "98.10 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Pop"
        ' Label19 text varies in form. Here the word and the number are separated by a space only,
        ' while most entries use " - ". Nothing in this file reads these strings back.
        Label19.Text = "Dobar 3.1"
        Label21.Text = "Vrlo Dobar - 3.8"
    End Sub

    Private Sub ToolStripMenuItem48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem48.Click
        ' 109 = (98.40 − 87.5) × 10.
        TrackBar1.Value = 109
        Label1.Text = "98.40 MHz"
        Label2.Text = "Radio BN"
        MiniWidget.Label2.Text = "Radio BN"
        MiniWidget.Label1.Text = "98.40 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/bn-bijeljina.html")
        Label12.Text = "98.40 MHz"
        ' Label7 is plain text and takes any value. This entry names a different region from most
        ' of its neighbours, and the handler treats it no differently.
        Label7.Text = "Republika Srpska(Bijeljina)"
        Label17.Text = "Narodna, Folk"
        Label19.Text = "Vrlo Dobar - 4.1"
        Label21.Text = "Odličan - 4.5"
    End Sub

    ''' <summary>
    ''' 112 = (98.70 − 87.5) × 10.
    ''' </summary>
    Private Sub ToolStripMenuItem49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem49.Click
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
        Label21.Text = "Dobar - 3.4"
    End Sub

    ''' <summary>
    ''' 137 = (101.20 − 87.5) × 10. Frequencies above 100 MHz use the same formula, with no separate
    ''' range.
    ''' </summary>
    Private Sub ToolStripMenuItem50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem50.Click
        TrackBar1.Value = 137
        Label1.Text = "101.20 MHz"
        Label2.Text = "Radio Kalemeon"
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
    ''' 153 = (102.80 − 87.5) × 10.
    ''' </summary>
    Private Sub ToolStripMenuItem51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem51.Click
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
        ' As with the space-only Label19 text earlier, there is no dash between the word and the
        ' number here.
        Label21.Text = "Vrlo Dobar 4.1"
    End Sub

    ''' <summary>
    ''' 158 = (103.30 − 87.5) × 10.
    ''' </summary>
    Private Sub ToolStripMenuItem52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem52.Click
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
        ' Label19 and Label21 may carry identical text. Nothing ties one value to the other.
        Label21.Text = "Vrlo Dobar - 3.9"

    End Sub

    ''' <summary>
    ''' 174 = (104.90 − 87.5) × 10.
    ''' </summary>
    Private Sub ToolStripMenuItem53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem53.Click
        TrackBar1.Value = 174
        Label1.Text = "104.90 MHz"
        Label2.Text = "Radio BA"
        MiniWidget.Label2.Text = "Radio BA"
        MiniWidget.Label1.Text = "104.90 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/ba-sarajevo.html")
        Label12.Text = "104.90 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Mix"
        Label19.Text = "Vrlo Dobar - 4.2"
        Label21.Text = "Vrlo Dobar - 3.8"
    End Sub

    Private Sub ToolStripMenuItem54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem54.Click
        ' 175 = (105.00 − 87.5) × 10.
        TrackBar1.Value = 175
        Label1.Text = "105.00 MHz"
        Label2.Text = "Radio Brčko"
        MiniWidget.Label2.Text = "Radio Brčko"
        MiniWidget.Label1.Text = "105.00 MHz"
        decoder.WebBrowser1.Navigate("http://streema.com/radios/play/4085")
        Label12.Text = "105.00 MHz"
        ' Label7 joins a region and a city in parentheses, with no space between them. Every entry
        ' in this file uses that form.
        Label7.Text = "Republika Srpska(Brčko)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 4.0"
        Label21.Text = "Vrlo Dobar - 4.1"
    End Sub

    Private Sub ToolStripMenuItem55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem55.Click
        ' 194 = (106.90 − 87.5) × 10. This is the highest dial value used, so TrackBar1.Maximum
        ' must be at least this.
        TrackBar1.Value = 194
        Label1.Text = "106.90 MHz"
        Label2.Text = "Radio 8"
        MiniWidget.Label2.Text = "Radio 8"
        MiniWidget.Label1.Text = "106.90 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/8-sarajevo.html")
        Label12.Text = "106.90 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Narodna, Rok, Pop"
        Label19.Text = "Vrlo Dobar - 3.8"
        Label21.Text = "Vrlo Dobar - 3.6"
    End Sub

    Private Sub ToolStripMenuItem57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem57.Click
        ' 3 = (87.80 − 87.5) × 10.
        TrackBar1.Value = 3
        Label1.Text = "87.80 MHz"
        ' MiniWidget.Label1 is written before MiniWidget.Label2 here, unlike most handlers. The
        ' order has no effect, since each line only assigns text.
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
    ''' 6 = (88.10 − 87.5) × 10.
    ''' </summary>
    Private Sub ToolStripMenuItem58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem58.Click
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

    Private Sub ToolStripMenuItem59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem59.Click
        ' These lines run before the dial moves. If 8 were outside the TrackBar1 range, the
        ' assignment below would throw after Label1, Label2, the widget and the browser had
        ' already switched to 88.30 MHz.
        Label1.Text = "88.30 MHz"
        Label2.Text = "Radio Dalmacija"
        MiniWidget.Label2.Text = "Radio Dalmacija"
        MiniWidget.Label1.Text = "88.30 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/dalmacija-split.html")
        ' Unlike the other handlers, the dial moves only after the labels and Navigate. 8 = (88.30
        ' − 87.5) × 10.
        TrackBar1.Value = 8
        ' These five labels follow the dial assignment. In that failure case they would still show
        ' the previous station, while the labels above already show the new one.
        Label12.Text = "88.30 MHz"
        Label7.Text = "Hrvatska(Dubrovnik)"
        Label17.Text = "Mix"
        Label19.Text = "Vrlo Dobar - 4.2"
        Label21.Text = "Vrlo Dobar - 3.9"
    End Sub

    ''' <summary>
    ''' 11 = (88.60 − 87.5) × 10.
    ''' </summary>
    Private Sub ToolStripMenuItem60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem60.Click
        TrackBar1.Value = 11
        Label1.Text = "88.60 MHz"
        Label2.Text = "City Radio"
        MiniWidget.Label2.Text = "City Radio"
        MiniWidget.Label1.Text = "88.60 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/city-velika-gorica.html")
        Label12.Text = "88.60 MHz"
        Label7.Text = "Hrvatska(Zagreb)"
        Label17.Text = "Zabavna, Pop, Dance"
        Label19.Text = "Vrlo Dobar - 4.2"
        Label21.Text = "Vrlo Dobar - 3.7"
    End Sub

    ''' <summary>
    ''' 22 = (89.70 − 87.5) × 10, one step above the 89.60 MHz entry at 21.
    ''' </summary>
    Private Sub ToolStripMenuItem61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem61.Click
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
    ''' 28 = (90.30 − 87.5) × 10.
    ''' </summary>
    Private Sub ToolStripMenuItem62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem62.Click
        TrackBar1.Value = 28
        Label1.Text = "90.30 MHz"
        Label2.Text = "Radio Martin"
        MiniWidget.Label2.Text = "Radio Martin"
        MiniWidget.Label1.Text = "90.30 MHz"
        decoder.WebBrowser1.Navigate("http://radiomap.eu/hr/play/martin")
        Label12.Text = "90.30 MHz"
        Label7.Text = "Hrvatska(Zagreb)"
        Label17.Text = "Zabavna, Dance, Pop"
        Label19.Text = "Odličan - 4.5"
        Label21.Text = "Vrlo Dobar - 3.8"
    End Sub

    ''' <summary>
    ''' 30 = (90.50 − 87.5) × 10, two dial steps above the 90.30 MHz entry at 28.
    ''' </summary>
    Private Sub ToolStripMenuItem63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem63.Click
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
    ''' 36 = (91.10 − 87.5) × 10.
    ''' </summary>
    Private Sub ToolStripMenuItem64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem64.Click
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
    ''' 41 = (91.60 − 87.5) × 10, one step above the 91.50 MHz entry at 40.
    ''' </summary>
    Private Sub ToolStripMenuItem65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem65.Click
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
    ''' 55 = (93.00 − 87.5) × 10.
    ''' </summary>
    Private Sub ToolStripMenuItem66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem66.Click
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

    ''' <summary>
    ''' The _1 suffix in this and the following method names has no effect on wiring. The Handles
    ''' clause alone decides which menu item's Click event runs the method.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        ' 21 = (89.60 − 87.5) × 10.
        TrackBar1.Value = 21
        Label1.Text = "89.60 MHz"
        Label2.Text = "Radio Vladimirci"
        MiniWidget.Label2.Text = "Radio Vladimirci"
        MiniWidget.Label1.Text = "89.60 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/vladimirci.html")
        Label12.Text = "89.60 MHz"
        Label7.Text = "Srbija(Šabac)"
        Label17.Text = "Zabavna, Narodna"
        Label19.Text = "Vrlo Dobar - 3.9"
        ' Here the dash follows the word with no space before it, another variation in the Label21
        ' text.
        Label21.Text = "Odličan- 4.5"
    End Sub

    ''' <summary>
    ''' 34 = (90.90 − 87.5) × 10.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        TrackBar1.Value = 34
        Label1.Text = "90.90 MHz"
        Label2.Text = "Radio S3"
        MiniWidget.Label2.Text = "Radio S3"
        MiniWidget.Label1.Text = "90.90 MHz"
        decoder.WebBrowser1.Navigate("http://www.smedia.rs/stream/index/pingvin")
        Label12.Text = "90.90 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Narodna, Zabavna"
        Label19.Text = "Odličan - 4.5"
        Label21.Text = "Vrlo Dobar - 3.6"

    End Sub

    ''' <summary>
    ''' 44 = (91.90 − 87.5) × 10.
    ''' </summary>
    Private Sub ToolStripMenuItem7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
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
    ''' 76 = (95.10 − 87.5) × 10.
    ''' </summary>
    Private Sub ToolStripMenuItem8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        TrackBar1.Value = 76
        Label1.Text = "95.10 MHz"
        Label2.Text = "Radio B92"
        MiniWidget.Label2.Text = "Radio B92"
        MiniWidget.Label1.Text = "95.10 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/b92-beograd.html")
        Label12.Text = "95.10 MHz"
        Label7.Text = "Srbija(Beograd)"
        ' This is the longest Label17 text in this file, so it is the one to check if the label's
        ' size or font changes.
        Label17.Text = "Rock, Dance, Klasična, Zabavna"
        Label19.Text = "Vrlo Dobar - 4.3"
        Label21.Text = "Vrlo Dobar - 4.4"

    End Sub

    ''' <summary>
    ''' 78 = (95.30 − 87.5) × 10, two steps above the 95.10 MHz entry at 76.
    ''' </summary>
    Private Sub ToolStripMenuItem9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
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

    Private Sub ToolStripMenuItem10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click

        ' 88 = (96.30 − 87.5) × 10.
        TrackBar1.Value = 88
        Label1.Text = "96.30 MHz"
        Label2.Text = "Radio S2"
        MiniWidget.Label2.Text = "Radio S2"
        MiniWidget.Label1.Text = "96.30 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/index-beograd.html")
        ' Label7 is set before Label12 here. Reordering these independent text assignments changes
        ' nothing.
        Label7.Text = "Srbija(Beograd)"
        Label12.Text = "96.30 MHz"
        Label17.Text = "Pop, Retro"
        Label19.Text = "Vrlo Dobar - 4.3"
        Label21.Text = "Vrlo Dobar - 4.0"

    End Sub

    ''' <summary>
    ''' 94 = (96.90 − 87.5) × 10.
    ''' </summary>
    Private Sub ToolStripMenuItem11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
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
        Label21.Text = "Vrlo Dobar - 4.2"
    End Sub

    ''' <summary>
    ''' 99 = (97.40 − 87.5) × 10, one step below the 97.50 MHz entry at 100.
    ''' </summary>
    Private Sub ToolStripMenuItem67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem67.Click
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
    ''' 118 = (99.30 − 87.5) × 10.
    ''' </summary>
    Private Sub ToolStripMenuItem68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem68.Click
        TrackBar1.Value = 118
        Label1.Text = "99.30 MHz"
        Label2.Text = "Radio AS"
        MiniWidget.Label2.Text = "Radio AS"
        MiniWidget.Label1.Text = "99.30 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/as-sabac.html")
        Label12.Text = "99.30 MHz"
        Label7.Text = "Srbija(Šabac)"
        Label17.Text = "Narodna, Zabavna, Folk"
        Label19.Text = "Vrlo Dobar - 3.7"
        Label21.Text = "Vrlo Dobar - 4.1"
    End Sub

    ''' <summary>
    ''' 139 = (101.40 − 87.5) × 10, two steps above the 101.20 MHz entry at 137.
    ''' </summary>
    Private Sub ToolStripMenuItem69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem69.Click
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

    Private Sub ToolStripMenuItem70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem70.Click
        ' 173 = (104.80 − 87.5) × 10. This sits one step below the 104.90 MHz entry at 174, so
        ' neighbouring stations differ by a single dial step.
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
    ''' 186 = (106.10 − 87.5) × 10.
    ''' </summary>
    Private Sub ToolStripMenuItem71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem71.Click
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

    Private Sub ToolStripMenuItem72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem72.Click
        ' 187 = (106.20 − 87.5) × 10. This is one step above 106.10 MHz at 186.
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
    ''' 193 = (106.80 − 87.5) × 10, one step below the highest value in use, 194.
    ''' </summary>
    Private Sub ToolStripMenuItem73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem73.Click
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

    Private Sub ToolStripMenuItem75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem75.Click
        ' 2 = (87.70 − 87.5) × 10. This is the lowest dial value used, so TrackBar1.Minimum must
        ' be at most this.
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

    Private Sub ToolStripMenuItem76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem76.Click
        ' 7 = (88.20 − 87.5) × 10.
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
    ''' 12 = (88.70 − 87.5) × 10, one step above the 88.60 MHz entry at 11.
    ''' </summary>
    Private Sub ToolStripMenuItem77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem77.Click
        TrackBar1.Value = 12
        Label1.Text = "88.70 MHz"
        Label2.Text = "Radio RTRS"
        MiniWidget.Label2.Text = "Radio RTRS"
        MiniWidget.Label1.Text = "88.70 MHz"
        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/rtrs_radio")
        Label12.Text = "88.70 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 3.7"
        Label21.Text = "Vrlo Dobar - 3.8"
    End Sub

    Private Sub ToolStripMenuItem78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem78.Click
        ' 24 = (89.90 − 87.5) × 10.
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
End Class
