Public Class SettingsForm

    ''' <summary>
    ''' Saves the autostart station (line 0 of Configuration.dll) when its station file exists.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Station As Integer = CInt(NumericUpDown1.Value)
        ' Forward slashes: Mono's File.Exists finds relative paths only in this form.
        If Not IO.File.Exists("Radio Stations/RadioStream" & Station & ".msf") Then
            FileDoesNotExist.Show()
            Exit Sub
        End If
        SaveConfigurationLine(0, "AutoStartStation == " & Station)
        Settings_Succes.Show()
    End Sub

    ''' <summary>
    ''' Saves the theme (line 12 of Configuration.dll).
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        SaveConfigurationLine(12, "SelectedTheme == " & CInt(NumericUpDown2.Value))
        Theme_Succes.Show()
    End Sub

    Private Sub SettingsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim ConfigDLL As String = My.Application.Info.DirectoryPath & "\Configuration.dll"

        If (IO.File.Exists(ConfigDLL)) Then

            Dim ConfigSetings As New IO.StreamReader(ConfigDLL)

            RichTextBox1.Text = ConfigSetings.ReadToEnd

            ConfigSetings.Close()

        End If

        ' Line 12 selects the background; any other text keeps the designer background.
        If RichTextBox1.Lines.Length > 12 Then
            Select Case RichTextBox1.Lines(12).ToString
                Case "SelectedTheme == 0" : Me.BackgroundImage = My.Resources.Resources.Background
                Case "SelectedTheme == 1" : Me.BackgroundImage = My.Resources.Resources.Background1
                Case "SelectedTheme == 2" : Me.BackgroundImage = My.Resources.Resources.Background2
                Case "SelectedTheme == 3" : Me.BackgroundImage = My.Resources.Resources.Background3
                Case "SelectedTheme == 4" : Me.BackgroundImage = My.Resources.Resources.Background4
                Case "SelectedTheme == 5" : Me.BackgroundImage = My.Resources.Resources.Background5
                Case "SelectedTheme == 6" : Me.BackgroundImage = My.Resources.Resources.Background6
            End Select
        End If
    End Sub
End Class
