''' <summary>
''' Details of Bobar Radio, the row at y 315 of ViewStationsBosnia ("Pusti" LinkLabel34, "Više..." LinkLabel39).
''' </summary>
Public Class Radio32
    Inherits StationDetails

    Public Sub New()
        Label2.Text = "Bobar Radio"
        Label12.Text = "102.80 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Narodna, Zabavna"
        Label19.Text = "Vrlo Dobar - 4.3"
        Label21.Text = "Vrlo Dobar - 4.1"
        Label23.Text = "http://radiomap.eu/ba/play/bobar"
    End Sub
End Class
