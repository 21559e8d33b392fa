' Sets up a dialog that, on load, picks its background from a theme entry in a configuration text
' file and replaces its captions with lines from a language file, both read from the application
' directory. Button1 and the F1 key both open the updates web page in the default browser, and
' Button5 just closes the dialog. If either file is missing, the designer's background or captions
' stay unchanged.
Imports System.IO

Public Class UpdateCheck

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Process.Start("http://updates.example/updates.html")
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' The key is read from the message's WParam rather than keyData, and returning True marks
        ' F1 as handled so base processing skips it.
        If msg.WParam.ToInt32 = Keys.F1 Then

            Process.Start("http://updates.example/updates.html")
            Return True
        End If

        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub LOG1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Read as plain text despite its extension, with the whole file put into RichTextBox1 so
        ' its Lines array can be indexed.
        Dim path As String = My.Application.Info.DirectoryPath & "\Configuration.dll"
        If System.IO.File.Exists(path) = True Then
            Dim readertema As New StreamReader(path)
            RichTextBox1.Text = readertema.ReadToEnd()
            readertema.Close()
        End If

        If RichTextBox1.Lines.Length > 12 Then
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 0" Then Me.BackgroundImage = My.Resources.Background
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 1" Then Me.BackgroundImage = My.Resources.Background1
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 2" Then Me.BackgroundImage = My.Resources.Background2
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 3" Then Me.BackgroundImage = My.Resources.Background3
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 4" Then Me.BackgroundImage = My.Resources.Background4
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 5" Then Me.BackgroundImage = My.Resources.Background5
            If RichTextBox1.Lines(12).ToString = "SelectedTheme == 6" Then Me.BackgroundImage = My.Resources.Background6
        End If

        Dim pathlang As String = My.Application.Info.DirectoryPath & "\Lang.lmg"
        If System.IO.File.Exists(pathlang) = True Then
            Dim readerlang As New StreamReader(pathlang)
            Dim RichTextBoxLang As New RichTextBox
            RichTextBoxLang.Text = readerlang.ReadToEnd()
            readerlang.Close()

            Me.Text = RichTextBoxLang.Lines(213)
            Label4.Text = RichTextBoxLang.Lines(214) & vbNewLine & RichTextBoxLang.Lines(215) & vbNewLine & RichTextBoxLang.Lines(216)
            Button1.Text = RichTextBoxLang.Lines(217)
            Button5.Text = RichTextBoxLang.Lines(218)
        Else
        End If
    End Sub
End Class
