''' <summary>
''' Details of Radio Herceg Bosne, the row at y 244 of ViewStationsBosnia ("Pusti" LinkLabel1, "Više..." LinkLabel14).
''' </summary>
Public Class Radio29
    Inherits StationDetails

    Public Sub New()
        Label2.Text = "Radio Herceg Bosne"
        Label12.Text = "98.10 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Pop"
        Label19.Text = "Dobar - 3.1"
        Label21.Text = "Vrlo Dobar - 3.8"
        Label23.Text = "http://www.uzivoradio.com/herceg-bosne-mostar.html"
    End Sub
End Class
