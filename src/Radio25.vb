''' <summary>
''' Details of OSM Radio, the row at y 172 of ViewStationsBosnia ("Pusti" LinkLabel22, "Više..." LinkLabel11).
''' </summary>
Public Class Radio25
    Inherits StationDetails

    Public Sub New()
        Label2.Text = "OSM Radio"
        Label12.Text = "93.60 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 3.7"
        Label21.Text = "Vrlo Dobar - 3.9"
        Label23.Text = "http://radiomap.eu/ba/play/osm"
    End Sub
End Class
