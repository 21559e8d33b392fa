''' <summary>
''' Details of Radio Nes, the row at y 45 of ViewStationsBosnia ("Pusti" LinkLabel31, "Više..." LinkLabel2).
''' </summary>
Public Class Radio18
    Inherits StationDetails

    Public Sub New()
        Label2.Text = "Radio Nes"
        Label12.Text = "87.70 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Narodna, Zabavna"
        Label19.Text = "Vrlo Dobar - 4.4"
        Label21.Text = "Vrlo Dobar - 3.8"
        Label23.Text = "http://radiomap.eu/ba/play/nes.htm"
    End Sub
End Class
