Imports System.IO
Public Class MailForm_Sucess

    Private Sub EmailClose(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
       
    End Sub
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Me.Close()

    End Sub

    Private Sub EmailBox_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        ' This is read as plain text. If it is missing, RichTextBox1 keeps its current text and
        ' the theme check runs on that.
        Dim ConfigFile As String = My.Application.Info.DirectoryPath + "\Configuration.dll"
        If System.IO.File.Exists(ConfigFile) Then
            Dim objReader As New System.IO.StreamReader(ConfigFile)
            RichTextBox1.Text = objReader.ReadToEnd
            objReader.Close()
        End If

        ' Matching is exact, so "SelectedTheme == 3" gives Background3, while any other text
        ' leaves the background unchanged.
        If RichTextBox1.Lines.Length > 12 Then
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


        Dim LangFile As String = My.Application.Info.DirectoryPath + "\Lang.lmg"
        If System.IO.File.Exists(LangFile) Then
            Dim objReader As New System.IO.StreamReader(LangFile)
            ' This local box shadows the form's RichTextBox1, so the configuration text stays in
            ' the field.
            Dim RichTextBox1 As New RichTextBox()
            RichTextBox1.Text = objReader.ReadToEnd
            objReader.Close()
            ' The file needs at least 138 lines for these indexes; without the file the designer
            ' texts remain.
            Me.Text = RichTextBox1.Lines(135)
            Label1.Text = RichTextBox1.Lines(136)
            Button12.Text = RichTextBox1.Lines(137)
        Else
        End If

    End Sub

End Class
