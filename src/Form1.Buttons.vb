' Lets the user pick an internet radio station on the main window and controls volume and window
' visibility. A station is chosen either by Button3, which reads the TrackBar1 position, or by a
' menu item that sets TrackBar1 itself. Both paths write the frequency and station name to Label1
' and Label2 and load the station's page in WebBrowser1 on the decoder form. The volume buttons
' and CheckBox1 send WM_APPCOMMAND messages to this window through SendMessageW and let Windows
' change the volume. Several items hide the form from the screen and taskbar and swap the context
' menu that NotifyIcon1 offers, so the tray menu matches whether the window is shown.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WM_APPCOMMAND expects the command in the high word of lParam, so each value here is already
    ''' shifted. Mute is command 8, and 8 &lt;&lt; 16 = &amp;H80000. Volume down is 9 (&amp;H90000)
    ''' and volume up is 10 (&amp;HA0000). The low word, which holds the device and key flags, stays
    ''' zero.
    ''' </summary>
    Private Const APPCOMMAND_VOLUME_MUTE As Integer = &H80000
    Private Const APPCOMMAND_VOLUME_UP As Integer = &HA0000
    Private Const APPCOMMAND_VOLUME_DOWN As Integer = &H90000
    ''' <summary>
    ''' When the window does not handle WM_APPCOMMAND, DefWindowProc passes it up and on to the
    ''' shell, which applies the volume command to the system mixer. That is why the volume buttons
    ''' need no audio API of their own.
    ''' </summary>
    Private Const WM_APPCOMMAND As Integer = &H319
    ''' <summary>
    ''' SendMessageW is synchronous: it returns only after this window's procedure has processed the
    ''' message. Every caller here ignores the return value.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.dll")> Private Shared Function SendMessageW(ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    End Function

    ''' <summary>
    ''' The Value of TrackBar1 is the tuning position. Button3_Click maps it to a station and the
    ''' station menu handlers assign it. Its Maximum must therefore allow 193, the largest value
    ''' assigned below, or the assignment throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its ContextMenuStrip is swapped at run time: ContextMenuStrip1 while the window is hidden
    ''' and ContextMenuStrip2 after it is shown again.
    ''' </summary>
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Button14 As System.Windows.Forms.Button

