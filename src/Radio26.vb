''' <summary>
''' Details of Radiopostaja Mir Međugorje, the row at y 190 of ViewStationsBosnia ("Pusti" LinkLabel24, "Više..." LinkLabel9).
''' </summary>
Public Class Radio26
    Inherits StationDetails

    Public Sub New()
        Label2.Text = "Radiopostaja Mir Međugorje"
        Label12.Text = "96.10 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Duhovna"
        Label19.Text = "Vrlo Dobar - 3.6"
        Label21.Text = "Vrlo Dobar - 3.5"
        Label23.Text = "http://radiomap.eu/ba/play/mir-medugorje"
    End Sub
End Class
