''' <summary>
''' Details of Radio Vogošća, the row at y 63 of ViewStationsBosnia ("Pusti" LinkLabel25, "Više..." LinkLabel8).
''' </summary>
Public Class Radio19
    Inherits StationDetails

    Public Sub New()
        Label2.Text = "Radio Vogošća"
        Label12.Text = "88.20 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Mix"
        Label19.Text = "Vrlo Dobar - 4"
        Label21.Text = "Vrlo Dobar - 3.9"
        Label23.Text = "http://radiomap.eu/ba/play/vogosca"
    End Sub
End Class