#Region "Button"

    ''' <summary>
    ''' Raises the Click of Button14 during Load, before the form is first displayed, so that
    ''' button's handler runs once without the user pressing it.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button14.PerformClick()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Goes through the project's default instance of SelectViewStation, so repeated clicks
        ' show that one instance rather than opening new windows.
        SelectViewStation.Show()
    End Sub

#End Region

#Region "MenuStripVrh"
    Private Sub PomoćToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PomoćToolStripMenuItem.Click
        ' Same target as PomoćToolStripMenuItem1_Click, so both menu items behave alike.
        TabControl.Show()
    End Sub

#End Region

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Navigate is asynchronous: it starts the load in decoder's WebBrowser1 and returns at
        ' once. Button4_Click navigates to the same address.
        decoder.WebBrowser1.Navigate("www.stopasasa.ru")


    End Sub

    ''' <summary>
    ''' Maps the current TrackBar1.Value to a station through a run of independent If blocks, each
    ''' testing one exact position. The frequency text follows 87.50 MHz + Value × 0.10 MHz, so 8
    ''' gives 88.30, 118 gives 99.30 and 175 gives 105.00. A position with no block, such as 0 or 9,
    ''' leaves both labels and the loaded page unchanged. Because each block writes the same three
    ''' outputs from its own value alone, the order of the blocks does not change the result.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Every block sets these three outputs in this order: Label1 gets the frequency, Label2
        ' the station name, and decoder's browser the page.
        If (TrackBar1.Value = 8) Then
            Label1.Text = "88.30 MHz"
            Label2.Text = "Radio Dalmacija"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/dalmacija-split.html")
        End If
        If (TrackBar1.Value = 21) Then
            Label1.Text = "89.60 MHz"
            Label2.Text = "Radio Vladimirci"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/vladimirci.html")
        End If
        If (TrackBar1.Value = 34) Then
            Label1.Text = "90.90 MHz"
            Label2.Text = "Radio S3"
            decoder.WebBrowser1.Navigate("http://www.smedia.rs/stream/index/pingvin")
        End If
        If (TrackBar1.Value = 44) Then
            Label1.Text = "91.90 MHz"
            Label2.Text = "Radio Morava"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/morava-jagodina.html")
        End If
        If (TrackBar1.Value = 76) Then
            Label1.Text = "95.10 MHz"
            Label2.Text = "Radio B92"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/b92-beograd.html")
        End If
        If (TrackBar1.Value = 78) Then
            Label1.Text = "95.30 MHz"
            Label2.Text = "Radio Beograd I"
            decoder.WebBrowser1.Navigate("http://www.navidiku.eu/radio-stanice-uzivo/radio-beograd-1")
        End If
        If (TrackBar1.Value = 88) Then
            Label1.Text = "96.30 MHz"
            Label2.Text = "Radio S2"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/index-beograd.html")
        End If
        If (TrackBar1.Value = 94) Then
            Label1.Text = "96.90 MHz"
            Label2.Text = "Naxi Radio"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/naxi-beograd.html")
        End If
        ' 87.50 + 99 × 0.10 = 97.40 MHz, matching the text below.
        If (TrackBar1.Value = 99) Then
            Label1.Text = "97.40 MHz"
            Label2.Text = "OK Radio"
            decoder.WebBrowser1.Navigate("http://streema.com/radios/play/2903")
        End If
        If (TrackBar1.Value = 109) Then
            Label1.Text = "98.40 MHz"
            Label2.Text = "Radio BN"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/bn-bijeljina.html")
        End If
        If (TrackBar1.Value = 118) Then
            Label1.Text = "99.30 MHz"
            Label2.Text = "Radio AS"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/as-sabac.html")
        End If
        If (TrackBar1.Value = 139) Then
            Label1.Text = "101.40 MHz"
            Label2.Text = "Fokus Radio"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/fokus-beograd.html")
        End If
        If (TrackBar1.Value = 173) Then
            Label1.Text = "104.80 MHz"
            Label2.Text = "Radio S1"
            decoder.WebBrowser1.Navigate("http://www.smedia.rs/stream/index/radios")
        End If
        If (TrackBar1.Value = 175) Then
            Label1.Text = "105.00 MHz"
            Label2.Text = "Radio Brčko"
            decoder.WebBrowser1.Navigate("http://streema.com/radios/play/4085")
        End If
        If (TrackBar1.Value = 187) Then
            Label1.Text = "106.20 MHz"
            Label2.Text = "Radio Javor"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.net/radio-javor-ivanjica/")
        End If
        If (TrackBar1.Value = 193) Then
            Label1.Text = "106.80 MHz"
            Label2.Text = "Radio TopFM"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/top-fm-beograd.html")
        End If
        ' From here the positions are no longer in rising order; only the tested value decides
        ' which block runs.
        If (TrackBar1.Value = 2) Then
            Label1.Text = "87.70 MHz"
            Label2.Text = "Radio Nes"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/nes.htm")
        End If
        If (TrackBar1.Value = 7) Then
            Label1.Text = "88.20 MHz"
            Label2.Text = "Radio Vogošća"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/vogosca")
        End If
        If (TrackBar1.Value = 12) Then
            Label1.Text = "88.70 MHz"
            Label2.Text = "Radio RTRS"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/rtrs_radio")
        End If
        If (TrackBar1.Value = 24) Then
            Label1.Text = "89.90 MHz"
            Label2.Text = "ASK Radio"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/ask-ilidza-sarajevo.html")
        End If
        If (TrackBar1.Value = 27) Then
            Label1.Text = "90.20 MHz"
            Label2.Text = "Radio Sarajevo"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/sarajevo")
        End If
        If (TrackBar1.Value = 33) Then
            Label1.Text = "90.80 MHz"
            Label2.Text = "Antena Sarajevo"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/antena-sarajevo.html")
        End If
        If (TrackBar1.Value = 40) Then
            Label1.Text = "91.50 MHz"
            Label2.Text = "Kalman Radio"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/kalman-sarajevo.html")
        End If
        ' 87.50 + 186 × 0.10 = 106.10 MHz, one step below the block for 187.
        If (TrackBar1.Value = 186) Then
            Label1.Text = "106.10 MHz"
            Label2.Text = "Radio Kiss"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/kiss-lazarevac.html")
        End If
        If (TrackBar1.Value = 61) Then
            Label1.Text = "93.60 MHz"
            Label2.Text = "OSM Radio"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/osm")
        End If
        If (TrackBar1.Value = 86) Then
            Label1.Text = "96.10 MHz"
            Label2.Text = "Radiopostaja Mir Međugorje"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/mir-medugorje")
        End If
        If (TrackBar1.Value = 90) Then
            Label1.Text = "96.50 MHz"
            Label2.Text = "Radio BIR"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/bir")
        End If
        If (TrackBar1.Value = 100) Then
            Label1.Text = "97.50 MHz"
            Label2.Text = "RSG Radio"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/rsg")
        End If
        If (TrackBar1.Value = 106) Then
            Label1.Text = "98.10 MHz"
            Label2.Text = "Radio Herceg Bosne"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/herceg-bosne-mostar.html")
        End If
        If (TrackBar1.Value = 112) Then
            Label1.Text = "98.70 MHz"
            Label2.Text = "Radio M"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/m")
        End If
        If (TrackBar1.Value = 137) Then
            Label1.Text = "101.20 MHz"
            Label2.Text = "Radio Kameleon"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/kameleon")
        End If
        If (TrackBar1.Value = 153) Then
            Label1.Text = "102.80 MHz"
            Label2.Text = "Bobar Radio"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/bobar")
        End If
        If (TrackBar1.Value = 158) Then
            Label1.Text = "103.30 MHz"
            Label2.Text = "Radio Marija"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/marija")
        End If
        If (TrackBar1.Value = 174) Then
            Label1.Text = "104.90 MHz"
            Label2.Text = "Radio BA"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/ba-sarajevo.html")
        End If
        ' 194 is the highest position tested: 87.50 + 19.40 = 106.90 MHz.
        If (TrackBar1.Value = 194) Then
            Label1.Text = "106.90 MHz"
            Label2.Text = "Radio 8"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/8-sarajevo.html")
        End If
        If (TrackBar1.Value = 11) Then
            Label1.Text = "88.60 MHz"
            Label2.Text = "City Radio"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/city-velika-gorica.html")
        End If
        If (TrackBar1.Value = 8) Then
            Label1.Text = "88.30 MHz"
            Label2.Text = "Radio Dalmacija"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/dalmacija-split.html")
        End If
        ' Positions 2 and 3 differ by one slider step, which is 0.10 MHz on the displayed
        ' frequency.
        If (TrackBar1.Value = 3) Then
            Label1.Text = "87.80 MHz"
            Label2.Text = "HRT Prvi Program"
            decoder.WebBrowser1.Navigate("http://www.hrt.hr/streamf/PROGRAM1")
        End If
        If (TrackBar1.Value = 6) Then
            Label1.Text = "88.10 MHz"
            Label2.Text = "Radio Sljeme"
            decoder.WebBrowser1.Navigate("http://www.hrt.hr/streamf/SLJEME")
        End If
        If (TrackBar1.Value = 22) Then
            Label1.Text = "89.70 MHz"
            Label2.Text = "Antena Zagreb"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/hr/play/antena-zagreb")
        End If
        If (TrackBar1.Value = 28) Then
            Label1.Text = "90.30 MHz"
            Label2.Text = "Radio Martin"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/hr/play/martin")
        End If
        If (TrackBar1.Value = 30) Then
            Label1.Text = "90.50 MHz"
            Label2.Text = "HRT Drugi Program"
            decoder.WebBrowser1.Navigate("http://www.hrt.hr/streamf/PROGRAM2")
        End If
        If (TrackBar1.Value = 36) Then
            Label1.Text = "91.10 MHz"
            Label2.Text = "Otvoreni Radio"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/otvoreni-zagreb.html")
        End If
        If (TrackBar1.Value = 41) Then
            Label1.Text = "91.60 MHz"
            Label2.Text = "Radio Kaj"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/hr/play/kaj")
        End If
        ' This is the last block; if none matched, the method ends with nothing changed.
        If (TrackBar1.Value = 55) Then
            Label1.Text = "93.00 MHz"
            Label2.Text = "Radio Samobor"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/hr/play/samobor")
        End If

    End Sub

    ''' <summary>
    ''' Same address and same asynchronous load as Button2_Click.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        decoder.WebBrowser1.Navigate("www.stopasasa.ru")
    End Sub

    Private Sub TrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        ' Each click lowers the system volume by one step sized by Windows. wParam passes this
        ' window's Handle as the window the command came from. Handle is read fresh on each call,
        ' so the call still works after the handle is recreated.
        SendMessageW(Handle, WM_APPCOMMAND, Handle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Volume up takes the same path as Button8_Click, with command 10 in the high word.
        SendMessageW(Handle, WM_APPCOMMAND, Handle, New IntPtr(APPCOMMAND_VOLUME_UP))
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SendMessageW(Handle, WM_APPCOMMAND, Handle, New IntPtr(APPCOMMAND_VOLUME_MUTE))
    End Sub

    ''' <summary>
    ''' APPCOMMAND_VOLUME_MUTE toggles the system mute rather than setting it, so both branches send
    ''' the same command. Each change of the box, checked or cleared, flips the mute state once.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        If CheckBox1.Checked Then
            SendMessageW(Handle, WM_APPCOMMAND, Handle, New IntPtr(APPCOMMAND_VOLUME_MUTE))
        Else
            SendMessageW(Handle, WM_APPCOMMAND, Handle, New IntPtr(APPCOMMAND_VOLUME_MUTE))
        End If

    End Sub

    Private Sub IzadjiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IzadjiToolStripMenuItem.Click
        ' Closes this form. Close raises FormClosing first, so a handler there could still cancel
        ' it.
        Me.Close()
    End Sub

    Private Sub AžuriranjaProgramaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows the default instance of LOG1. Three menu handlers here do the same.
        LOG1.Show()

    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Hides the window from both the screen and the taskbar without closing it, so the form's
        ' state stays as it is. Nothing here touches decoder, so its loaded page is left alone.
        Me.ShowInTaskbar = False
        Me.Visible = False

    End Sub

    ''' <summary>
    ''' Sets ShowInTaskbar before Visible, then gives the tray icon ContextMenuStrip2, the menu used
    ''' while the window is shown. The hide handlers set ContextMenuStrip1, so visibility and the
    ''' tray menu must always be changed together.
    ''' </summary>
    Private Sub VratiSeUProgramToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ShowInTaskbar = True
        Me.Visible = True
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip2

    End Sub

    Private Sub Button7_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' In Windows Forms, changing ShowInTaskbar on a form that already has a handle recreates
        ' the window handle. This is why the volume handlers read Handle at call time instead of
        ' keeping it.
        Me.ShowInTaskbar = False
        Me.Visible = False
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1


    End Sub

    ''' <summary>
    ''' Same LOG1 instance as AžuriranjaProgramaToolStripMenuItem_Click.
    ''' </summary>
    Private Sub AžuriranjaProgramaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AžuriranjaProgramaToolStripMenuItem1.Click
        LOG1.Show()


    End Sub

    Private Sub SlušanjeUPozadiniToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SlušanjeUPozadiniToolStripMenuItem.Click
        ' Same steps as Button7_Click_2: hide the window and taskbar entry, then give the tray
        ' icon the menu for the hidden state.
        Me.ShowInTaskbar = False
        Me.Visible = False
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1

    End Sub

    Private Sub Button6_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows the default instance of UpdateForm; repeated calls reuse that one instance.
        UpdateForm.Show()
    End Sub

    Private Sub PomoćToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PomoćToolStripMenuItem1.Click
        ' Same target as PomoćToolStripMenuItem_Click.
        TabControl.Show()
    End Sub

    Private Sub IzadjiIzProgramaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IzadjiIzProgramaToolStripMenuItem.Click
        ' One of several exit items that all call Close on this form.
        Me.Close()
    End Sub

    Private Sub AžuriranjeProgramaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LOG1.Show()
    End Sub

    Private Sub IzadjiIzProgramaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IzadjiIzProgramaToolStripMenuItem1.Click
        ' Same as IzadjiIzProgramaToolStripMenuItem_Click.
        Me.Close()
    End Sub

    Private Sub IzadjiIzProgramaToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same as the other exit items.
        Me.Close()
    End Sub

    Private Sub RadioStaniceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Three handlers here show the same default instance of ViewStationsBosnia.
        ViewStationsBosnia.Show()
    End Sub

    Private Sub PrikažiRadioStaniceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same as RadioStaniceToolStripMenuItem_Click.
        ViewStationsBosnia.Show()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same as RadioStaniceToolStripMenuItem_Click.
        ViewStationsBosnia.Show()
    End Sub

    ''' <summary>
    ''' Hides the main window and taskbar entry and shows MiniWidget in its place. The tray menu
    ''' switches to ContextMenuStrip1, as on the other hide paths.
    ''' </summary>
    Private Sub MINIModToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MINIModToolStripMenuItem.Click
        Me.ShowInTaskbar = False
        Me.Visible = False
        MiniWidget.Show()
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1

    End Sub

    ''' <summary>
    ''' Tunes directly to position 8 without going through Button3_Click. It writes the same Label1,
    ''' Label2 and page that the block for 8 writes, then fills the detail labels. Label12 repeats
    ''' the frequency, Label7 gets a location in the form country(city), Label17 a genre word, and
    ''' Label19 and Label21 each get a rating text with a number. ToolStripMenuItem12_Click is
    ''' identical.
    ''' </summary>
    Private Sub RadioTunes80sToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label1.Text = "88.30 MHz"
        Label2.Text = "Radio Dalmacija"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/dalmacija-split.html")
        ' Setting Value in code raises ValueChanged but not Scroll. Here it comes after the labels
        ' and page, so an out-of-range value throws with Label1, Label2 and the page already
        ' changed but the detail labels not yet written.
        TrackBar1.Value = 8
        Label12.Text = "88.30 MHz"
        Label7.Text = "Hrvatska(Dubrovnik)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 4.2"
        Label21.Text = "Vrlo Dobar - 3.9"
    End Sub

    ''' <summary>
    ''' Position 21: 87.50 + 2.10 = 89.60 MHz. Value is set first, so an out-of-range value throws
    ''' before any label or page changes. ToolStripMenuItem13_Click does exactly the same.
    ''' </summary>
    Private Sub RadioVladimirciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TrackBar1.Value = 21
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
    ''' Position 34: 87.50 + 3.40 = 90.90 MHz. ToolStripMenuItem14_Click writes the same values.
    ''' </summary>
    Private Sub RadioPingvinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
    ''' Position 44 gives 91.90 MHz. ToolStripMenuItem15_Click is identical.
    ''' </summary>
    Private Sub RadioMoravaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
    ''' Position 76 gives 95.10 MHz. ToolStripMenuItem16_Click is identical.
    ''' </summary>
    Private Sub RadioB92ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
    ''' Position 78: 87.50 + 7.80 = 95.30 MHz. Page and name match the block for 78 in
    ''' Button3_Click.
    ''' </summary>
    Private Sub RadioBeogradIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
    ''' Position 88 gives 96.30 MHz. Page and name match the block for 88 in Button3_Click.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
    ''' Position 94 gives 96.90 MHz. Both ratings get the same text here.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
    ''' Position 99 gives 97.40 MHz. The page is the same one Button3_Click loads for 99.
    ''' </summary>
    Private Sub OKRadioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
    ''' Position 109: 87.50 + 10.90 = 98.40 MHz.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
    ''' Value 118 gives 99.30 MHz. The same station and page are in Button3_Click's block for
    ''' 118.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
    ''' Position 139: 87.50 + 13.90 = 101.40 MHz.
    ''' </summary>
    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
    ''' Position 173: 87.50 + 17.30 = 104.80 MHz.
    ''' </summary>
    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
    ''' Position 175: 87.50 + 17.50 = 105.00 MHz.
    ''' </summary>
    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
    ''' Position 187 gives 106.20 MHz. The page's address has a different form from most here, so a
    ''' change to it must be copied into the block for 187 in Button3_Click.
    ''' </summary>
    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
    ''' Position 193 is the highest any menu handler assigns. It sets the lower bound for
    ''' TrackBar1.Maximum: 87.50 + 19.30 = 106.80 MHz.
    ''' </summary>
    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
    ''' Same writes, in the same order, as RadioTunes80sToolStripMenuItem_Click for position 8.
    ''' </summary>
    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label1.Text = "88.30 MHz"
        Label2.Text = "Radio Dalmacija"
        decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/dalmacija-split.html")
        TrackBar1.Value = 8
        Label12.Text = "88.30 MHz"
        Label7.Text = "Hrvatska(Dubrovnik)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 4.2"
        Label21.Text = "Vrlo Dobar - 3.9"
    End Sub

    ''' <summary>
    ''' Restores the window with the same steps as VratiSeUProgramToolStripMenuItem_Click, including
    ''' the switch back to ContextMenuStrip2.
    ''' </summary>
    Private Sub ToolStripMenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem29.Click
        Me.ShowInTaskbar = True
        Me.Visible = True
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip2
    End Sub

    ''' <summary>
    ''' Same as the other exit items.
    ''' </summary>
    Private Sub IzadjiIzProgramaToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IzadjiIzProgramaToolStripMenuItem3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same steps as MINIModToolStripMenuItem_Click: hide, show MiniWidget, and set the tray menu
    ''' for the hidden state.
    ''' </summary>
    Private Sub ToolStripMenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem30.Click
        Me.ShowInTaskbar = False
        Me.Visible = False
        MiniWidget.Show()
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
    End Sub

    ''' <summary>
    ''' Duplicate of RadioVladimirciToolStripMenuItem_Click for position 21.
    ''' </summary>
    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TrackBar1.Value = 21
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
    ''' Duplicate of RadioPingvinToolStripMenuItem_Click for position 34.
    ''' </summary>
    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
    ''' Duplicate of RadioMoravaToolStripMenuItem_Click for position 44.
    ''' </summary>
    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
    ''' Duplicate of RadioB92ToolStripMenuItem_Click for position 76. Changing a station here means
    ''' changing its twin and Button3_Click's block as well.
    ''' </summary>
    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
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


End Class
