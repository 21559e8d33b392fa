Imports System.IO
Imports System.Buffer
Imports System.Media


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents, so a handler could attach to its events with a Handles Button1 clause.
    ''' No handler in this class does so.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' This same station is also set up by RadioBeogradIToolStripMenuItem1_Click and
    ''' RadioBeogradIToolStripMenuItem2_Click. Each of them writes its own copy of the frequency,
    ''' slider value, link and details.
    ''' </summary>
    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Assigning a Value outside TrackBar1's Minimum..Maximum throws
        ' ArgumentOutOfRangeException, and then none of the labels or the page below are changed.
        ' Setting Value from code raises ValueChanged but not Scroll.
        TrackBar1.Value = 78
        ' The slider value counts tenths of a MHz above 87.50. Here 87.50 + 78 / 10 = 95.30, which
        ' is the text written to Label1.
        Label1.Text = "95.30 MHz"
        Label2.Text = "Radio Beograd I"
        ' Navigate only starts loading the page and returns at once. The labels below are filled
        ' before the page arrives, and they stay set even if the page never loads.
        decoder.WebBrowser1.Navigate("http://www.navidiku.eu/radio-stanice-uzivo/radio-beograd-1")

        ' Label12 gets the same frequency text as Label1. Every station handler writes both, so a
        ' new station must set both or the two labels will disagree.
        Label12.Text = "95.30 MHz"
        ' Label7, Label17, Label19 and Label21 are all plain text. Each handler overwrites all
        ' four, so nothing from the previous station is left behind.
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Opera"
        Label19.Text = "Vrlo Dobar - 3.6"
        Label21.Text = "Vrlo Dobar - 4.1"

    End Sub

    ''' <summary>
    ''' There is no Handles clause, so this runs only if attached with AddHandler.
    ''' RadioIndexToolStripMenuItem_Click writes identical values. RadioS2ToolStripMenuItem_Click
    ''' also writes the MiniWidget labels and uses a different Label17 text.
    ''' </summary>
    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' 87.50 + 88 / 10 = 96.30, matching Label1.
        TrackBar1.Value = 88
        Label1.Text = "96.30 MHz"
        Label2.Text = "Radio S2"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/index-beograd.html")

        Label12.Text = "96.30 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Zabavna"
        Label19.Text = "Vrlo Dobar - 4.3"
        Label21.Text = "Vrlo Dobar - 4.0"

    End Sub

    ''' <summary>
    ''' There is no Handles clause. NaxiRadioToolStripMenuItem1_Click sets the same slider value,
    ''' labels and page, and also writes the MiniWidget labels and a longer Label17 text.
    ''' </summary>
    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' 87.50 + 94 / 10 = 96.90.
        TrackBar1.Value = 94

        Label1.Text = "96.90 MHz"
        Label2.Text = "Naxi Radio"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/naxi-beograd.html")
        Label12.Text = "96.90 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Zabavna"
        Label19.Text = "Vrlo Dobar - 4.2"
        Label21.Text = "Vrlo Dobar - 4.2"

    End Sub

    ''' <summary>
    ''' RadioBNToolStripMenuItem_Click writes exactly these values. OKRadioToolStripMenuItem1_Click
    ''' adds the MiniWidget labels and uses a different Label17 text.
    ''' </summary>
    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' 87.50 + 99 / 10 = 97.40.
        TrackBar1.Value = 99
        Label1.Text = "97.40 MHz"
        Label2.Text = "OK Radio"
        decoder.WebBrowser1.Navigate("http://streema.com/radios/play/2903")
        Label12.Text = "97.40 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Zabavna"
        Label19.Text = "Vrlo Dobar - 4.0"
        Label21.Text = "Vrlo Dobar - 4.4"

    End Sub

    ''' <summary>
    ''' No other handler in this class uses slider value 109. This is the only place that shows this
    ''' station.
    ''' </summary>
    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' 87.50 + 109 / 10 = 98.40.
        TrackBar1.Value = 109
        Label1.Text = "98.40 MHz"
        Label2.Text = "Radio BN"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/bn-bijeljina.html")
        Label12.Text = "98.40 MHz"
        Label7.Text = "Republika Srpska(Bijeljina)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 4.1"
        Label21.Text = "Odličan - 4.5"

    End Sub

    ''' <summary>
    ''' Slider value 118 is also set by RadioASToolStripMenuItem_Click, with identical values, and
    ''' by RadioASToolStripMenuItem1_Click, which adds the MiniWidget labels and a longer Label17
    ''' text.
    ''' </summary>
    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' 87.50 + 118 / 10 = 99.30.
        TrackBar1.Value = 118
        Label1.Text = "99.30 MHz"
        Label2.Text = "Radio AS"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/as-sabac.html")

        Label12.Text = "99.30 MHz"
        Label7.Text = "Srbija(Šabac)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 3.7"
        Label21.Text = "Vrlo Dobar - 4.1"

    End Sub

    ''' <summary>
    ''' ToolStripMenuItem28_Click writes identical values. FokusRadioToolStripMenuItem_Click adds
    ''' the MiniWidget labels and uses a different Label17 text.
    ''' </summary>
    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' 87.50 + 139 / 10 = 101.40.
        TrackBar1.Value = 139
        Label1.Text = "101.40 MHz"
        Label2.Text = "Fokus Radio"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/fokus-beograd.html")
        Label12.Text = "101.40 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Zabavna"
        Label19.Text = "Vrlo Dobar - 4.3"
        Label21.Text = "Odličan - 4.5"

    End Sub

    ''' <summary>
    ''' RadioSToolStripMenuItem_Click writes identical values. RadioS1ToolStripMenuItem_Click adds
    ''' the MiniWidget labels and a longer Label17 text.
    ''' </summary>
    Private Sub ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' 87.50 + 173 / 10 = 104.80.
        TrackBar1.Value = 173

        Label1.Text = "104.80 MHz"
        Label2.Text = "Radio S1"
        decoder.WebBrowser1.Navigate("http://www.smedia.rs/stream/index/radios")
        Label12.Text = "104.80 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Zabavna"
        Label19.Text = "Vrlo Dobar - 4.4"
        Label21.Text = "Odličan - 4.5"

    End Sub

    ''' <summary>
    ''' No other handler in this class sets slider value 175, so this handler alone shows this
    ''' station.
    ''' </summary>
    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' 87.50 + 175 / 10 = 105.00, written as "105.00 MHz".
        TrackBar1.Value = 175
        Label1.Text = "105.00 MHz"
        Label2.Text = "Radio Brčko"
        decoder.WebBrowser1.Navigate("http://streema.com/radios/play/4085")
        Label12.Text = "105.00 MHz"
        Label7.Text = "Republika Srpska(Brčko)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 4.0"
        Label21.Text = "Vrlo Dobar - 4.1"
    End Sub

    ''' <summary>
    ''' Slider value 187 is set by three handlers. RadioJavorToolStripMenuItem1_Click loads this
    ''' same page but with a different Label17 text. RadioJavorToolStripMenuItem_Click keeps these
    ''' labels but navigates to a different page.
    ''' </summary>
    Private Sub ToolStripMenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' 87.50 + 187 / 10 = 106.20.
        TrackBar1.Value = 187
        Label1.Text = "106.20 MHz"
        Label2.Text = "Radio Javor"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.net/radio-javor-ivanjica/")
        Label12.Text = "106.20 MHz"
        Label7.Text = "Srbija(Ivanjica)"
        Label17.Text = "Pop"
        Label19.Text = "Vrlo Dobar - 3.5"
        Label21.Text = "Dobar - 3.3"

    End Sub

    ''' <summary>
    ''' RadioTopFMToolStripMenuItem_Click writes identical values.
    ''' RadioTopFMToolStripMenuItem1_Click adds the MiniWidget labels and a different Label17 text.
    ''' </summary>
    Private Sub ToolStripMenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' 193 is the highest slider value any handler uses, so TrackBar1.Maximum must be at least
        ' 193.
        TrackBar1.Value = 193
        ' 87.50 + 193 / 10 = 106.80, matching Label1.
        Label1.Text = "106.80 MHz"
        Label2.Text = "Radio TopFM"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/top-fm-beograd.html")
        Label12.Text = "106.80 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Pop"
        Label19.Text = "Vrlo Dobar - 4"
        Label21.Text = "Vrlo Dobar - 3.7"

    End Sub

    ''' <summary>
    ''' There is no Handles clause, so this runs only if attached with AddHandler.
    ''' MiniModToolStripMenuItem1_Click performs the same steps and is wired to its menu item
    ''' through Handles.
    ''' </summary>
    Private Sub Button6_Click_4(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Clearing ShowInTaskbar as well as Visible leaves no taskbar button. ContextMenuStrip1 is
        ' attached to the tray icon so the player's menu can still be reached while the window is
        ' hidden.
        ShowInTaskbar = False
        ' Visual Basic names are not case-sensitive, so this sets the form's Visible property. The
        ' form is hidden, not closed, so its controls keep their values and later menu handlers
        ' can still write to them.
        visible = False
        ' MiniWidget is opened only after the main form is hidden, so the widget is the one window
        ' left on screen.
        MiniWidget.Show()
        NotifyIcon1.ContextMenuStrip = ContextMenuStrip1

    End Sub

    ''' <summary>
    ''' Packs the slider value into one 32-bit number that holds the same 16-bit value in both
    ''' halves. 6553.5 is 65535 / 10, so value 10 gives Hz = 65535 and Cp = &amp;HFFFFFFFF. Value 5
    ''' gives 32767.5, which CInt rounds half to even to 32768, so Cp = &amp;H80008000.
    ''' </summary>
    Private Sub TrackBar2_Scroll_4(ByVal sender As Object, ByVal e As System.EventArgs)
        ' With On Error Resume Next, a failing conversion or call below is skipped silently and
        ' the handler never reports it to the user.
        On Error Resume Next

        ' Above value 10, Hz no longer fits in 16 bits. The mask and the shift each keep only its
        ' low 16 bits, so both halves wrap instead of stopping at 65535. For example, value 193
        ' gives 1264825.5, rounded to 1264826, which leaves 19642 in each half.
        Dim Hz As Integer = CInt(6553.5 * TrackBar1.Value)
        ' 65535UL makes the And a ULong. Assigning the result to a UInteger fits, because each
        ' half holds at most 16 bits.
        Dim Cp As UInteger = (CUInt(Hz) And 65535UL) Or (CUInt(Hz) << 16)
        ' This is the final step of the handler. It runs after Cp is built from the current
        ' TrackBar1 value.
        Dim fo(IntPtr.Zero, Cp)

    End Sub

    ''' <summary>
    ''' Show opens SettingsForm without blocking, so the main form stays usable. Through the default
    ''' instance, repeated clicks reuse one form object until it is closed and disposed.
    ''' </summary>
    Private Sub PodešavanjaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PodešavanjaToolStripMenuItem1.Click
        SettingsForm.Show()
    End Sub

    ''' <summary>
    ''' Shows the default instance of InitialForm without blocking. Button14_Click_1 works on the
    ''' same instance.
    ''' </summary>
    Private Sub Button13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        InitialForm.Show()
    End Sub

    ''' <summary>
    ''' Button14_Click and Button13_Click_1 both use the one default InitialForm. Clicking Button14
    ''' also runs the handler behind InitialForm.Button1.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' Show must come before PerformClick. PerformClick only clicks a button that can be
        ' selected, which means its form must be visible and the button enabled; otherwise the
        ' call does nothing.
        InitialForm.Show()
        InitialForm.Button1.PerformClick()
    End Sub

    Private Sub RadioTunes80sToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' There is no Handles clause. RadioVladimirciToolStripMenuItem2_Click sets the same slider
    ''' value and page, writes the MiniWidget labels too, and uses a different Label17 text.
    ''' </summary>
    Private Sub RadioVladimirciToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'RadioVladimirci
        TrackBar1.Value = 21
        ' 87.50 + 21 / 10 = 89.60.
        Label1.Text = "89.60 MHz"

        Label2.Text = "Radio Vladimirci"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/vladimirci.html")

        Label12.Text = "89.60 MHz"
        Label7.Text = "Srbija(Šabac)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 3.9"
        Label21.Text = "Odličan- 4.5"

    End Sub

    ''' <summary>
    ''' There is no Handles clause. RadioS3ToolStripMenuItem_Click writes these values too, plus the
    ''' MiniWidget labels, and uses a different Label17 text.
    ''' </summary>
    Private Sub RadioPingvinToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' 87.50 + 34 / 10 = 90.90.
        TrackBar1.Value = 34
        Label1.Text = "90.90 MHz"
        Label2.Text = "Radio S3"
        decoder.WebBrowser1.Navigate("http://www.smedia.rs/stream/index/pingvin")

        Label12.Text = "90.90 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Zabavna"
        Label19.Text = "Odličan - 4.5"
        Label21.Text = "Vrlo Dobar - 3.6"

    End Sub

    ''' <summary>
    ''' There is no Handles clause. RadioMoravaToolStripMenuItem2_Click also writes the MiniWidget
    ''' labels and a longer Label17 text for the same slider value.
    ''' </summary>
    Private Sub RadioMoravaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' 87.50 + 44 / 10 = 91.90.
        TrackBar1.Value = 44
        Label1.Text = "91.90 MHz"
        Label2.Text = "Radio Morava"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/morava-jagodina.html")


        Label12.Text = "91.90 MHz"
        Label7.Text = "Srbija(Jagodina)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 3.9"
        Label21.Text = "Vrlo Dobar - 4.0"

    End Sub

    ''' <summary>
    ''' There is no Handles clause. RadioB92ToolStripMenuItem2_Click also writes the MiniWidget
    ''' labels and a four-part Label17 text for the same slider value.
    ''' </summary>
    Private Sub RadioB92ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' 87.50 + 76 / 10 = 95.10.
        TrackBar1.Value = 76
        Label1.Text = "95.10 MHz"
        Label2.Text = "Radio B92"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/b92-beograd.html")

        Label12.Text = "95.10 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Zabavna"
        Label19.Text = "Vrlo Dobar - 4.3"
        Label21.Text = "Vrlo Dobar - 4.4"


    End Sub

    ''' <summary>
    ''' This matches ToolStripMenuItem17_Click line for line. RadioBeogradIToolStripMenuItem2_Click
    ''' also writes the MiniWidget labels and uses a different Label17 text.
    ''' </summary>
    Private Sub RadioBeogradIToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        TrackBar1.Value = 78
        Label1.Text = "95.30 MHz"
        Label2.Text = "Radio Beograd I"
        decoder.WebBrowser1.Navigate("http://www.navidiku.eu/radio-stanice-uzivo/radio-beograd-1")

        Label12.Text = "95.30 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Opera"
        Label19.Text = "Vrlo Dobar - 3.6"
        Label21.Text = "Vrlo Dobar - 4.1"

    End Sub

    ''' <summary>
    ''' Here Label7 is written before Label12, unlike most handlers. Each label is set on its own,
    ''' so the order does not change what is shown.
    ''' </summary>
    Private Sub RadioIndexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        TrackBar1.Value = 88
        Label1.Text = "96.30 MHz"
        Label2.Text = "Radio S2"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/index-beograd.html")

        Label7.Text = "Srbija(Beograd)"
        Label12.Text = "96.30 MHz"
        Label17.Text = "Zabavna"
        Label19.Text = "Vrlo Dobar - 4.3"
        Label21.Text = "Vrlo Dobar - 4.0"

    End Sub

    ''' <summary>
    ''' These values match ToolStripMenuItem20_Click exactly, slider value 99 included, even though
    ''' the method's name differs from the station it shows.
    ''' </summary>
    Private Sub RadioBNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        TrackBar1.Value = 99
        Label1.Text = "97.40 MHz"
        Label2.Text = "OK Radio"
        decoder.WebBrowser1.Navigate("http://streema.com/radios/play/2903")

        Label12.Text = "97.40 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Zabavna"
        Label19.Text = "Vrlo Dobar - 4.0"
        Label21.Text = "Vrlo Dobar - 4.4"

    End Sub

    Private Sub RadioBNToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)



    End Sub

    ''' <summary>
    ''' These values match ToolStripMenuItem22_Click exactly, with slider value 118.
    ''' </summary>
    Private Sub RadioASToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        TrackBar1.Value = 118
        Label1.Text = "99.30 MHz"
        Label2.Text = "Radio AS"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/as-sabac.html")
        Label12.Text = "99.30 MHz"
        Label7.Text = "Srbija(Šabac)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 3.7"
        Label21.Text = "Vrlo Dobar - 4.1"


    End Sub

    ''' <summary>
    ''' These values match ToolStripMenuItem23_Click exactly, with slider value 139.
    ''' </summary>
    Private Sub ToolStripMenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        TrackBar1.Value = 139
        Label1.Text = "101.40 MHz"
        Label2.Text = "Fokus Radio"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/fokus-beograd.html")
        Label12.Text = "101.40 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Zabavna"
        Label19.Text = "Vrlo Dobar - 4.3"
        Label21.Text = "Odličan - 4.5"

    End Sub

    ''' <summary>
    ''' These values match ToolStripMenuItem24_Click exactly, with slider value 173.
    ''' </summary>
    Private Sub RadioSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        TrackBar1.Value = 173
        Label1.Text = "104.80 MHz"
        Label2.Text = "Radio S1"
        decoder.WebBrowser1.Navigate("http://www.smedia.rs/stream/index/radios")
        Label12.Text = "104.80 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Zabavna"
        Label19.Text = "Vrlo Dobar - 4.4"
        Label21.Text = "Odličan - 4.5"

    End Sub

    Private Sub RadioBrčkoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This writes the same labels and slider value as ToolStripMenuItem26_Click, but it navigates
    ''' to a different page from the other two handlers that use value 187.
    ''' </summary>
    Private Sub RadioJavorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        TrackBar1.Value = 187
        Label1.Text = "106.20 MHz"
        Label2.Text = "Radio Javor"
        decoder.WebBrowser1.Navigate("http://www.radiojavor.rs")
        Label12.Text = "106.20 MHz"
        Label7.Text = "Srbija(Ivanjica)"
        Label17.Text = "Pop"
        Label19.Text = "Vrlo Dobar - 3.5"
        Label21.Text = "Dobar - 3.3"

    End Sub

    ''' <summary>
    ''' These values match ToolStripMenuItem27_Click exactly, with slider value 193, the highest in
    ''' the class.
    ''' </summary>
    Private Sub RadioTopFMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        TrackBar1.Value = 193
        Label1.Text = "106.80 MHz"
        Label2.Text = "Radio TopFM"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/top-fm-beograd.html")
        Label12.Text = "106.80 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Pop"
        Label19.Text = "Vrlo Dobar - 4"
        Label21.Text = "Vrlo Dobar - 3.7"

    End Sub

    ''' <summary>
    ''' This is the same as the mini mode below, but MiniWidget is not shown. No window of the
    ''' player appears, and ContextMenuStrip1 on the tray icon is the way back.
    ''' </summary>
    Private Sub SlušanjeUPozadiniToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SlušanjeUPozadiniToolStripMenuItem1.Click

        ' The same two flags are cleared in the same order as in the mini mode handlers, so all
        ' three leave the form in one hidden state.
        ShowInTaskbar = False
        visible = False
        NotifyIcon1.ContextMenuStrip = ContextMenuStrip1

    End Sub

    ''' <summary>
    ''' Same steps as Button6_Click_4. A change to one of them belongs in the other too.
    ''' </summary>
    Private Sub MiniModToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiniModToolStripMenuItem1.Click

        ShowInTaskbar = False
        visible = False
        MiniWidget.Show()
        NotifyIcon1.ContextMenuStrip = ContextMenuStrip1

    End Sub

    ''' <summary>
    ''' Wired through Handles, this writes the frequency and name to MiniWidget.Label1 and Label2 as
    ''' well as to the main form, so the widget shows the same station.
    ''' </summary>
    Private Sub RadioVladimirciToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioVladimirciToolStripMenuItem2.Click

        TrackBar1.Value = 21
        Label1.Text = "89.60 MHz"
        Label2.Text = "Radio Vladimirci"
        ' MiniWidget keeps the main form's pairing: its Label2 holds the name and its Label1 the
        ' frequency.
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
    ''' 87.50 + 34 / 10 = 90.90. The MiniWidget labels get the same name and frequency as Label2 and
    ''' Label1.
    ''' </summary>
    Private Sub RadioS3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioS3ToolStripMenuItem.Click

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
    ''' 87.50 + 44 / 10 = 91.90. The page and detail labels match
    ''' RadioMoravaToolStripMenuItem1_Click except for Label17.
    ''' </summary>
    Private Sub RadioMoravaToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioMoravaToolStripMenuItem2.Click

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
    ''' 87.50 + 76 / 10 = 95.10. Label17 carries a comma-separated list of four genres.
    ''' </summary>
    Private Sub RadioB92ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioB92ToolStripMenuItem2.Click

        TrackBar1.Value = 76
        Label1.Text = "95.10 MHz"
        Label2.Text = "Radio B92"
        MiniWidget.Label2.Text = "Radio B92"
        MiniWidget.Label1.Text = "95.10 MHz"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/b92-beograd.html")

        Label12.Text = "95.10 MHz"
        Label7.Text = "Srbija(Beograd)"
        Label17.Text = "Rock, Dance, Klasična, Zabavna"
        Label19.Text = "Vrlo Dobar - 4.3"
        Label21.Text = "Vrlo Dobar - 4.4"

    End Sub

    ''' <summary>
    ''' 87.50 + 78 / 10 = 95.30. The Label17 text here differs from the one written by
    ''' ToolStripMenuItem17_Click and RadioBeogradIToolStripMenuItem1_Click.
    ''' </summary>
    Private Sub RadioBeogradIToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioBeogradIToolStripMenuItem2.Click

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
    ''' 87.50 + 88 / 10 = 96.30. As in RadioIndexToolStripMenuItem_Click, Label7 is written before
    ''' Label12.
    ''' </summary>
    Private Sub RadioS2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioS2ToolStripMenuItem.Click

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
    ''' 87.50 + 94 / 10 = 96.90. There is no blank line before the detail labels, but the steps are
    ''' the same as in the other handlers.
    ''' </summary>
    Private Sub NaxiRadioToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NaxiRadioToolStripMenuItem1.Click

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
    ''' 87.50 + 99 / 10 = 97.40. The page is the same one ToolStripMenuItem20_Click loads.
    ''' </summary>
    Private Sub OKRadioToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKRadioToolStripMenuItem1.Click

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
    ''' 87.50 + 118 / 10 = 99.30, with the same page as the other two handlers that use value 118.
    ''' </summary>
    Private Sub RadioASToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioASToolStripMenuItem1.Click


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
    ''' 87.50 + 139 / 10 = 101.40, with the MiniWidget labels set before Navigate.
    ''' </summary>
    Private Sub FokusRadioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FokusRadioToolStripMenuItem.Click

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
    ''' 87.50 + 173 / 10 = 104.80, with the MiniWidget labels set before Navigate.
    ''' </summary>
    Private Sub RadioS1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioS1ToolStripMenuItem.Click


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
    ''' 87.50 + 187 / 10 = 106.20. This loads the page ToolStripMenuItem26_Click uses, not the one
    ''' RadioJavorToolStripMenuItem_Click uses.
    ''' </summary>
    Private Sub RadioJavorToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioJavorToolStripMenuItem1.Click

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
    ''' 87.50 + 193 / 10 = 106.80. This is the top slider value, also set by two handlers without
    ''' the MiniWidget labels.
    ''' </summary>
    Private Sub RadioTopFMToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioTopFMToolStripMenuItem1.Click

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
    ''' 2 is the lowest slider value any handler uses, so TrackBar1.Minimum must be 2 or less.
    ''' </summary>
    Private Sub RadioNesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioNesToolStripMenuItem.Click


        TrackBar1.Value = 2
        ' 87.50 + 2 / 10 = 87.70, the lowest frequency in the class.
        Label1.Text = "87.70 MHz"
        ' From this handler on, the frequency and name are also written to MiniWidget.Label1 and
        ' MiniWidget.Label2. Handlers that do not write them leave the widget showing whatever it
        ' had before.
        MiniWidget.Label1.Text = "87.70 MHz"
        Label2.Text = "Radio Nes"
        ' Writing through the default instance MiniWidget updates its labels even while the widget
        ' is not shown.
        MiniWidget.Label2.Text = "Radio Nes"
        ' Navigate sits between the name labels and the detail labels. It returns at once, so the
        ' detail labels are set right after.
        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/nes.htm")
        Label12.Text = "87.70 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Narodna, Zabavna"
        Label19.Text = "Vrlo Dobar - 4.4"
        Label21.Text = "Vrlo Dobar - 3.8"

    End Sub

    ''' <summary>
    ''' Use the method name as it stands. The values it writes come from the body: slider value 7,
    ''' frequency and name on both forms, and details on the main form.
    ''' </summary>
    Private Sub SoundSetRitamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoundSetRitamToolStripMenuItem.Click

        ' 87.50 + 7 / 10 = 88.20.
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
    ''' Here Navigate is called last. Because Navigate returns before the page loads, the labels
    ''' appear at the same moment either way.
    ''' </summary>
    Private Sub RadioRTRSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioRTRSToolStripMenuItem.Click

        ' 87.50 + 12 / 10 = 88.70.
        TrackBar1.Value = 12
        Label1.Text = "88.70 MHz"
        Label2.Text = "Radio RTRS"
        MiniWidget.Label2.Text = "Radio RTRS"
        ' Both MiniWidget labels are set before the detail labels, so the widget and the main form
        ' show the new station together.
        MiniWidget.Label1.Text = "88.70 MHz"

        Label12.Text = "88.70 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 3.7"
        Label21.Text = "Vrlo Dobar - 3.8"

        ' A page that fails to load still leaves the labels above showing this station.
        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/rtrs_radio")

    End Sub

    Private Sub RadioRTVFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioRTVFToolStripMenuItem.Click

        ' 24 tenths above 87.50 is 89.90 MHz, which matches Label1 below.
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
    ''' 87.50 + 27 / 10 = 90.20. As in RadioRTRSToolStripMenuItem_Click, Navigate comes after every
    ''' label has been written.
    ''' </summary>
    Private Sub RadioSarajevoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioSarajevoToolStripMenuItem.Click

        TrackBar1.Value = 27

        Label1.Text = "90.20 MHz"
        Label2.Text = "Radio Sarajevo"
        MiniWidget.Label2.Text = "Radio Sarajevo"
        MiniWidget.Label1.Text = "90.20 MHz"

        Label12.Text = "90.20 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Zabavna, Pop, Rock, Dance"
        Label19.Text = "Vrlo Dobar - 4.4"
        ' This score text has no decimal part, unlike most Label19 and Label21 values. The label
        ' shows whatever string is assigned.
        Label21.Text = "Vrlo Dobar - 4"

        decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/sarajevo")

    End Sub

    ''' <summary>
    ''' 87.50 + 33 / 10 = 90.80. Here Navigate is called before the MiniWidget labels. Since it does
    ''' not wait for the page, the widget is updated at the same moment as in the other handlers.
    ''' </summary>
    Private Sub AntenaSarajevoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AntenaSarajevoToolStripMenuItem.Click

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

    ''' <summary>
    ''' 87.50 + 40 / 10 = 91.50. This follows the common order: slider, name and frequency on both
    ''' forms, page, then details.
    ''' </summary>
    Private Sub KalmanRadioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KalmanRadioToolStripMenuItem.Click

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

    Private Sub RadioKissToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioKissToolStripMenuItem.Click

        ' 186 tenths above 87.50 is 106.10 MHz. This is next to Radio Javor at 187, so the two
        ' stations sit on neighbouring slider steps.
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
    ''' Writes slider, labels and page in the usual way for value 61. The place text is the same one
    ''' used by the other Sarajevo handlers.
    ''' </summary>
    Private Sub OSMRadioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OSMRadioToolStripMenuItem.Click

        ' 61 tenths above 87.50 is 93.60 MHz.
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

End Class
