' Shows a confirmation dialog after a theme change. On load it reads Configuration.dll, found
' beside the executable, as plain text to choose a background image, and it reads Lang.lmg, when
' present, for its caption, label and button text. Button3 reads the configuration again and
' either hides the theme windows or ends the process. Closing this form also closes several other
' forms and clicks Button20 on MainForm.
Imports System.IO
Public Class Theme_Succes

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

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Reads the file again here, so the check below sees its current first line; if the file
        ' is gone, the text loaded at startup is used.
        Dim ConfigurationFileLoc As String = My.Application.Info.DirectoryPath + "\Configuration.dll"
        Dim sreader1 As StreamReader
        If File.Exists(ConfigurationFileLoc) Then
            sreader1 = New StreamReader(ConfigurationFileLoc)
            RichTextBox1.Text = sreader1.ReadToEnd()
            sreader1.Close()
        End If
        ' A first line of "Null" closes ThemeTest and Themes and hides this dialog; any other
        ' value ends the whole process with exit code 1.
        If RichTextBox1.Lines(0).ToString = "Null" Then
            My.Forms.ThemeTest.Close()
            My.Forms.Themes.Close()
            Me.Hide()
        Else
            Environment.Exit(1)
        End If
    End Sub

    ''' <summary>
    ''' Hides this dialog first, then closes the related windows and runs MainForm's Button20 click.
    ''' </summary>
    Private Sub SucessClose(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Hide()
        My.Forms.AutoStart.Close()
        My.Forms.Favorites.Close()
        My.Forms.AddFavorites.Close()
        My.Forms.MainForm.Button20.PerformClick()
    End Sub

    Private Sub Succes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ConfigurationFileLoc As String = My.Application.Info.DirectoryPath + "\Configuration.dll"
        Dim sreader1, sreader2 As StreamReader
        If File.Exists(ConfigurationFileLoc) Then
            sreader1 = New StreamReader(ConfigurationFileLoc)
            RichTextBox1.Text = sreader1.ReadToEnd()
            sreader1.Close()
        End If
        ' The length check makes sure index 12, the 13th line, exists. For example, a 12-line file
        ' keeps the designer background.
        If RichTextBox1.Lines.Length > 12 Then
            ' Values "SelectedTheme == 0" through "== 6" map to Background and Background1 to
            ' Background6; any other text keeps the current image.
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 0" Then
                Me.BackgroundImage = My.Resources.Background
            End If
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 1" Then
                Me.BackgroundImage = My.Resources.Background1
            End If
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 2" Then
                Me.BackgroundImage = My.Resources.Background2
            End If
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 3" Then
                Me.BackgroundImage = My.Resources.Background3
            End If
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 4" Then
                Me.BackgroundImage = My.Resources.Background4
            End If
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 5" Then
                Me.BackgroundImage = My.Resources.Background5
            End If
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 6" Then
                Me.BackgroundImage = My.Resources.Background6
            End If
        End If
        If RichTextBox1.Lines.Length > 0 AndAlso RichTextBox1.Lines(0).ToString = "Null" Then
            ' When Lang.lmg exists, the language step below replaces this text.
            Button3.Text = "OK"
        End If

        Dim LangFileLoc As String = My.Application.Info.DirectoryPath + "\Lang.lmg"
        If File.Exists(LangFileLoc) Then
            sreader2 = New StreamReader(LangFileLoc)
            Dim ReadFile = New RichTextBox
            ReadFile.Text = sreader2.ReadToEnd()
            sreader2.Close()
            ' Indexes 193 to 195 are the 194th to 196th lines, so the language file needs at least
            ' 196 lines.
            Me.Text = ReadFile.Lines(193)
            Label1.Text = ReadFile.Lines(194)
            Button3.Text = ReadFile.Lines(195)
        Else
            Exit Sub
        End If
    End Sub

    Private Sub Theme_SucessClose(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub
End Class
