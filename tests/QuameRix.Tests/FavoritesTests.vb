''' <summary>
''' Checks favourite presets. The Favorites window opens from MainForm and its links play a preset's
''' station. AddFavorites writes a preset line into Configuration.dll only when that station's file
''' exists, and MainForm's preset button then plays the saved station. Each test rewrites the
''' shipped layout first, where favourite K plays station K.
''' </summary>
Public Class FavoritesTests
    <Fact>
    Sub FavoritesOpenAndALinkPlaysItsPreset()
        Dim f = Program.Main()
        WriteConfig(Config())
        Ui.Run(Sub() f.Button1.PerformClick())
        Assert.True(Ui.Get(Function() MyProject.Forms.Favorites.Visible))
        ' Label17 plays the same station that key 7 plays in PlayTests, which is station 7 under
        ' the shipped lines.
        Ui.Run(Sub() Links.Click(MyProject.Forms.Favorites.Label17))
        Assert.Equal("Kalman Radio", Ui.Get(Function() f.Label2.Text))
        Assert.Equal("http://www.uzivoradio.com/kalman-sarajevo.html", Address())
        Ui.Run(Sub() Press(f, Keys.F))
        Ui.Run(Sub() MyProject.Forms.Favorites.Button3.PerformClick())
        Assert.False(Ui.Get(Function() Application.OpenForms.OfType(Of Favorites).Any()))
    End Sub

    <Fact>
    Sub ChosenFavoriteIsSavedAndPlayedByItsPreset()
        Dim f = Program.Main()
        WriteConfig(Config())
        Ui.Run(Sub()
                   MyProject.Forms.Favorites.Show()
                   MyProject.Forms.Favorites.Button1.PerformClick()
                   Dim add = MyProject.Forms.AddFavorites
                   add.NumericUpDown1.Value = 4
                   add.NumericUpDown2.Value = 9
                   add.Button1.PerformClick()
               End Sub)
        Dim expected = Config()
        expected(5) = "FavoriteStation4 == 9"
        Assert.Equal(expected, ReadConfig())
        Assert.True(Ui.Get(Function() Application.OpenForms.OfType(Of Favorites_Succes).Any(Function(d) d.Visible)))
        Ui.Run(Sub() MyProject.Forms.Favorites_Succes.Button3.PerformClick())
        ' Button15 plays preset 4, which now names station 9, so the name shown is station 9's.
        Ui.Run(Sub() f.Button15.PerformClick())
        Assert.Equal("Radiopostaja Mir Međugorje", Ui.Get(Function() f.Label2.Text))
    End Sub

    <Fact>
    Sub FavoriteWithoutItsStationFileIsNotSaved()
        Program.Main()
        WriteConfig(Config())
        Ui.Run(Sub()
                   Dim add = MyProject.Forms.AddFavorites
                   add.Show()
                   add.NumericUpDown1.Value = 2
                   ' Station 120 has no file, so the configuration must stay line for line as
                   ' written and FileDoesNotExist must show.
                   add.NumericUpDown2.Value = 120
                   add.Button1.PerformClick()
               End Sub)
        Assert.Equal(Config(), ReadConfig())
        Assert.True(Ui.Get(Function() Application.OpenForms.OfType(Of FileDoesNotExist).Any(Function(d) d.Visible)))
        Ui.Run(Sub() MyProject.Forms.FileDoesNotExist.Button3.PerformClick())
    End Sub
End Class
