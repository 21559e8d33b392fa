''' <summary>
''' Details of RSG Radio, the row at y 226 of ViewStationsBosnia ("Pusti" LinkLabel20, "Više..." LinkLabel13).
''' </summary>
Public Class Radio28
    Inherits StationDetails

    Public Sub New()
        Label2.Text = "RSG Radio"
        Label12.Text = "97.50 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Zabavna"
        Label19.Text = "Vrlo Dobar - 3.6"
        Label21.Text = "Vrlo Dobar - 4.1"
        Label23.Text = "http://radiomap.eu/ba/play/rsg"
    End Sub
End Class
