' This is the main window of a radio player. At startup it reads a plain-text configuration and an
' optional line-indexed language pack, then sends buttons, tray menus and keyboard shortcuts to
' the default instances of other forms. Playback runs through WebBrowser1 on the decoder form, so
' play, stop and resume all come down to navigating that browser. SaveURL holds the last address
' seen before a stop. Tray mode hides the window and swaps the NotifyIcon's context menu, and
' closing the window ends the whole process.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' The tray icon's ContextMenuStrip is swapped by the handlers below: ContextMenuStrip1 after
    ''' the window is hidden, ContextMenuStrip2 after it is shown again.
    ''' </summary>
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SlušanjeUPozadiniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IzadjiIzProgramaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PodešavanjaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PomoćToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IzadjiIzProgramaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IzadjiIzProgramaToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents SlušanjeUPozadiniToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button

    ''' <summary>
    ''' The app-command code sits in the high word of lParam, so each constant is the command
    ''' shifted left 16 bits: mute is 8 × 65536 = &amp;H80000, volume down is 9 × 65536 =
    ''' &amp;H90000, volume up is 10 × 65536 = &amp;HA0000.
    ''' </summary>
    Private Const APPCOMMAND_VOLUME_MUTE As Integer = &H80000
    Private Const APPCOMMAND_VOLUME_UP As Integer = &HA0000
    Private Const APPCOMMAND_VOLUME_DOWN As Integer = &H90000
    ''' <summary>
    ''' This is the window message number that the volume handlers send together with the constants
    ''' above.
    ''' </summary>
    Private Const WM_APPCOMMAND As Integer = &H319

#Region "HotKeys"

    ''' <summary>
    ''' ProcessCmdKey runs before the focused control sees a key, so returning True swallows that
    ''' key for the whole form, text boxes included. Keys that match nothing go on to the base
    ''' class. Matching uses msg.WParam, the bare virtual-key code, rather than keyData, so
    ''' modifiers are ignored: Ctrl+S or Shift+S acts exactly like S.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' F1 hands the help address to the shell, which opens it with the default handler, and the
        ' key is consumed.
        If msg.WParam.ToInt32 = Keys.F1 Then

            Process.Start("http://www.player-help.example/how-to-play-radio-stations.html")

            Return True
        ElseIf msg.WParam.ToInt32 = Keys.D0 + 1 Then
            decoder.WebBrowser1.Stop()
            Button10.PerformClick()
            Return True
        ElseIf msg.WParam.ToInt32 = Keys.D0 + 2 Then
            decoder.WebBrowser1.Stop()
            Button11.PerformClick()
            Return True
        ElseIf msg.WParam.ToInt32 = Keys.D0 + 3 Then
            decoder.WebBrowser1.Stop()
            Button12.PerformClick()
            Return True
        ElseIf msg.WParam.ToInt32 = Keys.D0 + 4 Then
            decoder.WebBrowser1.Stop()
            Button15.PerformClick()
            Return True
        ElseIf msg.WParam.ToInt32 = Keys.D0 + 5 Then
            decoder.WebBrowser1.Stop()
            Button16.PerformClick()
            Return True
        ElseIf msg.WParam.ToInt32 = Keys.D0 + 6 Then
            decoder.WebBrowser1.Stop()
            Button17.PerformClick()
            Return True
        ElseIf msg.WParam.ToInt32 = Keys.D0 + 7 Then
            decoder.WebBrowser1.Stop()
            Button5.PerformClick()
            Return True
        ElseIf msg.WParam.ToInt32 = Keys.D0 + 8 Then
            decoder.WebBrowser1.Stop()
            Button19.PerformClick()
            Return True
        ElseIf msg.WParam.ToInt32 = Keys.D0 + 9 Then
            decoder.WebBrowser1.Stop()
            Button18.PerformClick()
            Return True
        ElseIf msg.WParam.ToInt32 = Keys.F Then
            ' F brings up the shared Favorites default instance; if it is already open, the same
            ' window is reused.
            Favorites.Show()
            Return True
        ElseIf msg.WParam.ToInt32 = Keys.S Then
            If decoder.WebBrowser1.Url IsNot Nothing Then SaveURL.Text = decoder.WebBrowser1.Url.ToString
            decoder.WebBrowser1.Navigate("www.stop-page.example")
            Return True
        ElseIf msg.WParam.ToInt32 = Keys.P Then
            decoder.WebBrowser1.Navigate(SaveURL.Text)
            Return True

        Else
            Return MyBase.ProcessCmdKey(msg, keyData)
        End If
    End Function
    ''' <summary>
    ''' This is the Win32 SendMessageW import. It is synchronous and returns only after the target
    ''' window has processed the message.
    ''' </summary>
    <DllImport("user32.dll")> Public Shared Function SendMessageW(ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    End Function

#End Region


    ''' <summary>
    ''' The tray icon is hidden first because Environment.Exit ends the process at once, and a
    ''' still-visible icon can linger in the notification area. Exit code 1 ends every other form
    ''' too, and the rest of the closing sequence never runs. As a result, every handler below that
    ''' calls Me.Close ends the application.
    ''' </summary>
    Private Sub MeClose(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        NotifyIcon1.Visible = False
        Environment.Exit(1)
    End Sub
    ''' <summary>
    ''' Steps run in this order: read the configuration, seed SaveURL, check the network, pick the
    ''' theme, open InitialForm through Button14, apply language-pack captions, and finally call
    ''' AssociateExtensionForm.Main().
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Despite its extension, the file is read as plain text. When it is missing, RichTextBox1
        ' keeps whatever text it already holds.
        Dim installfile As String = My.Application.Info.DirectoryPath + "\Configuration.dll"
        Dim Reader As StreamReader
        If File.Exists(installfile) Then
            Reader = New StreamReader(installfile)
            RichTextBox1.Text = Reader.ReadToEnd
            Reader.Close()
        Else
        End If
        ' Seeding SaveURL here means a resume pressed before any stop lands on the stop page.
        SaveURL.Text = "www.stop-page.example"
        ' The network is checked only when the configuration text is empty. If it is empty and the
        ' machine is offline, a modal message appears and the process exits, so nothing later in
        ' Load runs. When a configuration exists, startup goes on without any network check.
        If RichTextBox1.Text = "" Then
            If My.Computer.Network.IsAvailable = False Then
                MailForm_Sucess.PictureBox1.BackgroundImage = My.Resources.Alarm_Error_icon
                MailForm_Sucess.Text = "No internet connection"
                MailForm_Sucess.Label1.Text = "No internet connection"
                MailForm_Sucess.ShowDialog()
                Environment.Exit(1)
            End If
        End If

        ' Line index 12, the thirteenth line of the configuration, selects the theme as
        ' "SelectedTheme == N" with N from 0 to 6. Any other text keeps the designer background.
        ' With fewer than 13 lines, including an empty configuration on a machine with network,
        ' the designer background stays.
        If RichTextBox1.Lines.Length > 12 Then
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 0" Then
                Me.BackgroundImage = My.Resources.Background
            End If

            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 1" Then
                Me.BackgroundImage = My.Resources.Background1
            End If

            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 2" Then
                Me.BackgroundImage = My.Resources.Background2
            End If
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 3" Then
                Me.BackgroundImage = My.Resources.Background3
            End If
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 4" Then
                Me.BackgroundImage = My.Resources.Background4
            End If
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 5" Then
                Me.BackgroundImage = My.Resources.Background5
            End If
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 6" Then
                Me.BackgroundImage = My.Resources.Background6
            End If
        End If
        ' This runs after the theme, so the background is already set when InitialForm appears and
        ' its Button1 is clicked.
        Button14.PerformClick()
        ' The language pack is plain text addressed by line index, split through
        ' RichTextBox.Lines. This block reads indices 139 to 165 (140 and 151 are never read), so
        ' a pack with fewer than 166 lines makes one of these index reads throw out of Load.
        Dim LangPackFile As String = My.Application.Info.DirectoryPath + "\Lang.lmg"
        If File.Exists(LangPackFile) Then
            Dim Reader1 As StreamReader
            Dim LanguageText As New RichTextBox
            Reader1 = New StreamReader(LangPackFile)
            LanguageText.Text = Reader1.ReadToEnd
            Reader1.Close()
            Me.Text = LanguageText.Lines(139)
            GroupBox1.Text = LanguageText.Lines(141)
            GroupBox5.Text = LanguageText.Lines(142)
            Label5.Text = LanguageText.Lines(143)
            Label4.Text = LanguageText.Lines(144)
            Label8.Text = LanguageText.Lines(145)
            Label6.Text = LanguageText.Lines(146)
            Label16.Text = LanguageText.Lines(147)
            Label18.Text = LanguageText.Lines(148)
            Label20.Text = LanguageText.Lines(149)
            LinkLabel1.Text = LanguageText.Lines(150)
            ' Indices 152 to 164 caption the first menu set. The two sets below reuse 155 to 164
            ' for the same items, so one pack line translates every copy of an item. Only
            ' ToolStripMenuItem29 uses index 165.
            ProgramToolStripMenuItem.Text = LanguageText.Lines(152)
            PodešavanjaToolStripMenuItem1.Text = LanguageText.Lines(153)
            PomoćToolStripMenuItem1.Text = LanguageText.Lines(154)
            PlayRadioStationToolStripMenuItem.Text = LanguageText.Lines(155)
            StopRadioStationToolStripMenuItem.Text = LanguageText.Lines(156)
            OpenStreamFileToolStripMenuItem.Text = LanguageText.Lines(157)
            SlušanjeUPozadiniToolStripMenuItem1.Text = LanguageText.Lines(158)
            FavoritiToolStripMenuItem1.Text = LanguageText.Lines(159)
            RadioStationsToolStripMenuItem.Text = LanguageText.Lines(160)
            IncreaseVolumeToolStripMenuItem.Text = LanguageText.Lines(161)
            DecreaseVolumeToolStripMenuItem.Text = LanguageText.Lines(162)
            ReportRadioStationIsntWorkingToolStripMenuItem.Text = LanguageText.Lines(163)
            IzadjiIzProgramaToolStripMenuItem.Text = LanguageText.Lines(164)

            PlayRadioStationToolStripMenuItem2.Text = LanguageText.Lines(155)
            StopRadioStationToolStripMenuItem2.Text = LanguageText.Lines(156)
            OpenStreamFileToolStripMenuItem2.Text = LanguageText.Lines(157)
            ToolStripMenuItem29.Text = LanguageText.Lines(165)
            FavoritesToolStripMenuItem1.Text = LanguageText.Lines(159)
            RadioStationsToolStripMenuItem2.Text = LanguageText.Lines(160)
            IncreaseVolumeToolStripMenuItem2.Text = LanguageText.Lines(161)
            DecreaseVolumeToolStripMenuItem2.Text = LanguageText.Lines(162)
            ReportRadioStationIsntWorkingToolStripMenuItem2.Text = LanguageText.Lines(163)
            IzadjiIzProgramaToolStripMenuItem3.Text = LanguageText.Lines(164)

            PlayRadioStationToolStripMenuItem1.Text = LanguageText.Lines(155)
            StopRadioStationToolStripMenuItem1.Text = LanguageText.Lines(156)
            OpenStreamFileToolStripMenuItem1.Text = LanguageText.Lines(157)
            SlušanjeUPozadiniToolStripMenuItem.Text = LanguageText.Lines(158)
            FavoritesToolStripMenuItem.Text = LanguageText.Lines(159)
            RadioStationsToolStripMenuItem1.Text = LanguageText.Lines(160)
            IncreaseVolumeToolStripMenuItem1.Text = LanguageText.Lines(161)
            DecreaseVolumeToolStripMenuItem1.Text = LanguageText.Lines(162)
            ReportRadioStationIsntWorkingToolStripMenuItem1.Text = LanguageText.Lines(163)
            IzadjiIzProgramaToolStripMenuItem1.Text = LanguageText.Lines(164)
        Else
        End If
        ' This runs on every start, after all captions are set, including when no language pack
        ' exists.
        AssociateExtensionForm.Main()
    End Sub

    ''' <summary>
    ''' Show on the default instance reuses an open Favorites window instead of creating a second
    ''' one.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Favorites.Show()
    End Sub
    Private Sub PomoćToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PomoćToolStripMenuItem.Click
        TabControl.Show()
    End Sub
    ''' <summary>
    ''' Button2 does the same stop as the S shortcut: remember the current address, then move to the
    ''' stop page.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If decoder.WebBrowser1.Url IsNot Nothing Then SaveURL.Text = decoder.WebBrowser1.Url.ToString
        decoder.WebBrowser1.Navigate("www.stop-page.example")
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' The message goes to this form's own window, with wParam carrying the form's handle as
        ' the source of the command. The result is ignored.
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' This is the same call as volume down, with command 10 in the high word of lParam.
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_UP))
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_MUTE))
    End Sub
    Private Sub IzadjiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IzadjiToolStripMenuItem.Click
        Me.Close()
    End Sub
    Private Sub AžuriranjaProgramaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck.Show()
    End Sub
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ShowInTaskbar = False
        Me.Visible = False
    End Sub
    Private Sub VratiSeUProgramToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ShowInTaskbar = True
        Me.Visible = True
        NotifyIcon1.ContextMenuStrip = ContextMenuStrip2
    End Sub
    ''' <summary>
    ''' Hiding the window leaves ShowInTaskbar unchanged. The tray right-click menu becomes
    ''' ContextMenuStrip1 until ToolStripMenuItem29_Click restores both the window and
    ''' ContextMenuStrip2.
    ''' </summary>
    Private Sub Button7_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.Visible = False
        NotifyIcon1.ContextMenuStrip = ContextMenuStrip1
    End Sub
    Private Sub AžuriranjaProgramaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AžuriranjaProgramaToolStripMenuItem1.Click
        UpdateCheck.Show()
    End Sub
    ''' <summary>
    ''' This menu entry does the same tray switch as Button7.
    ''' </summary>
    Private Sub SlušanjeUPozadiniToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SlušanjeUPozadiniToolStripMenuItem.Click
        Me.Visible = False
        NotifyIcon1.ContextMenuStrip = ContextMenuStrip1
    End Sub
    Private Sub Button6_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateForm.Show()
    End Sub
    Private Sub PomoćToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PomoćToolStripMenuItem1.Click
        TabControl.Show()
    End Sub
    ''' <summary>
    ''' Like the other exit entries, this goes through Close, so MeClose ends the process.
    ''' </summary>
    Private Sub IzadjiIzProgramaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IzadjiIzProgramaToolStripMenuItem.Click
        Me.Close()
    End Sub
    Private Sub AžuriranjeProgramaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck.Show()
    End Sub
    Private Sub IzadjiIzProgramaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IzadjiIzProgramaToolStripMenuItem1.Click
        Me.Close()
    End Sub
    Private Sub IzadjiIzProgramaToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Private Sub RadioStaniceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ViewStationsBosnia.Show()
    End Sub
    Private Sub PrikažiRadioStaniceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ViewStationsBosnia.Show()
    End Sub
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ViewStationsBosnia.Show()
    End Sub
    Private Sub MINIModToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ShowInTaskbar = False
        Me.Visible = False
        NotifyIcon1.ContextMenuStrip = ContextMenuStrip1
    End Sub
    ''' <summary>
    ''' This restores visibility and the shown-state tray menu but does not touch ShowInTaskbar, so
    ''' a window hidden with ShowInTaskbar cleared comes back without a taskbar button.
    ''' </summary>
    Private Sub ToolStripMenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem29.Click
        Me.Visible = True
        NotifyIcon1.ContextMenuStrip = ContextMenuStrip2
    End Sub
    Private Sub IzadjiIzProgramaToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IzadjiIzProgramaToolStripMenuItem3.Click
        Me.Close()

    End Sub
    Private Sub ToolStripMenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ShowInTaskbar = False
        Me.Visible = False
        NotifyIcon1.ContextMenuStrip = ContextMenuStrip1
    End Sub

    Private Sub Button6_Click_4(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ShowInTaskbar = False
        Me.Visible = False
        NotifyIcon1.ContextMenuStrip = ContextMenuStrip1
    End Sub

    Private Sub PodešavanjaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PodešavanjaToolStripMenuItem1.Click
        SettingsForm.Show()
    End Sub


    Private Sub Button13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        InitialForm.Show()
    End Sub
    ''' <summary>
    ''' InitialForm is shown before its Button1 is clicked. Button.PerformClick raises Click only
    ''' when the button can be selected (visible and enabled), and showing the form first makes that
    ''' possible.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        InitialForm.Show()
        InitialForm.Button1.PerformClick()
    End Sub

    Private Sub RadioTunes80sToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MsgBox("OK")
    End Sub

    ''' <summary>
    ''' The configuration is read again. Unlike Load, a missing file clears RichTextBox1 explicitly,
    ''' so a deleted file counts as empty and InitialError opens modally.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Dim installfile As String = My.Application.Info.DirectoryPath + "\Configuration.dll"
        Dim Reader As StreamReader
        If File.Exists(installfile) Then
            Reader = New StreamReader(installfile)
            RichTextBox1.Text = Reader.ReadToEnd
            Reader.Close()
        Else
            RichTextBox1.Text = ""
        End If
        If RichTextBox1.Text = "" Then
            InitialError.ShowDialog()
        End If
    End Sub
    Private Sub FavoritiToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Favorites.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim OFD As New OpenFileDialog
        Dim LangPackFile As String = My.Application.Info.DirectoryPath + "\Lang.lmg"
        If File.Exists(LangPackFile) Then
            Dim Reader1 As StreamReader
            Dim LanguageText As New RichTextBox
            Reader1 = New StreamReader(LangPackFile)
            LanguageText.Text = Reader1.ReadToEnd
            Reader1.Close()
            OFD.Title = LanguageText.Lines(226)
            OFD.Filter = LanguageText.Lines(227)
        Else
            OFD.Title = "Select Stream File"
            OFD.Filter = "QuameRix Stream files (*.msf)|*.msf"
        End If
        OFD.FilterIndex = 1
        ' The dialog result is not checked. On cancel FileName is empty, File.Exists returns False
        ' and nothing loads, but TextBox1 has already been cleared.
        OFD.ShowDialog()
        TextBox1.Text = OFD.FileName
        Dim StreamFile As String = TextBox1.Text
        If File.Exists(StreamFile) Then
            Dim Reader As StreamReader
            Reader = New StreamReader(StreamFile)
            RichTextBox2.Text = Reader.ReadToEnd
            Reader.Close()
            If RichTextBox2.Lines.Length < 9 OrElse RichTextBox2.Lines(8).ToString = "" Then
                MsgBox("Invalid stream file")
                Exit Sub
            End If
            ' An empty first line gets a generic caption instead of a blank title.
            If RichTextBox2.Lines(0).ToString = "" Then
                Label2.Text = "QuameRix Compatible Stream File"
            Else
                Label2.Text = RichTextBox2.Lines(0).ToString
            End If
            Label12.Text = RichTextBox2.Lines(1).ToString
            Label17.Text = RichTextBox2.Lines(2).ToString
            Label11.Text = RichTextBox2.Lines(3).ToString
            Label19.Text = RichTextBox2.Lines(4).ToString
            Label7.Text = RichTextBox2.Lines(5).ToString
            Label21.Text = RichTextBox2.Lines(6).ToString
            ' Navigating the decoder browser to the address starts playback and replaces the
            ' previous page. SaveURL is not updated here; only a stop writes it.
            decoder.WebBrowser1.Navigate(RichTextBox2.Lines(8).ToString)


        Else
        End If
    End Sub
    ''' <summary>
    ''' Every station-list entry point shows the same ViewStationsBosnia default instance.
    ''' </summary>
    Private Sub RadioStationsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioStationsToolStripMenuItem.Click
        ViewStationsBosnia.Show()
    End Sub
    Private Sub FavoritiToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FavoritiToolStripMenuItem1.Click
        Favorites.Show()
    End Sub
    Private Sub SlušanjeUPozadiniToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SlušanjeUPozadiniToolStripMenuItem1.Click
        Me.Visible = False
        NotifyIcon1.ContextMenuStrip = ContextMenuStrip1
    End Sub
    Private Sub RadioStationsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioStationsToolStripMenuItem1.Click
        ViewStationsBosnia.Show()
    End Sub
    Private Sub FavoritesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FavoritesToolStripMenuItem.Click
        Favorites.Show()
    End Sub
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ViewStationsBosnia.Show()
    End Sub
    Private Sub RadioStationsToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioStationsToolStripMenuItem2.Click
        ViewStationsBosnia.Show()
    End Sub
    Private Sub FavoritesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FavoritesToolStripMenuItem1.Click
        Favorites.Show()
    End Sub
    Private Sub OpenStreamFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenStreamFileToolStripMenuItem.Click
        ' This hands off to Button4's handler through PerformClick, which does nothing while
        ' Button4 cannot be selected, for example while this window is hidden.
        Button4.PerformClick()
    End Sub
    Private Sub OpenStreamFileToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenStreamFileToolStripMenuItem1.Click
        Button4.PerformClick()
    End Sub
    ''' <summary>
    ''' This body copies Button4_Click inline instead of calling PerformClick, so the dialog still
    ''' opens while the window is hidden. Any change to the stream-file layout has to be made here
    ''' and in Button4_Click alike.
    ''' </summary>
    Private Sub OpenStreamFileToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenStreamFileToolStripMenuItem2.Click
        Dim OFD As New OpenFileDialog
        Dim LangPackFile As String = My.Application.Info.DirectoryPath + "\Lang.lmg"
        If File.Exists(LangPackFile) Then
            Dim Reader1 As StreamReader
            Dim LanguageText As New RichTextBox
            Reader1 = New StreamReader(LangPackFile)
            LanguageText.Text = Reader1.ReadToEnd
            Reader1.Close()
            OFD.Title = LanguageText.Lines(226)
            OFD.Filter = LanguageText.Lines(227)
        Else
            OFD.Title = "Select Stream File"
            OFD.Filter = "QuameRix Stream files (*.msf)|*.msf"
        End If
        OFD.FilterIndex = 1
        OFD.ShowDialog()
        TextBox1.Text = OFD.FileName
        Dim StreamFile As String = TextBox1.Text
        If File.Exists(StreamFile) Then
            Dim Reader As StreamReader
            Reader = New StreamReader(StreamFile)
            RichTextBox2.Text = Reader.ReadToEnd
            Reader.Close()
            If RichTextBox2.Lines.Length < 9 OrElse RichTextBox2.Lines(8).ToString = "" Then
                MsgBox("Invalid stream file")
                Exit Sub
            End If
            If RichTextBox2.Lines(0).ToString = "" Then
                Label2.Text = "QuameRix Compatible Stream File"
            Else
                Label2.Text = RichTextBox2.Lines(0).ToString
            End If
            Label12.Text = RichTextBox2.Lines(1).ToString
            Label17.Text = RichTextBox2.Lines(2).ToString
            Label11.Text = RichTextBox2.Lines(3).ToString
            Label19.Text = RichTextBox2.Lines(4).ToString
            Label7.Text = RichTextBox2.Lines(5).ToString
            Label21.Text = RichTextBox2.Lines(6).ToString
            decoder.WebBrowser1.Navigate(RichTextBox2.Lines(8).ToString)


        Else
        End If
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' This resumes from the address saved at the last stop, the same as the P shortcut.
        decoder.WebBrowser1.Navigate(SaveURL.Text)
    End Sub

End Class
