''' <summary>
''' Details of Radio BIR, the row at y 208 of ViewStationsBosnia ("Pusti" LinkLabel21, "Više..." LinkLabel12).
''' </summary>
Public Class Radio27
    Inherits StationDetails

    Public Sub New()
        Label2.Text = "Radio BIR"
        Label12.Text = "96.50 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Narodna"
        Label19.Text = "Vrlo Dobar - 3.8"
        Label21.Text = "Vrlo Dobar - 4"
        Label23.Text = "http://radiomap.eu/ba/play/bir"
    End Sub
End Class
