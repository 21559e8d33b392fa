''' <summary>
''' Details of Radio Brčko, the row at y 371 of ViewStationsBosnia ("Pusti" LinkLabel32, "Više..." LinkLabel37).
''' </summary>
Public Class Radio14
    Inherits StationDetails

    Public Sub New()
        Label2.Text = "Radio Brčko"
        Label12.Text = "105.00 MHz"
        Label7.Text = "Republika Srpska(Brčko)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 4.0"
        Label21.Text = "Vrlo Dobar - 4.1"
        Label23.Text = "http://streema.com/radios/play/4085"
    End Sub
End Class
