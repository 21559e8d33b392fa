' Handles the player's three context menus and a link label, each menu offering the same Play,
' Stop, volume and report actions. Play and Stop share the SaveURL control as their memory of the
' station. Stop copies the address of decoder.WebBrowser1 into SaveURL before loading a halt page,
' and Play navigates to whatever SaveURL holds at that moment. The volume items send Windows
' app-command messages to this form. The report items build a mail naming the station shown in
' Label2 and pass it to sendEmail, which shows the result dialog.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Some Code"
#End Region


#Region "Message Box Menu"
    ''' <summary>
    ''' Sends the same mail as the report menu items. The TextBoxes are never placed on the form;
    ''' they only carry strings into the sendEmail call.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim StationNameMail As New TextBox
        Dim StationNameText As New RichTextBox
        Dim MyGMailAdress As New TextBox
        Dim PMyGMailPassword As New TextBox
        Dim MyGMailSmtpAdress As New TextBox
        Dim MyGMailSmtpPort As New TextBox
        Dim ReceiverMailAdress As New TextBox
        ' Label2 is read at click time, so the mail names whichever station the label shows then.
        ' The body is a greeting, a blank line, the station line, a blank line, and the signature.
        StationNameText.Text = "Hello, this radio station is not working:" & vbNewLine & vbNewLine _
                      & "Name of Radio Station is: " & (Label2.Text) & vbNewLine _
                      & vbNewLine _
                      & "Sent from QuameRix 1.5"

        MyGMailAdress.Text = "sender@mail.example"
        PMyGMailPassword.Text = "YOUR_SMTP_PASSWORD"
        MyGMailSmtpAdress.Text = "smtp.gmail.com"
        ' The port is kept as text, but sendEmail takes it as an Integer. "587" is converted to
        ' 587 at the call, so a value that isn't a number would fail here, outside sendEmail's
        ' Try.
        MyGMailSmtpPort.Text = "587"

        ReceiverMailAdress.Text = "maintainer@mail.example"

        ' The argument order must match sendEmail: recipient, subject, body, sender address,
        ' password, host, port.
        sendEmail(ReceiverMailAdress.Text.Trim, StationNameMail.Text.Trim, StationNameText.Text.Trim, MyGMailAdress.Text.Trim, PMyGMailPassword.Text.Trim, MyGMailSmtpAdress.Text.Trim, MyGMailSmtpPort.Text.Trim)
    End Sub

    Private Sub PlayRadioStationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PlayRadioStationToolStripMenuItem.Click
        ' Navigates to the address last saved by any Stop handler, because all three menus write
        ' the one SaveURL control.
        decoder.WebBrowser1.Navigate(SaveURL.Text)
    End Sub

    ''' <summary>
    ''' The Url must be read before navigating away. Otherwise SaveURL would hold the halt page and
    ''' Play could not return to the station. Url is Nothing before the first navigation, and then
    ''' SaveURL is left as it is.
    ''' </summary>
    Private Sub StopRadioStationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StopRadioStationToolStripMenuItem.Click
        If decoder.WebBrowser1.Url IsNot Nothing Then SaveURL.Text = (decoder.WebBrowser1.Url.ToString)
        decoder.WebBrowser1.Navigate("www.halt-page.example")
    End Sub

    Private Sub IncreaseVolumeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IncreaseVolumeToolStripMenuItem.Click
        ' Each WM_APPCOMMAND sent to this form asks for one volume-up step, and the form's own
        ' handle is also given as the source window. A click therefore raises the volume five
        ' steps; changing the step count means adding or removing calls.
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_UP))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_UP))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_UP))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_UP))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_UP))
    End Sub

    Private Sub DecreaseVolumeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DecreaseVolumeToolStripMenuItem.Click
        ' Mirrors the increase handler: five VOLUME_DOWN messages, so five steps down per click.
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
    End Sub

    ''' <summary>
    ''' Builds the same report as LinkLabel1. A change to the text, addresses or port must be made
    ''' in all four copies to keep them alike.
    ''' </summary>
    Private Sub ReportRadioStationIsntWorkingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReportRadioStationIsntWorkingToolStripMenuItem.Click
        Dim StationNameMail As New TextBox
        Dim StationNameText As New RichTextBox
        Dim MyGMailAdress As New TextBox
        Dim PMyGMailPassword As New TextBox
        Dim MyGMailSmtpAdress As New TextBox
        Dim MyGMailSmtpPort As New TextBox
        Dim ReceiverMailAdress As New TextBox
        StationNameText.Text = "Hello, this radio station is not working:" & vbNewLine & vbNewLine _
                      & "Name of Radio Station is: " & (Label2.Text) & vbNewLine _
                      & vbNewLine _
                      & "Sent from QuameRix 1.5"

        MyGMailAdress.Text = "sender@mail.example"
        PMyGMailPassword.Text = "YOUR_SMTP_PASSWORD"
        MyGMailSmtpAdress.Text = "smtp.gmail.com"
        MyGMailSmtpPort.Text = "587"

        ReceiverMailAdress.Text = "maintainer@mail.example"

        sendEmail(ReceiverMailAdress.Text.Trim, StationNameMail.Text.Trim, StationNameText.Text.Trim, MyGMailAdress.Text.Trim, PMyGMailPassword.Text.Trim, MyGMailSmtpAdress.Text.Trim, MyGMailSmtpPort.Text.Trim)
    End Sub


#End Region

