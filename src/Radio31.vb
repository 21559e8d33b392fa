''' <summary>
''' Details of Radio Kameleon, the row at y 297 of ViewStationsBosnia ("Pusti" LinkLabel35, "Više..." LinkLabel40).
''' </summary>
Public Class Radio31
    Inherits StationDetails

    Public Sub New()
        Label2.Text = "Radio Kameleon"
        Label12.Text = "101.20 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Zabavna, Rok"
        Label19.Text = "Vrlo Dobar - 3.8"
        Label21.Text = "Vrlo Dobar - 4"
        Label23.Text = "http://radiomap.eu/ba/play/kameleon"
    End Sub
End Class
