''' <summary>
''' Details of Radio Sarajevo, the row at y 118 of ViewStationsBosnia ("Pusti" LinkLabel28, "Više..." LinkLabel5).
''' </summary>
Public Class Radio22
    Inherits StationDetails

    Public Sub New()
        Label2.Text = "Radio Sarajevo"
        Label12.Text = "90.20 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Zabavna, Pop, Rock, Dance"
        Label19.Text = "Vrlo Dobar - 4.4"
        Label21.Text = "Vrlo Dobar - 4"
        Label23.Text = "http://radiomap.eu/ba/play/sarajevo"
    End Sub
End Class
