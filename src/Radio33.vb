''' <summary>
''' Details of Radio Marija, the row at y 333 of ViewStationsBosnia ("Pusti" LinkLabel33, "Više..." LinkLabel38).
''' </summary>
Public Class Radio33
    Inherits StationDetails

    Public Sub New()
        Label2.Text = "Radio Marija"
        Label12.Text = "103.30 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Duhovna"
        Label19.Text = "Vrlo Dobar - 3.9"
        Label21.Text = "Vrlo Dobar - 3.9"
        Label23.Text = "http://radiomap.eu/ba/play/marija"
    End Sub
End Class
