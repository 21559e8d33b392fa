''' <summary>
''' Details of Radio M, the row at y 279 of ViewStationsBosnia ("Pusti" LinkLabel17, "Više..." LinkLabel16).
''' </summary>
Public Class Radio30
    Inherits StationDetails

    Public Sub New()
        Label2.Text = "Radio M"
        Label12.Text = "98.70 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Zabavna, Pop"
        Label19.Text = "Vrlo Dobar - 3.5"
        Label21.Text = "Dobar - 3.4"
        Label23.Text = "http://radiomap.eu/ba/play/m"
    End Sub
End Class
