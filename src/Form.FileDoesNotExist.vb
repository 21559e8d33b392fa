' FileDoesNotExist is a themed, localized notice dialog that closes a group of other forms when it
' is dismissed. Load takes the background from the 13th line of Configuration.dll and the caption,
' label and button texts from Lang.lmg. Dismissal goes through Button3 or through any close of the
' form. Both paths hide the dialog, close other forms and trigger MainForm's Button20.
Imports System.IO
Partial Public Class FileDoesNotExist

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
    ''' This handler hides the form rather than closing it, so FormClosing is not raised by this
    ''' call. It therefore repeats the AutoStart, Favorites, AddFavorites and Button20 steps of
    ''' SucessClose, then adds Themes, ViewStationsBosnia and EditViewStations.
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
    End Sub
    ''' <summary>
    ''' This runs on every close, whether by code or by the title-bar button. Button20 is clicked
    ''' only after AutoStart, Favorites and AddFavorites have been closed.
    ''' </summary>
    Private Sub SucessClose(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


        Me.Hide()
        AutoStart.Close()
        Favorites.Close()
        AddFavorites.Close()
        MainForm.Button20.PerformClick()
    End Sub
    Private Sub Succes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ''''' theme''''''''''''''''''
        Dim strPath As String
        ' Configuration.dll is read as plain text with a StreamReader and is never loaded as code.
        strPath = My.Application.Info.DirectoryPath & "\Configuration.dll"

        If File.Exists(strPath) Then
            Dim sr As New StreamReader(strPath)
            ' RichTextBox1 serves only to split the configuration text into Lines. When there is
            ' no file, its designer text is what gets checked.
            RichTextBox1.Text = sr.ReadToEnd()
            sr.Close()
        End If
        ' Index 12 is the 13th line and must match exactly, e.g. "SelectedTheme == 5" selects
        ' Background5. Any other text, or fewer than 13 lines, keeps the designer's default
        ' Background.
        If RichTextBox1.Lines.Length > 12 Then
            If (RichTextBox1.Lines(12).ToString() = "SelectedTheme == 0") Then
                Me.BackgroundImage = My.Resources.Background
            End If
            If (RichTextBox1.Lines(12).ToString() = "SelectedTheme == 1") Then
                Me.BackgroundImage = My.Resources.Background1
            End If
            If (RichTextBox1.Lines(12).ToString() = "SelectedTheme == 2") Then
                Me.BackgroundImage = My.Resources.Background2
            End If
            If (RichTextBox1.Lines(12).ToString() = "SelectedTheme == 3") Then
                Me.BackgroundImage = My.Resources.Background3
            End If
            If (RichTextBox1.Lines(12).ToString() = "SelectedTheme == 4") Then
                Me.BackgroundImage = My.Resources.Background4
            End If
            If (RichTextBox1.Lines(12).ToString() = "SelectedTheme == 5") Then
                Me.BackgroundImage = My.Resources.Background5
            End If
            If (RichTextBox1.Lines(12).ToString() = "SelectedTheme == 6") Then
                Me.BackgroundImage = My.Resources.Background6
            End If
        End If

        Dim strPath1 As String
        strPath1 = My.Application.Info.DirectoryPath & "\Lang.lmg"
        If File.Exists(strPath1) Then


            '' citeste din language file

            Dim sr As New StreamReader(strPath1)
            ' Indexes 82 to 84 are the 83rd to 85th lines of Lang.lmg. Nothing checks the line
            ' count, so a file shorter than 85 lines throws IndexOutOfRangeException in Load. If
            ' the file is absent, the empty Else keeps the designer texts.
            Dim lang As New RichTextBox
            lang.Text = sr.ReadToEnd()
            sr.Close()

            '''' set name
            Me.Text = lang.Lines(82)
            ''' atributes options
            Label1.Text = lang.Lines(83)
            Button3.Text = lang.Lines(84)


        Else


        End If
    End Sub
End Class
