' Loads one saved radio station into the main form when Button19 is clicked, choosing it by the
' exact text on the tenth line of RichTextBox1. The handler first runs Button20's click, then
' tests that line against 138 fixed strings of the form "FavoriteStation8 == N", and a match
' selects the file Radio Stations\RadioStreamN.msf relative to the current directory. The file's
' first seven lines become the text of seven labels, and its ninth line is given to
' decoder.WebBrowser1 as the address to open, after which Favorites is hidden. A missing file
' changes nothing and shows nothing, while a file with fewer than nine lines ends the whole
' handler with a message.
Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Button20 is clicked through code before any slot is examined, so whatever its Click handling
    ''' does happens on every press, even when no slot matches or the stream file is refused. Every
    ''' one of the 138 blocks below is a separate If rather than ElseIf, yet all compare the same
    ''' tenth line of RichTextBox1, so at most one block's body can run per click. RichTextBox1 must
    ''' hold at least ten lines, otherwise reading Lines(9) throws at the first test.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Button20.PerformClick()

        ' The comparison covers the whole tenth line, so "FavoriteStation8 == 10" through
        ' "FavoriteStation8 == 19" never enter this block even though they begin with the same
        ' characters as "FavoriteStation8 == 1"; each has its own block further down.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 1" Then
            ' The path is relative, so it is resolved against the process's current directory
            ' rather than the program's own folder. When the file is absent the block is skipped
            ' silently: no message, no label change, and Favorites stays shown.
            If System.IO.File.Exists("Radio Stations/RadioStream1.msf") = True Then
                ' The existence test spells the path with a forward slash and the read with a
                ' backslash; Windows accepts both separators, so both name the same file. The
                ' whole file is decoded as UTF-8 into a single string.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream1.msf", System.Text.Encoding.UTF8)
                ' This RichTextBox is never placed on a form; it serves only to split streamText
                ' into its Lines array. Because it is declared inside the If, every later block
                ' can declare a variable with the same name.
                Dim streamBox As New RichTextBox
                ' Once Text is set, Lines returns one entry per line of the file in order, index 0
                ' being the first line.
                streamBox.Text = streamText
                ' An empty first line falls back to a fixed caption instead of a blank name. A
                ' first line of spaces is not empty and is shown as it is. A completely empty file
                ' gives an empty Lines array, so the check refuses it before any label changes.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Every index used from here on lies between 0 and 8, which the length check has
                ' already shown to exist, so none of the reads below can go out of range.
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                ' Fields map by position: index 1 to Label12, 2 to Label17, 3 to Label11, 4 to
                ' Label19, 5 to Label7 and 6 to Label21. Swapping two lines in a stream file
                ' therefore swaps what those two labels show.
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                ' Index 7, the eighth line of the file, is not read by this handler; its content
                ' has no effect here, but it still counts toward the nine-line minimum.
                Label21.Text = streamBox.Lines(6).ToString

                ' The address comes from the ninth line, and it is used only after every label has
                ' been set. A too-short file is refused before the labels, so the player is not
                ' redirected. WebBrowser.Navigate returns before the stream has loaded, so the
                ' next line runs at once.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Reached only after a full load; a missing file or a refused short file leaves
                ' Favorites visible.
                Favorites.Hide()
            End If
        End If
        ' Selects RadioStream2.msf. Because the test is full-string equality, "FavoriteStation8 ==
        ' 20" to "FavoriteStation8 == 29" do not reach this block; only text ending in exactly "
        ' 2" does.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 2" Then
            If System.IO.File.Exists("Radio Stations/RadioStream2.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream2.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: a stream file of eight lines gives Lines.Length 8, so the message
                ' appears and Exit Sub leaves the whole handler; a file of nine lines gives 9 and
                ' continues, with Lines(8) as its last line.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Called after the browser has been given the address, so a refused or missing
                ' file leaves Favorites showing.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 3" loads Radio Stations\RadioStream3.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 3" Then
            ' When RadioStream3.msf is missing, nothing in this block runs and no message is
            ' shown; the click has then done nothing beyond Button20's click.
            If System.IO.File.Exists("Radio Stations/RadioStream3.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream3.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    ' The fixed caption stands in only for an empty first line; the other labels
                    ' still take lines two to seven of the file as they are.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' The ninth line is passed as the address exactly as read, including any leading
                ' or trailing spaces it holds.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' A plain If rather than ElseIf: this test runs even when slot 1, 2 or 3 already matched,
        ' but the tenth line cannot equal two different strings, so no two blocks run on one
        ' click.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 4" Then
            If System.IO.File.Exists("Radio Stations/RadioStream4.msf") = True Then
                ' No Try surrounds this read; if RadioStream4.msf is removed or locked between the
                ' existence check and here, ReadAllText throws and the exception leaves the
                ' handler before any label changes.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream4.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' Index 8 is the ninth line; in a file of exactly nine lines it is the last one.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 5 reads RadioStream5.msf. "FavoriteStation8 == 05" or "FavoriteStation8 ==5" would
        ' match no block, since the comparison is on literal text, not on a parsed number.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 5" Then
            If System.IO.File.Exists("Radio Stations/RadioStream5.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream5.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Passing this test means Lines has at least nine entries, so every index from 0
                ' to 8 below is in range; lines past the ninth are read into memory and then
                ' ignored.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                ' Label12 takes the second line of the file; a blank second line simply leaves
                ' Label12 blank, since only the first line has a fallback.
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Nothing in any block writes RichTextBox1, so this test sees the same tenth line as every
        ' earlier test on this click.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 6" Then
            ' The relative path is resolved from the current working directory at the moment of
            ' the click, so if that directory has changed the check fails and slot 6 does nothing.
            If System.IO.File.Exists("Radio Stations/RadioStream6.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream6.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: a file holding only a station name and an address, two lines, gives
                ' Length 2, which is below 9 and refused; it needs at least seven more lines,
                ' blank ones included, to pass.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 7" loads Radio Stations\RadioStream7.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 7" Then
            ' Forward slash here, backslash in the read below; on Windows both refer to Radio
            ' Stations\RadioStream7.msf.
            If System.IO.File.Exists("Radio Stations/RadioStream7.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream7.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                ' Label21 receives the seventh line; after it the handler reads only the ninth
                ' line, as the address.
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Favorites is hidden only here, at the end of a complete load of slot 7.
                Favorites.Hide()
            End If
        End If
        ' Slot 8 maps to RadioStream8.msf; "FavoriteStation8 == 80" to "FavoriteStation8 == 89"
        ' are other slots and fail this whole-line comparison.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 8" Then
            If System.IO.File.Exists("Radio Stations/RadioStream8.msf") = True Then
                ' The file is decoded as UTF-8, so non-ASCII characters in the station fields come
                ' out as written only when the file was saved in that encoding.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream8.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Exit Sub ends the whole Click handler, not just this block; the remaining 130
                ' tests are skipped, which cannot change the outcome because none of them could
                ' match the same line.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Test for slot 9; a tenth line such as "FavoriteStation8 == 9 " with a trailing space
        ' equals none of the slot strings and loads nothing.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 9" Then
            If System.IO.File.Exists("Radio Stations/RadioStream9.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream9.msf", System.Text.Encoding.UTF8)
                ' The box exists only for this block's run and is not added to any form, so it
                ' never appears on screen.
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only an exactly empty first line triggers the fallback caption; ToString on a
                ' String returns the same text, so the comparison is on the line itself.
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 10 maps to RadioStream10.msf; "FavoriteStation8 == 100" through "FavoriteStation8
        ' == 109" are separate slots with their own blocks and do not match here.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 10" Then
            If System.IO.File.Exists("Radio Stations/RadioStream10.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream10.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: a file of ten lines gives Length 10 and passes; its tenth line is
                ' not read anywhere in this block.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Reached only when RadioStream10.msf existed and had at least nine lines.
                Favorites.Hide()
            End If
        End If
        ' Slot 11 reads RadioStream11.msf; "FavoriteStation8 == 110" to "FavoriteStation8 == 119"
        ' are other slots and fail this whole-line test.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 11" Then
            ' A missing file leaves every label and the browser as they were, with no message,
            ' whereas a file that is present but too short does report an error.
            If System.IO.File.Exists("Radio Stations/RadioStream11.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream11.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' The ninth line is handed to Navigate as it is; this block does not check its
                ' form.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 12 maps to RadioStream12.msf; "FavoriteStation8 == 120" to "FavoriteStation8 ==
        ' 129" belong to other blocks and fail here.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 12" Then
            ' The existence check and the read are separate steps, so a file deleted in between
            ' makes ReadAllText throw instead of the block being skipped.
            If System.IO.File.Exists("Radio Stations/RadioStream12.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream12.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Nine entries are required because the highest index read below is 8.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 13 maps to RadioStream13.msf; "FavoriteStation8 == 130" to "FavoriteStation8 ==
        ' 138" are other slots and fail this whole-line test.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 13" Then
            If System.IO.File.Exists("Radio Stations/RadioStream13.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream13.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Only the number of lines is tested, not what they contain, so blank lines in the
                ' middle of the file count toward the nine.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' The address must be on the ninth line; an address placed on the eighth line goes
                ' unread while whatever the ninth line holds, possibly blank, is opened instead.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' No slot above 138 has a block, so "FavoriteStation8 == 140" matches nothing, and this
        ' block still needs the text to end in exactly "14".
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 14" Then
            If System.IO.File.Exists("Radio Stations/RadioStream14.msf") = True Then
                ' The whole file is read at once; lines past the ninth are loaded and then
                ' ignored.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream14.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    ' A first line consisting only of a line break is empty after splitting, so it
                    ' too receives the fixed caption.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 15" loads Radio Stations\RadioStream15.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 15" Then
            ' A slot whose file is absent behaves like an unmatched slot, apart from Button20
            ' having already been clicked.
            If System.IO.File.Exists("Radio Stations/RadioStream15.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream15.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                ' Label12 through Label21 are filled from lines two to seven in file order; none
                ' of them has a fallback, so blank lines give blank labels.
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Every failure path above skips this line, so the user stays in Favorites after a
                ' missing or refused slot 15 file.
                Favorites.Hide()
            End If
        End If
        ' Evaluated whether or not one of the first fifteen tests matched, because each slot is
        ' its own If; the order of the blocks therefore does not decide which one runs.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 16" Then
            If System.IO.File.Exists("Radio Stations/RadioStream16.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream16.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Exit Sub also skips Navigate and Favorites.Hide, so this handler leaves the
                ' browser's current page untouched when the file is refused.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' Index 8 is the same field position in all 138 blocks; changing the stream file
                ' layout means changing every block alike.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 17 pairs with RadioStream17.msf: the number after "==" and the number in the file
        ' name are the same in every block.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 17" Then
            If System.IO.File.Exists("Radio Stations/RadioStream17.msf") = True Then
                ' UTF-8 text whose only use is the line split below.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream17.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Used whenever the first line has any content at all, even a single space.
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' An empty tenth line in RichTextBox1 equals none of the 138 slot strings, so the click
        ' then only runs Button20.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 18" Then
            If System.IO.File.Exists("Radio Stations/RadioStream18.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream18.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Passing this check guarantees that the six label reads and the address read all
                ' find a line.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                ' Label21 takes index 6, the seventh line; the next line the handler reads is
                ' index 8.
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 19" loads Radio Stations\RadioStream19.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 19" Then
            ' If RadioStream19.msf is missing, this If body is skipped with no message, unlike the
            ' message shown for a file that exists but is short.
            If System.IO.File.Exists("Radio Stations/RadioStream19.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream19.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Exit Sub here also skips Navigate and Favorites.Hide, so the browser keeps
                ' whatever page it had.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                ' After index 6 the block jumps to index 8; the eighth line of RadioStream19.msf
                ' is never used.
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' After this test, 118 more follow on every click whether or not this one matched, since
        ' none of them is an ElseIf.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 20" Then
            If System.IO.File.Exists("Radio Stations/RadioStream20.msf") = True Then
                ' streamText and streamBox are declared inside this If, so they exist only for
                ' this block and do not clash with the same names in the other blocks.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream20.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' The string from index 8 goes to Navigate unchanged, with no trimming or
                ' checking.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Compared as literal text: "FavoriteStation8 == 021" or "FavoriteStation8==21" does not
        ' select RadioStream21.msf.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 21" Then
            ' The relative folder is looked up under the current directory, so if that directory
            ' has changed the slot silently does nothing.
            If System.IO.File.Exists("Radio Stations/RadioStream21.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream21.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Only the line count is checked; nine lines of any content, blank lines included,
                ' pass.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' A separate If, not ElseIf; still at most one block matches per click, because each
        ' compares the same single line to a different string.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 22" Then
            If System.IO.File.Exists("Radio Stations/RadioStream22.msf") = True Then
                ' The whole of RadioStream22.msf is decoded as UTF-8 into memory before any line
                ' is looked at.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream22.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' The fallback caption applies only when the first line is exactly empty.
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 23" loads Radio Stations\RadioStream23.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 23" Then
            ' Slash style differs from the read below, but both resolve to the same Windows path.
            If System.IO.File.Exists("Radio Stations/RadioStream23.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream23.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips Navigate and Favorites.Hide as well as the labels, leaving the
                ' form exactly as Button20 left it.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                ' Second to seventh file lines go to Label12, Label17, Label11, Label19, Label7
                ' and Label21 in that order.
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Hidden only after a complete load of slot 23.
                Favorites.Hide()
            End If
        End If
        ' Nothing in the blocks above writes RichTextBox1, so this test compares the same tenth
        ' line as the first test did.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 24" Then
            ' If RadioStream24.msf disappears between this check and the read, ReadAllText throws
            ' and, with no Try here, the exception leaves the handler.
            If System.IO.File.Exists("Radio Stations/RadioStream24.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream24.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: eight lines give Length 8, refused; nine give 9, accepted; twenty
                ' give 20, accepted with lines ten onward ignored.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 25 reads RadioStream25.msf; the slot number and the file number always agree.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 25" Then
            If System.IO.File.Exists("Radio Stations/RadioStream25.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream25.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' From here on, indexes 0 through 8 are guaranteed to exist.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' The address must sit on the ninth line; a URL placed on any other line is not
                ' opened.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Whole-line equality: "FavoriteStation8 == 26 " with a trailing space, or any extra text
        ' after the number, matches no slot.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 26" Then
            ' A missing RadioStream26.msf makes the click do nothing beyond Button20's work, with
            ' no message.
            If System.IO.File.Exists("Radio Stations/RadioStream26.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream26.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Tests for the empty string only; a first line of spaces is kept as is.
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                ' None of the six labels from here on has a fallback; a blank line gives a blank
                ' label.
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 27" loads Radio Stations\RadioStream27.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 27" Then
            ' Relative path, resolved against the current directory at click time.
            If System.IO.File.Exists("Radio Stations/RadioStream27.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream27.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Exit Sub returns from the whole handler, so neither Navigate nor Favorites.Hide
                ' runs for a short RadioStream27.msf.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Reached only on a full load; every early exit leaves Favorites shown.
                Favorites.Hide()
            End If
        End If
        ' After this test, 110 more follow on every click, each one evaluated even when this one
        ' matched.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 28" Then
            ' The existence check uses a forward slash and the read below a backslash; Windows
            ' treats both as separators.
            If System.IO.File.Exists("Radio Stations/RadioStream28.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream28.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Exit Sub skips the remaining 110 slot tests, none of which could match the same
                ' tenth line anyway.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Literal text comparison: "FavoriteStation8 == 029" does not select slot 29.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 29" Then
            If System.IO.File.Exists("Radio Stations/RadioStream29.msf") = True Then
                ' Block-scoped declarations: these names are new variables in each block.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream29.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' Index 8 is passed as the address without any validation.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Independent If; at most one block runs because all compare one unchanged line.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 30" Then
            ' A file removed after the existence check makes ReadAllText throw, and no Try in this
            ' handler catches it.
            If System.IO.File.Exists("Radio Stations/RadioStream30.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream30.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: a file of nine lines gives Length 9, which is not below 9, so the
                ' load proceeds.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 31" loads Radio Stations\RadioStream31.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 31" Then
            ' A missing RadioStream31.msf gives no message; only a present but short file is
            ' reported.
            If System.IO.File.Exists("Radio Stations/RadioStream31.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream31.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal also skips Navigate and Favorites.Hide.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                ' The eighth line of the file is skipped; the next read is index 8.
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' RichTextBox1 is not changed inside any block, so every test sees the same tenth line.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 32" Then
            If System.IO.File.Exists("Radio Stations/RadioStream32.msf") = True Then
                ' The file is read whole and decoded as UTF-8.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream32.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only an exactly empty first line gets the fixed caption.
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Favorites is hidden only on this success path.
                Favorites.Hide()
            End If
        End If
        ' Slot 33 is bound to RadioStream33.msf; the slot string and the file name carry the same
        ' number.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 33" Then
            ' Resolved against the current working directory; a different current directory makes
            ' this slot do nothing.
            If System.IO.File.Exists("Radio Stations/RadioStream33.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream33.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Line count only: content is not inspected, and blank lines count.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' A trailing space or tab after "33" in the tenth line would make this test fail; the
        ' whole line must equal "FavoriteStation8 == 34".
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 34" Then
            ' Forward slash here, backslash in the read; both name the same file on Windows.
            If System.IO.File.Exists("Radio Stations/RadioStream34.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream34.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' All indexes up to 8 are safe after this check.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' Only the ninth line is used as the address.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 35" loads Radio Stations\RadioStream35.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 35" Then
            ' If the file vanishes between this check and the read, ReadAllText throws out of the
            ' handler.
            If System.IO.File.Exists("Radio Stations/RadioStream35.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream35.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal also skips Navigate and Favorites.Hide, leaving the browser's page
                ' unchanged.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                ' Lines two to seven map to Label12, Label17, Label11, Label19, Label7 and Label21
                ' in that order.
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' 102 further tests follow this one on every click, each evaluated whether or not this one
        ' matched.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 36" Then
            If System.IO.File.Exists("Radio Stations/RadioStream36.msf") = True Then
                ' Declared inside the If, so these names are local to this block.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream36.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                ' No fallback for Label12 or the labels after it; a blank line leaves a blank
                ' label.
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Literal comparison: "FavoriteStation8 == 037" does not select slot 37.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 37" Then
            ' Absent file: nothing happens and no message is shown.
            If System.IO.File.Exists("Radio Stations/RadioStream37.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream37.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: eight lines, Length 8, refused; nine lines, Length 9, accepted.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' The ninth line goes to Navigate exactly as read.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Separate If, not ElseIf; one line can equal only one slot string.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 38" Then
            If System.IO.File.Exists("Radio Stations/RadioStream38.msf") = True Then
                ' Whole-file UTF-8 read into memory.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream38.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Exit Sub skips the remaining 100 slot tests as well as the rest of this block.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 39" loads Radio Stations\RadioStream39.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 39" Then
            ' Forward slash in the check, backslash in the read; the same file on Windows.
            If System.IO.File.Exists("Radio Stations/RadioStream39.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream39.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal leaves the browser and Favorites untouched.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                ' Index 7, the eighth line, is skipped.
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Reached only after a full load of slot 39.
                Favorites.Hide()
            End If
        End If
        ' Same tenth line as every earlier test, since no block writes RichTextBox1.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 40" Then
            ' Relative path, resolved from the current directory.
            If System.IO.File.Exists("Radio Stations/RadioStream40.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream40.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Only the count of lines is checked; their content is not.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' An address on any line but the ninth is not used.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 41 pairs with RadioStream41.msf; the numbers always match.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 41" Then
            If System.IO.File.Exists("Radio Stations/RadioStream41.msf") = True Then
                ' These locals exist only inside this If block.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream41.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Indexes 0 to 8 are safe after this point.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Whole-line equality: extra characters after "42" match no slot.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 42" Then
            ' A file deleted between this check and the read makes ReadAllText throw, uncaught
            ' here.
            If System.IO.File.Exists("Radio Stations/RadioStream42.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream42.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Tests for the empty string only.
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Favorites stays visible on every early exit above.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 43" loads Radio Stations\RadioStream43.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 43" Then
            ' Missing file: silent, with no change to any label.
            If System.IO.File.Exists("Radio Stations/RadioStream43.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream43.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips Navigate and Favorites.Hide too.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                ' Lines two to seven fill six labels in file order.
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' 94 more tests follow on every click, matched or not.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 44" Then
            ' Forward slash here, backslash in the read; both work on Windows.
            If System.IO.File.Exists("Radio Stations/RadioStream44.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream44.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: Length 8 is refused, Length 9 or more is accepted.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' Index 8 is passed as the address unchanged.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Literal match: "FavoriteStation8 == 045" is not slot 45.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 45" Then
            If System.IO.File.Exists("Radio Stations/RadioStream45.msf") = True Then
                ' Whole file decoded as UTF-8.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream45.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Exit Sub skips the remaining 93 slot tests.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Independent If; at most one body runs per click.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 46" Then
            ' Resolved against the current directory.
            If System.IO.File.Exists("Radio Stations/RadioStream46.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream46.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Blank lines count toward the nine.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Hidden only on success.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 47" loads Radio Stations\RadioStream47.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 47" Then
            ' If the file is removed after this check, the read throws out of the handler.
            If System.IO.File.Exists("Radio Stations/RadioStream47.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream47.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips the address and the hide as well.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                ' The eighth file line is not read.
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' No block writes RichTextBox1, so the line tested is unchanged.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 48" Then
            If System.IO.File.Exists("Radio Stations/RadioStream48.msf") = True Then
                ' Block-scoped locals.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream48.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Every index up to 8 is in range from here.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' Only the ninth line is taken as the address.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot and file number always match: 49 here.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 49" Then
            ' Absent file: nothing happens, with no message.
            If System.IO.File.Exists("Radio Stations/RadioStream49.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream49.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only an exactly empty first line gets the fixed caption.
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' The whole line must equal "FavoriteStation8 == 50"; trailing text defeats it.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 50" Then
            ' The two slash styles name the same file on Windows.
            If System.IO.File.Exists("Radio Stations/RadioStream50.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream50.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: eight lines refused, nine accepted.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Reached only after a full load.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 51" loads Radio Stations\RadioStream51.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 51" Then
            ' Relative path from the current directory.
            If System.IO.File.Exists("Radio Stations/RadioStream51.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream51.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal leaves the browser page and Favorites as they were.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                ' Label12, Label17, Label11, Label19, Label7 and Label21 take lines two to seven.
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' 86 more tests follow this one on every click.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 52" Then
            If System.IO.File.Exists("Radio Stations/RadioStream52.msf") = True Then
                ' Decoded as UTF-8 in full.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream52.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Content is not checked, only the number of lines.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' The ninth line is passed without validation.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Literal text: "FavoriteStation8 == 053" is not this slot.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 53" Then
            ' A file deleted between check and read makes ReadAllText throw.
            If System.IO.File.Exists("Radio Stations/RadioStream53.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream53.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Exit Sub skips the remaining 85 slot tests.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Separate If; one line matches at most one slot.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 54" Then
            If System.IO.File.Exists("Radio Stations/RadioStream54.msf") = True Then
                ' Locals scoped to this block.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream54.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Indexes 0 to 8 are guaranteed from here.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Favorites stays open on any failure.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 55" loads Radio Stations\RadioStream55.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 55" Then
            ' Missing RadioStream55.msf: silent no-op.
            If System.IO.File.Exists("Radio Stations/RadioStream55.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream55.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal also skips Navigate and Favorites.Hide.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                ' The eighth line is skipped.
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Same tenth line as every earlier test.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 56" Then
            ' Forward slash in the check, backslash in the read.
            If System.IO.File.Exists("Radio Stations/RadioStream56.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream56.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: Length 8 refused; Length 9 accepted.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' Only the ninth line is used as the address.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 57 reads RadioStream57.msf.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 57" Then
            If System.IO.File.Exists("Radio Stations/RadioStream57.msf") = True Then
                ' Whole-file UTF-8 read.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream57.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' The fallback applies to an exactly empty first line only.
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' The whole line must match; a trailing space defeats it.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 58" Then
            ' Resolved against the current directory.
            If System.IO.File.Exists("Radio Stations/RadioStream58.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream58.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Blank lines count toward the nine.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Hidden only after a complete load.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 59" loads Radio Stations\RadioStream59.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 59" Then
            ' A file removed after this check makes the read throw.
            If System.IO.File.Exists("Radio Stations/RadioStream59.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream59.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips the navigation and the hide.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                ' Lines two to seven fill the six labels in order.
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' 78 more tests follow on every click.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 60" Then
            If System.IO.File.Exists("Radio Stations/RadioStream60.msf") = True Then
                ' Block-scoped locals.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream60.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Indexes 0 to 8 are safe from here.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' The address is passed unchanged.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Literal text: "FavoriteStation8 == 061" does not match.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 61" Then
            ' Absent file: nothing happens.
            If System.IO.File.Exists("Radio Stations/RadioStream61.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream61.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: eight lines refused, nine accepted.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Independent If; one body at most per click.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 62" Then
            If System.IO.File.Exists("Radio Stations/RadioStream62.msf") = True Then
                ' UTF-8, read in full.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream62.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Only the line count is checked.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Favorites stays shown on failure.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 63" loads Radio Stations\RadioStream63.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 63" Then
            ' Two slash styles, one file on Windows.
            If System.IO.File.Exists("Radio Stations/RadioStream63.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream63.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips Navigate and Favorites.Hide.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                ' The eighth line is not read.
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' RichTextBox1 is unchanged by earlier blocks.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 64" Then
            ' Relative to the current directory.
            If System.IO.File.Exists("Radio Stations/RadioStream64.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream64.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Indexes up to 8 are in range.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' Only index 8 is used as the address.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 65 reads RadioStream65.msf.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 65" Then
            If System.IO.File.Exists("Radio Stations/RadioStream65.msf") = True Then
                ' Locals scoped to this If.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream65.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only an exactly empty first line gets the caption.
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Trailing characters defeat the whole-line match.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 66" Then
            ' A file deleted before the read makes ReadAllText throw.
            If System.IO.File.Exists("Radio Stations/RadioStream66.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream66.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: Length 8 refused; Length 9 accepted.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Hidden only on success.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 67" loads Radio Stations\RadioStream67.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 67" Then
            ' Missing file: silent.
            If System.IO.File.Exists("Radio Stations/RadioStream67.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream67.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips the navigation and the hide.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                ' Lines two to seven go to the six labels in order.
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' 70 more tests follow on every click.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 68" Then
            If System.IO.File.Exists("Radio Stations/RadioStream68.msf") = True Then
                ' Whole-file UTF-8 decode.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream68.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Exit Sub skips the remaining 70 tests.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' Index 8 is passed unchanged.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Literal text: "FavoriteStation8 == 069" does not match.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 69" Then
            ' Two slash styles, same file.
            If System.IO.File.Exists("Radio Stations/RadioStream69.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream69.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Blank lines count toward the nine.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Separate If; at most one body runs.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 70" Then
            If System.IO.File.Exists("Radio Stations/RadioStream70.msf") = True Then
                ' Block-scoped locals.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream70.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Indexes 0 to 8 are safe from here.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Favorites stays shown on any failure.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 71" loads Radio Stations\RadioStream71.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 71" Then
            ' Relative to the current directory.
            If System.IO.File.Exists("Radio Stations/RadioStream71.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream71.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips Navigate and Favorites.Hide.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                ' The eighth line is skipped.
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Same tenth line as the first test.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 72" Then
            ' A file removed before the read makes it throw.
            If System.IO.File.Exists("Radio Stations/RadioStream72.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream72.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: eight lines refused, nine accepted.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' Only the ninth line serves as the address.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 73 reads RadioStream73.msf.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 73" Then
            If System.IO.File.Exists("Radio Stations/RadioStream73.msf") = True Then
                ' UTF-8, whole file.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream73.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Fallback for an exactly empty first line only.
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' A trailing space defeats the match.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 74" Then
            ' Absent file: no effect, no message.
            If System.IO.File.Exists("Radio Stations/RadioStream74.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream74.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Line count only.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Hidden only after a full load.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 75" loads Radio Stations\RadioStream75.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 75" Then
            ' Forward slash in the check, backslash in the read.
            If System.IO.File.Exists("Radio Stations/RadioStream75.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream75.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips the navigation and the hide.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                ' Lines two to seven fill the six labels.
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' 62 more tests follow on every click.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 76" Then
            If System.IO.File.Exists("Radio Stations/RadioStream76.msf") = True Then
                ' Locals scoped to this block.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream76.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Indexes up to 8 are in range.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' The address is passed as read.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Literal text: "FavoriteStation8 == 077" does not match.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 77" Then
            ' Relative path from the current directory.
            If System.IO.File.Exists("Radio Stations/RadioStream77.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream77.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: Length 8 refused; Length 9 accepted.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Independent If; one body per click at most.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 78" Then
            If System.IO.File.Exists("Radio Stations/RadioStream78.msf") = True Then
                ' Whole-file UTF-8 read.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream78.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Exit Sub skips the remaining 60 tests.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Favorites stays shown on failure.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 79" loads Radio Stations\RadioStream79.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 79" Then
            ' A file removed after the check makes the read throw.
            If System.IO.File.Exists("Radio Stations/RadioStream79.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream79.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips Navigate and Favorites.Hide.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                ' The eighth line is not read.
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' RichTextBox1 is unchanged, so the same line is tested.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 80" Then
            ' Absent file: silent no-op.
            If System.IO.File.Exists("Radio Stations/RadioStream80.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream80.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Blank lines count toward the nine.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' Only index 8 becomes the address.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 81 reads RadioStream81.msf.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 81" Then
            If System.IO.File.Exists("Radio Stations/RadioStream81.msf") = True Then
                ' Block-scoped locals.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream81.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only an exactly empty first line gets the caption.
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' The whole line must match exactly.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 82" Then
            ' Two slash styles name one file.
            If System.IO.File.Exists("Radio Stations/RadioStream82.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream82.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Indexes 0 to 8 are safe from here.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Hidden only on success.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 83" loads Radio Stations\RadioStream83.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 83" Then
            ' Resolved against the current directory.
            If System.IO.File.Exists("Radio Stations/RadioStream83.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream83.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips the navigation and the hide.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                ' Lines two to seven fill six labels in order.
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' 54 more tests follow on every click.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 84" Then
            If System.IO.File.Exists("Radio Stations/RadioStream84.msf") = True Then
                ' UTF-8, read whole.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream84.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: eight lines refused, nine accepted.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' Index 8 is passed unchanged.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Literal text: "FavoriteStation8 == 085" does not match.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 85" Then
            ' A file deleted before the read makes it throw.
            If System.IO.File.Exists("Radio Stations/RadioStream85.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream85.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Line count only; content is not checked.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Separate If; at most one body runs.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 86" Then
            If System.IO.File.Exists("Radio Stations/RadioStream86.msf") = True Then
                ' Locals scoped to this If.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream86.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Exit Sub skips the remaining 52 tests.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Favorites stays shown on failure.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 87" loads Radio Stations\RadioStream87.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 87" Then
            ' Missing file: silent.
            If System.IO.File.Exists("Radio Stations/RadioStream87.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream87.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips Navigate and Favorites.Hide.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                ' The eighth line is skipped.
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Same tenth line as the first test.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 88" Then
            ' Forward slash in the check, backslash in the read.
            If System.IO.File.Exists("Radio Stations/RadioStream88.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream88.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Indexes up to 8 are in range.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' Only the ninth line is the address.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 89 reads RadioStream89.msf.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 89" Then
            If System.IO.File.Exists("Radio Stations/RadioStream89.msf") = True Then
                ' Whole-file UTF-8 decode.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream89.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Fallback for an exactly empty first line only.
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' A trailing space defeats the match.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 90" Then
            ' Relative to the current directory.
            If System.IO.File.Exists("Radio Stations/RadioStream90.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream90.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: Length 8 refused; Length 9 accepted.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Hidden only after a full load.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 91" loads Radio Stations\RadioStream91.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 91" Then
            ' A file removed after the check makes the read throw.
            If System.IO.File.Exists("Radio Stations/RadioStream91.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream91.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips the navigation and the hide.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                ' Lines two to seven go to the six labels.
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' 46 more tests follow on every click.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 92" Then
            If System.IO.File.Exists("Radio Stations/RadioStream92.msf") = True Then
                ' Block-scoped locals.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream92.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Blank lines count toward the nine.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' The address is passed as read.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Literal text: "FavoriteStation8 == 093" does not match.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 93" Then
            ' Absent file: no effect, no message.
            If System.IO.File.Exists("Radio Stations/RadioStream93.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream93.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Indexes 0 to 8 are safe from here.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Independent If; one body per click at most.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 94" Then
            If System.IO.File.Exists("Radio Stations/RadioStream94.msf") = True Then
                ' UTF-8, whole file.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream94.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Exit Sub skips the remaining 44 tests.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Favorites stays shown on failure.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 95" loads Radio Stations\RadioStream95.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 95" Then
            ' Two slash styles, one file on Windows.
            If System.IO.File.Exists("Radio Stations/RadioStream95.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream95.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips Navigate and Favorites.Hide.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                ' The eighth line is not read.
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' RichTextBox1 is unchanged, so the same line is tested.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 96" Then
            ' Relative path from the current directory.
            If System.IO.File.Exists("Radio Stations/RadioStream96.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream96.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: eight lines refused, nine accepted.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' Only index 8 becomes the address.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 97 reads RadioStream97.msf.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 97" Then
            If System.IO.File.Exists("Radio Stations/RadioStream97.msf") = True Then
                ' Locals scoped to this block.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream97.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only an exactly empty first line gets the caption.
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' The whole line must match exactly.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 98" Then
            ' A file deleted before the read makes ReadAllText throw.
            If System.IO.File.Exists("Radio Stations/RadioStream98.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream98.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Line count only.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Hidden only on success.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 99" loads Radio Stations\RadioStream99.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 99" Then
            ' Missing file: silent no-op.
            If System.IO.File.Exists("Radio Stations/RadioStream99.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream99.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips the navigation and the hide.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                ' Lines two to seven fill six labels in order.
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' "FavoriteStation8 == 10" is a different slot even though its text is a prefix of this
        ' one; only the full "FavoriteStation8 == 100" matches here.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 100" Then
            If System.IO.File.Exists("Radio Stations/RadioStream100.msf") = True Then
                ' Whole-file UTF-8 read.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream100.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Indexes up to 8 are in range.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' Index 8 is passed unchanged.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Literal text: "FavoriteStation8 == 0101" does not match.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 101" Then
            ' Forward slash in the check, backslash in the read.
            If System.IO.File.Exists("Radio Stations/RadioStream101.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream101.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: Length 8 refused; Length 9 accepted.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Separate If; at most one body runs.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 102" Then
            If System.IO.File.Exists("Radio Stations/RadioStream102.msf") = True Then
                ' Block-scoped locals.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream102.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Exit Sub skips the remaining 36 tests.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Favorites stays shown on failure.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 103" loads Radio Stations\RadioStream103.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 103" Then
            ' Relative to the current directory.
            If System.IO.File.Exists("Radio Stations/RadioStream103.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream103.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips Navigate and Favorites.Hide.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                ' The eighth line is skipped.
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Same tenth line as the first test.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 104" Then
            ' A file removed before the read makes it throw.
            If System.IO.File.Exists("Radio Stations/RadioStream104.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream104.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Blank lines count toward the nine.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' Only the ninth line is the address.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 105 reads RadioStream105.msf.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 105" Then
            If System.IO.File.Exists("Radio Stations/RadioStream105.msf") = True Then
                ' UTF-8, read whole.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream105.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Fallback for an exactly empty first line only.
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' A trailing space defeats the match.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 106" Then
            ' Absent file: no effect, no message.
            If System.IO.File.Exists("Radio Stations/RadioStream106.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream106.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Indexes 0 to 8 are safe from here.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Hidden only after a full load.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 107" loads Radio Stations\RadioStream107.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 107" Then
            ' Two slash styles, one file.
            If System.IO.File.Exists("Radio Stations/RadioStream107.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream107.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips the navigation and the hide.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                ' Lines two to seven go to the six labels.
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' 30 more tests follow on every click.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 108" Then
            If System.IO.File.Exists("Radio Stations/RadioStream108.msf") = True Then
                ' Locals scoped to this If.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream108.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: eight lines refused, nine accepted.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' The address is passed as read.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Literal text: "FavoriteStation8 == 0109" does not match.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 109" Then
            ' Relative path from the current directory.
            If System.IO.File.Exists("Radio Stations/RadioStream109.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream109.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Line count only; content is not checked.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Independent If; one body per click at most.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 110" Then
            If System.IO.File.Exists("Radio Stations/RadioStream110.msf") = True Then
                ' Whole-file UTF-8 decode.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream110.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Exit Sub skips the remaining 28 tests.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Favorites stays shown on failure.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 111" loads Radio Stations\RadioStream111.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 111" Then
            ' A file removed after the check makes the read throw.
            If System.IO.File.Exists("Radio Stations/RadioStream111.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream111.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips Navigate and Favorites.Hide.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                ' The eighth line is not read.
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' RichTextBox1 is unchanged, so the same line is tested.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 112" Then
            ' Missing file: silent.
            If System.IO.File.Exists("Radio Stations/RadioStream112.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream112.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Indexes up to 8 are in range.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' Only index 8 becomes the address.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 113 reads RadioStream113.msf.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 113" Then
            If System.IO.File.Exists("Radio Stations/RadioStream113.msf") = True Then
                ' Block-scoped locals.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream113.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only an exactly empty first line gets the caption.
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' The whole line must match exactly.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 114" Then
            ' Forward slash in the check, backslash in the read.
            If System.IO.File.Exists("Radio Stations/RadioStream114.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream114.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: Length 8 refused; Length 9 accepted.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Hidden only on success.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 115" loads Radio Stations\RadioStream115.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 115" Then
            ' Relative to the current directory.
            If System.IO.File.Exists("Radio Stations/RadioStream115.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream115.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips the navigation and the hide.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                ' Lines two to seven fill six labels in order.
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' 22 more tests follow on every click.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 116" Then
            If System.IO.File.Exists("Radio Stations/RadioStream116.msf") = True Then
                ' UTF-8, whole file.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream116.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Blank lines count toward the nine.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' Index 8 is passed unchanged.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Literal text: "FavoriteStation8 == 0117" does not match.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 117" Then
            ' A file deleted before the read makes it throw.
            If System.IO.File.Exists("Radio Stations/RadioStream117.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream117.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Indexes 0 to 8 are safe from here.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Separate If; at most one body runs.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 118" Then
            If System.IO.File.Exists("Radio Stations/RadioStream118.msf") = True Then
                ' Locals scoped to this block.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream118.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Exit Sub skips the remaining 20 tests.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Favorites stays shown on failure.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 119" loads Radio Stations\RadioStream119.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 119" Then
            ' Missing file: silent no-op.
            If System.IO.File.Exists("Radio Stations/RadioStream119.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream119.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips Navigate and Favorites.Hide.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                ' The eighth line is skipped.
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Same tenth line as the first test.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 120" Then
            ' Two slash styles, one file.
            If System.IO.File.Exists("Radio Stations/RadioStream120.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream120.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: eight lines refused, nine accepted.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' Only the ninth line is the address.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 121 reads RadioStream121.msf.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 121" Then
            If System.IO.File.Exists("Radio Stations/RadioStream121.msf") = True Then
                ' Whole-file UTF-8 read.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream121.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Fallback for an exactly empty first line only.
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' A trailing space defeats the match.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 122" Then
            ' Relative path from the current directory.
            If System.IO.File.Exists("Radio Stations/RadioStream122.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream122.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Line count only.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Hidden only after a full load.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 123" loads Radio Stations\RadioStream123.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 123" Then
            ' A file removed after the check makes the read throw.
            If System.IO.File.Exists("Radio Stations/RadioStream123.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream123.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips the navigation and the hide.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                ' Lines two to seven go to the six labels.
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' 14 more tests follow on every click.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 124" Then
            If System.IO.File.Exists("Radio Stations/RadioStream124.msf") = True Then
                ' Block-scoped locals.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream124.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Indexes up to 8 are in range.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' The address is passed as read.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Literal text: "FavoriteStation8 == 0125" does not match.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 125" Then
            ' Absent file: no effect, no message.
            If System.IO.File.Exists("Radio Stations/RadioStream125.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream125.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: Length 8 refused; Length 9 accepted.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Independent If; one body per click at most.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 126" Then
            If System.IO.File.Exists("Radio Stations/RadioStream126.msf") = True Then
                ' UTF-8, read whole.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream126.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Exit Sub skips the remaining 12 tests.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Favorites stays shown on failure.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 127" loads Radio Stations\RadioStream127.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 127" Then
            ' Two slash styles name one file on Windows.
            If System.IO.File.Exists("Radio Stations/RadioStream127.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream127.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips Navigate and Favorites.Hide.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                ' The eighth line is not read.
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' RichTextBox1 is unchanged, so the same line is tested.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 128" Then
            ' Relative to the current directory.
            If System.IO.File.Exists("Radio Stations/RadioStream128.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream128.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Blank lines count toward the nine.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' Only index 8 becomes the address.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 129 reads RadioStream129.msf.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 129" Then
            If System.IO.File.Exists("Radio Stations/RadioStream129.msf") = True Then
                ' Locals scoped to this If.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream129.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only an exactly empty first line gets the caption.
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' The whole line must match exactly.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 130" Then
            ' A file deleted before the read makes ReadAllText throw.
            If System.IO.File.Exists("Radio Stations/RadioStream130.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream130.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Indexes 0 to 8 are safe from here.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Hidden only on success.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 131" loads Radio Stations\RadioStream131.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 131" Then
            ' Missing file: silent.
            If System.IO.File.Exists("Radio Stations/RadioStream131.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream131.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips the navigation and the hide.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                ' Lines two to seven fill six labels in order.
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Only 6 more tests follow this one on every click.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 132" Then
            If System.IO.File.Exists("Radio Stations/RadioStream132.msf") = True Then
                ' Whole-file UTF-8 decode.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream132.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: eight lines refused, nine accepted.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' Index 8 is passed unchanged.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Literal text: "FavoriteStation8 == 0133" does not match.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 133" Then
            ' Forward slash in the check, backslash in the read.
            If System.IO.File.Exists("Radio Stations/RadioStream133.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream133.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Line count only; content is not checked.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Separate If; at most one body runs.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 134" Then
            If System.IO.File.Exists("Radio Stations/RadioStream134.msf") = True Then
                ' Block-scoped locals.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream134.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Exit Sub skips the remaining 4 tests.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' Favorites stays shown on failure.
                Favorites.Hide()
            End If
        End If
        ' Slot text "FavoriteStation8 == 135" loads Radio Stations\RadioStream135.msf. A file with
        ' fewer than nine lines is refused with a message, and none of the labels is
        ' updated.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 135" Then
            ' Relative path from the current directory.
            If System.IO.File.Exists("Radio Stations/RadioStream135.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream135.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Refusal skips Navigate and Favorites.Hide.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                ' The eighth line is skipped.
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Same tenth line as the first test.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 136" Then
            ' A file removed before the read makes it throw.
            If System.IO.File.Exists("Radio Stations/RadioStream136.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream136.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Indexes up to 8 are in range.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                ' Only the ninth line is the address.
                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Slot 137 reads RadioStream137.msf.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 137" Then
            If System.IO.File.Exists("Radio Stations/RadioStream137.msf") = True Then
                ' UTF-8, read whole.
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream137.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Fallback for an exactly empty first line only.
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' The last slot handled: a tenth line naming a higher number, or 0, matches no block, and
        ' the click then has no effect beyond Button20's.
        If RichTextBox1.Lines(9).ToString = "FavoriteStation8 == 138" Then
            ' Absent file: no effect and no message, and since this is the final test the handler
            ' simply ends.
            If System.IO.File.Exists("Radio Stations/RadioStream138.msf") = True Then
                Dim streamText As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream138.msf", System.Text.Encoding.UTF8)
                Dim streamBox As New RichTextBox
                streamBox.Text = streamText
                ' Worked case: Length 8 refused with the message; Length 9 accepted. No tests
                ' remain after this block, so Exit Sub skips only this block's own remaining
                ' lines.
                If streamBox.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If streamBox.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamBox.Lines(0).ToString
                End If
                Label12.Text = streamBox.Lines(1).ToString
                Label17.Text = streamBox.Lines(2).ToString
                Label11.Text = streamBox.Lines(3).ToString
                Label19.Text = streamBox.Lines(4).ToString
                Label7.Text = streamBox.Lines(5).ToString
                Label21.Text = streamBox.Lines(6).ToString

                decoder.WebBrowser1.Navigate(streamBox.Lines(8).ToString)
                ' The final success path of the handler; every refusal or missing file above
                ' leaves Favorites visible.
                Favorites.Hide()
            End If
        End If

    End Sub

End Class