#Region "Message Box Menu 1"
    ''' <summary>
    ''' Menu 1 repeats the first menu's handlers and uses the same SaveURL and decoder browser.
    ''' Stopping from one menu and playing from another therefore works.
    ''' </summary>
    Private Sub PlayRadioStationToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PlayRadioStationToolStripMenuItem1.Click
        decoder.WebBrowser1.Navigate(SaveURL.Text)
    End Sub

    Private Sub StopRadioStationToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles StopRadioStationToolStripMenuItem1.Click
        ' Overwrites any address saved from another menu, since every Stop handler writes the same
        ' SaveURL.
        If decoder.WebBrowser1.Url IsNot Nothing Then SaveURL.Text = (decoder.WebBrowser1.Url.ToString)
        decoder.WebBrowser1.Navigate("www.halt-page.example")
    End Sub

    ''' <summary>
    ''' Five steps up, as in the first menu.
    ''' </summary>
    Private Sub IncreaseVolumeToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles IncreaseVolumeToolStripMenuItem1.Click
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_UP))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_UP))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_UP))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_UP))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_UP))
    End Sub

    ''' <summary>
    ''' Five steps down, as in the first menu.
    ''' </summary>
    Private Sub DecreaseVolumeToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles DecreaseVolumeToolStripMenuItem1.Click
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
    End Sub

    ''' <summary>
    ''' This is the third of four identical report builders; its wording and credentials must stay
    ''' in step with the others.
    ''' </summary>
    Private Sub ReportRadioStationIsntWorkingToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ReportRadioStationIsntWorkingToolStripMenuItem1.Click
        Dim StationNameMail As New TextBox
        Dim StationNameText As New RichTextBox
        Dim MyGMailAdress As New TextBox
        Dim PMyGMailPassword As New TextBox
        Dim MyGMailSmtpAdress As New TextBox
        Dim MyGMailSmtpPort As New TextBox
        Dim ReceiverMailAdress As New TextBox
        StationNameText.Text = "Hello, this radio station is not working:" & vbNewLine & vbNewLine _
                      & "Name of Radio Station is: " & (Label2.Text) & vbNewLine _
                      & vbNewLine _
                      & "Sent from QuameRix 1.5"

        MyGMailAdress.Text = "sender@mail.example"
        PMyGMailPassword.Text = "YOUR_SMTP_PASSWORD"
        MyGMailSmtpAdress.Text = "smtp.gmail.com"
        MyGMailSmtpPort.Text = "587"

        ReceiverMailAdress.Text = "maintainer@mail.example"

        sendEmail(ReceiverMailAdress.Text.Trim, StationNameMail.Text.Trim, StationNameText.Text.Trim, MyGMailAdress.Text.Trim, PMyGMailPassword.Text.Trim, MyGMailSmtpAdress.Text.Trim, MyGMailSmtpPort.Text.Trim)
    End Sub


#End Region

#Region "Message Box Menu 2"

    ''' <summary>
    ''' Menu 2 is a third copy of the same handlers, again sharing SaveURL and decoder.WebBrowser1.
    ''' </summary>
    Private Sub PlayRadioStationToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles PlayRadioStationToolStripMenuItem2.Click
        decoder.WebBrowser1.Navigate(SaveURL.Text)
    End Sub

    ''' <summary>
    ''' Url.ToString stores the full address the browser currently holds, including any query, so
    ''' Play later reloads that exact address.
    ''' </summary>
    Private Sub StopRadioStationToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles StopRadioStationToolStripMenuItem2.Click
        If decoder.WebBrowser1.Url IsNot Nothing Then SaveURL.Text = (decoder.WebBrowser1.Url.ToString)
        decoder.WebBrowser1.Navigate("www.halt-page.example")
    End Sub

    ''' <summary>
    ''' Five steps up per click, matching the other two increase handlers.
    ''' </summary>
    Private Sub IncreaseVolumeToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles IncreaseVolumeToolStripMenuItem2.Click
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_UP))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_UP))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_UP))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_UP))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_UP))
    End Sub

    ''' <summary>
    ''' Five steps down per click, matching the other two decrease handlers.
    ''' </summary>
    Private Sub DecreaseVolumeToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles DecreaseVolumeToolStripMenuItem2.Click
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
    End Sub

    ''' <summary>
    ''' This is the fourth report copy. Like the others, it holds up the UI thread while sendEmail
    ''' talks to the server and then shows its dialog modally.
    ''' </summary>
    Private Sub ReportRadioStationIsntWorkingToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ReportRadioStationIsntWorkingToolStripMenuItem2.Click
        Dim StationNameMail As New TextBox
        Dim StationNameText As New RichTextBox
        Dim MyGMailAdress As New TextBox
        Dim PMyGMailPassword As New TextBox
        Dim MyGMailSmtpAdress As New TextBox
        Dim MyGMailSmtpPort As New TextBox
        Dim ReceiverMailAdress As New TextBox
        StationNameText.Text = "Hello, this radio station is not working:" & vbNewLine & vbNewLine _
                      & "Name of Radio Station is: " & (Label2.Text) & vbNewLine _
                      & vbNewLine _
                      & "Sent from QuameRix 1.5"

        MyGMailAdress.Text = "sender@mail.example"
        PMyGMailPassword.Text = "YOUR_SMTP_PASSWORD"
        MyGMailSmtpAdress.Text = "smtp.gmail.com"
        MyGMailSmtpPort.Text = "587"

        ReceiverMailAdress.Text = "maintainer@mail.example"

        sendEmail(ReceiverMailAdress.Text.Trim, StationNameMail.Text.Trim, StationNameText.Text.Trim, MyGMailAdress.Text.Trim, PMyGMailPassword.Text.Trim, MyGMailSmtpAdress.Text.Trim, MyGMailSmtpPort.Text.Trim)
    End Sub


#End Region

    ''' <summary>
    ''' Shows the decoder form whose WebBrowser1 every Play and Stop handler in this file drives.
    ''' </summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs)
        decoder.Show()
    End Sub
End Class
