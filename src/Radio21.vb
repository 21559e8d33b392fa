''' <summary>
''' Details of ASK Radio, the row at y 99 of ViewStationsBosnia ("Pusti" LinkLabel27, "Više..." LinkLabel6).
''' </summary>
Public Class Radio21
    Inherits StationDetails

    Public Sub New()
        Label2.Text = "ASK Radio"
        Label12.Text = "89.90 MHz"
        Label7.Text = "Bosna i Hercegovina(Sarajevo)"
        Label17.Text = "Narodna, Zabavna"
        Label19.Text = "Vrlo Dobar - 4.1"
        Label21.Text = "Vrlo Dobar - 3.7"
        Label23.Text = "http://www.uzivoradio.com/ask-ilidza-sarajevo.html"
    End Sub
End Class
