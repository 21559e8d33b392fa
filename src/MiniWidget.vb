' Provides a compact remote for the radio player: it tunes stations, changes the system volume and
' moves between itself and the main window Form1. The tuning button reads the position of Form1's
' TrackBar1 dial. When that position is a known station, it writes the frequency and name into
' this form's two labels and points decoder's WebBrowser1 at that station's page, so decoder does
' the actual playback. The volume buttons and the mute box send Windows WM_APPCOMMAND messages to
' this form's own window handle. The tray buttons swap which of Form1's two context menus the
' shared NotifyIcon1 shows, so the menu matches whichever window is in use.
Imports System.Runtime.InteropServices
Public Class MiniWidget

    ''' <summary>
    ''' Sets DialogResult to OK before closing, so a caller that opened this form with ShowDialog
    ''' gets OK back.
    ''' </summary>
    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same as the OK handler, but the caller gets Cancel back.
    ''' </summary>
    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub MiniWidget_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The labels are copied once, when the form loads. Later, Form1's dial and station menu
        ' items write them as they tune.
        Label1.Text = Form1.Label1.Text
        Label2.Text = Form1.Label2.Text

      
    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the station list form without blocking, so this remote stays usable while the list is
    ''' open.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ViewStationsBosnia.Show()
    End Sub

    ''' <summary>
    ''' Lowers the system volume by one step. Windows passes an unhandled WM_APPCOMMAND up to the
    ''' shell, which acts on the volume command.
    ''' </summary>
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        Dim hwnd As IntPtr = Me.Handle
        ' APPCOMMAND values are carried in the high word of lParam, which is why the constants
        ' below are already shifted by 16 bits.
        Dim appCommand As IntPtr = New IntPtr(APPCOMMAND_VOLUME_DOWN)
        SendMessageW(hwnd, WM_APPCOMMAND, hwnd, appCommand)
    End Sub

    ''' <summary>
    ''' Raises the system volume by one step, the same way the volume-down button lowers it.
    ''' </summary>
    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click

        Dim hwnd As IntPtr = Me.Handle
        Dim appCommand As IntPtr = New IntPtr(APPCOMMAND_VOLUME_UP)
        SendMessageW(hwnd, WM_APPCOMMAND, hwnd, appCommand)

    End Sub
    ''' <summary>
    ''' The mute command toggles the current mute state and does not set it, so checking and
    ''' unchecking both send the same message. If the box falls out of step with the real mute
    ''' state, for example after a mute from the keyboard, its tick no longer matches what is heard.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Dim hwnd As IntPtr = Me.Handle
            Dim appCommand As IntPtr = New IntPtr(APPCOMMAND_VOLUME_MUTE)
            SendMessageW(hwnd, WM_APPCOMMAND, hwnd, appCommand)
        Else
            Dim hwnd As IntPtr = Me.Handle
            Dim appCommand As IntPtr = New IntPtr(APPCOMMAND_VOLUME_MUTE)
            SendMessageW(hwnd, WM_APPCOMMAND, hwnd, appCommand)
        End If
    End Sub

    Private Declare Function GetAsyncKeyState Lib "user32" (ByVal vKey As Long) As Integer
    ''' <summary>
    ''' Declared Shared and Public, so other code can send window messages through this form's
    ''' declaration without an instance.
    ''' </summary>
    <DllImport("user32.dll")>
    Public Shared Function SendMessageW(ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    End Function
    Private Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" (ByVal lpstrCommand As String, ByVal lpstrReturnString As String, _
  ByVal uReturnLength As Integer, ByVal hwndCallback As Integer) As Integer
    ''' <summary>
    ''' WM_APPCOMMAND takes the window handle in wParam and the command in lParam. With these
    ''' constants, each volume handler here sends one message per click.
    ''' </summary>
    Const WM_APPCOMMAND As Integer = &H319
    Const APPCOMMAND_VOLUME_MUTE As Integer = &H80000
    Const APPCOMMAND_VOLUME_UP As Integer = &HA0000
    Const APPCOMMAND_VOLUME_DOWN As Integer = &H90000

    ''' <summary>
    ''' Tunes to whichever station matches the current position of Form1's dial. Every If runs in
    ''' turn, because none is an ElseIf. A position with no station leaves the labels and the
    ''' browser page as they were.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' The frequency shown follows 87.50 MHz plus 0.10 MHz per dial step. For example, position
        ' 8 gives 87.50 + 0.80 = 88.30 MHz, and position 76 gives 95.10 MHz.
        If Form1.TrackBar1.Value = 8 Then
            Label1.Text = "88.30 MHz"
            Label2.Text = "Radio Dalmacija"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/dalmacija-split.html")
        End If
        If Form1.TrackBar1.Value = 21 Then
            Label1.Text = "89.60 MHz"
            Label2.Text = "Radio Vladimirci"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/vladimirci.html")
        End If
        If Form1.TrackBar1.Value = 34 Then
            Label1.Text = "90.90 MHz"
            Label2.Text = "Radio S3"
            decoder.WebBrowser1.Navigate("http://www.smedia.rs/stream/index/pingvin")
        End If
        If Form1.TrackBar1.Value = 44 Then
            Label1.Text = "91.90 MHz"
            Label2.Text = "Radio Morava"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/morava-jagodina.html")
        End If
        If Form1.TrackBar1.Value = 76 Then
            Label1.Text = "95.10 MHz"
            Label2.Text = "Radio B92"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/b92-beograd.html")
        End If
        If Form1.TrackBar1.Value = 78 Then
            Label1.Text = "95.30 MHz"
            Label2.Text = "Radio Beograd I"
            decoder.WebBrowser1.Navigate("http://www.navidiku.eu/radio-stanice-uzivo/radio-beograd-1")
        End If
        If Form1.TrackBar1.Value = 88 Then
            Label1.Text = "96.30 MHz"
            Label2.Text = "Radio S2"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/index-beograd.html")
        End If
        If Form1.TrackBar1.Value = 94 Then
            Label1.Text = "96.90 MHz"
            Label2.Text = "Naxi Radio"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/naxi-beograd.html")
        End If
        If Form1.TrackBar1.Value = 99 Then
            Label1.Text = "97.40 MHz"
            Label2.Text = "OK Radio"
            decoder.WebBrowser1.Navigate("http://streema.com/radios/play/2903")
        End If
        If Form1.TrackBar1.Value = 109 Then
            Label1.Text = "98.40 MHz"
            Label2.Text = "Radio BN"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/bn-bijeljina.html")
        End If
        If Form1.TrackBar1.Value = 118 Then
            Label1.Text = "99.30 MHz"
            Label2.Text = "Radio AS"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/as-sabac.html")
        End If
        If Form1.TrackBar1.Value = 139 Then
            Label1.Text = "101.40 MHz"
            Label2.Text = "Fokus Radio"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/fokus-beograd.html")
        End If
        If Form1.TrackBar1.Value = 173 Then
            Label1.Text = "104.80 MHz"
            Label2.Text = "Radio S1"
            decoder.WebBrowser1.Navigate("http://www.smedia.rs/stream/index/radios")
        End If
        If Form1.TrackBar1.Value = 175 Then
            Label1.Text = "105.00 MHz"
            Label2.Text = "Radio Brčko"
            decoder.WebBrowser1.Navigate("http://streema.com/radios/play/4085")
        End If
        If Form1.TrackBar1.Value = 187 Then
            Label1.Text = "106.20 MHz"
            Label2.Text = "Radio Javor"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.net/radio-javor-ivanjica/")
        End If
        If Form1.TrackBar1.Value = 193 Then
            Label1.Text = "106.80 MHz"
            Label2.Text = "Radio TopFM"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/top-fm-beograd.html")
        End If
        ' The checks are not sorted by dial position, so look for a value anywhere in the list
        ' before adding a station. A position matched twice gets both blocks run, and the later
        ' block's labels and page win.
        If Form1.TrackBar1.Value = 2 Then
            Label1.Text = "87.70 MHz"
            Label2.Text = "Radio Nes"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/nes.htm")
        End If
        If Form1.TrackBar1.Value = 7 Then
            Label1.Text = "88.20 MHz"
            Label2.Text = "Radio Vogošća"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/vogosca")
        End If
        If Form1.TrackBar1.Value = 12 Then
            Label1.Text = "88.70 MHz"
            Label2.Text = "Radio RTRS"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/rtrs_radio")
        End If
        If Form1.TrackBar1.Value = 24 Then
            Label1.Text = "89.90 MHz"
            Label2.Text = "ASK Radio"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/ask-ilidza-sarajevo.html")
        End If
        If Form1.TrackBar1.Value = 27 Then
            Label1.Text = "90.20 MHz"
            Label2.Text = "Radio Sarajevo"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/sarajevo")
        End If
        If Form1.TrackBar1.Value = 33 Then
            Label1.Text = "90.80 MHz"
            Label2.Text = "Antena Sarajevo"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/antena-sarajevo.html")
        End If
        If Form1.TrackBar1.Value = 40 Then
            Label1.Text = "91.50 MHz"
            Label2.Text = "Kalman Radio"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/kalman-sarajevo.html")
        End If
        If Form1.TrackBar1.Value = 186 Then
            Label1.Text = "106.10 MHz"
            Label2.Text = "Radio Kiss"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/kiss-lazarevac.html")
        End If
        If Form1.TrackBar1.Value = 61 Then
            Label1.Text = "93.60 MHz"
            Label2.Text = "OSM Radio"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/osm")
        End If
        If Form1.TrackBar1.Value = 86 Then
            Label1.Text = "96.10 MHz"
            Label2.Text = "Radiopostaja Mir Međugorje"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/mir-medugorje")
        End If
        If Form1.TrackBar1.Value = 90 Then
            Label1.Text = "96.50 MHz"
            Label2.Text = "Radio BIR"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/bir")
        End If
        If Form1.TrackBar1.Value = 100 Then
            Label1.Text = "97.50 MHz"
            Label2.Text = "RSG Radio"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/rsg")
        End If
        If Form1.TrackBar1.Value = 106 Then
            Label1.Text = "98.10 MHz"
            Label2.Text = "Radio Herceg Bosne"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/herceg-bosne-mostar.html")
        End If
        If Form1.TrackBar1.Value = 112 Then
            Label1.Text = "98.70 MHz"
            Label2.Text = "Radio M"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/m")
        End If
        If Form1.TrackBar1.Value = 137 Then
            Label1.Text = "101.20 MHz"
            Label2.Text = "Radio Kameleon"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/kameleon")
        End If
        If Form1.TrackBar1.Value = 153 Then
            Label1.Text = "102.80 MHz"
            Label2.Text = "Bobar Radio"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/bobar")
        End If
        If Form1.TrackBar1.Value = 158 Then
            Label1.Text = "103.30 MHz"
            Label2.Text = "Radio Marija"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/ba/play/marija")
        End If
        If Form1.TrackBar1.Value = 174 Then
            Label1.Text = "104.90 MHz"
            Label2.Text = "Radio BA"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/ba-sarajevo.html")
        End If
        If Form1.TrackBar1.Value = 194 Then
            Label1.Text = "106.90 MHz"
            Label2.Text = "Radio 8"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/8-sarajevo.html")
        End If
        If Form1.TrackBar1.Value = 11 Then
            Label1.Text = "88.60 MHz"
            Label2.Text = "City Radio"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/city-velika-gorica.html")
        End If
        If Form1.TrackBar1.Value = 8 Then
            Label1.Text = "88.30 MHz"
            Label2.Text = "Radio Dalmacija"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/dalmacija-split.html")
        End If
        ' Positions 3, 6 and 30 navigate straight to stream addresses, not station pages. The
        ' browser control has to handle those addresses itself for playback to start.
        If Form1.TrackBar1.Value = 3 Then
            Label1.Text = "87.80 MHz"
            Label2.Text = "HRT Prvi Program"
            decoder.WebBrowser1.Navigate("http://www.hrt.hr/streamf/PROGRAM1")
        End If
        If Form1.TrackBar1.Value = 6 Then
            Label1.Text = "88.10 MHz"
            Label2.Text = "Radio Sljeme"
            decoder.WebBrowser1.Navigate("http://www.hrt.hr/streamf/SLJEME")
        End If
        If Form1.TrackBar1.Value = 22 Then
            Label1.Text = "89.70 MHz"
            Label2.Text = "Antena Zagreb"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/hr/play/antena-zagreb")
        End If
        If Form1.TrackBar1.Value = 28 Then
            Label1.Text = "90.30 MHz"
            Label2.Text = "Radio Martin"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/hr/play/martin")
        End If
        If Form1.TrackBar1.Value = 30 Then
            Label1.Text = "90.50 MHz"
            Label2.Text = "HRT Drugi Program"
            decoder.WebBrowser1.Navigate("http://www.hrt.hr/streamf/PROGRAM2")
        End If
        If Form1.TrackBar1.Value = 36 Then
            Label1.Text = "91.10 MHz"
            Label2.Text = "Otvoreni Radio"
            decoder.WebBrowser1.Navigate("http://www.uzivoradio.com/otvoreni-zagreb.html")
        End If
        If Form1.TrackBar1.Value = 41 Then
            Label1.Text = "91.60 MHz"
            Label2.Text = "Radio Kaj"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/hr/play/kaj")
        End If
        If Form1.TrackBar1.Value = 55 Then
            Label1.Text = "93.00 MHz"
            Label2.Text = "Radio Samobor"
            decoder.WebBrowser1.Navigate("http://radiomap.eu/hr/play/samobor")
        End If
    End Sub

    ''' <summary>
    ''' Replaces whatever station page decoder's browser holds with one fixed address, so the
    ''' previous station's page is unloaded.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        decoder.WebBrowser1.Navigate("www.quiet-player.example")
    End Sub

    ''' <summary>
    ''' Does exactly the same as Button4, so changing either one's address without the other makes
    ''' the two buttons act differently.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        decoder.WebBrowser1.Navigate("www.quiet-player.example")
    End Sub

    ''' <summary>
    ''' Hides this remote without closing it, leaving only the tray icon. The form keeps its state,
    ''' so showing it again restores its labels and mute box as they were.
    ''' </summary>
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Me.ShowInTaskbar = False
        Me.Visible = False
        ' Gives the tray icon ContextMenuStrip1 while the remote is hidden. Whatever that menu
        ' offers is then the way back from the tray.
        Form1.NotifyIcon1.ContextMenuStrip = Form1.ContextMenuStrip1

    End Sub

    ''' <summary>
    ''' Switches back from the remote to the full main window.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        ' The menu is swapped before this form closes, so the tray icon never offers the remote's
        ' menu once the remote has gone.
        Form1.NotifyIcon1.ContextMenuStrip = Form1.ContextMenuStrip2
        ' Closing first and then showing Form1 works because Form1 is used through its default
        ' instance and is a separate window. If this form is the application's main form, closing
        ' it could end the program before Form1 appears.
        Me.Close()
        Form1.Show()
        Form1.ShowInTaskbar = True
        Form1.Visible = True
    End Sub
End Class
