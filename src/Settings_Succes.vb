' On load, the form reads a settings file beside the executable and picks its background from the
' theme entry on that file's thirteenth line. It then takes its title, label and button text from
' a language file. Its button and its closing both hide the form, close several other forms and
' click MainForm.Button20.
Imports Microsoft.Win32
Public Class Settings_Succes

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' The form is only hidden here, not closed. Unlike the FormClosing handler, this button also
    ''' closes Themes, ViewStationsBosnia, EditViewStations and SelectLanguage.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()


        AutoStart.Close()
        Favorites.Close()
        AddFavorites.Close()
        MainForm.Button20.PerformClick()
        Themes.Close()
        ViewStationsBosnia.Close()
        EditViewStations.Close()
        SelectLanguage.Close()


    End Sub

    ''' <summary>
    ''' Runs on every close of this form and does only the shorter cleanup.
    ''' </summary>
    Private Sub SucessClose(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Hide()


        AutoStart.Close()
        Favorites.Close()
        AddFavorites.Close()
        MainForm.Button20.PerformClick()
    End Sub

    Private Sub Succes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The file is read as plain text despite its extension.
        Dim ConfigDLL As String = My.Application.Info.DirectoryPath & "\Configuration.dll"

        If (IO.File.Exists(ConfigDLL)) Then

            Dim ConfigSetings As New IO.StreamReader(ConfigDLL)

            RichTextBox1.Text = ConfigSetings.ReadToEnd

            ConfigSetings.Close()

        End If

        ' Lines(12) is the thirteenth line. A missing file leaves the text empty with no lines, so
        ' the default background stays. Only an exact match changes the image: "SelectedTheme ==
        ' 3" selects Background3, and any other text keeps the current one.
        If RichTextBox1.Lines.Length > 12 Then
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 0" Then
                Me.BackgroundImage = My.Resources.Resources.Background
            End If

            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 1" Then
                Me.BackgroundImage = My.Resources.Resources.Background1
            End If

            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 2" Then
                Me.BackgroundImage = My.Resources.Resources.Background2
            End If

            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 3" Then
                Me.BackgroundImage = My.Resources.Resources.Background3
            End If

            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 4" Then
                Me.BackgroundImage = My.Resources.Resources.Background4
            End If

            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 5" Then
                Me.BackgroundImage = My.Resources.Resources.Background5
            End If

            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 6" Then
                Me.BackgroundImage = My.Resources.Resources.Background6
            End If
        End If


        Dim LangDLL As String = My.Application.Info.DirectoryPath & "\Lang.lmg"

        If (IO.File.Exists(LangDLL)) Then


            Dim LangSetings As New IO.StreamReader(LangDLL)
            ' This box exists only to split the file text into lines.
            Dim RichTextBox2 As New RichTextBox
            RichTextBox2.Text = LangSetings.ReadToEnd

            LangSetings.Close()

            ' Expects at least 183 lines, because entries 180 to 182 supply the title, the label
            ' and the button text.
            Me.Text = RichTextBox2.Lines(180)
            Label1.Text = RichTextBox2.Lines(181)
            Button3.Text = RichTextBox2.Lines(182)

        Else

        End If
    End Sub
End Class
