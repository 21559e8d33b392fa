''' <summary>
''' Details window of one station of ViewStationsBosnia. Radio10, Radio14 and Radio18 to Radio35
''' inherit it and write their row's values into Label2 (name), Label12 (frequency), Label7
''' (region), Label17 (genres), Label19 and Label21 (ratings) and Label23 (address), as the row's
''' "Pusti" handler writes them to MainForm.
''' </summary>
Public Class StationDetails

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
