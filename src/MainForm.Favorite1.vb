' Loads one of 138 numbered station files into the form's labels when Button10 is clicked. The
' handler first raises Button20's Click, then compares line index 2 of RichTextBox1 with the
' strings 'FavoriteStation1 == 1' through 'FavoriteStation1 == 138' in ascending order. In the
' block whose text matches, it reads Radio Stations\RadioStreamN.msf as UTF-8 and splits it into
' lines through a scratch RichTextBox, which must yield at least nine lines. Indexes 0 to 6 fill
' seven labels, with index 0 falling back to a fixed title when empty, and index 8 goes to
' decoder.WebBrowser1.Navigate before Favorites is hidden. No matching text or a missing file
' leaves the form as Button20's click left it, while a file that is too short shows a message and
' ends the whole handler.
Partial Public Class MainForm

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only Button10's Click is handled, and sender and e are never read. Every favourite block
    ''' below is a separate If rather than an ElseIf, so all 138 comparisons run on each click
    ''' unless a short file triggers Exit Sub partway through.
    ''' </summary>
    Private Sub Button10_Click_1(sender As Object, e As EventArgs) Handles Button10.Click
        ' PerformClick raises Button20's Click synchronously, so its handlers have finished before
        ' RichTextBox1 is read and before any label below is overwritten. When no block matches,
        ' the form keeps whatever state Button20 produced.
        Button20.PerformClick()

        'Favorite Station 1
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 1" Then
            ' File.Exists is given a forward-slash path while the read below uses a backslash, and
            ' Windows resolves both to the same file. Both paths are relative, so they resolve
            ' against the process's current directory. A missing file makes File.Exists return
            ' False, and the block then does nothing and shows no message.
            If System.IO.File.Exists("Radio Stations/RadioStream1.msf") = True Then
                ' Reads the whole file into one string as UTF-8. If the file exists but cannot be
                ' opened, for example because it is locked, the exception is not caught in this
                ' handler, and the labels stay as Button20 left them.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream1.msf", System.Text.Encoding.UTF8)
                ' The RichTextBox serves only to split the text into lines. It is never added to
                ' the form, so nothing on screen changes here.
                Dim lines As New RichTextBox
                ' Assigning Text lets Lines split on line breaks, so a file saved with carriage
                ' return and line feed pairs gives the same lines as one saved with bare line
                ' feeds.
                lines.Text = file
                ' The file needs at least nine lines, indexes 0 to 8. An empty file gives no lines
                ' at all, so the length check below refuses it and the default title
                ' is never used. The default covers only a first line that exists but is blank. A
                ' first line of spaces is not blank by this test and is shown as it is.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Both branches assign Label2, so a load that passes the length check always
                ' replaces the previous station's title.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 go to Label12, Label17, Label11, Label19, Label7 and Label21 in
                ' that order. The length check guarantees that every one of them exists, so none
                ' of these reads can throw. Index 7 is never read, so its content has no effect.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                ' Navigate only starts loading the address at index 8 and returns, so the Hide
                ' below does not wait for the page to finish. Lines after index 8 are ignored: a
                ' twelve-line file uses indexes 0 to 6 and 8 only.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' Hide runs last, after the labels and the navigation. If Navigate throws,
                ' Favorites stays visible even though the labels already show the new station.
                Favorites.Hide()

            End If
        End If

        'Favorite Station 2
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 2" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 2' and
            ' RadioStream2.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream2.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream2.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks 3
                ' to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                ' Label19 takes index 4, the fifth line of RadioStream2.msf.
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 3
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 3" Then
            If System.IO.File.Exists("Radio Stations/RadioStream3.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream3.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream3.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 4
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 4" Then
            ' Because this is a separate If, the test still runs after an earlier block has loaded
            ' a station. It compares a freshly split line index 2 of RichTextBox1 with
            ' 'FavoriteStation1 == 4'.
            If System.IO.File.Exists("Radio Stations/RadioStream4.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream4.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                ' Label21 takes index 6, the last line shown. Index 7 follows it and is never
                ' read.
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 5
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 5" Then
            If System.IO.File.Exists("Radio Stations/RadioStream5.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream5.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream5.msf apart from any
                ' file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 6
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 6" Then
            If System.IO.File.Exists("Radio Stations/RadioStream6.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream6.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream6.msf passes
                ' with Length 12, and its indexes 9 to 11 are never read.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' A first line that is not empty becomes the title exactly as stored in
                    ' RadioStream6.msf.
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()

            End If
        End If

        'Favorite Station 7
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 7" Then
            ' The test compares whole strings, so 'FavoriteStation1 == 7' with a space before or
            ' after it fails. Only the exact text loads RadioStream7.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream7.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream7.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' An empty RadioStream7.msf yields zero lines, and since 0 < 9 it is refused
                ' exactly like a file that is one line short.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 8
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 8" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 8' and
            ' RadioStream8.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream8.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream8.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                ' Text is replaced whole, so Lines below reflects only RadioStream8.msf.
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks 9
                ' to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 9
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 9" Then
            If System.IO.File.Exists("Radio Stations/RadioStream9.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream9.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream9.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 10
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 10" Then
            ' This block also runs as a separate If after the earlier ones. 'FavoriteStation1 ==
            ' 1' never reaches it, and this text never reaches block 1, because whole strings are
            ' compared and they differ by the trailing 0.
            If System.IO.File.Exists("Radio Stations/RadioStream10.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream10.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                ' Label19 takes index 4, the fifth line of RadioStream10.msf.
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 11
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 11" Then
            If System.IO.File.Exists("Radio Stations/RadioStream11.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream11.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream11.msf apart from any
                ' file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 12
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 12" Then
            If System.IO.File.Exists("Radio Stations/RadioStream12.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream12.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream12.msf passes
                ' with Length 12, and its indexes 9 to 11 are never read.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                ' Label21 takes index 6, the last line shown. Index 7 follows it and is never
                ' read.
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()
            End If
        End If

        'Favorite Station 13
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 13" Then
            ' The test compares whole strings, so 'FavoriteStation1 == 13' with a space before or
            ' after it fails. Only the exact text loads RadioStream13.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream13.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream13.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' An empty RadioStream13.msf yields zero lines, and since 0 < 9 it is refused
                ' exactly like a file that is one line short.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 14
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 14" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 14' and
            ' RadioStream14.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream14.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream14.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks 15
                ' to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' A first line that is not empty becomes the title exactly as stored in
                    ' RadioStream14.msf.
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 15
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 15" Then
            If System.IO.File.Exists("Radio Stations/RadioStream15.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream15.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream15.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 16
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 16" Then
            ' Because this is a separate If, the test still runs after an earlier block has loaded
            ' a station. It compares a freshly split line index 2 of RichTextBox1 with
            ' 'FavoriteStation1 == 16'.
            If System.IO.File.Exists("Radio Stations/RadioStream16.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream16.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                ' Text is replaced whole, so Lines below reflects only RadioStream16.msf.
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 17
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 17" Then
            If System.IO.File.Exists("Radio Stations/RadioStream17.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream17.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream17.msf apart from any
                ' file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 18
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 18" Then
            If System.IO.File.Exists("Radio Stations/RadioStream18.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream18.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream18.msf passes
                ' with Length 12, and its indexes 9 to 11 are never read.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                ' Label19 takes index 4, the fifth line of RadioStream18.msf.
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()
            End If
        End If

        'Favorite Station 19
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 19" Then
            ' The test compares whole strings, so 'FavoriteStation1 == 19' with a space before or
            ' after it fails. Only the exact text loads RadioStream19.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream19.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream19.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' An empty RadioStream19.msf yields zero lines, and since 0 < 9 it is refused
                ' exactly like a file that is one line short.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 20
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 20" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 20' and
            ' RadioStream20.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream20.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream20.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks 21
                ' to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                ' Label21 takes index 6, the last line shown. Index 7 follows it and is never
                ' read.
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 21
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 21" Then
            If System.IO.File.Exists("Radio Stations/RadioStream21.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream21.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream21.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 22
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 22" Then
            ' Because this is a separate If, the test still runs after an earlier block has loaded
            ' a station. It compares a freshly split line index 2 of RichTextBox1 with
            ' 'FavoriteStation1 == 22'.
            If System.IO.File.Exists("Radio Stations/RadioStream22.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream22.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' A first line that is not empty becomes the title exactly as stored in
                    ' RadioStream22.msf.
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 23
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 23" Then
            If System.IO.File.Exists("Radio Stations/RadioStream23.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream23.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream23.msf apart from any
                ' file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 24
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 24" Then
            If System.IO.File.Exists("Radio Stations/RadioStream24.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream24.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                ' Text is replaced whole, so Lines below reflects only RadioStream24.msf.
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream24.msf passes
                ' with Length 12, and its indexes 9 to 11 are never read.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()
            End If
        End If

        'Favorite Station 25
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 25" Then
            ' The test compares whole strings, so 'FavoriteStation1 == 25' with a space before or
            ' after it fails. Only the exact text loads RadioStream25.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream25.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream25.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' An empty RadioStream25.msf yields zero lines, and since 0 < 9 it is refused
                ' exactly like a file that is one line short.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 26
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 26" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 26' and
            ' RadioStream26.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream26.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream26.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks 27
                ' to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                ' Label19 takes index 4, the fifth line of RadioStream26.msf.
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 27
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 27" Then
            If System.IO.File.Exists("Radio Stations/RadioStream27.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream27.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream27.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 28
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 28" Then
            ' Because this is a separate If, the test still runs after an earlier block has loaded
            ' a station. It compares a freshly split line index 2 of RichTextBox1 with
            ' 'FavoriteStation1 == 28'.
            If System.IO.File.Exists("Radio Stations/RadioStream28.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream28.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                ' Label21 takes index 6, the last line shown. Index 7 follows it and is never
                ' read.
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 29
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 29" Then
            If System.IO.File.Exists("Radio Stations/RadioStream29.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream29.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream29.msf apart from any
                ' file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 30
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 30" Then
            If System.IO.File.Exists("Radio Stations/RadioStream30.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream30.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream30.msf passes
                ' with Length 12, and its indexes 9 to 11 are never read.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' A first line that is not empty becomes the title exactly as stored in
                    ' RadioStream30.msf.
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()
            End If
        End If

        'Favorite Station 31
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 31" Then
            ' The test compares whole strings, so 'FavoriteStation1 == 31' with a space before or
            ' after it fails. Only the exact text loads RadioStream31.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream31.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream31.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' An empty RadioStream31.msf yields zero lines, and since 0 < 9 it is refused
                ' exactly like a file that is one line short.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 32
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 32" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 32' and
            ' RadioStream32.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream32.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream32.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                ' Text is replaced whole, so Lines below reflects only RadioStream32.msf.
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks 33
                ' to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 33
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 33" Then
            If System.IO.File.Exists("Radio Stations/RadioStream33.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream33.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream33.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 34
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 34" Then
            ' Because this is a separate If, the test still runs after an earlier block has loaded
            ' a station. It compares a freshly split line index 2 of RichTextBox1 with
            ' 'FavoriteStation1 == 34'.
            If System.IO.File.Exists("Radio Stations/RadioStream34.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream34.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                ' Label19 takes index 4, the fifth line of RadioStream34.msf.
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 35
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 35" Then
            If System.IO.File.Exists("Radio Stations/RadioStream35.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream35.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream35.msf apart from any
                ' file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 36
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 36" Then
            If System.IO.File.Exists("Radio Stations/RadioStream36.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream36.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream36.msf passes
                ' with Length 12, and its indexes 9 to 11 are never read.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                ' Label21 takes index 6, the last line shown. Index 7 follows it and is never
                ' read.
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()
            End If
        End If

        'Favorite Station 37
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 37" Then
            ' The test compares whole strings, so 'FavoriteStation1 == 37' with a space before or
            ' after it fails. Only the exact text loads RadioStream37.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream37.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream37.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' An empty RadioStream37.msf yields zero lines, and since 0 < 9 it is refused
                ' exactly like a file that is one line short.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 38
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 38" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 38' and
            ' RadioStream38.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream38.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream38.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks 39
                ' to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' A first line that is not empty becomes the title exactly as stored in
                    ' RadioStream38.msf.
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 39
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 39" Then
            If System.IO.File.Exists("Radio Stations/RadioStream39.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream39.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream39.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 40
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 40" Then
            ' Because this is a separate If, the test still runs after an earlier block has loaded
            ' a station. It compares a freshly split line index 2 of RichTextBox1 with
            ' 'FavoriteStation1 == 40'.
            If System.IO.File.Exists("Radio Stations/RadioStream40.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream40.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                ' Text is replaced whole, so Lines below reflects only RadioStream40.msf.
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 41
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 41" Then
            If System.IO.File.Exists("Radio Stations/RadioStream41.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream41.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream41.msf apart from any
                ' file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 42
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 42" Then
            If System.IO.File.Exists("Radio Stations/RadioStream42.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream42.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream42.msf passes
                ' with Length 12, and its indexes 9 to 11 are never read.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                ' Label19 takes index 4, the fifth line of RadioStream42.msf.
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()
            End If
        End If

        'Favorite Station 43
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 43" Then
            ' The test compares whole strings, so 'FavoriteStation1 == 43' with a space before or
            ' after it fails. Only the exact text loads RadioStream43.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream43.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream43.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' An empty RadioStream43.msf yields zero lines, and since 0 < 9 it is refused
                ' exactly like a file that is one line short.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 44
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 44" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 44' and
            ' RadioStream44.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream44.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream44.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks 45
                ' to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                ' Label21 takes index 6, the last line shown. Index 7 follows it and is never
                ' read.
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 45
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 45" Then
            If System.IO.File.Exists("Radio Stations/RadioStream45.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream45.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream45.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 46
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 46" Then
            ' Because this is a separate If, the test still runs after an earlier block has loaded
            ' a station. It compares a freshly split line index 2 of RichTextBox1 with
            ' 'FavoriteStation1 == 46'.
            If System.IO.File.Exists("Radio Stations/RadioStream46.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream46.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' A first line that is not empty becomes the title exactly as stored in
                    ' RadioStream46.msf.
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 47
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 47" Then
            If System.IO.File.Exists("Radio Stations/RadioStream47.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream47.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream47.msf apart from any
                ' file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 48
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 48" Then
            If System.IO.File.Exists("Radio Stations/RadioStream48.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream48.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                ' Text is replaced whole, so Lines below reflects only RadioStream48.msf.
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream48.msf passes
                ' with Length 12, and its indexes 9 to 11 are never read.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()
            End If
        End If

        'Favorite Station 49
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 49" Then
            ' The test compares whole strings, so 'FavoriteStation1 == 49' with a space before or
            ' after it fails. Only the exact text loads RadioStream49.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream49.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream49.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' An empty RadioStream49.msf yields zero lines, and since 0 < 9 it is refused
                ' exactly like a file that is one line short.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 50
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 50" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 50' and
            ' RadioStream50.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream50.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream50.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks 51
                ' to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                ' Label19 takes index 4, the fifth line of RadioStream50.msf.
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 51
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 51" Then
            If System.IO.File.Exists("Radio Stations/RadioStream51.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream51.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream51.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 52
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 52" Then
            ' Because this is a separate If, the test still runs after an earlier block has loaded
            ' a station. It compares a freshly split line index 2 of RichTextBox1 with
            ' 'FavoriteStation1 == 52'.
            If System.IO.File.Exists("Radio Stations/RadioStream52.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream52.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                ' Label21 takes index 6, the last line shown. Index 7 follows it and is never
                ' read.
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 53
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 53" Then
            If System.IO.File.Exists("Radio Stations/RadioStream53.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream53.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream53.msf apart from any
                ' file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 54
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 54" Then
            If System.IO.File.Exists("Radio Stations/RadioStream54.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream54.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream54.msf passes
                ' with Length 12, and its indexes 9 to 11 are never read.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' A first line that is not empty becomes the title exactly as stored in
                    ' RadioStream54.msf.
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()
            End If
        End If

        'Favorite Station 55
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 55" Then
            ' The test compares whole strings, so 'FavoriteStation1 == 55' with a space before or
            ' after it fails. Only the exact text loads RadioStream55.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream55.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream55.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' An empty RadioStream55.msf yields zero lines, and since 0 < 9 it is refused
                ' exactly like a file that is one line short.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 56
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 56" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 56' and
            ' RadioStream56.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream56.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream56.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                ' Text is replaced whole, so Lines below reflects only RadioStream56.msf.
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks 57
                ' to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 57
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 57" Then
            If System.IO.File.Exists("Radio Stations/RadioStream57.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream57.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream57.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 58
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 58" Then
            ' Because this is a separate If, the test still runs after an earlier block has loaded
            ' a station. It compares a freshly split line index 2 of RichTextBox1 with
            ' 'FavoriteStation1 == 58'.
            If System.IO.File.Exists("Radio Stations/RadioStream58.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream58.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                ' Label19 takes index 4, the fifth line of RadioStream58.msf.
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 59
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 59" Then
            If System.IO.File.Exists("Radio Stations/RadioStream59.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream59.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream59.msf apart from any
                ' file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 60
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 60" Then
            If System.IO.File.Exists("Radio Stations/RadioStream60.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream60.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream60.msf passes
                ' with Length 12, and its indexes 9 to 11 are never read.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                ' Label21 takes index 6, the last line shown. Index 7 follows it and is never
                ' read.
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()
            End If
        End If

        'Favorite Station 61
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 61" Then
            ' The test compares whole strings, so 'FavoriteStation1 == 61' with a space before or
            ' after it fails. Only the exact text loads RadioStream61.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream61.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream61.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' An empty RadioStream61.msf yields zero lines, and since 0 < 9 it is refused
                ' exactly like a file that is one line short.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 62
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 62" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 62' and
            ' RadioStream62.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream62.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream62.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks 63
                ' to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' A first line that is not empty becomes the title exactly as stored in
                    ' RadioStream62.msf.
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 63
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 63" Then
            If System.IO.File.Exists("Radio Stations/RadioStream63.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream63.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream63.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 64
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 64" Then
            ' Because this is a separate If, the test still runs after an earlier block has loaded
            ' a station. It compares a freshly split line index 2 of RichTextBox1 with
            ' 'FavoriteStation1 == 64'.
            If System.IO.File.Exists("Radio Stations/RadioStream64.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream64.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                ' Text is replaced whole, so Lines below reflects only RadioStream64.msf.
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 65
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 65" Then
            If System.IO.File.Exists("Radio Stations/RadioStream65.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream65.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream65.msf apart from any
                ' file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 66
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 66" Then
            If System.IO.File.Exists("Radio Stations/RadioStream66.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream66.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream66.msf passes
                ' with Length 12, and its indexes 9 to 11 are never read.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                ' Label19 takes index 4, the fifth line of RadioStream66.msf.
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()
            End If
        End If

        'Favorite Station 67
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 67" Then
            ' The test compares whole strings, so 'FavoriteStation1 == 67' with a space before or
            ' after it fails. Only the exact text loads RadioStream67.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream67.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream67.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' An empty RadioStream67.msf yields zero lines, and since 0 < 9 it is refused
                ' exactly like a file that is one line short.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 68
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 68" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 68' and
            ' RadioStream68.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream68.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream68.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks 69
                ' to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                ' Label21 takes index 6, the last line shown. Index 7 follows it and is never
                ' read.
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 69
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 69" Then
            If System.IO.File.Exists("Radio Stations/RadioStream69.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream69.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream69.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 70
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 70" Then
            ' Because this is a separate If, the test still runs after an earlier block has loaded
            ' a station. It compares a freshly split line index 2 of RichTextBox1 with
            ' 'FavoriteStation1 == 70'.
            If System.IO.File.Exists("Radio Stations/RadioStream70.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream70.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' A first line that is not empty becomes the title exactly as stored in
                    ' RadioStream70.msf.
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 71
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 71" Then
            If System.IO.File.Exists("Radio Stations/RadioStream71.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream71.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream71.msf apart from any
                ' file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        'Favorite Station 72
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 72" Then
            If System.IO.File.Exists("Radio Stations/RadioStream72.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream72.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                ' Text is replaced whole, so Lines below reflects only RadioStream72.msf.
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream72.msf passes
                ' with Length 12, and its indexes 9 to 11 are never read.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()

            End If
        End If

        'Favorite Station 73
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 73" Then
            ' The test compares whole strings, so 'FavoriteStation1 == 73' with a space before or
            ' after it fails. Only the exact text loads RadioStream73.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream73.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream73.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' An empty RadioStream73.msf yields zero lines, and since 0 < 9 it is refused
                ' exactly like a file that is one line short.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 74
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 74" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 74' and
            ' RadioStream74.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream74.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream74.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks 75
                ' to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                ' Label19 takes index 4, the fifth line of RadioStream74.msf.
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 75
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 75" Then
            If System.IO.File.Exists("Radio Stations/RadioStream75.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream75.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream75.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 76
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 76" Then
            ' Because this is a separate If, the test still runs after an earlier block has loaded
            ' a station. It compares a freshly split line index 2 of RichTextBox1 with
            ' 'FavoriteStation1 == 76'.
            If System.IO.File.Exists("Radio Stations/RadioStream76.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream76.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                ' Label21 takes index 6, the last line shown. Index 7 follows it and is never
                ' read.
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 77
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 77" Then
            If System.IO.File.Exists("Radio Stations/RadioStream77.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream77.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream77.msf apart from any
                ' file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 78
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 78" Then
            If System.IO.File.Exists("Radio Stations/RadioStream78.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream78.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream78.msf passes
                ' with Length 12, and its indexes 9 to 11 are never read.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' A first line that is not empty becomes the title exactly as stored in
                    ' RadioStream78.msf.
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()

            End If
        End If

        'Favorite Station 79
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 79" Then
            ' The test compares whole strings, so 'FavoriteStation1 == 79' with a space before or
            ' after it fails. Only the exact text loads RadioStream79.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream79.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream79.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' An empty RadioStream79.msf yields zero lines, and since 0 < 9 it is refused
                ' exactly like a file that is one line short.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 80
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 80" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 80' and
            ' RadioStream80.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream80.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream80.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                ' Text is replaced whole, so Lines below reflects only RadioStream80.msf.
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks 81
                ' to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 81
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 81" Then
            If System.IO.File.Exists("Radio Stations/RadioStream81.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream81.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream81.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 82
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 82" Then
            ' Because this is a separate If, the test still runs after an earlier block has loaded
            ' a station. It compares a freshly split line index 2 of RichTextBox1 with
            ' 'FavoriteStation1 == 82'.
            If System.IO.File.Exists("Radio Stations/RadioStream82.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream82.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                ' Label19 takes index 4, the fifth line of RadioStream82.msf.
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 83
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 83" Then
            If System.IO.File.Exists("Radio Stations/RadioStream83.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream83.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream83.msf apart from any
                ' file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 84
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 84" Then
            If System.IO.File.Exists("Radio Stations/RadioStream84.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream84.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream84.msf passes
                ' with Length 12, and its indexes 9 to 11 are never read.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                ' Label21 takes index 6, the last line shown. Index 7 follows it and is never
                ' read.
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()

            End If
        End If

        'Favorite Station 85
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 85" Then
            ' The test compares whole strings, so 'FavoriteStation1 == 85' with a space before or
            ' after it fails. Only the exact text loads RadioStream85.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream85.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream85.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' An empty RadioStream85.msf yields zero lines, and since 0 < 9 it is refused
                ' exactly like a file that is one line short.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 86
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 86" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 86' and
            ' RadioStream86.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream86.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream86.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks 87
                ' to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' A first line that is not empty becomes the title exactly as stored in
                    ' RadioStream86.msf.
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 87
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 87" Then
            If System.IO.File.Exists("Radio Stations/RadioStream87.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream87.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream87.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 88
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 88" Then
            ' Because this is a separate If, the test still runs after an earlier block has loaded
            ' a station. It compares a freshly split line index 2 of RichTextBox1 with
            ' 'FavoriteStation1 == 88'.
            If System.IO.File.Exists("Radio Stations/RadioStream88.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream88.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                ' Text is replaced whole, so Lines below reflects only RadioStream88.msf.
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 89
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 89" Then
            If System.IO.File.Exists("Radio Stations/RadioStream89.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream89.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream89.msf apart from any
                ' file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 90
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 90" Then
            If System.IO.File.Exists("Radio Stations/RadioStream90.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream90.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream90.msf passes
                ' with Length 12, and its indexes 9 to 11 are never read.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                ' Label19 takes index 4, the fifth line of RadioStream90.msf.
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()

            End If
        End If

        'Favorite Station 91
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 91" Then
            ' The test compares whole strings, so 'FavoriteStation1 == 91' with a space before or
            ' after it fails. Only the exact text loads RadioStream91.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream91.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream91.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' An empty RadioStream91.msf yields zero lines, and since 0 < 9 it is refused
                ' exactly like a file that is one line short.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 92
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 92" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 92' and
            ' RadioStream92.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream92.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream92.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks 93
                ' to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                ' Label21 takes index 6, the last line shown. Index 7 follows it and is never
                ' read.
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 93
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 93" Then
            If System.IO.File.Exists("Radio Stations/RadioStream93.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream93.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream93.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 94
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 94" Then
            ' Because this is a separate If, the test still runs after an earlier block has loaded
            ' a station. It compares a freshly split line index 2 of RichTextBox1 with
            ' 'FavoriteStation1 == 94'.
            If System.IO.File.Exists("Radio Stations/RadioStream94.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream94.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' A first line that is not empty becomes the title exactly as stored in
                    ' RadioStream94.msf.
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 95
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 95" Then
            If System.IO.File.Exists("Radio Stations/RadioStream95.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream95.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream95.msf apart from any
                ' file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 96
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 96" Then
            If System.IO.File.Exists("Radio Stations/RadioStream96.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream96.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                ' Text is replaced whole, so Lines below reflects only RadioStream96.msf.
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream96.msf passes
                ' with Length 12, and its indexes 9 to 11 are never read.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()

            End If
        End If

        'Favorite Station 97
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 97" Then
            ' The test compares whole strings, so 'FavoriteStation1 == 97' with a space before or
            ' after it fails. Only the exact text loads RadioStream97.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream97.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream97.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' An empty RadioStream97.msf yields zero lines, and since 0 < 9 it is refused
                ' exactly like a file that is one line short.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 98
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 98" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 98' and
            ' RadioStream98.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream98.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream98.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks 99
                ' to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                ' Label19 takes index 4, the fifth line of RadioStream98.msf.
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 99
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 99" Then
            If System.IO.File.Exists("Radio Stations/RadioStream99.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream99.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream99.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 100
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 100" Then
            ' This is a separate If like the rest, and it compares the whole line.
            ' 'FavoriteStation1 == 10' and 'FavoriteStation1 == 100' are different strings, so
            ' each loads only its own file, RadioStream10.msf or RadioStream100.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream100.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream100.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                ' Label21 takes index 6, the last line shown. Index 7 follows it and is never
                ' read.
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 101
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 101" Then
            If System.IO.File.Exists("Radio Stations/RadioStream101.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream101.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream101.msf apart from
                ' any file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 102
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 102" Then
            If System.IO.File.Exists("Radio Stations/RadioStream102.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream102.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream102.msf
                ' passes with Length 12, and its indexes 9 to 11 are never read.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' A first line that is not empty becomes the title exactly as stored in
                    ' RadioStream102.msf.
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()

            End If
        End If

        'Favorite Station 103
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 103" Then
            ' The test compares whole strings, so 'FavoriteStation1 == 103' with a space before or
            ' after it fails. Only the exact text loads RadioStream103.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream103.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream103.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' An empty RadioStream103.msf yields zero lines, and since 0 < 9 it is refused
                ' exactly like a file that is one line short.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 104
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 104" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 104' and
            ' RadioStream104.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream104.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream104.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                ' Text is replaced whole, so Lines below reflects only RadioStream104.msf.
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks
                ' 105 to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 105
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 105" Then
            If System.IO.File.Exists("Radio Stations/RadioStream105.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream105.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream105.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 106
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 106" Then
            ' Because this is a separate If, the test still runs after an earlier block has loaded
            ' a station. It compares a freshly split line index 2 of RichTextBox1 with
            ' 'FavoriteStation1 == 106'.
            If System.IO.File.Exists("Radio Stations/RadioStream106.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream106.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                ' Label19 takes index 4, the fifth line of RadioStream106.msf.
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 107
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 107" Then
            If System.IO.File.Exists("Radio Stations/RadioStream107.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream107.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream107.msf apart from
                ' any file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 108
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 108" Then
            If System.IO.File.Exists("Radio Stations/RadioStream108.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream108.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream108.msf
                ' passes with Length 12, and its indexes 9 to 11 are never read.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                ' Label21 takes index 6, the last line shown. Index 7 follows it and is never
                ' read.
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()

            End If
        End If

        'Favorite Station 109
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 109" Then
            ' The test compares whole strings, so 'FavoriteStation1 == 109' with a space before or
            ' after it fails. Only the exact text loads RadioStream109.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream109.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream109.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' An empty RadioStream109.msf yields zero lines, and since 0 < 9 it is refused
                ' exactly like a file that is one line short.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 110
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 110" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 110' and
            ' RadioStream110.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream110.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream110.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks
                ' 111 to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' A first line that is not empty becomes the title exactly as stored in
                    ' RadioStream110.msf.
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 111
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 111" Then
            If System.IO.File.Exists("Radio Stations/RadioStream111.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream111.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream111.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 112
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 112" Then
            ' Because this is a separate If, the test still runs after an earlier block has loaded
            ' a station. It compares a freshly split line index 2 of RichTextBox1 with
            ' 'FavoriteStation1 == 112'.
            If System.IO.File.Exists("Radio Stations/RadioStream112.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream112.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                ' Text is replaced whole, so Lines below reflects only RadioStream112.msf.
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 113
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 113" Then
            If System.IO.File.Exists("Radio Stations/RadioStream113.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream113.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream113.msf apart from
                ' any file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 114
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 114" Then
            If System.IO.File.Exists("Radio Stations/RadioStream114.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream114.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream114.msf
                ' passes with Length 12, and its indexes 9 to 11 are never read.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                ' Label19 takes index 4, the fifth line of RadioStream114.msf.
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()

            End If
        End If

        'Favorite Station 115
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 115" Then
            ' The test compares whole strings, so 'FavoriteStation1 == 115' with a space before or
            ' after it fails. Only the exact text loads RadioStream115.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream115.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream115.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' An empty RadioStream115.msf yields zero lines, and since 0 < 9 it is refused
                ' exactly like a file that is one line short.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 116
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 116" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 116' and
            ' RadioStream116.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream116.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream116.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks
                ' 117 to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                ' Label21 takes index 6, the last line shown. Index 7 follows it and is never
                ' read.
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 117
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 117" Then
            If System.IO.File.Exists("Radio Stations/RadioStream117.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream117.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream117.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 118
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 118" Then
            ' Because this is a separate If, the test still runs after an earlier block has loaded
            ' a station. It compares a freshly split line index 2 of RichTextBox1 with
            ' 'FavoriteStation1 == 118'.
            If System.IO.File.Exists("Radio Stations/RadioStream118.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream118.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' A first line that is not empty becomes the title exactly as stored in
                    ' RadioStream118.msf.
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 119
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 119" Then
            If System.IO.File.Exists("Radio Stations/RadioStream119.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream119.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream119.msf apart from
                ' any file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 120
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 120" Then
            If System.IO.File.Exists("Radio Stations/RadioStream120.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream120.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                ' Text is replaced whole, so Lines below reflects only RadioStream120.msf.
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream120.msf
                ' passes with Length 12, and its indexes 9 to 11 are never read.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()

            End If
        End If

        'Favorite Station 121
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 121" Then
            ' The test compares whole strings, so 'FavoriteStation1 == 121' with a space before or
            ' after it fails. Only the exact text loads RadioStream121.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream121.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream121.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' An empty RadioStream121.msf yields zero lines, and since 0 < 9 it is refused
                ' exactly like a file that is one line short.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 122
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 122" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 122' and
            ' RadioStream122.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream122.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream122.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks
                ' 123 to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                ' Label19 takes index 4, the fifth line of RadioStream122.msf.
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 123
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 123" Then
            If System.IO.File.Exists("Radio Stations/RadioStream123.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream123.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream123.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 124
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 124" Then
            ' Because this is a separate If, the test still runs after an earlier block has loaded
            ' a station. It compares a freshly split line index 2 of RichTextBox1 with
            ' 'FavoriteStation1 == 124'.
            If System.IO.File.Exists("Radio Stations/RadioStream124.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream124.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                ' Label21 takes index 6, the last line shown. Index 7 follows it and is never
                ' read.
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 125
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 125" Then
            If System.IO.File.Exists("Radio Stations/RadioStream125.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream125.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream125.msf apart from
                ' any file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 126
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 126" Then
            If System.IO.File.Exists("Radio Stations/RadioStream126.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream126.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream126.msf
                ' passes with Length 12, and its indexes 9 to 11 are never read.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' A first line that is not empty becomes the title exactly as stored in
                    ' RadioStream126.msf.
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()

            End If
        End If

        'Favorite Station 127
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 127" Then
            ' The test compares whole strings, so 'FavoriteStation1 == 127' with a space before or
            ' after it fails. Only the exact text loads RadioStream127.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream127.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream127.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' An empty RadioStream127.msf yields zero lines, and since 0 < 9 it is refused
                ' exactly like a file that is one line short.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 128
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 128" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 128' and
            ' RadioStream128.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream128.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream128.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                ' Text is replaced whole, so Lines below reflects only RadioStream128.msf.
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks
                ' 129 to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 129
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 129" Then
            If System.IO.File.Exists("Radio Stations/RadioStream129.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream129.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream129.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 130
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 130" Then
            ' Because this is a separate If, the test still runs after an earlier block has loaded
            ' a station. It compares a freshly split line index 2 of RichTextBox1 with
            ' 'FavoriteStation1 == 130'.
            If System.IO.File.Exists("Radio Stations/RadioStream130.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream130.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                ' Label19 takes index 4, the fifth line of RadioStream130.msf.
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 131
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 131" Then
            If System.IO.File.Exists("Radio Stations/RadioStream131.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream131.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream131.msf apart from
                ' any file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 132
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 132" Then
            If System.IO.File.Exists("Radio Stations/RadioStream132.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream132.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream132.msf
                ' passes with Length 12, and its indexes 9 to 11 are never read.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                ' Label21 takes index 6, the last line shown. Index 7 follows it and is never
                ' read.
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()

            End If
        End If

        'Favorite Station 133
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 133" Then
            ' The test compares whole strings, so 'FavoriteStation1 == 133' with a space before or
            ' after it fails. Only the exact text loads RadioStream133.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream133.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream133.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' An empty RadioStream133.msf yields zero lines, and since 0 < 9 it is refused
                ' exactly like a file that is one line short.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 134
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 134" Then
            ' This block runs only when line index 2 reads exactly 'FavoriteStation1 == 134' and
            ' RadioStream134.msf exists. An absent file skips the block silently.
            If System.IO.File.Exists("Radio Stations/RadioStream134.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream134.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' A short file ends the whole handler here, before any label changes, so blocks
                ' 135 to 138 are never compared. An eight-line file fails because 8 < 9.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' A first line that is not empty becomes the title exactly as stored in
                    ' RadioStream134.msf.
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 135
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 135" Then
            If System.IO.File.Exists("Radio Stations/RadioStream135.msf") = True Then
                ' The check above uses a forward slash and this read a backslash, but both name
                ' the same file relative to the current directory. A read error on
                ' RadioStream135.msf is not caught in this handler.
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream135.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                ' Indexes 1 to 6 fill Label12, Label17, Label11, Label19, Label7 and Label21.
                ' Every block uses this mapping, so a file shows the same in any favourite slot.
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 136
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 136" Then
            ' Because this is a separate If, the test still runs after an earlier block has loaded
            ' a station. It compares a freshly split line index 2 of RichTextBox1 with
            ' 'FavoriteStation1 == 136'.
            If System.IO.File.Exists("Radio Stations/RadioStream136.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream136.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                ' Text is replaced whole, so Lines below reflects only RadioStream136.msf.
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                ' Index 8 is the browser address and index 7 is never read. Navigate returns
                ' before the page loads, so the Hide below does not wait.
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 137
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 137" Then
            If System.IO.File.Exists("Radio Stations/RadioStream137.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream137.msf", System.Text.Encoding.UTF8)
                ' A new splitter in each block keeps the lines of RadioStream137.msf apart from
                ' any file an earlier block read.
                Dim lines As New RichTextBox
                lines.Text = file
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is set on both branches, so after the length check the previous title is
                ' always replaced. It gets line index 0, or the fixed default when that line is
                ' empty.
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                Favorites.Hide()

            End If
        End If

        'Favorite Station 138
        If RichTextBox1.Lines(2).ToString = "FavoriteStation1 == 138" Then
            ' This is the last comparison. A line naming any number above 138, or any other text,
            ' matches no block, so the click ends with only Button20's effects and no message.
            ' Here 'FavoriteStation1 == 138' loads RadioStream138.msf when that file exists.
            If System.IO.File.Exists("Radio Stations/RadioStream138.msf") = True Then
                Dim file As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream138.msf", System.Text.Encoding.UTF8)
                Dim lines As New RichTextBox
                lines.Text = file
                ' Nine lines is the smallest file accepted. A twelve-line RadioStream138.msf
                ' passes with Length 12, and its indexes 9 to 11 are never read. Because this is
                ' the final block, a refused file here skips no other comparison.
                If lines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If lines.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = lines.Lines(0).ToString
                End If
                Label12.Text = lines.Lines(1).ToString
                Label17.Text = lines.Lines(2).ToString
                Label11.Text = lines.Lines(3).ToString
                ' Label19 takes index 4, the fifth line of RadioStream138.msf.
                Label19.Text = lines.Lines(4).ToString
                Label7.Text = lines.Lines(5).ToString
                Label21.Text = lines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(lines.Lines(8).ToString)
                ' This line is reached only after the labels and navigation. No match, a missing
                ' file or a refused short file leaves Favorites as it was.
                Favorites.Hide()

            End If
        End If
    End Sub

End Class
