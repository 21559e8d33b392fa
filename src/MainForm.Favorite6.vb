Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no data from sender or e; the station choice comes only from RichTextBox1 line index
    ''' 7, so the same click loads a different station whenever that text changes. The 138 blocks
    ''' below are separate If statements rather than ElseIf, so every comparison runs on each click,
    ''' unless an Exit Sub inside a matching block ends the handler early.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' When PerformClick raises Button20's Click event, its handler runs to completion before
        ' the next line, so any text it writes into RichTextBox1 is already there when the
        ' selector is read. Moving this call below the comparisons would make them read the text
        ' from before Button20 acted.
        Button20.PerformClick()
        ' Index 7 is the eighth line, so RichTextBox1 must hold at least eight lines here, and
        ' this expression is re-read in every block. The test is whole-string equality:
        ' "FavoriteStation6 == 1" does not match "FavoriteStation6 == 10", nor "FavoriteStation6
        ' == 1 " with a trailing space, and "FavoriteStation6 == 01" matches no block at all.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 1" Then
            ' File.Exists returns False rather than throwing for a missing file, a directory of
            ' that name or a path the process may not inspect. In that case this block does
            ' nothing: no message appears, the labels keep their previous text and Favorites stays
            ' open. The relative path resolves against the process's current directory.
            If System.IO.File.Exists("Radio Stations/RadioStream1.msf") = True Then
                ' Uses a backslash where the existence check uses a forward slash; Windows accepts
                ' both, so both name the same file. The whole file is read into memory as UTF-8.
                ' If the file is removed or locked between the check and this read, the read
                ' throws instead of returning empty text.
                Dim text1 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream1.msf", System.Text.Encoding.UTF8)
                ' A RichTextBox created only in code and never added to a form serves here solely
                ' as a line splitter through its Lines property; nothing reads it after this
                ' block.
                Dim rich1 As New RichTextBox
                ' Assigning Text is what fills Lines. Each element is one line of the file without
                ' its line-break characters, so index n below is line n+1 of the file.
                rich1.Text = text1
                ' Exit Sub leaves the whole Button17 handler after the message box is closed, not
                ' just this block, so no later slot is compared. A file of exactly nine lines
                ' passes, because the test is < 9, and index 8 is then its last line.
                If rich1.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only an exactly empty first line selects the fixed caption. A line of spaces is
                ' not "" and is copied as it stands, so Label2 then looks blank.
                If rich1.Lines(0).ToString = "" Then
                    ' The fallback caption is a literal, so every station file with an empty first
                    ' line shows the same Label2 text.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich1.Lines(0).ToString
                End If
                Label12.Text = rich1.Lines(1).ToString
                ' An empty line in the file clears the matching label, since each assignment
                ' replaces the previous text even when the new text is empty.
                Label17.Text = rich1.Lines(2).ToString
                Label11.Text = rich1.Lines(3).ToString
                Label19.Text = rich1.Lines(4).ToString
                Label7.Text = rich1.Lines(5).ToString
                Label21.Text = rich1.Lines(6).ToString
                ' The stream address sits at index 8, so a station file needs at least nine lines.
                ' With fewer, the check above ends the handler at a point where no label has
                ' already changed, and the stream and Favorites stay as they were. Index 7 of the
                ' station file is not read by this handler.
                decoder.WebBrowser1.Navigate(rich1.Lines(8).ToString)
                ' Hiding Favorites is the last step, so it happens only after the labels and
                ' decoder's browser have been given the new station.
                Favorites.Hide()
            End If
        End If

        ' A selector line of "FavoriteStation6 == 2" reaches this block only; "FavoriteStation6 ==
        ' 20" through "== 29" share its leading characters but fail the whole-string test, so they
        ' never open RadioStream2.msf.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 2" Then
            If System.IO.File.Exists("Radio Stations/RadioStream2.msf") = True Then
                Dim text2 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream2.msf", System.Text.Encoding.UTF8)
                Dim rich2 As New RichTextBox
                rich2.Text = text2
                ' Nine covers every index this block reads, 0 to 6 and 8; the highest index used
                ' is 8, and 8 + 1 gives the threshold.
                If rich2.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich2.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich2.Lines(0).ToString
                End If
                Label12.Text = rich2.Lines(1).ToString
                Label17.Text = rich2.Lines(2).ToString
                Label11.Text = rich2.Lines(3).ToString
                Label19.Text = rich2.Lines(4).ToString
                Label7.Text = rich2.Lines(5).ToString
                Label21.Text = rich2.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich2.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' When the eighth line reads "FavoriteStation6 == 3", RadioStream3.msf is used. Written
        ' without the spaces, as "FavoriteStation6==3", it matches no block, so the click changes
        ' nothing beyond what Button20's handler did.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 3" Then
            If System.IO.File.Exists("Radio Stations/RadioStream3.msf") = True Then
                Dim text3 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream3.msf", System.Text.Encoding.UTF8)
                Dim rich3 As New RichTextBox
                rich3.Text = text3
                If rich3.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich3.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich3.Lines(0).ToString
                End If
                Label12.Text = rich3.Lines(1).ToString
                Label17.Text = rich3.Lines(2).ToString
                Label11.Text = rich3.Lines(3).ToString
                Label19.Text = rich3.Lines(4).ToString
                Label7.Text = rich3.Lines(5).ToString
                Label21.Text = rich3.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich3.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 4 is tied to RadioStream4.msf by name alone; a file saved as RadioStream04.msf is
        ' not found by this check, and the click then changes nothing here.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 4" Then
            If System.IO.File.Exists("Radio Stations/RadioStream4.msf") = True Then
                Dim text4 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream4.msf", System.Text.Encoding.UTF8)
                Dim rich4 As New RichTextBox
                rich4.Text = text4
                If rich4.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich4.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich4.Lines(0).ToString
                End If
                Label12.Text = rich4.Lines(1).ToString
                Label17.Text = rich4.Lines(2).ToString
                Label11.Text = rich4.Lines(3).ToString
                Label19.Text = rich4.Lines(4).ToString
                Label7.Text = rich4.Lines(5).ToString
                Label21.Text = rich4.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich4.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' With "FavoriteStation6 == 5", a RadioStream5.msf holding twelve lines passes the length
        ' test; lines at index 9 and beyond are read into memory, but no statement below uses
        ' them.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 5" Then
            If System.IO.File.Exists("Radio Stations/RadioStream5.msf") = True Then
                Dim text5 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream5.msf", System.Text.Encoding.UTF8)
                Dim rich5 As New RichTextBox
                rich5.Text = text5
                If rich5.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich5.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich5.Lines(0).ToString
                End If
                Label12.Text = rich5.Lines(1).ToString
                Label17.Text = rich5.Lines(2).ToString
                Label11.Text = rich5.Lines(3).ToString
                Label19.Text = rich5.Lines(4).ToString
                Label7.Text = rich5.Lines(5).ToString
                Label21.Text = rich5.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich5.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 6, a missing RadioStream6.msf makes this block a silent no-op: no message box
        ' appears, the labels still show whatever station was loaded before, and Favorites remains
        ' on screen.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 6" Then
            If System.IO.File.Exists("Radio Stations/RadioStream6.msf") = True Then
                Dim text6 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream6.msf", System.Text.Encoding.UTF8)
                Dim rich6 As New RichTextBox
                rich6.Text = text6
                If rich6.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich6.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich6.Lines(0).ToString
                End If
                Label12.Text = rich6.Lines(1).ToString
                Label17.Text = rich6.Lines(2).ToString
                Label11.Text = rich6.Lines(3).ToString
                Label19.Text = rich6.Lines(4).ToString
                Label7.Text = rich6.Lines(5).ToString
                Label21.Text = rich6.Lines(6).ToString
                ' Navigate starts the request and returns without waiting for the address to load,
                ' so Favorites is hidden straight away, whatever the outcome of that load.
                decoder.WebBrowser1.Navigate(rich6.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 7: line index 3 of RadioStream7.msf ends up in Label11 and index 5 in
        ' Label7, because the label numbers follow no line order; index 8 becomes the navigation
        ' address.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 7" Then
            If System.IO.File.Exists("Radio Stations/RadioStream7.msf") = True Then
                Dim text7 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream7.msf", System.Text.Encoding.UTF8)
                Dim rich7 As New RichTextBox
                rich7.Text = text7
                If rich7.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich7.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich7.Lines(0).ToString
                End If
                Label12.Text = rich7.Lines(1).ToString
                Label17.Text = rich7.Lines(2).ToString
                Label11.Text = rich7.Lines(3).ToString
                Label19.Text = rich7.Lines(4).ToString
                Label7.Text = rich7.Lines(5).ToString
                Label21.Text = rich7.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich7.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' A selector of "FavoriteStation6 == 8 " with a trailing space fails this comparison,
        ' since the whole line must equal the literal; a leading space fails it the same way.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 8" Then
            If System.IO.File.Exists("Radio Stations/RadioStream8.msf") = True Then
                Dim text8 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream8.msf", System.Text.Encoding.UTF8)
                Dim rich8 As New RichTextBox
                rich8.Text = text8
                If rich8.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich8.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich8.Lines(0).ToString
                End If
                Label12.Text = rich8.Lines(1).ToString
                Label17.Text = rich8.Lines(2).ToString
                Label11.Text = rich8.Lines(3).ToString
                Label19.Text = rich8.Lines(4).ToString
                Label7.Text = rich8.Lines(5).ToString
                Label21.Text = rich8.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich8.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 9 opens RadioStream9.msf only if that file exists relative to the current directory
        ' at click time. Starting the program from another working folder makes File.Exists look
        ' in that folder instead.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 9" Then
            If System.IO.File.Exists("Radio Stations/RadioStream9.msf") = True Then
                Dim text9 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream9.msf", System.Text.Encoding.UTF8)
                Dim rich9 As New RichTextBox
                rich9.Text = text9
                If rich9.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich9.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich9.Lines(0).ToString
                End If
                Label12.Text = rich9.Lines(1).ToString
                Label17.Text = rich9.Lines(2).ToString
                Label11.Text = rich9.Lines(3).ToString
                Label19.Text = rich9.Lines(4).ToString
                Label7.Text = rich9.Lines(5).ToString
                Label21.Text = rich9.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich9.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' The slot 1 literal is compared before this one, yet a line of "FavoriteStation6 == 10"
        ' never triggers slot 1, whose literal ends at "1"; equality decides, not a prefix match.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 10" Then
            If System.IO.File.Exists("Radio Stations/RadioStream10.msf") = True Then
                Dim text10 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream10.msf", System.Text.Encoding.UTF8)
                Dim rich10 As New RichTextBox
                rich10.Text = text10
                If rich10.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich10.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich10.Lines(0).ToString
                End If
                Label12.Text = rich10.Lines(1).ToString
                Label17.Text = rich10.Lines(2).ToString
                Label11.Text = rich10.Lines(3).ToString
                Label19.Text = rich10.Lines(4).ToString
                Label7.Text = rich10.Lines(5).ToString
                Label21.Text = rich10.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich10.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 11, a RadioStream11.msf of exactly nine lines is the smallest file accepted:
        ' Lines.Length is 9, the < 9 test is false, and index 8 is its final line.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 11" Then
            If System.IO.File.Exists("Radio Stations/RadioStream11.msf") = True Then
                Dim text11 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream11.msf", System.Text.Encoding.UTF8)
                Dim rich11 As New RichTextBox
                rich11.Text = text11
                If rich11.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich11.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich11.Lines(0).ToString
                End If
                Label12.Text = rich11.Lines(1).ToString
                Label17.Text = rich11.Lines(2).ToString
                Label11.Text = rich11.Lines(3).ToString
                Label19.Text = rich11.Lines(4).ToString
                Label7.Text = rich11.Lines(5).ToString
                Label21.Text = rich11.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich11.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 12 takes its Label2 text from the first line of RadioStream12.msf; only when that
        ' line is exactly empty does the fixed caption appear instead.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 12" Then
            If System.IO.File.Exists("Radio Stations/RadioStream12.msf") = True Then
                Dim text12 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream12.msf", System.Text.Encoding.UTF8)
                Dim rich12 As New RichTextBox
                rich12.Text = text12
                If rich12.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich12.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich12.Lines(0).ToString
                End If
                Label12.Text = rich12.Lines(1).ToString
                Label17.Text = rich12.Lines(2).ToString
                Label11.Text = rich12.Lines(3).ToString
                Label19.Text = rich12.Lines(4).ToString
                Label7.Text = rich12.Lines(5).ToString
                Label21.Text = rich12.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich12.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' A line of "FavoriteStation6 == 13" matches here and nowhere else; the slot 1 block
        ' compared the same text earlier and rejected it, because the two strings differ in
        ' length.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 13" Then
            If System.IO.File.Exists("Radio Stations/RadioStream13.msf") = True Then
                Dim text13 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream13.msf", System.Text.Encoding.UTF8)
                Dim rich13 As New RichTextBox
                rich13.Text = text13
                If rich13.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich13.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich13.Lines(0).ToString
                End If
                Label12.Text = rich13.Lines(1).ToString
                Label17.Text = rich13.Lines(2).ToString
                Label11.Text = rich13.Lines(3).ToString
                Label19.Text = rich13.Lines(4).ToString
                Label7.Text = rich13.Lines(5).ToString
                Label21.Text = rich13.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich13.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 14 hides Favorites only when this block gets past both the existence check and the
        ' nine-line check; if either fails, the Favorites form stays as it was.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 14" Then
            If System.IO.File.Exists("Radio Stations/RadioStream14.msf") = True Then
                Dim text14 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream14.msf", System.Text.Encoding.UTF8)
                Dim rich14 As New RichTextBox
                rich14.Text = text14
                If rich14.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich14.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich14.Lines(0).ToString
                End If
                Label12.Text = rich14.Lines(1).ToString
                Label17.Text = rich14.Lines(2).ToString
                Label11.Text = rich14.Lines(3).ToString
                Label19.Text = rich14.Lines(4).ToString
                Label7.Text = rich14.Lines(5).ToString
                Label21.Text = rich14.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich14.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 15, blank lines inside RadioStream15.msf still count toward the nine, so a file
        ' whose lines at index 1 to 6 are empty passes and empties all six of those labels.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 15" Then
            If System.IO.File.Exists("Radio Stations/RadioStream15.msf") = True Then
                Dim text15 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream15.msf", System.Text.Encoding.UTF8)
                Dim rich15 As New RichTextBox
                rich15.Text = text15
                If rich15.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich15.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich15.Lines(0).ToString
                End If
                Label12.Text = rich15.Lines(1).ToString
                Label17.Text = rich15.Lines(2).ToString
                Label11.Text = rich15.Lines(3).ToString
                Label19.Text = rich15.Lines(4).ToString
                Label7.Text = rich15.Lines(5).ToString
                Label21.Text = rich15.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich15.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 16 decodes RadioStream16.msf as UTF-8. A file saved in a single-byte code page can
        ' show replacement characters in the labels where it used non-ASCII letters.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 16" Then
            If System.IO.File.Exists("Radio Stations/RadioStream16.msf") = True Then
                Dim text16 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream16.msf", System.Text.Encoding.UTF8)
                Dim rich16 As New RichTextBox
                rich16.Text = text16
                If rich16.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich16.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich16.Lines(0).ToString
                End If
                Label12.Text = rich16.Lines(1).ToString
                Label17.Text = rich16.Lines(2).ToString
                Label11.Text = rich16.Lines(3).ToString
                Label19.Text = rich16.Lines(4).ToString
                Label7.Text = rich16.Lines(5).ToString
                Label21.Text = rich16.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich16.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for "FavoriteStation6 == 17": index 1 of RadioStream17.msf goes to Label12, index
        ' 2 to Label17, index 4 to Label19 and index 6 to Label21.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 17" Then
            If System.IO.File.Exists("Radio Stations/RadioStream17.msf") = True Then
                Dim text17 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream17.msf", System.Text.Encoding.UTF8)
                Dim rich17 As New RichTextBox
                rich17.Text = text17
                If rich17.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich17.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich17.Lines(0).ToString
                End If
                Label12.Text = rich17.Lines(1).ToString
                Label17.Text = rich17.Lines(2).ToString
                Label11.Text = rich17.Lines(3).ToString
                Label19.Text = rich17.Lines(4).ToString
                Label7.Text = rich17.Lines(5).ToString
                Label21.Text = rich17.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich17.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 18 starts navigation with line index 8 exactly as stored; leading or trailing
        ' spaces in that line reach Navigate unchanged, because no trimming takes place.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 18" Then
            If System.IO.File.Exists("Radio Stations/RadioStream18.msf") = True Then
                Dim text18 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream18.msf", System.Text.Encoding.UTF8)
                Dim rich18 As New RichTextBox
                rich18.Text = text18
                If rich18.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich18.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich18.Lines(0).ToString
                End If
                Label12.Text = rich18.Lines(1).ToString
                Label17.Text = rich18.Lines(2).ToString
                Label11.Text = rich18.Lines(3).ToString
                Label19.Text = rich18.Lines(4).ToString
                Label7.Text = rich18.Lines(5).ToString
                Label21.Text = rich18.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich18.Lines(8).ToString)
                ' Hiding happens on success only. When this slot's file is missing, the If around
                ' it is skipped and Favorites keeps its current visibility.
                Favorites.Hide()
            End If
        End If

        ' Because every block is a separate If, the test for slot 19 still runs after slots 1 to
        ' 18 have been compared, unless one of them reached Exit Sub.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 19" Then
            If System.IO.File.Exists("Radio Stations/RadioStream19.msf") = True Then
                Dim text19 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream19.msf", System.Text.Encoding.UTF8)
                Dim rich19 As New RichTextBox
                rich19.Text = text19
                If rich19.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich19.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich19.Lines(0).ToString
                End If
                Label12.Text = rich19.Lines(1).ToString
                Label17.Text = rich19.Lines(2).ToString
                Label11.Text = rich19.Lines(3).ToString
                Label19.Text = rich19.Lines(4).ToString
                Label7.Text = rich19.Lines(5).ToString
                Label21.Text = rich19.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich19.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' A selector of "FavoriteStation6 == 020" matches neither this block nor slot 2; only the
        ' exact digits "20" after the spaced "==" pick RadioStream20.msf.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 20" Then
            If System.IO.File.Exists("Radio Stations/RadioStream20.msf") = True Then
                Dim text20 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream20.msf", System.Text.Encoding.UTF8)
                Dim rich20 As New RichTextBox
                rich20.Text = text20
                If rich20.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich20.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich20.Lines(0).ToString
                End If
                Label12.Text = rich20.Lines(1).ToString
                Label17.Text = rich20.Lines(2).ToString
                Label11.Text = rich20.Lines(3).ToString
                Label19.Text = rich20.Lines(4).ToString
                Label7.Text = rich20.Lines(5).ToString
                Label21.Text = rich20.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich20.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 21, the labels are updated before Navigate is called, so they already name the
        ' new station while decoder's browser is still fetching the address.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 21" Then
            If System.IO.File.Exists("Radio Stations/RadioStream21.msf") = True Then
                Dim text21 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream21.msf", System.Text.Encoding.UTF8)
                Dim rich21 As New RichTextBox
                rich21.Text = text21
                If rich21.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich21.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich21.Lines(0).ToString
                End If
                Label12.Text = rich21.Lines(1).ToString
                Label17.Text = rich21.Lines(2).ToString
                Label11.Text = rich21.Lines(3).ToString
                Label19.Text = rich21.Lines(4).ToString
                Label7.Text = rich21.Lines(5).ToString
                Label21.Text = rich21.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich21.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' If the slot 22 file is removed after the existence check passes but before the read,
        ' ReadAllText throws. The labels and stream are then untouched, because nothing has been
        ' written yet.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 22" Then
            If System.IO.File.Exists("Radio Stations/RadioStream22.msf") = True Then
                Dim text22 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream22.msf", System.Text.Encoding.UTF8)
                Dim rich22 As New RichTextBox
                rich22.Text = text22
                If rich22.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich22.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich22.Lines(0).ToString
                End If
                Label12.Text = rich22.Lines(1).ToString
                Label17.Text = rich22.Lines(2).ToString
                Label11.Text = rich22.Lines(3).ToString
                Label19.Text = rich22.Lines(4).ToString
                Label7.Text = rich22.Lines(5).ToString
                Label21.Text = rich22.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich22.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' The slot 23 file name is written into two literals, a forward-slash path for the check
        ' and a backslash path for the read. Changing one without the other makes them refer to
        ' different files.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 23" Then
            If System.IO.File.Exists("Radio Stations/RadioStream23.msf") = True Then
                Dim text23 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream23.msf", System.Text.Encoding.UTF8)
                Dim rich23 As New RichTextBox
                rich23.Text = text23
                If rich23.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich23.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich23.Lines(0).ToString
                End If
                Label12.Text = rich23.Lines(1).ToString
                Label17.Text = rich23.Lines(2).ToString
                Label11.Text = rich23.Lines(3).ToString
                Label19.Text = rich23.Lines(4).ToString
                Label7.Text = rich23.Lines(5).ToString
                Label21.Text = rich23.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich23.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 24" Then
            If System.IO.File.Exists("Radio Stations/RadioStream24.msf") = True Then
                Dim text24 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream24.msf", System.Text.Encoding.UTF8)
                Dim rich24 As New RichTextBox
                rich24.Text = text24
                If rich24.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich24.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich24.Lines(0).ToString
                End If
                Label12.Text = rich24.Lines(1).ToString
                Label17.Text = rich24.Lines(2).ToString
                Label11.Text = rich24.Lines(3).ToString
                Label19.Text = rich24.Lines(4).ToString
                Label7.Text = rich24.Lines(5).ToString
                Label21.Text = rich24.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich24.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 25 is the 25th of 138 comparisons. A block's position in the handler has no effect
        ' on which station loads, since no two literals are equal.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 25" Then
            If System.IO.File.Exists("Radio Stations/RadioStream25.msf") = True Then
                Dim text25 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream25.msf", System.Text.Encoding.UTF8)
                Dim rich25 As New RichTextBox
                rich25.Text = text25
                If rich25.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich25.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich25.Lines(0).ToString
                End If
                Label12.Text = rich25.Lines(1).ToString
                Label17.Text = rich25.Lines(2).ToString
                Label11.Text = rich25.Lines(3).ToString
                Label19.Text = rich25.Lines(4).ToString
                Label7.Text = rich25.Lines(5).ToString
                Label21.Text = rich25.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich25.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' A selector with another prefix, such as "FavoriteStation5 == 26", matches no literal
        ' here, because every literal in this handler starts with "FavoriteStation6".
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 26" Then
            If System.IO.File.Exists("Radio Stations/RadioStream26.msf") = True Then
                Dim text26 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream26.msf", System.Text.Encoding.UTF8)
                Dim rich26 As New RichTextBox
                rich26.Text = text26
                If rich26.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich26.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich26.Lines(0).ToString
                End If
                Label12.Text = rich26.Lines(1).ToString
                Label17.Text = rich26.Lines(2).ToString
                Label11.Text = rich26.Lines(3).ToString
                Label19.Text = rich26.Lines(4).ToString
                Label7.Text = rich26.Lines(5).ToString
                Label21.Text = rich26.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich26.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 27, the message box blocks until it is dismissed; Exit Sub then skips slots 28
        ' to 138, and the handler returns with the screen as it was.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 27" Then
            If System.IO.File.Exists("Radio Stations/RadioStream27.msf") = True Then
                Dim text27 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream27.msf", System.Text.Encoding.UTF8)
                Dim rich27 As New RichTextBox
                rich27.Text = text27
                If rich27.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich27.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich27.Lines(0).ToString
                End If
                Label12.Text = rich27.Lines(1).ToString
                Label17.Text = rich27.Lines(2).ToString
                Label11.Text = rich27.Lines(3).ToString
                Label19.Text = rich27.Lines(4).ToString
                Label7.Text = rich27.Lines(5).ToString
                Label21.Text = rich27.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich27.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 28 accepts a file of nine blank lines: the length test passes, Label2 gets the
        ' fixed caption, the six other labels become empty and Navigate receives an empty string.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 28" Then
            If System.IO.File.Exists("Radio Stations/RadioStream28.msf") = True Then
                Dim text28 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream28.msf", System.Text.Encoding.UTF8)
                Dim rich28 As New RichTextBox
                rich28.Text = text28
                If rich28.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich28.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich28.Lines(0).ToString
                End If
                Label12.Text = rich28.Lines(1).ToString
                Label17.Text = rich28.Lines(2).ToString
                Label11.Text = rich28.Lines(3).ToString
                Label19.Text = rich28.Lines(4).ToString
                Label7.Text = rich28.Lines(5).ToString
                Label21.Text = rich28.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich28.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 29: if index 0 of RadioStream29.msf reads "Jazz", that becomes the Label2
        ' text, and index 8 is the only line that leaves this form, going to decoder.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 29" Then
            If System.IO.File.Exists("Radio Stations/RadioStream29.msf") = True Then
                Dim text29 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream29.msf", System.Text.Encoding.UTF8)
                Dim rich29 As New RichTextBox
                rich29.Text = text29
                If rich29.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich29.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich29.Lines(0).ToString
                End If
                Label12.Text = rich29.Lines(1).ToString
                Label17.Text = rich29.Lines(2).ToString
                Label11.Text = rich29.Lines(3).ToString
                Label19.Text = rich29.Lines(4).ToString
                Label7.Text = rich29.Lines(5).ToString
                Label21.Text = rich29.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich29.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 30 changes only Label2, Label12, Label17, Label11, Label19, Label7 and Label21 on
        ' this form; this block touches no other control here.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 30" Then
            If System.IO.File.Exists("Radio Stations/RadioStream30.msf") = True Then
                Dim text30 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream30.msf", System.Text.Encoding.UTF8)
                Dim rich30 As New RichTextBox
                rich30.Text = text30
                If rich30.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich30.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich30.Lines(0).ToString
                End If
                Label12.Text = rich30.Lines(1).ToString
                Label17.Text = rich30.Lines(2).ToString
                Label11.Text = rich30.Lines(3).ToString
                Label19.Text = rich30.Lines(4).ToString
                Label7.Text = rich30.Lines(5).ToString
                Label21.Text = rich30.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich30.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' A RadioStream31.msf that exists but cannot be opened, for example because it is locked,
        ' makes ReadAllText throw before any label is written.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 31" Then
            If System.IO.File.Exists("Radio Stations/RadioStream31.msf") = True Then
                Dim text31 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream31.msf", System.Text.Encoding.UTF8)
                Dim rich31 As New RichTextBox
                rich31.Text = text31
                If rich31.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich31.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich31.Lines(0).ToString
                End If
                Label12.Text = rich31.Lines(1).ToString
                Label17.Text = rich31.Lines(2).ToString
                Label11.Text = rich31.Lines(3).ToString
                Label19.Text = rich31.Lines(4).ToString
                Label7.Text = rich31.Lines(5).ToString
                Label21.Text = rich31.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich31.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 32, the test on Lines.Length is the only validation. The address at index 8 is
        ' not inspected, so any text there is handed to Navigate.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 32" Then
            If System.IO.File.Exists("Radio Stations/RadioStream32.msf") = True Then
                Dim text32 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream32.msf", System.Text.Encoding.UTF8)
                Dim rich32 As New RichTextBox
                rich32.Text = text32
                If rich32.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich32.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich32.Lines(0).ToString
                End If
                Label12.Text = rich32.Lines(1).ToString
                Label17.Text = rich32.Lines(2).ToString
                Label11.Text = rich32.Lines(3).ToString
                Label19.Text = rich32.Lines(4).ToString
                Label7.Text = rich32.Lines(5).ToString
                Label21.Text = rich32.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich32.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' With "FavoriteStation6 == 33" selected, the throwaway RichTextBox rich33 exists only
        ' inside this If block; its name repeats the slot number, but nothing else refers to it.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 33" Then
            If System.IO.File.Exists("Radio Stations/RadioStream33.msf") = True Then
                Dim text33 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream33.msf", System.Text.Encoding.UTF8)
                Dim rich33 As New RichTextBox
                rich33.Text = text33
                If rich33.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich33.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich33.Lines(0).ToString
                End If
                Label12.Text = rich33.Lines(1).ToString
                Label17.Text = rich33.Lines(2).ToString
                Label11.Text = rich33.Lines(3).ToString
                Label19.Text = rich33.Lines(4).ToString
                Label7.Text = rich33.Lines(5).ToString
                Label21.Text = rich33.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich33.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 34 reads the selector and the station file at click time, so an edit to
        ' RadioStream34.msf made while the program runs takes effect on the next click of
        ' Button17.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 34" Then
            If System.IO.File.Exists("Radio Stations/RadioStream34.msf") = True Then
                Dim text34 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream34.msf", System.Text.Encoding.UTF8)
                Dim rich34 As New RichTextBox
                rich34.Text = text34
                If rich34.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich34.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich34.Lines(0).ToString
                End If
                Label12.Text = rich34.Lines(1).ToString
                Label17.Text = rich34.Lines(2).ToString
                Label11.Text = rich34.Lines(3).ToString
                Label19.Text = rich34.Lines(4).ToString
                Label7.Text = rich34.Lines(5).ToString
                Label21.Text = rich34.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich34.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 35 with a ten-line file: Lines.Length is 10, indexes 0 to 6 fill the
        ' labels, index 8 is navigated to, and index 9 is read but left unused.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 35" Then
            If System.IO.File.Exists("Radio Stations/RadioStream35.msf") = True Then
                Dim text35 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream35.msf", System.Text.Encoding.UTF8)
                Dim rich35 As New RichTextBox
                rich35.Text = text35
                If rich35.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich35.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich35.Lines(0).ToString
                End If
                Label12.Text = rich35.Lines(1).ToString
                Label17.Text = rich35.Lines(2).ToString
                Label11.Text = rich35.Lines(3).ToString
                Label19.Text = rich35.Lines(4).ToString
                Label7.Text = rich35.Lines(5).ToString
                Label21.Text = rich35.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich35.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 36 leaves Favorites hidden after a successful load; nothing in this handler shows
        ' it again.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 36" Then
            If System.IO.File.Exists("Radio Stations/RadioStream36.msf") = True Then
                Dim text36 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream36.msf", System.Text.Encoding.UTF8)
                Dim rich36 As New RichTextBox
                rich36.Text = text36
                If rich36.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich36.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich36.Lines(0).ToString
                End If
                Label12.Text = rich36.Lines(1).ToString
                Label17.Text = rich36.Lines(2).ToString
                Label11.Text = rich36.Lines(3).ToString
                Label19.Text = rich36.Lines(4).ToString
                Label7.Text = rich36.Lines(5).ToString
                Label21.Text = rich36.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich36.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 37, a first line made of a single space is not empty, so Label2 shows that
        ' space instead of the fixed caption.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 37" Then
            If System.IO.File.Exists("Radio Stations/RadioStream37.msf") = True Then
                Dim text37 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream37.msf", System.Text.Encoding.UTF8)
                Dim rich37 As New RichTextBox
                rich37.Text = text37
                If rich37.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich37.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich37.Lines(0).ToString
                End If
                Label12.Text = rich37.Lines(1).ToString
                Label17.Text = rich37.Lines(2).ToString
                Label11.Text = rich37.Lines(3).ToString
                Label19.Text = rich37.Lines(4).ToString
                Label7.Text = rich37.Lines(5).ToString
                Label21.Text = rich37.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich37.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 38 shares no variables with other blocks: text38 and rich38 are declared inside
        ' this If, so each block re-reads its own file from disk.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 38" Then
            If System.IO.File.Exists("Radio Stations/RadioStream38.msf") = True Then
                Dim text38 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream38.msf", System.Text.Encoding.UTF8)
                Dim rich38 As New RichTextBox
                rich38.Text = text38
                If rich38.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich38.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich38.Lines(0).ToString
                End If
                Label12.Text = rich38.Lines(1).ToString
                Label17.Text = rich38.Lines(2).ToString
                Label11.Text = rich38.Lines(3).ToString
                Label19.Text = rich38.Lines(4).ToString
                Label7.Text = rich38.Lines(5).ToString
                Label21.Text = rich38.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich38.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Selecting slot 39 twice in a row reloads RadioStream39.msf and calls Navigate again with
        ' the same address, because no block checks which station was loaded before.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 39" Then
            If System.IO.File.Exists("Radio Stations/RadioStream39.msf") = True Then
                Dim text39 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream39.msf", System.Text.Encoding.UTF8)
                Dim rich39 As New RichTextBox
                rich39.Text = text39
                If rich39.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich39.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich39.Lines(0).ToString
                End If
                Label12.Text = rich39.Lines(1).ToString
                Label17.Text = rich39.Lines(2).ToString
                Label11.Text = rich39.Lines(3).ToString
                Label19.Text = rich39.Lines(4).ToString
                Label7.Text = rich39.Lines(5).ToString
                Label21.Text = rich39.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich39.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 40, the Label2 branch always assigns a value, either the fixed caption or line
        ' index 0, so after a successful load Label2 never keeps the previous station's title.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 40" Then
            If System.IO.File.Exists("Radio Stations/RadioStream40.msf") = True Then
                Dim text40 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream40.msf", System.Text.Encoding.UTF8)
                Dim rich40 As New RichTextBox
                rich40.Text = text40
                If rich40.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich40.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich40.Lines(0).ToString
                End If
                Label12.Text = rich40.Lines(1).ToString
                Label17.Text = rich40.Lines(2).ToString
                Label11.Text = rich40.Lines(3).ToString
                Label19.Text = rich40.Lines(4).ToString
                Label7.Text = rich40.Lines(5).ToString
                Label21.Text = rich40.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich40.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 41 hides Favorites last, after Navigate; if any earlier statement in this block
        ' throws, Favorites stays visible.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 41" Then
            If System.IO.File.Exists("Radio Stations/RadioStream41.msf") = True Then
                Dim text41 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream41.msf", System.Text.Encoding.UTF8)
                Dim rich41 As New RichTextBox
                rich41.Text = text41
                If rich41.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich41.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich41.Lines(0).ToString
                End If
                Label12.Text = rich41.Lines(1).ToString
                Label17.Text = rich41.Lines(2).ToString
                Label11.Text = rich41.Lines(3).ToString
                Label19.Text = rich41.Lines(4).ToString
                Label7.Text = rich41.Lines(5).ToString
                Label21.Text = rich41.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich41.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 42 with an eight-line file: Lines.Length 8 is below 9, so the message
        ' shows and the handler ends at this block's length check.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 42" Then
            If System.IO.File.Exists("Radio Stations/RadioStream42.msf") = True Then
                Dim text42 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream42.msf", System.Text.Encoding.UTF8)
                Dim rich42 As New RichTextBox
                rich42.Text = text42
                If rich42.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich42.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich42.Lines(0).ToString
                End If
                Label12.Text = rich42.Lines(1).ToString
                Label17.Text = rich42.Lines(2).ToString
                Label11.Text = rich42.Lines(3).ToString
                Label19.Text = rich42.Lines(4).ToString
                Label7.Text = rich42.Lines(5).ToString
                Label21.Text = rich42.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich42.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' The slot 43 literal differs from slot 4's by one trailing character. With whole-string
        ' equality, the line "FavoriteStation6 == 43" picks only this block.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 43" Then
            If System.IO.File.Exists("Radio Stations/RadioStream43.msf") = True Then
                Dim text43 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream43.msf", System.Text.Encoding.UTF8)
                Dim rich43 As New RichTextBox
                rich43.Text = text43
                If rich43.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich43.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich43.Lines(0).ToString
                End If
                Label12.Text = rich43.Lines(1).ToString
                Label17.Text = rich43.Lines(2).ToString
                Label11.Text = rich43.Lines(3).ToString
                Label19.Text = rich43.Lines(4).ToString
                Label7.Text = rich43.Lines(5).ToString
                Label21.Text = rich43.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich43.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 44 relies on File.Exists, which gives the same False for a missing
        ' RadioStream44.msf and for one the process may not inspect; both end in a silent skip of
        ' this block.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 44" Then
            If System.IO.File.Exists("Radio Stations/RadioStream44.msf") = True Then
                Dim text44 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream44.msf", System.Text.Encoding.UTF8)
                Dim rich44 As New RichTextBox
                rich44.Text = text44
                If rich44.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich44.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich44.Lines(0).ToString
                End If
                Label12.Text = rich44.Lines(1).ToString
                Label17.Text = rich44.Lines(2).ToString
                Label11.Text = rich44.Lines(3).ToString
                Label19.Text = rich44.Lines(4).ToString
                Label7.Text = rich44.Lines(5).ToString
                Label21.Text = rich44.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich44.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 45, each label takes its line text verbatim, including any tabs or trailing
        ' spaces, since nothing trims the text between Lines and Text.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 45" Then
            If System.IO.File.Exists("Radio Stations/RadioStream45.msf") = True Then
                Dim text45 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream45.msf", System.Text.Encoding.UTF8)
                Dim rich45 As New RichTextBox
                rich45.Text = text45
                If rich45.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich45.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich45.Lines(0).ToString
                End If
                Label12.Text = rich45.Lines(1).ToString
                Label17.Text = rich45.Lines(2).ToString
                Label11.Text = rich45.Lines(3).ToString
                Label19.Text = rich45.Lines(4).ToString
                Label7.Text = rich45.Lines(5).ToString
                Label21.Text = rich45.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich45.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 46, like every slot, is tested only after the Button20 Click handling triggered at
        ' the top of the handler has finished.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 46" Then
            If System.IO.File.Exists("Radio Stations/RadioStream46.msf") = True Then
                Dim text46 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream46.msf", System.Text.Encoding.UTF8)
                Dim rich46 As New RichTextBox
                rich46.Text = text46
                If rich46.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich46.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich46.Lines(0).ToString
                End If
                Label12.Text = rich46.Lines(1).ToString
                Label17.Text = rich46.Lines(2).ToString
                Label11.Text = rich46.Lines(3).ToString
                Label19.Text = rich46.Lines(4).ToString
                Label7.Text = rich46.Lines(5).ToString
                Label21.Text = rich46.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich46.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Selector "FavoriteStation6 == 47" reads RadioStream47.msf in full, so a very large file
        ' costs time and memory before the nine-line test even runs.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 47" Then
            If System.IO.File.Exists("Radio Stations/RadioStream47.msf") = True Then
                Dim text47 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream47.msf", System.Text.Encoding.UTF8)
                Dim rich47 As New RichTextBox
                rich47.Text = text47
                If rich47.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich47.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich47.Lines(0).ToString
                End If
                Label12.Text = rich47.Lines(1).ToString
                Label17.Text = rich47.Lines(2).ToString
                Label11.Text = rich47.Lines(3).ToString
                Label19.Text = rich47.Lines(4).ToString
                Label7.Text = rich47.Lines(5).ToString
                Label21.Text = rich47.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich47.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 48, nothing clears the labels before they are written. All seven are assigned
        ' in turn, so after a successful load none keeps the earlier station's text.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 48" Then
            If System.IO.File.Exists("Radio Stations/RadioStream48.msf") = True Then
                Dim text48 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream48.msf", System.Text.Encoding.UTF8)
                Dim rich48 As New RichTextBox
                rich48.Text = text48
                If rich48.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich48.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich48.Lines(0).ToString
                End If
                Label12.Text = rich48.Lines(1).ToString
                Label17.Text = rich48.Lines(2).ToString
                Label11.Text = rich48.Lines(3).ToString
                Label19.Text = rich48.Lines(4).ToString
                Label7.Text = rich48.Lines(5).ToString
                Label21.Text = rich48.Lines(6).ToString
                ' This call is the only one that reaches beyond this form's labels. The address is
                ' not stored anywhere in this handler, so the handler keeps no record of which
                ' station is loaded.
                decoder.WebBrowser1.Navigate(rich48.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 49 works on whatever RadioStream49.msf holds at this moment; if it has been swapped
        ' for a shorter file, the length test rejects it with the message box.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 49" Then
            If System.IO.File.Exists("Radio Stations/RadioStream49.msf") = True Then
                Dim text49 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream49.msf", System.Text.Encoding.UTF8)
                Dim rich49 As New RichTextBox
                rich49.Text = text49
                If rich49.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich49.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich49.Lines(0).ToString
                End If
                Label12.Text = rich49.Lines(1).ToString
                Label17.Text = rich49.Lines(2).ToString
                Label11.Text = rich49.Lines(3).ToString
                Label19.Text = rich49.Lines(4).ToString
                Label7.Text = rich49.Lines(5).ToString
                Label21.Text = rich49.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich49.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 50: with "FavoriteStation6 == 50" as RichTextBox1's eighth line, the
        ' comparisons for slots 1 to 49 all fail first, this one passes, and slots 51 onward still
        ' run and fail.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 50" Then
            If System.IO.File.Exists("Radio Stations/RadioStream50.msf") = True Then
                Dim text50 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream50.msf", System.Text.Encoding.UTF8)
                Dim rich50 As New RichTextBox
                rich50.Text = text50
                If rich50.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich50.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich50.Lines(0).ToString
                End If
                Label12.Text = rich50.Lines(1).ToString
                Label17.Text = rich50.Lines(2).ToString
                Label11.Text = rich50.Lines(3).ToString
                Label19.Text = rich50.Lines(4).ToString
                Label7.Text = rich50.Lines(5).ToString
                Label21.Text = rich50.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich50.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' A selector for slot 51 typed with a tab or non-breaking space around "==" fails the
        ' comparison, because the literal uses ordinary spaces.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 51" Then
            If System.IO.File.Exists("Radio Stations/RadioStream51.msf") = True Then
                Dim text51 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream51.msf", System.Text.Encoding.UTF8)
                Dim rich51 As New RichTextBox
                rich51.Text = text51
                If rich51.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich51.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich51.Lines(0).ToString
                End If
                Label12.Text = rich51.Lines(1).ToString
                Label17.Text = rich51.Lines(2).ToString
                Label11.Text = rich51.Lines(3).ToString
                Label19.Text = rich51.Lines(4).ToString
                Label7.Text = rich51.Lines(5).ToString
                Label21.Text = rich51.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich51.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 52, line index 6 feeds Label21 and is the last value shown on this form; the
        ' next value used, index 8, goes to decoder instead.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 52" Then
            If System.IO.File.Exists("Radio Stations/RadioStream52.msf") = True Then
                Dim text52 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream52.msf", System.Text.Encoding.UTF8)
                Dim rich52 As New RichTextBox
                rich52.Text = text52
                If rich52.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich52.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich52.Lines(0).ToString
                End If
                Label12.Text = rich52.Lines(1).ToString
                Label17.Text = rich52.Lines(2).ToString
                Label11.Text = rich52.Lines(3).ToString
                Label19.Text = rich52.Lines(4).ToString
                Label7.Text = rich52.Lines(5).ToString
                Label21.Text = rich52.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich52.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 53 reaches its file only through its number. Changing the station title inside the
        ' file changes Label2, but not which slot loads it.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 53" Then
            If System.IO.File.Exists("Radio Stations/RadioStream53.msf") = True Then
                Dim text53 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream53.msf", System.Text.Encoding.UTF8)
                Dim rich53 As New RichTextBox
                rich53.Text = text53
                If rich53.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich53.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich53.Lines(0).ToString
                End If
                Label12.Text = rich53.Lines(1).ToString
                Label17.Text = rich53.Lines(2).ToString
                Label11.Text = rich53.Lines(3).ToString
                Label19.Text = rich53.Lines(4).ToString
                Label7.Text = rich53.Lines(5).ToString
                Label21.Text = rich53.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich53.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' When RadioStream54.msf is missing even though "FavoriteStation6 == 54" matched, the user
        ' gets no feedback; only a file that exists but is too short produces the message box.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 54" Then
            If System.IO.File.Exists("Radio Stations/RadioStream54.msf") = True Then
                Dim text54 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream54.msf", System.Text.Encoding.UTF8)
                Dim rich54 As New RichTextBox
                rich54.Text = text54
                If rich54.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich54.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich54.Lines(0).ToString
                End If
                Label12.Text = rich54.Lines(1).ToString
                Label17.Text = rich54.Lines(2).ToString
                Label11.Text = rich54.Lines(3).ToString
                Label19.Text = rich54.Lines(4).ToString
                Label7.Text = rich54.Lines(5).ToString
                Label21.Text = rich54.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich54.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 55 loads the stream with no confirmation step: given a matching selector and a
        ' valid file, the click on Button17 alone replaces the current stream.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 55" Then
            If System.IO.File.Exists("Radio Stations/RadioStream55.msf") = True Then
                Dim text55 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream55.msf", System.Text.Encoding.UTF8)
                Dim rich55 As New RichTextBox
                rich55.Text = text55
                If rich55.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich55.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich55.Lines(0).ToString
                End If
                Label12.Text = rich55.Lines(1).ToString
                Label17.Text = rich55.Lines(2).ToString
                Label11.Text = rich55.Lines(3).ToString
                Label19.Text = rich55.Lines(4).ToString
                Label7.Text = rich55.Lines(5).ToString
                Label21.Text = rich55.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich55.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 56 with a file whose index 0 reads "News": Label2 shows "News", because
        ' the Else branch is taken when the line is not empty.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 56" Then
            If System.IO.File.Exists("Radio Stations/RadioStream56.msf") = True Then
                Dim text56 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream56.msf", System.Text.Encoding.UTF8)
                Dim rich56 As New RichTextBox
                rich56.Text = text56
                If rich56.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich56.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich56.Lines(0).ToString
                End If
                Label12.Text = rich56.Lines(1).ToString
                Label17.Text = rich56.Lines(2).ToString
                Label11.Text = rich56.Lines(3).ToString
                Label19.Text = rich56.Lines(4).ToString
                Label7.Text = rich56.Lines(5).ToString
                Label21.Text = rich56.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich56.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 57 sends its address to decoder's WebBrowser1, not to any control on this form;
        ' this form only shows the labels.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 57" Then
            If System.IO.File.Exists("Radio Stations/RadioStream57.msf") = True Then
                Dim text57 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream57.msf", System.Text.Encoding.UTF8)
                Dim rich57 As New RichTextBox
                rich57.Text = text57
                If rich57.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich57.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich57.Lines(0).ToString
                End If
                Label12.Text = rich57.Lines(1).ToString
                Label17.Text = rich57.Lines(2).ToString
                Label11.Text = rich57.Lines(3).ToString
                Label19.Text = rich57.Lines(4).ToString
                Label7.Text = rich57.Lines(5).ToString
                Label21.Text = rich57.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich57.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' A slot 58 file that has its address at index 7 instead of 8 still passes if it has nine
        ' lines, and decoder then navigates to whatever index 8 holds.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 58" Then
            If System.IO.File.Exists("Radio Stations/RadioStream58.msf") = True Then
                Dim text58 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream58.msf", System.Text.Encoding.UTF8)
                Dim rich58 As New RichTextBox
                rich58.Text = text58
                If rich58.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich58.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich58.Lines(0).ToString
                End If
                Label12.Text = rich58.Lines(1).ToString
                Label17.Text = rich58.Lines(2).ToString
                Label11.Text = rich58.Lines(3).ToString
                Label19.Text = rich58.Lines(4).ToString
                Label7.Text = rich58.Lines(5).ToString
                Label21.Text = rich58.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich58.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 59, both paths are relative, so the "Radio Stations" folder must sit directly
        ' inside the current directory; no other folder is searched.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 59" Then
            If System.IO.File.Exists("Radio Stations/RadioStream59.msf") = True Then
                Dim text59 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream59.msf", System.Text.Encoding.UTF8)
                Dim rich59 As New RichTextBox
                rich59.Text = text59
                If rich59.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich59.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich59.Lines(0).ToString
                End If
                Label12.Text = rich59.Lines(1).ToString
                Label17.Text = rich59.Lines(2).ToString
                Label11.Text = rich59.Lines(3).ToString
                Label19.Text = rich59.Lines(4).ToString
                Label7.Text = rich59.Lines(5).ToString
                Label21.Text = rich59.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich59.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 60 uses the same Lines(7) expression as every other block; if that line reads
        ' "FavoriteStation6 == 60", none of the other 137 literals can equal it.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 60" Then
            If System.IO.File.Exists("Radio Stations/RadioStream60.msf") = True Then
                Dim text60 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream60.msf", System.Text.Encoding.UTF8)
                Dim rich60 As New RichTextBox
                rich60.Text = text60
                If rich60.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich60.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich60.Lines(0).ToString
                End If
                Label12.Text = rich60.Lines(1).ToString
                Label17.Text = rich60.Lines(2).ToString
                Label11.Text = rich60.Lines(3).ToString
                Label19.Text = rich60.Lines(4).ToString
                Label7.Text = rich60.Lines(5).ToString
                Label21.Text = rich60.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich60.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 61: a file of 15 lines passes, and only 8 of them, indexes 0 to 6 and 8,
        ' reach a control.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 61" Then
            If System.IO.File.Exists("Radio Stations/RadioStream61.msf") = True Then
                Dim text61 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream61.msf", System.Text.Encoding.UTF8)
                Dim rich61 As New RichTextBox
                rich61.Text = text61
                If rich61.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich61.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich61.Lines(0).ToString
                End If
                Label12.Text = rich61.Lines(1).ToString
                Label17.Text = rich61.Lines(2).ToString
                Label11.Text = rich61.Lines(3).ToString
                Label19.Text = rich61.Lines(4).ToString
                Label7.Text = rich61.Lines(5).ToString
                Label21.Text = rich61.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich61.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 62, the caption test compares with "" exactly, so a first line holding only a
        ' tab is shown as that tab in Label2.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 62" Then
            If System.IO.File.Exists("Radio Stations/RadioStream62.msf") = True Then
                Dim text62 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream62.msf", System.Text.Encoding.UTF8)
                Dim rich62 As New RichTextBox
                rich62.Text = text62
                If rich62.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich62.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich62.Lines(0).ToString
                End If
                Label12.Text = rich62.Lines(1).ToString
                Label17.Text = rich62.Lines(2).ToString
                Label11.Text = rich62.Lines(3).ToString
                Label19.Text = rich62.Lines(4).ToString
                Label7.Text = rich62.Lines(5).ToString
                Label21.Text = rich62.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich62.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 63 leaves RichTextBox1 unchanged, so the selector text stays as it was and a second
        ' click repeats the same load.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 63" Then
            If System.IO.File.Exists("Radio Stations/RadioStream63.msf") = True Then
                Dim text63 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream63.msf", System.Text.Encoding.UTF8)
                Dim rich63 As New RichTextBox
                rich63.Text = text63
                If rich63.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich63.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich63.Lines(0).ToString
                End If
                Label12.Text = rich63.Lines(1).ToString
                Label17.Text = rich63.Lines(2).ToString
                Label11.Text = rich63.Lines(3).ToString
                Label19.Text = rich63.Lines(4).ToString
                Label7.Text = rich63.Lines(5).ToString
                Label21.Text = rich63.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich63.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' "FavoriteStation6 == 64" and "FavoriteStation6 == 6" are different strings, so of the
        ' two literals only this block can match a slot 64 selector.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 64" Then
            If System.IO.File.Exists("Radio Stations/RadioStream64.msf") = True Then
                Dim text64 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream64.msf", System.Text.Encoding.UTF8)
                Dim rich64 As New RichTextBox
                rich64.Text = text64
                If rich64.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich64.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich64.Lines(0).ToString
                End If
                Label12.Text = rich64.Lines(1).ToString
                Label17.Text = rich64.Lines(2).ToString
                Label11.Text = rich64.Lines(3).ToString
                Label19.Text = rich64.Lines(4).ToString
                Label7.Text = rich64.Lines(5).ToString
                Label21.Text = rich64.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich64.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 65, the existence check and the read are separate calls, and only ReadAllText
        ' actually opens the file.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 65" Then
            If System.IO.File.Exists("Radio Stations/RadioStream65.msf") = True Then
                Dim text65 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream65.msf", System.Text.Encoding.UTF8)
                Dim rich65 As New RichTextBox
                rich65.Text = text65
                If rich65.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich65.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich65.Lines(0).ToString
                End If
                Label12.Text = rich65.Lines(1).ToString
                Label17.Text = rich65.Lines(2).ToString
                Label11.Text = rich65.Lines(3).ToString
                Label19.Text = rich65.Lines(4).ToString
                Label7.Text = rich65.Lines(5).ToString
                Label21.Text = rich65.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich65.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 66 with an empty first line: Label2 becomes the fixed caption, the other
        ' six labels take indexes 1 to 6, and decoder navigates to index 8.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 66" Then
            If System.IO.File.Exists("Radio Stations/RadioStream66.msf") = True Then
                Dim text66 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream66.msf", System.Text.Encoding.UTF8)
                Dim rich66 As New RichTextBox
                rich66.Text = text66
                If rich66.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich66.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich66.Lines(0).ToString
                End If
                Label12.Text = rich66.Lines(1).ToString
                Label17.Text = rich66.Lines(2).ToString
                Label11.Text = rich66.Lines(3).ToString
                Label19.Text = rich66.Lines(4).ToString
                Label7.Text = rich66.Lines(5).ToString
                Label21.Text = rich66.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich66.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 67 returns no value; what it changes is the seven label texts, the Navigate call
        ' and the hidden Favorites form, or else it shows the message box.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 67" Then
            If System.IO.File.Exists("Radio Stations/RadioStream67.msf") = True Then
                Dim text67 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream67.msf", System.Text.Encoding.UTF8)
                Dim rich67 As New RichTextBox
                rich67.Text = text67
                If rich67.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich67.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich67.Lines(0).ToString
                End If
                Label12.Text = rich67.Lines(1).ToString
                Label17.Text = rich67.Lines(2).ToString
                Label11.Text = rich67.Lines(3).ToString
                Label19.Text = rich67.Lines(4).ToString
                Label7.Text = rich67.Lines(5).ToString
                Label21.Text = rich67.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich67.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 68, an empty RadioStream68.msf gives Lines.Length 0, which is below 9, so the
        ' message box appears rather than an index error.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 68" Then
            If System.IO.File.Exists("Radio Stations/RadioStream68.msf") = True Then
                Dim text68 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream68.msf", System.Text.Encoding.UTF8)
                Dim rich68 As New RichTextBox
                rich68.Text = text68
                If rich68.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich68.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich68.Lines(0).ToString
                End If
                Label12.Text = rich68.Lines(1).ToString
                Label17.Text = rich68.Lines(2).ToString
                Label11.Text = rich68.Lines(3).ToString
                Label19.Text = rich68.Lines(4).ToString
                ' Index 5 goes to Label7, the lowest-numbered of the six labels, even though it is
                ' the fifth line read after the title.
                Label7.Text = rich68.Lines(5).ToString
                Label21.Text = rich68.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich68.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 69 writes the labels in the fixed order 2, 12, 17, 11, 19, 7, 21. The order does
        ' not affect the result, because each label is set from a different line.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 69" Then
            If System.IO.File.Exists("Radio Stations/RadioStream69.msf") = True Then
                Dim text69 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream69.msf", System.Text.Encoding.UTF8)
                Dim rich69 As New RichTextBox
                rich69.Text = text69
                If rich69.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich69.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich69.Lines(0).ToString
                End If
                Label12.Text = rich69.Lines(1).ToString
                Label17.Text = rich69.Lines(2).ToString
                Label11.Text = rich69.Lines(3).ToString
                Label19.Text = rich69.Lines(4).ToString
                Label7.Text = rich69.Lines(5).ToString
                Label21.Text = rich69.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich69.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' A selector of "FavoriteStation6 == 70" reaches this block; the slot 7 block compared it
        ' earlier and rejected it, since the extra "0" makes the strings unequal.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 70" Then
            If System.IO.File.Exists("Radio Stations/RadioStream70.msf") = True Then
                Dim text70 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream70.msf", System.Text.Encoding.UTF8)
                Dim rich70 As New RichTextBox
                rich70.Text = text70
                If rich70.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich70.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich70.Lines(0).ToString
                End If
                Label12.Text = rich70.Lines(1).ToString
                Label17.Text = rich70.Lines(2).ToString
                Label11.Text = rich70.Lines(3).ToString
                Label19.Text = rich70.Lines(4).ToString
                Label7.Text = rich70.Lines(5).ToString
                Label21.Text = rich70.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich70.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 71, no test follows the length check: once a file has nine lines, the label
        ' writes, the navigation and the hide run in sequence.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 71" Then
            If System.IO.File.Exists("Radio Stations/RadioStream71.msf") = True Then
                Dim text71 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream71.msf", System.Text.Encoding.UTF8)
                Dim rich71 As New RichTextBox
                rich71.Text = text71
                If rich71.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich71.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich71.Lines(0).ToString
                End If
                Label12.Text = rich71.Lines(1).ToString
                Label17.Text = rich71.Lines(2).ToString
                Label11.Text = rich71.Lines(3).ToString
                Label19.Text = rich71.Lines(4).ToString
                Label7.Text = rich71.Lines(5).ToString
                Label21.Text = rich71.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich71.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 72's file is decoded as UTF-8 before it is split, so a UTF-8 station name with
        ' accented letters appears correctly in the label it lands in.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 72" Then
            If System.IO.File.Exists("Radio Stations/RadioStream72.msf") = True Then
                Dim text72 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream72.msf", System.Text.Encoding.UTF8)
                Dim rich72 As New RichTextBox
                rich72.Text = text72
                If rich72.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich72.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich72.Lines(0).ToString
                End If
                Label12.Text = rich72.Lines(1).ToString
                Label17.Text = rich72.Lines(2).ToString
                Label11.Text = rich72.Lines(3).ToString
                Label19.Text = rich72.Lines(4).ToString
                Label7.Text = rich72.Lines(5).ToString
                Label21.Text = rich72.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich72.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 73 with a seven-line file: Lines.Length 7 fails the test, the message box
        ' appears, and index 8, the address line, is never read.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 73" Then
            If System.IO.File.Exists("Radio Stations/RadioStream73.msf") = True Then
                Dim text73 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream73.msf", System.Text.Encoding.UTF8)
                Dim rich73 As New RichTextBox
                rich73.Text = text73
                If rich73.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich73.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich73.Lines(0).ToString
                End If
                Label12.Text = rich73.Lines(1).ToString
                Label17.Text = rich73.Lines(2).ToString
                Label11.Text = rich73.Lines(3).ToString
                Label19.Text = rich73.Lines(4).ToString
                Label7.Text = rich73.Lines(5).ToString
                Label21.Text = rich73.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich73.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 74 needs both the selector match and RadioStream74.msf. A file with no matching
        ' selector, or a selector with no file, leaves the screen unchanged.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 74" Then
            If System.IO.File.Exists("Radio Stations/RadioStream74.msf") = True Then
                Dim text74 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream74.msf", System.Text.Encoding.UTF8)
                Dim rich74 As New RichTextBox
                rich74.Text = text74
                If rich74.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich74.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich74.Lines(0).ToString
                End If
                Label12.Text = rich74.Lines(1).ToString
                Label17.Text = rich74.Lines(2).ToString
                Label11.Text = rich74.Lines(3).ToString
                Label19.Text = rich74.Lines(4).ToString
                Label7.Text = rich74.Lines(5).ToString
                Label21.Text = rich74.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich74.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 75, the Else branch copies index 0 only when it is not empty, so the fixed
        ' caption and the file's title never appear together in Label2.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 75" Then
            If System.IO.File.Exists("Radio Stations/RadioStream75.msf") = True Then
                Dim text75 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream75.msf", System.Text.Encoding.UTF8)
                Dim rich75 As New RichTextBox
                rich75.Text = text75
                If rich75.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich75.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich75.Lines(0).ToString
                End If
                Label12.Text = rich75.Lines(1).ToString
                Label17.Text = rich75.Lines(2).ToString
                Label11.Text = rich75.Lines(3).ToString
                Label19.Text = rich75.Lines(4).ToString
                Label7.Text = rich75.Lines(5).ToString
                Label21.Text = rich75.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich75.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 76 reads its address from index 8 even when earlier lines are empty; blank label
        ' lines do not shift which line is used as the address.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 76" Then
            If System.IO.File.Exists("Radio Stations/RadioStream76.msf") = True Then
                Dim text76 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream76.msf", System.Text.Encoding.UTF8)
                Dim rich76 As New RichTextBox
                rich76.Text = text76
                If rich76.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich76.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich76.Lines(0).ToString
                End If
                Label12.Text = rich76.Lines(1).ToString
                Label17.Text = rich76.Lines(2).ToString
                Label11.Text = rich76.Lines(3).ToString
                Label19.Text = rich76.Lines(4).ToString
                Label7.Text = rich76.Lines(5).ToString
                Label21.Text = rich76.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich76.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 77: the comparisons for slots 1 to 76 each return False, this one returns
        ' True, and the remaining 61 comparisons after it return False.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 77" Then
            If System.IO.File.Exists("Radio Stations/RadioStream77.msf") = True Then
                Dim text77 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream77.msf", System.Text.Encoding.UTF8)
                Dim rich77 As New RichTextBox
                rich77.Text = text77
                If rich77.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich77.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich77.Lines(0).ToString
                End If
                Label12.Text = rich77.Lines(1).ToString
                Label17.Text = rich77.Lines(2).ToString
                Label11.Text = rich77.Lines(3).ToString
                Label19.Text = rich77.Lines(4).ToString
                Label7.Text = rich77.Lines(5).ToString
                Label21.Text = rich77.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich77.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 78, a leading blank line in the file shifts every field down by one: Label2
        ' gets the caption, the intended title lands in Label12, and the file's line index 8,
        ' intended as index 7, becomes the address.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 78" Then
            If System.IO.File.Exists("Radio Stations/RadioStream78.msf") = True Then
                Dim text78 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream78.msf", System.Text.Encoding.UTF8)
                Dim rich78 As New RichTextBox
                rich78.Text = text78
                If rich78.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich78.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich78.Lines(0).ToString
                End If
                Label12.Text = rich78.Lines(1).ToString
                Label17.Text = rich78.Lines(2).ToString
                Label11.Text = rich78.Lines(3).ToString
                Label19.Text = rich78.Lines(4).ToString
                Label7.Text = rich78.Lines(5).ToString
                Label21.Text = rich78.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich78.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 79 is one of 138 fixed slots, and a selector for slot 139 or above matches no
        ' block. Adding a slot means adding a block like this one, with the selector and both path
        ' literals updated.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 79" Then
            If System.IO.File.Exists("Radio Stations/RadioStream79.msf") = True Then
                Dim text79 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream79.msf", System.Text.Encoding.UTF8)
                Dim rich79 As New RichTextBox
                rich79.Text = text79
                If rich79.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich79.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich79.Lines(0).ToString
                End If
                Label12.Text = rich79.Lines(1).ToString
                Label17.Text = rich79.Lines(2).ToString
                Label11.Text = rich79.Lines(3).ToString
                Label19.Text = rich79.Lines(4).ToString
                Label7.Text = rich79.Lines(5).ToString
                Label21.Text = rich79.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich79.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 80, "FavoriteStation6 == 80" picks RadioStream80.msf while "FavoriteStation6 ==
        ' 8" picks RadioStream8.msf; the two never interfere.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 80" Then
            If System.IO.File.Exists("Radio Stations/RadioStream80.msf") = True Then
                Dim text80 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream80.msf", System.Text.Encoding.UTF8)
                Dim rich80 As New RichTextBox
                rich80.Text = text80
                If rich80.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich80.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich80.Lines(0).ToString
                End If
                Label12.Text = rich80.Lines(1).ToString
                Label17.Text = rich80.Lines(2).ToString
                Label11.Text = rich80.Lines(3).ToString
                Label19.Text = rich80.Lines(4).ToString
                Label7.Text = rich80.Lines(5).ToString
                Label21.Text = rich80.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich80.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' If RadioStream81.msf is missing, slot 81 leaves decoder's browser on its previous
        ' address, since Navigate is reached only after the file has been read and checked.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 81" Then
            If System.IO.File.Exists("Radio Stations/RadioStream81.msf") = True Then
                Dim text81 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream81.msf", System.Text.Encoding.UTF8)
                Dim rich81 As New RichTextBox
                rich81.Text = text81
                If rich81.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich81.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich81.Lines(0).ToString
                End If
                Label12.Text = rich81.Lines(1).ToString
                Label17.Text = rich81.Lines(2).ToString
                Label11.Text = rich81.Lines(3).ToString
                Label19.Text = rich81.Lines(4).ToString
                Label7.Text = rich81.Lines(5).ToString
                Label21.Text = rich81.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich81.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 82 with a twelve-line file whose index 0 is empty: Label2 gets the
        ' caption, indexes 1 to 6 fill the other labels, index 8 is navigated to, and indexes 9 to
        ' 11 go unused.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 82" Then
            If System.IO.File.Exists("Radio Stations/RadioStream82.msf") = True Then
                Dim text82 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream82.msf", System.Text.Encoding.UTF8)
                Dim rich82 As New RichTextBox
                rich82.Text = text82
                If rich82.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich82.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich82.Lines(0).ToString
                End If
                Label12.Text = rich82.Lines(1).ToString
                Label17.Text = rich82.Lines(2).ToString
                Label11.Text = rich82.Lines(3).ToString
                Label19.Text = rich82.Lines(4).ToString
                Label7.Text = rich82.Lines(5).ToString
                Label21.Text = rich82.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich82.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 83, the message box text names neither the file nor the slot, so the user sees
        ' the same message for any of the 138 slots whose file is too short.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 83" Then
            If System.IO.File.Exists("Radio Stations/RadioStream83.msf") = True Then
                Dim text83 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream83.msf", System.Text.Encoding.UTF8)
                Dim rich83 As New RichTextBox
                rich83.Text = text83
                If rich83.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich83.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich83.Lines(0).ToString
                End If
                Label12.Text = rich83.Lines(1).ToString
                Label17.Text = rich83.Lines(2).ToString
                Label11.Text = rich83.Lines(3).ToString
                Label19.Text = rich83.Lines(4).ToString
                Label7.Text = rich83.Lines(5).ToString
                Label21.Text = rich83.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich83.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 84 does not check that index 8 looks like an address; a station file with a title
        ' in that position still passes, and that title is sent to Navigate.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 84" Then
            If System.IO.File.Exists("Radio Stations/RadioStream84.msf") = True Then
                Dim text84 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream84.msf", System.Text.Encoding.UTF8)
                Dim rich84 As New RichTextBox
                rich84.Text = text84
                If rich84.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich84.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich84.Lines(0).ToString
                End If
                Label12.Text = rich84.Lines(1).ToString
                Label17.Text = rich84.Lines(2).ToString
                Label11.Text = rich84.Lines(3).ToString
                Label19.Text = rich84.Lines(4).ToString
                Label7.Text = rich84.Lines(5).ToString
                Label21.Text = rich84.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich84.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' A selector of "FavoriteStation6 == 85" reads RadioStream85.msf even if the same station
        ' was loaded on the previous click, because file contents are not cached.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 85" Then
            If System.IO.File.Exists("Radio Stations/RadioStream85.msf") = True Then
                Dim text85 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream85.msf", System.Text.Encoding.UTF8)
                Dim rich85 As New RichTextBox
                rich85.Text = text85
                If rich85.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich85.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich85.Lines(0).ToString
                End If
                Label12.Text = rich85.Lines(1).ToString
                Label17.Text = rich85.Lines(2).ToString
                Label11.Text = rich85.Lines(3).ToString
                Label19.Text = rich85.Lines(4).ToString
                Label7.Text = rich85.Lines(5).ToString
                Label21.Text = rich85.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich85.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 86, each label value ends at the file's line break, so no label value can span
        ' two lines of the file.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 86" Then
            If System.IO.File.Exists("Radio Stations/RadioStream86.msf") = True Then
                Dim text86 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream86.msf", System.Text.Encoding.UTF8)
                Dim rich86 As New RichTextBox
                rich86.Text = text86
                If rich86.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich86.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich86.Lines(0).ToString
                End If
                Label12.Text = rich86.Lines(1).ToString
                Label17.Text = rich86.Lines(2).ToString
                Label11.Text = rich86.Lines(3).ToString
                Label19.Text = rich86.Lines(4).ToString
                Label7.Text = rich86.Lines(5).ToString
                Label21.Text = rich86.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich86.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 87, the lines of RichTextBox1 other than index 7 play no part in choosing the
        ' station; only the eighth line is compared.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 87" Then
            If System.IO.File.Exists("Radio Stations/RadioStream87.msf") = True Then
                Dim text87 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream87.msf", System.Text.Encoding.UTF8)
                Dim rich87 As New RichTextBox
                rich87.Text = text87
                If rich87.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich87.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich87.Lines(0).ToString
                End If
                Label12.Text = rich87.Lines(1).ToString
                Label17.Text = rich87.Lines(2).ToString
                Label11.Text = rich87.Lines(3).ToString
                Label19.Text = rich87.Lines(4).ToString
                Label7.Text = rich87.Lines(5).ToString
                Label21.Text = rich87.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich87.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 88 with indexes 0 to 8 all filled: seven labels change, Navigate is
        ' called once, Favorites is hidden, and no message box is shown.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 88" Then
            If System.IO.File.Exists("Radio Stations/RadioStream88.msf") = True Then
                Dim text88 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream88.msf", System.Text.Encoding.UTF8)
                Dim rich88 As New RichTextBox
                rich88.Text = text88
                If rich88.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich88.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich88.Lines(0).ToString
                End If
                Label12.Text = rich88.Lines(1).ToString
                Label17.Text = rich88.Lines(2).ToString
                Label11.Text = rich88.Lines(3).ToString
                Label19.Text = rich88.Lines(4).ToString
                Label7.Text = rich88.Lines(5).ToString
                Label21.Text = rich88.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich88.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 89, the file path has no drive or leading separator, so "Radio Stations" is
        ' looked up under whatever the current directory is at click time.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 89" Then
            If System.IO.File.Exists("Radio Stations/RadioStream89.msf") = True Then
                Dim text89 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream89.msf", System.Text.Encoding.UTF8)
                Dim rich89 As New RichTextBox
                rich89.Text = text89
                If rich89.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich89.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich89.Lines(0).ToString
                End If
                Label12.Text = rich89.Lines(1).ToString
                Label17.Text = rich89.Lines(2).ToString
                Label11.Text = rich89.Lines(3).ToString
                Label19.Text = rich89.Lines(4).ToString
                Label7.Text = rich89.Lines(5).ToString
                Label21.Text = rich89.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich89.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 90 behaves exactly like every other slot except for its selector and file name. A
        ' change to the field layout has to be made in all 138 blocks to keep them consistent.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 90" Then
            If System.IO.File.Exists("Radio Stations/RadioStream90.msf") = True Then
                Dim text90 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream90.msf", System.Text.Encoding.UTF8)
                Dim rich90 As New RichTextBox
                rich90.Text = text90
                If rich90.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich90.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich90.Lines(0).ToString
                End If
                Label12.Text = rich90.Lines(1).ToString
                Label17.Text = rich90.Lines(2).ToString
                Label11.Text = rich90.Lines(3).ToString
                Label19.Text = rich90.Lines(4).ToString
                Label7.Text = rich90.Lines(5).ToString
                Label21.Text = rich90.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich90.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' A selector line of "FavoriteStation6 == 91" written with full-width digits does not
        ' match, because the literal uses ordinary ASCII digits.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 91" Then
            If System.IO.File.Exists("Radio Stations/RadioStream91.msf") = True Then
                Dim text91 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream91.msf", System.Text.Encoding.UTF8)
                Dim rich91 As New RichTextBox
                rich91.Text = text91
                If rich91.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich91.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich91.Lines(0).ToString
                End If
                Label12.Text = rich91.Lines(1).ToString
                Label17.Text = rich91.Lines(2).ToString
                Label11.Text = rich91.Lines(3).ToString
                Label19.Text = rich91.Lines(4).ToString
                Label7.Text = rich91.Lines(5).ToString
                Label21.Text = rich91.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich91.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 92, the fixed caption replaces only an empty first line. A file with no first
        ' line at all is empty, fails the length test and never reaches the caption test.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 92" Then
            If System.IO.File.Exists("Radio Stations/RadioStream92.msf") = True Then
                Dim text92 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream92.msf", System.Text.Encoding.UTF8)
                Dim rich92 As New RichTextBox
                rich92.Text = text92
                If rich92.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich92.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich92.Lines(0).ToString
                End If
                Label12.Text = rich92.Lines(1).ToString
                Label17.Text = rich92.Lines(2).ToString
                Label11.Text = rich92.Lines(3).ToString
                Label19.Text = rich92.Lines(4).ToString
                Label7.Text = rich92.Lines(5).ToString
                Label21.Text = rich92.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich92.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 93 with a file of exactly nine lines whose index 8 is empty: the length
        ' test passes, and Navigate is called with an empty string.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 93" Then
            If System.IO.File.Exists("Radio Stations/RadioStream93.msf") = True Then
                Dim text93 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream93.msf", System.Text.Encoding.UTF8)
                Dim rich93 As New RichTextBox
                rich93.Text = text93
                If rich93.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich93.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich93.Lines(0).ToString
                End If
                Label12.Text = rich93.Lines(1).ToString
                Label17.Text = rich93.Lines(2).ToString
                Label11.Text = rich93.Lines(3).ToString
                Label19.Text = rich93.Lines(4).ToString
                Label7.Text = rich93.Lines(5).ToString
                Label21.Text = rich93.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich93.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 94, the seven label writes all happen on the thread handling the click; the
        ' handler starts no threads of its own.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 94" Then
            If System.IO.File.Exists("Radio Stations/RadioStream94.msf") = True Then
                Dim text94 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream94.msf", System.Text.Encoding.UTF8)
                Dim rich94 As New RichTextBox
                rich94.Text = text94
                If rich94.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich94.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich94.Lines(0).ToString
                End If
                Label12.Text = rich94.Lines(1).ToString
                Label17.Text = rich94.Lines(2).ToString
                Label11.Text = rich94.Lines(3).ToString
                Label19.Text = rich94.Lines(4).ToString
                Label7.Text = rich94.Lines(5).ToString
                Label21.Text = rich94.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich94.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 95 does nothing when RichTextBox1's eighth line names it but the "Radio Stations"
        ' folder itself is missing, because File.Exists then returns False.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 95" Then
            If System.IO.File.Exists("Radio Stations/RadioStream95.msf") = True Then
                Dim text95 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream95.msf", System.Text.Encoding.UTF8)
                Dim rich95 As New RichTextBox
                rich95.Text = text95
                If rich95.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich95.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich95.Lines(0).ToString
                End If
                Label12.Text = rich95.Lines(1).ToString
                Label17.Text = rich95.Lines(2).ToString
                Label11.Text = rich95.Lines(3).ToString
                Label19.Text = rich95.Lines(4).ToString
                Label7.Text = rich95.Lines(5).ToString
                Label21.Text = rich95.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich95.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 96, an ampersand in a label line may show as an underlined next character
        ' rather than as "&", because Label treats "&" as a mnemonic prefix unless UseMnemonic is
        ' turned off.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 96" Then
            If System.IO.File.Exists("Radio Stations/RadioStream96.msf") = True Then
                Dim text96 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream96.msf", System.Text.Encoding.UTF8)
                Dim rich96 As New RichTextBox
                rich96.Text = text96
                If rich96.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich96.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich96.Lines(0).ToString
                End If
                Label12.Text = rich96.Lines(1).ToString
                Label17.Text = rich96.Lines(2).ToString
                Label11.Text = rich96.Lines(3).ToString
                Label19.Text = rich96.Lines(4).ToString
                Label7.Text = rich96.Lines(5).ToString
                Label21.Text = rich96.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich96.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 97: index 2 of RadioStream97.msf lands in Label17 and index 3 in Label11,
        ' so swapping those two lines in the file swaps what the two labels show.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 97" Then
            If System.IO.File.Exists("Radio Stations/RadioStream97.msf") = True Then
                Dim text97 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream97.msf", System.Text.Encoding.UTF8)
                Dim rich97 As New RichTextBox
                rich97.Text = text97
                If rich97.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich97.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich97.Lines(0).ToString
                End If
                Label12.Text = rich97.Lines(1).ToString
                Label17.Text = rich97.Lines(2).ToString
                Label11.Text = rich97.Lines(3).ToString
                Label19.Text = rich97.Lines(4).ToString
                Label7.Text = rich97.Lines(5).ToString
                Label21.Text = rich97.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich97.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 98, a zero-byte RadioStream98.msf still exists, so the first check passes and
        ' the length test then shows the message box.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 98" Then
            If System.IO.File.Exists("Radio Stations/RadioStream98.msf") = True Then
                Dim text98 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream98.msf", System.Text.Encoding.UTF8)
                Dim rich98 As New RichTextBox
                rich98.Text = text98
                If rich98.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich98.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich98.Lines(0).ToString
                End If
                Label12.Text = rich98.Lines(1).ToString
                Label17.Text = rich98.Lines(2).ToString
                Label11.Text = rich98.Lines(3).ToString
                Label19.Text = rich98.Lines(4).ToString
                Label7.Text = rich98.Lines(5).ToString
                Label21.Text = rich98.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich98.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 99 is the last two-digit slot. From the next block on, literals end in three
        ' digits, and file names such as RadioStream100.msf follow the same unpadded pattern.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 99" Then
            If System.IO.File.Exists("Radio Stations/RadioStream99.msf") = True Then
                Dim text99 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream99.msf", System.Text.Encoding.UTF8)
                Dim rich99 As New RichTextBox
                rich99.Text = text99
                If rich99.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich99.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich99.Lines(0).ToString
                End If
                Label12.Text = rich99.Lines(1).ToString
                Label17.Text = rich99.Lines(2).ToString
                Label11.Text = rich99.Lines(3).ToString
                Label19.Text = rich99.Lines(4).ToString
                Label7.Text = rich99.Lines(5).ToString
                Label21.Text = rich99.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich99.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for "FavoriteStation6 == 100": slots 1 and 10, whose literals are prefixes of this
        ' text, were compared earlier and failed, so only this block opens RadioStream100.msf.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 100" Then
            If System.IO.File.Exists("Radio Stations/RadioStream100.msf") = True Then
                Dim text100 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream100.msf", System.Text.Encoding.UTF8)
                Dim rich100 As New RichTextBox
                rich100.Text = text100
                If rich100.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich100.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich100.Lines(0).ToString
                End If
                Label12.Text = rich100.Lines(1).ToString
                Label17.Text = rich100.Lines(2).ToString
                Label11.Text = rich100.Lines(3).ToString
                Label19.Text = rich100.Lines(4).ToString
                Label7.Text = rich100.Lines(5).ToString
                Label21.Text = rich100.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich100.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 101, "FavoriteStation6 == 0101" or "FavoriteStation6 == 101.0" match no block;
        ' the digits must be written exactly as in this literal.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 101" Then
            If System.IO.File.Exists("Radio Stations/RadioStream101.msf") = True Then
                Dim text101 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream101.msf", System.Text.Encoding.UTF8)
                Dim rich101 As New RichTextBox
                rich101.Text = text101
                If rich101.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich101.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich101.Lines(0).ToString
                End If
                Label12.Text = rich101.Lines(1).ToString
                Label17.Text = rich101.Lines(2).ToString
                Label11.Text = rich101.Lines(3).ToString
                Label19.Text = rich101.Lines(4).ToString
                Label7.Text = rich101.Lines(5).ToString
                Label21.Text = rich101.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich101.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 102's length check counts lines of the file, not characters, so a nine-line file of
        ' very short lines is accepted as readily as a long one.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 102" Then
            If System.IO.File.Exists("Radio Stations/RadioStream102.msf") = True Then
                Dim text102 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream102.msf", System.Text.Encoding.UTF8)
                Dim rich102 As New RichTextBox
                rich102.Text = text102
                If rich102.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich102.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich102.Lines(0).ToString
                End If
                Label12.Text = rich102.Lines(1).ToString
                Label17.Text = rich102.Lines(2).ToString
                Label11.Text = rich102.Lines(3).ToString
                Label19.Text = rich102.Lines(4).ToString
                Label7.Text = rich102.Lines(5).ToString
                Label21.Text = rich102.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich102.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 103, a missing file and a wrong selector look the same to the user: either way
        ' the handler ends having changed nothing beyond what Button20's click did.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 103" Then
            If System.IO.File.Exists("Radio Stations/RadioStream103.msf") = True Then
                Dim text103 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream103.msf", System.Text.Encoding.UTF8)
                Dim rich103 As New RichTextBox
                rich103.Text = text103
                If rich103.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich103.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich103.Lines(0).ToString
                End If
                Label12.Text = rich103.Lines(1).ToString
                Label17.Text = rich103.Lines(2).ToString
                Label11.Text = rich103.Lines(3).ToString
                Label19.Text = rich103.Lines(4).ToString
                Label7.Text = rich103.Lines(5).ToString
                Label21.Text = rich103.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich103.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 104 with index 0 reading "Rock" and index 1 empty: Label2 shows "Rock"
        ' and Label12 becomes empty, because the caption fallback applies only to index 0.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 104" Then
            If System.IO.File.Exists("Radio Stations/RadioStream104.msf") = True Then
                Dim text104 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream104.msf", System.Text.Encoding.UTF8)
                Dim rich104 As New RichTextBox
                rich104.Text = text104
                If rich104.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich104.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich104.Lines(0).ToString
                End If
                Label12.Text = rich104.Lines(1).ToString
                Label17.Text = rich104.Lines(2).ToString
                Label11.Text = rich104.Lines(3).ToString
                Label19.Text = rich104.Lines(4).ToString
                Label7.Text = rich104.Lines(5).ToString
                Label21.Text = rich104.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich104.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 105's variables text105 and rich105 go out of scope at End If, so the RichTextBox
        ' is no longer referenced after that point.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 105" Then
            If System.IO.File.Exists("Radio Stations/RadioStream105.msf") = True Then
                Dim text105 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream105.msf", System.Text.Encoding.UTF8)
                Dim rich105 As New RichTextBox
                rich105.Text = text105
                If rich105.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich105.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich105.Lines(0).ToString
                End If
                Label12.Text = rich105.Lines(1).ToString
                Label17.Text = rich105.Lines(2).ToString
                Label11.Text = rich105.Lines(3).ToString
                Label19.Text = rich105.Lines(4).ToString
                Label7.Text = rich105.Lines(5).ToString
                Label21.Text = rich105.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich105.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' In slot 106's block, the slot number appears in the selector literal, in both path
        ' literals and in the variable names; all of them must change together when this block is
        ' copied.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 106" Then
            If System.IO.File.Exists("Radio Stations/RadioStream106.msf") = True Then
                Dim text106 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream106.msf", System.Text.Encoding.UTF8)
                Dim rich106 As New RichTextBox
                rich106.Text = text106
                If rich106.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich106.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich106.Lines(0).ToString
                End If
                Label12.Text = rich106.Lines(1).ToString
                Label17.Text = rich106.Lines(2).ToString
                Label11.Text = rich106.Lines(3).ToString
                Label19.Text = rich106.Lines(4).ToString
                Label7.Text = rich106.Lines(5).ToString
                Label21.Text = rich106.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich106.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 107 shows the message box from inside the handler, so the click does not finish
        ' until the user closes it.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 107" Then
            If System.IO.File.Exists("Radio Stations/RadioStream107.msf") = True Then
                Dim text107 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream107.msf", System.Text.Encoding.UTF8)
                Dim rich107 As New RichTextBox
                rich107.Text = text107
                If rich107.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich107.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich107.Lines(0).ToString
                End If
                Label12.Text = rich107.Lines(1).ToString
                Label17.Text = rich107.Lines(2).ToString
                Label11.Text = rich107.Lines(3).ToString
                Label19.Text = rich107.Lines(4).ToString
                Label7.Text = rich107.Lines(5).ToString
                Label21.Text = rich107.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich107.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 108 when RichTextBox1's eighth line reads "FavoriteStation6 == 108":
        ' index 5 of RadioStream108.msf goes to Label7 and index 6 to Label21, the last two label
        ' writes.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 108" Then
            If System.IO.File.Exists("Radio Stations/RadioStream108.msf") = True Then
                Dim text108 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream108.msf", System.Text.Encoding.UTF8)
                Dim rich108 As New RichTextBox
                rich108.Text = text108
                If rich108.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich108.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich108.Lines(0).ToString
                End If
                Label12.Text = rich108.Lines(1).ToString
                Label17.Text = rich108.Lines(2).ToString
                Label11.Text = rich108.Lines(3).ToString
                Label19.Text = rich108.Lines(4).ToString
                Label7.Text = rich108.Lines(5).ToString
                Label21.Text = rich108.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich108.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 109, Navigate is given the address, but this handler neither waits for the page
        ' load nor checks it; a wrong address shows up only in decoder's browser.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 109" Then
            If System.IO.File.Exists("Radio Stations/RadioStream109.msf") = True Then
                Dim text109 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream109.msf", System.Text.Encoding.UTF8)
                Dim rich109 As New RichTextBox
                rich109.Text = text109
                If rich109.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich109.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich109.Lines(0).ToString
                End If
                Label12.Text = rich109.Lines(1).ToString
                Label17.Text = rich109.Lines(2).ToString
                Label11.Text = rich109.Lines(3).ToString
                Label19.Text = rich109.Lines(4).ToString
                Label7.Text = rich109.Lines(5).ToString
                Label21.Text = rich109.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich109.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 110's literal starts with "FavoriteStation6 == 11", which is slot 11's whole
        ' literal; whole-string equality keeps the two apart, so each selects only its own file.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 110" Then
            If System.IO.File.Exists("Radio Stations/RadioStream110.msf") = True Then
                Dim text110 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream110.msf", System.Text.Encoding.UTF8)
                Dim rich110 As New RichTextBox
                rich110.Text = text110
                If rich110.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich110.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich110.Lines(0).ToString
                End If
                Label12.Text = rich110.Lines(1).ToString
                Label17.Text = rich110.Lines(2).ToString
                Label11.Text = rich110.Lines(3).ToString
                Label19.Text = rich110.Lines(4).ToString
                Label7.Text = rich110.Lines(5).ToString
                Label21.Text = rich110.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich110.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 111 with a nine-line file: indexes 0 to 8 all exist, the check passes,
        ' and index 8, the file's last line, is the address.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 111" Then
            If System.IO.File.Exists("Radio Stations/RadioStream111.msf") = True Then
                Dim text111 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream111.msf", System.Text.Encoding.UTF8)
                Dim rich111 As New RichTextBox
                rich111.Text = text111
                If rich111.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich111.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich111.Lines(0).ToString
                End If
                Label12.Text = rich111.Lines(1).ToString
                Label17.Text = rich111.Lines(2).ToString
                Label11.Text = rich111.Lines(3).ToString
                Label19.Text = rich111.Lines(4).ToString
                Label7.Text = rich111.Lines(5).ToString
                Label21.Text = rich111.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich111.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 112, the file is read every time this slot is chosen, so a station file can be
        ' corrected on disk without restarting the program.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 112" Then
            If System.IO.File.Exists("Radio Stations/RadioStream112.msf") = True Then
                Dim text112 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream112.msf", System.Text.Encoding.UTF8)
                Dim rich112 As New RichTextBox
                rich112.Text = text112
                If rich112.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich112.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich112.Lines(0).ToString
                End If
                Label12.Text = rich112.Lines(1).ToString
                Label17.Text = rich112.Lines(2).ToString
                Label11.Text = rich112.Lines(3).ToString
                Label19.Text = rich112.Lines(4).ToString
                Label7.Text = rich112.Lines(5).ToString
                Label21.Text = rich112.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich112.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 113 only reads RadioStream113.msf; nothing here writes back to it, so its contents
        ' on disk stay as they were.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 113" Then
            If System.IO.File.Exists("Radio Stations/RadioStream113.msf") = True Then
                Dim text113 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream113.msf", System.Text.Encoding.UTF8)
                Dim rich113 As New RichTextBox
                rich113.Text = text113
                If rich113.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich113.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich113.Lines(0).ToString
                End If
                Label12.Text = rich113.Lines(1).ToString
                Label17.Text = rich113.Lines(2).ToString
                Label11.Text = rich113.Lines(3).ToString
                Label19.Text = rich113.Lines(4).ToString
                Label7.Text = rich113.Lines(5).ToString
                Label21.Text = rich113.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich113.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 114" Then
            If System.IO.File.Exists("Radio Stations/RadioStream114.msf") = True Then
                Dim text114 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream114.msf", System.Text.Encoding.UTF8)
                Dim rich114 As New RichTextBox
                rich114.Text = text114
                If rich114.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich114.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich114.Lines(0).ToString
                End If
                Label12.Text = rich114.Lines(1).ToString
                Label17.Text = rich114.Lines(2).ToString
                Label11.Text = rich114.Lines(3).ToString
                Label19.Text = rich114.Lines(4).ToString
                Label7.Text = rich114.Lines(5).ToString
                Label21.Text = rich114.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich114.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 115 with a four-line file: Lines.Length 4 fails the test and Exit Sub
        ' ends the handler, so slots 116 to 138 are never compared on this click.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 115" Then
            If System.IO.File.Exists("Radio Stations/RadioStream115.msf") = True Then
                Dim text115 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream115.msf", System.Text.Encoding.UTF8)
                Dim rich115 As New RichTextBox
                rich115.Text = text115
                If rich115.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich115.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich115.Lines(0).ToString
                End If
                Label12.Text = rich115.Lines(1).ToString
                Label17.Text = rich115.Lines(2).ToString
                Label11.Text = rich115.Lines(3).ToString
                Label19.Text = rich115.Lines(4).ToString
                Label7.Text = rich115.Lines(5).ToString
                Label21.Text = rich115.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich115.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 116 makes no use of sender, so the result is the same whether Button17 was clicked
        ' by the user or through PerformClick from code.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 116" Then
            If System.IO.File.Exists("Radio Stations/RadioStream116.msf") = True Then
                Dim text116 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream116.msf", System.Text.Encoding.UTF8)
                Dim rich116 As New RichTextBox
                rich116.Text = text116
                If rich116.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich116.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich116.Lines(0).ToString
                End If
                Label12.Text = rich116.Lines(1).ToString
                Label17.Text = rich116.Lines(2).ToString
                Label11.Text = rich116.Lines(3).ToString
                Label19.Text = rich116.Lines(4).ToString
                Label7.Text = rich116.Lines(5).ToString
                Label21.Text = rich116.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich116.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 117, the selector lives in RichTextBox1, a text control on this form, rather
        ' than in a variable, so editing that control's eighth line changes which slot is chosen.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 117" Then
            If System.IO.File.Exists("Radio Stations/RadioStream117.msf") = True Then
                Dim text117 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream117.msf", System.Text.Encoding.UTF8)
                Dim rich117 As New RichTextBox
                rich117.Text = text117
                If rich117.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich117.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich117.Lines(0).ToString
                End If
                Label12.Text = rich117.Lines(1).ToString
                Label17.Text = rich117.Lines(2).ToString
                Label11.Text = rich117.Lines(3).ToString
                Label19.Text = rich117.Lines(4).ToString
                Label7.Text = rich117.Lines(5).ToString
                Label21.Text = rich117.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich117.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 118 with index 0 holding two spaces: the line is not "", so Label2 shows
        ' two spaces and the caption fallback is skipped.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 118" Then
            If System.IO.File.Exists("Radio Stations/RadioStream118.msf") = True Then
                Dim text118 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream118.msf", System.Text.Encoding.UTF8)
                Dim rich118 As New RichTextBox
                rich118.Text = text118
                If rich118.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich118.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich118.Lines(0).ToString
                End If
                Label12.Text = rich118.Lines(1).ToString
                Label17.Text = rich118.Lines(2).ToString
                Label11.Text = rich118.Lines(3).ToString
                Label19.Text = rich118.Lines(4).ToString
                Label7.Text = rich118.Lines(5).ToString
                Label21.Text = rich118.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich118.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 119's six label writes after Label2 do not depend on each other, so reordering them
        ' gives the same final texts.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 119" Then
            If System.IO.File.Exists("Radio Stations/RadioStream119.msf") = True Then
                Dim text119 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream119.msf", System.Text.Encoding.UTF8)
                Dim rich119 As New RichTextBox
                rich119.Text = text119
                If rich119.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich119.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich119.Lines(0).ToString
                End If
                Label12.Text = rich119.Lines(1).ToString
                Label17.Text = rich119.Lines(2).ToString
                Label11.Text = rich119.Lines(3).ToString
                Label19.Text = rich119.Lines(4).ToString
                Label7.Text = rich119.Lines(5).ToString
                Label21.Text = rich119.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich119.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 120, the selector "FavoriteStation6 == 120" and the slot 12 literal differ by
        ' the trailing "0", so the slot 12 block, compared earlier, did not load
        ' RadioStream12.msf.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 120" Then
            If System.IO.File.Exists("Radio Stations/RadioStream120.msf") = True Then
                Dim text120 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream120.msf", System.Text.Encoding.UTF8)
                Dim rich120 As New RichTextBox
                rich120.Text = text120
                If rich120.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich120.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich120.Lines(0).ToString
                End If
                Label12.Text = rich120.Lines(1).ToString
                Label17.Text = rich120.Lines(2).ToString
                Label11.Text = rich120.Lines(3).ToString
                Label19.Text = rich120.Lines(4).ToString
                Label7.Text = rich120.Lines(5).ToString
                Label21.Text = rich120.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich120.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 121 reads its file through My.Computer.FileSystem.ReadAllText, which closes the
        ' file before returning, so the file is not held open while the labels are set.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 121" Then
            If System.IO.File.Exists("Radio Stations/RadioStream121.msf") = True Then
                Dim text121 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream121.msf", System.Text.Encoding.UTF8)
                Dim rich121 As New RichTextBox
                rich121.Text = text121
                If rich121.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich121.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich121.Lines(0).ToString
                End If
                Label12.Text = rich121.Lines(1).ToString
                Label17.Text = rich121.Lines(2).ToString
                Label11.Text = rich121.Lines(3).ToString
                Label19.Text = rich121.Lines(4).ToString
                Label7.Text = rich121.Lines(5).ToString
                Label21.Text = rich121.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich121.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 122 when the file is absent: File.Exists returns False, the block is
        ' skipped, and the comparisons for slots 123 to 138 still run and fail.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 122" Then
            If System.IO.File.Exists("Radio Stations/RadioStream122.msf") = True Then
                Dim text122 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream122.msf", System.Text.Encoding.UTF8)
                Dim rich122 As New RichTextBox
                rich122.Text = text122
                If rich122.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich122.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich122.Lines(0).ToString
                End If
                Label12.Text = rich122.Lines(1).ToString
                Label17.Text = rich122.Lines(2).ToString
                Label11.Text = rich122.Lines(3).ToString
                Label19.Text = rich122.Lines(4).ToString
                Label7.Text = rich122.Lines(5).ToString
                Label21.Text = rich122.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich122.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 123, the length test comes before the first label write; moving any label
        ' assignment above it would let a short file change that label before the message box
        ' appears.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 123" Then
            If System.IO.File.Exists("Radio Stations/RadioStream123.msf") = True Then
                Dim text123 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream123.msf", System.Text.Encoding.UTF8)
                Dim rich123 As New RichTextBox
                rich123.Text = text123
                If rich123.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich123.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich123.Lines(0).ToString
                End If
                Label12.Text = rich123.Lines(1).ToString
                Label17.Text = rich123.Lines(2).ToString
                Label11.Text = rich123.Lines(3).ToString
                Label19.Text = rich123.Lines(4).ToString
                Label7.Text = rich123.Lines(5).ToString
                Label21.Text = rich123.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich123.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 124 relies on index 8 existing, which the nine-line test guarantees; lowering that
        ' threshold would make the navigation line index past the end of Lines for an eight-line
        ' file.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 124" Then
            If System.IO.File.Exists("Radio Stations/RadioStream124.msf") = True Then
                Dim text124 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream124.msf", System.Text.Encoding.UTF8)
                Dim rich124 As New RichTextBox
                rich124.Text = text124
                If rich124.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich124.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich124.Lines(0).ToString
                End If
                Label12.Text = rich124.Lines(1).ToString
                Label17.Text = rich124.Lines(2).ToString
                Label11.Text = rich124.Lines(3).ToString
                Label19.Text = rich124.Lines(4).ToString
                Label7.Text = rich124.Lines(5).ToString
                Label21.Text = rich124.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich124.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 125 with index 3 reading "Jazz": Label11 shows "Jazz", because index 3
        ' maps to Label11 in every block.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 125" Then
            If System.IO.File.Exists("Radio Stations/RadioStream125.msf") = True Then
                Dim text125 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream125.msf", System.Text.Encoding.UTF8)
                Dim rich125 As New RichTextBox
                rich125.Text = text125
                If rich125.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich125.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich125.Lines(0).ToString
                End If
                Label12.Text = rich125.Lines(1).ToString
                Label17.Text = rich125.Lines(2).ToString
                Label11.Text = rich125.Lines(3).ToString
                Label19.Text = rich125.Lines(4).ToString
                Label7.Text = rich125.Lines(5).ToString
                Label21.Text = rich125.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich125.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 126, Favorites is hidden after this form's labels and decoder's navigation have
        ' both been set, so the last visible change of a successful load is Favorites
        ' disappearing.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 126" Then
            If System.IO.File.Exists("Radio Stations/RadioStream126.msf") = True Then
                Dim text126 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream126.msf", System.Text.Encoding.UTF8)
                Dim rich126 As New RichTextBox
                rich126.Text = text126
                If rich126.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich126.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich126.Lines(0).ToString
                End If
                Label12.Text = rich126.Lines(1).ToString
                Label17.Text = rich126.Lines(2).ToString
                Label11.Text = rich126.Lines(3).ToString
                Label19.Text = rich126.Lines(4).ToString
                Label7.Text = rich126.Lines(5).ToString
                Label21.Text = rich126.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich126.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 127 rejects an eight-line file with the message box even when index 8 is the only
        ' line missing; no partial load is attempted.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 127" Then
            If System.IO.File.Exists("Radio Stations/RadioStream127.msf") = True Then
                Dim text127 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream127.msf", System.Text.Encoding.UTF8)
                Dim rich127 As New RichTextBox
                rich127.Text = text127
                If rich127.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich127.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich127.Lines(0).ToString
                End If
                Label12.Text = rich127.Lines(1).ToString
                Label17.Text = rich127.Lines(2).ToString
                Label11.Text = rich127.Lines(3).ToString
                Label19.Text = rich127.Lines(4).ToString
                Label7.Text = rich127.Lines(5).ToString
                Label21.Text = rich127.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich127.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 128: the selector must be exactly the 23 characters of "FavoriteStation6
        ' == 128"; one extra or missing character anywhere makes this block skip.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 128" Then
            If System.IO.File.Exists("Radio Stations/RadioStream128.msf") = True Then
                Dim text128 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream128.msf", System.Text.Encoding.UTF8)
                Dim rich128 As New RichTextBox
                rich128.Text = text128
                If rich128.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich128.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich128.Lines(0).ToString
                End If
                Label12.Text = rich128.Lines(1).ToString
                Label17.Text = rich128.Lines(2).ToString
                Label11.Text = rich128.Lines(3).ToString
                Label19.Text = rich128.Lines(4).ToString
                Label7.Text = rich128.Lines(5).ToString
                Label21.Text = rich128.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich128.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 129, the caption branch and the Else branch each assign Label2, so exactly one
        ' Label2 assignment runs per successful load.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 129" Then
            If System.IO.File.Exists("Radio Stations/RadioStream129.msf") = True Then
                Dim text129 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream129.msf", System.Text.Encoding.UTF8)
                Dim rich129 As New RichTextBox
                rich129.Text = text129
                If rich129.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich129.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich129.Lines(0).ToString
                End If
                Label12.Text = rich129.Lines(1).ToString
                Label17.Text = rich129.Lines(2).ToString
                Label11.Text = rich129.Lines(3).ToString
                Label19.Text = rich129.Lines(4).ToString
                Label7.Text = rich129.Lines(5).ToString
                Label21.Text = rich129.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich129.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 130 matches only a line of "FavoriteStation6 == 130"; the shorter "FavoriteStation6
        ' == 13" literal was compared earlier and, being one character shorter, could not match
        ' it.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 130" Then
            If System.IO.File.Exists("Radio Stations/RadioStream130.msf") = True Then
                Dim text130 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream130.msf", System.Text.Encoding.UTF8)
                Dim rich130 As New RichTextBox
                rich130.Text = text130
                If rich130.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich130.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich130.Lines(0).ToString
                End If
                Label12.Text = rich130.Lines(1).ToString
                Label17.Text = rich130.Lines(2).ToString
                Label11.Text = rich130.Lines(3).ToString
                Label19.Text = rich130.Lines(4).ToString
                Label7.Text = rich130.Lines(5).ToString
                Label21.Text = rich130.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich130.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 131 with a 200-line file: the length test passes, eight lines (indexes 0
        ' to 6 and 8) are used, and the other 192 are not.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 131" Then
            If System.IO.File.Exists("Radio Stations/RadioStream131.msf") = True Then
                Dim text131 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream131.msf", System.Text.Encoding.UTF8)
                Dim rich131 As New RichTextBox
                rich131.Text = text131
                If rich131.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich131.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich131.Lines(0).ToString
                End If
                Label12.Text = rich131.Lines(1).ToString
                Label17.Text = rich131.Lines(2).ToString
                Label11.Text = rich131.Lines(3).ToString
                Label19.Text = rich131.Lines(4).ToString
                Label7.Text = rich131.Lines(5).ToString
                Label21.Text = rich131.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich131.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 132, RadioStream132.msf is only read, so two clicks in quick succession simply
        ' read it twice.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 132" Then
            If System.IO.File.Exists("Radio Stations/RadioStream132.msf") = True Then
                Dim text132 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream132.msf", System.Text.Encoding.UTF8)
                Dim rich132 As New RichTextBox
                rich132.Text = text132
                If rich132.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich132.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich132.Lines(0).ToString
                End If
                Label12.Text = rich132.Lines(1).ToString
                Label17.Text = rich132.Lines(2).ToString
                Label11.Text = rich132.Lines(3).ToString
                Label19.Text = rich132.Lines(4).ToString
                Label7.Text = rich132.Lines(5).ToString
                Label21.Text = rich132.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich132.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 133 calls Navigate once per successful load, so each repeated click on the same
        ' slot starts the same address again.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 133" Then
            If System.IO.File.Exists("Radio Stations/RadioStream133.msf") = True Then
                Dim text133 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream133.msf", System.Text.Encoding.UTF8)
                Dim rich133 As New RichTextBox
                rich133.Text = text133
                If rich133.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich133.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich133.Lines(0).ToString
                End If
                Label12.Text = rich133.Lines(1).ToString
                Label17.Text = rich133.Lines(2).ToString
                Label11.Text = rich133.Lines(3).ToString
                Label19.Text = rich133.Lines(4).ToString
                Label7.Text = rich133.Lines(5).ToString
                Label21.Text = rich133.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich133.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 134 with RadioStream134.msf missing but RadioStream13.msf present: the
        ' slot 13 block did not match this selector, so nothing is loaded.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 134" Then
            If System.IO.File.Exists("Radio Stations/RadioStream134.msf") = True Then
                Dim text134 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream134.msf", System.Text.Encoding.UTF8)
                Dim rich134 As New RichTextBox
                rich134.Text = text134
                If rich134.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich134.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich134.Lines(0).ToString
                End If
                Label12.Text = rich134.Lines(1).ToString
                Label17.Text = rich134.Lines(2).ToString
                Label11.Text = rich134.Lines(3).ToString
                Label19.Text = rich134.Lines(4).ToString
                Label7.Text = rich134.Lines(5).ToString
                Label21.Text = rich134.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich134.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' For slot 135, the labels take the file text exactly as it is; the handler neither
        ' escapes nor validates it before display.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 135" Then
            If System.IO.File.Exists("Radio Stations/RadioStream135.msf") = True Then
                Dim text135 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream135.msf", System.Text.Encoding.UTF8)
                Dim rich135 As New RichTextBox
                rich135.Text = text135
                If rich135.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich135.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich135.Lines(0).ToString
                End If
                Label12.Text = rich135.Lines(1).ToString
                Label17.Text = rich135.Lines(2).ToString
                Label11.Text = rich135.Lines(3).ToString
                Label19.Text = rich135.Lines(4).ToString
                Label7.Text = rich135.Lines(5).ToString
                Label21.Text = rich135.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich135.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 136's block follows the same sequence as slot 1's: existence check, whole read,
        ' split, length test, seven label writes, navigation and hide. Its selector literal and
        ' file name are the only differences.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 136" Then
            If System.IO.File.Exists("Radio Stations/RadioStream136.msf") = True Then
                Dim text136 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream136.msf", System.Text.Encoding.UTF8)
                Dim rich136 As New RichTextBox
                rich136.Text = text136
                If rich136.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich136.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich136.Lines(0).ToString
                End If
                Label12.Text = rich136.Lines(1).ToString
                Label17.Text = rich136.Lines(2).ToString
                Label11.Text = rich136.Lines(3).ToString
                Label19.Text = rich136.Lines(4).ToString
                Label7.Text = rich136.Lines(5).ToString
                Label21.Text = rich136.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich136.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Trace for slot 137 with index 0 empty and index 8 filled: Label2 gets the caption, the
        ' six other labels follow the file, and decoder is sent index 8.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 137" Then
            If System.IO.File.Exists("Radio Stations/RadioStream137.msf") = True Then
                Dim text137 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream137.msf", System.Text.Encoding.UTF8)
                Dim rich137 As New RichTextBox
                rich137.Text = text137
                If rich137.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich137.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich137.Lines(0).ToString
                End If
                Label12.Text = rich137.Lines(1).ToString
                Label17.Text = rich137.Lines(2).ToString
                Label11.Text = rich137.Lines(3).ToString
                Label19.Text = rich137.Lines(4).ToString
                Label7.Text = rich137.Lines(5).ToString
                Label21.Text = rich137.Lines(6).ToString
                decoder.WebBrowser1.Navigate(rich137.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

        ' Slot 138 is the final comparison. A selector above 138, or any text that matched no
        ' literal, reaches the end of the handler with nothing changed beyond what Button20's
        ' click did.
        If RichTextBox1.Lines(7).ToString = "FavoriteStation6 == 138" Then
            If System.IO.File.Exists("Radio Stations/RadioStream138.msf") = True Then
                Dim text138 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream138.msf", System.Text.Encoding.UTF8)
                Dim rich138 As New RichTextBox
                rich138.Text = text138
                If rich138.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If rich138.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = rich138.Lines(0).ToString
                End If
                Label12.Text = rich138.Lines(1).ToString
                Label17.Text = rich138.Lines(2).ToString
                Label11.Text = rich138.Lines(3).ToString
                Label19.Text = rich138.Lines(4).ToString
                Label7.Text = rich138.Lines(5).ToString
                Label21.Text = rich138.Lines(6).ToString
                ' This is the last Navigate in the handler; after it and the Hide below, no
                ' further steps run before the handler returns.
                decoder.WebBrowser1.Navigate(rich138.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If

    End Sub
End Class
