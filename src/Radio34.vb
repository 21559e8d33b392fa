''' <summary>
''' Details of Radio BA, the row at y 352 of ViewStationsBosnia ("Pusti" LinkLabel10, "Više..." LinkLabel19).
''' </summary>
Public Class Radio34
    Inherits StationDetails

    Public Sub New()
        Label2.Text = "Radio BA"
        Label12.Text = "104.90 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Mix"
        Label19.Text = "Vrlo Dobar - 4.2"
        Label21.Text = "Vrlo Dobar - 3.8"
        Label23.Text = "http://www.uzivoradio.com/ba-sarajevo.html"
    End Sub
End Class
