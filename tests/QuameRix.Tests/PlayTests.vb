''' <summary>
''' Checks how MainForm plays stations: through presets read from Configuration.dll, keys,
''' autostart, stream files opened by dialog or command line, and stop and resume through the hidden
''' decoder window. Results are read from six labels through Labels, and from the decoder's address
''' through Program.Address. A station file that lacks the address line, or a station with no file,
''' must be refused and must leave labels and address as they were.
''' </summary>
Public Class PlayTests
    ''' <summary>
    ''' The order is name, frequency, genres, first rating, region and second rating, matching the
    ''' expected arrays below.
    ''' </summary>
    Private Function Labels(f As MainForm) As String()
        Return {f.Label2.Text, f.Label12.Text, f.Label17.Text, f.Label19.Text, f.Label7.Text, f.Label21.Text}
    End Function

    <Fact>
    Sub PresetPlaysTheStationItsLineNames()
        Dim f = Program.Main()
        Dim lines = Config()
        lines(4) = "FavoriteStation3 == 5"
        WriteConfig(lines)
        Ui.Run(Sub()
                   MyProject.Forms.Favorites.Show()
                   f.Button12.PerformClick()
               End Sub)
        Assert.Equal({"Radio Sarajevo", "90.20 MHz", "Zabavna, Pop, Rock, Dance", "Vrlo Dobar - 4.4", "Bosna i Hercegovina(Sarajevo)", "Vrlo Dobar - 4"}, Ui.Get(Function() Labels(f)))
        Assert.Equal("http://radiomap.eu/ba/play/sarajevo", Address())
        ' Playing a preset also hides the Favorites window shown just before it.
        Assert.False(Ui.Get(Function() MyProject.Forms.Favorites.Visible))
    End Sub

    <Fact>
    Sub NumberKeyPlaysItsPreset()
        Dim f = Program.Main()
        WriteConfig(Config())
        Ui.Run(Sub() Press(f, Keys.D7))
        Assert.Equal("Kalman Radio", Ui.Get(Function() f.Label2.Text))
        Assert.Equal("http://www.uzivoradio.com/kalman-sarajevo.html", Address())
    End Sub

    <Fact>
    Sub PresetWithoutItsStationFileLeavesEverythingAsItWas()
        Dim f = Program.Main()
        Dim lines = Config()
        lines(2) = "FavoriteStation1 == 100"
        WriteConfig(lines)
        Ui.Run(Sub() f.Button18.PerformClick())
        Dim before = Ui.Get(Function() Labels(f))
        Dim address = Program.Address()
        Ui.Run(Sub() f.Button10.PerformClick())
        Assert.Equal(before, Ui.Get(Function() Labels(f)))
        Assert.Equal(address, Program.Address())
        ' A station file that ends before the address line is refused by every preset.
        Dim shortFile = Path.Combine(Folder, "Radio Stations", "RadioStream100.msf")
        IO.File.WriteAllText(shortFile, "Radio Z" & vbLf & "99.20 MHz")
        Try
            For k = 1 To 9
                lines(k + 1) = "FavoriteStation" & k & " == 100"
            Next
            WriteConfig(lines)
            ' The buttons are listed in preset order 1 to 9. Each click must raise exactly one
            ' MessageBoxForm and leave the labels as before.
            For Each preset In {f.Button10, f.Button11, f.Button12, f.Button15, f.Button16, f.Button17, f.Button5, f.Button19, f.Button18}
                Assert.Equal({"MessageBoxForm"}, Ui.Run(Sub() preset.PerformClick()))
                Assert.Equal(before, Ui.Get(Function() Labels(f)))
            Next
            Assert.Equal(address, Program.Address())
        Finally
            IO.File.Delete(shortFile)
        End Try
    End Sub

    <Fact>
    Sub StopThenResumeComesBackToTheStation()
        Dim f = Program.Main()
        WriteConfig(Config())
        ' Before any page has loaded the player has no address to keep, and stopping still works.
        For Each halt As Action In {Sub() f.Button2.PerformClick(), Sub() Press(f, Keys.S), Sub() f.StopRadioStationToolStripMenuItem.PerformClick()}
            ' Setting the default instance to Nothing makes the next use create a new decoder, so
            ' each of the three halts meets a player that has loaded nothing.
            Ui.Run(Sub() MyProject.Forms.decoder = Nothing)
            Ui.Run(halt)
        Next
        ' Button11 plays preset 2 under the shipped lines, which gives the player an address that
        ' stopping replaces and resuming restores.
        Ui.Run(Sub() f.Button11.PerformClick())
        Ui.Run(Sub() f.Button2.PerformClick())
        ' Stopping loads a fixed stop page, since loading any other page silences the player.
        ' Button3 and P then reload the station's address.
        Assert.Equal("http://www.stop-page.example/", Address())
        Ui.Run(Sub() f.Button3.PerformClick())
        Assert.Equal("http://radiomap.eu/ba/play/vogosca", Address())
        Ui.Run(Sub() Press(f, Keys.S))
        Assert.Equal("http://www.stop-page.example/", Address())
        Ui.Run(Sub() Press(f, Keys.P))
        Assert.Equal("http://radiomap.eu/ba/play/vogosca", Address())
    End Sub

    <Fact>
    Sub AutostartPlaysTheStationOfLine0()
        Dim f = Program.Main()
        WriteConfig(Config(autoStart:="AutoStartStation == 8"))
        Ui.Run(Sub() f.Button14.PerformClick())
        Assert.Equal("OSM Radio", Ui.Get(Function() f.Label2.Text))
        Assert.Equal("http://radiomap.eu/ba/play/osm", Address())
        ' A station file that ends before the address line is refused, and changes nothing.
        Dim shortFile = Path.Combine(Folder, "Radio Stations", "RadioStream100.msf")
        IO.File.WriteAllText(shortFile, "Radio Z" & vbLf & "99.20 MHz")
        Try
            WriteConfig(Config(autoStart:="AutoStartStation == 100"))
            Program.Main()
            ' Station 100's file is too short, so autostart refuses it with one MessageBoxForm and
            ' OSM Radio stays.
            Assert.Equal({"MessageBoxForm"}, Ui.Run(Sub() f.Button14.PerformClick()))
            Assert.Equal("OSM Radio", Ui.Get(Function() f.Label2.Text))
            Assert.Equal("http://radiomap.eu/ba/play/osm", Address())
        Finally
            IO.File.Delete(shortFile)
        End Try
    End Sub

    <Fact>
    Sub OpenedStreamFileFillsTheLabelsAndPlays()
        Dim f = Program.Main()
        Dim file = Path.Combine(Folder, "Radio Stations", "RadioStream4.msf")
        ' Links.OpenFile returns True, which tells Ui not to cancel the dialog, so the chosen file
        ' is actually loaded.
        Ui.Answer = Function(dialog) Links.OpenFile(dialog, file)
        Try
            Ui.Run(Sub() f.OpenStreamFileToolStripMenuItem.PerformClick())
        Finally
            Ui.Answer = Nothing
        End Try
        Assert.Equal({"ASK Radio", "89.90 MHz", "Narodna, Zabavna", "Vrlo Dobar - 4.1", "Bosna i Hercegovina(Sarajevo)", "Vrlo Dobar - 3.7"}, Ui.Get(Function() Labels(f)))
        Assert.Equal("http://www.uzivoradio.com/ask-ilidza-sarajevo.html", Address())
    End Sub

    <Fact>
    Sub StreamFileOnTheCommandLineIsLoaded()
        Dim f = Program.Main()
        Dim file = Path.Combine(Folder, "Radio Stations", "RadioStream6.msf")
        Ui.Run(Sub()
                   ' Setting the command line before AssociateExtensionForm.Main makes it load the
                   ' file as if the program had been started with it. The Finally empties the
                   ' command line so later steps see no argument.
                   Ui.CommandLine(file)
                   Try
                       AssociateExtensionForm.Main()
                   Finally
                       Ui.CommandLine()
                   End Try
               End Sub)
        Assert.Equal({"Antena Sarajevo", "90.80 MHz", "Pop", "Odličan - 4.5", "Bosna i Hercegovina(Sarajevo)", "Vrlo Dobar - 3.6"}, Ui.Get(Function() Labels(f)))
        Assert.Equal("http://www.uzivoradio.com/antena-sarajevo.html", Address())
    End Sub

    <Fact>
    Sub StreamFileWithoutAnAddressIsInvalid()
        Dim f = Program.Main()
        Dim file = Path.Combine(Folder, "invalid.msf")
        Dim openAtStart = Sub()
                              Ui.CommandLine(file)
                              Try
                                  AssociateExtensionForm.Main()
                              Finally
                                  Ui.CommandLine()
                              End Try
                          End Sub
        WriteConfig(Config())
        Ui.Run(Sub() f.Button11.PerformClick())
        Dim before = Ui.Get(Function() Labels(f))
        Dim address = Program.Address()
        ' An empty address line, and a file that ends before it, are refused and change nothing.
        For Each content In {"Radio X" & vbLf & "99.00 MHz" & vbLf & vbLf & vbLf & vbLf & vbLf & vbLf & vbLf & vbLf, "Radio Y" & vbLf & "99.10 MHz"}
            IO.File.WriteAllText(file, content)
            Assert.Equal({"MessageBoxForm"}, Ui.Run(openAtStart))
            ' Only the dialog titled "Select Stream File" is answered with the file. Any other
            ' dialog, such as the refusal message, is closed as usual.
            Ui.Answer = Function(dialog) dialog.Text = "Select Stream File" AndAlso Links.OpenFile(dialog, file)
            Try
                ' Contains is used instead of Equal because opening through the dialog also counts
                ' the file dialog itself among the modal windows.
                Assert.Contains("MessageBoxForm", Ui.Run(Sub() f.Button4.PerformClick()))
                Assert.Contains("MessageBoxForm", Ui.Run(Sub() f.OpenStreamFileToolStripMenuItem2.PerformClick()))
            Finally
                Ui.Answer = Nothing
            End Try
            Assert.Equal(before, Ui.Get(Function() Labels(f)))
            Assert.Equal(address, Program.Address())
        Next
    End Sub

    <Fact>
    Sub ReloadWithoutConfigurationShowsInitialError()
        Dim f = Program.Main()
        ' Without Configuration.dll, the reload button must show InitialError. The Finally writes
        ' the file back for the tests that follow.
        IO.File.Delete(ConfigFile)
        Try
            Assert.Equal({"InitialError"}, Ui.Run(Sub() f.Button20.PerformClick()))
            ' The start's own check, which MainForm's Load runs through Button14.
            Assert.Equal({"InitialError"}, Ui.Run(Sub() f.Button14.PerformClick()))
        Finally
            WriteConfig(Config())
        End Try
    End Sub
End Class
