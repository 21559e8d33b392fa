Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Click handler for Button16. It reads the favorite-slot line from RichTextBox1. For a value
    ''' from 1 to 138, it loads "Radio Stations\RadioStreamN.msf" into the labels, points
    ''' decoder.WebBrowser1 at the stream address stored in that file, and hides Favorites. Any
    ''' other value, or a missing file, leaves the labels, the browser and Favorites untouched,
    ''' apart from whatever Button20's handler changed. Nothing here catches exceptions. A
    ''' RichTextBox1 with fewer than seven lines, or a station file that cannot be read, ends the
    ''' handler with an unhandled exception.
    ''' </summary>
    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click
        ' PerformClick raises Button20's Click synchronously, so that handler finishes before
        ' RichTextBox1 is read below. If it rewrites RichTextBox1, the tests see the new text.
        ' Moving this call below the tests would change which slot value is read. The event is
        ' raised only when Button20 can be selected, so a disabled or hidden Button20 is skipped
        ' without any message.
        Button20.PerformClick()
        ' Lines(6) is the seventh line, because the index is zero-based. If RichTextBox1 holds
        ' fewer than seven lines, this index throws after Button20 has run and before any label
        ' changes. The test is whole-line equality with the exact spacing around "==", so
        ' "FavoriteStation5==1" or a line with trailing spaces matches none of the 138 tests.
        ' These are separate Ifs, not ElseIf, so all 138 comparisons run on every click. A line
        ' holds one value, so at most one block body executes. Example: a line reading
        ' "FavoriteStation5 == 1" opens RadioStream1.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 1" Then
            ' The relative path resolves against the process's current directory, which need not
            ' be the folder the program was started from. File.Exists returns False instead of
            ' throwing for an invalid path or a file the user cannot access. Those cases therefore
            ' behave like a missing file: nothing loads and Favorites stays visible. A True result
            ' does not guarantee the read below succeeds, because the file can be removed or
            ' locked in between.
            If IO.File.Exists("Radio Stations/RadioStream1.msf") Then
                ' The whole file is read at once as UTF-8 text. No format check is made beyond the
                ' line counts the indexing below needs.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream1.msf", System.Text.Encoding.UTF8)
                ' This RichTextBox exists only to split the file text into Lines. It is never
                ' shown or added to a form.
                Dim rtb3 As New RichTextBox
                ' Setting Text hands the whole file to this control. Lines then splits it at its
                ' line breaks, so a file saved with Windows line endings and one saved with Unix
                ' line endings give the same index layout. Each read of rtb3.Lines builds the
                ' array again from the current text.
                rtb3.Text = stream
                ' File layout: index 0 is the title, indexes 1 to 6 fill six labels, index 7 is
                ' not read here, and index 8 is the stream address. A blank first line shows the
                ' fixed fallback text instead. A completely empty file yields zero lines, so
                ' the check below refuses it before the fallback can apply.
                If rtb3.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb3.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb3.Lines(0).ToString
                ' The labels are filled one at a time. The check above means this never stops
                ' part-way and leaves a mix of old and new station details on screen. Navigation
                ' and hiding come after all labels. Example: a five-line file changes no label;
                ' it only shows the message "Invalid stream file".
                Label12.Text = rtb3.Lines(1).ToString
                ' The file order does not follow the label numbers. Index 1 goes to Label12, 2 to
                ' Label17, 3 to Label11, 4 to Label19, 5 to Label7 and 6 to Label21. A change to
                ' which label shows which line has to keep this mapping in all 138 blocks.
                Label17.Text = rtb3.Lines(2).ToString
                ' Each assignment replaces the label text outright. Example: an empty fourth file
                ' line, index 3, clears Label11 instead of keeping its earlier value.
                Label11.Text = rtb3.Lines(3).ToString
                Label19.Text = rtb3.Lines(4).ToString
                Label7.Text = rtb3.Lines(5).ToString
                ' Label21 takes index 6, the last detail line. After this, every label shows the
                ' new file, which is why the length check sits before the first assignment and not
                ' just before index 8.
                Label21.Text = rtb3.Lines(6).ToString
                ' Index 8 is the ninth line, so the file needs at least nine lines even though
                ' index 7 is skipped. The address is used exactly as stored, with no trimming or
                ' check.
                ' Navigate starts an asynchronous load and returns at once. The next line
                ' therefore runs without waiting, and a stream that fails to load is not noticed
                ' here.
                decoder.WebBrowser1.Navigate(rtb3.Lines(8).ToString)
                ' Hide, not Close, so the Favorites form keeps its state for the next time it is
                ' shown. This runs only after every label and the navigation call have succeeded.
                Favorites.Hide()
            End If
        End If

        ' Slot value 2 opens RadioStream2.msf. The steps inside repeat the slot 1 block line for
        ' line, so a change to the file layout has to be made in all 138 blocks.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 2" Then
            ' The existence test uses a forward slash and the read below uses a backslash. Windows
            ' accepts both as separators, so both calls name the same RadioStream2.msf.
            If IO.File.Exists("Radio Stations/RadioStream2.msf") Then
                ' Encoding.UTF8 decodes invalid byte sequences as replacement characters rather
                ' than throwing. A file saved in another code page therefore loads with garbled
                ' characters in the labels instead of failing.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream2.msf", System.Text.Encoding.UTF8)
                ' A new RichTextBox is built on every matching click. It is local to this If block
                ' and goes out of scope when the block ends.
                Dim rtb19 As New RichTextBox
                rtb19.Text = stream
                ' Exit Sub leaves the whole handler, not just this block, so the remaining tests
                ' are skipped. That changes nothing, because RichTextBox1.Lines(6) can equal only
                ' one of the 138 strings. MsgBox is modal, so the exit happens after the user
                ' closes the message.
                If rtb19.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Label2 is the only label with a fallback. The six detail labels take whatever
                ' their lines hold, including empty text.
                If rtb19.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb19.Lines(0).ToString
                Label12.Text = rtb19.Lines(1).ToString
                Label17.Text = rtb19.Lines(2).ToString
                Label11.Text = rtb19.Lines(3).ToString
                Label19.Text = rtb19.Lines(4).ToString
                Label7.Text = rtb19.Lines(5).ToString
                Label21.Text = rtb19.Lines(6).ToString
                ' Example: in a nine-line RadioStream2.msf, the eighth line (index 7) only counts
                ' toward the minimum, and the ninth line is the only one that reaches the browser.
                decoder.WebBrowser1.Navigate(rtb19.Lines(8).ToString)
                ' Favorites is hidden only on this success path. The short-file exit above returns
                ' before reaching it.
                Favorites.Hide()
            End If
        End If

        ' Only "FavoriteStation5 == 3" reaches this block, which reads RadioStream3.msf with the
        ' same nine-line layout.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 3" Then
            If IO.File.Exists("Radio Stations/RadioStream3.msf") Then
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream3.msf", System.Text.Encoding.UTF8)
                Dim rtb21 As New RichTextBox
                ' Blank lines inside the file still take up their own index. Example: an empty
                ' second line makes index 1 empty, and the lines after it keep their positions.
                rtb21.Text = stream
                ' Example: a RadioStream3.msf with exactly nine lines passes, because Length is 9.
                ' With eight lines, Length is 8, the message appears, and the handler ends before
                ' Label2 is touched.
                If rtb21.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb21.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb21.Lines(0).ToString
                Label12.Text = rtb21.Lines(1).ToString
                Label17.Text = rtb21.Lines(2).ToString
                Label11.Text = rtb21.Lines(3).ToString
                Label19.Text = rtb21.Lines(4).ToString
                Label7.Text = rtb21.Lines(5).ToString
                Label21.Text = rtb21.Lines(6).ToString
                ' Only index 8 reaches the browser. A tenth or later line is read by nothing here,
                ' so extra trailing lines in the file do not affect the result.
                decoder.WebBrowser1.Navigate(rtb21.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 4, a missing RadioStream4.msf leaves the labels and browser as they were and
        ' Favorites still shown.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 4" Then
            If IO.File.Exists("Radio Stations/RadioStream4.msf") Then
                ' If the file vanishes or becomes locked after the Exists test, ReadAllText raises
                ' FileNotFoundException or IOException. That exception leaves this handler
                ' uncaught, with no label changed.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream4.msf", System.Text.Encoding.UTF8)
                Dim rtb23 As New RichTextBox
                rtb23.Text = stream
                If rtb23.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Worked case: a first line "Morning Mix" puts "Morning Mix" in Label2, and an
                ' empty first line puts the fixed fallback text there.
                If rtb23.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb23.Lines(0).ToString
                Label12.Text = rtb23.Lines(1).ToString
                Label17.Text = rtb23.Lines(2).ToString
                Label11.Text = rtb23.Lines(3).ToString
                Label19.Text = rtb23.Lines(4).ToString
                Label7.Text = rtb23.Lines(5).ToString
                Label21.Text = rtb23.Lines(6).ToString
                ' Navigate acts on the browser that belongs to decoder, not to this form. The
                ' labels therefore show what the file says, not what the browser later reports.
                decoder.WebBrowser1.Navigate(rtb23.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' If RadioStream5.msf has fewer than nine lines, this block exits at a point where no
        ' labels already show its details.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 5" Then
            If IO.File.Exists("Radio Stations/RadioStream5.msf") Then
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream5.msf", System.Text.Encoding.UTF8)
                Dim rtb25 As New RichTextBox
                ' rtb25 exists only inside this If. It becomes unreachable when the block ends,
                ' and the next click builds a new one.
                rtb25.Text = stream
                ' Example: a four-line RadioStream5.msf gives Length 4, which is below 9, so only
                ' the message appears.
                If rtb25.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb25.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb25.Lines(0).ToString
                Label12.Text = rtb25.Lines(1).ToString
                Label17.Text = rtb25.Lines(2).ToString
                Label11.Text = rtb25.Lines(3).ToString
                Label19.Text = rtb25.Lines(4).ToString
                Label7.Text = rtb25.Lines(5).ToString
                Label21.Text = rtb25.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rtb25.Lines(8).ToString)
                ' Calling Hide on a Favorites form that is already hidden leaves it hidden and has
                ' no other visible effect.
                Favorites.Hide()
            End If
        End If
        ' Value 6 loads "Radio Stations\RadioStream6.msf", and the ninth line of that file becomes
        ' the browser address.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 6" Then
            ' The slot number appears three times: in the test string above, in this path and in
            ' the read path. All three say 6, so slot 6 always reads the file it checked.
            If IO.File.Exists("Radio Stations/RadioStream6.msf") Then
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream6.msf", System.Text.Encoding.UTF8)
                Dim rtb27 As New RichTextBox
                rtb27.Text = stream
                If rtb27.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb27.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb27.Lines(0).ToString
                Label12.Text = rtb27.Lines(1).ToString
                Label17.Text = rtb27.Lines(2).ToString
                ' Index 3 lands in Label11 even though Label11 is filled between Label17 and
                ' Label19. Example: the fourth line of RadioStream6.msf shows in Label11.
                Label11.Text = rtb27.Lines(3).ToString
                Label19.Text = rtb27.Lines(4).ToString
                Label7.Text = rtb27.Lines(5).ToString
                Label21.Text = rtb27.Lines(6).ToString
                ' If Navigate raised an exception here, Favorites.Hide below would not run, and
                ' the labels would already show this station, since nothing in the handler catches
                ' it.
                decoder.WebBrowser1.Navigate(rtb27.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 7" reaches this block. It reads RadioStream7.msf, with the
        ' title on its first line.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 7" Then
            If IO.File.Exists("Radio Stations/RadioStream7.msf") Then
                ' ReadAllText loads the complete file into one string before any line is looked
                ' at, so the count check below sees every line the file has.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream7.msf", System.Text.Encoding.UTF8)
                Dim rtb29 As New RichTextBox
                rtb29.Text = stream
                ' The count is checked once against the whole file, so every index used below,
                ' from 0 to 8, is in range. Length 9 is the smallest value that covers index 8.
                If rtb29.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb29.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb29.Lines(0).ToString
                Label12.Text = rtb29.Lines(1).ToString
                Label17.Text = rtb29.Lines(2).ToString
                Label11.Text = rtb29.Lines(3).ToString
                Label19.Text = rtb29.Lines(4).ToString
                Label7.Text = rtb29.Lines(5).ToString
                Label21.Text = rtb29.Lines(6).ToString
                ' The address string is taken from rtb29 after all seven labels are set, so a
                ' label assignment can never be skipped by the navigation step.
                decoder.WebBrowser1.Navigate(rtb29.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 8, the file checked and the file read must both be RadioStream8.msf. A
        ' mismatch between the two paths would read a file that was never checked.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 8" Then
            If IO.File.Exists("Radio Stations/RadioStream8.msf") Then
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream8.msf", System.Text.Encoding.UTF8)
                Dim rtb31 As New RichTextBox
                ' rtb31 is new, so after this assignment its Lines reflect only the text of
                ' RadioStream8.msf and nothing left over from an earlier click.
                rtb31.Text = stream
                ' Eight-line example: Length 8 is below 9, so MsgBox shows and Exit Sub leaves
                ' before Label2. The user reads the message while the previous station's labels
                ' remain on screen.
                If rtb31.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb31.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb31.Lines(0).ToString
                Label12.Text = rtb31.Lines(1).ToString
                Label17.Text = rtb31.Lines(2).ToString
                Label11.Text = rtb31.Lines(3).ToString
                Label19.Text = rtb31.Lines(4).ToString
                Label7.Text = rtb31.Lines(5).ToString
                ' Label21 is the last label filled. From here on, all seven labels show
                ' RadioStream8.msf's values.
                Label21.Text = rtb31.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rtb31.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' If RadioStream9.msf is empty, it is refused before the fallback title can apply.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 9" Then
            If IO.File.Exists("Radio Stations/RadioStream9.msf") Then
                ' The file is decoded in one call, so a very large file is held entirely in memory
                ' as one string and then again as lines in rtb33.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream9.msf", System.Text.Encoding.UTF8)
                Dim rtb33 As New RichTextBox
                rtb33.Text = stream
                If rtb33.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' A first line holding a single space is not equal to "", so the fallback does not
                ' apply and Label2 shows the space.
                If rtb33.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb33.Lines(0).ToString
                Label12.Text = rtb33.Lines(1).ToString
                Label17.Text = rtb33.Lines(2).ToString
                Label11.Text = rtb33.Lines(3).ToString
                Label19.Text = rtb33.Lines(4).ToString
                Label7.Text = rtb33.Lines(5).ToString
                Label21.Text = rtb33.Lines(6).ToString
                ' An empty ninth line still passes the count check, so an empty string is what
                ' Navigate receives for this slot.
                decoder.WebBrowser1.Navigate(rtb33.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Whole-line equality keeps "== 1" from matching here. A prefix test would let value 1
        ' also hit the blocks for 10 to 19 and 100 to 138.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 10" Then
            ' The number in the test string is matched as text, not parsed. "FavoriteStation5 ==
            ' 010" is a different string and does not reach this block.
            If IO.File.Exists("Radio Stations/RadioStream10.msf") Then
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream10.msf", System.Text.Encoding.UTF8)
                Dim rtb35 As New RichTextBox
                rtb35.Text = stream
                ' MsgBox waits until the user closes it, and only then does Exit Sub run. No
                ' label, browser or Favorites change happens on this click.
                If rtb35.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb35.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb35.Lines(0).ToString
                Label12.Text = rtb35.Lines(1).ToString
                Label17.Text = rtb35.Lines(2).ToString
                Label11.Text = rtb35.Lines(3).ToString
                Label19.Text = rtb35.Lines(4).ToString
                Label7.Text = rtb35.Lines(5).ToString
                Label21.Text = rtb35.Lines(6).ToString
                ' Example: a RadioStream10.msf of twelve lines sends its ninth line here, and
                ' lines ten to twelve are never read.
                decoder.WebBrowser1.Navigate(rtb35.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 11 opens RadioStream11.msf. Line index 7 of that file is ignored, but it still has
        ' to exist for index 8 to be read.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 11" Then
            If IO.File.Exists("Radio Stations/RadioStream11.msf") Then
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream11.msf", System.Text.Encoding.UTF8)
                Dim rtb37 As New RichTextBox
                ' Lines on rtb37 has one element per line of the file. Length counts blank lines
                ' too, so a file of nine lines where several are blank still passes.
                rtb37.Text = stream
                ' Example: an eleven-line file passes, and its lines at indexes 9 and 10 are
                ' simply never read.
                If rtb37.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb37.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb37.Lines(0).ToString
                Label12.Text = rtb37.Lines(1).ToString
                Label17.Text = rtb37.Lines(2).ToString
                Label11.Text = rtb37.Lines(3).ToString
                Label19.Text = rtb37.Lines(4).ToString
                Label7.Text = rtb37.Lines(5).ToString
                Label21.Text = rtb37.Lines(6).ToString
                ' Example: line index 7 of RadioStream11.msf may hold any text, even an address,
                ' without changing what is navigated to. Only index 8 is passed.
                decoder.WebBrowser1.Navigate(rtb37.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 12" reaches this block. It loads RadioStream12.msf and hides
        ' Favorites only if every line read succeeds.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 12" Then
            ' Unless the project sets Option Compare Text, the test string comparison is
            ' case-sensitive, so "favoritestation5 == 12" would not reach this block.
            If IO.File.Exists("Radio Stations/RadioStream12.msf") Then
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream12.msf", System.Text.Encoding.UTF8)
                Dim rtb39 As New RichTextBox
                rtb39.Text = stream
                ' When this check fails, Label2 through Label21 still show whatever the previous
                ' successful load put there.
                If rtb39.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb39.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb39.Lines(0).ToString
                Label12.Text = rtb39.Lines(1).ToString
                Label17.Text = rtb39.Lines(2).ToString
                Label11.Text = rtb39.Lines(3).ToString
                Label19.Text = rtb39.Lines(4).ToString
                Label7.Text = rtb39.Lines(5).ToString
                Label21.Text = rtb39.Lines(6).ToString
                ' This call only hands the address to the browser. The handler then moves straight
                ' on to Hide.
                decoder.WebBrowser1.Navigate(rtb39.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 13, a missing RadioStream13.msf makes the click do nothing beyond Button20's
        ' handler.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 13" Then
            ' The test above compares against RichTextBox1.Lines(6) again. The Lines array is
            ' rebuilt for each of the 138 comparisons, and each rebuild reads the same text.
            If IO.File.Exists("Radio Stations/RadioStream13.msf") Then
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream13.msf", System.Text.Encoding.UTF8)
                Dim rtb41 As New RichTextBox
                rtb41.Text = stream
                ' Example: Length 0 for an empty file, or 5 for a five-line file, both fall below
                ' 9 and end the handler here.
                If rtb41.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb41.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb41.Lines(0).ToString
                Label12.Text = rtb41.Lines(1).ToString
                Label17.Text = rtb41.Lines(2).ToString
                Label11.Text = rtb41.Lines(3).ToString
                Label19.Text = rtb41.Lines(4).ToString
                Label7.Text = rtb41.Lines(5).ToString
                Label21.Text = rtb41.Lines(6).ToString
                ' The ninth line of RadioStream13.msf is the browser's new target, and nothing in
                ' this handler checks whether that load starts.
                decoder.WebBrowser1.Navigate(rtb41.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' If RadioStream14.msf has a blank first line, Label2 shows the fallback title and the
        ' remaining labels show the file's lines as stored.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 14" Then
            If IO.File.Exists("Radio Stations/RadioStream14.msf") Then
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream14.msf", System.Text.Encoding.UTF8)
                Dim rtb43 As New RichTextBox
                ' Index 0 is the title line for this file. The fallback test reads it only after
                ' the count check, so a blank title never hides a missing ninth line.
                rtb43.Text = stream
                If rtb43.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Example: a RadioStream14.msf starting with an empty line shows the fixed text in
                ' Label2, while Label12 still shows the second line of the file.
                If rtb43.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb43.Lines(0).ToString
                Label12.Text = rtb43.Lines(1).ToString
                Label17.Text = rtb43.Lines(2).ToString
                Label11.Text = rtb43.Lines(3).ToString
                Label19.Text = rtb43.Lines(4).ToString
                Label7.Text = rtb43.Lines(5).ToString
                Label21.Text = rtb43.Lines(6).ToString
                ' If this file's ninth line repeats the address that is already playing, Navigate
                ' is still called and starts loading it again.
                decoder.WebBrowser1.Navigate(rtb43.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 15 loads "Radio Stations\RadioStream15.msf" and navigates to its ninth line.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 15" Then
            If IO.File.Exists("Radio Stations/RadioStream15.msf") Then
                ' A read failure here raises before rtb45 is created, so the labels keep the
                ' previous station and Favorites stays as it was.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream15.msf", System.Text.Encoding.UTF8)
                Dim rtb45 As New RichTextBox
                rtb45.Text = stream
                ' Example: a RadioStream15.msf with a title and seven detail lines has Length 8
                ' and is refused. Adding one more line makes Length 9 and lets it load.
                If rtb45.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb45.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb45.Lines(0).ToString
                Label12.Text = rtb45.Lines(1).ToString
                Label17.Text = rtb45.Lines(2).ToString
                Label11.Text = rtb45.Lines(3).ToString
                Label19.Text = rtb45.Lines(4).ToString
                Label7.Text = rtb45.Lines(5).ToString
                Label21.Text = rtb45.Lines(6).ToString
                ' The browser address is whatever the ninth line holds after UTF-8 decoding,
                ' passed as one string.
                decoder.WebBrowser1.Navigate(rtb45.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 16" reaches this block, which reads RadioStream16.msf relative
        ' to the current directory.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 16" Then
            If IO.File.Exists("Radio Stations/RadioStream16.msf") Then
                ' The relative backslash path is resolved against the same current directory as
                ' the Exists test above, so a change of current directory between clicks changes
                ' which file both calls see.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream16.msf", System.Text.Encoding.UTF8)
                Dim rtb47 As New RichTextBox
                rtb47.Text = stream
                ' The check guards every index from 0 to 8 at once. Dropping it would let a short
                ' file fill some labels and then throw part-way.
                If rtb47.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb47.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb47.Lines(0).ToString
                Label12.Text = rtb47.Lines(1).ToString
                Label17.Text = rtb47.Lines(2).ToString
                Label11.Text = rtb47.Lines(3).ToString
                Label19.Text = rtb47.Lines(4).ToString
                Label7.Text = rtb47.Lines(5).ToString
                Label21.Text = rtb47.Lines(6).ToString
                ' Example: line index 8 of RadioStream16.msf is handed to decoder's browser, and
                ' Favorites hides immediately after.
                decoder.WebBrowser1.Navigate(rtb47.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 17, a RadioStream17.msf with fewer than nine lines leaves the old details on
        ' screen and Favorites still open.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 17" Then
            If IO.File.Exists("Radio Stations/RadioStream17.msf") Then
                ' The whole text is decoded before counting lines, so a file that is long but has
                ' fewer than nine line breaks is still refused below.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream17.msf", System.Text.Encoding.UTF8)
                Dim rtb49 As New RichTextBox
                rtb49.Text = stream
                ' Example: a RadioStream17.msf of seven lines shows the message. No label changes,
                ' and Navigate is never called.
                If rtb49.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb49.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb49.Lines(0).ToString
                Label12.Text = rtb49.Lines(1).ToString
                Label17.Text = rtb49.Lines(2).ToString
                Label11.Text = rtb49.Lines(3).ToString
                Label19.Text = rtb49.Lines(4).ToString
                Label7.Text = rtb49.Lines(5).ToString
                Label21.Text = rtb49.Lines(6).ToString
                ' Navigation happens after all seven label assignments, so the labels already name
                ' this station when the browser starts loading.
                decoder.WebBrowser1.Navigate(rtb49.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 18 maps to RadioStream18.msf. The number in the test string and the number in both
        ' paths must agree.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 18" Then
            If IO.File.Exists("Radio Stations/RadioStream18.msf") Then
                ' The backslash read and the forward-slash test above point at the same
                ' RadioStream18.msf on Windows.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream18.msf", System.Text.Encoding.UTF8)
                Dim rtb51 As New RichTextBox
                rtb51.Text = stream
                ' Nine lines is a minimum, not an exact count. Example: a fifteen-line
                ' RadioStream18.msf passes.
                If rtb51.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb51.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb51.Lines(0).ToString
                Label12.Text = rtb51.Lines(1).ToString
                Label17.Text = rtb51.Lines(2).ToString
                Label11.Text = rtb51.Lines(3).ToString
                Label19.Text = rtb51.Lines(4).ToString
                Label7.Text = rtb51.Lines(5).ToString
                Label21.Text = rtb51.Lines(6).ToString
                ' If the address line is not a form the browser can load, the browser reports that
                ' on its own. This handler does not notice it.
                decoder.WebBrowser1.Navigate(rtb51.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 19" reaches this block. It reads RadioStream19.msf as UTF-8.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 19" Then
            If IO.File.Exists("Radio Stations/RadioStream19.msf") Then
                ' Example: a RadioStream19.msf containing bytes that are not valid UTF-8 still
                ' loads, with replacement characters wherever those bytes were.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream19.msf", System.Text.Encoding.UTF8)
                Dim rtb53 As New RichTextBox
                rtb53.Text = stream
                ' Exit Sub here ends the click without running the remaining 119 slot tests, which
                ' could not match anyway.
                If rtb53.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb53.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb53.Lines(0).ToString
                Label12.Text = rtb53.Lines(1).ToString
                Label17.Text = rtb53.Lines(2).ToString
                Label11.Text = rtb53.Lines(3).ToString
                Label19.Text = rtb53.Lines(4).ToString
                Label7.Text = rtb53.Lines(5).ToString
                Label21.Text = rtb53.Lines(6).ToString
                ' The ninth line of RadioStream19.msf is the one passed, index 8 in zero-based
                ' counting.
                decoder.WebBrowser1.Navigate(rtb53.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 20 opens RadioStream20.msf, and the browser address comes from its line index 8.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 20" Then
            If IO.File.Exists("Radio Stations/RadioStream20.msf") Then
                ' The read starts only after the Exists test above returned True for the
                ' forward-slash form of this path.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream20.msf", System.Text.Encoding.UTF8)
                Dim rtb55 As New RichTextBox
                rtb55.Text = stream
                If rtb55.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb55.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb55.Lines(0).ToString
                Label12.Text = rtb55.Lines(1).ToString
                Label17.Text = rtb55.Lines(2).ToString
                Label11.Text = rtb55.Lines(3).ToString
                Label19.Text = rtb55.Lines(4).ToString
                Label7.Text = rtb55.Lines(5).ToString
                Label21.Text = rtb55.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rtb55.Lines(8).ToString)
                ' Hide runs only after Navigate has returned. A load that fails later still leaves
                ' Favorites hidden.
                Favorites.Hide()
            End If
        End If
        ' For value 21, RadioStream21.msf must exist at test time. A missing file skips the whole
        ' block silently.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 21" Then
            If IO.File.Exists("Radio Stations/RadioStream21.msf") Then
                ' Once File.Exists has passed, a file that cannot be read raises here, and no
                ' message box is shown for that case.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream21.msf", System.Text.Encoding.UTF8)
                Dim rtb57 As New RichTextBox
                rtb57.Text = stream
                ' Example: Length 3 for a three-line file is below 9, so "Invalid stream file"
                ' appears and nothing else changes.
                If rtb57.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb57.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb57.Lines(0).ToString
                Label12.Text = rtb57.Lines(1).ToString
                Label17.Text = rtb57.Lines(2).ToString
                Label11.Text = rtb57.Lines(3).ToString
                Label19.Text = rtb57.Lines(4).ToString
                Label7.Text = rtb57.Lines(5).ToString
                ' Label21 is filled from index 6. Index 7 is next in the file but is skipped
                ' before the address line.
                Label21.Text = rtb57.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rtb57.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 22" reaches this block, which loads RadioStream22.msf into the
        ' same seven labels as every other block.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 22" Then
            If IO.File.Exists("Radio Stations/RadioStream22.msf") Then
                ' Example: "FavoriteStation5 == 22" reads "Radio Stations\RadioStream22.msf"
                ' relative to the current directory, not to the program's own folder.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream22.msf", System.Text.Encoding.UTF8)
                Dim rtb59 As New RichTextBox
                rtb59.Text = stream
                ' Every label assignment below depends on this check. Without it, a short
                ' RadioStream22.msf would throw at the first missing index.
                If rtb59.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb59.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb59.Lines(0).ToString
                Label12.Text = rtb59.Lines(1).ToString
                Label17.Text = rtb59.Lines(2).ToString
                Label11.Text = rtb59.Lines(3).ToString
                Label19.Text = rtb59.Lines(4).ToString
                Label7.Text = rtb59.Lines(5).ToString
                Label21.Text = rtb59.Lines(6).ToString
                ' Navigation to the ninth line of RadioStream22.msf starts here, and the call
                ' returns before the load finishes.
                decoder.WebBrowser1.Navigate(rtb59.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 23 loads "Radio Stations\RadioStream23.msf". If it is too short, no exception
        ' escapes this handler.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 23" Then
            If IO.File.Exists("Radio Stations/RadioStream23.msf") Then
                ' Errors raised by the read itself, such as a file that became locked, are not
                ' covered by the count check below and are not caught.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream23.msf", System.Text.Encoding.UTF8)
                Dim rtb61 As New RichTextBox
                rtb61.Text = stream
                ' Example: a RadioStream23.msf of six lines reaches this check, fails it and exits
                ' before Label2, so no IndexOutOfRangeException can occur later in this block.
                If rtb61.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb61.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb61.Lines(0).ToString
                Label12.Text = rtb61.Lines(1).ToString
                Label17.Text = rtb61.Lines(2).ToString
                Label11.Text = rtb61.Lines(3).ToString
                Label19.Text = rtb61.Lines(4).ToString
                Label7.Text = rtb61.Lines(5).ToString
                Label21.Text = rtb61.Lines(6).ToString
                ' The address comes from rtb61, which holds only this file's text, so no earlier
                ' station's address can leak in.
                decoder.WebBrowser1.Navigate(rtb61.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 24, RadioStream24.msf supplies the title, six detail lines and, on its ninth
        ' line, the stream address.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 24" Then
            If IO.File.Exists("Radio Stations/RadioStream24.msf") Then
                ' A read that succeeds gives the whole file as one string, and the line split
                ' happens only after the Text assignment below.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream24.msf", System.Text.Encoding.UTF8)
                Dim rtb63 As New RichTextBox
                rtb63.Text = stream
                ' Example: Length 9 passes and Length 8 fails. The boundary is exactly one line
                ' short of covering index 8.
                If rtb63.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb63.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb63.Lines(0).ToString
                Label12.Text = rtb63.Lines(1).ToString
                Label17.Text = rtb63.Lines(2).ToString
                Label11.Text = rtb63.Lines(3).ToString
                Label19.Text = rtb63.Lines(4).ToString
                Label7.Text = rtb63.Lines(5).ToString
                ' Index 6 of RadioStream24.msf is the sixth detail line and the last one shown.
                Label21.Text = rtb63.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rtb63.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 25" reaches this block, which opens RadioStream25.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 25" Then
            If IO.File.Exists("Radio Stations/RadioStream25.msf") Then
                ' The read encoding is fixed to UTF-8 whatever encoding the file was saved in.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream25.msf", System.Text.Encoding.UTF8)
                Dim rtb65 As New RichTextBox
                rtb65.Text = stream
                ' When this check fails, decoder.WebBrowser1 keeps whatever page or stream it was
                ' already on.
                If rtb65.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb65.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb65.Lines(0).ToString
                Label12.Text = rtb65.Lines(1).ToString
                Label17.Text = rtb65.Lines(2).ToString
                Label11.Text = rtb65.Lines(3).ToString
                Label19.Text = rtb65.Lines(4).ToString
                Label7.Text = rtb65.Lines(5).ToString
                Label21.Text = rtb65.Lines(6).ToString
                ' Example: the ninth line of RadioStream25.msf goes to Navigate, and the first
                ' eight lines supply the title and the six details plus one line that is skipped.
                decoder.WebBrowser1.Navigate(rtb65.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 26 maps to RadioStream26.msf. Navigation starts only after all seven labels are
        ' set.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 26" Then
            If IO.File.Exists("Radio Stations/RadioStream26.msf") Then
                ' If RadioStream26.msf is deleted between the Exists test and this line,
                ' FileNotFoundException ends the handler here.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream26.msf", System.Text.Encoding.UTF8)
                Dim rtb67 As New RichTextBox
                rtb67.Text = stream
                ' Example: a seven-line RadioStream26.msf shows the message and leaves every label
                ' as it was.
                If rtb67.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb67.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb67.Lines(0).ToString
                Label12.Text = rtb67.Lines(1).ToString
                Label17.Text = rtb67.Lines(2).ToString
                Label11.Text = rtb67.Lines(3).ToString
                Label19.Text = rtb67.Lines(4).ToString
                Label7.Text = rtb67.Lines(5).ToString
                Label21.Text = rtb67.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rtb67.Lines(8).ToString)
                ' Favorites is hidden after navigation starts, not after it finishes.
                Favorites.Hide()
            End If
        End If
        ' For value 27, an empty RadioStream27.msf is refused with a message and leaves the labels
        ' unchanged.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 27" Then
            If IO.File.Exists("Radio Stations/RadioStream27.msf") Then
                ' Example: an empty RadioStream27.msf is still read here without error. The empty
                ' string produces no lines and is refused by the check below.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream27.msf", System.Text.Encoding.UTF8)
                Dim rtb69 As New RichTextBox
                rtb69.Text = stream
                ' Zero lines from an empty file is below 9, so this check catches it before
                ' Lines(0) is indexed.
                If rtb69.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb69.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb69.Lines(0).ToString
                Label12.Text = rtb69.Lines(1).ToString
                Label17.Text = rtb69.Lines(2).ToString
                Label11.Text = rtb69.Lines(3).ToString
                Label19.Text = rtb69.Lines(4).ToString
                Label7.Text = rtb69.Lines(5).ToString
                ' If index 6 is blank, Label21 becomes empty text for this station.
                Label21.Text = rtb69.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rtb69.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 28" reaches this block, which reads RadioStream28.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 28" Then
            If IO.File.Exists("Radio Stations/RadioStream28.msf") Then
                ' Example: "FavoriteStation5 == 28 " with a trailing space does not match the test
                ' above, so this read is never reached for it.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream28.msf", System.Text.Encoding.UTF8)
                Dim rtb71 As New RichTextBox
                rtb71.Text = stream
                ' Exit Sub here skips Navigate as well as Hide, so the browser is not sent
                ' anywhere for an invalid file.
                If rtb71.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb71.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb71.Lines(0).ToString
                Label12.Text = rtb71.Lines(1).ToString
                Label17.Text = rtb71.Lines(2).ToString
                Label11.Text = rtb71.Lines(3).ToString
                Label19.Text = rtb71.Lines(4).ToString
                Label7.Text = rtb71.Lines(5).ToString
                Label21.Text = rtb71.Lines(6).ToString
                ' The ninth line of RadioStream28.msf is the browser target. The eighth line does
                ' not affect navigation.
                decoder.WebBrowser1.Navigate(rtb71.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 29 loads RadioStream29.msf. Favorites is hidden right after Navigate returns,
        ' before the stream has loaded.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 29" Then
            If IO.File.Exists("Radio Stations/RadioStream29.msf") Then
                ' Example: a RadioStream29.msf saved with Unix line endings splits into the same
                ' lines as one saved with Windows line endings.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream29.msf", System.Text.Encoding.UTF8)
                Dim rtb73 As New RichTextBox
                rtb73.Text = stream
                ' The check runs before any of the seven labels is set, so a short
                ' RadioStream29.msf causes no partial update.
                If rtb73.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb73.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb73.Lines(0).ToString
                Label12.Text = rtb73.Lines(1).ToString
                Label17.Text = rtb73.Lines(2).ToString
                Label11.Text = rtb73.Lines(3).ToString
                Label19.Text = rtb73.Lines(4).ToString
                Label7.Text = rtb73.Lines(5).ToString
                ' Label21 is the final label set before navigation starts.
                Label21.Text = rtb73.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rtb73.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 30, RadioStream30.msf is read only when File.Exists reports it present.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 30" Then
            If IO.File.Exists("Radio Stations/RadioStream30.msf") Then
                ' Only a True result from the Exists test reaches this read, but a True result
                ' alone does not protect it from an exception.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream30.msf", System.Text.Encoding.UTF8)
                Dim rtb75 As New RichTextBox
                rtb75.Text = stream
                ' Example: a RadioStream30.msf of nine empty lines passes the count, shows the
                ' fallback title, clears the six detail labels and navigates to an empty address.
                If rtb75.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb75.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb75.Lines(0).ToString
                Label12.Text = rtb75.Lines(1).ToString
                Label17.Text = rtb75.Lines(2).ToString
                Label11.Text = rtb75.Lines(3).ToString
                Label19.Text = rtb75.Lines(4).ToString
                Label7.Text = rtb75.Lines(5).ToString
                Label21.Text = rtb75.Lines(6).ToString
                ' Because the handler has no error handling, any exception Navigate raised would
                ' end the click before Favorites.Hide.
                decoder.WebBrowser1.Navigate(rtb75.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 31" reaches this block, which opens RadioStream31.msf with its
        ' title on the first line.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 31" Then
            If IO.File.Exists("Radio Stations/RadioStream31.msf") Then
                ' Example: "FavoriteStation5 == 31" reads RadioStream31.msf and no other file,
                ' because the number in the path matches the test above.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream31.msf", System.Text.Encoding.UTF8)
                Dim rtb77 As New RichTextBox
                rtb77.Text = stream
                ' The count guard makes sure Lines(0) exists before the title test reads it on the
                ' next line.
                If rtb77.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb77.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb77.Lines(0).ToString
                Label12.Text = rtb77.Lines(1).ToString
                Label17.Text = rtb77.Lines(2).ToString
                Label11.Text = rtb77.Lines(3).ToString
                Label19.Text = rtb77.Lines(4).ToString
                Label7.Text = rtb77.Lines(5).ToString
                Label21.Text = rtb77.Lines(6).ToString
                ' Example: a ninth line holding a full stream address is passed unchanged to
                ' decoder's browser.
                decoder.WebBrowser1.Navigate(rtb77.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 32 opens RadioStream32.msf, and its ninth line is passed to Navigate unchanged.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 32" Then
            If IO.File.Exists("Radio Stations/RadioStream32.msf") Then
                ' The read uses the backslash form of the path, and the Exists test above uses the
                ' forward-slash form of the same location.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream32.msf", System.Text.Encoding.UTF8)
                Dim rtb79 As New RichTextBox
                rtb79.Text = stream
                ' Example: a RadioStream32.msf of thirteen lines passes, because only the lower
                ' bound of 9 is checked.
                If rtb79.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb79.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb79.Lines(0).ToString
                Label12.Text = rtb79.Lines(1).ToString
                Label17.Text = rtb79.Lines(2).ToString
                Label11.Text = rtb79.Lines(3).ToString
                Label19.Text = rtb79.Lines(4).ToString
                Label7.Text = rtb79.Lines(5).ToString
                Label21.Text = rtb79.Lines(6).ToString
                ' Leading or trailing spaces on the ninth line stay part of the string that is
                ' passed here.
                decoder.WebBrowser1.Navigate(rtb79.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 33, a RadioStream33.msf with fewer than nine lines is refused while no labels
        ' are already updated.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 33" Then
            If IO.File.Exists("Radio Stations/RadioStream33.msf") Then
                ' If this read fails, the exception leaves the handler before rtb81 exists, and
                ' the screen keeps its earlier state.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream33.msf", System.Text.Encoding.UTF8)
                Dim rtb81 As New RichTextBox
                rtb81.Text = stream
                ' Example: Length 8 triggers the message. One more line, even an empty one, would
                ' let RadioStream33.msf load.
                If rtb81.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb81.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb81.Lines(0).ToString
                Label12.Text = rtb81.Lines(1).ToString
                Label17.Text = rtb81.Lines(2).ToString
                Label11.Text = rtb81.Lines(3).ToString
                Label19.Text = rtb81.Lines(4).ToString
                Label7.Text = rtb81.Lines(5).ToString
                Label21.Text = rtb81.Lines(6).ToString
                ' The label text has already changed by this point, so a navigation failure would
                ' leave labels that describe a station that is not playing.
                decoder.WebBrowser1.Navigate(rtb81.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 34" reaches this block, which loads RadioStream34.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 34" Then
            If IO.File.Exists("Radio Stations/RadioStream34.msf") Then
                ' Example: "FavoriteStation5 == 34" loads this file, while "FavoriteStation5 == 3"
                ' and "FavoriteStation5 == 4" are separate strings handled by their own blocks.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream34.msf", System.Text.Encoding.UTF8)
                Dim rtb83 As New RichTextBox
                rtb83.Text = stream
                ' When this check fails, the remaining slot tests from 35 to 138 are skipped by
                ' Exit Sub.
                If rtb83.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb83.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb83.Lines(0).ToString
                Label12.Text = rtb83.Lines(1).ToString
                Label17.Text = rtb83.Lines(2).ToString
                Label11.Text = rtb83.Lines(3).ToString
                Label19.Text = rtb83.Lines(4).ToString
                Label7.Text = rtb83.Lines(5).ToString
                Label21.Text = rtb83.Lines(6).ToString
                ' Navigate receives index 8 of rtb83, the ninth line of RadioStream34.msf.
                decoder.WebBrowser1.Navigate(rtb83.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 35 maps to "Radio Stations\RadioStream35.msf". A path outside the current
        ' directory's subfolder is never tried.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 35" Then
            If IO.File.Exists("Radio Stations/RadioStream35.msf") Then
                ' The path is fixed text, with only the number changing between blocks. Example:
                ' slot 35 reads RadioStream35.msf inside "Radio Stations".
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream35.msf", System.Text.Encoding.UTF8)
                Dim rtb85 As New RichTextBox
                rtb85.Text = stream
                If rtb85.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb85.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb85.Lines(0).ToString
                Label12.Text = rtb85.Lines(1).ToString
                Label17.Text = rtb85.Lines(2).ToString
                Label11.Text = rtb85.Lines(3).ToString
                Label19.Text = rtb85.Lines(4).ToString
                Label7.Text = rtb85.Lines(5).ToString
                Label21.Text = rtb85.Lines(6).ToString
                ' Index 8 of RadioStream35.msf goes to Navigate. Index 7 is passed over.
                decoder.WebBrowser1.Navigate(rtb85.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 36, a missing RadioStream36.msf leaves the window as Button20's handler left
        ' it.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 36" Then
            If IO.File.Exists("Radio Stations/RadioStream36.msf") Then
                ' An UnauthorizedAccessException here, for a file the user cannot read, ends the
                ' handler without a message box.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream36.msf", System.Text.Encoding.UTF8)
                Dim rtb87 As New RichTextBox
                rtb87.Text = stream
                ' Example: a RadioStream36.msf with two lines fails with Length 2, and the message
                ' is the only visible result.
                If rtb87.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb87.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb87.Lines(0).ToString
                Label12.Text = rtb87.Lines(1).ToString
                Label17.Text = rtb87.Lines(2).ToString
                Label11.Text = rtb87.Lines(3).ToString
                Label19.Text = rtb87.Lines(4).ToString
                Label7.Text = rtb87.Lines(5).ToString
                Label21.Text = rtb87.Lines(6).ToString
                ' The address passed is the ninth line of RadioStream36.msf exactly as decoded.
                decoder.WebBrowser1.Navigate(rtb87.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 37" reaches this block, which reads RadioStream37.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 37" Then
            If IO.File.Exists("Radio Stations/RadioStream37.msf") Then
                ' Example: a RadioStream37.msf in a different folder is not found, because only
                ' the relative "Radio Stations" folder is checked.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream37.msf", System.Text.Encoding.UTF8)
                Dim rtb89 As New RichTextBox
                rtb89.Text = stream
                ' All indexes from 0 to 8 are guarded together by this single check.
                If rtb89.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb89.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb89.Lines(0).ToString
                Label12.Text = rtb89.Lines(1).ToString
                Label17.Text = rtb89.Lines(2).ToString
                Label11.Text = rtb89.Lines(3).ToString
                Label19.Text = rtb89.Lines(4).ToString
                Label7.Text = rtb89.Lines(5).ToString
                Label21.Text = rtb89.Lines(6).ToString
                ' Navigate starts the load, and Favorites is hidden straight after without
                ' waiting.
                decoder.WebBrowser1.Navigate(rtb89.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 38 loads RadioStream38.msf. A blank first line in it shows the fallback title.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 38" Then
            If IO.File.Exists("Radio Stations/RadioStream38.msf") Then
                ' The file is decoded as UTF-8, so accented characters in a UTF-8 file show
                ' correctly in the labels.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream38.msf", System.Text.Encoding.UTF8)
                Dim rtb91 As New RichTextBox
                rtb91.Text = stream
                ' Example: Length 9 for RadioStream38.msf lets all seven labels and the address be
                ' read without any index error.
                If rtb91.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb91.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb91.Lines(0).ToString
                Label12.Text = rtb91.Lines(1).ToString
                Label17.Text = rtb91.Lines(2).ToString
                Label11.Text = rtb91.Lines(3).ToString
                Label19.Text = rtb91.Lines(4).ToString
                Label7.Text = rtb91.Lines(5).ToString
                ' Index 6 fills Label21. The next line in the file, index 7, is not shown
                ' anywhere.
                Label21.Text = rtb91.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rtb91.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 39, RadioStream39.msf needs at least nine lines for Favorites to be hidden.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 39" Then
            If IO.File.Exists("Radio Stations/RadioStream39.msf") Then
                ' A locked RadioStream39.msf raises here despite the successful Exists test above.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream39.msf", System.Text.Encoding.UTF8)
                Dim rtb93 As New RichTextBox
                rtb93.Text = stream
                ' Example: a file of eight lines shows "Invalid stream file", and Favorites
                ' remains on screen.
                If rtb93.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb93.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb93.Lines(0).ToString
                Label12.Text = rtb93.Lines(1).ToString
                Label17.Text = rtb93.Lines(2).ToString
                Label11.Text = rtb93.Lines(3).ToString
                Label19.Text = rtb93.Lines(4).ToString
                Label7.Text = rtb93.Lines(5).ToString
                Label21.Text = rtb93.Lines(6).ToString
                ' Example: the ninth line of RadioStream39.msf becomes the browser address, and
                ' Favorites hides next.
                decoder.WebBrowser1.Navigate(rtb93.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 40" reaches this block, which opens RadioStream40.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 40" Then
            If IO.File.Exists("Radio Stations/RadioStream40.msf") Then
                ' Example: "FavoriteStation5 == 40" reads RadioStream40.msf. "FavoriteStation5 ==
                ' 4" is a different string and loads RadioStream4.msf instead.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream40.msf", System.Text.Encoding.UTF8)
                Dim rtb95 As New RichTextBox
                rtb95.Text = stream
                ' Exit Sub happens after the message box closes, and no other part of the window
                ' changes.
                If rtb95.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb95.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb95.Lines(0).ToString
                Label12.Text = rtb95.Lines(1).ToString
                Label17.Text = rtb95.Lines(2).ToString
                Label11.Text = rtb95.Lines(3).ToString
                Label19.Text = rtb95.Lines(4).ToString
                Label7.Text = rtb95.Lines(5).ToString
                Label21.Text = rtb95.Lines(6).ToString
                ' The call returns at once. Whether the stream at the ninth line plays is not
                ' checked here.
                decoder.WebBrowser1.Navigate(rtb95.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 41 opens RadioStream41.msf and navigates the browser to its ninth line.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 41" Then
            If IO.File.Exists("Radio Stations/RadioStream41.msf") Then
                ' ReadAllText takes the encoding explicitly, so the result does not depend on the
                ' system's default code page.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream41.msf", System.Text.Encoding.UTF8)
                Dim rtb97 As New RichTextBox
                rtb97.Text = stream
                ' Example: a RadioStream41.msf of nine lines has highest index 8, exactly what the
                ' address read below needs.
                If rtb97.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb97.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb97.Lines(0).ToString
                Label12.Text = rtb97.Lines(1).ToString
                Label17.Text = rtb97.Lines(2).ToString
                Label11.Text = rtb97.Lines(3).ToString
                Label19.Text = rtb97.Lines(4).ToString
                Label7.Text = rtb97.Lines(5).ToString
                Label21.Text = rtb97.Lines(6).ToString
                ' Label2 to Label21 are already set when this line runs, so they describe
                ' RadioStream41.msf before the browser has loaded anything.
                decoder.WebBrowser1.Navigate(rtb97.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 42, a line reading "FavoriteStation5 == 42" selects RadioStream42.msf, and
        ' that file's line index 8 becomes the address.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 42" Then
            If IO.File.Exists("Radio Stations/RadioStream42.msf") Then
                ' Example: the match for slot 42 depends on RichTextBox1's seventh line only.
                ' Other lines of RichTextBox1 do not affect which file is read.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream42.msf", System.Text.Encoding.UTF8)
                Dim rtb99 As New RichTextBox
                rtb99.Text = stream
                ' Example: Length 1 for a one-line RadioStream42.msf fails here, so its single
                ' line never reaches Label2.
                If rtb99.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb99.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb99.Lines(0).ToString
                Label12.Text = rtb99.Lines(1).ToString
                Label17.Text = rtb99.Lines(2).ToString
                Label11.Text = rtb99.Lines(3).ToString
                Label19.Text = rtb99.Lines(4).ToString
                Label7.Text = rtb99.Lines(5).ToString
                Label21.Text = rtb99.Lines(6).ToString
                ' Index 8 of rtb99 is the stream address for slot 42.
                decoder.WebBrowser1.Navigate(rtb99.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 43" reaches this block, which loads RadioStream43.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 43" Then
            If IO.File.Exists("Radio Stations/RadioStream43.msf") Then
                ' If the read succeeds, every character of RadioStream43.msf is in the string
                ' stream before any label changes.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream43.msf", System.Text.Encoding.UTF8)
                Dim rtb101 As New RichTextBox
                rtb101.Text = stream
                ' Example: a nine-line RadioStream43.msf with a blank title line passes, and the
                ' next line applies the fallback text.
                If rtb101.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb101.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb101.Lines(0).ToString
                Label12.Text = rtb101.Lines(1).ToString
                Label17.Text = rtb101.Lines(2).ToString
                Label11.Text = rtb101.Lines(3).ToString
                Label19.Text = rtb101.Lines(4).ToString
                Label7.Text = rtb101.Lines(5).ToString
                Label21.Text = rtb101.Lines(6).ToString
                ' The address reaches decoder's browser unaltered, and this handler does not look
                ' at its scheme or form.
                decoder.WebBrowser1.Navigate(rtb101.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 44 maps to RadioStream44.msf. An exception while it is read is not caught here.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 44" Then
            If IO.File.Exists("Radio Stations/RadioStream44.msf") Then
                ' Example: a RadioStream44.msf removed just after the Exists test raises
                ' FileNotFoundException here, and the labels keep the previous station.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream44.msf", System.Text.Encoding.UTF8)
                Dim rtb103 As New RichTextBox
                rtb103.Text = stream
                ' The check compares Length with 9, the number of lines from index 0 to index 8.
                If rtb103.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb103.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb103.Lines(0).ToString
                Label12.Text = rtb103.Lines(1).ToString
                Label17.Text = rtb103.Lines(2).ToString
                Label11.Text = rtb103.Lines(3).ToString
                Label19.Text = rtb103.Lines(4).ToString
                Label7.Text = rtb103.Lines(5).ToString
                Label21.Text = rtb103.Lines(6).ToString
                ' Favorites.Hide on the next line runs only if this call returns normally.
                decoder.WebBrowser1.Navigate(rtb103.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 45, RadioStream45.msf fills Label2, Label12, Label17, Label11, Label19, Label7
        ' and Label21 in that order.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 45" Then
            If IO.File.Exists("Radio Stations/RadioStream45.msf") Then
                ' Example: a RadioStream45.msf of nine lines is read in one call and split once
                ' the string is assigned to rtb105.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream45.msf", System.Text.Encoding.UTF8)
                Dim rtb105 As New RichTextBox
                rtb105.Text = stream
                ' Example: Length 8 fails. Label2, Label12, Label17, Label11, Label19, Label7 and
                ' Label21 all keep their old text.
                If rtb105.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb105.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb105.Lines(0).ToString
                Label12.Text = rtb105.Lines(1).ToString
                Label17.Text = rtb105.Lines(2).ToString
                Label11.Text = rtb105.Lines(3).ToString
                Label19.Text = rtb105.Lines(4).ToString
                Label7.Text = rtb105.Lines(5).ToString
                Label21.Text = rtb105.Lines(6).ToString
                ' The ninth line becomes the target, and the handler then hides Favorites without
                ' checking how the navigation went.
                decoder.WebBrowser1.Navigate(rtb105.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 46" reaches this block, which reads RadioStream46.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 46" Then
            If IO.File.Exists("Radio Stations/RadioStream46.msf") Then
                ' Example: the path for slot 46 is "Radio Stations\RadioStream46.msf", with 46
                ' matching the number in the test string.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream46.msf", System.Text.Encoding.UTF8)
                Dim rtb107 As New RichTextBox
                rtb107.Text = stream
                ' If this check fails, neither Navigate nor Hide runs for RadioStream46.msf.
                If rtb107.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb107.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb107.Lines(0).ToString
                Label12.Text = rtb107.Lines(1).ToString
                Label17.Text = rtb107.Lines(2).ToString
                Label11.Text = rtb107.Lines(3).ToString
                Label19.Text = rtb107.Lines(4).ToString
                Label7.Text = rtb107.Lines(5).ToString
                Label21.Text = rtb107.Lines(6).ToString
                ' Index 8 goes to the browser. If the file has more lines, they are not read.
                decoder.WebBrowser1.Navigate(rtb107.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 47 loads RadioStream47.msf. Its line index 7 is skipped, but that line must still
        ' be present.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 47" Then
            If IO.File.Exists("Radio Stations/RadioStream47.msf") Then
                ' ReadAllText returns the whole text of RadioStream47.msf, line breaks included,
                ' for the split below.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream47.msf", System.Text.Encoding.UTF8)
                Dim rtb109 As New RichTextBox
                rtb109.Text = stream
                ' Example: a RadioStream47.msf of eight lines has Length 8 and fails, so index 7
                ' alone is not enough without index 8.
                If rtb109.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb109.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb109.Lines(0).ToString
                Label12.Text = rtb109.Lines(1).ToString
                Label17.Text = rtb109.Lines(2).ToString
                Label11.Text = rtb109.Lines(3).ToString
                Label19.Text = rtb109.Lines(4).ToString
                Label7.Text = rtb109.Lines(5).ToString
                Label21.Text = rtb109.Lines(6).ToString
                ' The ninth line of RadioStream47.msf is sent to Navigate unchanged.
                decoder.WebBrowser1.Navigate(rtb109.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 48, a missing RadioStream48.msf keeps Favorites visible.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 48" Then
            If IO.File.Exists("Radio Stations/RadioStream48.msf") Then
                ' Example: if the Exists test passes but the user lacks read rights,
                ' UnauthorizedAccessException stops the handler here.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream48.msf", System.Text.Encoding.UTF8)
                Dim rtb111 As New RichTextBox
                rtb111.Text = stream
                ' Example: Length 0 for an empty RadioStream48.msf fails before the title test
                ' could read Lines(0).
                If rtb111.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb111.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb111.Lines(0).ToString
                Label12.Text = rtb111.Lines(1).ToString
                Label17.Text = rtb111.Lines(2).ToString
                Label11.Text = rtb111.Lines(3).ToString
                Label19.Text = rtb111.Lines(4).ToString
                Label7.Text = rtb111.Lines(5).ToString
                Label21.Text = rtb111.Lines(6).ToString
                ' This step is skipped for any file refused by the count check above.
                decoder.WebBrowser1.Navigate(rtb111.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 49" reaches this block, which opens RadioStream49.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 49" Then
            If IO.File.Exists("Radio Stations/RadioStream49.msf") Then
                ' Example: "FavoriteStation5 == 49" leads to this read of RadioStream49.msf as
                ' UTF-8.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream49.msf", System.Text.Encoding.UTF8)
                Dim rtb113 As New RichTextBox
                rtb113.Text = stream
                ' Example: a nine-line RadioStream49.msf gives Length 9 and passes with no index
                ' left out of range.
                If rtb113.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb113.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb113.Lines(0).ToString
                Label12.Text = rtb113.Lines(1).ToString
                Label17.Text = rtb113.Lines(2).ToString
                Label11.Text = rtb113.Lines(3).ToString
                Label19.Text = rtb113.Lines(4).ToString
                Label7.Text = rtb113.Lines(5).ToString
                Label21.Text = rtb113.Lines(6).ToString
                ' Navigate starts the load and returns, so the Hide call below follows at once.
                decoder.WebBrowser1.Navigate(rtb113.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 50 opens RadioStream50.msf. A file with fewer than nine lines never stops part-way
        ' through the labels or at the address line.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 50" Then
            If IO.File.Exists("Radio Stations/RadioStream50.msf") Then
                ' A read error here comes before the line check, so it surfaces as an exception
                ' rather than as the "Invalid stream file" message.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream50.msf", System.Text.Encoding.UTF8)
                Dim rtb115 As New RichTextBox
                rtb115.Text = stream
                ' Example: a RadioStream50.msf of eight lines stops here, before Label2 and before
                ' Lines(8).
                If rtb115.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb115.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb115.Lines(0).ToString
                Label12.Text = rtb115.Lines(1).ToString
                Label17.Text = rtb115.Lines(2).ToString
                Label11.Text = rtb115.Lines(3).ToString
                Label19.Text = rtb115.Lines(4).ToString
                Label7.Text = rtb115.Lines(5).ToString
                Label21.Text = rtb115.Lines(6).ToString
                ' Example: the ninth line of RadioStream50.msf, index 8, is the address the
                ' browser receives.
                decoder.WebBrowser1.Navigate(rtb115.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 51, RadioStream51.msf is read as UTF-8 and split into lines.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 51" Then
            If IO.File.Exists("Radio Stations/RadioStream51.msf") Then
                ' Example: a RadioStream51.msf saved in UTF-8 with non-English station names shows
                ' those names correctly in the labels.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream51.msf", System.Text.Encoding.UTF8)
                Dim rtb117 As New RichTextBox
                rtb117.Text = stream
                ' Example: Length 10 passes. The tenth line, index 9, is never read.
                If rtb117.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb117.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb117.Lines(0).ToString
                Label12.Text = rtb117.Lines(1).ToString
                Label17.Text = rtb117.Lines(2).ToString
                Label11.Text = rtb117.Lines(3).ToString
                Label19.Text = rtb117.Lines(4).ToString
                Label7.Text = rtb117.Lines(5).ToString
                Label21.Text = rtb117.Lines(6).ToString
                ' Index 8 reaches Navigate, and index 7 of RadioStream51.msf stays unread.
                decoder.WebBrowser1.Navigate(rtb117.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 52" reaches this block, which loads RadioStream52.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 52" Then
            If IO.File.Exists("Radio Stations/RadioStream52.msf") Then
                ' Example: for slot 52, the Exists test and this read both refer to
                ' RadioStream52.msf in "Radio Stations".
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream52.msf", System.Text.Encoding.UTF8)
                Dim rtb119 As New RichTextBox
                rtb119.Text = stream
                ' Example: a RadioStream52.msf with Length 6 shows the message, and Favorites
                ' stays visible.
                If rtb119.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb119.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb119.Lines(0).ToString
                Label12.Text = rtb119.Lines(1).ToString
                Label17.Text = rtb119.Lines(2).ToString
                Label11.Text = rtb119.Lines(3).ToString
                Label19.Text = rtb119.Lines(4).ToString
                Label7.Text = rtb119.Lines(5).ToString
                Label21.Text = rtb119.Lines(6).ToString
                ' The browser begins loading the ninth line, and this handler does not wait.
                decoder.WebBrowser1.Navigate(rtb119.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 53 maps to RadioStream53.msf. Navigate returns before the stream plays.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 53" Then
            If IO.File.Exists("Radio Stations/RadioStream53.msf") Then
                ' Example: an exception while reading RadioStream53.msf leaves every label and the
                ' browser as they were before the click.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream53.msf", System.Text.Encoding.UTF8)
                Dim rtb121 As New RichTextBox
                rtb121.Text = stream
                ' Exit Sub after the message stops the handler entirely. The blocks for 54 to 138
                ' do not run.
                If rtb121.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb121.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb121.Lines(0).ToString
                Label12.Text = rtb121.Lines(1).ToString
                Label17.Text = rtb121.Lines(2).ToString
                Label11.Text = rtb121.Lines(3).ToString
                Label19.Text = rtb121.Lines(4).ToString
                Label7.Text = rtb121.Lines(5).ToString
                Label21.Text = rtb121.Lines(6).ToString
                ' The ninth line of RadioStream53.msf goes to the browser.
                decoder.WebBrowser1.Navigate(rtb121.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 54, an empty RadioStream54.msf is refused before any label changes.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 54" Then
            If IO.File.Exists("Radio Stations/RadioStream54.msf") Then
                ' Example: an empty RadioStream54.msf is read without error and yields an empty
                ' string.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream54.msf", System.Text.Encoding.UTF8)
                Dim rtb123 As New RichTextBox
                rtb123.Text = stream
                ' Zero lines gives Length 0, which is below 9, so the message appears and Exit Sub
                ' runs.
                If rtb123.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb123.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb123.Lines(0).ToString
                Label12.Text = rtb123.Lines(1).ToString
                Label17.Text = rtb123.Lines(2).ToString
                Label11.Text = rtb123.Lines(3).ToString
                Label19.Text = rtb123.Lines(4).ToString
                Label7.Text = rtb123.Lines(5).ToString
                Label21.Text = rtb123.Lines(6).ToString
                ' Index 8 of rtb123 is passed on, and the labels above already show
                ' RadioStream54.msf.
                decoder.WebBrowser1.Navigate(rtb123.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 55" reaches this block, which reads RadioStream55.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 55" Then
            If IO.File.Exists("Radio Stations/RadioStream55.msf") Then
                ' Example: "FavoriteStation5 == 55" reads this file. A line such as
                ' "FavoriteStation5 ==55", with one space missing, reaches no block.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream55.msf", System.Text.Encoding.UTF8)
                Dim rtb125 As New RichTextBox
                rtb125.Text = stream
                ' Example: a nine-line RadioStream55.msf passes, because indexes 0 to 8 all exist.
                If rtb125.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb125.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb125.Lines(0).ToString
                Label12.Text = rtb125.Lines(1).ToString
                Label17.Text = rtb125.Lines(2).ToString
                Label11.Text = rtb125.Lines(3).ToString
                Label19.Text = rtb125.Lines(4).ToString
                Label7.Text = rtb125.Lines(5).ToString
                Label21.Text = rtb125.Lines(6).ToString
                ' The address from index 8 is handed to decoder's browser without any check.
                decoder.WebBrowser1.Navigate(rtb125.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 56 loads RadioStream56.msf and hides Favorites after navigating.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 56" Then
            If IO.File.Exists("Radio Stations/RadioStream56.msf") Then
                ' ReadAllText decodes RadioStream56.msf with UTF-8, whatever the file's own
                ' encoding is.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream56.msf", System.Text.Encoding.UTF8)
                Dim rtb127 As New RichTextBox
                rtb127.Text = stream
                ' Example: a RadioStream56.msf of eight lines is refused, and the message box is
                ' the only visible change.
                If rtb127.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb127.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb127.Lines(0).ToString
                Label12.Text = rtb127.Lines(1).ToString
                Label17.Text = rtb127.Lines(2).ToString
                Label11.Text = rtb127.Lines(3).ToString
                Label19.Text = rtb127.Lines(4).ToString
                Label7.Text = rtb127.Lines(5).ToString
                Label21.Text = rtb127.Lines(6).ToString
                ' Navigation comes before hiding, so Favorites is still visible while Navigate is
                ' being called.
                decoder.WebBrowser1.Navigate(rtb127.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 57, RadioStream57.msf must sit in "Radio Stations" under the current
        ' directory.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 57" Then
            If IO.File.Exists("Radio Stations/RadioStream57.msf") Then
                ' The backslash path here and the forward-slash path in the Exists test above both
                ' resolve to RadioStream57.msf.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream57.msf", System.Text.Encoding.UTF8)
                Dim rtb129 As New RichTextBox
                rtb129.Text = stream
                ' Example: a RadioStream57.msf with nine lines passes, with index 8 as its
                ' address.
                If rtb129.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb129.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb129.Lines(0).ToString
                Label12.Text = rtb129.Lines(1).ToString
                Label17.Text = rtb129.Lines(2).ToString
                Label11.Text = rtb129.Lines(3).ToString
                Label19.Text = rtb129.Lines(4).ToString
                Label7.Text = rtb129.Lines(5).ToString
                Label21.Text = rtb129.Lines(6).ToString
                ' The ninth line of RadioStream57.msf is the browser target.
                decoder.WebBrowser1.Navigate(rtb129.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 58" reaches this block, which opens RadioStream58.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 58" Then
            If IO.File.Exists("Radio Stations/RadioStream58.msf") Then
                ' Example: a read failure on RadioStream58.msf propagates from this line, so
                ' nothing below runs.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream58.msf", System.Text.Encoding.UTF8)
                Dim rtb131 As New RichTextBox
                rtb131.Text = stream
                ' Example: Length 7 fails, so Label2 to Label21 keep their current text.
                If rtb131.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb131.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb131.Lines(0).ToString
                Label12.Text = rtb131.Lines(1).ToString
                Label17.Text = rtb131.Lines(2).ToString
                Label11.Text = rtb131.Lines(3).ToString
                Label19.Text = rtb131.Lines(4).ToString
                Label7.Text = rtb131.Lines(5).ToString
                Label21.Text = rtb131.Lines(6).ToString
                ' Navigate is called after all seven labels are set from RadioStream58.msf.
                decoder.WebBrowser1.Navigate(rtb131.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 59 opens RadioStream59.msf. Its first line becomes Label2's text unless that line
        ' is blank.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 59" Then
            If IO.File.Exists("Radio Stations/RadioStream59.msf") Then
                ' The whole of RadioStream59.msf is read before its first line is tested for
                ' emptiness.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream59.msf", System.Text.Encoding.UTF8)
                Dim rtb133 As New RichTextBox
                rtb133.Text = stream
                ' Example: a RadioStream59.msf with eight lines gives Length 8, which is one below
                ' the minimum, so the message shows.
                If rtb133.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb133.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb133.Lines(0).ToString
                Label12.Text = rtb133.Lines(1).ToString
                Label17.Text = rtb133.Lines(2).ToString
                Label11.Text = rtb133.Lines(3).ToString
                Label19.Text = rtb133.Lines(4).ToString
                Label7.Text = rtb133.Lines(5).ToString
                Label21.Text = rtb133.Lines(6).ToString
                ' The ninth line is passed, and Favorites is hidden on the next line.
                decoder.WebBrowser1.Navigate(rtb133.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 60, a short RadioStream60.msf leaves every label unchanged and the browser
        ' untouched.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 60" Then
            If IO.File.Exists("Radio Stations/RadioStream60.msf") Then
                ' Example: a missing RadioStream60.msf never reaches this line, because the Exists
                ' test above is False.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream60.msf", System.Text.Encoding.UTF8)
                Dim rtb135 As New RichTextBox
                rtb135.Text = stream
                ' Example: Length 4 fails here. Navigate is not called, so the browser keeps its
                ' current page or stream.
                If rtb135.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb135.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb135.Lines(0).ToString
                Label12.Text = rtb135.Lines(1).ToString
                Label17.Text = rtb135.Lines(2).ToString
                Label11.Text = rtb135.Lines(3).ToString
                Label19.Text = rtb135.Lines(4).ToString
                Label7.Text = rtb135.Lines(5).ToString
                Label21.Text = rtb135.Lines(6).ToString
                ' The address comes from index 8 of RadioStream60.msf.
                decoder.WebBrowser1.Navigate(rtb135.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 61" reaches this block, which loads RadioStream61.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 61" Then
            If IO.File.Exists("Radio Stations/RadioStream61.msf") Then
                ' Example: "FavoriteStation5 == 61" reads RadioStream61.msf from the "Radio
                ' Stations" folder under the current directory.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream61.msf", System.Text.Encoding.UTF8)
                Dim rtb137 As New RichTextBox
                rtb137.Text = stream
                ' Example: Length 9 passes, and the title, the six details and the address are all
                ' in range.
                If rtb137.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb137.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb137.Lines(0).ToString
                Label12.Text = rtb137.Lines(1).ToString
                Label17.Text = rtb137.Lines(2).ToString
                Label11.Text = rtb137.Lines(3).ToString
                Label19.Text = rtb137.Lines(4).ToString
                Label7.Text = rtb137.Lines(5).ToString
                Label21.Text = rtb137.Lines(6).ToString
                ' The browser is told to load the ninth line, and the handler moves on at once.
                decoder.WebBrowser1.Navigate(rtb137.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 62 maps to RadioStream62.msf, whose ninth line holds the address.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 62" Then
            If IO.File.Exists("Radio Stations/RadioStream62.msf") Then
                ' Example: the ninth line of RadioStream62.msf becomes the address once the file
                ' passes the count check below.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream62.msf", System.Text.Encoding.UTF8)
                Dim rtb139 As New RichTextBox
                rtb139.Text = stream
                ' Example: a RadioStream62.msf of three lines fails, and the message appears.
                If rtb139.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb139.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb139.Lines(0).ToString
                Label12.Text = rtb139.Lines(1).ToString
                Label17.Text = rtb139.Lines(2).ToString
                Label11.Text = rtb139.Lines(3).ToString
                Label19.Text = rtb139.Lines(4).ToString
                Label7.Text = rtb139.Lines(5).ToString
                Label21.Text = rtb139.Lines(6).ToString
                ' Navigate on decoder's browser receives index 8, the ninth line.
                decoder.WebBrowser1.Navigate(rtb139.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 63, a missing RadioStream63.msf makes the click a no-op beyond Button20's
        ' handler.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 63" Then
            If IO.File.Exists("Radio Stations/RadioStream63.msf") Then
                ' The read of RadioStream63.msf happens only when the Exists test above passed.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream63.msf", System.Text.Encoding.UTF8)
                Dim rtb141 As New RichTextBox
                rtb141.Text = stream
                ' Example: Length 8 fails. Index 7 exists, but index 8 does not.
                If rtb141.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb141.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb141.Lines(0).ToString
                Label12.Text = rtb141.Lines(1).ToString
                Label17.Text = rtb141.Lines(2).ToString
                Label11.Text = rtb141.Lines(3).ToString
                Label19.Text = rtb141.Lines(4).ToString
                Label7.Text = rtb141.Lines(5).ToString
                Label21.Text = rtb141.Lines(6).ToString
                ' The ninth line of RadioStream63.msf goes to the browser unaltered.
                decoder.WebBrowser1.Navigate(rtb141.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 64" reaches this block, which reads RadioStream64.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 64" Then
            If IO.File.Exists("Radio Stations/RadioStream64.msf") Then
                ' Example: "FavoriteStation5 == 64" leads to this read, and no other slot string
                ' reaches it.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream64.msf", System.Text.Encoding.UTF8)
                Dim rtb143 As New RichTextBox
                rtb143.Text = stream
                ' Example: a nine-line RadioStream64.msf passes, with Length exactly 9.
                If rtb143.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb143.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb143.Lines(0).ToString
                Label12.Text = rtb143.Lines(1).ToString
                Label17.Text = rtb143.Lines(2).ToString
                Label11.Text = rtb143.Lines(3).ToString
                Label19.Text = rtb143.Lines(4).ToString
                Label7.Text = rtb143.Lines(5).ToString
                Label21.Text = rtb143.Lines(6).ToString
                ' The browser is pointed at index 8, and Favorites hides next.
                decoder.WebBrowser1.Navigate(rtb143.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 65 loads RadioStream65.msf with the same nine-line layout as every other station
        ' file.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 65" Then
            If IO.File.Exists("Radio Stations/RadioStream65.msf") Then
                ' Example: RadioStream65.msf is read in UTF-8, and invalid bytes become
                ' replacement characters in the labels.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream65.msf", System.Text.Encoding.UTF8)
                Dim rtb145 As New RichTextBox
                rtb145.Text = stream
                ' Example: a RadioStream65.msf of five lines fails, and the labels keep the
                ' previous station.
                If rtb145.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb145.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb145.Lines(0).ToString
                Label12.Text = rtb145.Lines(1).ToString
                Label17.Text = rtb145.Lines(2).ToString
                Label11.Text = rtb145.Lines(3).ToString
                Label19.Text = rtb145.Lines(4).ToString
                Label7.Text = rtb145.Lines(5).ToString
                Label21.Text = rtb145.Lines(6).ToString
                ' Index 8 of RadioStream65.msf is passed as the stream address.
                decoder.WebBrowser1.Navigate(rtb145.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 66, RadioStream66.msf needs nine lines. Eight lines would be refused.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 66" Then
            If IO.File.Exists("Radio Stations/RadioStream66.msf") Then
                ' Example: the read of RadioStream66.msf fails with an exception if the file was
                ' locked after the Exists test.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream66.msf", System.Text.Encoding.UTF8)
                Dim rtb147 As New RichTextBox
                rtb147.Text = stream
                ' Example: Length 8 fails and Length 9 passes, so one extra line decides whether
                ' slot 66 loads.
                If rtb147.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb147.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb147.Lines(0).ToString
                Label12.Text = rtb147.Lines(1).ToString
                Label17.Text = rtb147.Lines(2).ToString
                Label11.Text = rtb147.Lines(3).ToString
                Label19.Text = rtb147.Lines(4).ToString
                Label7.Text = rtb147.Lines(5).ToString
                Label21.Text = rtb147.Lines(6).ToString
                ' Navigate receives the ninth line of RadioStream66.msf.
                decoder.WebBrowser1.Navigate(rtb147.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 67" reaches this block, which opens RadioStream67.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 67" Then
            If IO.File.Exists("Radio Stations/RadioStream67.msf") Then
                ' Example: "FavoriteStation5 == 67" reads RadioStream67.msf, and the number 67
                ' appears in the test string and in both paths.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream67.msf", System.Text.Encoding.UTF8)
                Dim rtb149 As New RichTextBox
                rtb149.Text = stream
                ' Example: a RadioStream67.msf of nine lines passes, and the seven labels are
                ' filled in order.
                If rtb149.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb149.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb149.Lines(0).ToString
                Label12.Text = rtb149.Lines(1).ToString
                Label17.Text = rtb149.Lines(2).ToString
                Label11.Text = rtb149.Lines(3).ToString
                Label19.Text = rtb149.Lines(4).ToString
                Label7.Text = rtb149.Lines(5).ToString
                Label21.Text = rtb149.Lines(6).ToString
                ' Index 8 of rtb149 goes to the browser. Index 7 is skipped.
                decoder.WebBrowser1.Navigate(rtb149.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 68 opens RadioStream68.msf and passes its ninth line to Navigate as it is.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 68" Then
            If IO.File.Exists("Radio Stations/RadioStream68.msf") Then
                ' Example: a RadioStream68.msf with Unix line endings gives the same nine lines as
                ' one with Windows line endings.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream68.msf", System.Text.Encoding.UTF8)
                Dim rtb151 As New RichTextBox
                rtb151.Text = stream
                ' Example: Length 6 fails, and the handler ends after the message.
                If rtb151.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb151.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb151.Lines(0).ToString
                Label12.Text = rtb151.Lines(1).ToString
                Label17.Text = rtb151.Lines(2).ToString
                Label11.Text = rtb151.Lines(3).ToString
                Label19.Text = rtb151.Lines(4).ToString
                Label7.Text = rtb151.Lines(5).ToString
                Label21.Text = rtb151.Lines(6).ToString
                ' The ninth line of RadioStream68.msf is passed to decoder's browser.
                decoder.WebBrowser1.Navigate(rtb151.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 69, a RadioStream69.msf that disappears after the Exists check throws at the
        ' read.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 69" Then
            If IO.File.Exists("Radio Stations/RadioStream69.msf") Then
                ' Example: a RadioStream69.msf present during the Exists test but gone here raises
                ' FileNotFoundException from this line.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream69.msf", System.Text.Encoding.UTF8)
                Dim rtb153 As New RichTextBox
                rtb153.Text = stream
                ' Example: a nine-line RadioStream69.msf passes the check, and indexes 0 to 8 are
                ' in range.
                If rtb153.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb153.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb153.Lines(0).ToString
                Label12.Text = rtb153.Lines(1).ToString
                Label17.Text = rtb153.Lines(2).ToString
                Label11.Text = rtb153.Lines(3).ToString
                Label19.Text = rtb153.Lines(4).ToString
                Label7.Text = rtb153.Lines(5).ToString
                Label21.Text = rtb153.Lines(6).ToString
                ' Index 8 of rtb153 is the address.
                decoder.WebBrowser1.Navigate(rtb153.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 70" reaches this block, which loads RadioStream70.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 70" Then
            If IO.File.Exists("Radio Stations/RadioStream70.msf") Then
                ' Example: "FavoriteStation5 == 70" reaches this read of RadioStream70.msf, and
                ' "FavoriteStation5 == 7" is handled by its own block.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream70.msf", System.Text.Encoding.UTF8)
                Dim rtb155 As New RichTextBox
                rtb155.Text = stream
                ' Example: Length 8 fails, so Favorites stays visible.
                If rtb155.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb155.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb155.Lines(0).ToString
                Label12.Text = rtb155.Lines(1).ToString
                Label17.Text = rtb155.Lines(2).ToString
                Label11.Text = rtb155.Lines(3).ToString
                Label19.Text = rtb155.Lines(4).ToString
                Label7.Text = rtb155.Lines(5).ToString
                Label21.Text = rtb155.Lines(6).ToString
                ' The ninth line of RadioStream70.msf becomes the browser address.
                decoder.WebBrowser1.Navigate(rtb155.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 71 maps to RadioStream71.msf. Blank detail lines show as empty labels.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 71" Then
            If IO.File.Exists("Radio Stations/RadioStream71.msf") Then
                ' Example: RadioStream71.msf is decoded as UTF-8 before its lines are split.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream71.msf", System.Text.Encoding.UTF8)
                Dim rtb157 As New RichTextBox
                rtb157.Text = stream
                ' Example: a nine-line RadioStream71.msf whose detail lines are all blank still
                ' passes.
                If rtb157.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb157.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb157.Lines(0).ToString
                Label12.Text = rtb157.Lines(1).ToString
                Label17.Text = rtb157.Lines(2).ToString
                Label11.Text = rtb157.Lines(3).ToString
                Label19.Text = rtb157.Lines(4).ToString
                Label7.Text = rtb157.Lines(5).ToString
                Label21.Text = rtb157.Lines(6).ToString
                ' The address is index 8 of RadioStream71.msf.
                decoder.WebBrowser1.Navigate(rtb157.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 72, RadioStream72.msf is read only if File.Exists returns True.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 72" Then
            If IO.File.Exists("Radio Stations/RadioStream72.msf") Then
                ' Example: a RadioStream72.msf the user cannot read passes File.Exists as False,
                ' so this line is not reached.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream72.msf", System.Text.Encoding.UTF8)
                Dim rtb159 As New RichTextBox
                rtb159.Text = stream
                ' Example: Length 2 fails, and the message is shown.
                If rtb159.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb159.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb159.Lines(0).ToString
                Label12.Text = rtb159.Lines(1).ToString
                Label17.Text = rtb159.Lines(2).ToString
                Label11.Text = rtb159.Lines(3).ToString
                Label19.Text = rtb159.Lines(4).ToString
                Label7.Text = rtb159.Lines(5).ToString
                Label21.Text = rtb159.Lines(6).ToString
                ' Navigate receives the ninth line of RadioStream72.msf.
                decoder.WebBrowser1.Navigate(rtb159.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 73" reaches this block, which reads RadioStream73.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 73" Then
            If IO.File.Exists("Radio Stations/RadioStream73.msf") Then
                ' Example: "FavoriteStation5 == 73" leads here and reads RadioStream73.msf.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream73.msf", System.Text.Encoding.UTF8)
                Dim rtb161 As New RichTextBox
                rtb161.Text = stream
                ' Example: a nine-line RadioStream73.msf passes.
                If rtb161.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb161.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb161.Lines(0).ToString
                Label12.Text = rtb161.Lines(1).ToString
                Label17.Text = rtb161.Lines(2).ToString
                Label11.Text = rtb161.Lines(3).ToString
                Label19.Text = rtb161.Lines(4).ToString
                Label7.Text = rtb161.Lines(5).ToString
                Label21.Text = rtb161.Lines(6).ToString
                ' Index 8 is passed to decoder's browser.
                decoder.WebBrowser1.Navigate(rtb161.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 74 loads RadioStream74.msf, and Favorites is hidden only after all of its lines
        ' are read.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 74" Then
            If IO.File.Exists("Radio Stations/RadioStream74.msf") Then
                ' Example: an exception from reading RadioStream74.msf leaves Favorites visible,
                ' because Hide is never reached.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream74.msf", System.Text.Encoding.UTF8)
                Dim rtb163 As New RichTextBox
                rtb163.Text = stream
                ' Example: Length 8 fails and no label changes.
                If rtb163.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb163.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb163.Lines(0).ToString
                Label12.Text = rtb163.Lines(1).ToString
                Label17.Text = rtb163.Lines(2).ToString
                Label11.Text = rtb163.Lines(3).ToString
                Label19.Text = rtb163.Lines(4).ToString
                Label7.Text = rtb163.Lines(5).ToString
                Label21.Text = rtb163.Lines(6).ToString
                ' The ninth line of RadioStream74.msf is the browser target.
                decoder.WebBrowser1.Navigate(rtb163.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 75, an empty RadioStream75.msf is refused by the line-count check.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 75" Then
            If IO.File.Exists("Radio Stations/RadioStream75.msf") Then
                ' Example: an empty RadioStream75.msf yields an empty string here without error.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream75.msf", System.Text.Encoding.UTF8)
                Dim rtb165 As New RichTextBox
                rtb165.Text = stream
                ' Zero lines from an empty file gives Length 0, which fails this check.
                If rtb165.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb165.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb165.Lines(0).ToString
                Label12.Text = rtb165.Lines(1).ToString
                Label17.Text = rtb165.Lines(2).ToString
                Label11.Text = rtb165.Lines(3).ToString
                Label19.Text = rtb165.Lines(4).ToString
                Label7.Text = rtb165.Lines(5).ToString
                Label21.Text = rtb165.Lines(6).ToString
                ' Index 8 of RadioStream75.msf becomes the address.
                decoder.WebBrowser1.Navigate(rtb165.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 76" reaches this block, which opens RadioStream76.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 76" Then
            If IO.File.Exists("Radio Stations/RadioStream76.msf") Then
                ' Example: "FavoriteStation5 == 76" reads RadioStream76.msf from "Radio Stations".
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream76.msf", System.Text.Encoding.UTF8)
                Dim rtb167 As New RichTextBox
                rtb167.Text = stream
                ' Example: Length 9 passes for a nine-line RadioStream76.msf.
                If rtb167.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb167.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb167.Lines(0).ToString
                Label12.Text = rtb167.Lines(1).ToString
                Label17.Text = rtb167.Lines(2).ToString
                Label11.Text = rtb167.Lines(3).ToString
                Label19.Text = rtb167.Lines(4).ToString
                Label7.Text = rtb167.Lines(5).ToString
                Label21.Text = rtb167.Lines(6).ToString
                ' The ninth line goes to Navigate.
                decoder.WebBrowser1.Navigate(rtb167.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 77 opens RadioStream77.msf. Its title line falls back to fixed text when blank.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 77" Then
            If IO.File.Exists("Radio Stations/RadioStream77.msf") Then
                ' Example: RadioStream77.msf is decoded as UTF-8 before its title line is tested.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream77.msf", System.Text.Encoding.UTF8)
                Dim rtb169 As New RichTextBox
                rtb169.Text = stream
                ' Example: a RadioStream77.msf of eight lines fails here, before the title test
                ' runs.
                If rtb169.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb169.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb169.Lines(0).ToString
                Label12.Text = rtb169.Lines(1).ToString
                Label17.Text = rtb169.Lines(2).ToString
                Label11.Text = rtb169.Lines(3).ToString
                Label19.Text = rtb169.Lines(4).ToString
                Label7.Text = rtb169.Lines(5).ToString
                Label21.Text = rtb169.Lines(6).ToString
                ' The address is the ninth line of RadioStream77.msf.
                decoder.WebBrowser1.Navigate(rtb169.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 78, a missing RadioStream78.msf keeps the current station details on screen.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 78" Then
            If IO.File.Exists("Radio Stations/RadioStream78.msf") Then
                ' Example: RadioStream78.msf is read only after File.Exists returned True for it.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream78.msf", System.Text.Encoding.UTF8)
                Dim rtb171 As New RichTextBox
                rtb171.Text = stream
                ' Example: Length 3 fails, and the current station details stay on screen.
                If rtb171.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb171.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb171.Lines(0).ToString
                Label12.Text = rtb171.Lines(1).ToString
                Label17.Text = rtb171.Lines(2).ToString
                Label11.Text = rtb171.Lines(3).ToString
                Label19.Text = rtb171.Lines(4).ToString
                Label7.Text = rtb171.Lines(5).ToString
                Label21.Text = rtb171.Lines(6).ToString
                ' Index 8 of RadioStream78.msf is passed to the browser.
                decoder.WebBrowser1.Navigate(rtb171.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 79" reaches this block, which loads RadioStream79.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 79" Then
            If IO.File.Exists("Radio Stations/RadioStream79.msf") Then
                ' Example: "FavoriteStation5 == 79" leads here, and RadioStream79.msf is read
                ' whole.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream79.msf", System.Text.Encoding.UTF8)
                Dim rtb173 As New RichTextBox
                rtb173.Text = stream
                ' Example: a nine-line RadioStream79.msf passes.
                If rtb173.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb173.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb173.Lines(0).ToString
                Label12.Text = rtb173.Lines(1).ToString
                Label17.Text = rtb173.Lines(2).ToString
                Label11.Text = rtb173.Lines(3).ToString
                Label19.Text = rtb173.Lines(4).ToString
                Label7.Text = rtb173.Lines(5).ToString
                Label21.Text = rtb173.Lines(6).ToString
                ' The ninth line of RadioStream79.msf becomes the address.
                decoder.WebBrowser1.Navigate(rtb173.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 80 maps to RadioStream80.msf, and the address comes from its line index 8.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 80" Then
            If IO.File.Exists("Radio Stations/RadioStream80.msf") Then
                ' Example: RadioStream80.msf is read with UTF-8 decoding.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream80.msf", System.Text.Encoding.UTF8)
                Dim rtb175 As New RichTextBox
                rtb175.Text = stream
                ' Example: Length 8 fails, so the address line is never reached.
                If rtb175.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb175.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb175.Lines(0).ToString
                Label12.Text = rtb175.Lines(1).ToString
                Label17.Text = rtb175.Lines(2).ToString
                Label11.Text = rtb175.Lines(3).ToString
                Label19.Text = rtb175.Lines(4).ToString
                Label7.Text = rtb175.Lines(5).ToString
                Label21.Text = rtb175.Lines(6).ToString
                ' The browser receives the ninth line of RadioStream80.msf.
                decoder.WebBrowser1.Navigate(rtb175.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 81, RadioStream81.msf with fewer than nine lines is refused without any label
        ' updates.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 81" Then
            If IO.File.Exists("Radio Stations/RadioStream81.msf") Then
                ' Example: a locked RadioStream81.msf raises IOException from this read.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream81.msf", System.Text.Encoding.UTF8)
                Dim rtb177 As New RichTextBox
                rtb177.Text = stream
                ' Example: a nine-line RadioStream81.msf passes, and all indexes are in range.
                If rtb177.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb177.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb177.Lines(0).ToString
                Label12.Text = rtb177.Lines(1).ToString
                Label17.Text = rtb177.Lines(2).ToString
                Label11.Text = rtb177.Lines(3).ToString
                Label19.Text = rtb177.Lines(4).ToString
                Label7.Text = rtb177.Lines(5).ToString
                Label21.Text = rtb177.Lines(6).ToString
                ' Index 8 of RadioStream81.msf goes to Navigate.
                decoder.WebBrowser1.Navigate(rtb177.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 82" reaches this block, which reads RadioStream82.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 82" Then
            If IO.File.Exists("Radio Stations/RadioStream82.msf") Then
                ' Example: "FavoriteStation5 == 82" reads RadioStream82.msf.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream82.msf", System.Text.Encoding.UTF8)
                Dim rtb179 As New RichTextBox
                rtb179.Text = stream
                ' Example: Length 5 fails, and the message appears.
                If rtb179.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb179.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb179.Lines(0).ToString
                Label12.Text = rtb179.Lines(1).ToString
                Label17.Text = rtb179.Lines(2).ToString
                Label11.Text = rtb179.Lines(3).ToString
                Label19.Text = rtb179.Lines(4).ToString
                Label7.Text = rtb179.Lines(5).ToString
                Label21.Text = rtb179.Lines(6).ToString
                ' The ninth line of RadioStream82.msf is the address.
                decoder.WebBrowser1.Navigate(rtb179.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 83 loads RadioStream83.msf. Navigation does not wait for the stream.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 83" Then
            If IO.File.Exists("Radio Stations/RadioStream83.msf") Then
                ' Example: RadioStream83.msf is decoded as UTF-8.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream83.msf", System.Text.Encoding.UTF8)
                Dim rtb181 As New RichTextBox
                rtb181.Text = stream
                ' Example: a nine-line RadioStream83.msf passes.
                If rtb181.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb181.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb181.Lines(0).ToString
                Label12.Text = rtb181.Lines(1).ToString
                Label17.Text = rtb181.Lines(2).ToString
                Label11.Text = rtb181.Lines(3).ToString
                Label19.Text = rtb181.Lines(4).ToString
                Label7.Text = rtb181.Lines(5).ToString
                Label21.Text = rtb181.Lines(6).ToString
                ' The ninth line of RadioStream83.msf is the target.
                decoder.WebBrowser1.Navigate(rtb181.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 84, RadioStream84.msf is looked up relative to the current directory.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 84" Then
            If IO.File.Exists("Radio Stations/RadioStream84.msf") Then
                ' Example: the backslash path reads the same RadioStream84.msf that the
                ' forward-slash Exists test found.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream84.msf", System.Text.Encoding.UTF8)
                Dim rtb183 As New RichTextBox
                rtb183.Text = stream
                ' Example: Length 8 fails, and the labels are unchanged.
                If rtb183.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb183.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb183.Lines(0).ToString
                Label12.Text = rtb183.Lines(1).ToString
                Label17.Text = rtb183.Lines(2).ToString
                Label11.Text = rtb183.Lines(3).ToString
                Label19.Text = rtb183.Lines(4).ToString
                Label7.Text = rtb183.Lines(5).ToString
                Label21.Text = rtb183.Lines(6).ToString
                ' Index 8 of RadioStream84.msf goes to the browser.
                decoder.WebBrowser1.Navigate(rtb183.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 85" reaches this block, which opens RadioStream85.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 85" Then
            If IO.File.Exists("Radio Stations/RadioStream85.msf") Then
                ' Example: "FavoriteStation5 == 85" reads RadioStream85.msf.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream85.msf", System.Text.Encoding.UTF8)
                Dim rtb185 As New RichTextBox
                rtb185.Text = stream
                ' Example: a nine-line RadioStream85.msf passes.
                If rtb185.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb185.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb185.Lines(0).ToString
                Label12.Text = rtb185.Lines(1).ToString
                Label17.Text = rtb185.Lines(2).ToString
                Label11.Text = rtb185.Lines(3).ToString
                Label19.Text = rtb185.Lines(4).ToString
                Label7.Text = rtb185.Lines(5).ToString
                Label21.Text = rtb185.Lines(6).ToString
                ' The ninth line of RadioStream85.msf is passed.
                decoder.WebBrowser1.Navigate(rtb185.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 86 opens RadioStream86.msf and fills the seven labels in a fixed order.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 86" Then
            If IO.File.Exists("Radio Stations/RadioStream86.msf") Then
                ' Example: RadioStream86.msf is read whole before it is split.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream86.msf", System.Text.Encoding.UTF8)
                Dim rtb187 As New RichTextBox
                rtb187.Text = stream
                ' Example: Length 7 fails.
                If rtb187.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb187.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb187.Lines(0).ToString
                Label12.Text = rtb187.Lines(1).ToString
                Label17.Text = rtb187.Lines(2).ToString
                Label11.Text = rtb187.Lines(3).ToString
                Label19.Text = rtb187.Lines(4).ToString
                Label7.Text = rtb187.Lines(5).ToString
                Label21.Text = rtb187.Lines(6).ToString
                ' Index 8 of RadioStream86.msf is the address.
                decoder.WebBrowser1.Navigate(rtb187.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 87, a missing RadioStream87.msf leaves Favorites shown.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 87" Then
            If IO.File.Exists("Radio Stations/RadioStream87.msf") Then
                ' Example: RadioStream87.msf is read only when File.Exists returns True for it.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream87.msf", System.Text.Encoding.UTF8)
                Dim rtb189 As New RichTextBox
                rtb189.Text = stream
                ' Example: a nine-line RadioStream87.msf passes.
                If rtb189.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb189.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb189.Lines(0).ToString
                Label12.Text = rtb189.Lines(1).ToString
                Label17.Text = rtb189.Lines(2).ToString
                Label11.Text = rtb189.Lines(3).ToString
                Label19.Text = rtb189.Lines(4).ToString
                Label7.Text = rtb189.Lines(5).ToString
                Label21.Text = rtb189.Lines(6).ToString
                ' The ninth line of RadioStream87.msf goes to the browser.
                decoder.WebBrowser1.Navigate(rtb189.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 88" reaches this block, which loads RadioStream88.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 88" Then
            If IO.File.Exists("Radio Stations/RadioStream88.msf") Then
                ' Example: "FavoriteStation5 == 88" reads RadioStream88.msf.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream88.msf", System.Text.Encoding.UTF8)
                Dim rtb191 As New RichTextBox
                rtb191.Text = stream
                ' Example: Length 8 fails.
                If rtb191.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb191.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb191.Lines(0).ToString
                Label12.Text = rtb191.Lines(1).ToString
                Label17.Text = rtb191.Lines(2).ToString
                Label11.Text = rtb191.Lines(3).ToString
                Label19.Text = rtb191.Lines(4).ToString
                Label7.Text = rtb191.Lines(5).ToString
                Label21.Text = rtb191.Lines(6).ToString
                ' Index 8 of RadioStream88.msf becomes the address.
                decoder.WebBrowser1.Navigate(rtb191.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 89 maps to RadioStream89.msf. Its line index 7 is never read here.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 89" Then
            If IO.File.Exists("Radio Stations/RadioStream89.msf") Then
                ' Example: RadioStream89.msf is decoded as UTF-8.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream89.msf", System.Text.Encoding.UTF8)
                Dim rtb193 As New RichTextBox
                rtb193.Text = stream
                ' Example: a nine-line RadioStream89.msf passes, and its index 7 is skipped.
                If rtb193.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb193.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb193.Lines(0).ToString
                Label12.Text = rtb193.Lines(1).ToString
                Label17.Text = rtb193.Lines(2).ToString
                Label11.Text = rtb193.Lines(3).ToString
                Label19.Text = rtb193.Lines(4).ToString
                Label7.Text = rtb193.Lines(5).ToString
                Label21.Text = rtb193.Lines(6).ToString
                ' The ninth line of RadioStream89.msf is passed.
                decoder.WebBrowser1.Navigate(rtb193.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 90, RadioStream90.msf must have at least nine lines.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 90" Then
            If IO.File.Exists("Radio Stations/RadioStream90.msf") Then
                ' Example: a read failure on RadioStream90.msf raises from here without a message
                ' box.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream90.msf", System.Text.Encoding.UTF8)
                Dim rtb195 As New RichTextBox
                rtb195.Text = stream
                ' Example: Length 9 passes and Length 8 fails.
                If rtb195.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb195.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb195.Lines(0).ToString
                Label12.Text = rtb195.Lines(1).ToString
                Label17.Text = rtb195.Lines(2).ToString
                Label11.Text = rtb195.Lines(3).ToString
                Label19.Text = rtb195.Lines(4).ToString
                Label7.Text = rtb195.Lines(5).ToString
                Label21.Text = rtb195.Lines(6).ToString
                ' Index 8 of RadioStream90.msf goes to Navigate.
                decoder.WebBrowser1.Navigate(rtb195.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 91" reaches this block, which reads RadioStream91.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 91" Then
            If IO.File.Exists("Radio Stations/RadioStream91.msf") Then
                ' Example: "FavoriteStation5 == 91" reads RadioStream91.msf.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream91.msf", System.Text.Encoding.UTF8)
                Dim rtb197 As New RichTextBox
                rtb197.Text = stream
                ' Example: Length 6 fails.
                If rtb197.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb197.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb197.Lines(0).ToString
                Label12.Text = rtb197.Lines(1).ToString
                Label17.Text = rtb197.Lines(2).ToString
                Label11.Text = rtb197.Lines(3).ToString
                Label19.Text = rtb197.Lines(4).ToString
                Label7.Text = rtb197.Lines(5).ToString
                Label21.Text = rtb197.Lines(6).ToString
                ' The ninth line of RadioStream91.msf is the address.
                decoder.WebBrowser1.Navigate(rtb197.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 92 loads RadioStream92.msf, and its ninth line becomes the browser address.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 92" Then
            If IO.File.Exists("Radio Stations/RadioStream92.msf") Then
                ' Example: RadioStream92.msf is read with UTF-8.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream92.msf", System.Text.Encoding.UTF8)
                Dim rtb199 As New RichTextBox
                rtb199.Text = stream
                ' Example: a nine-line RadioStream92.msf passes.
                If rtb199.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb199.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb199.Lines(0).ToString
                Label12.Text = rtb199.Lines(1).ToString
                Label17.Text = rtb199.Lines(2).ToString
                Label11.Text = rtb199.Lines(3).ToString
                Label19.Text = rtb199.Lines(4).ToString
                Label7.Text = rtb199.Lines(5).ToString
                Label21.Text = rtb199.Lines(6).ToString
                ' Index 8 of RadioStream92.msf goes to the browser.
                decoder.WebBrowser1.Navigate(rtb199.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 93, an empty RadioStream93.msf is refused before the fallback title applies.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 93" Then
            If IO.File.Exists("Radio Stations/RadioStream93.msf") Then
                ' Example: an empty RadioStream93.msf yields an empty string here.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream93.msf", System.Text.Encoding.UTF8)
                Dim rtb201 As New RichTextBox
                rtb201.Text = stream
                ' Length 0 fails this check.
                If rtb201.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb201.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb201.Lines(0).ToString
                Label12.Text = rtb201.Lines(1).ToString
                Label17.Text = rtb201.Lines(2).ToString
                Label11.Text = rtb201.Lines(3).ToString
                Label19.Text = rtb201.Lines(4).ToString
                Label7.Text = rtb201.Lines(5).ToString
                Label21.Text = rtb201.Lines(6).ToString
                ' The ninth line of RadioStream93.msf is passed.
                decoder.WebBrowser1.Navigate(rtb201.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 94" reaches this block, which opens RadioStream94.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 94" Then
            If IO.File.Exists("Radio Stations/RadioStream94.msf") Then
                ' Example: "FavoriteStation5 == 94" reads RadioStream94.msf.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream94.msf", System.Text.Encoding.UTF8)
                Dim rtb203 As New RichTextBox
                rtb203.Text = stream
                ' Example: a nine-line RadioStream94.msf passes.
                If rtb203.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb203.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb203.Lines(0).ToString
                Label12.Text = rtb203.Lines(1).ToString
                Label17.Text = rtb203.Lines(2).ToString
                Label11.Text = rtb203.Lines(3).ToString
                Label19.Text = rtb203.Lines(4).ToString
                Label7.Text = rtb203.Lines(5).ToString
                Label21.Text = rtb203.Lines(6).ToString
                ' Index 8 of RadioStream94.msf becomes the address.
                decoder.WebBrowser1.Navigate(rtb203.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 95 opens RadioStream95.msf. A read failure escapes this handler uncaught.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 95" Then
            If IO.File.Exists("Radio Stations/RadioStream95.msf") Then
                ' Example: a locked RadioStream95.msf raises from this read.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream95.msf", System.Text.Encoding.UTF8)
                Dim rtb205 As New RichTextBox
                rtb205.Text = stream
                ' Example: Length 8 fails.
                If rtb205.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb205.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb205.Lines(0).ToString
                Label12.Text = rtb205.Lines(1).ToString
                Label17.Text = rtb205.Lines(2).ToString
                Label11.Text = rtb205.Lines(3).ToString
                Label19.Text = rtb205.Lines(4).ToString
                Label7.Text = rtb205.Lines(5).ToString
                Label21.Text = rtb205.Lines(6).ToString
                ' The ninth line of RadioStream95.msf goes to the browser.
                decoder.WebBrowser1.Navigate(rtb205.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 96, RadioStream96.msf fills the labels before Navigate is called.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 96" Then
            If IO.File.Exists("Radio Stations/RadioStream96.msf") Then
                ' Example: RadioStream96.msf is decoded as UTF-8.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream96.msf", System.Text.Encoding.UTF8)
                Dim rtb207 As New RichTextBox
                rtb207.Text = stream
                ' Example: a nine-line RadioStream96.msf passes.
                If rtb207.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb207.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb207.Lines(0).ToString
                Label12.Text = rtb207.Lines(1).ToString
                Label17.Text = rtb207.Lines(2).ToString
                Label11.Text = rtb207.Lines(3).ToString
                Label19.Text = rtb207.Lines(4).ToString
                Label7.Text = rtb207.Lines(5).ToString
                Label21.Text = rtb207.Lines(6).ToString
                ' Index 8 of RadioStream96.msf is passed.
                decoder.WebBrowser1.Navigate(rtb207.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 97" reaches this block, which loads RadioStream97.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 97" Then
            If IO.File.Exists("Radio Stations/RadioStream97.msf") Then
                ' Example: "FavoriteStation5 == 97" reads RadioStream97.msf.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream97.msf", System.Text.Encoding.UTF8)
                Dim rtb209 As New RichTextBox
                rtb209.Text = stream
                ' Example: Length 4 fails.
                If rtb209.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb209.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb209.Lines(0).ToString
                Label12.Text = rtb209.Lines(1).ToString
                Label17.Text = rtb209.Lines(2).ToString
                Label11.Text = rtb209.Lines(3).ToString
                Label19.Text = rtb209.Lines(4).ToString
                Label7.Text = rtb209.Lines(5).ToString
                Label21.Text = rtb209.Lines(6).ToString
                ' The ninth line of RadioStream97.msf is the address.
                decoder.WebBrowser1.Navigate(rtb209.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 98 maps to RadioStream98.msf. A missing file skips the block without a message.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 98" Then
            If IO.File.Exists("Radio Stations/RadioStream98.msf") Then
                ' Example: RadioStream98.msf is read only when File.Exists returns True.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream98.msf", System.Text.Encoding.UTF8)
                Dim rtb211 As New RichTextBox
                rtb211.Text = stream
                ' Example: a nine-line RadioStream98.msf passes.
                If rtb211.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb211.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb211.Lines(0).ToString
                Label12.Text = rtb211.Lines(1).ToString
                Label17.Text = rtb211.Lines(2).ToString
                Label11.Text = rtb211.Lines(3).ToString
                Label19.Text = rtb211.Lines(4).ToString
                Label7.Text = rtb211.Lines(5).ToString
                Label21.Text = rtb211.Lines(6).ToString
                ' Index 8 of RadioStream98.msf goes to Navigate.
                decoder.WebBrowser1.Navigate(rtb211.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 99, RadioStream99.msf with eight or fewer lines is refused well before the
        ' address line.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 99" Then
            If IO.File.Exists("Radio Stations/RadioStream99.msf") Then
                ' Example: RadioStream99.msf is read with UTF-8.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream99.msf", System.Text.Encoding.UTF8)
                Dim rtb213 As New RichTextBox
                rtb213.Text = stream
                ' Example: Length 8 fails.
                If rtb213.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb213.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb213.Lines(0).ToString
                Label12.Text = rtb213.Lines(1).ToString
                Label17.Text = rtb213.Lines(2).ToString
                Label11.Text = rtb213.Lines(3).ToString
                Label19.Text = rtb213.Lines(4).ToString
                Label7.Text = rtb213.Lines(5).ToString
                Label21.Text = rtb213.Lines(6).ToString
                ' The ninth line of RadioStream99.msf is passed.
                decoder.WebBrowser1.Navigate(rtb213.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' The first three-digit value. Only the exact text "FavoriteStation5 == 100" matches, so a
        ' padded form such as "== 0100" reaches no block.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 100" Then
            If IO.File.Exists("Radio Stations/RadioStream100.msf") Then
                ' Example: "FavoriteStation5 == 100" reads RadioStream100.msf, with a three-digit
                ' name.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream100.msf", System.Text.Encoding.UTF8)
                Dim rtb215 As New RichTextBox
                rtb215.Text = stream
                ' Example: a nine-line RadioStream100.msf passes.
                If rtb215.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb215.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb215.Lines(0).ToString
                Label12.Text = rtb215.Lines(1).ToString
                Label17.Text = rtb215.Lines(2).ToString
                Label11.Text = rtb215.Lines(3).ToString
                Label19.Text = rtb215.Lines(4).ToString
                Label7.Text = rtb215.Lines(5).ToString
                Label21.Text = rtb215.Lines(6).ToString
                ' Index 8 of RadioStream100.msf becomes the address.
                decoder.WebBrowser1.Navigate(rtb215.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 101 loads RadioStream101.msf, and its ninth line becomes the stream address.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 101" Then
            If IO.File.Exists("Radio Stations/RadioStream101.msf") Then
                ' Example: a read failure on RadioStream101.msf raises from here.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream101.msf", System.Text.Encoding.UTF8)
                Dim rtb217 As New RichTextBox
                rtb217.Text = stream
                ' Example: Length 7 fails.
                If rtb217.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb217.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb217.Lines(0).ToString
                Label12.Text = rtb217.Lines(1).ToString
                Label17.Text = rtb217.Lines(2).ToString
                Label11.Text = rtb217.Lines(3).ToString
                Label19.Text = rtb217.Lines(4).ToString
                Label7.Text = rtb217.Lines(5).ToString
                Label21.Text = rtb217.Lines(6).ToString
                ' The ninth line of RadioStream101.msf goes to the browser.
                decoder.WebBrowser1.Navigate(rtb217.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 102" reaches this block, which reads RadioStream102.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 102" Then
            If IO.File.Exists("Radio Stations/RadioStream102.msf") Then
                ' Example: "FavoriteStation5 == 102" reads RadioStream102.msf.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream102.msf", System.Text.Encoding.UTF8)
                Dim rtb219 As New RichTextBox
                rtb219.Text = stream
                ' Example: a nine-line RadioStream102.msf passes.
                If rtb219.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb219.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb219.Lines(0).ToString
                Label12.Text = rtb219.Lines(1).ToString
                Label17.Text = rtb219.Lines(2).ToString
                Label11.Text = rtb219.Lines(3).ToString
                Label19.Text = rtb219.Lines(4).ToString
                Label7.Text = rtb219.Lines(5).ToString
                Label21.Text = rtb219.Lines(6).ToString
                ' Index 8 of RadioStream102.msf is passed.
                decoder.WebBrowser1.Navigate(rtb219.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 103, a missing RadioStream103.msf leaves the labels and browser unchanged.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 103" Then
            If IO.File.Exists("Radio Stations/RadioStream103.msf") Then
                ' Example: RadioStream103.msf is read only when File.Exists returns True.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream103.msf", System.Text.Encoding.UTF8)
                Dim rtb221 As New RichTextBox
                rtb221.Text = stream
                ' Example: Length 8 fails.
                If rtb221.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb221.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb221.Lines(0).ToString
                Label12.Text = rtb221.Lines(1).ToString
                Label17.Text = rtb221.Lines(2).ToString
                Label11.Text = rtb221.Lines(3).ToString
                Label19.Text = rtb221.Lines(4).ToString
                Label7.Text = rtb221.Lines(5).ToString
                Label21.Text = rtb221.Lines(6).ToString
                ' The ninth line of RadioStream103.msf is the address.
                decoder.WebBrowser1.Navigate(rtb221.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 104 opens RadioStream104.msf. A blank first line shows the fallback title.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 104" Then
            If IO.File.Exists("Radio Stations/RadioStream104.msf") Then
                ' Example: RadioStream104.msf is decoded as UTF-8.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream104.msf", System.Text.Encoding.UTF8)
                Dim rtb223 As New RichTextBox
                rtb223.Text = stream
                ' Example: a nine-line RadioStream104.msf passes.
                If rtb223.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb223.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb223.Lines(0).ToString
                Label12.Text = rtb223.Lines(1).ToString
                Label17.Text = rtb223.Lines(2).ToString
                Label11.Text = rtb223.Lines(3).ToString
                Label19.Text = rtb223.Lines(4).ToString
                Label7.Text = rtb223.Lines(5).ToString
                Label21.Text = rtb223.Lines(6).ToString
                ' Index 8 of RadioStream104.msf goes to Navigate.
                decoder.WebBrowser1.Navigate(rtb223.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 105" reaches this block, which loads RadioStream105.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 105" Then
            If IO.File.Exists("Radio Stations/RadioStream105.msf") Then
                ' Example: "FavoriteStation5 == 105" reads RadioStream105.msf.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream105.msf", System.Text.Encoding.UTF8)
                Dim rtb225 As New RichTextBox
                rtb225.Text = stream
                ' Example: Length 5 fails.
                If rtb225.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb225.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb225.Lines(0).ToString
                Label12.Text = rtb225.Lines(1).ToString
                Label17.Text = rtb225.Lines(2).ToString
                Label11.Text = rtb225.Lines(3).ToString
                Label19.Text = rtb225.Lines(4).ToString
                Label7.Text = rtb225.Lines(5).ToString
                Label21.Text = rtb225.Lines(6).ToString
                ' The ninth line of RadioStream105.msf is passed.
                decoder.WebBrowser1.Navigate(rtb225.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 106, RadioStream106.msf needs nine lines for navigation and hiding to run.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 106" Then
            If IO.File.Exists("Radio Stations/RadioStream106.msf") Then
                ' Example: a locked RadioStream106.msf raises from this read.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream106.msf", System.Text.Encoding.UTF8)
                Dim rtb227 As New RichTextBox
                rtb227.Text = stream
                ' Example: a nine-line RadioStream106.msf passes.
                If rtb227.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb227.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb227.Lines(0).ToString
                Label12.Text = rtb227.Lines(1).ToString
                Label17.Text = rtb227.Lines(2).ToString
                Label11.Text = rtb227.Lines(3).ToString
                Label19.Text = rtb227.Lines(4).ToString
                Label7.Text = rtb227.Lines(5).ToString
                Label21.Text = rtb227.Lines(6).ToString
                ' Index 8 of RadioStream106.msf becomes the address.
                decoder.WebBrowser1.Navigate(rtb227.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 107 maps to RadioStream107.msf, which is read as UTF-8.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 107" Then
            If IO.File.Exists("Radio Stations/RadioStream107.msf") Then
                ' Example: RadioStream107.msf is read whole before it is split.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream107.msf", System.Text.Encoding.UTF8)
                Dim rtb229 As New RichTextBox
                rtb229.Text = stream
                ' Example: Length 8 fails.
                If rtb229.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb229.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb229.Lines(0).ToString
                Label12.Text = rtb229.Lines(1).ToString
                Label17.Text = rtb229.Lines(2).ToString
                Label11.Text = rtb229.Lines(3).ToString
                Label19.Text = rtb229.Lines(4).ToString
                Label7.Text = rtb229.Lines(5).ToString
                Label21.Text = rtb229.Lines(6).ToString
                ' The ninth line of RadioStream107.msf goes to the browser.
                decoder.WebBrowser1.Navigate(rtb229.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 108" reaches this block, which opens RadioStream108.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 108" Then
            If IO.File.Exists("Radio Stations/RadioStream108.msf") Then
                ' Example: "FavoriteStation5 == 108" reads RadioStream108.msf.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream108.msf", System.Text.Encoding.UTF8)
                Dim rtb231 As New RichTextBox
                rtb231.Text = stream
                ' Example: a nine-line RadioStream108.msf passes.
                If rtb231.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb231.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb231.Lines(0).ToString
                Label12.Text = rtb231.Lines(1).ToString
                Label17.Text = rtb231.Lines(2).ToString
                Label11.Text = rtb231.Lines(3).ToString
                Label19.Text = rtb231.Lines(4).ToString
                Label7.Text = rtb231.Lines(5).ToString
                Label21.Text = rtb231.Lines(6).ToString
                ' Index 8 of RadioStream108.msf is passed.
                decoder.WebBrowser1.Navigate(rtb231.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 109, an empty RadioStream109.msf is refused with a message.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 109" Then
            If IO.File.Exists("Radio Stations/RadioStream109.msf") Then
                ' Example: an empty RadioStream109.msf yields an empty string here.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream109.msf", System.Text.Encoding.UTF8)
                Dim rtb233 As New RichTextBox
                rtb233.Text = stream
                ' Length 0 fails this check.
                If rtb233.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb233.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb233.Lines(0).ToString
                Label12.Text = rtb233.Lines(1).ToString
                Label17.Text = rtb233.Lines(2).ToString
                Label11.Text = rtb233.Lines(3).ToString
                Label19.Text = rtb233.Lines(4).ToString
                Label7.Text = rtb233.Lines(5).ToString
                Label21.Text = rtb233.Lines(6).ToString
                ' The ninth line of RadioStream109.msf is the address.
                decoder.WebBrowser1.Navigate(rtb233.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 110 loads RadioStream110.msf and navigates to its line index 8.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 110" Then
            If IO.File.Exists("Radio Stations/RadioStream110.msf") Then
                ' Example: RadioStream110.msf is read with UTF-8.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream110.msf", System.Text.Encoding.UTF8)
                Dim rtb235 As New RichTextBox
                rtb235.Text = stream
                ' Example: a nine-line RadioStream110.msf passes.
                If rtb235.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb235.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb235.Lines(0).ToString
                Label12.Text = rtb235.Lines(1).ToString
                Label17.Text = rtb235.Lines(2).ToString
                Label11.Text = rtb235.Lines(3).ToString
                Label19.Text = rtb235.Lines(4).ToString
                Label7.Text = rtb235.Lines(5).ToString
                Label21.Text = rtb235.Lines(6).ToString
                ' Index 8 of RadioStream110.msf goes to Navigate.
                decoder.WebBrowser1.Navigate(rtb235.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 111" reaches this block, which reads RadioStream111.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 111" Then
            If IO.File.Exists("Radio Stations/RadioStream111.msf") Then
                ' Example: "FavoriteStation5 == 111" reads RadioStream111.msf.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream111.msf", System.Text.Encoding.UTF8)
                Dim rtb237 As New RichTextBox
                rtb237.Text = stream
                ' Example: Length 6 fails.
                If rtb237.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb237.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb237.Lines(0).ToString
                Label12.Text = rtb237.Lines(1).ToString
                Label17.Text = rtb237.Lines(2).ToString
                Label11.Text = rtb237.Lines(3).ToString
                Label19.Text = rtb237.Lines(4).ToString
                Label7.Text = rtb237.Lines(5).ToString
                Label21.Text = rtb237.Lines(6).ToString
                ' The ninth line of RadioStream111.msf is passed.
                decoder.WebBrowser1.Navigate(rtb237.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 112, a short RadioStream112.msf leaves the old details shown and Favorites
        ' open.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 112" Then
            If IO.File.Exists("Radio Stations/RadioStream112.msf") Then
                ' Example: a read failure on RadioStream112.msf raises from here.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream112.msf", System.Text.Encoding.UTF8)
                Dim rtb239 As New RichTextBox
                rtb239.Text = stream
                ' Example: Length 8 fails.
                If rtb239.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb239.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb239.Lines(0).ToString
                Label12.Text = rtb239.Lines(1).ToString
                Label17.Text = rtb239.Lines(2).ToString
                Label11.Text = rtb239.Lines(3).ToString
                Label19.Text = rtb239.Lines(4).ToString
                Label7.Text = rtb239.Lines(5).ToString
                Label21.Text = rtb239.Lines(6).ToString
                ' Index 8 of RadioStream112.msf becomes the address.
                decoder.WebBrowser1.Navigate(rtb239.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 113 opens RadioStream113.msf. Favorites is hidden as soon as Navigate returns.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 113" Then
            If IO.File.Exists("Radio Stations/RadioStream113.msf") Then
                ' Example: RadioStream113.msf is decoded as UTF-8.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream113.msf", System.Text.Encoding.UTF8)
                Dim rtb241 As New RichTextBox
                rtb241.Text = stream
                ' Example: a nine-line RadioStream113.msf passes.
                If rtb241.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb241.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb241.Lines(0).ToString
                Label12.Text = rtb241.Lines(1).ToString
                Label17.Text = rtb241.Lines(2).ToString
                Label11.Text = rtb241.Lines(3).ToString
                Label19.Text = rtb241.Lines(4).ToString
                Label7.Text = rtb241.Lines(5).ToString
                Label21.Text = rtb241.Lines(6).ToString
                ' The ninth line of RadioStream113.msf goes to the browser.
                decoder.WebBrowser1.Navigate(rtb241.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 114" reaches this block, which loads RadioStream114.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 114" Then
            If IO.File.Exists("Radio Stations/RadioStream114.msf") Then
                ' Example: "FavoriteStation5 == 114" reads RadioStream114.msf.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream114.msf", System.Text.Encoding.UTF8)
                Dim rtb243 As New RichTextBox
                rtb243.Text = stream
                ' Example: Length 3 fails.
                If rtb243.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb243.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb243.Lines(0).ToString
                Label12.Text = rtb243.Lines(1).ToString
                Label17.Text = rtb243.Lines(2).ToString
                Label11.Text = rtb243.Lines(3).ToString
                Label19.Text = rtb243.Lines(4).ToString
                Label7.Text = rtb243.Lines(5).ToString
                Label21.Text = rtb243.Lines(6).ToString
                ' Index 8 of RadioStream114.msf is passed.
                decoder.WebBrowser1.Navigate(rtb243.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 115, a missing RadioStream115.msf makes the click do nothing here.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 115" Then
            If IO.File.Exists("Radio Stations/RadioStream115.msf") Then
                ' Example: RadioStream115.msf is read only when File.Exists returns True.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream115.msf", System.Text.Encoding.UTF8)
                Dim rtb245 As New RichTextBox
                rtb245.Text = stream
                ' Example: a nine-line RadioStream115.msf passes.
                If rtb245.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb245.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb245.Lines(0).ToString
                Label12.Text = rtb245.Lines(1).ToString
                Label17.Text = rtb245.Lines(2).ToString
                Label11.Text = rtb245.Lines(3).ToString
                Label19.Text = rtb245.Lines(4).ToString
                Label7.Text = rtb245.Lines(5).ToString
                Label21.Text = rtb245.Lines(6).ToString
                ' The ninth line of RadioStream115.msf is the address.
                decoder.WebBrowser1.Navigate(rtb245.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 116 maps to RadioStream116.msf, with its title on line index 0.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 116" Then
            If IO.File.Exists("Radio Stations/RadioStream116.msf") Then
                ' Example: RadioStream116.msf is read with UTF-8.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream116.msf", System.Text.Encoding.UTF8)
                Dim rtb247 As New RichTextBox
                rtb247.Text = stream
                ' Example: Length 8 fails.
                If rtb247.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb247.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb247.Lines(0).ToString
                Label12.Text = rtb247.Lines(1).ToString
                Label17.Text = rtb247.Lines(2).ToString
                Label11.Text = rtb247.Lines(3).ToString
                Label19.Text = rtb247.Lines(4).ToString
                Label7.Text = rtb247.Lines(5).ToString
                Label21.Text = rtb247.Lines(6).ToString
                ' Index 8 of RadioStream116.msf goes to Navigate.
                decoder.WebBrowser1.Navigate(rtb247.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 117" reaches this block, which reads RadioStream117.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 117" Then
            If IO.File.Exists("Radio Stations/RadioStream117.msf") Then
                ' Example: "FavoriteStation5 == 117" reads RadioStream117.msf.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream117.msf", System.Text.Encoding.UTF8)
                Dim rtb249 As New RichTextBox
                rtb249.Text = stream
                ' Example: a nine-line RadioStream117.msf passes.
                If rtb249.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb249.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb249.Lines(0).ToString
                Label12.Text = rtb249.Lines(1).ToString
                Label17.Text = rtb249.Lines(2).ToString
                Label11.Text = rtb249.Lines(3).ToString
                Label19.Text = rtb249.Lines(4).ToString
                Label7.Text = rtb249.Lines(5).ToString
                Label21.Text = rtb249.Lines(6).ToString
                ' The ninth line of RadioStream117.msf is passed.
                decoder.WebBrowser1.Navigate(rtb249.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 118, RadioStream118.msf must keep the nine-line layout.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 118" Then
            If IO.File.Exists("Radio Stations/RadioStream118.msf") Then
                ' Example: a locked RadioStream118.msf raises from this read.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream118.msf", System.Text.Encoding.UTF8)
                Dim rtb251 As New RichTextBox
                rtb251.Text = stream
                ' Example: Length 7 fails.
                If rtb251.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb251.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb251.Lines(0).ToString
                Label12.Text = rtb251.Lines(1).ToString
                Label17.Text = rtb251.Lines(2).ToString
                Label11.Text = rtb251.Lines(3).ToString
                Label19.Text = rtb251.Lines(4).ToString
                Label7.Text = rtb251.Lines(5).ToString
                Label21.Text = rtb251.Lines(6).ToString
                ' Index 8 of RadioStream118.msf becomes the address.
                decoder.WebBrowser1.Navigate(rtb251.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 119 loads RadioStream119.msf. Exceptions from reading or indexing it are not
        ' caught.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 119" Then
            If IO.File.Exists("Radio Stations/RadioStream119.msf") Then
                ' Example: RadioStream119.msf is decoded as UTF-8.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream119.msf", System.Text.Encoding.UTF8)
                Dim rtb253 As New RichTextBox
                rtb253.Text = stream
                ' Example: a nine-line RadioStream119.msf passes, so no indexing below can throw.
                If rtb253.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb253.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb253.Lines(0).ToString
                Label12.Text = rtb253.Lines(1).ToString
                Label17.Text = rtb253.Lines(2).ToString
                Label11.Text = rtb253.Lines(3).ToString
                Label19.Text = rtb253.Lines(4).ToString
                Label7.Text = rtb253.Lines(5).ToString
                Label21.Text = rtb253.Lines(6).ToString
                ' The ninth line of RadioStream119.msf goes to the browser.
                decoder.WebBrowser1.Navigate(rtb253.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 120" reaches this block, which opens RadioStream120.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 120" Then
            If IO.File.Exists("Radio Stations/RadioStream120.msf") Then
                ' Example: "FavoriteStation5 == 120" reads RadioStream120.msf.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream120.msf", System.Text.Encoding.UTF8)
                Dim rtb255 As New RichTextBox
                rtb255.Text = stream
                ' Example: Length 8 fails.
                If rtb255.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb255.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb255.Lines(0).ToString
                Label12.Text = rtb255.Lines(1).ToString
                Label17.Text = rtb255.Lines(2).ToString
                Label11.Text = rtb255.Lines(3).ToString
                Label19.Text = rtb255.Lines(4).ToString
                Label7.Text = rtb255.Lines(5).ToString
                Label21.Text = rtb255.Lines(6).ToString
                ' Index 8 of RadioStream120.msf is passed.
                decoder.WebBrowser1.Navigate(rtb255.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 121, RadioStream121.msf is read only after File.Exists confirms it.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 121" Then
            If IO.File.Exists("Radio Stations/RadioStream121.msf") Then
                ' Example: RadioStream121.msf is read whole.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream121.msf", System.Text.Encoding.UTF8)
                Dim rtb257 As New RichTextBox
                rtb257.Text = stream
                ' Example: a nine-line RadioStream121.msf passes.
                If rtb257.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb257.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb257.Lines(0).ToString
                Label12.Text = rtb257.Lines(1).ToString
                Label17.Text = rtb257.Lines(2).ToString
                Label11.Text = rtb257.Lines(3).ToString
                Label19.Text = rtb257.Lines(4).ToString
                Label7.Text = rtb257.Lines(5).ToString
                Label21.Text = rtb257.Lines(6).ToString
                ' The ninth line of RadioStream121.msf is the address.
                decoder.WebBrowser1.Navigate(rtb257.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 122 opens RadioStream122.msf and passes its ninth line to Navigate.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 122" Then
            If IO.File.Exists("Radio Stations/RadioStream122.msf") Then
                ' Example: a read failure on RadioStream122.msf raises from here.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream122.msf", System.Text.Encoding.UTF8)
                Dim rtb259 As New RichTextBox
                rtb259.Text = stream
                ' Example: Length 5 fails.
                If rtb259.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb259.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb259.Lines(0).ToString
                Label12.Text = rtb259.Lines(1).ToString
                Label17.Text = rtb259.Lines(2).ToString
                Label11.Text = rtb259.Lines(3).ToString
                Label19.Text = rtb259.Lines(4).ToString
                Label7.Text = rtb259.Lines(5).ToString
                Label21.Text = rtb259.Lines(6).ToString
                ' Index 8 of RadioStream122.msf goes to Navigate.
                decoder.WebBrowser1.Navigate(rtb259.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 123" reaches this block, which loads RadioStream123.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 123" Then
            If IO.File.Exists("Radio Stations/RadioStream123.msf") Then
                ' Example: "FavoriteStation5 == 123" reads RadioStream123.msf.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream123.msf", System.Text.Encoding.UTF8)
                Dim rtb261 As New RichTextBox
                rtb261.Text = stream
                ' Example: a nine-line RadioStream123.msf passes.
                If rtb261.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb261.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb261.Lines(0).ToString
                Label12.Text = rtb261.Lines(1).ToString
                Label17.Text = rtb261.Lines(2).ToString
                Label11.Text = rtb261.Lines(3).ToString
                Label19.Text = rtb261.Lines(4).ToString
                Label7.Text = rtb261.Lines(5).ToString
                Label21.Text = rtb261.Lines(6).ToString
                ' The ninth line of RadioStream123.msf is passed.
                decoder.WebBrowser1.Navigate(rtb261.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 124, an empty RadioStream124.msf is refused before any label changes.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 124" Then
            If IO.File.Exists("Radio Stations/RadioStream124.msf") Then
                ' Example: an empty RadioStream124.msf yields an empty string here.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream124.msf", System.Text.Encoding.UTF8)
                Dim rtb263 As New RichTextBox
                rtb263.Text = stream
                ' Length 0 fails this check.
                If rtb263.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb263.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb263.Lines(0).ToString
                Label12.Text = rtb263.Lines(1).ToString
                Label17.Text = rtb263.Lines(2).ToString
                Label11.Text = rtb263.Lines(3).ToString
                Label19.Text = rtb263.Lines(4).ToString
                Label7.Text = rtb263.Lines(5).ToString
                Label21.Text = rtb263.Lines(6).ToString
                ' Index 8 of RadioStream124.msf becomes the address.
                decoder.WebBrowser1.Navigate(rtb263.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 125 maps to RadioStream125.msf. Blank detail lines set empty label text.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 125" Then
            If IO.File.Exists("Radio Stations/RadioStream125.msf") Then
                ' Example: RadioStream125.msf is read with UTF-8.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream125.msf", System.Text.Encoding.UTF8)
                Dim rtb265 As New RichTextBox
                rtb265.Text = stream
                ' Example: Length 8 fails.
                If rtb265.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb265.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb265.Lines(0).ToString
                Label12.Text = rtb265.Lines(1).ToString
                Label17.Text = rtb265.Lines(2).ToString
                Label11.Text = rtb265.Lines(3).ToString
                Label19.Text = rtb265.Lines(4).ToString
                Label7.Text = rtb265.Lines(5).ToString
                Label21.Text = rtb265.Lines(6).ToString
                ' The ninth line of RadioStream125.msf goes to the browser.
                decoder.WebBrowser1.Navigate(rtb265.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 126" reaches this block, which reads RadioStream126.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 126" Then
            If IO.File.Exists("Radio Stations/RadioStream126.msf") Then
                ' Example: "FavoriteStation5 == 126" reads RadioStream126.msf.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream126.msf", System.Text.Encoding.UTF8)
                Dim rtb267 As New RichTextBox
                rtb267.Text = stream
                ' Example: a nine-line RadioStream126.msf passes.
                If rtb267.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb267.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb267.Lines(0).ToString
                Label12.Text = rtb267.Lines(1).ToString
                Label17.Text = rtb267.Lines(2).ToString
                Label11.Text = rtb267.Lines(3).ToString
                Label19.Text = rtb267.Lines(4).ToString
                Label7.Text = rtb267.Lines(5).ToString
                Label21.Text = rtb267.Lines(6).ToString
                ' Index 8 of RadioStream126.msf is passed.
                decoder.WebBrowser1.Navigate(rtb267.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 127, a missing RadioStream127.msf keeps Favorites visible.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 127" Then
            If IO.File.Exists("Radio Stations/RadioStream127.msf") Then
                ' Example: RadioStream127.msf is read only when File.Exists returns True.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream127.msf", System.Text.Encoding.UTF8)
                Dim rtb269 As New RichTextBox
                rtb269.Text = stream
                ' Example: Length 6 fails.
                If rtb269.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb269.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb269.Lines(0).ToString
                Label12.Text = rtb269.Lines(1).ToString
                Label17.Text = rtb269.Lines(2).ToString
                Label11.Text = rtb269.Lines(3).ToString
                Label19.Text = rtb269.Lines(4).ToString
                Label7.Text = rtb269.Lines(5).ToString
                Label21.Text = rtb269.Lines(6).ToString
                ' The ninth line of RadioStream127.msf is the address.
                decoder.WebBrowser1.Navigate(rtb269.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 128 loads RadioStream128.msf, and its ninth line is the stream address.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 128" Then
            If IO.File.Exists("Radio Stations/RadioStream128.msf") Then
                ' Example: a locked RadioStream128.msf raises from this read.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream128.msf", System.Text.Encoding.UTF8)
                Dim rtb271 As New RichTextBox
                rtb271.Text = stream
                ' Example: a nine-line RadioStream128.msf passes.
                If rtb271.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb271.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb271.Lines(0).ToString
                Label12.Text = rtb271.Lines(1).ToString
                Label17.Text = rtb271.Lines(2).ToString
                Label11.Text = rtb271.Lines(3).ToString
                Label19.Text = rtb271.Lines(4).ToString
                Label7.Text = rtb271.Lines(5).ToString
                Label21.Text = rtb271.Lines(6).ToString
                ' Index 8 of RadioStream128.msf goes to Navigate.
                decoder.WebBrowser1.Navigate(rtb271.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 129" reaches this block, which opens RadioStream129.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 129" Then
            If IO.File.Exists("Radio Stations/RadioStream129.msf") Then
                ' Example: "FavoriteStation5 == 129" reads RadioStream129.msf.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream129.msf", System.Text.Encoding.UTF8)
                Dim rtb273 As New RichTextBox
                rtb273.Text = stream
                ' Example: Length 8 fails.
                If rtb273.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb273.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb273.Lines(0).ToString
                Label12.Text = rtb273.Lines(1).ToString
                Label17.Text = rtb273.Lines(2).ToString
                Label11.Text = rtb273.Lines(3).ToString
                Label19.Text = rtb273.Lines(4).ToString
                Label7.Text = rtb273.Lines(5).ToString
                Label21.Text = rtb273.Lines(6).ToString
                ' The ninth line of RadioStream129.msf is passed.
                decoder.WebBrowser1.Navigate(rtb273.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 130, RadioStream130.msf with fewer than nine lines is refused up front.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 130" Then
            If IO.File.Exists("Radio Stations/RadioStream130.msf") Then
                ' Example: RadioStream130.msf is decoded as UTF-8.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream130.msf", System.Text.Encoding.UTF8)
                Dim rtb275 As New RichTextBox
                rtb275.Text = stream
                ' Example: Length 2 fails.
                If rtb275.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb275.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb275.Lines(0).ToString
                Label12.Text = rtb275.Lines(1).ToString
                Label17.Text = rtb275.Lines(2).ToString
                Label11.Text = rtb275.Lines(3).ToString
                Label19.Text = rtb275.Lines(4).ToString
                Label7.Text = rtb275.Lines(5).ToString
                Label21.Text = rtb275.Lines(6).ToString
                ' Index 8 of RadioStream130.msf becomes the address.
                decoder.WebBrowser1.Navigate(rtb275.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 131 opens RadioStream131.msf with the same label order as every other block.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 131" Then
            If IO.File.Exists("Radio Stations/RadioStream131.msf") Then
                ' Example: a read failure on RadioStream131.msf raises from here.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream131.msf", System.Text.Encoding.UTF8)
                Dim rtb277 As New RichTextBox
                rtb277.Text = stream
                ' Example: a nine-line RadioStream131.msf passes.
                If rtb277.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb277.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb277.Lines(0).ToString
                Label12.Text = rtb277.Lines(1).ToString
                Label17.Text = rtb277.Lines(2).ToString
                Label11.Text = rtb277.Lines(3).ToString
                Label19.Text = rtb277.Lines(4).ToString
                Label7.Text = rtb277.Lines(5).ToString
                Label21.Text = rtb277.Lines(6).ToString
                ' The ninth line of RadioStream131.msf goes to the browser.
                decoder.WebBrowser1.Navigate(rtb277.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 132" reaches this block, which loads RadioStream132.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 132" Then
            If IO.File.Exists("Radio Stations/RadioStream132.msf") Then
                ' Example: "FavoriteStation5 == 132" reads RadioStream132.msf.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream132.msf", System.Text.Encoding.UTF8)
                Dim rtb279 As New RichTextBox
                rtb279.Text = stream
                ' Example: Length 8 fails.
                If rtb279.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb279.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb279.Lines(0).ToString
                Label12.Text = rtb279.Lines(1).ToString
                Label17.Text = rtb279.Lines(2).ToString
                Label11.Text = rtb279.Lines(3).ToString
                Label19.Text = rtb279.Lines(4).ToString
                Label7.Text = rtb279.Lines(5).ToString
                Label21.Text = rtb279.Lines(6).ToString
                ' Index 8 of RadioStream132.msf is passed.
                decoder.WebBrowser1.Navigate(rtb279.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 133, RadioStream133.msf is looked up under "Radio Stations" in the current
        ' directory.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 133" Then
            If IO.File.Exists("Radio Stations/RadioStream133.msf") Then
                ' Example: RadioStream133.msf is read with UTF-8.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream133.msf", System.Text.Encoding.UTF8)
                Dim rtb281 As New RichTextBox
                rtb281.Text = stream
                ' Example: a nine-line RadioStream133.msf passes.
                If rtb281.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb281.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb281.Lines(0).ToString
                Label12.Text = rtb281.Lines(1).ToString
                Label17.Text = rtb281.Lines(2).ToString
                Label11.Text = rtb281.Lines(3).ToString
                Label19.Text = rtb281.Lines(4).ToString
                Label7.Text = rtb281.Lines(5).ToString
                Label21.Text = rtb281.Lines(6).ToString
                ' The ninth line of RadioStream133.msf is the address.
                decoder.WebBrowser1.Navigate(rtb281.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 134 maps to RadioStream134.msf. Navigation begins after the labels are filled.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 134" Then
            If IO.File.Exists("Radio Stations/RadioStream134.msf") Then
                ' Example: RadioStream134.msf is read whole.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream134.msf", System.Text.Encoding.UTF8)
                Dim rtb283 As New RichTextBox
                rtb283.Text = stream
                ' Example: Length 7 fails.
                If rtb283.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb283.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb283.Lines(0).ToString
                Label12.Text = rtb283.Lines(1).ToString
                Label17.Text = rtb283.Lines(2).ToString
                Label11.Text = rtb283.Lines(3).ToString
                Label19.Text = rtb283.Lines(4).ToString
                Label7.Text = rtb283.Lines(5).ToString
                Label21.Text = rtb283.Lines(6).ToString
                ' Index 8 of RadioStream134.msf goes to Navigate.
                decoder.WebBrowser1.Navigate(rtb283.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only "FavoriteStation5 == 135" reaches this block, which reads RadioStream135.msf.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 135" Then
            If IO.File.Exists("Radio Stations/RadioStream135.msf") Then
                ' Example: "FavoriteStation5 == 135" reads RadioStream135.msf.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream135.msf", System.Text.Encoding.UTF8)
                Dim rtb285 As New RichTextBox
                rtb285.Text = stream
                ' Example: a nine-line RadioStream135.msf passes.
                If rtb285.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb285.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb285.Lines(0).ToString
                Label12.Text = rtb285.Lines(1).ToString
                Label17.Text = rtb285.Lines(2).ToString
                Label11.Text = rtb285.Lines(3).ToString
                Label19.Text = rtb285.Lines(4).ToString
                Label7.Text = rtb285.Lines(5).ToString
                Label21.Text = rtb285.Lines(6).ToString
                ' The ninth line of RadioStream135.msf is passed.
                decoder.WebBrowser1.Navigate(rtb285.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' For value 136, an empty RadioStream136.msf is refused with a message.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 136" Then
            If IO.File.Exists("Radio Stations/RadioStream136.msf") Then
                ' Example: an empty RadioStream136.msf yields an empty string here.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream136.msf", System.Text.Encoding.UTF8)
                Dim rtb287 As New RichTextBox
                rtb287.Text = stream
                ' Length 0 fails this check.
                If rtb287.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb287.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb287.Lines(0).ToString
                Label12.Text = rtb287.Lines(1).ToString
                Label17.Text = rtb287.Lines(2).ToString
                Label11.Text = rtb287.Lines(3).ToString
                Label19.Text = rtb287.Lines(4).ToString
                Label7.Text = rtb287.Lines(5).ToString
                Label21.Text = rtb287.Lines(6).ToString
                ' Index 8 of RadioStream136.msf becomes the address.
                decoder.WebBrowser1.Navigate(rtb287.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Value 137 loads RadioStream137.msf and hides Favorites once navigation has started.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 137" Then
            If IO.File.Exists("Radio Stations/RadioStream137.msf") Then
                ' Example: RadioStream137.msf is decoded as UTF-8.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream137.msf", System.Text.Encoding.UTF8)
                Dim rtb289 As New RichTextBox
                rtb289.Text = stream
                ' Example: Length 8 fails.
                If rtb289.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb289.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb289.Lines(0).ToString
                Label12.Text = rtb289.Lines(1).ToString
                Label17.Text = rtb289.Lines(2).ToString
                Label11.Text = rtb289.Lines(3).ToString
                Label19.Text = rtb289.Lines(4).ToString
                Label7.Text = rtb289.Lines(5).ToString
                Label21.Text = rtb289.Lines(6).ToString
                ' The ninth line of RadioStream137.msf goes to the browser.
                decoder.WebBrowser1.Navigate(rtb289.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' This is the highest value handled. A value of 0, 139 or above, or a non-number matches
        ' no block, and supporting value 139 takes another block like this one plus a
        ' RadioStream139.msf file.
        If RichTextBox1.Lines(6).ToString = "FavoriteStation5 == 138" Then
            If IO.File.Exists("Radio Stations/RadioStream138.msf") Then
                ' Example: a locked RadioStream138.msf raises from this read, the last file any
                ' slot can open.
                Dim stream As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream138.msf", System.Text.Encoding.UTF8)
                Dim rtb291 As New RichTextBox
                rtb291.Text = stream
                ' Example: a nine-line RadioStream138.msf passes. Because this is the last block,
                ' Exit Sub here skips nothing.
                If rtb291.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rtb291.Lines(0).ToString = ("") Then Label2.Text = "QuameRix Compatible Stream File" Else Label2.Text = rtb291.Lines(0).ToString
                Label12.Text = rtb291.Lines(1).ToString
                Label17.Text = rtb291.Lines(2).ToString
                Label11.Text = rtb291.Lines(3).ToString
                Label19.Text = rtb291.Lines(4).ToString
                Label7.Text = rtb291.Lines(5).ToString
                Label21.Text = rtb291.Lines(6).ToString
                ' Index 8 of RadioStream138.msf is passed. After this block the handler returns
                ' whether or not any test matched.
                decoder.WebBrowser1.Navigate(rtb291.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
    End Sub
End Class
