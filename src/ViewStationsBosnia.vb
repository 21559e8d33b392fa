''' <summary>
''' Lets the user pick a radio station from a list of link labels and sends that choice to two other
''' forms. Each station handler sets MainForm's TrackBar1 to a dial position. It then writes
''' frequency, name, region, genre and two grade texts into MainForm's labels, and points the
''' WebBrowser on the decoder form at a page for that station. The station handlers appear in rising
''' frequency order, not in LinkLabel number order. Other links open a further form through its
''' default instance, and Button3 closes this list. The class keeps no state of its own, so
''' whichever handler ran last decides what MainForm and decoder show.
''' </summary>
Public Class ViewStationsBosnia
    ''' <summary>
    ''' Closes only this list form, leaving MainForm, decoder and any form opened from here as they
    ''' are. A default-instance form that is closed is disposed, so the next use of
    ''' ViewStationsBosnia creates a fresh instance.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Show opens Radio10 modelessly and returns at once, so this list stays usable. If that
    ''' default instance was closed earlier, it is recreated on this access rather than failing.
    ''' </summary>
    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        Radio10.Show()
    End Sub

    Private Sub LinkLabel37_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel37.LinkClicked
        Radio14.Show()
    End Sub

    ''' <summary>
    ''' Sets the station shown by MainForm and its playback page. Every station handler below
    ''' repeats these same steps with its own values. TrackBar1.Value is always the frequency in
    ''' tenths of a MHz above 87.5: here (87.70 − 87.5) × 10 = 2, the smallest value set in this
    ''' class. Changing a frequency means changing the dial value, Label1 and Label12 together.
    ''' </summary>
    Private Sub LinkLabel31_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel31.LinkClicked
        ' Assigning a Value outside TrackBar1's Minimum and Maximum throws
        ' ArgumentOutOfRangeException, and the lines after it would not run. Because the labels
        ' are written after the dial, their texts are what stays shown even if MainForm reacts to
        ' the value change by writing the same labels.
        MainForm.TrackBar1.Value = 2
        ' Label1 and Label12 both receive the frequency text as separate literals, so nothing
        ' keeps them equal except editing both.
        MainForm.Label1.Text = "87.70 MHz"
        MainForm.Label2.Text = "Radio Nes"

        ' Navigate only starts loading the page and returns, so the label updates below run before
        ' the page is loaded, and a page that fails to load does not stop them.
        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/nes.htm")

        MainForm.Label12.Text = "87.70 MHz"
        ' Label7 takes a fixed region text. It is the same in every handler except LinkLabel18 and
        ' LinkLabel32, which write their own.
        MainForm.Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        MainForm.Label17.Text = "Narodna, Zabavna"

        ' Label19 and Label21 get fixed strings pairing a grade word with a number. These are
        ' literals set per station, not values computed anywhere in this class.
        MainForm.Label19.Text = "Vrlo Dobar - 4.4"
        MainForm.Label21.Text = "Vrlo Dobar - 3.8"
    End Sub

    Private Sub LinkLabel25_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel25.LinkClicked
        ' (88.20 − 87.5) × 10 = 7, one whole MHz step of 0.5 above LinkLabel31's position of 2.
        MainForm.TrackBar1.Value = 7
        MainForm.Label1.Text = "88.20 MHz"
        MainForm.Label2.Text = "Radio Vogošća"

        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/vogosca")

        MainForm.Label12.Text = "88.20 MHz"
        MainForm.Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        MainForm.Label17.Text = "Mix"

        MainForm.Label19.Text = "Vrlo Dobar - 4"
        MainForm.Label21.Text = "Vrlo Dobar - 3.9"
    End Sub

    Private Sub LinkLabel26_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel26.LinkClicked
        ' (88.70 − 87.5) × 10 = 12.
        MainForm.TrackBar1.Value = 12
        MainForm.Label1.Text = "88.70 MHz"
        MainForm.Label2.Text = "Radio RTRS"

        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/rtrs_radio")

        MainForm.Label12.Text = "88.70 MHz"
        MainForm.Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        MainForm.Label17.Text = "Narodna"

        MainForm.Label19.Text = "Vrlo Dobar - 3.7"
        MainForm.Label21.Text = "Vrlo Dobar - 3.8"
    End Sub

    Private Sub LinkLabel27_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel27.LinkClicked
        MainForm.TrackBar1.Value = 24
        MainForm.Label1.Text = "89.90 MHz"
        MainForm.Label2.Text = "ASK Radio"

        ' The page address is a literal owned by this handler alone, so pointing this station at
        ' another page means editing only this string.
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/ask-ilidza-sarajevo.html")

        MainForm.Label12.Text = "89.90 MHz"
        MainForm.Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        MainForm.Label17.Text = "Narodna, Zabavna"

        MainForm.Label19.Text = "Vrlo Dobar - 4.1"
        MainForm.Label21.Text = "Vrlo Dobar - 3.7"
    End Sub

    Private Sub LinkLabel28_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel28.LinkClicked
        MainForm.TrackBar1.Value = 27
        MainForm.Label1.Text = "90.20 MHz"
        MainForm.Label2.Text = "Radio Sarajevo"

        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/sarajevo")

        MainForm.Label12.Text = "90.20 MHz"
        MainForm.Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        MainForm.Label17.Text = "Zabavna, Pop, Rock, Dance"

        MainForm.Label19.Text = "Vrlo Dobar - 4.4"
        MainForm.Label21.Text = "Vrlo Dobar - 4"
    End Sub

    Private Sub LinkLabel29_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel29.LinkClicked
        ' (90.80 − 87.5) × 10 = 33.
        MainForm.TrackBar1.Value = 33
        MainForm.Label1.Text = "90.80 MHz"
        MainForm.Label2.Text = "Antena Sarajevo"

        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/antena-sarajevo.html")

        MainForm.Label12.Text = "90.80 MHz"
        MainForm.Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        MainForm.Label17.Text = "Pop"

        MainForm.Label19.Text = "Odličan - 4.5"
        MainForm.Label21.Text = "Vrlo Dobar - 3.6"
    End Sub

    Private Sub LinkLabel30_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel30.LinkClicked
        MainForm.TrackBar1.Value = 40
        MainForm.Label1.Text = "91.50 MHz"
        MainForm.Label2.Text = "Kalman Radio"

        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/kalman-sarajevo.html")

        MainForm.Label12.Text = "91.50 MHz"
        MainForm.Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        MainForm.Label17.Text = "Narodna"

        MainForm.Label19.Text = "Odličan - 4.7"
        MainForm.Label21.Text = "Vrlo Dobar - 4.2"
    End Sub

    Private Sub LinkLabel22_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        ' (93.60 − 87.5) × 10 = 61.
        MainForm.TrackBar1.Value = 61
        MainForm.Label1.Text = "93.60 MHz"
        MainForm.Label2.Text = "OSM Radio"

        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/osm")

        MainForm.Label12.Text = "93.60 MHz"
        MainForm.Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        MainForm.Label17.Text = "Narodna"

        MainForm.Label19.Text = "Vrlo Dobar - 3.7"
        MainForm.Label21.Text = "Vrlo Dobar - 3.9"
    End Sub

    Private Sub LinkLabel24_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel24.LinkClicked
        ' (96.10 − 87.5) × 10 = 86.
        MainForm.TrackBar1.Value = 86
        MainForm.Label1.Text = "96.10 MHz"
        MainForm.Label2.Text = "Radiopostaja Mir Međugorje"

        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/mir-medugorje")

        MainForm.Label12.Text = "96.10 MHz"
        MainForm.Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        MainForm.Label17.Text = "Duhovna"

        MainForm.Label19.Text = "Vrlo Dobar - 3.6"
        MainForm.Label21.Text = "Vrlo Dobar - 3.5"
    End Sub

    Private Sub LinkLabel21_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        MainForm.TrackBar1.Value = 90
        MainForm.Label1.Text = "96.50 MHz"
        MainForm.Label2.Text = "Radio BIR"

        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/bir")

        MainForm.Label12.Text = "96.50 MHz"
        MainForm.Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        MainForm.Label17.Text = "Narodna"

        MainForm.Label19.Text = "Vrlo Dobar - 3.8"
        MainForm.Label21.Text = "Vrlo Dobar - 4"
    End Sub

    Private Sub LinkLabel20_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        ' (97.50 − 87.5) × 10 = 100, exactly ten MHz above the dial's zero point of 87.5.
        MainForm.TrackBar1.Value = 100
        MainForm.Label1.Text = "97.50 MHz"
        MainForm.Label2.Text = "RSG Radio"

        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/rsg")

        MainForm.Label12.Text = "97.50 MHz"
        MainForm.Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        MainForm.Label17.Text = "Zabavna"

        MainForm.Label19.Text = "Vrlo Dobar - 3.6"
        MainForm.Label21.Text = "Vrlo Dobar - 4.1"
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        MainForm.TrackBar1.Value = 106
        MainForm.Label1.Text = "98.10 MHz"
        MainForm.Label2.Text = "Radio Herceg Bosne"

        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/herceg-bosne-mostar.html")

        MainForm.Label12.Text = "98.10 MHz"
        MainForm.Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        MainForm.Label17.Text = "Pop"

        MainForm.Label19.Text = "Dobar - 3.1"
        MainForm.Label21.Text = "Vrlo Dobar - 3.8"
    End Sub

    Private Sub LinkLabel18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        ' (98.40 − 87.5) × 10 = 109.
        MainForm.TrackBar1.Value = 109
        MainForm.Label1.Text = "98.40 MHz"
        MainForm.Label2.Text = "Radio BN"

        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/bn-bijeljina.html")

        MainForm.Label12.Text = "98.40 MHz"
        ' One of two handlers with a region text different from the others.
        MainForm.Label7.Text = "Republika Srpska(Bijeljina)"
        MainForm.Label17.Text = "Narodna, Folk"

        MainForm.Label19.Text = "Vrlo Dobar - 4.1"
        MainForm.Label21.Text = "Odličan - 4.5"
    End Sub

    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        MainForm.TrackBar1.Value = 112
        MainForm.Label1.Text = "98.70 MHz"
        MainForm.Label2.Text = "Radio M"

        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/m")

        MainForm.Label12.Text = "98.70 MHz"
        MainForm.Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        MainForm.Label17.Text = "Zabavna, Pop"

        MainForm.Label19.Text = "Vrlo Dobar - 3.5"
        MainForm.Label21.Text = "Dobar - 3.4"
    End Sub

    Private Sub LinkLabel35_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel35.LinkClicked
        ' (101.20 − 87.5) × 10 = 137.
        MainForm.TrackBar1.Value = 137
        MainForm.Label1.Text = "101.20 MHz"
        MainForm.Label2.Text = "Radio Kameleon"

        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/kameleon")

        MainForm.Label12.Text = "101.20 MHz"
        MainForm.Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        MainForm.Label17.Text = "Zabavna, Rok"

        MainForm.Label19.Text = "Vrlo Dobar - 3.8"
        MainForm.Label21.Text = "Vrlo Dobar - 4"
    End Sub

    Private Sub LinkLabel34_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel34.LinkClicked
        ' (102.80 − 87.5) × 10 = 153.
        MainForm.TrackBar1.Value = 153
        MainForm.Label1.Text = "102.80 MHz"
        MainForm.Label2.Text = "Bobar Radio"

        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/bobar")

        MainForm.Label12.Text = "102.80 MHz"
        MainForm.Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        MainForm.Label17.Text = "Narodna, Zabavna"

        MainForm.Label19.Text = "Vrlo Dobar - 4.3"
        MainForm.Label21.Text = "Vrlo Dobar - 4.1"
    End Sub

    Private Sub LinkLabel33_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel33.LinkClicked
        MainForm.TrackBar1.Value = 158
        MainForm.Label1.Text = "103.30 MHz"
        MainForm.Label2.Text = "Radio Marija"

        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/marija")

        MainForm.Label12.Text = "103.30 MHz"
        MainForm.Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        MainForm.Label17.Text = "Duhovna"

        MainForm.Label19.Text = "Vrlo Dobar - 3.9"
        MainForm.Label21.Text = "Vrlo Dobar - 3.9"
    End Sub

    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        ' (104.90 − 87.5) × 10 = 174. LinkLabel32 sets 175, so these two stations sit one dial
        ' step apart, the closest pair here.
        MainForm.TrackBar1.Value = 174
        MainForm.Label1.Text = "104.90 MHz"
        MainForm.Label2.Text = "Radio BA"

        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/ba-sarajevo.html")

        MainForm.Label12.Text = "104.90 MHz"
        MainForm.Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        MainForm.Label17.Text = "Mix"

        MainForm.Label19.Text = "Vrlo Dobar - 4.2"
        MainForm.Label21.Text = "Vrlo Dobar - 3.8"
    End Sub

    Private Sub LinkLabel32_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel32.LinkClicked
        ' (105.00 − 87.5) × 10 = 175.
        MainForm.TrackBar1.Value = 175
        MainForm.Label1.Text = "105.00 MHz"
        MainForm.Label2.Text = "Radio Brčko"

        ' The page address is the only place this station's playback target is set. Changing it
        ' affects nothing but this link.
        decoder.WebBrowser1.Navigate("http://streema.com/radios/play/4085")

        MainForm.Label12.Text = "105.00 MHz"
        ' The second handler whose region text differs from the common one.
        MainForm.Label7.Text = "Republika Srpska(Brčko)"
        MainForm.Label17.Text = "Narodna"

        MainForm.Label19.Text = "Vrlo Dobar - 4.0"
        MainForm.Label21.Text = "Vrlo Dobar - 4.1"
    End Sub

    Private Sub LinkLabel23_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        ' (106.90 − 87.5) × 10 = 194, the largest value set in this class, so TrackBar1.Maximum
        ' must be at least 194 or this assignment throws.
        MainForm.TrackBar1.Value = 194
        MainForm.Label1.Text = "106.90 MHz"
        MainForm.Label2.Text = "Radio 8"

        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/8-sarajevo.html")

        MainForm.Label12.Text = "106.90 MHz"
        MainForm.Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        MainForm.Label17.Text = "Narodna, Rok, Pop"

        MainForm.Label19.Text = "Vrlo Dobar - 3.8"
        MainForm.Label21.Text = "Vrlo Dobar - 3.6"
    End Sub

    ''' <summary>
    ''' From here on, each link opens one form, Radio18 through Radio35 in turn. The LinkLabel
    ''' numbers do not follow that order, so the Handles clause, not the method name's number, shows
    ''' which link opens which form. The same modeless Show and default-instance recreation as
    ''' LinkLabel15 applies to each.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Radio18.Show()
    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        Radio19.Show()
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Radio20.Show()
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Radio21.Show()
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Radio22.Show()
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Radio23.Show()
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Radio24.Show()
    End Sub

    ''' <summary>
    ''' LinkLabel11 opens Radio25, and LinkLabel9 below opens Radio26. The pairing between link and
    ''' form is fixed only by these Handles clauses.
    ''' </summary>
    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        Radio25.Show()
    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        Radio26.Show()
    End Sub

    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        Radio27.Show()
    End Sub

    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        Radio28.Show()
    End Sub

    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        Radio29.Show()
    End Sub

    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        Radio30.Show()
    End Sub

    ''' <summary>
    ''' LinkLabel40 opens Radio31, and the following handlers count the link numbers down while the
    ''' form numbers rise.
    ''' </summary>
    Private Sub LinkLabel40_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel40.LinkClicked
        Radio31.Show()
    End Sub

    Private Sub LinkLabel39_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel39.LinkClicked
        Radio32.Show()
    End Sub

    Private Sub LinkLabel38_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel38.LinkClicked
        Radio33.Show()
    End Sub

    Private Sub LinkLabel19_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel19.LinkClicked
        Radio34.Show()
    End Sub

    Private Sub LinkLabel36_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel36.LinkClicked
        Radio35.Show()
    End Sub

    ''' <summary>
    ''' Runs when this form is first loaded. Nothing is prepared here, so every change to MainForm
    ''' and decoder happens only when a link is clicked.
    ''' </summary>
    Private Sub ViewStationsBosnia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
