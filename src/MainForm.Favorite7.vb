Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the favourite whose slot number is on the ninth line of RichTextBox1, written as
    ''' "FavoriteStation7 == N" with N from 1 to 138. Slot N always maps to "Radio
    ''' Stations\RadioStreamN.msf", so a ninth line of "FavoriteStation7 == 42" reads
    ''' RadioStream42.msf. Each slot has its own If, and each test compares the whole line, so at
    ''' most one block matches. A number outside 1 to 138, any other text, or a missing file leaves
    ''' the labels, the browser and the favourites list unchanged.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Button20's Click handlers run synchronously here, before RichTextBox1 is read, so the
        ' slot checks see whatever those handlers leave in it. If this call moved below the
        ' checks, they would see the text from before the handlers ran.
        Button20.PerformClick()
        ' The slot number is read from the ninth line of RichTextBox1, which must have at least
        ' nine lines. With fewer, Lines(8) throws IndexOutOfRangeException here, after Button20
        ' has already been clicked. Lines builds a new array on every read, and this line is read
        ' once per slot, which is 138 times per click. The comparison covers the whole line with
        ' no trimming. So "FavoriteStation7 == 1" is not taken for slots 10 to 19 or 100 to 138,
        ' and a trailing space or a leading zero matches no slot.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 1" Then
            ' Exists returns False instead of throwing for a missing file, a malformed path or a
            ' path the process may not read, so each of these skips the slot silently. The path is
            ' relative and resolves against the process's current directory, which is not always
            ' the folder holding the executable.
            If System.IO.File.Exists("Radio Stations/RadioStream1.msf") Then
                ' Encoding.UTF8 is used only when the file has no byte-order mark; a file that
                ' starts with a UTF-16 or UTF-8 mark is decoded by that mark. If the file is
                ' removed or locked between Exists and this call, ReadAllText throws before
                ' anything on the form has changed.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream1.msf", System.Text.Encoding.UTF8)
                ' rt1 is a local helper that exists only inside this If block. It is never added
                ' to any form's Controls, so it is never shown. Each slot block makes its own
                ' helper under its own name, from rt1 to rt138, along with its own block-scoped
                ' streamText.
                Dim rt1 As New RichTextBox
                ' The text goes into a RichTextBox only so that Lines can split it. CRLF and LF
                ' line endings give the same lines. The stream file layout by line index is: 0 for
                ' the name, 1 to 6 for the detail labels, 7 not read here, and 8 for the URL
                ' passed to Navigate.
                rt1.Text = streamText
                ' An empty file has no lines at all, so the check refuses it. Only an exactly
                ' empty first line gets the fallback title; a line of spaces is shown as it is.
                ' The reads below need at least nine lines, so a shorter file shows the message
                ' "Invalid stream file" and the handler ends before any label is set. For example,
                ' a seven-line file changes none of Label2 through Label21 and never reaches
                ' Lines(8) or Navigate, so the old stream stays in the browser and the
                ' favourites list stays open.
                If rt1.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Lines is rebuilt from the text on every access, so rt1's text is split once for
                ' the length check, once for this test and once more for the Else branch. That is
                ' ten splits for a file whose first line is not empty, and nine when it is. The
                ' single-line If ... Then ... Else sets Label2 exactly once either way.
                If rt1.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt1.Lines(0).ToString
                ' Indices 1 to 6 are copied as they stand, with no fallback, so an empty line in
                ' the file blanks the matching label.
                Label12.Text = rt1.Lines(1).ToString
                ' Index 2 goes to Label17. The label numbers do not follow the line order, and the
                ' same pairing of index and label is written out again in all 138 blocks. A change
                ' to what one label shows has to be made in every block, or different slots will
                ' fill the labels differently.
                Label17.Text = rt1.Lines(2).ToString
                ' Index 3 goes to Label11. The length check has already passed, so indices 0 to 8
                ' all exist and none of the reads from rt1 in this block can go out of range.
                Label11.Text = rt1.Lines(3).ToString
                ' Index 4 goes to Label19. Setting Text only marks each label for repainting. The
                ' new values appear on screen together once this handler returns and the form
                ' handles its paint messages.
                Label19.Text = rt1.Lines(4).ToString
                ' Index 5 goes to Label7. Each assignment replaces the label's whole previous
                ' text, so after a successful load no detail from the earlier station is left in
                ' these labels.
                Label7.Text = rt1.Lines(5).ToString
                ' Index 6 goes to Label21. Taken together, a nine-line file with lines n0 to n8
                ' puts n0 in Label2, n1 in Label12, n2 in Label17, n3 in Label11, n4 in Label19,
                ' n5 in Label7 and n6 in Label21. It skips n7 and sends n8 to the browser.
                Label21.Text = rt1.Lines(6).ToString
                ' Navigate runs after every label is set and before the list is hidden, so a throw
                ' here leaves the new details on screen with the list still open. Line index 7 is
                ' not read, so the URL must be on the ninth line, not the eighth.
                decoder.WebBrowser1.Navigate(rt1.Lines(8).ToString)
                ' Hide only makes the favourites form invisible; the form object and its contents
                ' stay for the next Show. This line runs only when every read above succeeded.
                Favorites.Hide()
            End If
        End If
        ' Slot 2 reads RadioStream2.msf. Slots 20 to 29 begin with the same text, and only
        ' whole-line matching keeps them apart from this one.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 2" Then
            ' The Exists test writes the path with "/" and ReadAllText writes it with "\". On
            ' Windows both are directory separators, so both name Radio Stations\RadioStream2.msf.
            ' The two literals must carry the same number, 2 here, or one file is checked and
            ' another is read.
            If System.IO.File.Exists("Radio Stations/RadioStream2.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream2.msf", System.Text.Encoding.UTF8)
                Dim rt2 As New RichTextBox
                rt2.Text = streamText
                If rt2.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt2.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt2.Lines(0).ToString
                Label12.Text = rt2.Lines(1).ToString
                Label17.Text = rt2.Lines(2).ToString
                Label11.Text = rt2.Lines(3).ToString
                Label19.Text = rt2.Lines(4).ToString
                Label7.Text = rt2.Lines(5).ToString
                Label21.Text = rt2.Lines(6).ToString
                ' Navigate only starts loading the address from index 8 of RadioStream2.msf and
                ' then returns. The page arrives later, so the Hide below runs while the stream is
                ' still loading, and a slow address does not hold up this handler.
                decoder.WebBrowser1.Navigate(rt2.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 3 reads RadioStream3.msf. Slots 30 to 39 share this prefix, so the test has to stay
        ' a whole-line equality and not a prefix or contains match.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 3" Then
            ' This block runs only when the slot test above is True. Under Visual Basic's default
            ' Option Compare Binary that test is case-sensitive, so a ninth line of
            ' "favoritestation7 == 3" loads nothing.
            If System.IO.File.Exists("Radio Stations/RadioStream3.msf") Then
                ' Encoding.UTF8 turns byte sequences that are not valid UTF-8 into the U+FFFD
                ' replacement character instead of throwing. A RadioStream3.msf saved in another
                ' code page therefore still loads, but those characters appear in the labels and
                ' in the address passed to Navigate.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream3.msf", System.Text.Encoding.UTF8)
                Dim rt3 As New RichTextBox
                rt3.Text = streamText
                ' This single-line If holds both statements, so MsgBox and Exit Sub run only for a
                ' short file. Exit Sub ends the whole handler, so for slot 3 the remaining 135
                ' slot tests are skipped. That changes nothing, because none of them could match
                ' the same ninth line.
                If rt3.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt3.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt3.Lines(0).ToString
                Label12.Text = rt3.Lines(1).ToString
                Label17.Text = rt3.Lines(2).ToString
                Label11.Text = rt3.Lines(3).ToString
                Label19.Text = rt3.Lines(4).ToString
                Label7.Text = rt3.Lines(5).ToString
                Label21.Text = rt3.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt3.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 4 reads RadioStream4.msf. A ninth line naming 40 to 49 starts with this text but is
        ' not equal to it, so it skips this block.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 4" Then
            If System.IO.File.Exists("Radio Stations/RadioStream4.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream4.msf", System.Text.Encoding.UTF8)
                ' rt4 is local to this If block and never joins any form's Controls, so it is
                ' never displayed. Its only job is to split RadioStream4.msf into lines, and like
                ' streamText its name is scoped to this block.
                Dim rt4 As New RichTextBox
                rt4.Text = streamText
                If rt4.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Each read of rt4.Lines splits the text again. A load of slot 4 with a non-empty
                ' first line splits it ten times: the length check, this test, the Else branch,
                ' indices 1 to 6, and index 8. An empty first line makes it nine.
                If rt4.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt4.Lines(0).ToString
                Label12.Text = rt4.Lines(1).ToString
                Label17.Text = rt4.Lines(2).ToString
                Label11.Text = rt4.Lines(3).ToString
                Label19.Text = rt4.Lines(4).ToString
                Label7.Text = rt4.Lines(5).ToString
                Label21.Text = rt4.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt4.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 5 reads RadioStream5.msf. Slots 50 to 59 share the prefix "FavoriteStation7 == 5",
        ' and only exact equality keeps them out of this block.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 5" Then
            If System.IO.File.Exists("Radio Stations/RadioStream5.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream5.msf", System.Text.Encoding.UTF8)
                Dim rt5 As New RichTextBox
                ' Assigning to Text stores the content as plain text, not as rich text format. So
                ' even a RadioStream5.msf that begins with RTF markup is split and shown as its
                ' raw characters.
                rt5.Text = streamText
                If rt5.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt5.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt5.Lines(0).ToString
                Label12.Text = rt5.Lines(1).ToString
                Label17.Text = rt5.Lines(2).ToString
                Label11.Text = rt5.Lines(3).ToString
                Label19.Text = rt5.Lines(4).ToString
                Label7.Text = rt5.Lines(5).ToString
                Label21.Text = rt5.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt5.Lines(8).ToString)
                ' Hide is reached only when nothing above threw and the length check passed, so
                ' the favourites list closes only for a load of slot 5 that got as far as the
                ' browser. If the list is already hidden, this line changes nothing.
                Favorites.Hide()
            End If
        End If
        ' Slot 6 reads RadioStream6.msf. The lines for slots 60 to 69 begin with this text, so
        ' matching on the start of the line would load the wrong station.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 6" Then
            ' Exists is False when RadioStream6.msf names a directory rather than a file. A folder
            ' with that name is therefore skipped just like a missing file, and the click ends
            ' with the form as it was.
            If System.IO.File.Exists("Radio Stations/RadioStream6.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream6.msf", System.Text.Encoding.UTF8)
                Dim rt6 As New RichTextBox
                rt6.Text = streamText
                If rt6.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt6.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt6.Lines(0).ToString
                ' Label12 takes index 1 of RadioStream6.msf. The length check has proved that
                ' indices 0 to 8 exist, so none of the reads from rt6 in this block can go out of
                ' range.
                Label12.Text = rt6.Lines(1).ToString
                Label17.Text = rt6.Lines(2).ToString
                Label11.Text = rt6.Lines(3).ToString
                Label19.Text = rt6.Lines(4).ToString
                Label7.Text = rt6.Lines(5).ToString
                Label21.Text = rt6.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt6.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 7 reads RadioStream7.msf. Slots 70 to 79 share the prefix and stay apart from this
        ' block only because the whole line is compared.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 7" Then
            If System.IO.File.Exists("Radio Stations/RadioStream7.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream7.msf", System.Text.Encoding.UTF8)
                Dim rt7 As New RichTextBox
                rt7.Text = streamText
                ' MsgBox is modal, so the handler waits here until the message is closed and then
                ' ends. For a short RadioStream7.msf the labels still show the previous station
                ' and the browser keeps its current page.
                If rt7.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt7.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt7.Lines(0).ToString
                Label12.Text = rt7.Lines(1).ToString
                Label17.Text = rt7.Lines(2).ToString
                Label11.Text = rt7.Lines(3).ToString
                Label19.Text = rt7.Lines(4).ToString
                ' Index 5 of RadioStream7.msf goes to Label7. The full pairing is index 1 to
                ' Label12, 2 to Label17, 3 to Label11, 4 to Label19, 5 to Label7 and 6 to Label21,
                ' and it is the same in every block.
                Label7.Text = rt7.Lines(5).ToString
                Label21.Text = rt7.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt7.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 8 reads RadioStream8.msf. A ninth line for slots 80 to 89 starts the same way but
        ' is not equal to this one, so this block is skipped.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 8" Then
            If System.IO.File.Exists("Radio Stations/RadioStream8.msf") Then
                ' ReadAllText loads the whole of RadioStream8.msf into one string, although only
                ' its first nine lines are used. Any lines after index 8 are read and split along
                ' with the rest, then dropped when the block ends.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream8.msf", System.Text.Encoding.UTF8)
                Dim rt8 As New RichTextBox
                rt8.Text = streamText
                If rt8.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt8.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt8.Lines(0).ToString
                Label12.Text = rt8.Lines(1).ToString
                Label17.Text = rt8.Lines(2).ToString
                Label11.Text = rt8.Lines(3).ToString
                Label19.Text = rt8.Lines(4).ToString
                Label7.Text = rt8.Lines(5).ToString
                Label21.Text = rt8.Lines(6).ToString
                ' The address is the ninth line of RadioStream8.msf exactly as written. Nothing
                ' trims it, so leading or trailing spaces in the file reach Navigate as well.
                decoder.WebBrowser1.Navigate(rt8.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 9 reads RadioStream9.msf. Slots 90 to 99 begin with this text, and whole-line
        ' equality keeps each of them to its own block.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 9" Then
            ' For a ninth line naming 9, the eight earlier tests have already run and failed
            ' before this block is reached. The 129 tests after it still run once this block
            ' finishes, unless it ends in Exit Sub.
            If System.IO.File.Exists("Radio Stations/RadioStream9.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream9.msf", System.Text.Encoding.UTF8)
                Dim rt9 As New RichTextBox
                rt9.Text = streamText
                If rt9.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Whichever branch runs, this assignment replaces Label2's previous text. So the
                ' name from an earlier station never survives a successful load of slot 9, even
                ' when the file's first line is empty.
                If rt9.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt9.Lines(0).ToString
                Label12.Text = rt9.Lines(1).ToString
                Label17.Text = rt9.Lines(2).ToString
                Label11.Text = rt9.Lines(3).ToString
                Label19.Text = rt9.Lines(4).ToString
                Label7.Text = rt9.Lines(5).ToString
                Label21.Text = rt9.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt9.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 10 reads RadioStream10.msf. The lines for slots 100 to 109 extend this text by one
        ' digit and do not match here.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 10" Then
            ' The existence check spells the folder separator as "/" and the read below uses "\".
            ' On Windows both resolve to Radio Stations\RadioStream10.msf, so the number 10 must
            ' be the same in both literals.
            If System.IO.File.Exists("Radio Stations/RadioStream10.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream10.msf", System.Text.Encoding.UTF8)
                Dim rt10 As New RichTextBox
                rt10.Text = streamText
                If rt10.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt10.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt10.Lines(0).ToString
                Label12.Text = rt10.Lines(1).ToString
                Label17.Text = rt10.Lines(2).ToString
                Label11.Text = rt10.Lines(3).ToString
                Label19.Text = rt10.Lines(4).ToString
                Label7.Text = rt10.Lines(5).ToString
                Label21.Text = rt10.Lines(6).ToString
                ' Navigate begins loading the address from index 8 of RadioStream10.msf and
                ' returns before the page has loaded. The favourites list is therefore hidden
                ' while the new stream is still on its way.
                decoder.WebBrowser1.Navigate(rt10.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 11 reads RadioStream11.msf. Slots 110 to 119 share the prefix, and only exact
        ' equality separates them from this slot.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 11" Then
            If System.IO.File.Exists("Radio Stations/RadioStream11.msf") Then
                ' With Encoding.UTF8, invalid bytes in RadioStream11.msf become U+FFFD replacement
                ' characters rather than raising an error. A file in a legacy encoding loads, but
                ' with those characters where its non-ASCII text was.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream11.msf", System.Text.Encoding.UTF8)
                Dim rt11 As New RichTextBox
                rt11.Text = streamText
                ' Both MsgBox and Exit Sub belong to this one-line If. Ending the handler here
                ' skips the 127 slot tests after slot 11, none of which could match once this one
                ' has.
                If rt11.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt11.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt11.Lines(0).ToString
                Label12.Text = rt11.Lines(1).ToString
                Label17.Text = rt11.Lines(2).ToString
                Label11.Text = rt11.Lines(3).ToString
                Label19.Text = rt11.Lines(4).ToString
                Label7.Text = rt11.Lines(5).ToString
                Label21.Text = rt11.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt11.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 12 reads RadioStream12.msf. A ninth line for slots 120 to 129 starts with this text
        ' but is longer, so it does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 12" Then
            If System.IO.File.Exists("Radio Stations/RadioStream12.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream12.msf", System.Text.Encoding.UTF8)
                ' rt12 only splits RadioStream12.msf into lines. It is created fresh for this
                ' block, is never placed on a form, and goes out of scope with streamText at End
                ' If.
                Dim rt12 As New RichTextBox
                rt12.Text = streamText
                If rt12.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' A successful load of slot 12 splits rt12's text ten times when the first line
                ' has content, or nine times when it is empty. Every Lines access, including this
                ' test and the Else branch, builds a new array.
                If rt12.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt12.Lines(0).ToString
                Label12.Text = rt12.Lines(1).ToString
                Label17.Text = rt12.Lines(2).ToString
                Label11.Text = rt12.Lines(3).ToString
                Label19.Text = rt12.Lines(4).ToString
                Label7.Text = rt12.Lines(5).ToString
                Label21.Text = rt12.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt12.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 13 reads RadioStream13.msf. Slots 130 to 138 share the prefix, and 13 is the last
        ' number here that is the start of another slot's number.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 13" Then
            If System.IO.File.Exists("Radio Stations/RadioStream13.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream13.msf", System.Text.Encoding.UTF8)
                Dim rt13 As New RichTextBox
                ' Text, unlike the Rtf property, takes the content as plain text. Any RTF control
                ' words in RadioStream13.msf are kept as ordinary characters and can end up in the
                ' labels or the address.
                rt13.Text = streamText
                If rt13.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt13.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt13.Lines(0).ToString
                Label12.Text = rt13.Lines(1).ToString
                Label17.Text = rt13.Lines(2).ToString
                Label11.Text = rt13.Lines(3).ToString
                Label19.Text = rt13.Lines(4).ToString
                Label7.Text = rt13.Lines(5).ToString
                Label21.Text = rt13.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt13.Lines(8).ToString)
                ' This line runs only after every label was set and Navigate returned without
                ' throwing for slot 13. A failure before it leaves the favourites list open.
                Favorites.Hide()
            End If
        End If
        ' Slot 14 reads RadioStream14.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 14".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 14" Then
            ' A directory named RadioStream14.msf makes Exists return False, so this slot then
            ' loads nothing and shows no message, exactly as for a missing file.
            If System.IO.File.Exists("Radio Stations/RadioStream14.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream14.msf", System.Text.Encoding.UTF8)
                Dim rt14 As New RichTextBox
                rt14.Text = streamText
                If rt14.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt14.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt14.Lines(0).ToString
                ' Index 1 of RadioStream14.msf fills Label12. Because the length check passed,
                ' every index this block reads, from 0 to 8, is present.
                Label12.Text = rt14.Lines(1).ToString
                Label17.Text = rt14.Lines(2).ToString
                Label11.Text = rt14.Lines(3).ToString
                Label19.Text = rt14.Lines(4).ToString
                Label7.Text = rt14.Lines(5).ToString
                Label21.Text = rt14.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt14.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 15: if RadioStream15.msf is absent, this block does nothing and the form is left as
        ' it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 15" Then
            If System.IO.File.Exists("Radio Stations/RadioStream15.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream15.msf", System.Text.Encoding.UTF8)
                Dim rt15 As New RichTextBox
                rt15.Text = streamText
                ' The message box blocks until it is dismissed. The handler then ends with every
                ' label and the browser as they were before slot 15 was tried.
                If rt15.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt15.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt15.Lines(0).ToString
                Label12.Text = rt15.Lines(1).ToString
                Label17.Text = rt15.Lines(2).ToString
                Label11.Text = rt15.Lines(3).ToString
                Label19.Text = rt15.Lines(4).ToString
                ' Label7 receives index 5 of RadioStream15.msf. The index-to-label pairing in this
                ' block matches every other block, so a file shows the same way whichever slot
                ' names it.
                Label7.Text = rt15.Lines(5).ToString
                Label21.Text = rt15.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt15.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 16 reads RadioStream16.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 16" Then
            If System.IO.File.Exists("Radio Stations/RadioStream16.msf") Then
                ' The whole of RadioStream16.msf is read into memory here, and then copied again
                ' into rt16 below. Only indices 0 to 6 and 8 are used afterwards.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream16.msf", System.Text.Encoding.UTF8)
                Dim rt16 As New RichTextBox
                rt16.Text = streamText
                If rt16.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt16.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt16.Lines(0).ToString
                Label12.Text = rt16.Lines(1).ToString
                Label17.Text = rt16.Lines(2).ToString
                Label11.Text = rt16.Lines(3).ToString
                Label19.Text = rt16.Lines(4).ToString
                Label7.Text = rt16.Lines(5).ToString
                Label21.Text = rt16.Lines(6).ToString
                ' Index 8 of RadioStream16.msf is passed to Navigate untrimmed. An address line
                ' with a trailing space is handed to the browser with that space.
                decoder.WebBrowser1.Navigate(rt16.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 17: this check still runs after an earlier slot has matched, reading the ninth line
        ' afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 17" Then
            ' A ninth line naming 17 has already failed 16 tests before reaching this block. The
            ' 121 tests after it still run once this block ends, unless the length check calls
            ' Exit Sub.
            If System.IO.File.Exists("Radio Stations/RadioStream17.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream17.msf", System.Text.Encoding.UTF8)
                Dim rt17 As New RichTextBox
                rt17.Text = streamText
                If rt17.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' This is the only place in the block that sets Label2. A successful load of slot
                ' 17 always overwrites the previous name, with either the file's first line or the
                ' fixed title.
                If rt17.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt17.Lines(0).ToString
                Label12.Text = rt17.Lines(1).ToString
                Label17.Text = rt17.Lines(2).ToString
                Label11.Text = rt17.Lines(3).ToString
                Label19.Text = rt17.Lines(4).ToString
                Label7.Text = rt17.Lines(5).ToString
                Label21.Text = rt17.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt17.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 18 reads RadioStream18.msf. "FavoriteStation7 == 018", or 18 followed by a space,
        ' does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 18" Then
            ' The check here uses "/" and the read below uses "\". Both name Radio
            ' Stations\RadioStream18.msf on Windows, so a new slot needs its number written
            ' correctly in both literals.
            If System.IO.File.Exists("Radio Stations/RadioStream18.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream18.msf", System.Text.Encoding.UTF8)
                Dim rt18 As New RichTextBox
                rt18.Text = streamText
                If rt18.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt18.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt18.Lines(0).ToString
                Label12.Text = rt18.Lines(1).ToString
                Label17.Text = rt18.Lines(2).ToString
                Label11.Text = rt18.Lines(3).ToString
                Label19.Text = rt18.Lines(4).ToString
                Label7.Text = rt18.Lines(5).ToString
                Label21.Text = rt18.Lines(6).ToString
                ' Navigate is asynchronous: it starts loading index 8 of RadioStream18.msf and
                ' returns at once, so control moves straight on to hiding the favourites list.
                decoder.WebBrowser1.Navigate(rt18.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 19 reads RadioStream19.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 19".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 19" Then
            If System.IO.File.Exists("Radio Stations/RadioStream19.msf") Then
                ' Bytes in RadioStream19.msf that do not form valid UTF-8 are replaced with U+FFFD
                ' during decoding. The read succeeds, and no error reaches this handler for such
                ' content.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream19.msf", System.Text.Encoding.UTF8)
                Dim rt19 As New RichTextBox
                rt19.Text = streamText
                ' The single-line If makes MsgBox and Exit Sub conditional together. Leaving here
                ' skips the 119 tests after slot 19, none of which could also match.
                If rt19.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt19.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt19.Lines(0).ToString
                Label12.Text = rt19.Lines(1).ToString
                Label17.Text = rt19.Lines(2).ToString
                Label11.Text = rt19.Lines(3).ToString
                Label19.Text = rt19.Lines(4).ToString
                Label7.Text = rt19.Lines(5).ToString
                Label21.Text = rt19.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt19.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 20: if RadioStream20.msf is absent, this block does nothing and the form is left as
        ' it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 20" Then
            If System.IO.File.Exists("Radio Stations/RadioStream20.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream20.msf", System.Text.Encoding.UTF8)
                ' rt20 is never shown and never added to a form. It exists only so that its Lines
                ' property can split RadioStream20.msf, and it goes out of scope at End If.
                Dim rt20 As New RichTextBox
                rt20.Text = streamText
                If rt20.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Each rt20.Lines access re-splits the text. For slot 20 that is ten splits when
                ' the name line has content and nine when it is empty.
                If rt20.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt20.Lines(0).ToString
                Label12.Text = rt20.Lines(1).ToString
                Label17.Text = rt20.Lines(2).ToString
                Label11.Text = rt20.Lines(3).ToString
                Label19.Text = rt20.Lines(4).ToString
                Label7.Text = rt20.Lines(5).ToString
                Label21.Text = rt20.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt20.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 21 reads RadioStream21.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 21" Then
            If System.IO.File.Exists("Radio Stations/RadioStream21.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream21.msf", System.Text.Encoding.UTF8)
                Dim rt21 As New RichTextBox
                ' Setting Text rather than Rtf means RadioStream21.msf is never parsed as rich
                ' text. Its characters reach Lines unchanged, apart from line breaks.
                rt21.Text = streamText
                If rt21.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt21.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt21.Lines(0).ToString
                Label12.Text = rt21.Lines(1).ToString
                Label17.Text = rt21.Lines(2).ToString
                Label11.Text = rt21.Lines(3).ToString
                Label19.Text = rt21.Lines(4).ToString
                Label7.Text = rt21.Lines(5).ToString
                Label21.Text = rt21.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt21.Lines(8).ToString)
                ' The favourites list is hidden only for a complete load of slot 21. If the list
                ' is already hidden, the call leaves it hidden and changes nothing on screen.
                Favorites.Hide()
            End If
        End If
        ' Slot 22: this check still runs after an earlier slot has matched, reading the ninth line
        ' afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 22" Then
            ' If RadioStream22.msf is the name of a directory, Exists returns False. The slot is
            ' then silently skipped, the same as when no such path exists.
            If System.IO.File.Exists("Radio Stations/RadioStream22.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream22.msf", System.Text.Encoding.UTF8)
                Dim rt22 As New RichTextBox
                rt22.Text = streamText
                If rt22.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt22.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt22.Lines(0).ToString
                ' Label12 gets index 1. No read from rt22 in this block can be out of range,
                ' because the length check has already required at least nine lines.
                Label12.Text = rt22.Lines(1).ToString
                Label17.Text = rt22.Lines(2).ToString
                Label11.Text = rt22.Lines(3).ToString
                Label19.Text = rt22.Lines(4).ToString
                Label7.Text = rt22.Lines(5).ToString
                Label21.Text = rt22.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt22.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 23 reads RadioStream23.msf. "FavoriteStation7 == 023", or 23 followed by a space,
        ' does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 23" Then
            If System.IO.File.Exists("Radio Stations/RadioStream23.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream23.msf", System.Text.Encoding.UTF8)
                Dim rt23 As New RichTextBox
                rt23.Text = streamText
                ' MsgBox waits for the user before Exit Sub runs. A short RadioStream23.msf leaves
                ' the labels, the browser page and the favourites list exactly as they were.
                If rt23.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt23.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt23.Lines(0).ToString
                Label12.Text = rt23.Lines(1).ToString
                Label17.Text = rt23.Lines(2).ToString
                Label11.Text = rt23.Lines(3).ToString
                Label19.Text = rt23.Lines(4).ToString
                ' Index 5 of RadioStream23.msf goes to Label7. Together with the other
                ' assignments, indices 1 to 6 go to Label12, Label17, Label11, Label19, Label7 and
                ' Label21, in that order.
                Label7.Text = rt23.Lines(5).ToString
                Label21.Text = rt23.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt23.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 24 reads RadioStream24.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 24".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 24" Then
            If System.IO.File.Exists("Radio Stations/RadioStream24.msf") Then
                ' RadioStream24.msf is read in full even though the block reads no further than
                ' index 8. A long file costs a full read and split for nothing beyond those lines.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream24.msf", System.Text.Encoding.UTF8)
                Dim rt24 As New RichTextBox
                rt24.Text = streamText
                If rt24.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt24.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt24.Lines(0).ToString
                Label12.Text = rt24.Lines(1).ToString
                Label17.Text = rt24.Lines(2).ToString
                Label11.Text = rt24.Lines(3).ToString
                Label19.Text = rt24.Lines(4).ToString
                Label7.Text = rt24.Lines(5).ToString
                Label21.Text = rt24.Lines(6).ToString
                ' The address sent to the browser is the ninth line of RadioStream24.msf with
                ' nothing trimmed. Whatever spacing the file has is passed through as it is.
                decoder.WebBrowser1.Navigate(rt24.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 25: if RadioStream25.msf is absent, this block does nothing and the form is left as
        ' it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 25" Then
            ' By the time this block is reached, 24 earlier slot tests have run and failed. The
            ' 113 tests after slot 25 still run once this block ends, unless it ends in Exit Sub.
            If System.IO.File.Exists("Radio Stations/RadioStream25.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream25.msf", System.Text.Encoding.UTF8)
                Dim rt25 As New RichTextBox
                rt25.Text = streamText
                If rt25.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is overwritten here on every successful load of slot 25. Either the
                ' file's first line or the fixed title replaces what the previous station left.
                If rt25.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt25.Lines(0).ToString
                Label12.Text = rt25.Lines(1).ToString
                Label17.Text = rt25.Lines(2).ToString
                Label11.Text = rt25.Lines(3).ToString
                Label19.Text = rt25.Lines(4).ToString
                Label7.Text = rt25.Lines(5).ToString
                Label21.Text = rt25.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt25.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 26 reads RadioStream26.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 26" Then
            ' Exists is given "/" and ReadAllText is given "\", and on Windows both reach Radio
            ' Stations\RadioStream26.msf. Keep the number 26 identical in the two literals.
            If System.IO.File.Exists("Radio Stations/RadioStream26.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream26.msf", System.Text.Encoding.UTF8)
                Dim rt26 As New RichTextBox
                rt26.Text = streamText
                If rt26.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt26.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt26.Lines(0).ToString
                Label12.Text = rt26.Lines(1).ToString
                Label17.Text = rt26.Lines(2).ToString
                Label11.Text = rt26.Lines(3).ToString
                Label19.Text = rt26.Lines(4).ToString
                Label7.Text = rt26.Lines(5).ToString
                Label21.Text = rt26.Lines(6).ToString
                ' Navigate starts loading the ninth line of RadioStream26.msf and returns before
                ' the page loads. A slow or unreachable address does not block the Hide that
                ' follows.
                decoder.WebBrowser1.Navigate(rt26.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 27: this check still runs after an earlier slot has matched, reading the ninth line
        ' afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 27" Then
            If System.IO.File.Exists("Radio Stations/RadioStream27.msf") Then
                ' Encoding.UTF8 replaces malformed byte sequences in RadioStream27.msf with U+FFFD
                ' instead of failing. Text from a file in another encoding appears altered, not
                ' rejected.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream27.msf", System.Text.Encoding.UTF8)
                Dim rt27 As New RichTextBox
                rt27.Text = streamText
                ' MsgBox and Exit Sub are both inside this one-line If. After a short file for
                ' slot 27, the 111 remaining tests are skipped, which loses nothing because only
                ' one test can be True.
                If rt27.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt27.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt27.Lines(0).ToString
                Label12.Text = rt27.Lines(1).ToString
                Label17.Text = rt27.Lines(2).ToString
                Label11.Text = rt27.Lines(3).ToString
                Label19.Text = rt27.Lines(4).ToString
                Label7.Text = rt27.Lines(5).ToString
                Label21.Text = rt27.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt27.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 28 reads RadioStream28.msf. "FavoriteStation7 == 028", or 28 followed by a space,
        ' does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 28" Then
            If System.IO.File.Exists("Radio Stations/RadioStream28.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream28.msf", System.Text.Encoding.UTF8)
                ' rt28 is created per load and never displayed. Its only role is turning
                ' RadioStream28.msf into an array of lines through Lines.
                Dim rt28 As New RichTextBox
                rt28.Text = streamText
                If rt28.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Each Lines read on rt28 builds a fresh array. A load of slot 28 with a named
                ' first line builds ten, and one with an empty first line builds nine.
                If rt28.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt28.Lines(0).ToString
                Label12.Text = rt28.Lines(1).ToString
                Label17.Text = rt28.Lines(2).ToString
                Label11.Text = rt28.Lines(3).ToString
                Label19.Text = rt28.Lines(4).ToString
                Label7.Text = rt28.Lines(5).ToString
                Label21.Text = rt28.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt28.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 29 reads RadioStream29.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 29".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 29" Then
            If System.IO.File.Exists("Radio Stations/RadioStream29.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream29.msf", System.Text.Encoding.UTF8)
                Dim rt29 As New RichTextBox
                ' Plain-text assignment means RadioStream29.msf is not interpreted as RTF, so any
                ' markup in it stays as literal characters in the lines.
                rt29.Text = streamText
                If rt29.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt29.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt29.Lines(0).ToString
                Label12.Text = rt29.Lines(1).ToString
                Label17.Text = rt29.Lines(2).ToString
                Label11.Text = rt29.Lines(3).ToString
                Label19.Text = rt29.Lines(4).ToString
                Label7.Text = rt29.Lines(5).ToString
                Label21.Text = rt29.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt29.Lines(8).ToString)
                ' Reached only when the length check passed and nothing above threw for slot 29.
                ' Hiding an already hidden form has no visible effect.
                Favorites.Hide()
            End If
        End If
        ' Slot 30: if RadioStream30.msf is absent, this block does nothing and the form is left as
        ' it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 30" Then
            ' A directory called RadioStream30.msf makes Exists False, so slot 30 then does
            ' nothing, with no message shown.
            If System.IO.File.Exists("Radio Stations/RadioStream30.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream30.msf", System.Text.Encoding.UTF8)
                Dim rt30 As New RichTextBox
                rt30.Text = streamText
                If rt30.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt30.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt30.Lines(0).ToString
                ' Index 1 goes to Label12. With nine lines guaranteed by the length check, every
                ' rt30 index read in this block exists.
                Label12.Text = rt30.Lines(1).ToString
                Label17.Text = rt30.Lines(2).ToString
                Label11.Text = rt30.Lines(3).ToString
                Label19.Text = rt30.Lines(4).ToString
                Label7.Text = rt30.Lines(5).ToString
                Label21.Text = rt30.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt30.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 31 reads RadioStream31.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 31" Then
            If System.IO.File.Exists("Radio Stations/RadioStream31.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream31.msf", System.Text.Encoding.UTF8)
                Dim rt31 As New RichTextBox
                rt31.Text = streamText
                ' The modal message stops the handler until it is closed. For a short
                ' RadioStream31.msf, nothing on the form changes before the handler ends.
                If rt31.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt31.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt31.Lines(0).ToString
                Label12.Text = rt31.Lines(1).ToString
                Label17.Text = rt31.Lines(2).ToString
                Label11.Text = rt31.Lines(3).ToString
                Label19.Text = rt31.Lines(4).ToString
                ' Label7 takes index 5 of RadioStream31.msf. This block uses the same
                ' index-to-label pairing as all the others, with Label12 through Label21 filled
                ' from indices 1 to 6.
                Label7.Text = rt31.Lines(5).ToString
                Label21.Text = rt31.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt31.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 32: this check still runs after an earlier slot has matched, reading the ninth line
        ' afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 32" Then
            If System.IO.File.Exists("Radio Stations/RadioStream32.msf") Then
                ' ReadAllText brings in the whole of RadioStream32.msf. Lines past index 8 are
                ' split along with the rest but never shown.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream32.msf", System.Text.Encoding.UTF8)
                Dim rt32 As New RichTextBox
                rt32.Text = streamText
                If rt32.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt32.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt32.Lines(0).ToString
                Label12.Text = rt32.Lines(1).ToString
                Label17.Text = rt32.Lines(2).ToString
                Label11.Text = rt32.Lines(3).ToString
                Label19.Text = rt32.Lines(4).ToString
                Label7.Text = rt32.Lines(5).ToString
                Label21.Text = rt32.Lines(6).ToString
                ' Nothing trims the ninth line of RadioStream32.msf before it reaches Navigate, so
                ' the browser gets exactly the characters written in the file.
                decoder.WebBrowser1.Navigate(rt32.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 33 reads RadioStream33.msf. "FavoriteStation7 == 033", or 33 followed by a space,
        ' does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 33" Then
            ' Before this block, 32 tests have failed for a ninth line naming 33. After it, 105
            ' more still run, unless this block leaves through Exit Sub.
            If System.IO.File.Exists("Radio Stations/RadioStream33.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream33.msf", System.Text.Encoding.UTF8)
                Dim rt33 As New RichTextBox
                rt33.Text = streamText
                If rt33.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' On every successful load of slot 33 this single-line If replaces Label2's text.
                ' No earlier station's name remains once the file has passed the length check.
                If rt33.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt33.Lines(0).ToString
                Label12.Text = rt33.Lines(1).ToString
                Label17.Text = rt33.Lines(2).ToString
                Label11.Text = rt33.Lines(3).ToString
                Label19.Text = rt33.Lines(4).ToString
                Label7.Text = rt33.Lines(5).ToString
                Label21.Text = rt33.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt33.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 34 reads RadioStream34.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 34".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 34" Then
            ' The separators differ, "/" here and "\" in ReadAllText, but on Windows both name
            ' Radio Stations\RadioStream34.msf. The number 34 must appear in both literals.
            If System.IO.File.Exists("Radio Stations/RadioStream34.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream34.msf", System.Text.Encoding.UTF8)
                Dim rt34 As New RichTextBox
                rt34.Text = streamText
                If rt34.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt34.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt34.Lines(0).ToString
                Label12.Text = rt34.Lines(1).ToString
                Label17.Text = rt34.Lines(2).ToString
                Label11.Text = rt34.Lines(3).ToString
                Label19.Text = rt34.Lines(4).ToString
                Label7.Text = rt34.Lines(5).ToString
                Label21.Text = rt34.Lines(6).ToString
                ' Navigate returns once loading of RadioStream34.msf's address has started. The
                ' page itself arrives after this handler has already hidden the favourites list.
                decoder.WebBrowser1.Navigate(rt34.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 35: if RadioStream35.msf is absent, this block does nothing and the form is left as
        ' it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 35" Then
            If System.IO.File.Exists("Radio Stations/RadioStream35.msf") Then
                ' Invalid UTF-8 in RadioStream35.msf becomes U+FFFD characters rather than an
                ' exception, so the file loads with those replacements in the labels and the
                ' address.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream35.msf", System.Text.Encoding.UTF8)
                Dim rt35 As New RichTextBox
                rt35.Text = streamText
                ' Both statements after Then belong to this If. For slot 35 the remaining 103
                ' tests are skipped by Exit Sub, and none of them could have matched.
                If rt35.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt35.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt35.Lines(0).ToString
                Label12.Text = rt35.Lines(1).ToString
                Label17.Text = rt35.Lines(2).ToString
                Label11.Text = rt35.Lines(3).ToString
                Label19.Text = rt35.Lines(4).ToString
                Label7.Text = rt35.Lines(5).ToString
                Label21.Text = rt35.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt35.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 36 reads RadioStream36.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 36" Then
            If System.IO.File.Exists("Radio Stations/RadioStream36.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream36.msf", System.Text.Encoding.UTF8)
                ' rt36 lives only inside this If block and never appears on screen. It is just a
                ' way to split RadioStream36.msf into lines.
                Dim rt36 As New RichTextBox
                rt36.Text = streamText
                If rt36.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Every rt36.Lines access splits the text anew. For slot 36 that means ten splits
                ' with a non-empty first line and nine with an empty one.
                If rt36.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt36.Lines(0).ToString
                Label12.Text = rt36.Lines(1).ToString
                Label17.Text = rt36.Lines(2).ToString
                Label11.Text = rt36.Lines(3).ToString
                Label19.Text = rt36.Lines(4).ToString
                Label7.Text = rt36.Lines(5).ToString
                Label21.Text = rt36.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt36.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 37: this check still runs after an earlier slot has matched, reading the ninth line
        ' afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 37" Then
            If System.IO.File.Exists("Radio Stations/RadioStream37.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream37.msf", System.Text.Encoding.UTF8)
                Dim rt37 As New RichTextBox
                ' RadioStream37.msf goes in through Text, not Rtf, so it is treated as plain
                ' characters and RTF codes are not interpreted.
                rt37.Text = streamText
                If rt37.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt37.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt37.Lines(0).ToString
                Label12.Text = rt37.Lines(1).ToString
                Label17.Text = rt37.Lines(2).ToString
                Label11.Text = rt37.Lines(3).ToString
                Label19.Text = rt37.Lines(4).ToString
                Label7.Text = rt37.Lines(5).ToString
                Label21.Text = rt37.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt37.Lines(8).ToString)
                ' The favourites list closes only after a full load of slot 37. When it is already
                ' hidden, the call makes no difference.
                Favorites.Hide()
            End If
        End If
        ' Slot 38 reads RadioStream38.msf. "FavoriteStation7 == 038", or 38 followed by a space,
        ' does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 38" Then
            ' Exists returns False if RadioStream38.msf is a directory. The slot is then skipped
            ' silently, like any other path that is not an existing file.
            If System.IO.File.Exists("Radio Stations/RadioStream38.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream38.msf", System.Text.Encoding.UTF8)
                Dim rt38 As New RichTextBox
                rt38.Text = streamText
                If rt38.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt38.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt38.Lines(0).ToString
                ' Label12 takes index 1. The preceding length check ensures indices 0 to 8 of rt38
                ' exist, so no read here is out of range.
                Label12.Text = rt38.Lines(1).ToString
                Label17.Text = rt38.Lines(2).ToString
                Label11.Text = rt38.Lines(3).ToString
                Label19.Text = rt38.Lines(4).ToString
                Label7.Text = rt38.Lines(5).ToString
                Label21.Text = rt38.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt38.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 39 reads RadioStream39.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 39".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 39" Then
            If System.IO.File.Exists("Radio Stations/RadioStream39.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream39.msf", System.Text.Encoding.UTF8)
                Dim rt39 As New RichTextBox
                rt39.Text = streamText
                ' The handler stops at the modal message until it is closed, then exits. A short
                ' RadioStream39.msf changes none of the labels and does not navigate.
                If rt39.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt39.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt39.Lines(0).ToString
                Label12.Text = rt39.Lines(1).ToString
                Label17.Text = rt39.Lines(2).ToString
                Label11.Text = rt39.Lines(3).ToString
                Label19.Text = rt39.Lines(4).ToString
                ' Index 5 of RadioStream39.msf is shown in Label7. The same index-to-label order
                ' is used for every slot.
                Label7.Text = rt39.Lines(5).ToString
                Label21.Text = rt39.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt39.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 40: if RadioStream40.msf is absent, this block does nothing and the form is left as
        ' it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 40" Then
            If System.IO.File.Exists("Radio Stations/RadioStream40.msf") Then
                ' The full content of RadioStream40.msf is read here. Only the first nine lines
                ' matter, and the rest is split and then dropped at End If.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream40.msf", System.Text.Encoding.UTF8)
                Dim rt40 As New RichTextBox
                rt40.Text = streamText
                If rt40.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt40.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt40.Lines(0).ToString
                Label12.Text = rt40.Lines(1).ToString
                Label17.Text = rt40.Lines(2).ToString
                Label11.Text = rt40.Lines(3).ToString
                Label19.Text = rt40.Lines(4).ToString
                Label7.Text = rt40.Lines(5).ToString
                Label21.Text = rt40.Lines(6).ToString
                ' The URL is index 8 of RadioStream40.msf, passed to Navigate with no trimming or
                ' checking of its form.
                decoder.WebBrowser1.Navigate(rt40.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 41 reads RadioStream41.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 41" Then
            ' For a ninth line naming 41, forty failed tests come before this block. The 97 tests
            ' after it still run once this block finishes, unless it ends in Exit Sub.
            If System.IO.File.Exists("Radio Stations/RadioStream41.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream41.msf", System.Text.Encoding.UTF8)
                Dim rt41 As New RichTextBox
                rt41.Text = streamText
                If rt41.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is always replaced on a successful load of slot 41, either with the first
                ' line of the file or with the fixed title.
                If rt41.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt41.Lines(0).ToString
                Label12.Text = rt41.Lines(1).ToString
                Label17.Text = rt41.Lines(2).ToString
                Label11.Text = rt41.Lines(3).ToString
                Label19.Text = rt41.Lines(4).ToString
                Label7.Text = rt41.Lines(5).ToString
                Label21.Text = rt41.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt41.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 42: this check still runs after an earlier slot has matched, reading the ninth line
        ' afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 42" Then
            ' "/" in the Exists path and "\" in the ReadAllText path both resolve to Radio
            ' Stations\RadioStream42.msf on Windows. Keep 42 in step in both literals.
            If System.IO.File.Exists("Radio Stations/RadioStream42.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream42.msf", System.Text.Encoding.UTF8)
                Dim rt42 As New RichTextBox
                rt42.Text = streamText
                If rt42.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt42.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt42.Lines(0).ToString
                Label12.Text = rt42.Lines(1).ToString
                Label17.Text = rt42.Lines(2).ToString
                Label11.Text = rt42.Lines(3).ToString
                Label19.Text = rt42.Lines(4).ToString
                Label7.Text = rt42.Lines(5).ToString
                Label21.Text = rt42.Lines(6).ToString
                ' Navigate only starts the load of RadioStream42.msf's address and returns. Hide
                ' runs right after, while the page may still be loading.
                decoder.WebBrowser1.Navigate(rt42.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 43 reads RadioStream43.msf. "FavoriteStation7 == 043", or 43 followed by a space,
        ' does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 43" Then
            If System.IO.File.Exists("Radio Stations/RadioStream43.msf") Then
                ' Decoding RadioStream43.msf with Encoding.UTF8 replaces invalid bytes with U+FFFD
                ' rather than throwing, so such a file loads with altered characters.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream43.msf", System.Text.Encoding.UTF8)
                Dim rt43 As New RichTextBox
                rt43.Text = streamText
                ' MsgBox and Exit Sub run together only for a short file. For slot 43, Exit Sub
                ' skips the 95 later tests, none of which could match.
                If rt43.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt43.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt43.Lines(0).ToString
                Label12.Text = rt43.Lines(1).ToString
                Label17.Text = rt43.Lines(2).ToString
                Label11.Text = rt43.Lines(3).ToString
                Label19.Text = rt43.Lines(4).ToString
                Label7.Text = rt43.Lines(5).ToString
                Label21.Text = rt43.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt43.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 44 reads RadioStream44.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 44".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 44" Then
            If System.IO.File.Exists("Radio Stations/RadioStream44.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream44.msf", System.Text.Encoding.UTF8)
                ' rt44 is a hidden helper that is never added to any form. It splits
                ' RadioStream44.msf into lines and is gone after End If.
                Dim rt44 As New RichTextBox
                rt44.Text = streamText
                If rt44.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Each rt44.Lines read re-splits the text, giving ten splits in a load of slot 44
                ' when the first line has text, and nine when it is empty.
                If rt44.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt44.Lines(0).ToString
                Label12.Text = rt44.Lines(1).ToString
                Label17.Text = rt44.Lines(2).ToString
                Label11.Text = rt44.Lines(3).ToString
                Label19.Text = rt44.Lines(4).ToString
                Label7.Text = rt44.Lines(5).ToString
                Label21.Text = rt44.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt44.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 45: if RadioStream45.msf is absent, this block does nothing and the form is left as
        ' it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 45" Then
            If System.IO.File.Exists("Radio Stations/RadioStream45.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream45.msf", System.Text.Encoding.UTF8)
                Dim rt45 As New RichTextBox
                ' Text takes RadioStream45.msf as plain characters. Rich text markup in the file
                ' is not parsed and would be shown literally.
                rt45.Text = streamText
                If rt45.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt45.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt45.Lines(0).ToString
                Label12.Text = rt45.Lines(1).ToString
                Label17.Text = rt45.Lines(2).ToString
                Label11.Text = rt45.Lines(3).ToString
                Label19.Text = rt45.Lines(4).ToString
                Label7.Text = rt45.Lines(5).ToString
                Label21.Text = rt45.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt45.Lines(8).ToString)
                ' Runs only after a complete load of slot 45. If the favourites list is already
                ' hidden, it stays hidden with no change.
                Favorites.Hide()
            End If
        End If
        ' Slot 46 reads RadioStream46.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 46" Then
            ' When RadioStream46.msf is a folder, Exists is False and this slot loads nothing,
            ' with no message, just as for a missing file.
            If System.IO.File.Exists("Radio Stations/RadioStream46.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream46.msf", System.Text.Encoding.UTF8)
                Dim rt46 As New RichTextBox
                rt46.Text = streamText
                If rt46.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt46.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt46.Lines(0).ToString
                ' Index 1 fills Label12. The length check above guarantees that every rt46 index
                ' read in this block exists.
                Label12.Text = rt46.Lines(1).ToString
                Label17.Text = rt46.Lines(2).ToString
                Label11.Text = rt46.Lines(3).ToString
                Label19.Text = rt46.Lines(4).ToString
                Label7.Text = rt46.Lines(5).ToString
                Label21.Text = rt46.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt46.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 47: this check still runs after an earlier slot has matched, reading the ninth line
        ' afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 47" Then
            If System.IO.File.Exists("Radio Stations/RadioStream47.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream47.msf", System.Text.Encoding.UTF8)
                Dim rt47 As New RichTextBox
                rt47.Text = streamText
                ' MsgBox holds the handler until the user closes it, and then Exit Sub ends it. A
                ' short RadioStream47.msf leaves all labels and the browser unchanged.
                If rt47.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt47.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt47.Lines(0).ToString
                Label12.Text = rt47.Lines(1).ToString
                Label17.Text = rt47.Lines(2).ToString
                Label11.Text = rt47.Lines(3).ToString
                Label19.Text = rt47.Lines(4).ToString
                ' Label7 shows index 5 of RadioStream47.msf. The pairing of indices 1 to 6 with
                ' Label12, Label17, Label11, Label19, Label7 and Label21 is the same in every
                ' slot.
                Label7.Text = rt47.Lines(5).ToString
                Label21.Text = rt47.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt47.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 48 reads RadioStream48.msf. "FavoriteStation7 == 048", or 48 followed by a space,
        ' does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 48" Then
            If System.IO.File.Exists("Radio Stations/RadioStream48.msf") Then
                ' RadioStream48.msf is read whole, though only indices 0 to 6 and 8 are used.
                ' Longer files are still read and split in full.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream48.msf", System.Text.Encoding.UTF8)
                Dim rt48 As New RichTextBox
                rt48.Text = streamText
                If rt48.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt48.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt48.Lines(0).ToString
                Label12.Text = rt48.Lines(1).ToString
                Label17.Text = rt48.Lines(2).ToString
                Label11.Text = rt48.Lines(3).ToString
                Label19.Text = rt48.Lines(4).ToString
                Label7.Text = rt48.Lines(5).ToString
                Label21.Text = rt48.Lines(6).ToString
                ' Index 8 of RadioStream48.msf is passed to Navigate exactly as written in the
                ' file, with no trimming.
                decoder.WebBrowser1.Navigate(rt48.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 49 reads RadioStream49.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 49".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 49" Then
            ' A ninth line naming 49 reaches this block after 48 failed tests. The 89 tests after
            ' it still run unless this block exits early.
            If System.IO.File.Exists("Radio Stations/RadioStream49.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream49.msf", System.Text.Encoding.UTF8)
                Dim rt49 As New RichTextBox
                rt49.Text = streamText
                If rt49.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' This replaces Label2 on every successful load of slot 49, so no earlier name is
                ' left behind.
                If rt49.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt49.Lines(0).ToString
                Label12.Text = rt49.Lines(1).ToString
                Label17.Text = rt49.Lines(2).ToString
                Label11.Text = rt49.Lines(3).ToString
                Label19.Text = rt49.Lines(4).ToString
                Label7.Text = rt49.Lines(5).ToString
                Label21.Text = rt49.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt49.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 50: if RadioStream50.msf is absent, this block does nothing and the form is left as
        ' it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 50" Then
            ' The check uses "/" and the read uses "\". Both name Radio Stations\RadioStream50.msf
            ' on Windows, and both literals must carry 50.
            If System.IO.File.Exists("Radio Stations/RadioStream50.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream50.msf", System.Text.Encoding.UTF8)
                Dim rt50 As New RichTextBox
                rt50.Text = streamText
                If rt50.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt50.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt50.Lines(0).ToString
                Label12.Text = rt50.Lines(1).ToString
                Label17.Text = rt50.Lines(2).ToString
                Label11.Text = rt50.Lines(3).ToString
                Label19.Text = rt50.Lines(4).ToString
                Label7.Text = rt50.Lines(5).ToString
                Label21.Text = rt50.Lines(6).ToString
                ' Navigate starts loading the address from RadioStream50.msf and returns. The page
                ' finishes loading after this handler has moved on.
                decoder.WebBrowser1.Navigate(rt50.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 51 reads RadioStream51.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 51" Then
            If System.IO.File.Exists("Radio Stations/RadioStream51.msf") Then
                ' Malformed UTF-8 in RadioStream51.msf becomes U+FFFD characters rather than an
                ' error, so the load goes ahead with those characters in place.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream51.msf", System.Text.Encoding.UTF8)
                Dim rt51 As New RichTextBox
                rt51.Text = streamText
                ' The one-line If covers both MsgBox and Exit Sub. For slot 51, leaving here skips
                ' 87 later tests that could not match anyway.
                If rt51.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt51.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt51.Lines(0).ToString
                Label12.Text = rt51.Lines(1).ToString
                Label17.Text = rt51.Lines(2).ToString
                Label11.Text = rt51.Lines(3).ToString
                Label19.Text = rt51.Lines(4).ToString
                Label7.Text = rt51.Lines(5).ToString
                Label21.Text = rt51.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt51.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 52: this check still runs after an earlier slot has matched, reading the ninth line
        ' afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 52" Then
            If System.IO.File.Exists("Radio Stations/RadioStream52.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream52.msf", System.Text.Encoding.UTF8)
                ' rt52 is never added to a form and never shown. It only splits RadioStream52.msf
                ' into lines for the reads below.
                Dim rt52 As New RichTextBox
                rt52.Text = streamText
                If rt52.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Every Lines access on rt52 builds a new array. A load of slot 52 takes ten
                ' splits with a named first line and nine without.
                If rt52.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt52.Lines(0).ToString
                Label12.Text = rt52.Lines(1).ToString
                Label17.Text = rt52.Lines(2).ToString
                Label11.Text = rt52.Lines(3).ToString
                Label19.Text = rt52.Lines(4).ToString
                Label7.Text = rt52.Lines(5).ToString
                Label21.Text = rt52.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt52.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 53 reads RadioStream53.msf. "FavoriteStation7 == 053", or 53 followed by a space,
        ' does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 53" Then
            If System.IO.File.Exists("Radio Stations/RadioStream53.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream53.msf", System.Text.Encoding.UTF8)
                Dim rt53 As New RichTextBox
                ' Assigning Text, not Rtf, keeps RadioStream53.msf as plain characters. RTF markup
                ' is not interpreted.
                rt53.Text = streamText
                If rt53.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt53.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt53.Lines(0).ToString
                Label12.Text = rt53.Lines(1).ToString
                Label17.Text = rt53.Lines(2).ToString
                Label11.Text = rt53.Lines(3).ToString
                Label19.Text = rt53.Lines(4).ToString
                Label7.Text = rt53.Lines(5).ToString
                Label21.Text = rt53.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt53.Lines(8).ToString)
                ' The favourites list closes only after a complete load of slot 53. Hiding an
                ' already hidden list has no effect.
                Favorites.Hide()
            End If
        End If
        ' Slot 54 reads RadioStream54.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 54".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 54" Then
            ' If RadioStream54.msf names a directory, Exists returns False and this slot is
            ' skipped without a message.
            If System.IO.File.Exists("Radio Stations/RadioStream54.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream54.msf", System.Text.Encoding.UTF8)
                Dim rt54 As New RichTextBox
                rt54.Text = streamText
                If rt54.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt54.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt54.Lines(0).ToString
                ' Label12 takes index 1. Indices 0 to 8 are guaranteed by the length check, so
                ' rt54 reads in this block cannot go out of range.
                Label12.Text = rt54.Lines(1).ToString
                Label17.Text = rt54.Lines(2).ToString
                Label11.Text = rt54.Lines(3).ToString
                Label19.Text = rt54.Lines(4).ToString
                Label7.Text = rt54.Lines(5).ToString
                Label21.Text = rt54.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt54.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 55: if RadioStream55.msf is absent, this block does nothing and the form is left as
        ' it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 55" Then
            If System.IO.File.Exists("Radio Stations/RadioStream55.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream55.msf", System.Text.Encoding.UTF8)
                Dim rt55 As New RichTextBox
                rt55.Text = streamText
                ' The handler waits on the modal message, then ends. A short RadioStream55.msf
                ' changes neither the labels nor the browser.
                If rt55.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt55.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt55.Lines(0).ToString
                Label12.Text = rt55.Lines(1).ToString
                Label17.Text = rt55.Lines(2).ToString
                Label11.Text = rt55.Lines(3).ToString
                Label19.Text = rt55.Lines(4).ToString
                ' Index 5 of RadioStream55.msf goes to Label7, following the same pairing that
                ' every block uses.
                Label7.Text = rt55.Lines(5).ToString
                Label21.Text = rt55.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt55.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 56 reads RadioStream56.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 56" Then
            If System.IO.File.Exists("Radio Stations/RadioStream56.msf") Then
                ' ReadAllText loads all of RadioStream56.msf. Anything after index 8 is read and
                ' split but never used.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream56.msf", System.Text.Encoding.UTF8)
                Dim rt56 As New RichTextBox
                rt56.Text = streamText
                If rt56.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt56.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt56.Lines(0).ToString
                Label12.Text = rt56.Lines(1).ToString
                Label17.Text = rt56.Lines(2).ToString
                Label11.Text = rt56.Lines(3).ToString
                Label19.Text = rt56.Lines(4).ToString
                Label7.Text = rt56.Lines(5).ToString
                Label21.Text = rt56.Lines(6).ToString
                ' The ninth line of RadioStream56.msf goes to Navigate untrimmed, so any spacing
                ' in the file is kept.
                decoder.WebBrowser1.Navigate(rt56.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 57: this check still runs after an earlier slot has matched, reading the ninth line
        ' afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 57" Then
            ' For a ninth line naming 57, 56 tests fail before this block. The 81 tests after it
            ' still run once this block ends, unless it ends in Exit Sub.
            If System.IO.File.Exists("Radio Stations/RadioStream57.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream57.msf", System.Text.Encoding.UTF8)
                Dim rt57 As New RichTextBox
                rt57.Text = streamText
                If rt57.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is replaced on every successful load of slot 57, by the file's first line
                ' or by the fixed title.
                If rt57.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt57.Lines(0).ToString
                Label12.Text = rt57.Lines(1).ToString
                Label17.Text = rt57.Lines(2).ToString
                Label11.Text = rt57.Lines(3).ToString
                Label19.Text = rt57.Lines(4).ToString
                Label7.Text = rt57.Lines(5).ToString
                Label21.Text = rt57.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt57.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 58 reads RadioStream58.msf. "FavoriteStation7 == 058", or 58 followed by a space,
        ' does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 58" Then
            ' "/" in Exists and "\" in ReadAllText both reach Radio Stations\RadioStream58.msf on
            ' Windows. The slot number 58 must match in both.
            If System.IO.File.Exists("Radio Stations/RadioStream58.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream58.msf", System.Text.Encoding.UTF8)
                Dim rt58 As New RichTextBox
                rt58.Text = streamText
                If rt58.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt58.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt58.Lines(0).ToString
                Label12.Text = rt58.Lines(1).ToString
                Label17.Text = rt58.Lines(2).ToString
                Label11.Text = rt58.Lines(3).ToString
                Label19.Text = rt58.Lines(4).ToString
                Label7.Text = rt58.Lines(5).ToString
                Label21.Text = rt58.Lines(6).ToString
                ' Navigate only starts loading the address from RadioStream58.msf and returns
                ' before the page has loaded.
                decoder.WebBrowser1.Navigate(rt58.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 59 reads RadioStream59.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 59".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 59" Then
            If System.IO.File.Exists("Radio Stations/RadioStream59.msf") Then
                ' Encoding.UTF8 turns invalid bytes in RadioStream59.msf into U+FFFD instead of
                ' throwing, so the load continues with those characters.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream59.msf", System.Text.Encoding.UTF8)
                Dim rt59 As New RichTextBox
                rt59.Text = streamText
                ' Both statements after Then are conditional. For slot 59, Exit Sub skips the 79
                ' later tests, none of which could match.
                If rt59.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt59.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt59.Lines(0).ToString
                Label12.Text = rt59.Lines(1).ToString
                Label17.Text = rt59.Lines(2).ToString
                Label11.Text = rt59.Lines(3).ToString
                Label19.Text = rt59.Lines(4).ToString
                Label7.Text = rt59.Lines(5).ToString
                Label21.Text = rt59.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt59.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 60: if RadioStream60.msf is absent, this block does nothing and the form is left as
        ' it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 60" Then
            If System.IO.File.Exists("Radio Stations/RadioStream60.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream60.msf", System.Text.Encoding.UTF8)
                ' rt60 is local and never shown. It exists only to split RadioStream60.msf through
                ' its Lines property.
                Dim rt60 As New RichTextBox
                rt60.Text = streamText
                If rt60.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Each access to rt60.Lines re-splits the text. That is ten splits in a load of
                ' slot 60 when the first line has text, and nine when it is empty.
                If rt60.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt60.Lines(0).ToString
                Label12.Text = rt60.Lines(1).ToString
                Label17.Text = rt60.Lines(2).ToString
                Label11.Text = rt60.Lines(3).ToString
                Label19.Text = rt60.Lines(4).ToString
                Label7.Text = rt60.Lines(5).ToString
                Label21.Text = rt60.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt60.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 61 reads RadioStream61.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 61" Then
            If System.IO.File.Exists("Radio Stations/RadioStream61.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream61.msf", System.Text.Encoding.UTF8)
                Dim rt61 As New RichTextBox
                ' RadioStream61.msf goes in as plain text through Text, so RTF codes in it stay
                ' literal.
                rt61.Text = streamText
                If rt61.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt61.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt61.Lines(0).ToString
                Label12.Text = rt61.Lines(1).ToString
                Label17.Text = rt61.Lines(2).ToString
                Label11.Text = rt61.Lines(3).ToString
                Label19.Text = rt61.Lines(4).ToString
                Label7.Text = rt61.Lines(5).ToString
                Label21.Text = rt61.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt61.Lines(8).ToString)
                ' Runs only when the load of slot 61 got through every line above. An already
                ' hidden list stays hidden.
                Favorites.Hide()
            End If
        End If
        ' Slot 62: this check still runs after an earlier slot has matched, reading the ninth line
        ' afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 62" Then
            ' Exists is False for a directory named RadioStream62.msf, so that case is skipped
            ' silently, like a missing file.
            If System.IO.File.Exists("Radio Stations/RadioStream62.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream62.msf", System.Text.Encoding.UTF8)
                Dim rt62 As New RichTextBox
                rt62.Text = streamText
                If rt62.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt62.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt62.Lines(0).ToString
                ' Label12 gets index 1. After the length check, every rt62 index read here is
                ' known to exist.
                Label12.Text = rt62.Lines(1).ToString
                Label17.Text = rt62.Lines(2).ToString
                Label11.Text = rt62.Lines(3).ToString
                Label19.Text = rt62.Lines(4).ToString
                Label7.Text = rt62.Lines(5).ToString
                Label21.Text = rt62.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt62.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 63 reads RadioStream63.msf. "FavoriteStation7 == 063", or 63 followed by a space,
        ' does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 63" Then
            If System.IO.File.Exists("Radio Stations/RadioStream63.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream63.msf", System.Text.Encoding.UTF8)
                Dim rt63 As New RichTextBox
                rt63.Text = streamText
                ' The modal MsgBox waits for the user, and Exit Sub then ends the handler. A short
                ' RadioStream63.msf changes nothing on the form.
                If rt63.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt63.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt63.Lines(0).ToString
                Label12.Text = rt63.Lines(1).ToString
                Label17.Text = rt63.Lines(2).ToString
                Label11.Text = rt63.Lines(3).ToString
                Label19.Text = rt63.Lines(4).ToString
                ' Label7 takes index 5 of RadioStream63.msf. The index-to-label order matches
                ' every other slot.
                Label7.Text = rt63.Lines(5).ToString
                Label21.Text = rt63.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt63.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 64 reads RadioStream64.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 64".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 64" Then
            If System.IO.File.Exists("Radio Stations/RadioStream64.msf") Then
                ' All of RadioStream64.msf is read into one string here, though only its first
                ' nine lines are used below.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream64.msf", System.Text.Encoding.UTF8)
                Dim rt64 As New RichTextBox
                rt64.Text = streamText
                If rt64.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt64.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt64.Lines(0).ToString
                Label12.Text = rt64.Lines(1).ToString
                Label17.Text = rt64.Lines(2).ToString
                Label11.Text = rt64.Lines(3).ToString
                Label19.Text = rt64.Lines(4).ToString
                Label7.Text = rt64.Lines(5).ToString
                Label21.Text = rt64.Lines(6).ToString
                ' Nothing trims index 8 of RadioStream64.msf before Navigate, so the browser
                ' receives it exactly as stored.
                decoder.WebBrowser1.Navigate(rt64.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 65: if RadioStream65.msf is absent, this block does nothing and the form is left as
        ' it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 65" Then
            ' For a ninth line naming 65, 64 tests have already failed before this block. The 73
            ' after it still run unless this block exits.
            If System.IO.File.Exists("Radio Stations/RadioStream65.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream65.msf", System.Text.Encoding.UTF8)
                Dim rt65 As New RichTextBox
                rt65.Text = streamText
                If rt65.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' This line always replaces Label2 on a successful load of slot 65, so the
                ' previous station's name does not remain.
                If rt65.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt65.Lines(0).ToString
                Label12.Text = rt65.Lines(1).ToString
                Label17.Text = rt65.Lines(2).ToString
                Label11.Text = rt65.Lines(3).ToString
                Label19.Text = rt65.Lines(4).ToString
                Label7.Text = rt65.Lines(5).ToString
                Label21.Text = rt65.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt65.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 66 reads RadioStream66.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 66" Then
            ' The paths differ in separator, "/" here and "\" below, but on Windows both name
            ' Radio Stations\RadioStream66.msf. Keep 66 in both.
            If System.IO.File.Exists("Radio Stations/RadioStream66.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream66.msf", System.Text.Encoding.UTF8)
                Dim rt66 As New RichTextBox
                rt66.Text = streamText
                If rt66.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt66.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt66.Lines(0).ToString
                Label12.Text = rt66.Lines(1).ToString
                Label17.Text = rt66.Lines(2).ToString
                Label11.Text = rt66.Lines(3).ToString
                Label19.Text = rt66.Lines(4).ToString
                Label7.Text = rt66.Lines(5).ToString
                Label21.Text = rt66.Lines(6).ToString
                ' Navigate starts loading the address from RadioStream66.msf and returns
                ' immediately, so Hide follows before the page loads.
                decoder.WebBrowser1.Navigate(rt66.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 67: this check still runs after an earlier slot has matched, reading the ninth line
        ' afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 67" Then
            If System.IO.File.Exists("Radio Stations/RadioStream67.msf") Then
                ' Invalid UTF-8 in RadioStream67.msf is decoded as U+FFFD rather than raising an
                ' exception.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream67.msf", System.Text.Encoding.UTF8)
                Dim rt67 As New RichTextBox
                rt67.Text = streamText
                ' MsgBox and Exit Sub are both conditional here. For slot 67, Exit Sub skips 71
                ' later tests that could not match.
                If rt67.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt67.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt67.Lines(0).ToString
                Label12.Text = rt67.Lines(1).ToString
                Label17.Text = rt67.Lines(2).ToString
                Label11.Text = rt67.Lines(3).ToString
                Label19.Text = rt67.Lines(4).ToString
                Label7.Text = rt67.Lines(5).ToString
                Label21.Text = rt67.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt67.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 68 reads RadioStream68.msf. "FavoriteStation7 == 068", or 68 followed by a space,
        ' does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 68" Then
            If System.IO.File.Exists("Radio Stations/RadioStream68.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream68.msf", System.Text.Encoding.UTF8)
                ' rt68 is a hidden, block-local helper. It is never added to a form and only
                ' splits RadioStream68.msf into lines.
                Dim rt68 As New RichTextBox
                rt68.Text = streamText
                If rt68.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Every rt68.Lines access builds a new array, giving ten splits for a named first
                ' line and nine for an empty one.
                If rt68.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt68.Lines(0).ToString
                Label12.Text = rt68.Lines(1).ToString
                Label17.Text = rt68.Lines(2).ToString
                Label11.Text = rt68.Lines(3).ToString
                Label19.Text = rt68.Lines(4).ToString
                Label7.Text = rt68.Lines(5).ToString
                Label21.Text = rt68.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt68.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 69 reads RadioStream69.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 69".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 69" Then
            If System.IO.File.Exists("Radio Stations/RadioStream69.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream69.msf", System.Text.Encoding.UTF8)
                Dim rt69 As New RichTextBox
                ' Because Text is used, RadioStream69.msf is taken as plain characters and RTF
                ' markup is not parsed.
                rt69.Text = streamText
                If rt69.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt69.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt69.Lines(0).ToString
                Label12.Text = rt69.Lines(1).ToString
                Label17.Text = rt69.Lines(2).ToString
                Label11.Text = rt69.Lines(3).ToString
                Label19.Text = rt69.Lines(4).ToString
                Label7.Text = rt69.Lines(5).ToString
                Label21.Text = rt69.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt69.Lines(8).ToString)
                ' Reached only after a full load of slot 69. If the list is already hidden, this
                ' changes nothing.
                Favorites.Hide()
            End If
        End If
        ' Slot 70: if RadioStream70.msf is absent, this block does nothing and the form is left as
        ' it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 70" Then
            ' A folder named RadioStream70.msf makes Exists return False, and this slot then loads
            ' nothing and shows no message.
            If System.IO.File.Exists("Radio Stations/RadioStream70.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream70.msf", System.Text.Encoding.UTF8)
                Dim rt70 As New RichTextBox
                rt70.Text = streamText
                If rt70.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt70.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt70.Lines(0).ToString
                ' Index 1 goes to Label12. The length check has already ensured that rt70 has
                ' every index this block reads.
                Label12.Text = rt70.Lines(1).ToString
                Label17.Text = rt70.Lines(2).ToString
                Label11.Text = rt70.Lines(3).ToString
                Label19.Text = rt70.Lines(4).ToString
                Label7.Text = rt70.Lines(5).ToString
                Label21.Text = rt70.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt70.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 71 reads RadioStream71.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 71" Then
            If System.IO.File.Exists("Radio Stations/RadioStream71.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream71.msf", System.Text.Encoding.UTF8)
                Dim rt71 As New RichTextBox
                rt71.Text = streamText
                ' The modal message blocks until it is closed, then Exit Sub ends the handler. A
                ' short RadioStream71.msf leaves the labels and browser as they were.
                If rt71.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt71.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt71.Lines(0).ToString
                Label12.Text = rt71.Lines(1).ToString
                Label17.Text = rt71.Lines(2).ToString
                Label11.Text = rt71.Lines(3).ToString
                Label19.Text = rt71.Lines(4).ToString
                ' Label7 shows index 5 of RadioStream71.msf, following the pairing used in every
                ' block.
                Label7.Text = rt71.Lines(5).ToString
                Label21.Text = rt71.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt71.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 72: this check still runs after an earlier slot has matched, reading the ninth line
        ' afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 72" Then
            If System.IO.File.Exists("Radio Stations/RadioStream72.msf") Then
                ' ReadAllText reads all of RadioStream72.msf, even lines beyond index 8 that are
                ' never used.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream72.msf", System.Text.Encoding.UTF8)
                Dim rt72 As New RichTextBox
                rt72.Text = streamText
                If rt72.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt72.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt72.Lines(0).ToString
                Label12.Text = rt72.Lines(1).ToString
                Label17.Text = rt72.Lines(2).ToString
                Label11.Text = rt72.Lines(3).ToString
                Label19.Text = rt72.Lines(4).ToString
                Label7.Text = rt72.Lines(5).ToString
                Label21.Text = rt72.Lines(6).ToString
                ' Index 8 of RadioStream72.msf is handed to Navigate exactly as written in the
                ' file, with no trimming.
                decoder.WebBrowser1.Navigate(rt72.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 73 reads RadioStream73.msf. "FavoriteStation7 == 073", or 73 followed by a space,
        ' does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 73" Then
            ' A ninth line naming 73 comes through 72 failed tests to reach here. The 65 later
            ' tests still run unless this block exits.
            If System.IO.File.Exists("Radio Stations/RadioStream73.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream73.msf", System.Text.Encoding.UTF8)
                Dim rt73 As New RichTextBox
                rt73.Text = streamText
                If rt73.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is always overwritten on a successful load of slot 73, either with the
                ' file's name line or with the fixed title.
                If rt73.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt73.Lines(0).ToString
                Label12.Text = rt73.Lines(1).ToString
                Label17.Text = rt73.Lines(2).ToString
                Label11.Text = rt73.Lines(3).ToString
                Label19.Text = rt73.Lines(4).ToString
                Label7.Text = rt73.Lines(5).ToString
                Label21.Text = rt73.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt73.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 74 reads RadioStream74.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 74".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 74" Then
            ' "/" here and "\" in the read both resolve to Radio Stations\RadioStream74.msf on
            ' Windows. Both literals must say 74.
            If System.IO.File.Exists("Radio Stations/RadioStream74.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream74.msf", System.Text.Encoding.UTF8)
                Dim rt74 As New RichTextBox
                rt74.Text = streamText
                If rt74.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt74.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt74.Lines(0).ToString
                Label12.Text = rt74.Lines(1).ToString
                Label17.Text = rt74.Lines(2).ToString
                Label11.Text = rt74.Lines(3).ToString
                Label19.Text = rt74.Lines(4).ToString
                Label7.Text = rt74.Lines(5).ToString
                Label21.Text = rt74.Lines(6).ToString
                ' Navigate returns as soon as loading of RadioStream74.msf's address starts,
                ' before the page has arrived.
                decoder.WebBrowser1.Navigate(rt74.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 75: if RadioStream75.msf is absent, this block does nothing and the form is left as
        ' it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 75" Then
            If System.IO.File.Exists("Radio Stations/RadioStream75.msf") Then
                ' Encoding.UTF8 replaces invalid bytes in RadioStream75.msf with U+FFFD, so such a
                ' file loads instead of failing.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream75.msf", System.Text.Encoding.UTF8)
                Dim rt75 As New RichTextBox
                rt75.Text = streamText
                ' This one-line If covers both MsgBox and Exit Sub. For slot 75, Exit Sub skips
                ' the 63 remaining tests, none of which could match.
                If rt75.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt75.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt75.Lines(0).ToString
                Label12.Text = rt75.Lines(1).ToString
                Label17.Text = rt75.Lines(2).ToString
                Label11.Text = rt75.Lines(3).ToString
                Label19.Text = rt75.Lines(4).ToString
                Label7.Text = rt75.Lines(5).ToString
                Label21.Text = rt75.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt75.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 76 reads RadioStream76.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 76" Then
            If System.IO.File.Exists("Radio Stations/RadioStream76.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream76.msf", System.Text.Encoding.UTF8)
                ' rt76 is not placed on any form. It only turns RadioStream76.msf into lines and
                ' goes out of scope at End If.
                Dim rt76 As New RichTextBox
                rt76.Text = streamText
                If rt76.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Each rt76.Lines read builds a fresh array. A load of slot 76 does this ten times
                ' when the first line has text, and nine when it is empty.
                If rt76.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt76.Lines(0).ToString
                Label12.Text = rt76.Lines(1).ToString
                Label17.Text = rt76.Lines(2).ToString
                Label11.Text = rt76.Lines(3).ToString
                Label19.Text = rt76.Lines(4).ToString
                Label7.Text = rt76.Lines(5).ToString
                Label21.Text = rt76.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt76.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 77: this check still runs after an earlier slot has matched, reading the ninth line
        ' afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 77" Then
            If System.IO.File.Exists("Radio Stations/RadioStream77.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream77.msf", System.Text.Encoding.UTF8)
                Dim rt77 As New RichTextBox
                ' Setting Text treats RadioStream77.msf as plain characters. RTF content is not
                ' interpreted.
                rt77.Text = streamText
                If rt77.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt77.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt77.Lines(0).ToString
                Label12.Text = rt77.Lines(1).ToString
                Label17.Text = rt77.Lines(2).ToString
                Label11.Text = rt77.Lines(3).ToString
                Label19.Text = rt77.Lines(4).ToString
                Label7.Text = rt77.Lines(5).ToString
                Label21.Text = rt77.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt77.Lines(8).ToString)
                ' The list is hidden only after a full load of slot 77. An already hidden list is
                ' not affected.
                Favorites.Hide()
            End If
        End If
        ' Slot 78 reads RadioStream78.msf. "FavoriteStation7 == 078", or 78 followed by a space,
        ' does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 78" Then
            ' Exists is False for a directory named RadioStream78.msf, and the slot is then
            ' skipped with no message.
            If System.IO.File.Exists("Radio Stations/RadioStream78.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream78.msf", System.Text.Encoding.UTF8)
                Dim rt78 As New RichTextBox
                rt78.Text = streamText
                If rt78.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt78.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt78.Lines(0).ToString
                ' Label12 takes index 1. No rt78 read in this block can be out of range once the
                ' length check has passed.
                Label12.Text = rt78.Lines(1).ToString
                Label17.Text = rt78.Lines(2).ToString
                Label11.Text = rt78.Lines(3).ToString
                Label19.Text = rt78.Lines(4).ToString
                Label7.Text = rt78.Lines(5).ToString
                Label21.Text = rt78.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt78.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 79 reads RadioStream79.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 79".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 79" Then
            If System.IO.File.Exists("Radio Stations/RadioStream79.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream79.msf", System.Text.Encoding.UTF8)
                Dim rt79 As New RichTextBox
                rt79.Text = streamText
                ' MsgBox waits for the user, and the handler then exits. A short RadioStream79.msf
                ' leaves the labels and the browser page unchanged.
                If rt79.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt79.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt79.Lines(0).ToString
                Label12.Text = rt79.Lines(1).ToString
                Label17.Text = rt79.Lines(2).ToString
                Label11.Text = rt79.Lines(3).ToString
                Label19.Text = rt79.Lines(4).ToString
                ' Index 5 of RadioStream79.msf goes to Label7, with the same index-to-label
                ' pairing as every slot.
                Label7.Text = rt79.Lines(5).ToString
                Label21.Text = rt79.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt79.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 80: if RadioStream80.msf is absent, this block does nothing and the form is left as
        ' it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 80" Then
            If System.IO.File.Exists("Radio Stations/RadioStream80.msf") Then
                ' RadioStream80.msf is read in full, and lines after index 8 are split and
                ' discarded.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream80.msf", System.Text.Encoding.UTF8)
                Dim rt80 As New RichTextBox
                rt80.Text = streamText
                If rt80.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt80.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt80.Lines(0).ToString
                Label12.Text = rt80.Lines(1).ToString
                Label17.Text = rt80.Lines(2).ToString
                Label11.Text = rt80.Lines(3).ToString
                Label19.Text = rt80.Lines(4).ToString
                Label7.Text = rt80.Lines(5).ToString
                Label21.Text = rt80.Lines(6).ToString
                ' The ninth line of RadioStream80.msf goes to Navigate untrimmed, with any spacing
                ' kept.
                decoder.WebBrowser1.Navigate(rt80.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 81 reads RadioStream81.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 81" Then
            ' For a ninth line naming 81, eighty tests fail before this block. The 57 tests after
            ' it still run unless this block exits.
            If System.IO.File.Exists("Radio Stations/RadioStream81.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream81.msf", System.Text.Encoding.UTF8)
                Dim rt81 As New RichTextBox
                rt81.Text = streamText
                If rt81.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is replaced on every successful load of slot 81, so no earlier name
                ' survives.
                If rt81.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt81.Lines(0).ToString
                Label12.Text = rt81.Lines(1).ToString
                Label17.Text = rt81.Lines(2).ToString
                Label11.Text = rt81.Lines(3).ToString
                Label19.Text = rt81.Lines(4).ToString
                Label7.Text = rt81.Lines(5).ToString
                Label21.Text = rt81.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt81.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 82: this check still runs after an earlier slot has matched, reading the ninth line
        ' afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 82" Then
            ' Exists uses "/" and ReadAllText uses "\". On Windows both reach Radio
            ' Stations\RadioStream82.msf, so keep 82 in both.
            If System.IO.File.Exists("Radio Stations/RadioStream82.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream82.msf", System.Text.Encoding.UTF8)
                Dim rt82 As New RichTextBox
                rt82.Text = streamText
                If rt82.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt82.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt82.Lines(0).ToString
                Label12.Text = rt82.Lines(1).ToString
                Label17.Text = rt82.Lines(2).ToString
                Label11.Text = rt82.Lines(3).ToString
                Label19.Text = rt82.Lines(4).ToString
                Label7.Text = rt82.Lines(5).ToString
                Label21.Text = rt82.Lines(6).ToString
                ' Navigate starts loading the address from RadioStream82.msf and returns. Hide
                ' runs while the page may still be loading.
                decoder.WebBrowser1.Navigate(rt82.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 83 reads RadioStream83.msf. "FavoriteStation7 == 083", or 83 followed by a space,
        ' does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 83" Then
            If System.IO.File.Exists("Radio Stations/RadioStream83.msf") Then
                ' Invalid UTF-8 bytes in RadioStream83.msf decode to U+FFFD rather than throwing.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream83.msf", System.Text.Encoding.UTF8)
                Dim rt83 As New RichTextBox
                rt83.Text = streamText
                ' MsgBox and Exit Sub both depend on this condition. For slot 83, exiting skips 55
                ' later tests that could not match.
                If rt83.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt83.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt83.Lines(0).ToString
                Label12.Text = rt83.Lines(1).ToString
                Label17.Text = rt83.Lines(2).ToString
                Label11.Text = rt83.Lines(3).ToString
                Label19.Text = rt83.Lines(4).ToString
                Label7.Text = rt83.Lines(5).ToString
                Label21.Text = rt83.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt83.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 84 reads RadioStream84.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 84".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 84" Then
            If System.IO.File.Exists("Radio Stations/RadioStream84.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream84.msf", System.Text.Encoding.UTF8)
                ' rt84 is never displayed. It only splits RadioStream84.msf into lines and lasts
                ' until End If.
                Dim rt84 As New RichTextBox
                rt84.Text = streamText
                If rt84.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Every rt84.Lines access re-splits the text, which comes to ten splits for a
                ' named first line and nine for an empty one.
                If rt84.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt84.Lines(0).ToString
                Label12.Text = rt84.Lines(1).ToString
                Label17.Text = rt84.Lines(2).ToString
                Label11.Text = rt84.Lines(3).ToString
                Label19.Text = rt84.Lines(4).ToString
                Label7.Text = rt84.Lines(5).ToString
                Label21.Text = rt84.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt84.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 85: if RadioStream85.msf is absent, this block does nothing and the form is left as
        ' it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 85" Then
            If System.IO.File.Exists("Radio Stations/RadioStream85.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream85.msf", System.Text.Encoding.UTF8)
                Dim rt85 As New RichTextBox
                ' RadioStream85.msf is assigned through Text, so it is handled as plain characters
                ' and RTF is not interpreted.
                rt85.Text = streamText
                If rt85.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt85.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt85.Lines(0).ToString
                Label12.Text = rt85.Lines(1).ToString
                Label17.Text = rt85.Lines(2).ToString
                Label11.Text = rt85.Lines(3).ToString
                Label19.Text = rt85.Lines(4).ToString
                Label7.Text = rt85.Lines(5).ToString
                Label21.Text = rt85.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt85.Lines(8).ToString)
                ' This line runs only after a complete load of slot 85. Hiding an already hidden
                ' list changes nothing.
                Favorites.Hide()
            End If
        End If
        ' Slot 86 reads RadioStream86.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 86" Then
            ' If RadioStream86.msf is a directory, Exists is False and the slot is skipped
            ' silently.
            If System.IO.File.Exists("Radio Stations/RadioStream86.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream86.msf", System.Text.Encoding.UTF8)
                Dim rt86 As New RichTextBox
                rt86.Text = streamText
                If rt86.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt86.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt86.Lines(0).ToString
                ' Index 1 goes to Label12. The length check guarantees that every rt86 index used
                ' here exists.
                Label12.Text = rt86.Lines(1).ToString
                Label17.Text = rt86.Lines(2).ToString
                Label11.Text = rt86.Lines(3).ToString
                Label19.Text = rt86.Lines(4).ToString
                Label7.Text = rt86.Lines(5).ToString
                Label21.Text = rt86.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt86.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 87: this check still runs after an earlier slot has matched, reading the ninth line
        ' afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 87" Then
            If System.IO.File.Exists("Radio Stations/RadioStream87.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream87.msf", System.Text.Encoding.UTF8)
                Dim rt87 As New RichTextBox
                rt87.Text = streamText
                ' The handler waits on the modal message and then exits. A short RadioStream87.msf
                ' changes nothing on screen.
                If rt87.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt87.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt87.Lines(0).ToString
                Label12.Text = rt87.Lines(1).ToString
                Label17.Text = rt87.Lines(2).ToString
                Label11.Text = rt87.Lines(3).ToString
                Label19.Text = rt87.Lines(4).ToString
                ' Label7 receives index 5 of RadioStream87.msf, following the same pairing as
                ' every other block.
                Label7.Text = rt87.Lines(5).ToString
                Label21.Text = rt87.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt87.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 88 reads RadioStream88.msf. "FavoriteStation7 == 088", or 88 followed by a space,
        ' does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 88" Then
            If System.IO.File.Exists("Radio Stations/RadioStream88.msf") Then
                ' All of RadioStream88.msf is read, though only its first nine lines are used.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream88.msf", System.Text.Encoding.UTF8)
                Dim rt88 As New RichTextBox
                rt88.Text = streamText
                If rt88.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt88.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt88.Lines(0).ToString
                Label12.Text = rt88.Lines(1).ToString
                Label17.Text = rt88.Lines(2).ToString
                Label11.Text = rt88.Lines(3).ToString
                Label19.Text = rt88.Lines(4).ToString
                Label7.Text = rt88.Lines(5).ToString
                Label21.Text = rt88.Lines(6).ToString
                ' Index 8 of RadioStream88.msf reaches Navigate exactly as written, with no
                ' trimming.
                decoder.WebBrowser1.Navigate(rt88.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 89 reads RadioStream89.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 89".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 89" Then
            ' A ninth line naming 89 fails 88 tests before this block. The 49 later tests still
            ' run unless this block exits.
            If System.IO.File.Exists("Radio Stations/RadioStream89.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream89.msf", System.Text.Encoding.UTF8)
                Dim rt89 As New RichTextBox
                rt89.Text = streamText
                If rt89.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' A successful load of slot 89 always overwrites Label2 here.
                If rt89.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt89.Lines(0).ToString
                Label12.Text = rt89.Lines(1).ToString
                Label17.Text = rt89.Lines(2).ToString
                Label11.Text = rt89.Lines(3).ToString
                Label19.Text = rt89.Lines(4).ToString
                Label7.Text = rt89.Lines(5).ToString
                Label21.Text = rt89.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt89.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 90: if RadioStream90.msf is absent, this block does nothing and the form is left as
        ' it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 90" Then
            ' "/" and "\" both work as separators on Windows, so both literals name Radio
            ' Stations\RadioStream90.msf. Keep 90 in both.
            If System.IO.File.Exists("Radio Stations/RadioStream90.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream90.msf", System.Text.Encoding.UTF8)
                Dim rt90 As New RichTextBox
                rt90.Text = streamText
                If rt90.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt90.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt90.Lines(0).ToString
                Label12.Text = rt90.Lines(1).ToString
                Label17.Text = rt90.Lines(2).ToString
                Label11.Text = rt90.Lines(3).ToString
                Label19.Text = rt90.Lines(4).ToString
                Label7.Text = rt90.Lines(5).ToString
                Label21.Text = rt90.Lines(6).ToString
                ' Navigate only starts loading RadioStream90.msf's address and returns before the
                ' page loads.
                decoder.WebBrowser1.Navigate(rt90.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 91 reads RadioStream91.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 91" Then
            If System.IO.File.Exists("Radio Stations/RadioStream91.msf") Then
                ' Invalid UTF-8 in RadioStream91.msf becomes U+FFFD instead of an error, so the
                ' file still loads.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream91.msf", System.Text.Encoding.UTF8)
                Dim rt91 As New RichTextBox
                rt91.Text = streamText
                ' Both statements after Then are conditional. For slot 91, Exit Sub skips 47 later
                ' tests.
                If rt91.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt91.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt91.Lines(0).ToString
                Label12.Text = rt91.Lines(1).ToString
                Label17.Text = rt91.Lines(2).ToString
                Label11.Text = rt91.Lines(3).ToString
                Label19.Text = rt91.Lines(4).ToString
                Label7.Text = rt91.Lines(5).ToString
                Label21.Text = rt91.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt91.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 92: this check still runs after an earlier slot has matched, reading the ninth line
        ' afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 92" Then
            If System.IO.File.Exists("Radio Stations/RadioStream92.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream92.msf", System.Text.Encoding.UTF8)
                ' rt92 is a block-local helper that is never shown. It only splits
                ' RadioStream92.msf into lines.
                Dim rt92 As New RichTextBox
                rt92.Text = streamText
                If rt92.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Each rt92.Lines read builds a new array. There are ten in a load of slot 92 with
                ' a named first line, and nine with an empty one.
                If rt92.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt92.Lines(0).ToString
                Label12.Text = rt92.Lines(1).ToString
                Label17.Text = rt92.Lines(2).ToString
                Label11.Text = rt92.Lines(3).ToString
                Label19.Text = rt92.Lines(4).ToString
                Label7.Text = rt92.Lines(5).ToString
                Label21.Text = rt92.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt92.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 93 reads RadioStream93.msf. "FavoriteStation7 == 093", or 93 followed by a space,
        ' does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 93" Then
            If System.IO.File.Exists("Radio Stations/RadioStream93.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream93.msf", System.Text.Encoding.UTF8)
                Dim rt93 As New RichTextBox
                ' Text takes RadioStream93.msf as plain characters, and RTF markup in it is not
                ' parsed.
                rt93.Text = streamText
                If rt93.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt93.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt93.Lines(0).ToString
                Label12.Text = rt93.Lines(1).ToString
                Label17.Text = rt93.Lines(2).ToString
                Label11.Text = rt93.Lines(3).ToString
                Label19.Text = rt93.Lines(4).ToString
                Label7.Text = rt93.Lines(5).ToString
                Label21.Text = rt93.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt93.Lines(8).ToString)
                ' Reached only after a full load of slot 93. An already hidden list stays as it
                ' is.
                Favorites.Hide()
            End If
        End If
        ' Slot 94 reads RadioStream94.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 94".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 94" Then
            ' A directory named RadioStream94.msf makes Exists False, so the slot is skipped with
            ' no message.
            If System.IO.File.Exists("Radio Stations/RadioStream94.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream94.msf", System.Text.Encoding.UTF8)
                Dim rt94 As New RichTextBox
                rt94.Text = streamText
                If rt94.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt94.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt94.Lines(0).ToString
                ' Label12 takes index 1. All rt94 indices read here are guaranteed to exist by the
                ' length check.
                Label12.Text = rt94.Lines(1).ToString
                Label17.Text = rt94.Lines(2).ToString
                Label11.Text = rt94.Lines(3).ToString
                Label19.Text = rt94.Lines(4).ToString
                Label7.Text = rt94.Lines(5).ToString
                Label21.Text = rt94.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt94.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 95: if RadioStream95.msf is absent, this block does nothing and the form is left as
        ' it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 95" Then
            If System.IO.File.Exists("Radio Stations/RadioStream95.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream95.msf", System.Text.Encoding.UTF8)
                Dim rt95 As New RichTextBox
                rt95.Text = streamText
                ' MsgBox blocks until it is closed, and then the handler exits. A short
                ' RadioStream95.msf changes neither labels nor browser.
                If rt95.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt95.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt95.Lines(0).ToString
                Label12.Text = rt95.Lines(1).ToString
                Label17.Text = rt95.Lines(2).ToString
                Label11.Text = rt95.Lines(3).ToString
                Label19.Text = rt95.Lines(4).ToString
                ' Index 5 of RadioStream95.msf goes to Label7, with the same pairing as all other
                ' slots.
                Label7.Text = rt95.Lines(5).ToString
                Label21.Text = rt95.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt95.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 96 reads RadioStream96.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 96" Then
            If System.IO.File.Exists("Radio Stations/RadioStream96.msf") Then
                ' ReadAllText reads all of RadioStream96.msf. Lines past index 8 are never used.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream96.msf", System.Text.Encoding.UTF8)
                Dim rt96 As New RichTextBox
                rt96.Text = streamText
                If rt96.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt96.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt96.Lines(0).ToString
                Label12.Text = rt96.Lines(1).ToString
                Label17.Text = rt96.Lines(2).ToString
                Label11.Text = rt96.Lines(3).ToString
                Label19.Text = rt96.Lines(4).ToString
                Label7.Text = rt96.Lines(5).ToString
                Label21.Text = rt96.Lines(6).ToString
                ' The ninth line of RadioStream96.msf is passed to Navigate as written, untrimmed.
                decoder.WebBrowser1.Navigate(rt96.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 97: this check still runs after an earlier slot has matched, reading the ninth line
        ' afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 97" Then
            ' For a ninth line naming 97, 96 tests fail before this block. The 41 tests after it
            ' still run unless this block exits.
            If System.IO.File.Exists("Radio Stations/RadioStream97.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream97.msf", System.Text.Encoding.UTF8)
                Dim rt97 As New RichTextBox
                rt97.Text = streamText
                If rt97.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is always replaced here on a successful load of slot 97.
                If rt97.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt97.Lines(0).ToString
                Label12.Text = rt97.Lines(1).ToString
                Label17.Text = rt97.Lines(2).ToString
                Label11.Text = rt97.Lines(3).ToString
                Label19.Text = rt97.Lines(4).ToString
                Label7.Text = rt97.Lines(5).ToString
                Label21.Text = rt97.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt97.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 98 reads RadioStream98.msf. "FavoriteStation7 == 098", or 98 followed by a space,
        ' does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 98" Then
            ' The two paths use different separators, but on Windows both name Radio
            ' Stations\RadioStream98.msf. Keep 98 in both literals.
            If System.IO.File.Exists("Radio Stations/RadioStream98.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream98.msf", System.Text.Encoding.UTF8)
                Dim rt98 As New RichTextBox
                rt98.Text = streamText
                If rt98.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt98.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt98.Lines(0).ToString
                Label12.Text = rt98.Lines(1).ToString
                Label17.Text = rt98.Lines(2).ToString
                Label11.Text = rt98.Lines(3).ToString
                Label19.Text = rt98.Lines(4).ToString
                Label7.Text = rt98.Lines(5).ToString
                Label21.Text = rt98.Lines(6).ToString
                ' Navigate returns once loading of RadioStream98.msf's address has begun, so Hide
                ' runs before the page has loaded.
                decoder.WebBrowser1.Navigate(rt98.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 99 reads RadioStream99.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 99".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 99" Then
            If System.IO.File.Exists("Radio Stations/RadioStream99.msf") Then
                ' Encoding.UTF8 replaces invalid bytes in RadioStream99.msf with U+FFFD rather
                ' than throwing.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream99.msf", System.Text.Encoding.UTF8)
                Dim rt99 As New RichTextBox
                rt99.Text = streamText
                ' MsgBox and Exit Sub are both inside this If. For slot 99, Exit Sub skips 39
                ' later tests, none of which could match.
                If rt99.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt99.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt99.Lines(0).ToString
                Label12.Text = rt99.Lines(1).ToString
                Label17.Text = rt99.Lines(2).ToString
                Label11.Text = rt99.Lines(3).ToString
                Label19.Text = rt99.Lines(4).ToString
                Label7.Text = rt99.Lines(5).ToString
                Label21.Text = rt99.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt99.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 100: if RadioStream100.msf is absent, this block does nothing and the form is left
        ' as it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 100" Then
            If System.IO.File.Exists("Radio Stations/RadioStream100.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream100.msf", System.Text.Encoding.UTF8)
                ' rt100 is never added to a form. It only splits RadioStream100.msf into lines for
                ' this block.
                Dim rt100 As New RichTextBox
                rt100.Text = streamText
                If rt100.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Each rt100.Lines access re-splits the text: ten times for a named first line and
                ' nine for an empty one.
                If rt100.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt100.Lines(0).ToString
                Label12.Text = rt100.Lines(1).ToString
                Label17.Text = rt100.Lines(2).ToString
                Label11.Text = rt100.Lines(3).ToString
                Label19.Text = rt100.Lines(4).ToString
                Label7.Text = rt100.Lines(5).ToString
                Label21.Text = rt100.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt100.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 101 reads RadioStream101.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 101" Then
            If System.IO.File.Exists("Radio Stations/RadioStream101.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream101.msf", System.Text.Encoding.UTF8)
                Dim rt101 As New RichTextBox
                ' RadioStream101.msf goes in as plain text through Text, so any RTF in it is not
                ' interpreted.
                rt101.Text = streamText
                If rt101.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt101.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt101.Lines(0).ToString
                Label12.Text = rt101.Lines(1).ToString
                Label17.Text = rt101.Lines(2).ToString
                Label11.Text = rt101.Lines(3).ToString
                Label19.Text = rt101.Lines(4).ToString
                Label7.Text = rt101.Lines(5).ToString
                Label21.Text = rt101.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt101.Lines(8).ToString)
                ' Runs only after a complete load of slot 101. An already hidden list is
                ' unaffected.
                Favorites.Hide()
            End If
        End If
        ' Slot 102: this check still runs after an earlier slot has matched, reading the ninth
        ' line afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 102" Then
            ' Exists returns False if RadioStream102.msf is a folder, and the slot is then skipped
            ' silently.
            If System.IO.File.Exists("Radio Stations/RadioStream102.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream102.msf", System.Text.Encoding.UTF8)
                Dim rt102 As New RichTextBox
                rt102.Text = streamText
                If rt102.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt102.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt102.Lines(0).ToString
                ' Index 1 goes to Label12. The length check ensures every rt102 index read here
                ' exists.
                Label12.Text = rt102.Lines(1).ToString
                Label17.Text = rt102.Lines(2).ToString
                Label11.Text = rt102.Lines(3).ToString
                Label19.Text = rt102.Lines(4).ToString
                Label7.Text = rt102.Lines(5).ToString
                Label21.Text = rt102.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt102.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 103 reads RadioStream103.msf. "FavoriteStation7 == 0103", or 103 followed by a
        ' space, does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 103" Then
            If System.IO.File.Exists("Radio Stations/RadioStream103.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream103.msf", System.Text.Encoding.UTF8)
                Dim rt103 As New RichTextBox
                rt103.Text = streamText
                ' The modal message holds the handler until it is closed, and then it exits. A
                ' short RadioStream103.msf leaves the form unchanged.
                If rt103.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt103.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt103.Lines(0).ToString
                Label12.Text = rt103.Lines(1).ToString
                Label17.Text = rt103.Lines(2).ToString
                Label11.Text = rt103.Lines(3).ToString
                Label19.Text = rt103.Lines(4).ToString
                ' Label7 takes index 5 of RadioStream103.msf, using the shared index-to-label
                ' pairing.
                Label7.Text = rt103.Lines(5).ToString
                Label21.Text = rt103.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt103.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 104 reads RadioStream104.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 104".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 104" Then
            If System.IO.File.Exists("Radio Stations/RadioStream104.msf") Then
                ' The whole of RadioStream104.msf is read, though nothing past index 8 is used.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream104.msf", System.Text.Encoding.UTF8)
                Dim rt104 As New RichTextBox
                rt104.Text = streamText
                If rt104.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt104.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt104.Lines(0).ToString
                Label12.Text = rt104.Lines(1).ToString
                Label17.Text = rt104.Lines(2).ToString
                Label11.Text = rt104.Lines(3).ToString
                Label19.Text = rt104.Lines(4).ToString
                Label7.Text = rt104.Lines(5).ToString
                Label21.Text = rt104.Lines(6).ToString
                ' Index 8 of RadioStream104.msf goes to Navigate with no trimming.
                decoder.WebBrowser1.Navigate(rt104.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 105: if RadioStream105.msf is absent, this block does nothing and the form is left
        ' as it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 105" Then
            ' A ninth line naming 105 fails 104 tests before this block. The 33 after it still run
            ' unless this block exits.
            If System.IO.File.Exists("Radio Stations/RadioStream105.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream105.msf", System.Text.Encoding.UTF8)
                Dim rt105 As New RichTextBox
                rt105.Text = streamText
                If rt105.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' This line replaces Label2 on every successful load of slot 105.
                If rt105.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt105.Lines(0).ToString
                Label12.Text = rt105.Lines(1).ToString
                Label17.Text = rt105.Lines(2).ToString
                Label11.Text = rt105.Lines(3).ToString
                Label19.Text = rt105.Lines(4).ToString
                Label7.Text = rt105.Lines(5).ToString
                Label21.Text = rt105.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt105.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 106 reads RadioStream106.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 106" Then
            ' "/" and "\" both resolve on Windows, so both literals name Radio
            ' Stations\RadioStream106.msf. Keep 106 in both.
            If System.IO.File.Exists("Radio Stations/RadioStream106.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream106.msf", System.Text.Encoding.UTF8)
                Dim rt106 As New RichTextBox
                rt106.Text = streamText
                If rt106.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt106.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt106.Lines(0).ToString
                Label12.Text = rt106.Lines(1).ToString
                Label17.Text = rt106.Lines(2).ToString
                Label11.Text = rt106.Lines(3).ToString
                Label19.Text = rt106.Lines(4).ToString
                Label7.Text = rt106.Lines(5).ToString
                Label21.Text = rt106.Lines(6).ToString
                ' Navigate starts loading RadioStream106.msf's address and returns before the page
                ' has arrived.
                decoder.WebBrowser1.Navigate(rt106.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 107: this check still runs after an earlier slot has matched, reading the ninth
        ' line afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 107" Then
            If System.IO.File.Exists("Radio Stations/RadioStream107.msf") Then
                ' Invalid UTF-8 in RadioStream107.msf is decoded as U+FFFD rather than raising an
                ' error.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream107.msf", System.Text.Encoding.UTF8)
                Dim rt107 As New RichTextBox
                rt107.Text = streamText
                ' Both MsgBox and Exit Sub are conditional. For slot 107, Exit Sub skips the 31
                ' later tests.
                If rt107.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt107.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt107.Lines(0).ToString
                Label12.Text = rt107.Lines(1).ToString
                Label17.Text = rt107.Lines(2).ToString
                Label11.Text = rt107.Lines(3).ToString
                Label19.Text = rt107.Lines(4).ToString
                Label7.Text = rt107.Lines(5).ToString
                Label21.Text = rt107.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt107.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 108 reads RadioStream108.msf. "FavoriteStation7 == 0108", or 108 followed by a
        ' space, does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 108" Then
            If System.IO.File.Exists("Radio Stations/RadioStream108.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream108.msf", System.Text.Encoding.UTF8)
                ' rt108 is hidden and local. It exists only to split RadioStream108.msf into
                ' lines.
                Dim rt108 As New RichTextBox
                rt108.Text = streamText
                If rt108.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Every rt108.Lines access builds a new array: ten in a load with a named first
                ' line and nine without.
                If rt108.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt108.Lines(0).ToString
                Label12.Text = rt108.Lines(1).ToString
                Label17.Text = rt108.Lines(2).ToString
                Label11.Text = rt108.Lines(3).ToString
                Label19.Text = rt108.Lines(4).ToString
                Label7.Text = rt108.Lines(5).ToString
                Label21.Text = rt108.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt108.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 109 reads RadioStream109.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 109".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 109" Then
            If System.IO.File.Exists("Radio Stations/RadioStream109.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream109.msf", System.Text.Encoding.UTF8)
                Dim rt109 As New RichTextBox
                ' Assigning Text keeps RadioStream109.msf as plain characters, and RTF is not
                ' parsed.
                rt109.Text = streamText
                If rt109.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt109.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt109.Lines(0).ToString
                Label12.Text = rt109.Lines(1).ToString
                Label17.Text = rt109.Lines(2).ToString
                Label11.Text = rt109.Lines(3).ToString
                Label19.Text = rt109.Lines(4).ToString
                Label7.Text = rt109.Lines(5).ToString
                Label21.Text = rt109.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt109.Lines(8).ToString)
                ' Reached only after a full load of slot 109. If the list is already hidden,
                ' nothing changes.
                Favorites.Hide()
            End If
        End If
        ' Slot 110: if RadioStream110.msf is absent, this block does nothing and the form is left
        ' as it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 110" Then
            ' A directory named RadioStream110.msf makes Exists False, so the slot is skipped with
            ' no message.
            If System.IO.File.Exists("Radio Stations/RadioStream110.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream110.msf", System.Text.Encoding.UTF8)
                Dim rt110 As New RichTextBox
                rt110.Text = streamText
                If rt110.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt110.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt110.Lines(0).ToString
                ' Label12 gets index 1. Every rt110 index read here exists, because the length
                ' check has passed.
                Label12.Text = rt110.Lines(1).ToString
                Label17.Text = rt110.Lines(2).ToString
                Label11.Text = rt110.Lines(3).ToString
                Label19.Text = rt110.Lines(4).ToString
                Label7.Text = rt110.Lines(5).ToString
                Label21.Text = rt110.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt110.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 111 reads RadioStream111.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 111" Then
            If System.IO.File.Exists("Radio Stations/RadioStream111.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream111.msf", System.Text.Encoding.UTF8)
                Dim rt111 As New RichTextBox
                rt111.Text = streamText
                ' The handler waits on MsgBox, then exits. A short RadioStream111.msf leaves the
                ' labels and browser as they were.
                If rt111.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt111.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt111.Lines(0).ToString
                Label12.Text = rt111.Lines(1).ToString
                Label17.Text = rt111.Lines(2).ToString
                Label11.Text = rt111.Lines(3).ToString
                Label19.Text = rt111.Lines(4).ToString
                ' Index 5 of RadioStream111.msf goes to Label7, following the pairing that every
                ' block shares.
                Label7.Text = rt111.Lines(5).ToString
                Label21.Text = rt111.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt111.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 112: this check still runs after an earlier slot has matched, reading the ninth
        ' line afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 112" Then
            If System.IO.File.Exists("Radio Stations/RadioStream112.msf") Then
                ' RadioStream112.msf is read in full. Lines after index 8 are split and dropped.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream112.msf", System.Text.Encoding.UTF8)
                Dim rt112 As New RichTextBox
                rt112.Text = streamText
                If rt112.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt112.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt112.Lines(0).ToString
                Label12.Text = rt112.Lines(1).ToString
                Label17.Text = rt112.Lines(2).ToString
                Label11.Text = rt112.Lines(3).ToString
                Label19.Text = rt112.Lines(4).ToString
                Label7.Text = rt112.Lines(5).ToString
                Label21.Text = rt112.Lines(6).ToString
                ' The ninth line of RadioStream112.msf goes to Navigate exactly as stored.
                decoder.WebBrowser1.Navigate(rt112.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 113 reads RadioStream113.msf. "FavoriteStation7 == 0113", or 113 followed by a
        ' space, does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 113" Then
            ' For a ninth line naming 113, 112 tests fail before this block. The 25 after it still
            ' run unless this block exits.
            If System.IO.File.Exists("Radio Stations/RadioStream113.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream113.msf", System.Text.Encoding.UTF8)
                Dim rt113 As New RichTextBox
                rt113.Text = streamText
                If rt113.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' A successful load of slot 113 always replaces Label2 here.
                If rt113.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt113.Lines(0).ToString
                Label12.Text = rt113.Lines(1).ToString
                Label17.Text = rt113.Lines(2).ToString
                Label11.Text = rt113.Lines(3).ToString
                Label19.Text = rt113.Lines(4).ToString
                Label7.Text = rt113.Lines(5).ToString
                Label21.Text = rt113.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt113.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 114 reads RadioStream114.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 114".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 114" Then
            ' Exists uses "/" and ReadAllText uses "\". On Windows both reach Radio
            ' Stations\RadioStream114.msf, and 114 must match in both.
            If System.IO.File.Exists("Radio Stations/RadioStream114.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream114.msf", System.Text.Encoding.UTF8)
                Dim rt114 As New RichTextBox
                rt114.Text = streamText
                If rt114.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt114.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt114.Lines(0).ToString
                Label12.Text = rt114.Lines(1).ToString
                Label17.Text = rt114.Lines(2).ToString
                Label11.Text = rt114.Lines(3).ToString
                Label19.Text = rt114.Lines(4).ToString
                Label7.Text = rt114.Lines(5).ToString
                Label21.Text = rt114.Lines(6).ToString
                ' Navigate starts loading the address from RadioStream114.msf and returns
                ' immediately.
                decoder.WebBrowser1.Navigate(rt114.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 115: if RadioStream115.msf is absent, this block does nothing and the form is left
        ' as it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 115" Then
            If System.IO.File.Exists("Radio Stations/RadioStream115.msf") Then
                ' Invalid UTF-8 bytes in RadioStream115.msf become U+FFFD, and the read does not
                ' fail.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream115.msf", System.Text.Encoding.UTF8)
                Dim rt115 As New RichTextBox
                rt115.Text = streamText
                ' MsgBox and Exit Sub share this condition. For slot 115, exiting skips 23 later
                ' tests that could not match.
                If rt115.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt115.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt115.Lines(0).ToString
                Label12.Text = rt115.Lines(1).ToString
                Label17.Text = rt115.Lines(2).ToString
                Label11.Text = rt115.Lines(3).ToString
                Label19.Text = rt115.Lines(4).ToString
                Label7.Text = rt115.Lines(5).ToString
                Label21.Text = rt115.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt115.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 116 reads RadioStream116.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 116" Then
            If System.IO.File.Exists("Radio Stations/RadioStream116.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream116.msf", System.Text.Encoding.UTF8)
                ' rt116 is never shown. It only splits RadioStream116.msf into lines until End If.
                Dim rt116 As New RichTextBox
                rt116.Text = streamText
                If rt116.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Each rt116.Lines read re-splits the text, ten times with a named first line and
                ' nine with an empty one.
                If rt116.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt116.Lines(0).ToString
                Label12.Text = rt116.Lines(1).ToString
                Label17.Text = rt116.Lines(2).ToString
                Label11.Text = rt116.Lines(3).ToString
                Label19.Text = rt116.Lines(4).ToString
                Label7.Text = rt116.Lines(5).ToString
                Label21.Text = rt116.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt116.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 117: this check still runs after an earlier slot has matched, reading the ninth
        ' line afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 117" Then
            If System.IO.File.Exists("Radio Stations/RadioStream117.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream117.msf", System.Text.Encoding.UTF8)
                Dim rt117 As New RichTextBox
                ' Text treats RadioStream117.msf as plain characters, so RTF codes are kept
                ' literally.
                rt117.Text = streamText
                If rt117.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt117.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt117.Lines(0).ToString
                Label12.Text = rt117.Lines(1).ToString
                Label17.Text = rt117.Lines(2).ToString
                Label11.Text = rt117.Lines(3).ToString
                Label19.Text = rt117.Lines(4).ToString
                Label7.Text = rt117.Lines(5).ToString
                Label21.Text = rt117.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt117.Lines(8).ToString)
                ' Runs only after a complete load of slot 117. An already hidden list stays
                ' hidden.
                Favorites.Hide()
            End If
        End If
        ' Slot 118 reads RadioStream118.msf. "FavoriteStation7 == 0118", or 118 followed by a
        ' space, does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 118" Then
            ' If RadioStream118.msf is a directory, Exists is False and the slot loads nothing,
            ' with no message.
            If System.IO.File.Exists("Radio Stations/RadioStream118.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream118.msf", System.Text.Encoding.UTF8)
                Dim rt118 As New RichTextBox
                rt118.Text = streamText
                If rt118.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt118.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt118.Lines(0).ToString
                ' Index 1 goes to Label12. The length check guarantees the rt118 indices used
                ' here.
                Label12.Text = rt118.Lines(1).ToString
                Label17.Text = rt118.Lines(2).ToString
                Label11.Text = rt118.Lines(3).ToString
                Label19.Text = rt118.Lines(4).ToString
                Label7.Text = rt118.Lines(5).ToString
                Label21.Text = rt118.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt118.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 119 reads RadioStream119.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 119".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 119" Then
            If System.IO.File.Exists("Radio Stations/RadioStream119.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream119.msf", System.Text.Encoding.UTF8)
                Dim rt119 As New RichTextBox
                rt119.Text = streamText
                ' MsgBox waits for the user, and then the handler ends. A short RadioStream119.msf
                ' changes nothing on the form.
                If rt119.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt119.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt119.Lines(0).ToString
                Label12.Text = rt119.Lines(1).ToString
                Label17.Text = rt119.Lines(2).ToString
                Label11.Text = rt119.Lines(3).ToString
                Label19.Text = rt119.Lines(4).ToString
                ' Label7 takes index 5 of RadioStream119.msf, following the same pairing as every
                ' slot.
                Label7.Text = rt119.Lines(5).ToString
                Label21.Text = rt119.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt119.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 120: if RadioStream120.msf is absent, this block does nothing and the form is left
        ' as it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 120" Then
            If System.IO.File.Exists("Radio Stations/RadioStream120.msf") Then
                ' All of RadioStream120.msf is read, including any lines past index 8 that are
                ' never used.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream120.msf", System.Text.Encoding.UTF8)
                Dim rt120 As New RichTextBox
                rt120.Text = streamText
                If rt120.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt120.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt120.Lines(0).ToString
                Label12.Text = rt120.Lines(1).ToString
                Label17.Text = rt120.Lines(2).ToString
                Label11.Text = rt120.Lines(3).ToString
                Label19.Text = rt120.Lines(4).ToString
                Label7.Text = rt120.Lines(5).ToString
                Label21.Text = rt120.Lines(6).ToString
                ' Index 8 of RadioStream120.msf reaches Navigate untrimmed.
                decoder.WebBrowser1.Navigate(rt120.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 121 reads RadioStream121.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 121" Then
            ' A ninth line naming 121 fails 120 tests before this block. The 17 after it still run
            ' unless this block exits.
            If System.IO.File.Exists("Radio Stations/RadioStream121.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream121.msf", System.Text.Encoding.UTF8)
                Dim rt121 As New RichTextBox
                rt121.Text = streamText
                If rt121.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is replaced here on every successful load of slot 121.
                If rt121.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt121.Lines(0).ToString
                Label12.Text = rt121.Lines(1).ToString
                Label17.Text = rt121.Lines(2).ToString
                Label11.Text = rt121.Lines(3).ToString
                Label19.Text = rt121.Lines(4).ToString
                Label7.Text = rt121.Lines(5).ToString
                Label21.Text = rt121.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt121.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 122: this check still runs after an earlier slot has matched, reading the ninth
        ' line afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 122" Then
            ' Different separators, the same file: on Windows both literals name Radio
            ' Stations\RadioStream122.msf. Keep 122 in both.
            If System.IO.File.Exists("Radio Stations/RadioStream122.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream122.msf", System.Text.Encoding.UTF8)
                Dim rt122 As New RichTextBox
                rt122.Text = streamText
                If rt122.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt122.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt122.Lines(0).ToString
                Label12.Text = rt122.Lines(1).ToString
                Label17.Text = rt122.Lines(2).ToString
                Label11.Text = rt122.Lines(3).ToString
                Label19.Text = rt122.Lines(4).ToString
                Label7.Text = rt122.Lines(5).ToString
                Label21.Text = rt122.Lines(6).ToString
                ' Navigate only starts loading RadioStream122.msf's address, and Hide follows
                ' before the page arrives.
                decoder.WebBrowser1.Navigate(rt122.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 123 reads RadioStream123.msf. "FavoriteStation7 == 0123", or 123 followed by a
        ' space, does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 123" Then
            If System.IO.File.Exists("Radio Stations/RadioStream123.msf") Then
                ' Encoding.UTF8 decodes invalid bytes in RadioStream123.msf as U+FFFD rather than
                ' throwing.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream123.msf", System.Text.Encoding.UTF8)
                Dim rt123 As New RichTextBox
                rt123.Text = streamText
                ' Both statements after Then are conditional. For slot 123, Exit Sub skips the 15
                ' later tests.
                If rt123.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt123.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt123.Lines(0).ToString
                Label12.Text = rt123.Lines(1).ToString
                Label17.Text = rt123.Lines(2).ToString
                Label11.Text = rt123.Lines(3).ToString
                Label19.Text = rt123.Lines(4).ToString
                Label7.Text = rt123.Lines(5).ToString
                Label21.Text = rt123.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt123.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 124 reads RadioStream124.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 124".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 124" Then
            If System.IO.File.Exists("Radio Stations/RadioStream124.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream124.msf", System.Text.Encoding.UTF8)
                ' rt124 is local and never displayed. It only splits RadioStream124.msf into
                ' lines.
                Dim rt124 As New RichTextBox
                rt124.Text = streamText
                If rt124.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Every rt124.Lines access builds a new array: ten for a named first line and nine
                ' for an empty one.
                If rt124.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt124.Lines(0).ToString
                Label12.Text = rt124.Lines(1).ToString
                Label17.Text = rt124.Lines(2).ToString
                Label11.Text = rt124.Lines(3).ToString
                Label19.Text = rt124.Lines(4).ToString
                Label7.Text = rt124.Lines(5).ToString
                Label21.Text = rt124.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt124.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 125: if RadioStream125.msf is absent, this block does nothing and the form is left
        ' as it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 125" Then
            If System.IO.File.Exists("Radio Stations/RadioStream125.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream125.msf", System.Text.Encoding.UTF8)
                Dim rt125 As New RichTextBox
                ' RadioStream125.msf is assigned as plain text through Text, and RTF markup is not
                ' interpreted.
                rt125.Text = streamText
                If rt125.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt125.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt125.Lines(0).ToString
                Label12.Text = rt125.Lines(1).ToString
                Label17.Text = rt125.Lines(2).ToString
                Label11.Text = rt125.Lines(3).ToString
                Label19.Text = rt125.Lines(4).ToString
                Label7.Text = rt125.Lines(5).ToString
                Label21.Text = rt125.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt125.Lines(8).ToString)
                ' Reached only after a full load of slot 125. An already hidden list is
                ' unaffected.
                Favorites.Hide()
            End If
        End If
        ' Slot 126 reads RadioStream126.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 126" Then
            ' A folder named RadioStream126.msf makes Exists return False, so the slot is skipped
            ' silently.
            If System.IO.File.Exists("Radio Stations/RadioStream126.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream126.msf", System.Text.Encoding.UTF8)
                Dim rt126 As New RichTextBox
                rt126.Text = streamText
                If rt126.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt126.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt126.Lines(0).ToString
                ' Label12 takes index 1. The rt126 indices read here all exist once the length
                ' check has passed.
                Label12.Text = rt126.Lines(1).ToString
                Label17.Text = rt126.Lines(2).ToString
                Label11.Text = rt126.Lines(3).ToString
                Label19.Text = rt126.Lines(4).ToString
                Label7.Text = rt126.Lines(5).ToString
                Label21.Text = rt126.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt126.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 127: this check still runs after an earlier slot has matched, reading the ninth
        ' line afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 127" Then
            If System.IO.File.Exists("Radio Stations/RadioStream127.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream127.msf", System.Text.Encoding.UTF8)
                Dim rt127 As New RichTextBox
                rt127.Text = streamText
                ' The modal message blocks until it is closed, then Exit Sub ends the handler. A
                ' short RadioStream127.msf leaves the form unchanged.
                If rt127.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt127.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt127.Lines(0).ToString
                Label12.Text = rt127.Lines(1).ToString
                Label17.Text = rt127.Lines(2).ToString
                Label11.Text = rt127.Lines(3).ToString
                Label19.Text = rt127.Lines(4).ToString
                ' Index 5 of RadioStream127.msf goes to Label7, following the shared pairing.
                Label7.Text = rt127.Lines(5).ToString
                Label21.Text = rt127.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt127.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 128 reads RadioStream128.msf. "FavoriteStation7 == 0128", or 128 followed by a
        ' space, does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 128" Then
            If System.IO.File.Exists("Radio Stations/RadioStream128.msf") Then
                ' RadioStream128.msf is read whole. Only its first nine lines are used.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream128.msf", System.Text.Encoding.UTF8)
                Dim rt128 As New RichTextBox
                rt128.Text = streamText
                If rt128.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt128.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt128.Lines(0).ToString
                Label12.Text = rt128.Lines(1).ToString
                Label17.Text = rt128.Lines(2).ToString
                Label11.Text = rt128.Lines(3).ToString
                Label19.Text = rt128.Lines(4).ToString
                Label7.Text = rt128.Lines(5).ToString
                Label21.Text = rt128.Lines(6).ToString
                ' The ninth line of RadioStream128.msf is passed to Navigate as written,
                ' untrimmed.
                decoder.WebBrowser1.Navigate(rt128.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 129 reads RadioStream129.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 129".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 129" Then
            ' A ninth line naming 129 fails 128 tests before this block. The 9 after it still run
            ' unless this block exits.
            If System.IO.File.Exists("Radio Stations/RadioStream129.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream129.msf", System.Text.Encoding.UTF8)
                Dim rt129 As New RichTextBox
                rt129.Text = streamText
                If rt129.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' This line always replaces Label2 on a successful load of slot 129.
                If rt129.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt129.Lines(0).ToString
                Label12.Text = rt129.Lines(1).ToString
                Label17.Text = rt129.Lines(2).ToString
                Label11.Text = rt129.Lines(3).ToString
                Label19.Text = rt129.Lines(4).ToString
                Label7.Text = rt129.Lines(5).ToString
                Label21.Text = rt129.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt129.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 130: if RadioStream130.msf is absent, this block does nothing and the form is left
        ' as it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 130" Then
            ' "/" and "\" both resolve on Windows, so both literals name Radio
            ' Stations\RadioStream130.msf. Keep 130 in both.
            If System.IO.File.Exists("Radio Stations/RadioStream130.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream130.msf", System.Text.Encoding.UTF8)
                Dim rt130 As New RichTextBox
                rt130.Text = streamText
                If rt130.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt130.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt130.Lines(0).ToString
                Label12.Text = rt130.Lines(1).ToString
                Label17.Text = rt130.Lines(2).ToString
                Label11.Text = rt130.Lines(3).ToString
                Label19.Text = rt130.Lines(4).ToString
                Label7.Text = rt130.Lines(5).ToString
                Label21.Text = rt130.Lines(6).ToString
                ' Navigate starts loading RadioStream130.msf's address and returns before the page
                ' loads.
                decoder.WebBrowser1.Navigate(rt130.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 131 reads RadioStream131.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 131" Then
            If System.IO.File.Exists("Radio Stations/RadioStream131.msf") Then
                ' Invalid UTF-8 in RadioStream131.msf becomes U+FFFD rather than an error.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream131.msf", System.Text.Encoding.UTF8)
                Dim rt131 As New RichTextBox
                rt131.Text = streamText
                ' MsgBox and Exit Sub are both conditional. For slot 131, Exit Sub skips the 7
                ' remaining tests.
                If rt131.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt131.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt131.Lines(0).ToString
                Label12.Text = rt131.Lines(1).ToString
                Label17.Text = rt131.Lines(2).ToString
                Label11.Text = rt131.Lines(3).ToString
                Label19.Text = rt131.Lines(4).ToString
                Label7.Text = rt131.Lines(5).ToString
                Label21.Text = rt131.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt131.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 132: this check still runs after an earlier slot has matched, reading the ninth
        ' line afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 132" Then
            If System.IO.File.Exists("Radio Stations/RadioStream132.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream132.msf", System.Text.Encoding.UTF8)
                ' rt132 is never placed on a form. It only splits RadioStream132.msf into lines.
                Dim rt132 As New RichTextBox
                rt132.Text = streamText
                If rt132.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Each rt132.Lines read re-splits the text, ten times with a named first line and
                ' nine with an empty one.
                If rt132.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt132.Lines(0).ToString
                Label12.Text = rt132.Lines(1).ToString
                Label17.Text = rt132.Lines(2).ToString
                Label11.Text = rt132.Lines(3).ToString
                Label19.Text = rt132.Lines(4).ToString
                Label7.Text = rt132.Lines(5).ToString
                Label21.Text = rt132.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt132.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 133 reads RadioStream133.msf. "FavoriteStation7 == 0133", or 133 followed by a
        ' space, does not select this file.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 133" Then
            If System.IO.File.Exists("Radio Stations/RadioStream133.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream133.msf", System.Text.Encoding.UTF8)
                Dim rt133 As New RichTextBox
                ' Text treats RadioStream133.msf as plain characters, so RTF is not parsed.
                rt133.Text = streamText
                If rt133.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt133.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt133.Lines(0).ToString
                Label12.Text = rt133.Lines(1).ToString
                Label17.Text = rt133.Lines(2).ToString
                Label11.Text = rt133.Lines(3).ToString
                Label19.Text = rt133.Lines(4).ToString
                Label7.Text = rt133.Lines(5).ToString
                Label21.Text = rt133.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt133.Lines(8).ToString)
                ' Runs only after a complete load of slot 133. Hiding an already hidden list
                ' changes nothing.
                Favorites.Hide()
            End If
        End If
        ' Slot 134 reads RadioStream134.msf, and only when the ninth line is exactly
        ' "FavoriteStation7 == 134".
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 134" Then
            ' Exists is False when RadioStream134.msf is a directory, and the slot is then skipped
            ' without a message.
            If System.IO.File.Exists("Radio Stations/RadioStream134.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream134.msf", System.Text.Encoding.UTF8)
                Dim rt134 As New RichTextBox
                rt134.Text = streamText
                If rt134.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt134.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt134.Lines(0).ToString
                ' Index 1 goes to Label12. The length check guarantees every rt134 index used in
                ' this block.
                Label12.Text = rt134.Lines(1).ToString
                Label17.Text = rt134.Lines(2).ToString
                Label11.Text = rt134.Lines(3).ToString
                Label19.Text = rt134.Lines(4).ToString
                Label7.Text = rt134.Lines(5).ToString
                Label21.Text = rt134.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt134.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 135: if RadioStream135.msf is absent, this block does nothing and the form is left
        ' as it was before the click.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 135" Then
            If System.IO.File.Exists("Radio Stations/RadioStream135.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream135.msf", System.Text.Encoding.UTF8)
                Dim rt135 As New RichTextBox
                rt135.Text = streamText
                ' MsgBox holds the handler until it is closed, and then it exits. A short
                ' RadioStream135.msf changes neither labels nor browser.
                If rt135.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt135.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt135.Lines(0).ToString
                Label12.Text = rt135.Lines(1).ToString
                Label17.Text = rt135.Lines(2).ToString
                Label11.Text = rt135.Lines(3).ToString
                Label19.Text = rt135.Lines(4).ToString
                ' Label7 takes index 5 of RadioStream135.msf, with the same pairing as every other
                ' slot.
                Label7.Text = rt135.Lines(5).ToString
                Label21.Text = rt135.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt135.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 136 reads RadioStream136.msf with the same nine-line layout as slot 1, so a shorter
        ' file is refused with a message before the label updates.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 136" Then
            If System.IO.File.Exists("Radio Stations/RadioStream136.msf") Then
                ' All of RadioStream136.msf is read, though lines beyond index 8 are never used.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream136.msf", System.Text.Encoding.UTF8)
                Dim rt136 As New RichTextBox
                rt136.Text = streamText
                If rt136.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt136.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt136.Lines(0).ToString
                Label12.Text = rt136.Lines(1).ToString
                Label17.Text = rt136.Lines(2).ToString
                Label11.Text = rt136.Lines(3).ToString
                Label19.Text = rt136.Lines(4).ToString
                Label7.Text = rt136.Lines(5).ToString
                Label21.Text = rt136.Lines(6).ToString
                ' Index 8 of RadioStream136.msf goes to Navigate exactly as written.
                decoder.WebBrowser1.Navigate(rt136.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 137: this check still runs after an earlier slot has matched, reading the ninth
        ' line afresh.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 137" Then
            ' A ninth line naming 137 fails 136 tests before this block. The single test for slot
            ' 138 still runs after it unless this block exits.
            If System.IO.File.Exists("Radio Stations/RadioStream137.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream137.msf", System.Text.Encoding.UTF8)
                Dim rt137 As New RichTextBox
                rt137.Text = streamText
                If rt137.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is replaced here on every successful load of slot 137.
                If rt137.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt137.Lines(0).ToString
                Label12.Text = rt137.Lines(1).ToString
                Label17.Text = rt137.Lines(2).ToString
                Label11.Text = rt137.Lines(3).ToString
                Label19.Text = rt137.Lines(4).ToString
                Label7.Text = rt137.Lines(5).ToString
                Label21.Text = rt137.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rt137.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 138 is the last one. A ninth line naming 139 or higher fails every check and loads
        ' nothing, although Button20 has already been clicked at the top.
        If RichTextBox1.Lines(8).ToString = "FavoriteStation7 == 138" Then
            ' Exists writes "/" and ReadAllText writes "\", and on Windows both name Radio
            ' Stations\RadioStream138.msf. A new slot added after this one needs its own number in
            ' both literals, just as 138 appears in both here.
            If System.IO.File.Exists("Radio Stations/RadioStream138.msf") Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream138.msf", System.Text.Encoding.UTF8)
                Dim rt138 As New RichTextBox
                rt138.Text = streamText
                If rt138.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rt138.Lines(0).ToString = "" Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rt138.Lines(0).ToString
                Label12.Text = rt138.Lines(1).ToString
                Label17.Text = rt138.Lines(2).ToString
                Label11.Text = rt138.Lines(3).ToString
                Label19.Text = rt138.Lines(4).ToString
                Label7.Text = rt138.Lines(5).ToString
                Label21.Text = rt138.Lines(6).ToString
                ' Navigate starts loading the address from RadioStream138.msf and returns at once.
                ' Hide then runs and the handler ends, with no slot tests left after this block.
                decoder.WebBrowser1.Navigate(rt138.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
    End Sub
End Class
