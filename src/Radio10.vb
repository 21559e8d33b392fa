''' <summary>
''' Details of Radio BN, the row at y 261 of ViewStationsBosnia ("Pusti" LinkLabel18, "Više..." LinkLabel15).
''' </summary>
Public Class Radio10
    Inherits StationDetails

    Public Sub New()
        Label2.Text = "Radio BN"
        Label12.Text = "98.40 MHz"
        Label7.Text = "Republika Srpska(Bijeljina)"
        Label17.Text = "Narodna, Folk"
        Label19.Text = "Vrlo Dobar - 4.1"
        Label21.Text = "Odličan - 4.5"
        Label23.Text = "http://www.uzivoradio.com/bn-bijeljina.html"
    End Sub
End Class
