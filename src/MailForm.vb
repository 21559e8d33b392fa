' A mail form that sends a message and closes. On load it sets its background from a theme entry
' in a configuration text file and its captions from a language file, both read from the
' executable's folder. On Send it disables the editing controls, passes the trimmed recipient,
' subject, message, account and SMTP fields to sendEmail, re-enables the controls and closes.
Imports System.IO

Public Class MailForm

    Private Sub cmdSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSend.Click
        disControl()
        ' Send the email using our function
        sendEmail(txtRecip.Text.Trim, txtSubj.Text.Trim, txtMessage.Text.Trim, txtGmail_User.Text.Trim, txtGmail_Pass.Text.Trim, txtSMTP_Host.Text.Trim, CInt(txtSMTP_Port.Text.Trim))
        enaControl()
        Close()
    End Sub

    Private Function invalidSendEntry() As Boolean
    End Function

    'Disable controls on the form & show progress
    Private Sub disControl()
        ' Only the recipient, subject, message and Send controls are locked; the account and SMTP
        ' fields stay editable.
        txtRecip.Enabled = False
        txtSubj.Enabled = False
        txtMessage.Enabled = False
        cmdSend.Enabled = False
    End Sub

    'Re-enable the controls
    Private Sub enaControl()
        txtRecip.Enabled = True
        txtSubj.Enabled = True
        txtMessage.Enabled = True
        cmdSend.Enabled = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub

    ''' <summary>
    ''' Each edit menu handler acts on txtMessage alone, whichever control has focus.
    ''' </summary>
    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        txtMessage.Undo()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        txtMessage.Cut()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        txtMessage.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        txtMessage.Paste()
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        txtMessage.Clear()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        txtMessage.SelectAll()
    End Sub
    
    Private Sub MailForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Despite its extension, this file is read as plain text; if it is absent, RichTextBox1
        ' keeps whatever text it already had.
        Dim configFile As String = My.Application.Info.DirectoryPath & "\" & "Configuration.dll"
        Dim r As System.IO.StreamReader

        If File.Exists(configFile) Then
            r = New StreamReader(configFile)
            RichTextBox1.Text = r.ReadToEnd
            r.Close()
        End If

        ' The length check makes index 12, the thirteenth line, safe to read. A value outside
        ' SelectedTheme == 0 to 6 leaves the default background; for example, a thirteenth line
        ' reading SelectedTheme == 3 selects Background3.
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

        Dim lang As String = My.Application.Info.DirectoryPath & "\" & "Lang.lmg"
        If File.Exists(lang) Then
            Dim losad As StreamReader = New StreamReader(lang)
            Dim objrtb As New RichTextBox
            objrtb.Text = losad.ReadToEnd
            losad.Close()
        End If

        If File.Exists(lang) Then

            Dim r2 As System.IO.StreamReader
            ' The language file must hold at least 134 lines: indices 129 to 133 supply the window
            ' title and the captions of Label2, UsernameLabel, Button1 and cmdSend. A shorter file
            ' raises an index exception during load.
            r2 = New StreamReader(lang)
            Dim rt = New RichTextBox()
            rt.Text = r2.ReadToEnd
            r2.Close()

            'Do all the translations

            Me.Text = rt.Lines(129)

            Label2.Text = rt.Lines(130)
            UsernameLabel.Text = rt.Lines(131)
            Button1.Text = rt.Lines(132)
            cmdSend.Text = rt.Lines(133)
        End If

    End Sub

End Class
