' Each menu-item click here tunes the form to one fixed station by writing hard-coded values into
' shared controls. Each handler sets the TrackBar1 position, the frequency and name labels on the
' form and on MiniWidget, and the location, genre and two rating labels, then loads a stream page
' into decoder's WebBrowser1. The handlers keep no state of their own and read nothing back, so
' the last handler to run overwrites everything an earlier one wrote. TrackBar1 positions follow
' one scale throughout: value = (MHz − 87.50) × 10, so each step is 0.10 MHz.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Stations"

    ''' <summary>
    ''' The frequency string appears in three places (Label1, Label12 and MiniWidget.Label1), and
    ''' the station name in two (Label2 and MiniWidget.Label2). Changing a station means editing
    ''' every copy, or the form and MiniWidget will disagree.
    ''' </summary>
    Private Sub ToolStripMenuItem79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem79.Click
        ' 27 is (90.20 − 87.50) × 10. Assigning a Value outside TrackBar1's Minimum..Maximum
        ' throws ArgumentOutOfRangeException, and because this assignment comes first, nothing
        ' below it would then run.
        TrackBar1.Value = 27
        Label1.Text = "90.20 MHz"
        Label2.Text = "Radio Sarajevo"
        MiniWidget.Label2.Text = "Radio Sarajevo"
        MiniWidget.Label1.Text = "90.20 MHz"
        ' WebBrowser.Navigate only starts loading the page and returns at once, so the labels
        ' below are set while the stream page is still loading.
        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/sarajevo")
        Label12.Text = "90.20 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Zabavna, Pop, Rock, Dance"
        ' Label19 and Label21 take ready-made display text with the score embedded in the string;
        ' no number is kept separately here.
        Label19.Text = "Vrlo Dobar - 4.4"
        Label21.Text = "Vrlo Dobar - 4"
    End Sub

    Private Sub ToolStripMenuItem80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem80.Click
        ' 33 = (90.80 − 87.50) × 10. In this handler Navigate runs before the MiniWidget labels
        ' are set, but because Navigate returns immediately the visible result matches the other
        ' handlers.
        TrackBar1.Value = 33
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
    End Sub

    Private Sub ToolStripMenuItem81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem81.Click
        ' 40 = (91.50 − 87.50) × 10, four whole MHz above the 87.50 origin of the scale.
        TrackBar1.Value = 40
        Label1.Text = "91.50 MHz"
        Label2.Text = "Kalman Radio"
        MiniWidget.Label2.Text = "Kalman Radio"
        MiniWidget.Label1.Text = "91.50 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/kalman-sarajevo.html")
        Label12.Text = "91.50 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Narodna"
        Label19.Text = "Odličan - 4.7"
        Label21.Text = "Vrlo Dobar - 4.2"
    End Sub

    Private Sub ToolStripMenuItem82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem82.Click
        ' 61 = (93.60 − 87.50) × 10.
        TrackBar1.Value = 61
        Label1.Text = "93.60 MHz"
        Label2.Text = "OSM Radio"
        MiniWidget.Label2.Text = "OSM Radio"
        MiniWidget.Label1.Text = "93.60 MHz"
        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/osm")
        Label12.Text = "93.60 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 3.7"
        Label21.Text = "Vrlo Dobar - 3.9"
    End Sub

    Private Sub ToolStripMenuItem83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem83.Click
        ' 86 = (96.10 − 87.50) × 10. The station name contains a non-ASCII letter, so the source
        ' file's encoding must keep it intact for the labels to show it correctly.
        TrackBar1.Value = 86
        Label1.Text = "96.10 MHz"
        Label2.Text = "Radiopostaja Mir Međugorje"
        MiniWidget.Label2.Text = "Radiopostaja Mir Međugorje"
        MiniWidget.Label1.Text = "96.10 MHz"
        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/mir-medugorje")
        Label12.Text = "96.10 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Duhovna"
        Label19.Text = "Vrlo Dobar - 3.6"
        Label21.Text = "Vrlo Dobar - 3.5"
    End Sub

    Private Sub ToolStripMenuItem84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem84.Click
        ' 90 = (96.50 − 87.50) × 10.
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

    Private Sub ToolStripMenuItem85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem85.Click
        ' 100 = (97.50 − 87.50) × 10.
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

    Private Sub ToolStripMenuItem86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem86.Click
        ' 106 = (98.10 − 87.50) × 10.
        TrackBar1.Value = 106
        Label1.Text = "98.10 MHz"
        Label2.Text = "Radio Herceg Bosne"
        MiniWidget.Label2.Text = "Radio Herceg Bosne"
        MiniWidget.Label1.Text = "98.10 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/herceg-bosne-mostar.html")
        Label12.Text = "98.10 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Pop"
        Label19.Text = "Dobar 3.1"
        Label21.Text = "Vrlo Dobar - 3.8"
    End Sub

    Private Sub ToolStripMenuItem87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem87.Click
        ' 109 = (98.40 − 87.50) × 10.
        TrackBar1.Value = 109
        Label1.Text = "98.40 MHz"
        Label2.Text = "Radio BN"
        MiniWidget.Label2.Text = "Radio BN"
        MiniWidget.Label1.Text = "98.40 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/bn-bijeljina.html")
        Label12.Text = "98.40 MHz"
        ' Label7 names a different region here than the preceding handlers do, using the same
        ' "Region(City)" text pattern.
        Label7.Text = "Republika Srpska(Bijeljina)"
        Label17.Text = "Narodna, Folk"
        Label19.Text = "Vrlo Dobar - 4.1"
        Label21.Text = "Odličan - 4.5"
    End Sub

    Private Sub ToolStripMenuItem88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem88.Click
        ' 112 = (98.70 − 87.50) × 10.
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

    Private Sub ToolStripMenuItem89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem89.Click
        ' 137 = (101.20 − 87.50) × 10.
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

    Private Sub ToolStripMenuItem90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem90.Click
        ' 153 = (102.80 − 87.50) × 10.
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

    Private Sub ToolStripMenuItem91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem91.Click
        ' 158 = (103.30 − 87.50) × 10.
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
        Label21.Text = "Vrlo Dobar - 3.9"
    End Sub

    Private Sub ToolStripMenuItem92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem92.Click
        ' 174 = (104.90 − 87.50) × 10.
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

    Private Sub ToolStripMenuItem93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem93.Click
        ' 175 = (105.00 − 87.50) × 10. This is one step (0.10 MHz) above the previous handler's
        ' 174, so adjacent positions can belong to different stations.
        TrackBar1.Value = 175
        Label1.Text = "105.00 MHz"
        Label2.Text = "Radio Brčko"
        MiniWidget.Label2.Text = "Radio Brčko"
        MiniWidget.Label1.Text = "105.00 MHz"
        ' This stream page is addressed by a numeric id rather than a station slug like the other
        ' handlers use.
        decoder.WebBrowser1.Navigate("http://streema.com/radios/play/4085")
        Label12.Text = "105.00 MHz"
        Label7.Text = "Republika Srpska(Brčko)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 4.0"
        Label21.Text = "Vrlo Dobar - 4.1"
    End Sub

    Private Sub ToolStripMenuItem94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem94.Click
        ' 194 = (106.90 − 87.50) × 10, the largest position any handler here sets.
        ' TrackBar1.Maximum must be at least 194, or this assignment throws.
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

    ''' <summary>
    ''' From here the handlers set Label7 to Hrvatska locations, but they write the same set of
    ''' controls in the same way.
    ''' </summary>
    Private Sub ToolStripMenuItem96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem96.Click
        ' 3 = (87.80 − 87.50) × 10, the smallest position any handler here sets. TrackBar1.Minimum
        ' must be at most 3.
        TrackBar1.Value = 3
        Label1.Text = "87.80 MHz"
        ' The frequency is mirrored to MiniWidget right after Label1, before the name is set. The
        ' order of these label writes does not change the end result.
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

    Private Sub ToolStripMenuItem97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem97.Click
        ' 6 = (88.10 − 87.50) × 10.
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

    Private Sub ToolStripMenuItem98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem98.Click
        ' In this handler the labels and Navigate run before TrackBar1.Value is assigned. If that
        ' assignment throws, Label1, Label2 and the page will already show this station, while
        ' MiniWidget, Label12, Label7, Label17, Label19 and Label21 keep the previous station's
        ' text.
        Label1.Text = "88.30 MHz"
        Label2.Text = "Radio Dalmacija"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/dalmacija-split.html")
        ' 8 = (88.30 − 87.50) × 10.
        TrackBar1.Value = 8
        MiniWidget.Label2.Text = "Radio Dalmacija"
        MiniWidget.Label1.Text = "88.30 MHz"
        Label12.Text = "88.30 MHz"
        Label7.Text = "Hrvatska(Dubrovnik)"
        Label17.Text = "Mix"
        Label19.Text = "Vrlo Dobar - 4.2"
        Label21.Text = "Vrlo Dobar - 3.9"
    End Sub

    Private Sub ToolStripMenuItem99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem99.Click
        ' 11 = (88.60 − 87.50) × 10.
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

    Private Sub ToolStripMenuItem100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem100.Click
        ' 22 = (89.70 − 87.50) × 10.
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

    Private Sub ToolStripMenuItem101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem101.Click
        ' 28 = (90.30 − 87.50) × 10, just one step above the 27 used for a station in the other
        ' region.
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

    Private Sub ToolStripMenuItem102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem102.Click
        ' 30 = (90.50 − 87.50) × 10.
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

    Private Sub ToolStripMenuItem103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem103.Click
        ' 36 = (91.10 − 87.50) × 10.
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

    Private Sub ToolStripMenuItem104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem104.Click
        ' 41 = (91.60 − 87.50) × 10.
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

    Private Sub ToolStripMenuItem105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem105.Click
        ' 55 = (93.00 − 87.50) × 10. Like every handler above, it overwrites all the station
        ' controls, so nothing from an earlier selection carries over.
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

#End Region

End Class
