''' <summary>
''' Details of Radio 8, the row at y 389 of ViewStationsBosnia ("Pusti" LinkLabel23, "Više..." LinkLabel36).
''' </summary>
Public Class Radio35
    Inherits StationDetails

    Public Sub New()
        Label2.Text = "Radio 8"
        Label12.Text = "106.90 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Narodna, Rok, Pop"
        Label19.Text = "Vrlo Dobar - 3.8"
        Label21.Text = "Vrlo Dobar - 3.6"
        Label23.Text = "http://www.uzivoradio.com/8-sarajevo.html"
    End Sub
End Class
