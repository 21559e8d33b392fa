Imports System.IO

Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Runs on each Button18 click. Each of the 138 blocks below compares the same eleventh line of
    ''' RichTextBox1 with its own key, so only the number after "==" decides which RadioStream file,
    ''' if any, is loaded. A value that matches no key, such as "FavoriteStation9 == 139", leaves
    ''' every label untouched and ends the click without any message.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' PerformClick raises Button20's Click handling synchronously when that button can be
        ' selected. Anything that handling changes, including the contents of RichTextBox1, is
        ' therefore already in place when Lines(10) is read below.
        Button20.PerformClick()
        ' Lines(10) is the eleventh line, so RichTextBox1 must hold at least eleven lines or the
        ' indexing throws before any block does its work. The match covers the whole string:
        ' "FavoriteStation9 == 1" selects this block, while "FavoriteStation9 == 1 " with a
        ' trailing space, or "FavoriteStation9 == 01", selects none. "FavoriteStation9 == 10" also
        ' fails here, because a prefix is not enough.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 1" Then
            ' File.Exists returns False for a missing file and also for a path it cannot check. In
            ' that case this block does nothing at all: no message, the labels keep their previous
            ' text, and Favorites stays as it was. The path is relative, so it is resolved against
            ' the process's current directory and not necessarily the program's own folder.
            If File.Exists("Radio Stations/RadioStream1.msf") Then

                ' The existence check uses a forward slash and the read uses a backslash; Windows
                ' treats both as separators, so they name the same file. The read can still fail,
                ' for instance if the file is deleted or locked after the check. Such an exception
                ' is not caught in this handler and leaves it before any label changes.
                Dim realfile1 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream1.msf", System.Text.Encoding.UTF8)
                ' The RichTextBox is created only so that its Lines property splits the text at
                ' line breaks. It is never added to a form, so nothing appears on screen.
                Dim tx1 As RichTextBox = New RichTextBox()
                tx1.Text = realfile1
                ' An empty first line shows the fixed title instead. A file with no text at
                ' all gives an empty Lines array and is refused by the check, rather than falling
                ' back to the default title.
                If tx1.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' A first line made only of spaces is not equal to "", so it is copied to Label2
                ' as it is, and the title label can look blank.
                If tx1.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx1.Lines(0).ToString
                End If
                Label12.Text = tx1.Lines(1).ToString
                Label17.Text = tx1.Lines(2).ToString
                Label11.Text = tx1.Lines(3).ToString
                Label19.Text = tx1.Lines(4).ToString
                Label7.Text = tx1.Lines(5).ToString
                Label21.Text = tx1.Lines(6).ToString
                ' Index 7 is never read; the stream address must be the ninth line, index 8.
                ' For example, a file of exactly eight lines with no final line break is refused
                ' before any label is updated. The same eight lines followed by a line
                ' break give an empty ninth entry, and that empty string is what gets passed
                ' to Navigate.
                decoder.WebBrowser1.Navigate(tx1.Lines(8).ToString)
                ' Hiding Favorites is the last step, so it happens only once the labels are filled
                ' and Navigate has been called. A file refused by the length check exits before
                ' this point and leaves Favorites in whatever state it was.
                Favorites.Hide()
            End If

        End If
        ' This is a separate If rather than an ElseIf, so it is tested whether or not block 1
        ' matched. The string "FavoriteStation9 == 2" selects Radio Stations\RadioStream2.msf.
        ' "FavoriteStation9 == 20" does not match here, because the comparison is on the whole
        ' line.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 2" Then
            If File.Exists("Radio Stations/RadioStream2.msf") Then

                Dim realfile2 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream2.msf", System.Text.Encoding.UTF8)
                Dim tx2 As RichTextBox = New RichTextBox()
                tx2.Text = realfile2
                ' Exit Sub leaves the whole handler, not just this block. For a seven-line
                ' RadioStream2.msf the message box shows, and none of the remaining 136
                ' comparisons run; with the line unchanged, they could not have matched anyway.
                If tx2.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx2.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx2.Lines(0).ToString
                End If
                Label12.Text = tx2.Lines(1).ToString
                Label17.Text = tx2.Lines(2).ToString
                Label11.Text = tx2.Lines(3).ToString
                Label19.Text = tx2.Lines(4).ToString
                Label7.Text = tx2.Lines(5).ToString
                Label21.Text = tx2.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx2.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 3" maps to RadioStream3.msf. The number in the key and the
        ' number in both file paths are separate literals, so renumbering a block means editing
        ' all three strings together.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 3" Then
            ' When RadioStream3.msf is absent, the block is skipped without feedback. The later
            ' comparisons for 4 to 138 still run, but none of them can equal the same line.
            If File.Exists("Radio Stations/RadioStream3.msf") Then

                Dim realfile3 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream3.msf", System.Text.Encoding.UTF8)
                Dim tx3 As RichTextBox = New RichTextBox()
                tx3.Text = realfile3
                If tx3.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx3.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx3.Lines(0).ToString
                End If
                Label12.Text = tx3.Lines(1).ToString
                Label17.Text = tx3.Lines(2).ToString
                Label11.Text = tx3.Lines(3).ToString
                Label19.Text = tx3.Lines(4).ToString
                Label7.Text = tx3.Lines(5).ToString
                Label21.Text = tx3.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx3.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Reached for "FavoriteStation9 == 4". Each If reads RichTextBox1.Lines(10) again rather
        ' than reusing an earlier result, so the eleventh line must still exist when this test
        ' runs.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 4" Then
            If File.Exists("Radio Stations/RadioStream4.msf") Then

                ' RadioStream4.msf is decoded in one read using the fixed UTF-8 encoding. Titles
                ' and other text saved as UTF-8 therefore reach the labels with their non-ASCII
                ' characters intact.
                Dim realfile4 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream4.msf", System.Text.Encoding.UTF8)
                Dim tx4 As RichTextBox = New RichTextBox()
                tx4.Text = realfile4
                If tx4.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx4.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx4.Lines(0).ToString
                End If
                Label12.Text = tx4.Lines(1).ToString
                Label17.Text = tx4.Lines(2).ToString
                Label11.Text = tx4.Lines(3).ToString
                Label19.Text = tx4.Lines(4).ToString
                Label7.Text = tx4.Lines(5).ToString
                Label21.Text = tx4.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx4.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 5". A leading space, as in " FavoriteStation9 == 5",
        ' makes every one of the 138 comparisons fail, and the click ends with nothing loaded.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 5" Then
            If File.Exists("Radio Stations/RadioStream5.msf") Then

                Dim realfile5 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream5.msf", System.Text.Encoding.UTF8)
                Dim tx5 As RichTextBox = New RichTextBox()
                tx5.Text = realfile5
                If tx5.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx5.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx5.Lines(0).ToString
                End If
                Label12.Text = tx5.Lines(1).ToString
                ' Label17 takes index 2, the third line of RadioStream5.msf. The label numbers do
                ' not follow the line order, so map each index by reading these assignments rather
                ' than by label number.
                Label17.Text = tx5.Lines(2).ToString
                Label11.Text = tx5.Lines(3).ToString
                Label19.Text = tx5.Lines(4).ToString
                Label7.Text = tx5.Lines(5).ToString
                Label21.Text = tx5.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx5.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 6" loads RadioStream6.msf. Only the eleventh line is consulted,
        ' so the same text on any other line of RichTextBox1 has no effect on which block runs.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 6" Then
            If File.Exists("Radio Stations/RadioStream6.msf") Then

                Dim realfile6 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream6.msf", System.Text.Encoding.UTF8)
                Dim tx6 As RichTextBox = New RichTextBox()
                tx6.Text = realfile6
                If tx6.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx6.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx6.Lines(0).ToString
                End If
                Label12.Text = tx6.Lines(1).ToString
                Label17.Text = tx6.Lines(2).ToString
                Label11.Text = tx6.Lines(3).ToString
                Label19.Text = tx6.Lines(4).ToString
                Label7.Text = tx6.Lines(5).ToString
                Label21.Text = tx6.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx6.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Handles "FavoriteStation9 == 7" by loading RadioStream7.msf. By the time this runs,
        ' blocks 1 to 6 have already compared and failed, and a failed comparison touches no
        ' label.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 7" Then
            If File.Exists("Radio Stations/RadioStream7.msf") Then

                Dim realfile7 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream7.msf", System.Text.Encoding.UTF8)
                Dim tx7 As RichTextBox = New RichTextBox()
                ' Assigning Text is what fills the Lines array that the steps below index into.
                ' tx7 and realfile7 are declared inside this If, so they exist only for this
                ' block.
                tx7.Text = realfile7
                If tx7.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx7.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx7.Lines(0).ToString
                End If
                Label12.Text = tx7.Lines(1).ToString
                Label17.Text = tx7.Lines(2).ToString
                Label11.Text = tx7.Lines(3).ToString
                Label19.Text = tx7.Lines(4).ToString
                Label7.Text = tx7.Lines(5).ToString
                Label21.Text = tx7.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx7.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Reached with "FavoriteStation9 == 8". "FavoriteStation9 == 80" and "FavoriteStation9 ==
        ' 88" are separate keys handled further down, not here, because the line must equal the
        ' key exactly.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 8" Then
            If File.Exists("Radio Stations/RadioStream8.msf") Then

                Dim realfile8 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream8.msf", System.Text.Encoding.UTF8)
                Dim tx8 As RichTextBox = New RichTextBox()
                tx8.Text = realfile8
                ' A RadioStream8.msf holding only a title and two more lines gives Lines.Length 3.
                ' That is below 9, so the message box shows and the handler returns with every
                ' label unchanged.
                If tx8.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx8.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx8.Lines(0).ToString
                End If
                Label12.Text = tx8.Lines(1).ToString
                Label17.Text = tx8.Lines(2).ToString
                Label11.Text = tx8.Lines(3).ToString
                Label19.Text = tx8.Lines(4).ToString
                Label7.Text = tx8.Lines(5).ToString
                Label21.Text = tx8.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx8.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 9" loads RadioStream9.msf. The "9" inside "FavoriteStation9" is
        ' the same in every key; only the number after "==" selects the file.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 9" Then
            If File.Exists("Radio Stations/RadioStream9.msf") Then

                Dim realfile9 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream9.msf", System.Text.Encoding.UTF8)
                Dim tx9 As RichTextBox = New RichTextBox()
                tx9.Text = realfile9
                If tx9.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only an exactly empty first line triggers the fixed title. If the first line of
                ' RadioStream9.msf holds a single tab, that tab is what Label2 shows.
                If tx9.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx9.Lines(0).ToString
                End If
                Label12.Text = tx9.Lines(1).ToString
                Label17.Text = tx9.Lines(2).ToString
                Label11.Text = tx9.Lines(3).ToString
                Label19.Text = tx9.Lines(4).ToString
                Label7.Text = tx9.Lines(5).ToString
                Label21.Text = tx9.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx9.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 10". Block 1's key "FavoriteStation9 == 1" did not
        ' match this line, because the comparison covers the full string and not a prefix.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 10" Then
            If File.Exists("Radio Stations/RadioStream10.msf") Then

                Dim realfile10 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream10.msf", System.Text.Encoding.UTF8)
                Dim tx10 As RichTextBox = New RichTextBox()
                tx10.Text = realfile10
                If tx10.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx10.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx10.Lines(0).ToString
                End If
                Label12.Text = tx10.Lines(1).ToString
                Label17.Text = tx10.Lines(2).ToString
                Label11.Text = tx10.Lines(3).ToString
                Label19.Text = tx10.Lines(4).ToString
                Label7.Text = tx10.Lines(5).ToString
                Label21.Text = tx10.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx10.Lines(8).ToString)
                ' Favorites is hidden only after a successful load of RadioStream10.msf. When the
                ' file is missing, the If above is skipped and Favorites stays in whatever state
                ' it was.
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 11" selects RadioStream11.msf under the Radio Stations folder
        ' of the current directory. Starting the program from another working directory makes this
        ' check look in a different folder.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 11" Then
            If File.Exists("Radio Stations/RadioStream11.msf") Then

                ' If RadioStream11.msf vanishes between File.Exists and this read, ReadAllText
                ' throws. The exception leaves the handler, because there is no Try block around
                ' the read, and no label has been changed yet.
                Dim realfile11 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream11.msf", System.Text.Encoding.UTF8)
                Dim tx11 As RichTextBox = New RichTextBox()
                tx11.Text = realfile11
                If tx11.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx11.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx11.Lines(0).ToString
                End If
                Label12.Text = tx11.Lines(1).ToString
                Label17.Text = tx11.Lines(2).ToString
                Label11.Text = tx11.Lines(3).ToString
                Label19.Text = tx11.Lines(4).ToString
                Label7.Text = tx11.Lines(5).ToString
                Label21.Text = tx11.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx11.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 12" selects file RadioStream12.msf. Each of these If statements
        ' runs even after an earlier one has loaded a file, because they are not chained with
        ' ElseIf. With an unchanged line, at most one of them can match.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 12" Then
            If File.Exists("Radio Stations/RadioStream12.msf") Then

                Dim realfile12 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream12.msf", System.Text.Encoding.UTF8)
                Dim tx12 As RichTextBox = New RichTextBox()
                tx12.Text = realfile12
                If tx12.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx12.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx12.Lines(0).ToString
                End If
                Label12.Text = tx12.Lines(1).ToString
                Label17.Text = tx12.Lines(2).ToString
                ' Index 3 of RadioStream12.msf, the fourth line, lands in Label11.
                Label11.Text = tx12.Lines(3).ToString
                Label19.Text = tx12.Lines(4).ToString
                Label7.Text = tx12.Lines(5).ToString
                Label21.Text = tx12.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx12.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Matches "FavoriteStation9 == 13" only. No comparison result is stored, so the eleventh
        ' line is fetched again for each of the 138 tests.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 13" Then
            If File.Exists("Radio Stations/RadioStream13.msf") Then

                Dim realfile13 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream13.msf", System.Text.Encoding.UTF8)
                Dim tx13 As RichTextBox = New RichTextBox()
                tx13.Text = realfile13
                If tx13.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx13.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx13.Lines(0).ToString
                End If
                Label12.Text = tx13.Lines(1).ToString
                Label17.Text = tx13.Lines(2).ToString
                Label11.Text = tx13.Lines(3).ToString
                ' Label7 receives index 5, the sixth line of RadioStream13.msf. An empty sixth
                ' line simply clears Label7; no fallback text is used here.
                Label19.Text = tx13.Lines(4).ToString
                Label7.Text = tx13.Lines(5).ToString
                Label21.Text = tx13.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx13.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 14" the file RadioStream14.msf is used. Its number is written
        ' into both the existence check and the read, so both paths must be edited together.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 14" Then
            If File.Exists("Radio Stations/RadioStream14.msf") Then

                Dim realfile14 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream14.msf", System.Text.Encoding.UTF8)
                Dim tx14 As RichTextBox = New RichTextBox()
                tx14.Text = realfile14
                If tx14.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx14.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx14.Lines(0).ToString
                End If
                Label12.Text = tx14.Lines(1).ToString
                Label17.Text = tx14.Lines(2).ToString
                Label11.Text = tx14.Lines(3).ToString
                Label19.Text = tx14.Lines(4).ToString
                Label7.Text = tx14.Lines(5).ToString
                ' Label21 is the last label filled, from index 6 of RadioStream14.msf. The next
                ' statement reads index 8, so the line between them does not affect any label.
                Label21.Text = tx14.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx14.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 15" loads RadioStream15.msf. The same key typed with two spaces
        ' after "==" fails every block, because the spacing is part of the compared string.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 15" Then
            If File.Exists("Radio Stations/RadioStream15.msf") Then

                Dim realfile15 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream15.msf", System.Text.Encoding.UTF8)
                ' Splitting goes through the RichTextBox's Lines property, so line breaks of
                ' either the CRLF or the LF style in RadioStream15.msf give the same entries. No
                ' line-break characters remain inside the entries.
                Dim tx15 As RichTextBox = New RichTextBox()
                tx15.Text = realfile15
                If tx15.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx15.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx15.Lines(0).ToString
                End If
                Label12.Text = tx15.Lines(1).ToString
                Label17.Text = tx15.Lines(2).ToString
                Label11.Text = tx15.Lines(3).ToString
                Label19.Text = tx15.Lines(4).ToString
                Label7.Text = tx15.Lines(5).ToString
                Label21.Text = tx15.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx15.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected when the eleventh line reads "FavoriteStation9 == 16". Numbers that have no key
        ' here, such as 139, never reach any file, so RadioStream139.msf would never be read by
        ' this handler.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 16" Then
            If File.Exists("Radio Stations/RadioStream16.msf") Then

                Dim realfile16 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream16.msf", System.Text.Encoding.UTF8)
                Dim tx16 As RichTextBox = New RichTextBox()
                tx16.Text = realfile16
                ' The check guarantees that indexes 0 to 8 exist before any of them is read. The
                ' assignments below therefore cannot run past the end of the Lines array for
                ' RadioStream16.msf.
                If tx16.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx16.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx16.Lines(0).ToString
                End If
                Label12.Text = tx16.Lines(1).ToString
                Label17.Text = tx16.Lines(2).ToString
                Label11.Text = tx16.Lines(3).ToString
                Label19.Text = tx16.Lines(4).ToString
                Label7.Text = tx16.Lines(5).ToString
                Label21.Text = tx16.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx16.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 17" loads file RadioStream17.msf. If the key matches but the
        ' file is missing, the click produces no visible change at all.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 17" Then
            If File.Exists("Radio Stations/RadioStream17.msf") Then

                Dim realfile17 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream17.msf", System.Text.Encoding.UTF8)
                Dim tx17 As RichTextBox = New RichTextBox()
                tx17.Text = realfile17
                If tx17.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx17.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx17.Lines(0).ToString
                End If
                Label12.Text = tx17.Lines(1).ToString
                Label17.Text = tx17.Lines(2).ToString
                Label11.Text = tx17.Lines(3).ToString
                Label19.Text = tx17.Lines(4).ToString
                Label7.Text = tx17.Lines(5).ToString
                Label21.Text = tx17.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx17.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Handles "FavoriteStation9 == 18" by reading RadioStream18.msf. The line it compares
        ' against is read after Button20's click handling has already run at the top of the
        ' handler.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 18" Then
            If File.Exists("Radio Stations/RadioStream18.msf") Then

                Dim realfile18 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream18.msf", System.Text.Encoding.UTF8)
                Dim tx18 As RichTextBox = New RichTextBox()
                tx18.Text = realfile18
                If tx18.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx18.Lines(0).ToString = "" Then
                    ' The fixed title is used only for Label2. The other six labels have no
                    ' fallback, so an empty line in RadioStream18.msf shows as empty text.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx18.Lines(0).ToString
                End If
                Label12.Text = tx18.Lines(1).ToString
                Label17.Text = tx18.Lines(2).ToString
                Label11.Text = tx18.Lines(3).ToString
                Label19.Text = tx18.Lines(4).ToString
                Label7.Text = tx18.Lines(5).ToString
                Label21.Text = tx18.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx18.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 19" selects RadioStream19.msf. After this block, 119 more
        ' blocks follow, and each one still compares the line.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 19" Then
            ' File.Exists only reports files. A folder named RadioStream19.msf would make it
            ' return False, and the block would be skipped.
            If File.Exists("Radio Stations/RadioStream19.msf") Then

                Dim realfile19 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream19.msf", System.Text.Encoding.UTF8)
                Dim tx19 As RichTextBox = New RichTextBox()
                tx19.Text = realfile19
                If tx19.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx19.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx19.Lines(0).ToString
                End If
                Label12.Text = tx19.Lines(1).ToString
                Label17.Text = tx19.Lines(2).ToString
                Label11.Text = tx19.Lines(3).ToString
                Label19.Text = tx19.Lines(4).ToString
                Label7.Text = tx19.Lines(5).ToString
                Label21.Text = tx19.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx19.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 20" the file is RadioStream20.msf. This key and block 2's
        ' "FavoriteStation9 == 2" can never both match the same line.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 20" Then
            If File.Exists("Radio Stations/RadioStream20.msf") Then

                Dim realfile20 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream20.msf", System.Text.Encoding.UTF8)
                Dim tx20 As RichTextBox = New RichTextBox()
                tx20.Text = realfile20
                If tx20.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx20.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx20.Lines(0).ToString
                End If
                ' Label12 receives index 1, the second line of RadioStream20.msf, which follows
                ' the title line.
                Label12.Text = tx20.Lines(1).ToString
                Label17.Text = tx20.Lines(2).ToString
                Label11.Text = tx20.Lines(3).ToString
                Label19.Text = tx20.Lines(4).ToString
                Label7.Text = tx20.Lines(5).ToString
                Label21.Text = tx20.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx20.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 21". A match with an existing RadioStream21.msf that passes the
        ' nine-line check replaces all seven label texts in one click.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 21" Then
            If File.Exists("Radio Stations/RadioStream21.msf") Then

                Dim realfile21 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream21.msf", System.Text.Encoding.UTF8)
                Dim tx21 As RichTextBox = New RichTextBox()
                tx21.Text = realfile21
                ' The message box waits until the user dismisses it, and then the handler returns.
                ' A short RadioStream21.msf therefore leaves the labels showing whatever the
                ' previous load put there.
                If tx21.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx21.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx21.Lines(0).ToString
                End If
                Label12.Text = tx21.Lines(1).ToString
                Label17.Text = tx21.Lines(2).ToString
                Label11.Text = tx21.Lines(3).ToString
                Label19.Text = tx21.Lines(4).ToString
                Label7.Text = tx21.Lines(5).ToString
                Label21.Text = tx21.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx21.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 22" to load RadioStream22.msf. An empty eleventh line
        ' in RichTextBox1 matches none of the 138 keys, so nothing happens.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 22" Then
            If File.Exists("Radio Stations/RadioStream22.msf") Then

                Dim realfile22 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream22.msf", System.Text.Encoding.UTF8)
                Dim tx22 As RichTextBox = New RichTextBox()
                tx22.Text = realfile22
                If tx22.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx22.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' A non-empty first line of RadioStream22.msf is copied to Label2 unchanged,
                    ' with no trimming and no length limit.
                    Label2.Text = tx22.Lines(0).ToString
                End If
                Label12.Text = tx22.Lines(1).ToString
                Label17.Text = tx22.Lines(2).ToString
                Label11.Text = tx22.Lines(3).ToString
                Label19.Text = tx22.Lines(4).ToString
                Label7.Text = tx22.Lines(5).ToString
                Label21.Text = tx22.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx22.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 23" loads file RadioStream23.msf. The string test comes before
        ' the file is touched, so blocks whose key does not match never access the disk.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 23" Then
            If File.Exists("Radio Stations/RadioStream23.msf") Then

                Dim realfile23 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream23.msf", System.Text.Encoding.UTF8)
                Dim tx23 As RichTextBox = New RichTextBox()
                tx23.Text = realfile23
                If tx23.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx23.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx23.Lines(0).ToString
                End If
                Label12.Text = tx23.Lines(1).ToString
                Label17.Text = tx23.Lines(2).ToString
                Label11.Text = tx23.Lines(3).ToString
                ' Label19 takes index 4, the fifth line of RadioStream23.msf.
                Label19.Text = tx23.Lines(4).ToString
                Label7.Text = tx23.Lines(5).ToString
                Label21.Text = tx23.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx23.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Loads RadioStream24.msf when the line is "FavoriteStation9 == 24". The file is read from
        ' disk on every matching click, so edits made to it between clicks show up the next time.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 24" Then
            If File.Exists("Radio Stations/RadioStream24.msf") Then

                ' The whole of RadioStream24.msf is read into memory in one call before splitting.
                ' A large file is read completely even though only its first nine lines are used.
                Dim realfile24 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream24.msf", System.Text.Encoding.UTF8)
                Dim tx24 As RichTextBox = New RichTextBox()
                tx24.Text = realfile24
                If tx24.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx24.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx24.Lines(0).ToString
                End If
                Label12.Text = tx24.Lines(1).ToString
                Label17.Text = tx24.Lines(2).ToString
                Label11.Text = tx24.Lines(3).ToString
                Label19.Text = tx24.Lines(4).ToString
                Label7.Text = tx24.Lines(5).ToString
                Label21.Text = tx24.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx24.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 25". This block's steps match every other block's apart from
        ' the number, so a change to the file layout has to be made in all 138 copies.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 25" Then
            If File.Exists("Radio Stations/RadioStream25.msf") Then

                Dim realfile25 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream25.msf", System.Text.Encoding.UTF8)
                Dim tx25 As RichTextBox = New RichTextBox()
                tx25.Text = realfile25
                If tx25.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx25.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx25.Lines(0).ToString
                End If
                Label12.Text = tx25.Lines(1).ToString
                Label17.Text = tx25.Lines(2).ToString
                Label11.Text = tx25.Lines(3).ToString
                Label19.Text = tx25.Lines(4).ToString
                Label7.Text = tx25.Lines(5).ToString
                Label21.Text = tx25.Lines(6).ToString
                ' For a ten-line RadioStream25.msf, index 8 is the ninth line and index 9 is
                ' ignored. The address comes from index 8 no matter how many lines follow it.
                decoder.WebBrowser1.Navigate(tx25.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 26", reading RadioStream26.msf from the Radio Stations
        ' folder.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 26" Then
            If File.Exists("Radio Stations/RadioStream26.msf") Then

                Dim realfile26 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream26.msf", System.Text.Encoding.UTF8)
                Dim tx26 As RichTextBox = New RichTextBox()
                tx26.Text = realfile26
                If tx26.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' When RadioStream26.msf begins with a line break, its first entry is empty, so
                ' Label2 gets the fixed title. The other labels still read indexes 1 to 6 as
                ' usual.
                If tx26.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx26.Lines(0).ToString
                End If
                Label12.Text = tx26.Lines(1).ToString
                Label17.Text = tx26.Lines(2).ToString
                Label11.Text = tx26.Lines(3).ToString
                Label19.Text = tx26.Lines(4).ToString
                Label7.Text = tx26.Lines(5).ToString
                Label21.Text = tx26.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx26.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 27" loads RadioStream27.msf. A match here stops nothing: the
        ' following 111 comparisons are still evaluated.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 27" Then
            If File.Exists("Radio Stations/RadioStream27.msf") Then

                Dim realfile27 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream27.msf", System.Text.Encoding.UTF8)
                Dim tx27 As RichTextBox = New RichTextBox()
                tx27.Text = realfile27
                If tx27.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx27.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx27.Lines(0).ToString
                End If
                Label12.Text = tx27.Lines(1).ToString
                Label17.Text = tx27.Lines(2).ToString
                Label11.Text = tx27.Lines(3).ToString
                Label19.Text = tx27.Lines(4).ToString
                Label7.Text = tx27.Lines(5).ToString
                Label21.Text = tx27.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx27.Lines(8).ToString)
                ' Favorites.Hide runs once Navigate returns. Navigate starts loading the address
                ' without waiting for the page, so Favorites is hidden before the content from
                ' RadioStream27.msf appears.
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 28" the handler loads RadioStream28.msf. No value is returned;
        ' the only results are label texts, one navigation and the hidden Favorites.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 28" Then
            If File.Exists("Radio Stations/RadioStream28.msf") Then

                Dim realfile28 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream28.msf", System.Text.Encoding.UTF8)
                ' tx28 is used for plain text only, and nothing reads its formatting, so only the
                ' characters of RadioStream28.msf matter.
                Dim tx28 As RichTextBox = New RichTextBox()
                tx28.Text = realfile28
                If tx28.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx28.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx28.Lines(0).ToString
                End If
                Label12.Text = tx28.Lines(1).ToString
                Label17.Text = tx28.Lines(2).ToString
                Label11.Text = tx28.Lines(3).ToString
                Label19.Text = tx28.Lines(4).ToString
                Label7.Text = tx28.Lines(5).ToString
                Label21.Text = tx28.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx28.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 29" loads RadioStream29.msf when it exists; otherwise this
        ' block does nothing and the next comparison follows.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 29" Then
            If File.Exists("Radio Stations/RadioStream29.msf") Then

                Dim realfile29 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream29.msf", System.Text.Encoding.UTF8)
                Dim tx29 As RichTextBox = New RichTextBox()
                tx29.Text = realfile29
                If tx29.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx29.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx29.Lines(0).ToString
                End If
                Label12.Text = tx29.Lines(1).ToString
                ' Index 2 of RadioStream29.msf, the third line, is shown in Label17.
                Label17.Text = tx29.Lines(2).ToString
                Label11.Text = tx29.Lines(3).ToString
                Label19.Text = tx29.Lines(4).ToString
                Label7.Text = tx29.Lines(5).ToString
                Label21.Text = tx29.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx29.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 30". The line "FavoriteStation9 == 3" would have
        ' matched block 3 instead, and never this one.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 30" Then
            If File.Exists("Radio Stations/RadioStream30.msf") Then

                Dim realfile30 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream30.msf", System.Text.Encoding.UTF8)
                Dim tx30 As RichTextBox = New RichTextBox()
                tx30.Text = realfile30
                ' Nine is the minimum because index 8 is the highest one read. A RadioStream30.msf
                ' with nine lines passes; any count from 0 to 8 fails with the message.
                If tx30.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx30.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx30.Lines(0).ToString
                End If
                Label12.Text = tx30.Lines(1).ToString
                Label17.Text = tx30.Lines(2).ToString
                Label11.Text = tx30.Lines(3).ToString
                Label19.Text = tx30.Lines(4).ToString
                Label7.Text = tx30.Lines(5).ToString
                Label21.Text = tx30.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx30.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 31" loads file RadioStream31.msf. The If has no Else, so a
        ' mismatch simply falls through to block 32.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 31" Then
            If File.Exists("Radio Stations/RadioStream31.msf") Then

                Dim realfile31 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream31.msf", System.Text.Encoding.UTF8)
                Dim tx31 As RichTextBox = New RichTextBox()
                tx31.Text = realfile31
                If tx31.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx31.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx31.Lines(0).ToString
                End If
                Label12.Text = tx31.Lines(1).ToString
                Label17.Text = tx31.Lines(2).ToString
                ' Label11 gets index 3 of RadioStream31.msf, the fourth line.
                Label11.Text = tx31.Lines(3).ToString
                Label19.Text = tx31.Lines(4).ToString
                Label7.Text = tx31.Lines(5).ToString
                Label21.Text = tx31.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx31.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Loads RadioStream32.msf for "FavoriteStation9 == 32". The eleventh line is read again
        ' here, as in every block, so RichTextBox1 must still have eleven lines at this point.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 32" Then
            If File.Exists("Radio Stations/RadioStream32.msf") Then

                ' The encoding is fixed to UTF-8. A RadioStream32.msf saved in another code page
                ' can show wrong characters in the labels and in the address.
                Dim realfile32 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream32.msf", System.Text.Encoding.UTF8)
                Dim tx32 As RichTextBox = New RichTextBox()
                tx32.Text = realfile32
                If tx32.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx32.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx32.Lines(0).ToString
                End If
                Label12.Text = tx32.Lines(1).ToString
                Label17.Text = tx32.Lines(2).ToString
                Label11.Text = tx32.Lines(3).ToString
                Label19.Text = tx32.Lines(4).ToString
                Label7.Text = tx32.Lines(5).ToString
                Label21.Text = tx32.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx32.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 33" loads RadioStream33.msf. If this block matches, blocks 34
        ' to 138 still compare, but they fail for the same line.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 33" Then
            If File.Exists("Radio Stations/RadioStream33.msf") Then

                Dim realfile33 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream33.msf", System.Text.Encoding.UTF8)
                Dim tx33 As RichTextBox = New RichTextBox()
                tx33.Text = realfile33
                If tx33.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx33.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx33.Lines(0).ToString
                End If
                Label12.Text = tx33.Lines(1).ToString
                Label17.Text = tx33.Lines(2).ToString
                Label11.Text = tx33.Lines(3).ToString
                Label19.Text = tx33.Lines(4).ToString
                Label7.Text = tx33.Lines(5).ToString
                ' Label21 receives index 6, the seventh line of RadioStream33.msf.
                Label21.Text = tx33.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx33.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 34". RadioStream34.msf must sit in Radio Stations under
        ' the current directory.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 34" Then
            If File.Exists("Radio Stations/RadioStream34.msf") Then

                Dim realfile34 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream34.msf", System.Text.Encoding.UTF8)
                Dim tx34 As RichTextBox = New RichTextBox()
                tx34.Text = realfile34
                If tx34.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx34.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx34.Lines(0).ToString
                End If
                Label12.Text = tx34.Lines(1).ToString
                Label17.Text = tx34.Lines(2).ToString
                Label11.Text = tx34.Lines(3).ToString
                Label19.Text = tx34.Lines(4).ToString
                Label7.Text = tx34.Lines(5).ToString
                Label21.Text = tx34.Lines(6).ToString
                ' Whatever index 8 of RadioStream34.msf contains is passed to decoder.WebBrowser1
                ' as its new address; no format check is done here.
                decoder.WebBrowser1.Navigate(tx34.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 35" loads RadioStream35.msf. Every number from 1 to 138 has
        ' exactly one block, so any of them in the key reaches its own file.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 35" Then
            If File.Exists("Radio Stations/RadioStream35.msf") Then

                Dim realfile35 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream35.msf", System.Text.Encoding.UTF8)
                Dim tx35 As RichTextBox = New RichTextBox()
                tx35.Text = realfile35
                If tx35.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is written in both branches of this If. After a successful load of
                ' RadioStream35.msf it never keeps the title from an earlier file.
                If tx35.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx35.Lines(0).ToString
                End If
                Label12.Text = tx35.Lines(1).ToString
                Label17.Text = tx35.Lines(2).ToString
                Label11.Text = tx35.Lines(3).ToString
                Label19.Text = tx35.Lines(4).ToString
                Label7.Text = tx35.Lines(5).ToString
                Label21.Text = tx35.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx35.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 36" the file is RadioStream36.msf. Edits to the other lines of
        ' RichTextBox1 do not change which block runs.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 36" Then
            If File.Exists("Radio Stations/RadioStream36.msf") Then

                Dim realfile36 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream36.msf", System.Text.Encoding.UTF8)
                Dim tx36 As RichTextBox = New RichTextBox()
                tx36.Text = realfile36
                If tx36.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx36.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx36.Lines(0).ToString
                End If
                Label12.Text = tx36.Lines(1).ToString
                Label17.Text = tx36.Lines(2).ToString
                Label11.Text = tx36.Lines(3).ToString
                Label19.Text = tx36.Lines(4).ToString
                Label7.Text = tx36.Lines(5).ToString
                ' Label7 gets index 5, the sixth line of RadioStream36.msf.
                Label21.Text = tx36.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx36.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 37". The block reads RadioStream37.msf only when File.Exists
        ' returns True.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 37" Then
            If File.Exists("Radio Stations/RadioStream37.msf") Then

                Dim realfile37 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream37.msf", System.Text.Encoding.UTF8)
                Dim tx37 As RichTextBox = New RichTextBox()
                ' Setting Text replaces the whole content of tx37, and Lines is then built from
                ' it.
                tx37.Text = realfile37
                If tx37.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx37.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx37.Lines(0).ToString
                End If
                Label12.Text = tx37.Lines(1).ToString
                Label17.Text = tx37.Lines(2).ToString
                Label11.Text = tx37.Lines(3).ToString
                Label19.Text = tx37.Lines(4).ToString
                Label7.Text = tx37.Lines(5).ToString
                Label21.Text = tx37.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx37.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 38" to show RadioStream38.msf. A mismatch goes straight
        ' on to block 39.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 38" Then
            If File.Exists("Radio Stations/RadioStream38.msf") Then

                Dim realfile38 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream38.msf", System.Text.Encoding.UTF8)
                Dim tx38 As RichTextBox = New RichTextBox()
                tx38.Text = realfile38
                ' With fewer than nine lines in RadioStream38.msf nothing is updated, because this
                ' check comes before every label assignment and before Navigate.
                If tx38.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx38.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx38.Lines(0).ToString
                End If
                Label12.Text = tx38.Lines(1).ToString
                Label17.Text = tx38.Lines(2).ToString
                Label11.Text = tx38.Lines(3).ToString
                Label19.Text = tx38.Lines(4).ToString
                Label7.Text = tx38.Lines(5).ToString
                Label21.Text = tx38.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx38.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 39" loads file RadioStream39.msf. Within each block the key
        ' text and the file number carry the same value.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 39" Then
            If File.Exists("Radio Stations/RadioStream39.msf") Then

                Dim realfile39 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream39.msf", System.Text.Encoding.UTF8)
                Dim tx39 As RichTextBox = New RichTextBox()
                tx39.Text = realfile39
                If tx39.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx39.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx39.Lines(0).ToString
                End If
                ' Index 1, the second line of RadioStream39.msf, goes to Label12.
                Label12.Text = tx39.Lines(1).ToString
                Label17.Text = tx39.Lines(2).ToString
                Label11.Text = tx39.Lines(3).ToString
                Label19.Text = tx39.Lines(4).ToString
                Label7.Text = tx39.Lines(5).ToString
                Label21.Text = tx39.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx39.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 40". The line "FavoriteStation9 == 4" is handled by block 4 and
        ' cannot match here.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 40" Then
            If File.Exists("Radio Stations/RadioStream40.msf") Then

                Dim realfile40 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream40.msf", System.Text.Encoding.UTF8)
                Dim tx40 As RichTextBox = New RichTextBox()
                tx40.Text = realfile40
                If tx40.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx40.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx40.Lines(0).ToString
                End If
                Label12.Text = tx40.Lines(1).ToString
                Label17.Text = tx40.Lines(2).ToString
                Label11.Text = tx40.Lines(3).ToString
                Label19.Text = tx40.Lines(4).ToString
                Label7.Text = tx40.Lines(5).ToString
                Label21.Text = tx40.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx40.Lines(8).ToString)
                ' Favorites.Hide is the final step. Nothing in this handler shows Favorites again,
                ' so after a RadioStream40.msf load it stays hidden until other code shows it.
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 41" loads RadioStream41.msf; 97 blocks remain after this one.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 41" Then
            If File.Exists("Radio Stations/RadioStream41.msf") Then

                ' The text of RadioStream41.msf is held in realfile41 only long enough to hand it
                ' to tx41 on the next lines.
                Dim realfile41 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream41.msf", System.Text.Encoding.UTF8)
                Dim tx41 As RichTextBox = New RichTextBox()
                tx41.Text = realfile41
                If tx41.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx41.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx41.Lines(0).ToString
                End If
                Label12.Text = tx41.Lines(1).ToString
                Label17.Text = tx41.Lines(2).ToString
                Label11.Text = tx41.Lines(3).ToString
                Label19.Text = tx41.Lines(4).ToString
                Label7.Text = tx41.Lines(5).ToString
                Label21.Text = tx41.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx41.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 42". The file RadioStream42.msf supplies all seven
        ' label values and the address.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 42" Then
            If File.Exists("Radio Stations/RadioStream42.msf") Then

                Dim realfile42 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream42.msf", System.Text.Encoding.UTF8)
                Dim tx42 As RichTextBox = New RichTextBox()
                tx42.Text = realfile42
                If tx42.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx42.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx42.Lines(0).ToString
                End If
                Label12.Text = tx42.Lines(1).ToString
                Label17.Text = tx42.Lines(2).ToString
                ' Label11 shows index 3 of RadioStream42.msf, its fourth line.
                Label11.Text = tx42.Lines(3).ToString
                Label19.Text = tx42.Lines(4).ToString
                Label7.Text = tx42.Lines(5).ToString
                Label21.Text = tx42.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx42.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 43" loads RadioStream43.msf. When this matches, no other file
        ' in Radio Stations is opened during the click, because no other key can equal the same
        ' line.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 43" Then
            ' File.Exists takes no lock, so RadioStream43.msf can still change or disappear before
            ' ReadAllText opens it below.
            If File.Exists("Radio Stations/RadioStream43.msf") Then

                Dim realfile43 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream43.msf", System.Text.Encoding.UTF8)
                Dim tx43 As RichTextBox = New RichTextBox()
                tx43.Text = realfile43
                If tx43.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx43.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx43.Lines(0).ToString
                End If
                Label12.Text = tx43.Lines(1).ToString
                Label17.Text = tx43.Lines(2).ToString
                Label11.Text = tx43.Lines(3).ToString
                Label19.Text = tx43.Lines(4).ToString
                Label7.Text = tx43.Lines(5).ToString
                Label21.Text = tx43.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx43.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 44", loading RadioStream44.msf. The comparison is a plain
        ' String equality on the text of the eleventh line.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 44" Then
            If File.Exists("Radio Stations/RadioStream44.msf") Then

                Dim realfile44 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream44.msf", System.Text.Encoding.UTF8)
                Dim tx44 As RichTextBox = New RichTextBox()
                tx44.Text = realfile44
                If tx44.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx44.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx44.Lines(0).ToString
                End If
                Label12.Text = tx44.Lines(1).ToString
                Label17.Text = tx44.Lines(2).ToString
                Label11.Text = tx44.Lines(3).ToString
                Label19.Text = tx44.Lines(4).ToString
                Label7.Text = tx44.Lines(5).ToString
                Label21.Text = tx44.Lines(6).ToString
                ' The address from the ninth line of RadioStream44.msf is sent to
                ' decoder.WebBrowser1, which starts loading it in place of its current page.
                decoder.WebBrowser1.Navigate(tx44.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 45" loads RadioStream45.msf. By this point blocks 1 to 44 have
        ' already been tested.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 45" Then
            If File.Exists("Radio Stations/RadioStream45.msf") Then

                Dim realfile45 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream45.msf", System.Text.Encoding.UTF8)
                Dim tx45 As RichTextBox = New RichTextBox()
                tx45.Text = realfile45
                If tx45.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx45.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx45.Lines(0).ToString
                End If
                Label12.Text = tx45.Lines(1).ToString
                Label17.Text = tx45.Lines(2).ToString
                Label11.Text = tx45.Lines(3).ToString
                ' Label19 shows index 4 of RadioStream45.msf, the fifth line.
                Label19.Text = tx45.Lines(4).ToString
                Label7.Text = tx45.Lines(5).ToString
                Label21.Text = tx45.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx45.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 46". A missing RadioStream46.msf gives no message,
        ' while a short one does, so the two cases look different to the user.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 46" Then
            If File.Exists("Radio Stations/RadioStream46.msf") Then

                Dim realfile46 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream46.msf", System.Text.Encoding.UTF8)
                Dim tx46 As RichTextBox = New RichTextBox()
                tx46.Text = realfile46
                ' If RadioStream46.msf has 20 lines, the check passes and indexes 9 to 19 are
                ' never read.
                If tx46.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx46.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx46.Lines(0).ToString
                End If
                Label12.Text = tx46.Lines(1).ToString
                Label17.Text = tx46.Lines(2).ToString
                Label11.Text = tx46.Lines(3).ToString
                Label19.Text = tx46.Lines(4).ToString
                Label7.Text = tx46.Lines(5).ToString
                Label21.Text = tx46.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx46.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 47" loads RadioStream47.msf. This test runs whether or not
        ' block 46 matched.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 47" Then
            If File.Exists("Radio Stations/RadioStream47.msf") Then

                Dim realfile47 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream47.msf", System.Text.Encoding.UTF8)
                Dim tx47 As RichTextBox = New RichTextBox()
                tx47.Text = realfile47
                If tx47.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx47.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' When the first line of RadioStream47.msf is not empty, it becomes Label2's
                    ' text as written.
                    Label2.Text = tx47.Lines(0).ToString
                End If
                Label12.Text = tx47.Lines(1).ToString
                Label17.Text = tx47.Lines(2).ToString
                Label11.Text = tx47.Lines(3).ToString
                Label19.Text = tx47.Lines(4).ToString
                Label7.Text = tx47.Lines(5).ToString
                Label21.Text = tx47.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx47.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 48". RadioStream48.msf is the only file this key can reach.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 48" Then
            If File.Exists("Radio Stations/RadioStream48.msf") Then

                Dim realfile48 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream48.msf", System.Text.Encoding.UTF8)
                Dim tx48 As RichTextBox = New RichTextBox()
                tx48.Text = realfile48
                If tx48.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx48.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx48.Lines(0).ToString
                End If
                Label12.Text = tx48.Lines(1).ToString
                ' Label17 receives index 2, the third line of RadioStream48.msf.
                Label17.Text = tx48.Lines(2).ToString
                Label11.Text = tx48.Lines(3).ToString
                Label19.Text = tx48.Lines(4).ToString
                Label7.Text = tx48.Lines(5).ToString
                Label21.Text = tx48.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx48.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 49" loads RadioStream49.msf; 89 more comparisons follow it.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 49" Then
            If File.Exists("Radio Stations/RadioStream49.msf") Then

                Dim realfile49 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream49.msf", System.Text.Encoding.UTF8)
                ' A new tx49 is built on every click that reaches here, so no text from an earlier
                ' load of RadioStream49.msf carries over.
                Dim tx49 As RichTextBox = New RichTextBox()
                tx49.Text = realfile49
                If tx49.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx49.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx49.Lines(0).ToString
                End If
                Label12.Text = tx49.Lines(1).ToString
                Label17.Text = tx49.Lines(2).ToString
                Label11.Text = tx49.Lines(3).ToString
                Label19.Text = tx49.Lines(4).ToString
                Label7.Text = tx49.Lines(5).ToString
                Label21.Text = tx49.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx49.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 50". "FavoriteStation9 == 5" and "FavoriteStation9 ==
        ' 500" are different strings; the first belongs to block 5 and the second matches no
        ' block.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 50" Then
            If File.Exists("Radio Stations/RadioStream50.msf") Then

                Dim realfile50 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream50.msf", System.Text.Encoding.UTF8)
                Dim tx50 As RichTextBox = New RichTextBox()
                tx50.Text = realfile50
                If tx50.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx50.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx50.Lines(0).ToString
                End If
                Label12.Text = tx50.Lines(1).ToString
                Label17.Text = tx50.Lines(2).ToString
                Label11.Text = tx50.Lines(3).ToString
                Label19.Text = tx50.Lines(4).ToString
                Label7.Text = tx50.Lines(5).ToString
                Label21.Text = tx50.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx50.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 51" loads file RadioStream51.msf. Both the key and the file
        ' name are literals, so no number is parsed from the line.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 51" Then
            If File.Exists("Radio Stations/RadioStream51.msf") Then

                Dim realfile51 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream51.msf", System.Text.Encoding.UTF8)
                Dim tx51 As RichTextBox = New RichTextBox()
                tx51.Text = realfile51
                If tx51.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx51.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx51.Lines(0).ToString
                End If
                Label12.Text = tx51.Lines(1).ToString
                Label17.Text = tx51.Lines(2).ToString
                Label11.Text = tx51.Lines(3).ToString
                Label19.Text = tx51.Lines(4).ToString
                Label7.Text = tx51.Lines(5).ToString
                Label21.Text = tx51.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx51.Lines(8).ToString)
                ' Reaching this line means RadioStream51.msf passed the length check, so Favorites
                ' is hidden only for a file of at least nine lines.
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 52", loading RadioStream52.msf when present. An eleventh line
        ' that continues after "52" with more text matches no block.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 52" Then
            If File.Exists("Radio Stations/RadioStream52.msf") Then

                Dim realfile52 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream52.msf", System.Text.Encoding.UTF8)
                Dim tx52 As RichTextBox = New RichTextBox()
                tx52.Text = realfile52
                If tx52.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only the first entry of Lines for RadioStream52.msf is compared with ""; indexes
                ' 1 to 8 get no such check and are used as they are.
                If tx52.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx52.Lines(0).ToString
                End If
                Label12.Text = tx52.Lines(1).ToString
                Label17.Text = tx52.Lines(2).ToString
                Label11.Text = tx52.Lines(3).ToString
                Label19.Text = tx52.Lines(4).ToString
                Label7.Text = tx52.Lines(5).ToString
                Label21.Text = tx52.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx52.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 53". RadioStream53.msf is read only after this exact match.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 53" Then
            If File.Exists("Radio Stations/RadioStream53.msf") Then

                Dim realfile53 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream53.msf", System.Text.Encoding.UTF8)
                Dim tx53 As RichTextBox = New RichTextBox()
                tx53.Text = realfile53
                If tx53.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx53.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx53.Lines(0).ToString
                End If
                Label12.Text = tx53.Lines(1).ToString
                Label17.Text = tx53.Lines(2).ToString
                Label11.Text = tx53.Lines(3).ToString
                Label19.Text = tx53.Lines(4).ToString
                ' Label7 takes index 5 of RadioStream53.msf, the sixth line.
                Label7.Text = tx53.Lines(5).ToString
                Label21.Text = tx53.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx53.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 54". If RadioStream54.msf is absent, blocks 55 to 138
        ' are still compared.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 54" Then
            If File.Exists("Radio Stations/RadioStream54.msf") Then

                ' The whole of RadioStream54.msf is decoded as UTF-8 text before any line is
                ' examined.
                Dim realfile54 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream54.msf", System.Text.Encoding.UTF8)
                Dim tx54 As RichTextBox = New RichTextBox()
                tx54.Text = realfile54
                If tx54.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx54.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx54.Lines(0).ToString
                End If
                Label12.Text = tx54.Lines(1).ToString
                Label17.Text = tx54.Lines(2).ToString
                Label11.Text = tx54.Lines(3).ToString
                Label19.Text = tx54.Lines(4).ToString
                Label7.Text = tx54.Lines(5).ToString
                Label21.Text = tx54.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx54.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 55" loads file RadioStream55.msf; 83 blocks follow.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 55" Then
            If File.Exists("Radio Stations/RadioStream55.msf") Then

                Dim realfile55 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream55.msf", System.Text.Encoding.UTF8)
                Dim tx55 As RichTextBox = New RichTextBox()
                tx55.Text = realfile55
                If tx55.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx55.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx55.Lines(0).ToString
                End If
                Label12.Text = tx55.Lines(1).ToString
                Label17.Text = tx55.Lines(2).ToString
                Label11.Text = tx55.Lines(3).ToString
                Label19.Text = tx55.Lines(4).ToString
                Label7.Text = tx55.Lines(5).ToString
                Label21.Text = tx55.Lines(6).ToString
                ' Index 8 of RadioStream55.msf is passed on even when it is empty, because the
                ' length check counts lines, not what they contain.
                decoder.WebBrowser1.Navigate(tx55.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 56". All 138 keys share the text "FavoriteStation9 == " and
        ' differ only in the number that follows.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 56" Then
            If File.Exists("Radio Stations/RadioStream56.msf") Then

                Dim realfile56 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream56.msf", System.Text.Encoding.UTF8)
                Dim tx56 As RichTextBox = New RichTextBox()
                tx56.Text = realfile56
                ' Exit Sub here means a short RadioStream56.msf also skips the remaining 82
                ' comparisons, which could not match the same line anyway.
                If tx56.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx56.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx56.Lines(0).ToString
                End If
                Label12.Text = tx56.Lines(1).ToString
                Label17.Text = tx56.Lines(2).ToString
                Label11.Text = tx56.Lines(3).ToString
                Label19.Text = tx56.Lines(4).ToString
                Label7.Text = tx56.Lines(5).ToString
                Label21.Text = tx56.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx56.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 57" loads RadioStream57.msf. The blocks are in number order,
        ' but the order does not change the result, since at most one key equals the line.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 57" Then
            If File.Exists("Radio Stations/RadioStream57.msf") Then

                Dim realfile57 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream57.msf", System.Text.Encoding.UTF8)
                Dim tx57 As RichTextBox = New RichTextBox()
                tx57.Text = realfile57
                If tx57.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx57.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx57.Lines(0).ToString
                End If
                ' Label12 is set from index 1, the second line of RadioStream57.msf.
                Label12.Text = tx57.Lines(1).ToString
                Label17.Text = tx57.Lines(2).ToString
                Label11.Text = tx57.Lines(3).ToString
                Label19.Text = tx57.Lines(4).ToString
                Label7.Text = tx57.Lines(5).ToString
                Label21.Text = tx57.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx57.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 58" to read RadioStream58.msf. The block leaves
        ' RichTextBox1 itself unchanged, so the same key stays in place for the next click.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 58" Then
            If File.Exists("Radio Stations/RadioStream58.msf") Then

                Dim realfile58 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream58.msf", System.Text.Encoding.UTF8)
                Dim tx58 As RichTextBox = New RichTextBox()
                ' Once tx58.Text is set, Lines holds RadioStream58.msf split at each line break,
                ' one entry per line.
                tx58.Text = realfile58
                If tx58.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx58.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx58.Lines(0).ToString
                End If
                Label12.Text = tx58.Lines(1).ToString
                Label17.Text = tx58.Lines(2).ToString
                Label11.Text = tx58.Lines(3).ToString
                Label19.Text = tx58.Lines(4).ToString
                Label7.Text = tx58.Lines(5).ToString
                Label21.Text = tx58.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx58.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 59". A match with a valid RadioStream59.msf overwrites whatever
        ' an earlier click put in the labels.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 59" Then
            If File.Exists("Radio Stations/RadioStream59.msf") Then

                Dim realfile59 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream59.msf", System.Text.Encoding.UTF8)
                Dim tx59 As RichTextBox = New RichTextBox()
                tx59.Text = realfile59
                If tx59.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx59.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx59.Lines(0).ToString
                End If
                Label12.Text = tx59.Lines(1).ToString
                Label17.Text = tx59.Lines(2).ToString
                ' Label11 shows index 3, the fourth line of RadioStream59.msf.
                Label11.Text = tx59.Lines(3).ToString
                Label19.Text = tx59.Lines(4).ToString
                Label7.Text = tx59.Lines(5).ToString
                Label21.Text = tx59.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx59.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 60". The line "FavoriteStation9 == 6" is handled in block 6,
        ' and the two keys never collide.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 60" Then
            If File.Exists("Radio Stations/RadioStream60.msf") Then

                Dim realfile60 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream60.msf", System.Text.Encoding.UTF8)
                Dim tx60 As RichTextBox = New RichTextBox()
                tx60.Text = realfile60
                If tx60.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx60.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx60.Lines(0).ToString
                End If
                Label12.Text = tx60.Lines(1).ToString
                Label17.Text = tx60.Lines(2).ToString
                Label11.Text = tx60.Lines(3).ToString
                Label19.Text = tx60.Lines(4).ToString
                Label7.Text = tx60.Lines(5).ToString
                Label21.Text = tx60.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx60.Lines(8).ToString)
                ' Favorites is hidden even if it is already hidden; calling Hide again has no
                ' further effect.
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 61" loads RadioStream61.msf; 77 blocks remain.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 61" Then
            If File.Exists("Radio Stations/RadioStream61.msf") Then

                Dim realfile61 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream61.msf", System.Text.Encoding.UTF8)
                Dim tx61 As RichTextBox = New RichTextBox()
                tx61.Text = realfile61
                If tx61.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' A RadioStream61.msf that starts with an empty line still needs nine lines in
                ' total, and that empty title line counts as one of them.
                If tx61.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx61.Lines(0).ToString
                End If
                Label12.Text = tx61.Lines(1).ToString
                Label17.Text = tx61.Lines(2).ToString
                Label11.Text = tx61.Lines(3).ToString
                Label19.Text = tx61.Lines(4).ToString
                Label7.Text = tx61.Lines(5).ToString
                Label21.Text = tx61.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx61.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 62" to read RadioStream62.msf. A matching key with a
        ' missing file looks the same to the user as a key that matches nothing.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 62" Then
            If File.Exists("Radio Stations/RadioStream62.msf") Then

                Dim realfile62 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream62.msf", System.Text.Encoding.UTF8)
                Dim tx62 As RichTextBox = New RichTextBox()
                tx62.Text = realfile62
                If tx62.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx62.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx62.Lines(0).ToString
                End If
                Label12.Text = tx62.Lines(1).ToString
                Label17.Text = tx62.Lines(2).ToString
                Label11.Text = tx62.Lines(3).ToString
                Label19.Text = tx62.Lines(4).ToString
                ' Label7 gets index 5 of RadioStream62.msf and is the sixth label written in this
                ' block.
                Label7.Text = tx62.Lines(5).ToString
                Label21.Text = tx62.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx62.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 63" loads RadioStream63.msf. Only index 10 is compared, so what
        ' the first ten lines of RichTextBox1 contain does not matter.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 63" Then
            If File.Exists("Radio Stations/RadioStream63.msf") Then

                ' If reading RadioStream63.msf throws, no label has been touched yet, because the
                ' read and the split come before every assignment.
                Dim realfile63 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream63.msf", System.Text.Encoding.UTF8)
                Dim tx63 As RichTextBox = New RichTextBox()
                tx63.Text = realfile63
                If tx63.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx63.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx63.Lines(0).ToString
                End If
                Label12.Text = tx63.Lines(1).ToString
                Label17.Text = tx63.Lines(2).ToString
                Label11.Text = tx63.Lines(3).ToString
                Label19.Text = tx63.Lines(4).ToString
                Label7.Text = tx63.Lines(5).ToString
                Label21.Text = tx63.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx63.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 64". The match needs the exact characters, so "FavoriteStation9
        ' == 64.0" is not treated as 64.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 64" Then
            If File.Exists("Radio Stations/RadioStream64.msf") Then

                Dim realfile64 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream64.msf", System.Text.Encoding.UTF8)
                Dim tx64 As RichTextBox = New RichTextBox()
                tx64.Text = realfile64
                If tx64.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx64.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx64.Lines(0).ToString
                End If
                Label12.Text = tx64.Lines(1).ToString
                ' Label17 receives index 2, the third line of RadioStream64.msf.
                Label17.Text = tx64.Lines(2).ToString
                Label11.Text = tx64.Lines(3).ToString
                Label19.Text = tx64.Lines(4).ToString
                Label7.Text = tx64.Lines(5).ToString
                Label21.Text = tx64.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx64.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 65" loads RadioStream65.msf; 73 blocks follow.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 65" Then
            If File.Exists("Radio Stations/RadioStream65.msf") Then

                Dim realfile65 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream65.msf", System.Text.Encoding.UTF8)
                Dim tx65 As RichTextBox = New RichTextBox()
                tx65.Text = realfile65
                If tx65.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx65.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx65.Lines(0).ToString
                End If
                Label12.Text = tx65.Lines(1).ToString
                Label17.Text = tx65.Lines(2).ToString
                Label11.Text = tx65.Lines(3).ToString
                Label19.Text = tx65.Lines(4).ToString
                Label7.Text = tx65.Lines(5).ToString
                ' Index 6 of RadioStream65.msf, the seventh line, goes to Label21.
                Label21.Text = tx65.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx65.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 66". With the file present and valid, this block does
        ' one read, seven label writes, one navigation and one hide.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 66" Then
            If File.Exists("Radio Stations/RadioStream66.msf") Then

                Dim realfile66 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream66.msf", System.Text.Encoding.UTF8)
                Dim tx66 As RichTextBox = New RichTextBox()
                tx66.Text = realfile66
                ' The check looks only at Lines.Length. Nine empty lines in RadioStream66.msf pass
                ' it and produce the fixed title, six empty labels and an empty address.
                If tx66.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx66.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx66.Lines(0).ToString
                End If
                Label12.Text = tx66.Lines(1).ToString
                Label17.Text = tx66.Lines(2).ToString
                Label11.Text = tx66.Lines(3).ToString
                Label19.Text = tx66.Lines(4).ToString
                Label7.Text = tx66.Lines(5).ToString
                Label21.Text = tx66.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx66.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 67" loads file RadioStream67.msf. Blocks 1 to 66 could not
        ' match this same line, so they changed nothing.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 67" Then
            If File.Exists("Radio Stations/RadioStream67.msf") Then

                Dim realfile67 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream67.msf", System.Text.Encoding.UTF8)
                Dim tx67 As RichTextBox = New RichTextBox()
                tx67.Text = realfile67
                If tx67.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx67.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx67.Lines(0).ToString
                End If
                Label12.Text = tx67.Lines(1).ToString
                Label17.Text = tx67.Lines(2).ToString
                Label11.Text = tx67.Lines(3).ToString
                Label19.Text = tx67.Lines(4).ToString
                Label7.Text = tx67.Lines(5).ToString
                Label21.Text = tx67.Lines(6).ToString
                ' The navigation target is index 8 of RadioStream67.msf, read after all the label
                ' lines.
                decoder.WebBrowser1.Navigate(tx67.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 68", loading RadioStream68.msf; 70 blocks follow.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 68" Then
            If File.Exists("Radio Stations/RadioStream68.msf") Then

                Dim realfile68 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream68.msf", System.Text.Encoding.UTF8)
                ' tx68 exists only inside this If, and nothing keeps a reference to it once the
                ' handler returns.
                Dim tx68 As RichTextBox = New RichTextBox()
                tx68.Text = realfile68
                If tx68.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx68.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx68.Lines(0).ToString
                End If
                Label12.Text = tx68.Lines(1).ToString
                Label17.Text = tx68.Lines(2).ToString
                Label11.Text = tx68.Lines(3).ToString
                Label19.Text = tx68.Lines(4).ToString
                Label7.Text = tx68.Lines(5).ToString
                Label21.Text = tx68.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx68.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 69". RadioStream69.msf must exist at the moment of the check.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 69" Then
            If File.Exists("Radio Stations/RadioStream69.msf") Then

                Dim realfile69 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream69.msf", System.Text.Encoding.UTF8)
                Dim tx69 As RichTextBox = New RichTextBox()
                tx69.Text = realfile69
                If tx69.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx69.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Label2 takes index 0 of RadioStream69.msf verbatim when it is not empty.
                    Label2.Text = tx69.Lines(0).ToString
                End If
                Label12.Text = tx69.Lines(1).ToString
                Label17.Text = tx69.Lines(2).ToString
                Label11.Text = tx69.Lines(3).ToString
                Label19.Text = tx69.Lines(4).ToString
                Label7.Text = tx69.Lines(5).ToString
                Label21.Text = tx69.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx69.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 70". The line "FavoriteStation9 == 7" belongs to block
        ' 7.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 70" Then
            If File.Exists("Radio Stations/RadioStream70.msf") Then

                Dim realfile70 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream70.msf", System.Text.Encoding.UTF8)
                Dim tx70 As RichTextBox = New RichTextBox()
                tx70.Text = realfile70
                If tx70.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx70.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx70.Lines(0).ToString
                End If
                Label12.Text = tx70.Lines(1).ToString
                Label17.Text = tx70.Lines(2).ToString
                ' Index 3, the fourth line of RadioStream70.msf, lands in Label11.
                Label11.Text = tx70.Lines(3).ToString
                Label19.Text = tx70.Lines(4).ToString
                Label7.Text = tx70.Lines(5).ToString
                Label21.Text = tx70.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx70.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 71" loads RadioStream71.msf; 67 comparisons remain after it.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 71" Then
            If File.Exists("Radio Stations/RadioStream71.msf") Then

                Dim realfile71 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream71.msf", System.Text.Encoding.UTF8)
                Dim tx71 As RichTextBox = New RichTextBox()
                tx71.Text = realfile71
                If tx71.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx71.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx71.Lines(0).ToString
                End If
                Label12.Text = tx71.Lines(1).ToString
                Label17.Text = tx71.Lines(2).ToString
                Label11.Text = tx71.Lines(3).ToString
                Label19.Text = tx71.Lines(4).ToString
                Label7.Text = tx71.Lines(5).ToString
                Label21.Text = tx71.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx71.Lines(8).ToString)
                ' Reached only when RadioStream71.msf existed and had at least nine lines.
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 72". The key must be on the eleventh line; the same text on the
        ' tenth line matches nothing.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 72" Then
            If File.Exists("Radio Stations/RadioStream72.msf") Then

                Dim realfile72 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream72.msf", System.Text.Encoding.UTF8)
                Dim tx72 As RichTextBox = New RichTextBox()
                tx72.Text = realfile72
                If tx72.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx72.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx72.Lines(0).ToString
                End If
                ' Label12 takes index 1 of RadioStream72.msf.
                Label12.Text = tx72.Lines(1).ToString
                Label17.Text = tx72.Lines(2).ToString
                Label11.Text = tx72.Lines(3).ToString
                Label19.Text = tx72.Lines(4).ToString
                Label7.Text = tx72.Lines(5).ToString
                Label21.Text = tx72.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx72.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 73" loads file RadioStream73.msf. No state from earlier blocks
        ' is used; the labels are filled from this file alone.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 73" Then
            If File.Exists("Radio Stations/RadioStream73.msf") Then

                Dim realfile73 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream73.msf", System.Text.Encoding.UTF8)
                Dim tx73 As RichTextBox = New RichTextBox()
                tx73.Text = realfile73
                ' A RadioStream73.msf of four lines gives Lines.Length 4, so the message box shows
                ' and the click ends here.
                If tx73.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx73.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx73.Lines(0).ToString
                End If
                Label12.Text = tx73.Lines(1).ToString
                Label17.Text = tx73.Lines(2).ToString
                Label11.Text = tx73.Lines(3).ToString
                Label19.Text = tx73.Lines(4).ToString
                Label7.Text = tx73.Lines(5).ToString
                Label21.Text = tx73.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx73.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 74" to read RadioStream74.msf; 64 blocks follow.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 74" Then
            If File.Exists("Radio Stations/RadioStream74.msf") Then

                Dim realfile74 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream74.msf", System.Text.Encoding.UTF8)
                Dim tx74 As RichTextBox = New RichTextBox()
                tx74.Text = realfile74
                If tx74.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx74.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx74.Lines(0).ToString
                End If
                Label12.Text = tx74.Lines(1).ToString
                Label17.Text = tx74.Lines(2).ToString
                Label11.Text = tx74.Lines(3).ToString
                ' Label19 shows index 4, the fifth line of RadioStream74.msf.
                Label19.Text = tx74.Lines(4).ToString
                Label7.Text = tx74.Lines(5).ToString
                Label21.Text = tx74.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx74.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 75". Nothing skips this test, so it runs even when block 74 has
        ' just loaded a file.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 75" Then
            If File.Exists("Radio Stations/RadioStream75.msf") Then

                ' ReadAllText opens, reads and closes RadioStream75.msf in one call, so the file
                ' is not held open afterwards.
                Dim realfile75 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream75.msf", System.Text.Encoding.UTF8)
                Dim tx75 As RichTextBox = New RichTextBox()
                tx75.Text = realfile75
                If tx75.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx75.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx75.Lines(0).ToString
                End If
                Label12.Text = tx75.Lines(1).ToString
                Label17.Text = tx75.Lines(2).ToString
                Label11.Text = tx75.Lines(3).ToString
                Label19.Text = tx75.Lines(4).ToString
                Label7.Text = tx75.Lines(5).ToString
                Label21.Text = tx75.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx75.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 76", reading RadioStream76.msf when File.Exists confirms it is
        ' there.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 76" Then
            If File.Exists("Radio Stations/RadioStream76.msf") Then

                Dim realfile76 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream76.msf", System.Text.Encoding.UTF8)
                Dim tx76 As RichTextBox = New RichTextBox()
                tx76.Text = realfile76
                If tx76.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx76.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx76.Lines(0).ToString
                End If
                Label12.Text = tx76.Lines(1).ToString
                Label17.Text = tx76.Lines(2).ToString
                Label11.Text = tx76.Lines(3).ToString
                Label19.Text = tx76.Lines(4).ToString
                ' Label7 shows index 5 of RadioStream76.msf.
                Label7.Text = tx76.Lines(5).ToString
                Label21.Text = tx76.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx76.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 77" loads RadioStream77.msf; 61 blocks follow.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 77" Then
            If File.Exists("Radio Stations/RadioStream77.msf") Then

                Dim realfile77 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream77.msf", System.Text.Encoding.UTF8)
                Dim tx77 As RichTextBox = New RichTextBox()
                tx77.Text = realfile77
                If tx77.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' The Else branch below runs for any first line of RadioStream77.msf that has at
                ' least one character, whitespace included.
                If tx77.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx77.Lines(0).ToString
                End If
                Label12.Text = tx77.Lines(1).ToString
                Label17.Text = tx77.Lines(2).ToString
                Label11.Text = tx77.Lines(3).ToString
                Label19.Text = tx77.Lines(4).ToString
                Label7.Text = tx77.Lines(5).ToString
                Label21.Text = tx77.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx77.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 78". Each number from 1 to 138 has exactly one block,
        ' and 78 is handled only here.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 78" Then
            If File.Exists("Radio Stations/RadioStream78.msf") Then

                Dim realfile78 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream78.msf", System.Text.Encoding.UTF8)
                Dim tx78 As RichTextBox = New RichTextBox()
                tx78.Text = realfile78
                If tx78.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx78.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx78.Lines(0).ToString
                End If
                Label12.Text = tx78.Lines(1).ToString
                Label17.Text = tx78.Lines(2).ToString
                Label11.Text = tx78.Lines(3).ToString
                Label19.Text = tx78.Lines(4).ToString
                Label7.Text = tx78.Lines(5).ToString
                Label21.Text = tx78.Lines(6).ToString
                ' Navigate receives the raw index 8 of RadioStream78.msf. Whatever text it holds
                ' is interpreted by the browser control, with no checks here.
                decoder.WebBrowser1.Navigate(tx78.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 79" loads RadioStream79.msf. A match here does not prevent the
        ' comparison in block 80.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 79" Then
            If File.Exists("Radio Stations/RadioStream79.msf") Then

                Dim realfile79 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream79.msf", System.Text.Encoding.UTF8)
                Dim tx79 As RichTextBox = New RichTextBox()
                tx79.Text = realfile79
                If tx79.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx79.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx79.Lines(0).ToString
                End If
                Label12.Text = tx79.Lines(1).ToString
                ' Index 2, the third line of RadioStream79.msf, goes to Label17.
                Label17.Text = tx79.Lines(2).ToString
                Label11.Text = tx79.Lines(3).ToString
                Label19.Text = tx79.Lines(4).ToString
                Label7.Text = tx79.Lines(5).ToString
                Label21.Text = tx79.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx79.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 80". The line "FavoriteStation9 == 8" matches block 8, not this
        ' one.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 80" Then
            ' If the Radio Stations folder itself does not exist, File.Exists returns False and
            ' this block quietly does nothing.
            If File.Exists("Radio Stations/RadioStream80.msf") Then

                Dim realfile80 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream80.msf", System.Text.Encoding.UTF8)
                Dim tx80 As RichTextBox = New RichTextBox()
                tx80.Text = realfile80
                If tx80.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx80.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx80.Lines(0).ToString
                End If
                Label12.Text = tx80.Lines(1).ToString
                Label17.Text = tx80.Lines(2).ToString
                Label11.Text = tx80.Lines(3).ToString
                Label19.Text = tx80.Lines(4).ToString
                Label7.Text = tx80.Lines(5).ToString
                Label21.Text = tx80.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx80.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 81" loads RadioStream81.msf; 57 blocks remain.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 81" Then
            If File.Exists("Radio Stations/RadioStream81.msf") Then

                Dim realfile81 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream81.msf", System.Text.Encoding.UTF8)
                Dim tx81 As RichTextBox = New RichTextBox()
                tx81.Text = realfile81
                If tx81.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx81.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx81.Lines(0).ToString
                End If
                Label12.Text = tx81.Lines(1).ToString
                Label17.Text = tx81.Lines(2).ToString
                Label11.Text = tx81.Lines(3).ToString
                Label19.Text = tx81.Lines(4).ToString
                Label7.Text = tx81.Lines(5).ToString
                ' Label21 is filled from index 6 of RadioStream81.msf.
                Label21.Text = tx81.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx81.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 82". The steps run in this order: read, split, check
        ' the length, fill the labels, navigate, then hide.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 82" Then
            If File.Exists("Radio Stations/RadioStream82.msf") Then

                Dim realfile82 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream82.msf", System.Text.Encoding.UTF8)
                Dim tx82 As RichTextBox = New RichTextBox()
                tx82.Text = realfile82
                ' When RadioStream82.msf has fewer than nine lines, the user sees the message box
                ' and the labels keep their earlier text.
                If tx82.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx82.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx82.Lines(0).ToString
                End If
                Label12.Text = tx82.Lines(1).ToString
                Label17.Text = tx82.Lines(2).ToString
                Label11.Text = tx82.Lines(3).ToString
                Label19.Text = tx82.Lines(4).ToString
                Label7.Text = tx82.Lines(5).ToString
                Label21.Text = tx82.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx82.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 83" loads RadioStream83.msf. The line is compared as text, so
        ' "FavoriteStation9 == +83" does not match.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 83" Then
            If File.Exists("Radio Stations/RadioStream83.msf") Then

                Dim realfile83 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream83.msf", System.Text.Encoding.UTF8)
                Dim tx83 As RichTextBox = New RichTextBox()
                tx83.Text = realfile83
                If tx83.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx83.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx83.Lines(0).ToString
                End If
                Label12.Text = tx83.Lines(1).ToString
                Label17.Text = tx83.Lines(2).ToString
                ' Label11 gets index 3 of RadioStream83.msf.
                Label11.Text = tx83.Lines(3).ToString
                Label19.Text = tx83.Lines(4).ToString
                Label7.Text = tx83.Lines(5).ToString
                Label21.Text = tx83.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx83.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 84", loading RadioStream84.msf; 54 blocks follow.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 84" Then
            If File.Exists("Radio Stations/RadioStream84.msf") Then

                Dim realfile84 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream84.msf", System.Text.Encoding.UTF8)
                Dim tx84 As RichTextBox = New RichTextBox()
                tx84.Text = realfile84
                If tx84.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx84.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx84.Lines(0).ToString
                End If
                Label12.Text = tx84.Lines(1).ToString
                Label17.Text = tx84.Lines(2).ToString
                Label11.Text = tx84.Lines(3).ToString
                Label19.Text = tx84.Lines(4).ToString
                Label7.Text = tx84.Lines(5).ToString
                Label21.Text = tx84.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx84.Lines(8).ToString)
                ' Hiding Favorites after a successful RadioStream84.msf load is the only thing
                ' this handler does to Favorites.
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 85" loads RadioStream85.msf. Files in Radio Stations with any
        ' other name are never read by this handler.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 85" Then
            If File.Exists("Radio Stations/RadioStream85.msf") Then

                Dim realfile85 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream85.msf", System.Text.Encoding.UTF8)
                Dim tx85 As RichTextBox = New RichTextBox()
                tx85.Text = realfile85
                If tx85.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx85.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx85.Lines(0).ToString
                End If
                ' Index 1, the second line of RadioStream85.msf, becomes Label12's text.
                Label12.Text = tx85.Lines(1).ToString
                Label17.Text = tx85.Lines(2).ToString
                Label11.Text = tx85.Lines(3).ToString
                Label19.Text = tx85.Lines(4).ToString
                Label7.Text = tx85.Lines(5).ToString
                Label21.Text = tx85.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx85.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 86". On a click that gets this far, this is the 86th
        ' comparison made.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 86" Then
            If File.Exists("Radio Stations/RadioStream86.msf") Then

                Dim realfile86 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream86.msf", System.Text.Encoding.UTF8)
                Dim tx86 As RichTextBox = New RichTextBox()
                ' tx86.Text receives the raw text of RadioStream86.msf, line breaks included, and
                ' Lines splits it at those breaks.
                tx86.Text = realfile86
                If tx86.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx86.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx86.Lines(0).ToString
                End If
                Label12.Text = tx86.Lines(1).ToString
                Label17.Text = tx86.Lines(2).ToString
                Label11.Text = tx86.Lines(3).ToString
                Label19.Text = tx86.Lines(4).ToString
                Label7.Text = tx86.Lines(5).ToString
                Label21.Text = tx86.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx86.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 87" loads RadioStream87.msf; 51 blocks remain.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 87" Then
            If File.Exists("Radio Stations/RadioStream87.msf") Then

                Dim realfile87 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream87.msf", System.Text.Encoding.UTF8)
                Dim tx87 As RichTextBox = New RichTextBox()
                tx87.Text = realfile87
                If tx87.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx87.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx87.Lines(0).ToString
                End If
                Label12.Text = tx87.Lines(1).ToString
                Label17.Text = tx87.Lines(2).ToString
                Label11.Text = tx87.Lines(3).ToString
                ' Label19 shows index 4 of RadioStream87.msf.
                Label19.Text = tx87.Lines(4).ToString
                Label7.Text = tx87.Lines(5).ToString
                Label21.Text = tx87.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx87.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 88". Neither "FavoriteStation9 == 8" nor "FavoriteStation9 ==
        ' 888" reaches this block.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 88" Then
            If File.Exists("Radio Stations/RadioStream88.msf") Then

                Dim realfile88 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream88.msf", System.Text.Encoding.UTF8)
                Dim tx88 As RichTextBox = New RichTextBox()
                tx88.Text = realfile88
                If tx88.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only a first line of RadioStream88.msf that equals "" exactly uses the fixed
                ' title.
                If tx88.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx88.Lines(0).ToString
                End If
                Label12.Text = tx88.Lines(1).ToString
                Label17.Text = tx88.Lines(2).ToString
                Label11.Text = tx88.Lines(3).ToString
                Label19.Text = tx88.Lines(4).ToString
                Label7.Text = tx88.Lines(5).ToString
                Label21.Text = tx88.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx88.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 89" loads RadioStream89.msf. A match leaves RichTextBox1 as it
        ' was, so the next click makes the same choice unless something else edits that line.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 89" Then
            If File.Exists("Radio Stations/RadioStream89.msf") Then

                Dim realfile89 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream89.msf", System.Text.Encoding.UTF8)
                Dim tx89 As RichTextBox = New RichTextBox()
                tx89.Text = realfile89
                If tx89.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx89.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx89.Lines(0).ToString
                End If
                Label12.Text = tx89.Lines(1).ToString
                Label17.Text = tx89.Lines(2).ToString
                Label11.Text = tx89.Lines(3).ToString
                Label19.Text = tx89.Lines(4).ToString
                Label7.Text = tx89.Lines(5).ToString
                Label21.Text = tx89.Lines(6).ToString
                ' The address is index 8 of RadioStream89.msf. It must be on the ninth line even
                ' if the lines before it are empty.
                decoder.WebBrowser1.Navigate(tx89.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 90" to load RadioStream90.msf; 48 blocks follow.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 90" Then
            If File.Exists("Radio Stations/RadioStream90.msf") Then

                Dim realfile90 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream90.msf", System.Text.Encoding.UTF8)
                Dim tx90 As RichTextBox = New RichTextBox()
                tx90.Text = realfile90
                If tx90.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx90.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx90.Lines(0).ToString
                End If
                Label12.Text = tx90.Lines(1).ToString
                Label17.Text = tx90.Lines(2).ToString
                Label11.Text = tx90.Lines(3).ToString
                Label19.Text = tx90.Lines(4).ToString
                ' Label7 receives index 5, the sixth line of RadioStream90.msf.
                Label7.Text = tx90.Lines(5).ToString
                Label21.Text = tx90.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx90.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 91" loads RadioStream91.msf. Nothing in the key is parsed as a
        ' number; it is compared as text only.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 91" Then
            If File.Exists("Radio Stations/RadioStream91.msf") Then

                Dim realfile91 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream91.msf", System.Text.Encoding.UTF8)
                ' The temporary tx91 is never shown; only its Lines property is used.
                Dim tx91 As RichTextBox = New RichTextBox()
                tx91.Text = realfile91
                If tx91.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx91.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx91.Lines(0).ToString
                End If
                Label12.Text = tx91.Lines(1).ToString
                Label17.Text = tx91.Lines(2).ToString
                Label11.Text = tx91.Lines(3).ToString
                Label19.Text = tx91.Lines(4).ToString
                Label7.Text = tx91.Lines(5).ToString
                Label21.Text = tx91.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx91.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 92". An absent RadioStream92.msf skips the block and leaves
        ' everything unchanged.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 92" Then
            If File.Exists("Radio Stations/RadioStream92.msf") Then

                Dim realfile92 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream92.msf", System.Text.Encoding.UTF8)
                Dim tx92 As RichTextBox = New RichTextBox()
                tx92.Text = realfile92
                If tx92.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx92.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx92.Lines(0).ToString
                End If
                Label12.Text = tx92.Lines(1).ToString
                ' Index 2 of RadioStream92.msf fills Label17.
                Label17.Text = tx92.Lines(2).ToString
                Label11.Text = tx92.Lines(3).ToString
                Label19.Text = tx92.Lines(4).ToString
                Label7.Text = tx92.Lines(5).ToString
                Label21.Text = tx92.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx92.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 93" loads RadioStream93.msf; 45 blocks follow.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 93" Then
            If File.Exists("Radio Stations/RadioStream93.msf") Then

                Dim realfile93 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream93.msf", System.Text.Encoding.UTF8)
                Dim tx93 As RichTextBox = New RichTextBox()
                tx93.Text = realfile93
                ' The check returns from the whole handler, so a short RadioStream93.msf ends the
                ' click before the hide of Favorites.
                If tx93.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx93.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx93.Lines(0).ToString
                End If
                Label12.Text = tx93.Lines(1).ToString
                Label17.Text = tx93.Lines(2).ToString
                Label11.Text = tx93.Lines(3).ToString
                Label19.Text = tx93.Lines(4).ToString
                Label7.Text = tx93.Lines(5).ToString
                Label21.Text = tx93.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx93.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 94" to read RadioStream94.msf. The handler runs on the
        ' UI thread, so a slow read of this file holds up the window until it finishes.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 94" Then
            If File.Exists("Radio Stations/RadioStream94.msf") Then

                Dim realfile94 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream94.msf", System.Text.Encoding.UTF8)
                Dim tx94 As RichTextBox = New RichTextBox()
                tx94.Text = realfile94
                If tx94.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx94.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx94.Lines(0).ToString
                End If
                Label12.Text = tx94.Lines(1).ToString
                Label17.Text = tx94.Lines(2).ToString
                ' Label11 takes index 3, the fourth line of RadioStream94.msf.
                Label11.Text = tx94.Lines(3).ToString
                Label19.Text = tx94.Lines(4).ToString
                Label7.Text = tx94.Lines(5).ToString
                Label21.Text = tx94.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx94.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 95" loads RadioStream95.msf. Blocks 96 to 138 are still
        ' compared after it.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 95" Then
            If File.Exists("Radio Stations/RadioStream95.msf") Then

                Dim realfile95 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream95.msf", System.Text.Encoding.UTF8)
                Dim tx95 As RichTextBox = New RichTextBox()
                tx95.Text = realfile95
                If tx95.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx95.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx95.Lines(0).ToString
                End If
                Label12.Text = tx95.Lines(1).ToString
                Label17.Text = tx95.Lines(2).ToString
                Label11.Text = tx95.Lines(3).ToString
                Label19.Text = tx95.Lines(4).ToString
                Label7.Text = tx95.Lines(5).ToString
                Label21.Text = tx95.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx95.Lines(8).ToString)
                ' After a successful RadioStream95.msf load, Favorites is hidden in the same
                ' click.
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 96". The key needs exactly one space on each side of "==".
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 96" Then
            If File.Exists("Radio Stations/RadioStream96.msf") Then

                Dim realfile96 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream96.msf", System.Text.Encoding.UTF8)
                Dim tx96 As RichTextBox = New RichTextBox()
                tx96.Text = realfile96
                If tx96.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx96.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx96.Lines(0).ToString
                End If
                ' Index 1 of RadioStream96.msf fills Label12.
                Label12.Text = tx96.Lines(1).ToString
                Label17.Text = tx96.Lines(2).ToString
                Label11.Text = tx96.Lines(3).ToString
                Label19.Text = tx96.Lines(4).ToString
                Label7.Text = tx96.Lines(5).ToString
                Label21.Text = tx96.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx96.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 97" loads RadioStream97.msf; 41 blocks follow.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 97" Then
            If File.Exists("Radio Stations/RadioStream97.msf") Then

                ' The path given to ReadAllText is relative, so it follows the current directory
                ' just as the File.Exists check does.
                Dim realfile97 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream97.msf", System.Text.Encoding.UTF8)
                Dim tx97 As RichTextBox = New RichTextBox()
                tx97.Text = realfile97
                If tx97.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx97.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx97.Lines(0).ToString
                End If
                Label12.Text = tx97.Lines(1).ToString
                Label17.Text = tx97.Lines(2).ToString
                Label11.Text = tx97.Lines(3).ToString
                Label19.Text = tx97.Lines(4).ToString
                Label7.Text = tx97.Lines(5).ToString
                Label21.Text = tx97.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx97.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 98". RadioStream98.msf is read whole, and then only
        ' nine of its lines are used.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 98" Then
            If File.Exists("Radio Stations/RadioStream98.msf") Then

                Dim realfile98 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream98.msf", System.Text.Encoding.UTF8)
                Dim tx98 As RichTextBox = New RichTextBox()
                tx98.Text = realfile98
                If tx98.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx98.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx98.Lines(0).ToString
                End If
                Label12.Text = tx98.Lines(1).ToString
                Label17.Text = tx98.Lines(2).ToString
                Label11.Text = tx98.Lines(3).ToString
                Label19.Text = tx98.Lines(4).ToString
                Label7.Text = tx98.Lines(5).ToString
                ' Label21 shows index 6 of RadioStream98.msf.
                Label21.Text = tx98.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx98.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 99". The line "FavoriteStation9 == 9" belongs to block 9 and
        ' never matches here.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 99" Then
            If File.Exists("Radio Stations/RadioStream99.msf") Then

                Dim realfile99 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream99.msf", System.Text.Encoding.UTF8)
                Dim tx99 As RichTextBox = New RichTextBox()
                tx99.Text = realfile99
                If tx99.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx99.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx99.Lines(0).ToString
                End If
                Label12.Text = tx99.Lines(1).ToString
                Label17.Text = tx99.Lines(2).ToString
                Label11.Text = tx99.Lines(3).ToString
                Label19.Text = tx99.Lines(4).ToString
                Label7.Text = tx99.Lines(5).ToString
                Label21.Text = tx99.Lines(6).ToString
                ' Index 8 of RadioStream99.msf becomes the browser address, with no checks on what
                ' it contains.
                decoder.WebBrowser1.Navigate(tx99.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 100", the first key with three digits; it loads
        ' RadioStream100.msf.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 100" Then
            If File.Exists("Radio Stations/RadioStream100.msf") Then

                Dim realfile100 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream100.msf", System.Text.Encoding.UTF8)
                Dim tx100 As RichTextBox = New RichTextBox()
                tx100.Text = realfile100
                ' A RadioStream100.msf with Lines.Length 12 passes this check; one with Length 6
                ' fails and the message shows.
                If tx100.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx100.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx100.Lines(0).ToString
                End If
                Label12.Text = tx100.Lines(1).ToString
                Label17.Text = tx100.Lines(2).ToString
                Label11.Text = tx100.Lines(3).ToString
                Label19.Text = tx100.Lines(4).ToString
                Label7.Text = tx100.Lines(5).ToString
                Label21.Text = tx100.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx100.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 101" loads RadioStream101.msf. "FavoriteStation9 == 10" and
        ' "FavoriteStation9 == 1" belong to other blocks.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 101" Then
            If File.Exists("Radio Stations/RadioStream101.msf") Then

                Dim realfile101 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream101.msf", System.Text.Encoding.UTF8)
                Dim tx101 As RichTextBox = New RichTextBox()
                tx101.Text = realfile101
                If tx101.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx101.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx101.Lines(0).ToString
                End If
                Label12.Text = tx101.Lines(1).ToString
                Label17.Text = tx101.Lines(2).ToString
                Label11.Text = tx101.Lines(3).ToString
                ' Label19 gets index 4, the fifth line of RadioStream101.msf.
                Label19.Text = tx101.Lines(4).ToString
                Label7.Text = tx101.Lines(5).ToString
                Label21.Text = tx101.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx101.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 102" to load RadioStream102.msf; 36 blocks follow.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 102" Then
            If File.Exists("Radio Stations/RadioStream102.msf") Then

                Dim realfile102 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream102.msf", System.Text.Encoding.UTF8)
                Dim tx102 As RichTextBox = New RichTextBox()
                tx102.Text = realfile102
                If tx102.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' An empty first line in RadioStream102.msf still leaves indexes 1 to 8 in their
                ' usual places; nothing shifts.
                If tx102.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx102.Lines(0).ToString
                End If
                Label12.Text = tx102.Lines(1).ToString
                Label17.Text = tx102.Lines(2).ToString
                Label11.Text = tx102.Lines(3).ToString
                Label19.Text = tx102.Lines(4).ToString
                Label7.Text = tx102.Lines(5).ToString
                Label21.Text = tx102.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx102.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 103" loads RadioStream103.msf. When the key does not match,
        ' this block costs only the string comparison.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 103" Then
            If File.Exists("Radio Stations/RadioStream103.msf") Then

                Dim realfile103 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream103.msf", System.Text.Encoding.UTF8)
                Dim tx103 As RichTextBox = New RichTextBox()
                tx103.Text = realfile103
                If tx103.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx103.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx103.Lines(0).ToString
                End If
                Label12.Text = tx103.Lines(1).ToString
                Label17.Text = tx103.Lines(2).ToString
                Label11.Text = tx103.Lines(3).ToString
                Label19.Text = tx103.Lines(4).ToString
                ' Label7 takes index 5 of RadioStream103.msf.
                Label7.Text = tx103.Lines(5).ToString
                Label21.Text = tx103.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx103.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 104". RadioStream104.msf is looked up in the same Radio
        ' Stations folder as every other numbered file.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 104" Then
            If File.Exists("Radio Stations/RadioStream104.msf") Then

                Dim realfile104 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream104.msf", System.Text.Encoding.UTF8)
                ' tx104 is a different local from tx103 and tx105; no block reuses another block's
                ' variables.
                Dim tx104 As RichTextBox = New RichTextBox()
                tx104.Text = realfile104
                If tx104.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx104.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx104.Lines(0).ToString
                End If
                Label12.Text = tx104.Lines(1).ToString
                Label17.Text = tx104.Lines(2).ToString
                Label11.Text = tx104.Lines(3).ToString
                Label19.Text = tx104.Lines(4).ToString
                Label7.Text = tx104.Lines(5).ToString
                Label21.Text = tx104.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx104.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 105" loads RadioStream105.msf; 33 blocks remain.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 105" Then
            If File.Exists("Radio Stations/RadioStream105.msf") Then

                Dim realfile105 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream105.msf", System.Text.Encoding.UTF8)
                Dim tx105 As RichTextBox = New RichTextBox()
                tx105.Text = realfile105
                If tx105.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx105.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx105.Lines(0).ToString
                End If
                ' Index 1, the second line of RadioStream105.msf, goes to Label12.
                Label12.Text = tx105.Lines(1).ToString
                Label17.Text = tx105.Lines(2).ToString
                Label11.Text = tx105.Lines(3).ToString
                Label19.Text = tx105.Lines(4).ToString
                Label7.Text = tx105.Lines(5).ToString
                Label21.Text = tx105.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx105.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 106" to read RadioStream106.msf. A leading zero, as in
        ' "FavoriteStation9 == 0106", prevents a match.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 106" Then
            If File.Exists("Radio Stations/RadioStream106.msf") Then

                Dim realfile106 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream106.msf", System.Text.Encoding.UTF8)
                Dim tx106 As RichTextBox = New RichTextBox()
                tx106.Text = realfile106
                If tx106.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx106.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx106.Lines(0).ToString
                End If
                Label12.Text = tx106.Lines(1).ToString
                Label17.Text = tx106.Lines(2).ToString
                Label11.Text = tx106.Lines(3).ToString
                Label19.Text = tx106.Lines(4).ToString
                Label7.Text = tx106.Lines(5).ToString
                Label21.Text = tx106.Lines(6).ToString
                ' Navigate is passed index 8 of RadioStream106.msf only after all seven labels are
                ' set.
                decoder.WebBrowser1.Navigate(tx106.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 107" loads RadioStream107.msf. Blocks 1 to 106 have compared
        ' first and did not match this line.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 107" Then
            If File.Exists("Radio Stations/RadioStream107.msf") Then

                Dim realfile107 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream107.msf", System.Text.Encoding.UTF8)
                Dim tx107 As RichTextBox = New RichTextBox()
                tx107.Text = realfile107
                If tx107.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx107.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx107.Lines(0).ToString
                End If
                Label12.Text = tx107.Lines(1).ToString
                Label17.Text = tx107.Lines(2).ToString
                ' Label11 shows index 3, the fourth line of RadioStream107.msf.
                Label11.Text = tx107.Lines(3).ToString
                Label19.Text = tx107.Lines(4).ToString
                Label7.Text = tx107.Lines(5).ToString
                Label21.Text = tx107.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx107.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 108", loading RadioStream108.msf; 30 blocks follow.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 108" Then
            If File.Exists("Radio Stations/RadioStream108.msf") Then

                Dim realfile108 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream108.msf", System.Text.Encoding.UTF8)
                Dim tx108 As RichTextBox = New RichTextBox()
                tx108.Text = realfile108
                If tx108.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx108.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx108.Lines(0).ToString
                End If
                Label12.Text = tx108.Lines(1).ToString
                Label17.Text = tx108.Lines(2).ToString
                Label11.Text = tx108.Lines(3).ToString
                Label19.Text = tx108.Lines(4).ToString
                Label7.Text = tx108.Lines(5).ToString
                Label21.Text = tx108.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx108.Lines(8).ToString)
                ' Favorites is hidden only after the RadioStream108.msf address has been passed to
                ' Navigate.
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 109" loads file RadioStream109.msf. A missing file is not
        ' reported to the user.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 109" Then
            If File.Exists("Radio Stations/RadioStream109.msf") Then

                Dim realfile109 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream109.msf", System.Text.Encoding.UTF8)
                Dim tx109 As RichTextBox = New RichTextBox()
                tx109.Text = realfile109
                If tx109.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx109.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx109.Lines(0).ToString
                End If
                Label12.Text = tx109.Lines(1).ToString
                ' Index 2 of RadioStream109.msf fills Label17.
                Label17.Text = tx109.Lines(2).ToString
                Label11.Text = tx109.Lines(3).ToString
                Label19.Text = tx109.Lines(4).ToString
                Label7.Text = tx109.Lines(5).ToString
                Label21.Text = tx109.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx109.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 110". The line "FavoriteStation9 == 11" matches block
        ' 11 instead.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 110" Then
            If File.Exists("Radio Stations/RadioStream110.msf") Then

                ' RadioStream110.msf is read as UTF-8 and kept in realfile110 until it is split
                ' below.
                Dim realfile110 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream110.msf", System.Text.Encoding.UTF8)
                Dim tx110 As RichTextBox = New RichTextBox()
                tx110.Text = realfile110
                If tx110.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx110.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx110.Lines(0).ToString
                End If
                Label12.Text = tx110.Lines(1).ToString
                Label17.Text = tx110.Lines(2).ToString
                Label11.Text = tx110.Lines(3).ToString
                Label19.Text = tx110.Lines(4).ToString
                Label7.Text = tx110.Lines(5).ToString
                Label21.Text = tx110.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx110.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 111" loads RadioStream111.msf; 27 blocks remain.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 111" Then
            If File.Exists("Radio Stations/RadioStream111.msf") Then

                Dim realfile111 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream111.msf", System.Text.Encoding.UTF8)
                Dim tx111 As RichTextBox = New RichTextBox()
                tx111.Text = realfile111
                If tx111.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx111.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx111.Lines(0).ToString
                End If
                Label12.Text = tx111.Lines(1).ToString
                Label17.Text = tx111.Lines(2).ToString
                Label11.Text = tx111.Lines(3).ToString
                Label19.Text = tx111.Lines(4).ToString
                Label7.Text = tx111.Lines(5).ToString
                ' Label21 gets index 6 of RadioStream111.msf.
                Label21.Text = tx111.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx111.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 112", loading RadioStream112.msf. The block only reads the file
        ' and never writes to it.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 112" Then
            If File.Exists("Radio Stations/RadioStream112.msf") Then

                Dim realfile112 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream112.msf", System.Text.Encoding.UTF8)
                Dim tx112 As RichTextBox = New RichTextBox()
                tx112.Text = realfile112
                ' Nine is the smallest line count that lets index 8 of RadioStream112.msf be read.
                If tx112.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx112.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx112.Lines(0).ToString
                End If
                Label12.Text = tx112.Lines(1).ToString
                Label17.Text = tx112.Lines(2).ToString
                Label11.Text = tx112.Lines(3).ToString
                Label19.Text = tx112.Lines(4).ToString
                Label7.Text = tx112.Lines(5).ToString
                Label21.Text = tx112.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx112.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 113" selects RadioStream113.msf. The trailing number is the
        ' only part that differs from the previous block's key.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 113" Then
            If File.Exists("Radio Stations/RadioStream113.msf") Then

                Dim realfile113 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream113.msf", System.Text.Encoding.UTF8)
                Dim tx113 As RichTextBox = New RichTextBox()
                tx113.Text = realfile113
                If tx113.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx113.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' A non-empty first line of RadioStream113.msf is used exactly as the title.
                    Label2.Text = tx113.Lines(0).ToString
                End If
                Label12.Text = tx113.Lines(1).ToString
                Label17.Text = tx113.Lines(2).ToString
                Label11.Text = tx113.Lines(3).ToString
                Label19.Text = tx113.Lines(4).ToString
                Label7.Text = tx113.Lines(5).ToString
                Label21.Text = tx113.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx113.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 114" to load RadioStream114.msf; 24 blocks follow.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 114" Then
            If File.Exists("Radio Stations/RadioStream114.msf") Then

                Dim realfile114 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream114.msf", System.Text.Encoding.UTF8)
                Dim tx114 As RichTextBox = New RichTextBox()
                tx114.Text = realfile114
                If tx114.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx114.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx114.Lines(0).ToString
                End If
                Label12.Text = tx114.Lines(1).ToString
                Label17.Text = tx114.Lines(2).ToString
                Label11.Text = tx114.Lines(3).ToString
                ' Label19 gets index 4 of RadioStream114.msf.
                Label19.Text = tx114.Lines(4).ToString
                Label7.Text = tx114.Lines(5).ToString
                Label21.Text = tx114.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx114.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 115" loads RadioStream115.msf when it exists. Any other number
        ' leaves this block idle.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 115" Then
            If File.Exists("Radio Stations/RadioStream115.msf") Then

                Dim realfile115 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream115.msf", System.Text.Encoding.UTF8)
                Dim tx115 As RichTextBox = New RichTextBox()
                tx115.Text = realfile115
                If tx115.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx115.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx115.Lines(0).ToString
                End If
                Label12.Text = tx115.Lines(1).ToString
                Label17.Text = tx115.Lines(2).ToString
                Label11.Text = tx115.Lines(3).ToString
                Label19.Text = tx115.Lines(4).ToString
                Label7.Text = tx115.Lines(5).ToString
                Label21.Text = tx115.Lines(6).ToString
                ' Index 8 of RadioStream115.msf is the only line sent to decoder.WebBrowser1.
                decoder.WebBrowser1.Navigate(tx115.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 116". The same relative Radio Stations folder is used as for
        ' every other key.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 116" Then
            If File.Exists("Radio Stations/RadioStream116.msf") Then

                Dim realfile116 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream116.msf", System.Text.Encoding.UTF8)
                Dim tx116 As RichTextBox = New RichTextBox()
                tx116.Text = realfile116
                If tx116.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx116.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx116.Lines(0).ToString
                End If
                Label12.Text = tx116.Lines(1).ToString
                Label17.Text = tx116.Lines(2).ToString
                Label11.Text = tx116.Lines(3).ToString
                Label19.Text = tx116.Lines(4).ToString
                ' Label7 gets index 5, the sixth line of RadioStream116.msf.
                Label7.Text = tx116.Lines(5).ToString
                Label21.Text = tx116.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx116.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 117" loads RadioStream117.msf; 21 blocks follow.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 117" Then
            If File.Exists("Radio Stations/RadioStream117.msf") Then

                Dim realfile117 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream117.msf", System.Text.Encoding.UTF8)
                Dim tx117 As RichTextBox = New RichTextBox()
                tx117.Text = realfile117
                ' A RadioStream117.msf of two lines fails here with Lines.Length 2.
                If tx117.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx117.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx117.Lines(0).ToString
                End If
                Label12.Text = tx117.Lines(1).ToString
                Label17.Text = tx117.Lines(2).ToString
                Label11.Text = tx117.Lines(3).ToString
                Label19.Text = tx117.Lines(4).ToString
                Label7.Text = tx117.Lines(5).ToString
                Label21.Text = tx117.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx117.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 118" to load RadioStream118.msf; 20 blocks follow.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 118" Then
            If File.Exists("Radio Stations/RadioStream118.msf") Then

                Dim realfile118 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream118.msf", System.Text.Encoding.UTF8)
                Dim tx118 As RichTextBox = New RichTextBox()
                tx118.Text = realfile118
                If tx118.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx118.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx118.Lines(0).ToString
                End If
                ' Label12 takes index 1, the second line of RadioStream118.msf.
                Label12.Text = tx118.Lines(1).ToString
                Label17.Text = tx118.Lines(2).ToString
                Label11.Text = tx118.Lines(3).ToString
                Label19.Text = tx118.Lines(4).ToString
                Label7.Text = tx118.Lines(5).ToString
                Label21.Text = tx118.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx118.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 119". The line "FavoriteStation9 == 19" matches block 19 and
        ' its own file.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 119" Then
            If File.Exists("Radio Stations/RadioStream119.msf") Then

                Dim realfile119 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream119.msf", System.Text.Encoding.UTF8)
                Dim tx119 As RichTextBox = New RichTextBox()
                tx119.Text = realfile119
                If tx119.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx119.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx119.Lines(0).ToString
                End If
                Label12.Text = tx119.Lines(1).ToString
                Label17.Text = tx119.Lines(2).ToString
                Label11.Text = tx119.Lines(3).ToString
                Label19.Text = tx119.Lines(4).ToString
                Label7.Text = tx119.Lines(5).ToString
                Label21.Text = tx119.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx119.Lines(8).ToString)
                ' Favorites.Hide follows a successful load of RadioStream119.msf.
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 120", loading RadioStream120.msf; 18 blocks follow.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 120" Then
            If File.Exists("Radio Stations/RadioStream120.msf") Then

                Dim realfile120 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream120.msf", System.Text.Encoding.UTF8)
                Dim tx120 As RichTextBox = New RichTextBox()
                tx120.Text = realfile120
                If tx120.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx120.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx120.Lines(0).ToString
                End If
                Label12.Text = tx120.Lines(1).ToString
                Label17.Text = tx120.Lines(2).ToString
                ' Index 3 of RadioStream120.msf is shown in Label11.
                Label11.Text = tx120.Lines(3).ToString
                Label19.Text = tx120.Lines(4).ToString
                Label7.Text = tx120.Lines(5).ToString
                Label21.Text = tx120.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx120.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 121" loads RadioStream121.msf. There is no Else branch, so a
        ' failed File.Exists is not reported.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 121" Then
            If File.Exists("Radio Stations/RadioStream121.msf") Then

                Dim realfile121 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream121.msf", System.Text.Encoding.UTF8)
                ' tx121 is created only when RadioStream121.msf exists, after the key has matched.
                Dim tx121 As RichTextBox = New RichTextBox()
                tx121.Text = realfile121
                If tx121.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx121.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx121.Lines(0).ToString
                End If
                Label12.Text = tx121.Lines(1).ToString
                Label17.Text = tx121.Lines(2).ToString
                Label11.Text = tx121.Lines(3).ToString
                Label19.Text = tx121.Lines(4).ToString
                Label7.Text = tx121.Lines(5).ToString
                Label21.Text = tx121.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx121.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 122" to load RadioStream122.msf; 16 blocks follow.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 122" Then
            If File.Exists("Radio Stations/RadioStream122.msf") Then

                Dim realfile122 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream122.msf", System.Text.Encoding.UTF8)
                Dim tx122 As RichTextBox = New RichTextBox()
                tx122.Text = realfile122
                If tx122.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx122.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx122.Lines(0).ToString
                End If
                Label12.Text = tx122.Lines(1).ToString
                ' Label17 shows index 2, the third line of RadioStream122.msf.
                Label17.Text = tx122.Lines(2).ToString
                Label11.Text = tx122.Lines(3).ToString
                Label19.Text = tx122.Lines(4).ToString
                Label7.Text = tx122.Lines(5).ToString
                Label21.Text = tx122.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx122.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 123" loads RadioStream123.msf. "FavoriteStation9 == 12" and
        ' "FavoriteStation9 == 23" belong to other blocks.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 123" Then
            If File.Exists("Radio Stations/RadioStream123.msf") Then

                Dim realfile123 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream123.msf", System.Text.Encoding.UTF8)
                Dim tx123 As RichTextBox = New RichTextBox()
                tx123.Text = realfile123
                If tx123.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx123.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx123.Lines(0).ToString
                End If
                Label12.Text = tx123.Lines(1).ToString
                Label17.Text = tx123.Lines(2).ToString
                Label11.Text = tx123.Lines(3).ToString
                Label19.Text = tx123.Lines(4).ToString
                Label7.Text = tx123.Lines(5).ToString
                Label21.Text = tx123.Lines(6).ToString
                ' The address for RadioStream123.msf comes from its ninth line, index 8.
                decoder.WebBrowser1.Navigate(tx123.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 124", loading RadioStream124.msf; 14 blocks follow.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 124" Then
            If File.Exists("Radio Stations/RadioStream124.msf") Then

                Dim realfile124 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream124.msf", System.Text.Encoding.UTF8)
                Dim tx124 As RichTextBox = New RichTextBox()
                tx124.Text = realfile124
                If tx124.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Reading the first entry cannot fail here, because the length check above
                ' guarantees it exists.
                If tx124.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx124.Lines(0).ToString
                End If
                Label12.Text = tx124.Lines(1).ToString
                Label17.Text = tx124.Lines(2).ToString
                Label11.Text = tx124.Lines(3).ToString
                Label19.Text = tx124.Lines(4).ToString
                Label7.Text = tx124.Lines(5).ToString
                Label21.Text = tx124.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx124.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 125" loads RadioStream125.msf. The read and all the label work
        ' are skipped if File.Exists fails.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 125" Then
            If File.Exists("Radio Stations/RadioStream125.msf") Then

                Dim realfile125 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream125.msf", System.Text.Encoding.UTF8)
                Dim tx125 As RichTextBox = New RichTextBox()
                tx125.Text = realfile125
                If tx125.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx125.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx125.Lines(0).ToString
                End If
                Label12.Text = tx125.Lines(1).ToString
                Label17.Text = tx125.Lines(2).ToString
                Label11.Text = tx125.Lines(3).ToString
                Label19.Text = tx125.Lines(4).ToString
                ' Index 5 of RadioStream125.msf fills Label7.
                Label7.Text = tx125.Lines(5).ToString
                Label21.Text = tx125.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx125.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 126" to load RadioStream126.msf; 12 blocks remain.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 126" Then
            If File.Exists("Radio Stations/RadioStream126.msf") Then

                ' The text of RadioStream126.msf is kept in realfile126 and then assigned to
                ' tx126.
                Dim realfile126 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream126.msf", System.Text.Encoding.UTF8)
                Dim tx126 As RichTextBox = New RichTextBox()
                tx126.Text = realfile126
                If tx126.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx126.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx126.Lines(0).ToString
                End If
                Label12.Text = tx126.Lines(1).ToString
                Label17.Text = tx126.Lines(2).ToString
                Label11.Text = tx126.Lines(3).ToString
                Label19.Text = tx126.Lines(4).ToString
                Label7.Text = tx126.Lines(5).ToString
                Label21.Text = tx126.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx126.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 127" loads RadioStream127.msf. The eleventh line must hold only
        ' this key, with nothing before or after it.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 127" Then
            If File.Exists("Radio Stations/RadioStream127.msf") Then

                Dim realfile127 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream127.msf", System.Text.Encoding.UTF8)
                Dim tx127 As RichTextBox = New RichTextBox()
                tx127.Text = realfile127
                If tx127.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx127.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx127.Lines(0).ToString
                End If
                Label12.Text = tx127.Lines(1).ToString
                Label17.Text = tx127.Lines(2).ToString
                Label11.Text = tx127.Lines(3).ToString
                Label19.Text = tx127.Lines(4).ToString
                Label7.Text = tx127.Lines(5).ToString
                ' Label21 receives index 6, the seventh line of RadioStream127.msf.
                Label21.Text = tx127.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx127.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 128", loading RadioStream128.msf; 10 blocks follow.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 128" Then
            If File.Exists("Radio Stations/RadioStream128.msf") Then

                Dim realfile128 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream128.msf", System.Text.Encoding.UTF8)
                Dim tx128 As RichTextBox = New RichTextBox()
                tx128.Text = realfile128
                ' A RadioStream128.msf that fails this check leaves decoder.WebBrowser1 on its
                ' previous address, because Navigate is never reached.
                If tx128.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx128.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx128.Lines(0).ToString
                End If
                Label12.Text = tx128.Lines(1).ToString
                Label17.Text = tx128.Lines(2).ToString
                Label11.Text = tx128.Lines(3).ToString
                Label19.Text = tx128.Lines(4).ToString
                Label7.Text = tx128.Lines(5).ToString
                Label21.Text = tx128.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx128.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 129" loads RadioStream129.msf. The line "FavoriteStation9 ==
        ' 29" is handled by block 29.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 129" Then
            If File.Exists("Radio Stations/RadioStream129.msf") Then

                Dim realfile129 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream129.msf", System.Text.Encoding.UTF8)
                Dim tx129 As RichTextBox = New RichTextBox()
                tx129.Text = realfile129
                If tx129.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx129.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx129.Lines(0).ToString
                End If
                Label12.Text = tx129.Lines(1).ToString
                Label17.Text = tx129.Lines(2).ToString
                ' Label11 gets index 3 of RadioStream129.msf.
                Label11.Text = tx129.Lines(3).ToString
                Label19.Text = tx129.Lines(4).ToString
                Label7.Text = tx129.Lines(5).ToString
                Label21.Text = tx129.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx129.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 130" to load RadioStream130.msf; 8 blocks remain.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 130" Then
            If File.Exists("Radio Stations/RadioStream130.msf") Then

                Dim realfile130 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream130.msf", System.Text.Encoding.UTF8)
                Dim tx130 As RichTextBox = New RichTextBox()
                tx130.Text = realfile130
                If tx130.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx130.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx130.Lines(0).ToString
                End If
                Label12.Text = tx130.Lines(1).ToString
                Label17.Text = tx130.Lines(2).ToString
                Label11.Text = tx130.Lines(3).ToString
                Label19.Text = tx130.Lines(4).ToString
                Label7.Text = tx130.Lines(5).ToString
                Label21.Text = tx130.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx130.Lines(8).ToString)
                ' For RadioStream130.msf, Favorites is hidden only after navigation has been
                ' started.
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 131" loads RadioStream131.msf. The steps are identical to block
        ' 1's apart from the number.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 131" Then
            If File.Exists("Radio Stations/RadioStream131.msf") Then

                Dim realfile131 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream131.msf", System.Text.Encoding.UTF8)
                Dim tx131 As RichTextBox = New RichTextBox()
                tx131.Text = realfile131
                If tx131.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx131.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx131.Lines(0).ToString
                End If
                ' Label12 shows index 1 of RadioStream131.msf.
                Label12.Text = tx131.Lines(1).ToString
                Label17.Text = tx131.Lines(2).ToString
                Label11.Text = tx131.Lines(3).ToString
                Label19.Text = tx131.Lines(4).ToString
                Label7.Text = tx131.Lines(5).ToString
                Label21.Text = tx131.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx131.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 132", loading RadioStream132.msf; 6 blocks follow.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 132" Then
            If File.Exists("Radio Stations/RadioStream132.msf") Then

                Dim realfile132 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream132.msf", System.Text.Encoding.UTF8)
                Dim tx132 As RichTextBox = New RichTextBox()
                tx132.Text = realfile132
                If tx132.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx132.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx132.Lines(0).ToString
                End If
                Label12.Text = tx132.Lines(1).ToString
                Label17.Text = tx132.Lines(2).ToString
                Label11.Text = tx132.Lines(3).ToString
                Label19.Text = tx132.Lines(4).ToString
                Label7.Text = tx132.Lines(5).ToString
                Label21.Text = tx132.Lines(6).ToString
                ' Navigate uses index 8 of RadioStream132.msf verbatim.
                decoder.WebBrowser1.Navigate(tx132.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 133" loads RadioStream133.msf when the file exists.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 133" Then
            If File.Exists("Radio Stations/RadioStream133.msf") Then

                Dim realfile133 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream133.msf", System.Text.Encoding.UTF8)
                Dim tx133 As RichTextBox = New RichTextBox()
                tx133.Text = realfile133
                If tx133.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx133.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx133.Lines(0).ToString
                End If
                Label12.Text = tx133.Lines(1).ToString
                Label17.Text = tx133.Lines(2).ToString
                Label11.Text = tx133.Lines(3).ToString
                ' Label19 shows index 4, the fifth line of RadioStream133.msf.
                Label19.Text = tx133.Lines(4).ToString
                Label7.Text = tx133.Lines(5).ToString
                Label21.Text = tx133.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx133.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Selected by "FavoriteStation9 == 134" to load RadioStream134.msf; 4 blocks remain.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 134" Then
            If File.Exists("Radio Stations/RadioStream134.msf") Then

                Dim realfile134 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream134.msf", System.Text.Encoding.UTF8)
                Dim tx134 As RichTextBox = New RichTextBox()
                tx134.Text = realfile134
                ' A RadioStream134.msf with Lines.Length 5 is refused here before any label
                ' changes.
                If tx134.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx134.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx134.Lines(0).ToString
                End If
                Label12.Text = tx134.Lines(1).ToString
                Label17.Text = tx134.Lines(2).ToString
                Label11.Text = tx134.Lines(3).ToString
                Label19.Text = tx134.Lines(4).ToString
                Label7.Text = tx134.Lines(5).ToString
                Label21.Text = tx134.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx134.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 135" loads RadioStream135.msf; three keys remain after this
        ' one.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 135" Then
            If File.Exists("Radio Stations/RadioStream135.msf") Then

                Dim realfile135 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream135.msf", System.Text.Encoding.UTF8)
                Dim tx135 As RichTextBox = New RichTextBox()
                tx135.Text = realfile135
                If tx135.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx135.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx135.Lines(0).ToString
                End If
                Label12.Text = tx135.Lines(1).ToString
                ' Index 2 of RadioStream135.msf fills Label17.
                Label17.Text = tx135.Lines(2).ToString
                Label11.Text = tx135.Lines(3).ToString
                Label19.Text = tx135.Lines(4).ToString
                Label7.Text = tx135.Lines(5).ToString
                Label21.Text = tx135.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx135.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' For "FavoriteStation9 == 136", loading RadioStream136.msf; 2 blocks follow.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 136" Then
            If File.Exists("Radio Stations/RadioStream136.msf") Then

                Dim realfile136 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream136.msf", System.Text.Encoding.UTF8)
                Dim tx136 As RichTextBox = New RichTextBox()
                tx136.Text = realfile136
                If tx136.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx136.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx136.Lines(0).ToString
                End If
                Label12.Text = tx136.Lines(1).ToString
                Label17.Text = tx136.Lines(2).ToString
                Label11.Text = tx136.Lines(3).ToString
                Label19.Text = tx136.Lines(4).ToString
                ' Label7 takes index 5, the sixth line of RadioStream136.msf.
                Label7.Text = tx136.Lines(5).ToString
                Label21.Text = tx136.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx136.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' Key "FavoriteStation9 == 137", the second-to-last key, loads RadioStream137.msf.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 137" Then
            If File.Exists("Radio Stations/RadioStream137.msf") Then

                Dim realfile137 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream137.msf", System.Text.Encoding.UTF8)
                Dim tx137 As RichTextBox = New RichTextBox()
                tx137.Text = realfile137
                If tx137.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' For RadioStream137.msf, the only choice made on the title line is empty versus
                ' not empty.
                If tx137.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx137.Lines(0).ToString
                End If
                Label12.Text = tx137.Lines(1).ToString
                Label17.Text = tx137.Lines(2).ToString
                Label11.Text = tx137.Lines(3).ToString
                Label19.Text = tx137.Lines(4).ToString
                Label7.Text = tx137.Lines(5).ToString
                Label21.Text = tx137.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx137.Lines(8).ToString)
                Favorites.Hide()
            End If

        End If
        ' The last key, "FavoriteStation9 == 138". When it does not match either, the handler ends
        ' with no visible change, and any number above 138 falls through every block.
        If RichTextBox1.Lines(10).ToString = "FavoriteStation9 == 138" Then
            If File.Exists("Radio Stations/RadioStream138.msf") Then

                Dim realfile138 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream138.msf", System.Text.Encoding.UTF8)
                Dim tx138 As RichTextBox = New RichTextBox()
                tx138.Text = realfile138
                If tx138.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If tx138.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = tx138.Lines(0).ToString
                End If
                Label12.Text = tx138.Lines(1).ToString
                Label17.Text = tx138.Lines(2).ToString
                Label11.Text = tx138.Lines(3).ToString
                Label19.Text = tx138.Lines(4).ToString
                Label7.Text = tx138.Lines(5).ToString
                Label21.Text = tx138.Lines(6).ToString
                decoder.WebBrowser1.Navigate(tx138.Lines(8).ToString)
                ' After this block the handler simply returns; there is no shared final step after
                ' the 138 blocks.
                Favorites.Hide()
            End If

        End If
    End Sub

End Class
