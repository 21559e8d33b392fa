Imports System.IO
Imports System.Windows.Forms
Imports System.Drawing.Text


Public Class AddNewStation_Succes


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
    ''' Hides this dialog rather than closing it, then closes the other forms and clicks
    ''' MainForm.Button20.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


        'Închidem formele
        Me.Hide()
        AutoStart.Close()
        Favorites.Close()
        AddFavorites.Close()
        MainForm.Button20.PerformClick()
        Themes.Close()
        ViewStationsBosnia.Close()
        EditViewStations.Close()

    End Sub

    ''' <summary>
    ''' Also runs when the window is closed directly, so Button20 still fires, but Themes,
    ''' ViewStations and EditViewStations stay open.
    ''' </summary>
    Private Sub SucessClose(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Închidem formele
        Me.Hide()
        AutoStart.Close()
        Favorites.Close()
        AddFavorites.Close()
        MainForm.Button20.PerformClick()

    End Sub

    Private Sub Succes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reads the configuration file as plain text despite its extension. If the file is
        ' missing, RichTextBox1 keeps whatever text it already had, and the theme check below runs
        ' on that text.
        Dim CF As String = My.Application.Info.DirectoryPath & "\Configuration.dll"
        If IO.File.Exists(CF) Then
            ' The reader is closed right after ReadToEnd. The theme choice is then read from
            ' RichTextBox1.Lines instead of from the file.
            Dim sw As New StreamReader(CF)
            RichTextBox1.Text = sw.ReadToEnd
            sw.Close()
        End If
        'Set the theme
        If RichTextBox1.Lines.Length > 12 Then
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 0" Then
                BackgroundImage = My.Resources.Background
            End If
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 1" Then
                BackgroundImage = My.Resources.Background1
            End If
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 2" Then
                BackgroundImage = My.Resources.Background2
            End If
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 3" Then
                BackgroundImage = My.Resources.Background3
            End If
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 4" Then
                BackgroundImage = My.Resources.Background4
            End If
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 5" Then
                BackgroundImage = My.Resources.Background5
            End If
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 6" Then
                BackgroundImage = My.Resources.Background6
            End If
        End If

        ' The language file holds the display strings, one per line, and is looked up by line
        ' position.
        Dim lngf As String = My.Application.Info.DirectoryPath & "\Lang.lmg"

        If File.Exists(lngf) = True Then
            Dim sw As New StreamReader(lngf)
            ' This temporary RichTextBox only splits the file text into Lines. It is never added
            ' to the form.
            Dim tempLanguage As New System.Windows.Forms.RichTextBox
            tempLanguage.Text = sw.ReadToEnd
            sw.Close()
            ' The file needs at least 33 lines. Index 30 becomes the window title, 31 the label
            ' text and 32 the button caption. If the file is absent, the designer texts stay.
            Me.Text = tempLanguage.Lines(30)
            Label1.Text = tempLanguage.Lines(31)
            Button3.Text = tempLanguage.Lines(32)
        Else
        End If

    End Sub
End Class
