''' <summary>
''' Each test takes the running MainForm from Program.Main, drives it through Ui.Run on the UI
''' thread and reads results back through Ui.Get. It closes any window it opened, so the shared
''' default instances stay usable by the next test. Effects outside the process are seen through
''' files: a script on PATH records the address the launcher receives, and a language pack written
''' beside the program supplies dialog titles.
''' </summary>
Public Class MainFormTests
    <Fact>
    Sub HelpMenusOpenTheHelpWindow()
        Dim f = Program.Main()
        ' Both help menu items must open the same TabControl window, and its Button1 must close it
        ' before the next item is tried.
        For Each item In Ui.Get(Function() {f.PomoćToolStripMenuItem, f.PomoćToolStripMenuItem1})
            Ui.Run(Sub() item.PerformClick())
            Assert.True(Ui.Get(Function() MyProject.Forms.TabControl.Visible))
            Ui.Run(Sub() MyProject.Forms.TabControl.Button1.PerformClick())
        Next
    End Sub

    <Fact>
    Sub F1HandsTheHelpAddressToTheBrowserLauncher()
        Dim f = Program.Main()
        Dim bin = Directory.CreateDirectory(Path.Combine(Folder, "launcher")).FullName
        Dim record = Path.Combine(bin, "opened")
        File.Delete(record)
        ' A shell script named xdg-open writes its first argument to the record file, so the test
        ' sees what F1 hands to the launcher and no browser starts.
        File.WriteAllText(Path.Combine(bin, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > """ & record & """" & vbLf)
        Diagnostics.Process.Start("chmod", "+x """ & Path.Combine(bin, "xdg-open") & """").WaitForExit()
        Dim oldPath = Environment.GetEnvironmentVariable("PATH")
        ' With the script's folder first on PATH, the process start finds this script before any
        ' other xdg-open. The Finally restores PATH for the other tests.
        Environment.SetEnvironmentVariable("PATH", bin & ":" & oldPath)
        Try
            Ui.Run(Sub() Press(f, Keys.F1))
            ' The launcher runs as a separate process, so the test polls until the record holds
            ' text.
            Assert.True(Ui.WaitFor(Function() File.Exists(record) AndAlso File.ReadAllText(record) <> ""))
            Assert.Equal("http://www.player-help.example/how-to-play-radio-stations.html", File.ReadAllText(record).Trim())
        Finally
            Environment.SetEnvironmentVariable("PATH", oldPath)
        End Try
    End Sub

    <Fact>
    Sub LanguagePackGivesTheOpenDialogItsTitle()
        Dim f = Program.Main()
        Dim pack = Path.Combine(Folder, "Lang.lmg")
        File.WriteAllLines(pack, Enumerable.Range(0, 230).Select(Function(i) "Line " & i & "|*.msf"))
        Dim title As String = Nothing
        ' Returning False lets Ui cancel the dialog once the title is read, so no file is opened.
        Ui.Answer = Function(dialog)
                        title = dialog.Text
                        Return False
                    End Function
        Try
            Ui.Run(Sub() f.Button4.PerformClick())
        Finally
            Ui.Answer = Nothing
            File.Delete(pack)
        End Try
        Assert.Equal("Line 226|*.msf", title)
    End Sub

    <Fact>
    Sub UpdatesMenuOpensUpdateCheck()
        Dim f = Program.Main()
        Ui.Run(Sub() f.AžuriranjaProgramaToolStripMenuItem1.PerformClick())
        Assert.True(Ui.Get(Function() MyProject.Forms.UpdateCheck.Visible))
        Ui.Run(Sub() MyProject.Forms.UpdateCheck.Button5.PerformClick())
        Assert.False(Ui.Get(Function() Application.OpenForms.OfType(Of UpdateCheck).Any()))
    End Sub

    <Fact>
    Sub VolumeHandlersRun()
        Dim f = Program.Main()
        Ui.Run(Sub()
                   f.Button8.PerformClick()
                   f.Button9.PerformClick()
                   f.IncreaseVolumeToolStripMenuItem.PerformClick()
                   f.DecreaseVolumeToolStripMenuItem2.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Sub BackgroundListeningSwitchesTheTrayMenu()
        Dim f = Program.Main()
        WriteConfig(Config())
        Ui.Run(Sub() f.Button11.PerformClick())
        Ui.Run(Sub() f.Button7.PerformClick())
        ' The start must not run again: no start screen, no autostart station, no window shown.
        Assert.False(Ui.WaitFor(Function() f.Visible OrElse Application.OpenForms.OfType(Of InitialForm).Any(), 3))
        Assert.Equal("http://radiomap.eu/ba/play/vogosca", Address())
        Assert.Same(Ui.Get(Function() f.ContextMenuStrip1), Ui.Get(Function() f.NotifyIcon1.ContextMenuStrip))
        Ui.Run(Sub() f.ToolStripMenuItem29.PerformClick())
        Assert.True(Ui.Get(Function() f.Visible))
        Assert.Same(Ui.Get(Function() f.ContextMenuStrip2), Ui.Get(Function() f.NotifyIcon1.ContextMenuStrip))
    End Sub

    <Fact>
    Sub ReportShowsTheFailureWhenTheServerCannotBeReached()
        Program.Main()
        ' Binding port 0 and then stopping the listener gives a local port with nothing listening,
        ' so sendEmail's connection fails.
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
        Dim shown As String = Nothing
        Ui.Answer = Function(dialog)
                        shown = CType(dialog, MailForm_Sucess).Label1.Text
                        Return False
                    End Function
        Dim dialogs As List(Of String)
        Try
            dialogs = Ui.Run(Sub() sendEmail("maintainer@mail.example", "", "Name of Radio Station is: Radio Nes", "sender@mail.example", "x", "localhost", port))
        Finally
            Ui.Answer = Nothing
        End Try
        Assert.Equal({"MailForm_Sucess"}, dialogs)
        Assert.Equal("Informations is not successfully sent!", shown)
    End Sub
End Class
