''' <summary>
''' Details of Radio RTRS, the row at y 81 of ViewStationsBosnia ("Pusti" LinkLabel26, "Više..." LinkLabel7).
''' </summary>
Public Class Radio20
    Inherits StationDetails

    Public Sub New()
        Label2.Text = "Radio RTRS"
        Label12.Text = "88.70 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 3.7"
        Label21.Text = "Vrlo Dobar - 3.8"
        Label23.Text = "http://radiomap.eu/ba/play/rtrs_radio"
    End Sub
End Class
