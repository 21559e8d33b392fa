''' <summary>
''' Details of Antena Sarajevo, the row at y 136 of ViewStationsBosnia ("Pusti" LinkLabel29, "Više..." LinkLabel4).
''' </summary>
Public Class Radio23
    Inherits StationDetails

    Public Sub New()
        Label2.Text = "Antena Sarajevo"
        Label12.Text = "90.80 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Pop"
        Label19.Text = "Odličan - 4.5"
        Label21.Text = "Vrlo Dobar - 3.6"
        Label23.Text = "http://www.uzivoradio.com/antena-sarajevo.html"
    End Sub
End Class
