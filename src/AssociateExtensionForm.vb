Module AssociateExtensionForm
    Public Sub Main()

        If My.Application.CommandLineArgs.Count > 0 Then

            MainForm.RichTextBox2.Text = (My.Computer.FileSystem.ReadAllText(My.Application.CommandLineArgs.Item(0)))

            ' OrElse skips the Lines(8) lookup when there are fewer than nine lines. Either way, a
            ' file with an empty ninth line is rejected before any label changes.
            If MainForm.RichTextBox2.Lines.Length < 9 OrElse MainForm.RichTextBox2.Lines(8).ToString = "" Then
                MsgBox("Invalid stream file")
                Exit Sub
            End If

            ' An empty first line falls back to a fixed title instead of showing a blank name.
            If MainForm.RichTextBox2.Lines(0).ToString = "" Then

                MainForm.Label2.Text = "QuameRix Compatible Stream File"
            Else

                MainForm.Label2.Text = MainForm.RichTextBox2.Lines(0).ToString

            End If

            MainForm.Label12.Text = MainForm.RichTextBox2.Lines(1).ToString

            MainForm.Label17.Text = MainForm.RichTextBox2.Lines(2).ToString

            MainForm.Label11.Text = MainForm.RichTextBox2.Lines(3).ToString

            MainForm.Label19.Text = MainForm.RichTextBox2.Lines(4).ToString

            MainForm.Label7.Text = MainForm.RichTextBox2.Lines(5).ToString

            MainForm.Label21.Text = MainForm.RichTextBox2.Lines(6).ToString

            decoder.WebBrowser1.Navigate(MainForm.RichTextBox2.Lines(8).ToString)

        Else
        End If
    End Sub
    Sub Configuration()
        If My.Application.CommandLineArgs.Count > 0 Then

            InitialForm.RichTextBox1.Text = My.Application.Info.DirectoryPath & "\Configuration.dll"

        Else
        End If
    End Sub
End Module
