''' <summary>
''' Details of Kalman Radio, the row at y 154 of ViewStationsBosnia ("Pusti" LinkLabel30, "Više..." LinkLabel3).
''' </summary>
Public Class Radio24
    Inherits StationDetails

    Public Sub New()
        Label2.Text = "Kalman Radio"
        Label12.Text = "91.50 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Narodna"
        Label19.Text = "Odličan - 4.7"
        Label21.Text = "Vrlo Dobar - 4.2"
        Label23.Text = "http://www.uzivoradio.com/kalman-sarajevo.html"
    End Sub
End Class
