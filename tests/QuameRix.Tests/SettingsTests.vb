Public Class SettingsTests
    <Fact>
    Sub SavedAutostartStationIsPlayedAtTheNextStart()
        Dim f = Program.Main()
        WriteConfig(Config())
        Ui.Run(Sub()
                   f.PodešavanjaToolStripMenuItem1.PerformClick()
                   MyProject.Forms.SettingsForm.NumericUpDown1.Value = 3
                   MyProject.Forms.SettingsForm.Button1.PerformClick()
               End Sub)
        Assert.Equal("AutoStartStation == 3", ReadConfig()(0))
        Assert.Equal(Config().Skip(1), ReadConfig().Skip(1))
        Assert.True(Ui.Get(Function() MyProject.Forms.Settings_Succes.Visible))
        Ui.Run(Sub() MyProject.Forms.Settings_Succes.Button3.PerformClick())
        ' Button14 reruns the autostart check, so the newly saved station 3 is played.
        Ui.Run(Sub() f.Button14.PerformClick())
        Assert.Equal("Radio RTRS", Ui.Get(Function() f.Label2.Text))
    End Sub

    <Fact>
    Sub SavedThemeIsTheBackgroundAtTheNextMainFormLoad()
        Program.Main()
        WriteConfig(Config())
        Ui.Run(Sub()
                   MyProject.Forms.SettingsForm.Show()
                   MyProject.Forms.SettingsForm.NumericUpDown2.Value = 5
                   MyProject.Forms.SettingsForm.Button2.PerformClick()
               End Sub)
        Assert.Equal(Config(theme:=5), ReadConfig())
        Assert.True(Ui.Get(Function() MyProject.Forms.Theme_Succes.Visible))
        Dim pixel = Ui.Get(Function()
                               Dim again As New MainForm
                               again.Show()
                               Dim shown = CType(again.BackgroundImage, Bitmap).GetPixel(0, 0)
                               again.Hide()
                               Return shown
                           End Function)
        Assert.Equal(Ui.Get(Function() QuameRix.My.Resources.Background5.GetPixel(0, 0)), pixel)
    End Sub

    <Fact>
    Sub AutostartStationWithoutItsFileIsNotSaved()
        Program.Main()
        WriteConfig(Config())
        Ui.Run(Sub()
                   MyProject.Forms.SettingsForm.Show()
                   ' Station 77 has no file, so the save is refused and the configuration stays as
                   ' written.
                   MyProject.Forms.SettingsForm.NumericUpDown1.Value = 77
                   MyProject.Forms.SettingsForm.Button1.PerformClick()
               End Sub)
        Assert.Equal(Config(), ReadConfig())
        Assert.True(Ui.Get(Function() MyProject.Forms.FileDoesNotExist.Visible))
        Ui.Run(Sub() MyProject.Forms.FileDoesNotExist.Button3.PerformClick())
    End Sub

    <Fact>
    Sub FirstRunShowsStartup()
        Dim f = Program.Main()
        Dim lines = Config(autoStart:="Null")
        WriteConfig(lines)
        Assert.Equal({"Startup"}, Ui.Run(Sub() f.Button14.PerformClick()))
        ' After Startup closes the window, no further line is checked.
        lines(6) = "FavoriteStaton5 == 5"
        WriteConfig(lines)
        Assert.Equal({"Startup"}, Ui.Run(Sub() f.Button14.PerformClick()))
    End Sub

    <Fact>
    Sub DamagedFavoriteLineShowsInitialError()
        Dim f = Program.Main()
        Dim lines = Config()
        lines(6) = "FavoriteStaton5 == 5"
        WriteConfig(lines)
        Assert.Equal({"InitialError"}, Ui.Run(Sub() f.Button14.PerformClick()))
    End Sub
End Class
