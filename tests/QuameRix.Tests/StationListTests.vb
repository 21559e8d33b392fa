''' <summary>
''' Checks the station list ViewStationsBosnia. Each of its three openers shows it and its Button3
''' closes it. A row's "Pusti" link sets MainForm's dial, labels and player address, and a row's
''' "Više..." link opens that row's details window. The values compared are the row's own, written
''' in its link handler and its details class.
''' </summary>
Public Class StationListTests
    <Fact>
    Sub StationListOpensFromMainFormAndCloses()
        Dim f = Program.Main()
        For Each open As Action In {Sub() f.Button21.PerformClick(), Sub() f.RadioStationsToolStripMenuItem.PerformClick(), Sub() f.RadioStationsToolStripMenuItem2.PerformClick()}
            Ui.Run(open)
            Assert.True(Ui.Get(Function() MyProject.Forms.ViewStationsBosnia.Visible))
            Ui.Run(Sub() MyProject.Forms.ViewStationsBosnia.Button3.PerformClick())
            ' Button3 must close the list rather than hide it: no ViewStationsBosnia may remain
            ' among the open forms.
            Assert.False(Ui.Get(Function() Application.OpenForms.OfType(Of ViewStationsBosnia).Any()))
        Next
    End Sub

    <Fact>
    Sub PlayLinkSetsTheDialTheLabelsAndTheAddress()
        Dim f = Program.Main()
        Ui.Run(Sub()
                   MyProject.Forms.ViewStationsBosnia.Show()
                   Links.Click(MyProject.Forms.ViewStationsBosnia.LinkLabel26)
               End Sub)
        ' Playing RTRS moves TrackBar1 to 12 and writes the frequency into both Label1 and
        ' Label12.
        Assert.Equal(12, Ui.Get(Function() f.TrackBar1.Value))
        Assert.Equal({"88.70 MHz", "88.70 MHz", "Radio RTRS", "Bosna i Hercegovina(Sarajevo)", "Narodna", "Vrlo Dobar - 3.7", "Vrlo Dobar - 3.8"},
                     Ui.Get(Function() {f.Label1.Text, f.Label12.Text, f.Label2.Text, f.Label7.Text, f.Label17.Text, f.Label19.Text, f.Label21.Text}))
        Assert.Equal("http://radiomap.eu/ba/play/rtrs_radio", Address())
        ' The row below OSM Radio plays its own station, not OSM Radio's.
        Ui.Run(Sub() Links.Click(MyProject.Forms.ViewStationsBosnia.LinkLabel24))
        Assert.Equal("Radiopostaja Mir Međugorje", Ui.Get(Function() f.Label2.Text))
        Assert.Equal("http://radiomap.eu/ba/play/mir-medugorje", Address())
    End Sub

    <Fact>
    Sub MoreLinkOpensTheDetailsOfItsRow()
        Program.Main()
        Ui.Run(Sub()
                   MyProject.Forms.ViewStationsBosnia.Show()
                   ' LinkLabel2 is Radio Nes's "Više..." link, which opens Radio18 filled with
                   ' that row's name, frequency and address.
                   Links.Click(MyProject.Forms.ViewStationsBosnia.LinkLabel2)
               End Sub)
        Assert.True(Ui.Get(Function() MyProject.Forms.Radio18.Visible))
        Assert.Equal({"Radio Nes", "87.70 MHz", "http://radiomap.eu/ba/play/nes.htm"},
                     Ui.Get(Function() {MyProject.Forms.Radio18.Label2.Text, MyProject.Forms.Radio18.Label12.Text, MyProject.Forms.Radio18.Label23.Text}))
        Ui.Run(Sub() MyProject.Forms.Radio18.Close())
    End Sub
End Class
