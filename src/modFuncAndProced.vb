' Sends one mail through an SMTP server with SSL and reports the outcome in the MailForm_Sucess
' dialog. It also rewrites a single line of the Configuration.dll file in the program's folder.
' sendEmail catches any failure inside its body and shows it as an error dialog, so callers get no
' exception back from sending.
Imports System.Net.Mail

Module modFuncAndProced

    Sub sendEmail(ByVal PstrRecip As String,
              ByVal PstrSubj As String,
              ByVal PstrMsg As String,
              ByVal PstrFromAdd As String,
              ByVal PstrPass As String,
              ByVal PstrSMTP_Host As String,
              ByVal PstrSMTP_Port As Integer)

        Try
            Dim smtp As New SmtpClient
            Dim Mail As New MailMessage
            Try
                smtp.EnableSsl = True
                smtp.Credentials = New System.Net.NetworkCredential(PstrFromAdd, PstrPass)
                smtp.Port = PstrSMTP_Port
                smtp.Host = PstrSMTP_Host
                Mail.From = New MailAddress(PstrFromAdd, "QuameRix User")
                Mail.To.Add(PstrRecip)
                Mail.Subject = PstrSubj
                Mail.Body = PstrMsg
                smtp.Send(Mail)
            Finally
                Mail.Dispose()
                smtp.Dispose()
            End Try
            MailForm_Sucess.Label1.Text = "Informations has successfully sent!"
            If Not AddNewStation.RichTextBox1.Text = "" Then
                MailForm_Sucess.ShowDialog()
            Else
                MailForm_Sucess.ShowDialog()
            End If
        Catch ex As Exception
            MailForm_Sucess.PictureBox1.BackgroundImage = My.Resources.Alarm_Error_icon
            MailForm_Sucess.Label1.Text = "Informations is not successfully sent!"
            MailForm_Sucess.MinimumSize = New Size(505, 166)
            MailForm_Sucess.MaximumSize = New Size(505, 166)
            MailForm_Sucess.Size = New Size(505, 166)
            MailForm_Sucess.Button12.Location = New Point(385, 88)
            MailForm_Sucess.ShowDialog()
            MailForm_Sucess.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Replaces one line of Configuration.dll and writes every other line back as it was,
    ''' keeping the file's line separator.
    ''' </summary>
    Sub SaveConfigurationLine(ByVal Index As Integer, ByVal Text As String)
        Dim ConfigDLL As String = My.Application.Info.DirectoryPath & "\Configuration.dll"
        Dim ConfigLines() As String = Split(IO.File.ReadAllText(ConfigDLL), vbLf)
        ' For example, "a\r\nb\r\n" splits into "a\r", "b\r" and "". Saving "x" at index 1 gives
        ' "x\r", and the join restores "a\r\nx\r\n". An Index past the last piece throws.
        If ConfigLines(Index).EndsWith(vbCr) Then Text &= vbCr
        ConfigLines(Index) = Text
        IO.File.WriteAllText(ConfigDLL, Join(ConfigLines, vbLf))
    End Sub
End Module
