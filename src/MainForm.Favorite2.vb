Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handler for the favourites button. The fourth line of RichTextBox1 (index 3) must read
    ''' exactly "FavoriteStation2 == N", with N from 1 to 138. That selects the file "Radio
    ''' Stations\RadioStreamN.msf". For any other text, an N above 138, or a missing file, no label
    ''' changes, nothing is navigated and the favourites list stays shown.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Button20's Click is raised here, before RichTextBox1 is read, so anything its handler
        ' changes is already in place for the comparisons below. PerformClick raises Click only
        ' when the button can be selected, so if Button20 is hidden or disabled this line does
        ' nothing.
        Button20.PerformClick()
        ' Each block is its own If, not an ElseIf, so all 138 comparisons run on every click. The
        ' texts all differ, so at most one block matches. RichTextBox1 needs at least four lines;
        ' with fewer, Lines(3) throws IndexOutOfRangeException here before any block runs. The
        ' whole line is compared, so leading zeros or extra spaces match nothing:
        ' "FavoriteStation2 == 01" reaches no block.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 1") Then
            ' The path is relative, so it resolves against the process's current directory, not
            ' the folder of the executable. File.Exists returns False rather than throwing for a
            ' missing file, a malformed path or a file that cannot be accessed. In each of these
            ' cases the block is skipped without any message.
            If (IO.file.Exists("Radio Stations/RadioStream1.msf") = True) Then
                ' The file can still be deleted or locked between the Exists check and this read.
                ' ReadAllText then throws and none of the label updates below take place.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream1.msf", System.Text.Encoding.UTF8)
                ' This RichTextBox is not added to any form. It is used only to split the file
                ' text into the Lines array.
                Dim streamLines As New RichTextBox
                ' From here on, streamLines.Lines holds one entry per line of the file. An empty
                ' file gives a zero-length array, so the length check below refuses it without an
                ' IndexOutOfRangeException.
                streamLines.Text = mystring
                ' File layout by zero-based index: 0 goes to Label2; 1 to 6 go to Label12,
                ' Label17, Label11, Label19, Label7 and Label21 in that order; 7 is not read here;
                ' 8 is passed to Navigate. A file therefore needs at least nine lines. Only a
                ' truly empty first line gets the fallback text; a line of spaces is shown as it
                ' stands.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' ToString on a String element returns the same text, so this test compares the
                ' first line exactly as stored.
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback overwrites whatever Label2 showed for the previous station, so
                    ' an empty title never leaves the old name visible.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Example: a first line reading T sets Label2 to T, with any spaces around it
                    ' kept.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                ' Labels are set one at a time, so the length check above matters: without it, a
                ' five-line file changes Label2, Label12, Label17, Label11 and Label19, then
                ' Lines(5) throws. With it, a message is shown, no label changes, the stream is
                ' unchanged and the favourites list stays shown.
                Label12.Text = streamLines.Lines(1).ToString
                ' Label17 receives index 2. The label numbers do not follow the file order, so the
                ' mapping exists only in these assignments.
                Label17.Text = streamLines.Lines(2).ToString
                ' Label11 takes index 3 of the stream file, not RichTextBox1.Lines(3). The index
                ' is the same but the arrays differ.
                Label11.Text = streamLines.Lines(3).ToString
                ' Label19 receives index 4, the fifth line of the file.
                Label19.Text = streamLines.Lines(4).ToString
                ' Label7 receives index 5, the sixth line of the file.
                Label7.Text = streamLines.Lines(5).ToString
                ' Label21 receives index 6, the last line of the file that is shown in a label.
                Label21.Text = streamLines.Lines(6).ToString
                ' Index 8 is the ninth line of the file; index 7 is skipped. The address goes to
                ' WebBrowser1 on decoder, so the stream starts in that window, not this one. An
                ' eight-line file is refused above, before any of the seven labels is updated.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hiding comes last, so the list stays open if any step above throws. It is hidden
                ' only after the address has been handed to Navigate.
                Favorites.Hide()
            End If
        End If
        ' Selection 2: "FavoriteStation2 == 2" loads RadioStream2.msf. It uses the same nine-line
        ' layout, label order and hide-last rule as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 2") Then
            ' The Exists check writes the folder with a forward slash and the read below with a
            ' backslash. Windows accepts both, so both name the same file.
            If (IO.file.Exists("Radio Stations/RadioStream2.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream2.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Example: a file of exactly nine lines gives Length 9 and passes. A file of eight
                ' lines gives 8 and is refused here.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Label11 takes index 3 of the stream file, not RichTextBox1.Lines(3). The index
                ' is the same but the arrays differ.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide only makes the Favorites form invisible. The form keeps its contents and
                ' can be shown again later.
                Favorites.Hide()
            End If
        End If
        ' Selection 3: "FavoriteStation2 == 3" loads RadioStream3.msf. The comparison text and the
        ' file name are separate literals, so a change to one must be matched in the other.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 3") Then
            If (IO.file.Exists("Radio Stations/RadioStream3.msf") = True) Then
                ' The file is read whole in one call and decoded as UTF-8. Invalid byte sequences
                ' become replacement characters rather than raising an error.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream3.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only a zero-length first line takes the fallback. A first line of one space
                ' passes this test and leaves Label2 looking blank.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Label17 receives index 2. The label numbers do not follow the file order, so the
                ' mapping exists only in these assignments.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Navigate starts loading and returns without waiting for the page, so the Hide
                ' below runs at once.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 4: "FavoriteStation2 == 4" loads RadioStream4.msf. If that file is missing,
        ' the block is skipped and the labels keep whatever the last loaded station set.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 4") Then
            If (IO.file.Exists("Radio Stations/RadioStream4.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream4.msf", System.Text.Encoding.UTF8)
                ' A new control is made on each matching click, so no text from an earlier stream
                ' file can carry into this split.
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub leaves the whole handler, not just this block. No later block could
                ' match anyway, since every selection text differs.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Otherwise the first line is shown exactly as stored, with any leading or
                    ' trailing spaces kept.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                ' Label21 receives index 6, the seventh line of the file and the last one shown in
                ' a label.
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 5: "FavoriteStation2 == 5" loads RadioStream5.msf. The file must have at least
        ' nine lines, because Lines(8) supplies the address.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 5") Then
            If (IO.file.Exists("Radio Stations/RadioStream5.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream5.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' Setting Text replaces everything in streamLines. Each later Lines access splits
                ' that text again into a fresh array.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback overwrites what Label2 showed for the previous station, so an
                    ' empty title never leaves the old name visible.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                ' Label19 receives index 4, the fifth line of the file.
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Example: a file whose ninth line reads U sends U here. A tenth or later line is
                ' never read, so extra lines are allowed.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 6: "FavoriteStation2 == 6" loads RadioStream6.msf. Its first line goes to
        ' Label2, or the fallback text if that line is empty.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 6") Then
            If (IO.file.Exists("Radio Stations/RadioStream6.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream6.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' MsgBox is modal, so the handler pauses here until the message is dismissed and
                ' only then returns.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                ' Label12 receives index 1, the second line of the file. Index 0 went to Label2
                ' just above.
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                ' Label7 receives index 5, the sixth line of the file.
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' This line is reached only if Navigate returned without throwing. An exception
                ' there leaves the Favorites form on screen.
                Favorites.Hide()
            End If
        End If
        ' Selection 7: "FavoriteStation2 == 7" loads RadioStream7.msf. Line index 7 of that file
        ' is not read by this handler.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 7") Then
            ' The path is built from literals only. No text from RichTextBox1 enters it, so this
            ' handler can open only the 138 listed file names.
            If (IO.file.Exists("Radio Stations/RadioStream7.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream7.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' ToString on a String element returns the same text, so this test and the
                ' assignments below see the line unchanged.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Example: a stream file whose fourth line reads C shows C in Label11.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' The address is index 8 exactly as stored. Nothing here trims it, so leading or
                ' trailing spaces reach Navigate.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 8: "FavoriteStation2 == 8" loads RadioStream8.msf. RichTextBox1.Lines(3) is
        ' read again for this comparison, as for every block.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 8") Then
            If (IO.file.Exists("Radio Stations/RadioStream8.msf") = True) Then
                ' The whole file is loaded into memory at once, and no size limit is applied
                ' before the read.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream8.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub after the message does not undo anything Button20's handler changed at
                ' the top of this method.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Example: a first line reading T sets Label2 to T.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide acts on the Favorites form only, so MainForm and the labels just set stay
                ' as they are.
                Favorites.Hide()
            End If
        End If
        ' Selection 9: "FavoriteStation2 == 9" loads RadioStream9.msf. The favourites list is
        ' hidden only if every read in this block succeeds.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 9") Then
            If (IO.file.Exists("Radio Stations/RadioStream9.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream9.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' The split works on the control's text alone, and streamLines is never displayed.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback is one fixed literal, so every stream file with an empty first
                    ' line shows the same title.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Example: lines T, A, B, C, D, E, F, X, U put T in Label2, A in Label12, B in
                ' Label17, C in Label11, D in Label19, E in Label7 and F in Label21. X is ignored
                ' and U is navigated.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Only one address is navigated per click, because at most one selection block
                ' matches.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 10: "FavoriteStation2 == 10" loads RadioStream10.msf. Whole-line equality
        ' keeps "== 1" from matching here and "== 10" from matching block 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 10") Then
            ' The Exists check writes the folder with a forward slash and the read below with a
            ' backslash. Windows accepts both, so both name the same file.
            If (IO.file.Exists("Radio Stations/RadioStream10.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream10.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Example: a file of exactly nine lines gives Length 9 and passes. A file of eight
                ' lines gives 8 and is refused here.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Label11 takes index 3 of the stream file, not RichTextBox1.Lines(3). The index
                ' is the same but the arrays differ.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide only makes the Favorites form invisible. The form keeps its contents and
                ' can be shown again later.
                Favorites.Hide()
            End If
        End If
        ' Selection 11: "FavoriteStation2 == 11" loads RadioStream11.msf. It follows the same
        ' layout: index 0 to Label2, 1 to 6 to the detail labels, 8 to Navigate.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 11") Then
            If (IO.file.Exists("Radio Stations/RadioStream11.msf") = True) Then
                ' The file is read whole in one call and decoded as UTF-8. Invalid byte sequences
                ' become replacement characters rather than raising an error.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream11.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only a zero-length first line takes the fallback. A first line of one space
                ' passes this test and leaves Label2 looking blank.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Label17 receives index 2. The label numbers do not follow the file order, so the
                ' mapping exists only in these assignments.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Navigate starts loading and returns without waiting for the page, so the Hide
                ' below runs at once.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 12: "FavoriteStation2 == 12" loads RadioStream12.msf. A file with fewer than
        ' nine lines is refused before any label changes.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 12") Then
            If (IO.file.Exists("Radio Stations/RadioStream12.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream12.msf", System.Text.Encoding.UTF8)
                ' A new control is made on each matching click, so no text from an earlier stream
                ' file can carry into this split.
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub leaves the whole handler, not just this block. No later block could
                ' match anyway, since every selection text differs.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Otherwise the first line is shown exactly as stored, with any leading or
                    ' trailing spaces kept.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                ' Label21 receives index 6, the seventh line of the file and the last one shown in
                ' a label.
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 13: "FavoriteStation2 == 13" loads RadioStream13.msf. The path resolves
        ' against the current directory, as in every block.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 13") Then
            If (IO.file.Exists("Radio Stations/RadioStream13.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream13.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' Setting Text replaces everything in streamLines. Each later Lines access splits
                ' that text again into a fresh array.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback overwrites what Label2 showed for the previous station, so an
                    ' empty title never leaves the old name visible.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                ' Label19 receives index 4, the fifth line of the file.
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Example: a file whose ninth line reads U sends U here. A tenth or later line is
                ' never read, so extra lines are allowed.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 14: "FavoriteStation2 == 14" loads RadioStream14.msf. An empty file never hits
        ' the Lines(0) read, before any label changes.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 14") Then
            If (IO.file.Exists("Radio Stations/RadioStream14.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream14.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' MsgBox is modal, so the handler pauses here until the message is dismissed and
                ' only then returns.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                ' Label12 receives index 1, the second line of the file. Index 0 went to Label2
                ' just above.
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                ' Label7 receives index 5, the sixth line of the file.
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' This line is reached only if Navigate returned without throwing. An exception
                ' there leaves the Favorites form on screen.
                Favorites.Hide()
            End If
        End If
        ' Selection 15: "FavoriteStation2 == 15" loads RadioStream15.msf. The comparison text and
        ' the file name both carry 15; the two must agree.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 15") Then
            ' The path is built from literals only. No text from RichTextBox1 enters it, so this
            ' handler can open only the 138 listed file names.
            If (IO.file.Exists("Radio Stations/RadioStream15.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream15.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' ToString on a String element returns the same text, so this test and the
                ' assignments below see the line unchanged.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Example: a stream file whose fourth line reads C shows C in Label11.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' The address is index 8 exactly as stored. Nothing here trims it, so leading or
                ' trailing spaces reach Navigate.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 16: "FavoriteStation2 == 16" loads RadioStream16.msf. This uses the same
        ' nine-line layout as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 16") Then
            If (IO.file.Exists("Radio Stations/RadioStream16.msf") = True) Then
                ' The whole file is loaded into memory at once, and no size limit is applied
                ' before the read.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream16.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub after the message does not undo anything Button20's handler changed at
                ' the top of this method.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Example: a first line reading T sets Label2 to T.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide acts on the Favorites form only, so MainForm and the labels just set stay
                ' as they are.
                Favorites.Hide()
            End If
        End If
        ' Selection 17: "FavoriteStation2 == 17" loads RadioStream17.msf. If the file is missing,
        ' nothing on screen changes.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 17") Then
            If (IO.file.Exists("Radio Stations/RadioStream17.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream17.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' The split works on the control's text alone, and streamLines is never displayed.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback is one fixed literal, so every stream file with an empty first
                    ' line shows the same title.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Example: lines T, A, B, C, D, E, F, X, U put T in Label2, A in Label12, B in
                ' Label17, C in Label11, D in Label19, E in Label7 and F in Label21. X is ignored
                ' and U is navigated.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Only one address is navigated per click, because at most one selection block
                ' matches.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 18: "FavoriteStation2 == 18" loads RadioStream18.msf. The stream address comes
        ' from line index 8 of the file.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 18") Then
            ' The Exists check writes the folder with a forward slash and the read below with a
            ' backslash. Windows accepts both, so both name the same file.
            If (IO.file.Exists("Radio Stations/RadioStream18.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream18.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Example: a file of exactly nine lines gives Length 9 and passes. A file of eight
                ' lines gives 8 and is refused here.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Label11 takes index 3 of the stream file, not RichTextBox1.Lines(3). The index
                ' is the same but the arrays differ.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide only makes the Favorites form invisible. The form keeps its contents and
                ' can be shown again later.
                Favorites.Hide()
            End If
        End If
        ' Selection 19: "FavoriteStation2 == 19" loads RadioStream19.msf. An empty first line
        ' shows the fallback text in Label2.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 19") Then
            If (IO.file.Exists("Radio Stations/RadioStream19.msf") = True) Then
                ' The file is read whole in one call and decoded as UTF-8. Invalid byte sequences
                ' become replacement characters rather than raising an error.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream19.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only a zero-length first line takes the fallback. A first line of one space
                ' passes this test and leaves Label2 looking blank.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Label17 receives index 2. The label numbers do not follow the file order, so the
                ' mapping exists only in these assignments.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Navigate starts loading and returns without waiting for the page, so the Hide
                ' below runs at once.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 20: "FavoriteStation2 == 20" loads RadioStream20.msf. Whole-line equality
        ' keeps "== 2" and "== 20" apart.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 20") Then
            If (IO.file.Exists("Radio Stations/RadioStream20.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream20.msf", System.Text.Encoding.UTF8)
                ' A new control is made on each matching click, so no text from an earlier stream
                ' file can carry into this split.
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub leaves the whole handler, not just this block. No later block could
                ' match anyway, since every selection text differs.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Otherwise the first line is shown exactly as stored, with any leading or
                    ' trailing spaces kept.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                ' Label21 receives index 6, the seventh line of the file and the last one shown in
                ' a label.
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 21: "FavoriteStation2 == 21" loads RadioStream21.msf. The favourites list is
        ' hidden last, after Navigate.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 21") Then
            If (IO.file.Exists("Radio Stations/RadioStream21.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream21.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' Setting Text replaces everything in streamLines. Each later Lines access splits
                ' that text again into a fresh array.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback overwrites what Label2 showed for the previous station, so an
                    ' empty title never leaves the old name visible.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                ' Label19 receives index 4, the fifth line of the file.
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Example: a file whose ninth line reads U sends U here. A tenth or later line is
                ' never read, so extra lines are allowed.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 22: "FavoriteStation2 == 22" loads RadioStream22.msf. It has the same label
        ' order as every other block.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 22") Then
            If (IO.file.Exists("Radio Stations/RadioStream22.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream22.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' MsgBox is modal, so the handler pauses here until the message is dismissed and
                ' only then returns.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                ' Label12 receives index 1, the second line of the file. Index 0 went to Label2
                ' just above.
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                ' Label7 receives index 5, the sixth line of the file.
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' This line is reached only if Navigate returned without throwing. An exception
                ' there leaves the Favorites form on screen.
                Favorites.Hide()
            End If
        End If
        ' Selection 23: "FavoriteStation2 == 23" loads RadioStream23.msf. A read failure after
        ' Exists leaves the list shown.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 23") Then
            ' The path is built from literals only. No text from RichTextBox1 enters it, so this
            ' handler can open only the 138 listed file names.
            If (IO.file.Exists("Radio Stations/RadioStream23.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream23.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' ToString on a String element returns the same text, so this test and the
                ' assignments below see the line unchanged.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Example: a stream file whose fourth line reads C shows C in Label11.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' The address is index 8 exactly as stored. Nothing here trims it, so leading or
                ' trailing spaces reach Navigate.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 24: "FavoriteStation2 == 24" loads RadioStream24.msf. The file needs at least
        ' nine lines.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 24") Then
            If (IO.file.Exists("Radio Stations/RadioStream24.msf") = True) Then
                ' The whole file is loaded into memory at once, and no size limit is applied
                ' before the read.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream24.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub after the message does not undo anything Button20's handler changed at
                ' the top of this method.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Example: a first line reading T sets Label2 to T.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide acts on the Favorites form only, so MainForm and the labels just set stay
                ' as they are.
                Favorites.Hide()
            End If
        End If
        ' Selection 25: "FavoriteStation2 == 25" loads RadioStream25.msf. Line index 7 is skipped;
        ' index 8 is the address.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 25") Then
            If (IO.file.Exists("Radio Stations/RadioStream25.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream25.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' The split works on the control's text alone, and streamLines is never displayed.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback is one fixed literal, so every stream file with an empty first
                    ' line shows the same title.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Example: lines T, A, B, C, D, E, F, X, U put T in Label2, A in Label12, B in
                ' Label17, C in Label11, D in Label19, E in Label7 and F in Label21. X is ignored
                ' and U is navigated.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Only one address is navigated per click, because at most one selection block
                ' matches.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 26: "FavoriteStation2 == 26" loads RadioStream26.msf. A missing file leaves
        ' this block without effect.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 26") Then
            ' The Exists check writes the folder with a forward slash and the read below with a
            ' backslash. Windows accepts both, so both name the same file.
            If (IO.file.Exists("Radio Stations/RadioStream26.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream26.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Example: a file of exactly nine lines gives Length 9 and passes. A file of eight
                ' lines gives 8 and is refused here.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Label11 takes index 3 of the stream file, not RichTextBox1.Lines(3). The index
                ' is the same but the arrays differ.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide only makes the Favorites form invisible. The form keeps its contents and
                ' can be shown again later.
                Favorites.Hide()
            End If
        End If
        ' Selection 27: "FavoriteStation2 == 27" loads RadioStream27.msf. The two literals
        ' carrying 27 must be kept in step.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 27") Then
            If (IO.file.Exists("Radio Stations/RadioStream27.msf") = True) Then
                ' The file is read whole in one call and decoded as UTF-8. Invalid byte sequences
                ' become replacement characters rather than raising an error.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream27.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only a zero-length first line takes the fallback. A first line of one space
                ' passes this test and leaves Label2 looking blank.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Label17 receives index 2. The label numbers do not follow the file order, so the
                ' mapping exists only in these assignments.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Navigate starts loading and returns without waiting for the page, so the Hide
                ' below runs at once.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 28: "FavoriteStation2 == 28" loads RadioStream28.msf. This uses the same
        ' layout as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 28") Then
            If (IO.file.Exists("Radio Stations/RadioStream28.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream28.msf", System.Text.Encoding.UTF8)
                ' A new control is made on each matching click, so no text from an earlier stream
                ' file can carry into this split.
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub leaves the whole handler, not just this block. No later block could
                ' match anyway, since every selection text differs.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Otherwise the first line is shown exactly as stored, with any leading or
                    ' trailing spaces kept.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                ' Label21 receives index 6, the seventh line of the file and the last one shown in
                ' a label.
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 29: "FavoriteStation2 == 29" loads RadioStream29.msf. A short file gives a
        ' message and no label update, as in selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 29") Then
            If (IO.file.Exists("Radio Stations/RadioStream29.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream29.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' Setting Text replaces everything in streamLines. Each later Lines access splits
                ' that text again into a fresh array.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback overwrites what Label2 showed for the previous station, so an
                    ' empty title never leaves the old name visible.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                ' Label19 receives index 4, the fifth line of the file.
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Example: a file whose ninth line reads U sends U here. A tenth or later line is
                ' never read, so extra lines are allowed.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 30: "FavoriteStation2 == 30" loads RadioStream30.msf. Whole-line equality
        ' keeps "== 3" and "== 30" apart.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 30") Then
            If (IO.file.Exists("Radio Stations/RadioStream30.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream30.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' MsgBox is modal, so the handler pauses here until the message is dismissed and
                ' only then returns.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                ' Label12 receives index 1, the second line of the file. Index 0 went to Label2
                ' just above.
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                ' Label7 receives index 5, the sixth line of the file.
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' This line is reached only if Navigate returned without throwing. An exception
                ' there leaves the Favorites form on screen.
                Favorites.Hide()
            End If
        End If
        ' Selection 31: "FavoriteStation2 == 31" loads RadioStream31.msf. The address from index 8
        ' goes to decoder's WebBrowser1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 31") Then
            ' The path is built from literals only. No text from RichTextBox1 enters it, so this
            ' handler can open only the 138 listed file names.
            If (IO.file.Exists("Radio Stations/RadioStream31.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream31.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' ToString on a String element returns the same text, so this test and the
                ' assignments below see the line unchanged.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Example: a stream file whose fourth line reads C shows C in Label11.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' The address is index 8 exactly as stored. Nothing here trims it, so leading or
                ' trailing spaces reach Navigate.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 32: "FavoriteStation2 == 32" loads RadioStream32.msf. An empty file never hits
        ' Lines(0).
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 32") Then
            If (IO.file.Exists("Radio Stations/RadioStream32.msf") = True) Then
                ' The whole file is loaded into memory at once, and no size limit is applied
                ' before the read.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream32.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub after the message does not undo anything Button20's handler changed at
                ' the top of this method.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Example: a first line reading T sets Label2 to T.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide acts on the Favorites form only, so MainForm and the labels just set stay
                ' as they are.
                Favorites.Hide()
            End If
        End If
        ' Selection 33: "FavoriteStation2 == 33" loads RadioStream33.msf. The favourites list is
        ' hidden only on success.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 33") Then
            If (IO.file.Exists("Radio Stations/RadioStream33.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream33.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' The split works on the control's text alone, and streamLines is never displayed.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback is one fixed literal, so every stream file with an empty first
                    ' line shows the same title.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Example: lines T, A, B, C, D, E, F, X, U put T in Label2, A in Label12, B in
                ' Label17, C in Label11, D in Label19, E in Label7 and F in Label21. X is ignored
                ' and U is navigated.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Only one address is navigated per click, because at most one selection block
                ' matches.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 34: "FavoriteStation2 == 34" loads RadioStream34.msf. It has the same
        ' nine-line layout.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 34") Then
            ' The Exists check writes the folder with a forward slash and the read below with a
            ' backslash. Windows accepts both, so both name the same file.
            If (IO.file.Exists("Radio Stations/RadioStream34.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream34.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Example: a file of exactly nine lines gives Length 9 and passes. A file of eight
                ' lines gives 8 and is refused here.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Label11 takes index 3 of the stream file, not RichTextBox1.Lines(3). The index
                ' is the same but the arrays differ.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide only makes the Favorites form invisible. The form keeps its contents and
                ' can be shown again later.
                Favorites.Hide()
            End If
        End If
        ' Selection 35: "FavoriteStation2 == 35" loads RadioStream35.msf. If the file is missing,
        ' no label changes.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 35") Then
            If (IO.file.Exists("Radio Stations/RadioStream35.msf") = True) Then
                ' The file is read whole in one call and decoded as UTF-8. Invalid byte sequences
                ' become replacement characters rather than raising an error.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream35.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only a zero-length first line takes the fallback. A first line of one space
                ' passes this test and leaves Label2 looking blank.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Label17 receives index 2. The label numbers do not follow the file order, so the
                ' mapping exists only in these assignments.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Navigate starts loading and returns without waiting for the page, so the Hide
                ' below runs at once.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 36: "FavoriteStation2 == 36" loads RadioStream36.msf. Index 0 goes to Label2,
        ' with the fallback text for an empty line.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 36") Then
            If (IO.file.Exists("Radio Stations/RadioStream36.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream36.msf", System.Text.Encoding.UTF8)
                ' A new control is made on each matching click, so no text from an earlier stream
                ' file can carry into this split.
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub leaves the whole handler, not just this block. No later block could
                ' match anyway, since every selection text differs.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Otherwise the first line is shown exactly as stored, with any leading or
                    ' trailing spaces kept.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                ' Label21 receives index 6, the seventh line of the file and the last one shown in
                ' a label.
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 37: "FavoriteStation2 == 37" loads RadioStream37.msf. The path resolves
        ' against the current directory.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 37") Then
            If (IO.file.Exists("Radio Stations/RadioStream37.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream37.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' Setting Text replaces everything in streamLines. Each later Lines access splits
                ' that text again into a fresh array.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback overwrites what Label2 showed for the previous station, so an
                    ' empty title never leaves the old name visible.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                ' Label19 receives index 4, the fifth line of the file.
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Example: a file whose ninth line reads U sends U here. A tenth or later line is
                ' never read, so extra lines are allowed.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 38: "FavoriteStation2 == 38" loads RadioStream38.msf. The file needs at least
        ' nine lines.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 38") Then
            If (IO.file.Exists("Radio Stations/RadioStream38.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream38.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' MsgBox is modal, so the handler pauses here until the message is dismissed and
                ' only then returns.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                ' Label12 receives index 1, the second line of the file. Index 0 went to Label2
                ' just above.
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                ' Label7 receives index 5, the sixth line of the file.
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' This line is reached only if Navigate returned without throwing. An exception
                ' there leaves the Favorites form on screen.
                Favorites.Hide()
            End If
        End If
        ' Selection 39: "FavoriteStation2 == 39" loads RadioStream39.msf. The comparison number
        ' and the file number must match.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 39") Then
            ' The path is built from literals only. No text from RichTextBox1 enters it, so this
            ' handler can open only the 138 listed file names.
            If (IO.file.Exists("Radio Stations/RadioStream39.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream39.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' ToString on a String element returns the same text, so this test and the
                ' assignments below see the line unchanged.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Example: a stream file whose fourth line reads C shows C in Label11.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' The address is index 8 exactly as stored. Nothing here trims it, so leading or
                ' trailing spaces reach Navigate.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 40: "FavoriteStation2 == 40" loads RadioStream40.msf. Whole-line equality
        ' keeps "== 4" and "== 40" apart.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 40") Then
            If (IO.file.Exists("Radio Stations/RadioStream40.msf") = True) Then
                ' The whole file is loaded into memory at once, and no size limit is applied
                ' before the read.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream40.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub after the message does not undo anything Button20's handler changed at
                ' the top of this method.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Example: a first line reading T sets Label2 to T.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide acts on the Favorites form only, so MainForm and the labels just set stay
                ' as they are.
                Favorites.Hide()
            End If
        End If
        ' Selection 41: "FavoriteStation2 == 41" loads RadioStream41.msf. It has the same label
        ' order as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 41") Then
            If (IO.file.Exists("Radio Stations/RadioStream41.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream41.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' The split works on the control's text alone, and streamLines is never displayed.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback is one fixed literal, so every stream file with an empty first
                    ' line shows the same title.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Example: lines T, A, B, C, D, E, F, X, U put T in Label2, A in Label12, B in
                ' Label17, C in Label11, D in Label19, E in Label7 and F in Label21. X is ignored
                ' and U is navigated.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Only one address is navigated per click, because at most one selection block
                ' matches.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 42: "FavoriteStation2 == 42" loads RadioStream42.msf. A failed read leaves the
        ' list shown.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 42") Then
            ' The Exists check writes the folder with a forward slash and the read below with a
            ' backslash. Windows accepts both, so both name the same file.
            If (IO.file.Exists("Radio Stations/RadioStream42.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream42.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Example: a file of exactly nine lines gives Length 9 and passes. A file of eight
                ' lines gives 8 and is refused here.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Label11 takes index 3 of the stream file, not RichTextBox1.Lines(3). The index
                ' is the same but the arrays differ.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide only makes the Favorites form invisible. The form keeps its contents and
                ' can be shown again later.
                Favorites.Hide()
            End If
        End If
        ' Selection 43: "FavoriteStation2 == 43" loads RadioStream43.msf. Index 8 holds the
        ' address.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 43") Then
            If (IO.file.Exists("Radio Stations/RadioStream43.msf") = True) Then
                ' The file is read whole in one call and decoded as UTF-8. Invalid byte sequences
                ' become replacement characters rather than raising an error.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream43.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only a zero-length first line takes the fallback. A first line of one space
                ' passes this test and leaves Label2 looking blank.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Label17 receives index 2. The label numbers do not follow the file order, so the
                ' mapping exists only in these assignments.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Navigate starts loading and returns without waiting for the page, so the Hide
                ' below runs at once.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 44: "FavoriteStation2 == 44" loads RadioStream44.msf. A missing file leaves
        ' the block without effect.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 44") Then
            If (IO.file.Exists("Radio Stations/RadioStream44.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream44.msf", System.Text.Encoding.UTF8)
                ' A new control is made on each matching click, so no text from an earlier stream
                ' file can carry into this split.
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub leaves the whole handler, not just this block. No later block could
                ' match anyway, since every selection text differs.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Otherwise the first line is shown exactly as stored, with any leading or
                    ' trailing spaces kept.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                ' Label21 receives index 6, the seventh line of the file and the last one shown in
                ' a label.
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 45: "FavoriteStation2 == 45" loads RadioStream45.msf. This uses the same
        ' layout as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 45") Then
            If (IO.file.Exists("Radio Stations/RadioStream45.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream45.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' Setting Text replaces everything in streamLines. Each later Lines access splits
                ' that text again into a fresh array.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback overwrites what Label2 showed for the previous station, so an
                    ' empty title never leaves the old name visible.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                ' Label19 receives index 4, the fifth line of the file.
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Example: a file whose ninth line reads U sends U here. A tenth or later line is
                ' never read, so extra lines are allowed.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 46: "FavoriteStation2 == 46" loads RadioStream46.msf. A short file gives a
        ' message and no label update.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 46") Then
            If (IO.file.Exists("Radio Stations/RadioStream46.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream46.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' MsgBox is modal, so the handler pauses here until the message is dismissed and
                ' only then returns.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                ' Label12 receives index 1, the second line of the file. Index 0 went to Label2
                ' just above.
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                ' Label7 receives index 5, the sixth line of the file.
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' This line is reached only if Navigate returned without throwing. An exception
                ' there leaves the Favorites form on screen.
                Favorites.Hide()
            End If
        End If
        ' Selection 47: "FavoriteStation2 == 47" loads RadioStream47.msf. The list is hidden last.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 47") Then
            ' The path is built from literals only. No text from RichTextBox1 enters it, so this
            ' handler can open only the 138 listed file names.
            If (IO.file.Exists("Radio Stations/RadioStream47.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream47.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' ToString on a String element returns the same text, so this test and the
                ' assignments below see the line unchanged.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Example: a stream file whose fourth line reads C shows C in Label11.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' The address is index 8 exactly as stored. Nothing here trims it, so leading or
                ' trailing spaces reach Navigate.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 48: "FavoriteStation2 == 48" loads RadioStream48.msf. The file needs nine
        ' lines.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 48") Then
            If (IO.file.Exists("Radio Stations/RadioStream48.msf") = True) Then
                ' The whole file is loaded into memory at once, and no size limit is applied
                ' before the read.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream48.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub after the message does not undo anything Button20's handler changed at
                ' the top of this method.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Example: a first line reading T sets Label2 to T.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide acts on the Favorites form only, so MainForm and the labels just set stay
                ' as they are.
                Favorites.Hide()
            End If
        End If
        ' Selection 49: "FavoriteStation2 == 49" loads RadioStream49.msf. An empty file never hits
        ' Lines(0).
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 49") Then
            If (IO.file.Exists("Radio Stations/RadioStream49.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream49.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' The split works on the control's text alone, and streamLines is never displayed.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback is one fixed literal, so every stream file with an empty first
                    ' line shows the same title.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Example: lines T, A, B, C, D, E, F, X, U put T in Label2, A in Label12, B in
                ' Label17, C in Label11, D in Label19, E in Label7 and F in Label21. X is ignored
                ' and U is navigated.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Only one address is navigated per click, because at most one selection block
                ' matches.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 50: "FavoriteStation2 == 50" loads RadioStream50.msf. Whole-line equality
        ' keeps "== 5" and "== 50" apart.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 50") Then
            ' The Exists check writes the folder with a forward slash and the read below with a
            ' backslash. Windows accepts both, so both name the same file.
            If (IO.file.Exists("Radio Stations/RadioStream50.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream50.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Example: a file of exactly nine lines gives Length 9 and passes. A file of eight
                ' lines gives 8 and is refused here.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Label11 takes index 3 of the stream file, not RichTextBox1.Lines(3). The index
                ' is the same but the arrays differ.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide only makes the Favorites form invisible. The form keeps its contents and
                ' can be shown again later.
                Favorites.Hide()
            End If
        End If
        ' Selection 51: "FavoriteStation2 == 51" loads RadioStream51.msf. This uses the same
        ' layout as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 51") Then
            If (IO.file.Exists("Radio Stations/RadioStream51.msf") = True) Then
                ' The file is read whole in one call and decoded as UTF-8. Invalid byte sequences
                ' become replacement characters rather than raising an error.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream51.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only a zero-length first line takes the fallback. A first line of one space
                ' passes this test and leaves Label2 looking blank.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Label17 receives index 2. The label numbers do not follow the file order, so the
                ' mapping exists only in these assignments.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Navigate starts loading and returns without waiting for the page, so the Hide
                ' below runs at once.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 52: "FavoriteStation2 == 52" loads RadioStream52.msf. A missing file leaves
        ' the block without effect.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 52") Then
            If (IO.file.Exists("Radio Stations/RadioStream52.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream52.msf", System.Text.Encoding.UTF8)
                ' A new control is made on each matching click, so no text from an earlier stream
                ' file can carry into this split.
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub leaves the whole handler, not just this block. No later block could
                ' match anyway, since every selection text differs.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Otherwise the first line is shown exactly as stored, with any leading or
                    ' trailing spaces kept.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                ' Label21 receives index 6, the seventh line of the file and the last one shown in
                ' a label.
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 53: "FavoriteStation2 == 53" loads RadioStream53.msf. The two literals
        ' carrying 53 must agree.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 53") Then
            If (IO.file.Exists("Radio Stations/RadioStream53.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream53.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' Setting Text replaces everything in streamLines. Each later Lines access splits
                ' that text again into a fresh array.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback overwrites what Label2 showed for the previous station, so an
                    ' empty title never leaves the old name visible.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                ' Label19 receives index 4, the fifth line of the file.
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Example: a file whose ninth line reads U sends U here. A tenth or later line is
                ' never read, so extra lines are allowed.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 54: "FavoriteStation2 == 54" loads RadioStream54.msf. Index 8 holds the
        ' address.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 54") Then
            If (IO.file.Exists("Radio Stations/RadioStream54.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream54.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' MsgBox is modal, so the handler pauses here until the message is dismissed and
                ' only then returns.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                ' Label12 receives index 1, the second line of the file. Index 0 went to Label2
                ' just above.
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                ' Label7 receives index 5, the sixth line of the file.
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' This line is reached only if Navigate returned without throwing. An exception
                ' there leaves the Favorites form on screen.
                Favorites.Hide()
            End If
        End If
        ' Selection 55: "FavoriteStation2 == 55" loads RadioStream55.msf. The list is hidden only
        ' on success.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 55") Then
            ' The path is built from literals only. No text from RichTextBox1 enters it, so this
            ' handler can open only the 138 listed file names.
            If (IO.file.Exists("Radio Stations/RadioStream55.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream55.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' ToString on a String element returns the same text, so this test and the
                ' assignments below see the line unchanged.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Example: a stream file whose fourth line reads C shows C in Label11.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' The address is index 8 exactly as stored. Nothing here trims it, so leading or
                ' trailing spaces reach Navigate.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 56: "FavoriteStation2 == 56" loads RadioStream56.msf. The file needs nine
        ' lines.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 56") Then
            If (IO.file.Exists("Radio Stations/RadioStream56.msf") = True) Then
                ' The whole file is loaded into memory at once, and no size limit is applied
                ' before the read.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream56.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub after the message does not undo anything Button20's handler changed at
                ' the top of this method.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Example: a first line reading T sets Label2 to T.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide acts on the Favorites form only, so MainForm and the labels just set stay
                ' as they are.
                Favorites.Hide()
            End If
        End If
        ' Selection 57: "FavoriteStation2 == 57" loads RadioStream57.msf. This uses the same
        ' layout as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 57") Then
            If (IO.file.Exists("Radio Stations/RadioStream57.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream57.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' The split works on the control's text alone, and streamLines is never displayed.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback is one fixed literal, so every stream file with an empty first
                    ' line shows the same title.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Example: lines T, A, B, C, D, E, F, X, U put T in Label2, A in Label12, B in
                ' Label17, C in Label11, D in Label19, E in Label7 and F in Label21. X is ignored
                ' and U is navigated.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Only one address is navigated per click, because at most one selection block
                ' matches.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 58: "FavoriteStation2 == 58" loads RadioStream58.msf. A short file gives a
        ' message and no label update.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 58") Then
            ' The Exists check writes the folder with a forward slash and the read below with a
            ' backslash. Windows accepts both, so both name the same file.
            If (IO.file.Exists("Radio Stations/RadioStream58.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream58.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Example: a file of exactly nine lines gives Length 9 and passes. A file of eight
                ' lines gives 8 and is refused here.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Label11 takes index 3 of the stream file, not RichTextBox1.Lines(3). The index
                ' is the same but the arrays differ.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide only makes the Favorites form invisible. The form keeps its contents and
                ' can be shown again later.
                Favorites.Hide()
            End If
        End If
        ' Selection 59: "FavoriteStation2 == 59" loads RadioStream59.msf. A missing file leaves
        ' the block without effect.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 59") Then
            If (IO.file.Exists("Radio Stations/RadioStream59.msf") = True) Then
                ' The file is read whole in one call and decoded as UTF-8. Invalid byte sequences
                ' become replacement characters rather than raising an error.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream59.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only a zero-length first line takes the fallback. A first line of one space
                ' passes this test and leaves Label2 looking blank.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Label17 receives index 2. The label numbers do not follow the file order, so the
                ' mapping exists only in these assignments.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Navigate starts loading and returns without waiting for the page, so the Hide
                ' below runs at once.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 60: "FavoriteStation2 == 60" loads RadioStream60.msf. Whole-line equality
        ' keeps "== 6" and "== 60" apart.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 60") Then
            If (IO.file.Exists("Radio Stations/RadioStream60.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream60.msf", System.Text.Encoding.UTF8)
                ' A new control is made on each matching click, so no text from an earlier stream
                ' file can carry into this split.
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub leaves the whole handler, not just this block. No later block could
                ' match anyway, since every selection text differs.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Otherwise the first line is shown exactly as stored, with any leading or
                    ' trailing spaces kept.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                ' Label21 receives index 6, the seventh line of the file and the last one shown in
                ' a label.
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 61: "FavoriteStation2 == 61" loads RadioStream61.msf. This uses the same
        ' layout as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 61") Then
            If (IO.file.Exists("Radio Stations/RadioStream61.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream61.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' Setting Text replaces everything in streamLines. Each later Lines access splits
                ' that text again into a fresh array.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback overwrites what Label2 showed for the previous station, so an
                    ' empty title never leaves the old name visible.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                ' Label19 receives index 4, the fifth line of the file.
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Example: a file whose ninth line reads U sends U here. A tenth or later line is
                ' never read, so extra lines are allowed.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 62: "FavoriteStation2 == 62" loads RadioStream62.msf. Index 8 holds the
        ' address.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 62") Then
            If (IO.file.Exists("Radio Stations/RadioStream62.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream62.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' MsgBox is modal, so the handler pauses here until the message is dismissed and
                ' only then returns.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                ' Label12 receives index 1, the second line of the file. Index 0 went to Label2
                ' just above.
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                ' Label7 receives index 5, the sixth line of the file.
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' This line is reached only if Navigate returned without throwing. An exception
                ' there leaves the Favorites form on screen.
                Favorites.Hide()
            End If
        End If
        ' Selection 63: "FavoriteStation2 == 63" loads RadioStream63.msf. The list is hidden last.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 63") Then
            ' The path is built from literals only. No text from RichTextBox1 enters it, so this
            ' handler can open only the 138 listed file names.
            If (IO.file.Exists("Radio Stations/RadioStream63.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream63.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' ToString on a String element returns the same text, so this test and the
                ' assignments below see the line unchanged.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Example: a stream file whose fourth line reads C shows C in Label11.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' The address is index 8 exactly as stored. Nothing here trims it, so leading or
                ' trailing spaces reach Navigate.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 64: "FavoriteStation2 == 64" loads RadioStream64.msf. The file needs nine
        ' lines.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 64") Then
            If (IO.file.Exists("Radio Stations/RadioStream64.msf") = True) Then
                ' The whole file is loaded into memory at once, and no size limit is applied
                ' before the read.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream64.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub after the message does not undo anything Button20's handler changed at
                ' the top of this method.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Example: a first line reading T sets Label2 to T.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide acts on the Favorites form only, so MainForm and the labels just set stay
                ' as they are.
                Favorites.Hide()
            End If
        End If
        ' Selection 65: "FavoriteStation2 == 65" loads RadioStream65.msf. A missing file leaves
        ' the block without effect.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 65") Then
            If (IO.file.Exists("Radio Stations/RadioStream65.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream65.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' The split works on the control's text alone, and streamLines is never displayed.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback is one fixed literal, so every stream file with an empty first
                    ' line shows the same title.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Example: lines T, A, B, C, D, E, F, X, U put T in Label2, A in Label12, B in
                ' Label17, C in Label11, D in Label19, E in Label7 and F in Label21. X is ignored
                ' and U is navigated.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Only one address is navigated per click, because at most one selection block
                ' matches.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 66: "FavoriteStation2 == 66" loads RadioStream66.msf. This uses the same
        ' layout as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 66") Then
            ' The Exists check writes the folder with a forward slash and the read below with a
            ' backslash. Windows accepts both, so both name the same file.
            If (IO.file.Exists("Radio Stations/RadioStream66.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream66.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Example: a file of exactly nine lines gives Length 9 and passes. A file of eight
                ' lines gives 8 and is refused here.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Label11 takes index 3 of the stream file, not RichTextBox1.Lines(3). The index
                ' is the same but the arrays differ.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide only makes the Favorites form invisible. The form keeps its contents and
                ' can be shown again later.
                Favorites.Hide()
            End If
        End If
        ' Selection 67: "FavoriteStation2 == 67" loads RadioStream67.msf. The two literals
        ' carrying 67 must agree.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 67") Then
            If (IO.file.Exists("Radio Stations/RadioStream67.msf") = True) Then
                ' The file is read whole in one call and decoded as UTF-8. Invalid byte sequences
                ' become replacement characters rather than raising an error.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream67.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only a zero-length first line takes the fallback. A first line of one space
                ' passes this test and leaves Label2 looking blank.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Label17 receives index 2. The label numbers do not follow the file order, so the
                ' mapping exists only in these assignments.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Navigate starts loading and returns without waiting for the page, so the Hide
                ' below runs at once.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 68: "FavoriteStation2 == 68" loads RadioStream68.msf. A short file gives a
        ' message and no label update.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 68") Then
            If (IO.file.Exists("Radio Stations/RadioStream68.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream68.msf", System.Text.Encoding.UTF8)
                ' A new control is made on each matching click, so no text from an earlier stream
                ' file can carry into this split.
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub leaves the whole handler, not just this block. No later block could
                ' match anyway, since every selection text differs.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Otherwise the first line is shown exactly as stored, with any leading or
                    ' trailing spaces kept.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                ' Label21 receives index 6, the seventh line of the file and the last one shown in
                ' a label.
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 69: "FavoriteStation2 == 69" loads RadioStream69.msf. Index 8 holds the
        ' address.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 69") Then
            If (IO.file.Exists("Radio Stations/RadioStream69.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream69.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' Setting Text replaces everything in streamLines. Each later Lines access splits
                ' that text again into a fresh array.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback overwrites what Label2 showed for the previous station, so an
                    ' empty title never leaves the old name visible.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                ' Label19 receives index 4, the fifth line of the file.
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Example: a file whose ninth line reads U sends U here. A tenth or later line is
                ' never read, so extra lines are allowed.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 70: "FavoriteStation2 == 70" loads RadioStream70.msf. Whole-line equality
        ' keeps "== 7" and "== 70" apart.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 70") Then
            If (IO.file.Exists("Radio Stations/RadioStream70.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream70.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' MsgBox is modal, so the handler pauses here until the message is dismissed and
                ' only then returns.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                ' Label12 receives index 1, the second line of the file. Index 0 went to Label2
                ' just above.
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                ' Label7 receives index 5, the sixth line of the file.
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' This line is reached only if Navigate returned without throwing. An exception
                ' there leaves the Favorites form on screen.
                Favorites.Hide()
            End If
        End If
        ' Selection 71: "FavoriteStation2 == 71" loads RadioStream71.msf. This uses the same
        ' layout as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 71") Then
            ' The path is built from literals only. No text from RichTextBox1 enters it, so this
            ' handler can open only the 138 listed file names.
            If (IO.file.Exists("Radio Stations/RadioStream71.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream71.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' ToString on a String element returns the same text, so this test and the
                ' assignments below see the line unchanged.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Example: a stream file whose fourth line reads C shows C in Label11.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' The address is index 8 exactly as stored. Nothing here trims it, so leading or
                ' trailing spaces reach Navigate.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 72: "FavoriteStation2 == 72" loads RadioStream72.msf. The list is hidden only
        ' on success.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 72") Then
            If (IO.file.Exists("Radio Stations/RadioStream72.msf") = True) Then
                ' The whole file is loaded into memory at once, and no size limit is applied
                ' before the read.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream72.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub after the message does not undo anything Button20's handler changed at
                ' the top of this method.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Example: a first line reading T sets Label2 to T.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide acts on the Favorites form only, so MainForm and the labels just set stay
                ' as they are.
                Favorites.Hide()
            End If
        End If
        ' Selection 73: "FavoriteStation2 == 73" loads RadioStream73.msf. The file needs nine
        ' lines.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 73") Then
            If (IO.file.Exists("Radio Stations/RadioStream73.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream73.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' The split works on the control's text alone, and streamLines is never displayed.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback is one fixed literal, so every stream file with an empty first
                    ' line shows the same title.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Example: lines T, A, B, C, D, E, F, X, U put T in Label2, A in Label12, B in
                ' Label17, C in Label11, D in Label19, E in Label7 and F in Label21. X is ignored
                ' and U is navigated.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Only one address is navigated per click, because at most one selection block
                ' matches.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 74: "FavoriteStation2 == 74" loads RadioStream74.msf. A missing file leaves
        ' the block without effect.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 74") Then
            ' The Exists check writes the folder with a forward slash and the read below with a
            ' backslash. Windows accepts both, so both name the same file.
            If (IO.file.Exists("Radio Stations/RadioStream74.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream74.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Example: a file of exactly nine lines gives Length 9 and passes. A file of eight
                ' lines gives 8 and is refused here.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Label11 takes index 3 of the stream file, not RichTextBox1.Lines(3). The index
                ' is the same but the arrays differ.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide only makes the Favorites form invisible. The form keeps its contents and
                ' can be shown again later.
                Favorites.Hide()
            End If
        End If
        ' Selection 75: "FavoriteStation2 == 75" loads RadioStream75.msf. This uses the same
        ' layout as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 75") Then
            If (IO.file.Exists("Radio Stations/RadioStream75.msf") = True) Then
                ' The file is read whole in one call and decoded as UTF-8. Invalid byte sequences
                ' become replacement characters rather than raising an error.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream75.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only a zero-length first line takes the fallback. A first line of one space
                ' passes this test and leaves Label2 looking blank.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Label17 receives index 2. The label numbers do not follow the file order, so the
                ' mapping exists only in these assignments.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Navigate starts loading and returns without waiting for the page, so the Hide
                ' below runs at once.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 76: "FavoriteStation2 == 76" loads RadioStream76.msf. Index 8 holds the
        ' address.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 76") Then
            If (IO.file.Exists("Radio Stations/RadioStream76.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream76.msf", System.Text.Encoding.UTF8)
                ' A new control is made on each matching click, so no text from an earlier stream
                ' file can carry into this split.
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub leaves the whole handler, not just this block. No later block could
                ' match anyway, since every selection text differs.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Otherwise the first line is shown exactly as stored, with any leading or
                    ' trailing spaces kept.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                ' Label21 receives index 6, the seventh line of the file and the last one shown in
                ' a label.
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 77: "FavoriteStation2 == 77" loads RadioStream77.msf. A short file gives a
        ' message and no label update.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 77") Then
            If (IO.file.Exists("Radio Stations/RadioStream77.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream77.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' Setting Text replaces everything in streamLines. Each later Lines access splits
                ' that text again into a fresh array.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback overwrites what Label2 showed for the previous station, so an
                    ' empty title never leaves the old name visible.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                ' Label19 receives index 4, the fifth line of the file.
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Example: a file whose ninth line reads U sends U here. A tenth or later line is
                ' never read, so extra lines are allowed.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 78: "FavoriteStation2 == 78" loads RadioStream78.msf. The two literals
        ' carrying 78 must agree.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 78") Then
            If (IO.file.Exists("Radio Stations/RadioStream78.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream78.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' MsgBox is modal, so the handler pauses here until the message is dismissed and
                ' only then returns.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                ' Label12 receives index 1, the second line of the file. Index 0 went to Label2
                ' just above.
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                ' Label7 receives index 5, the sixth line of the file.
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' This line is reached only if Navigate returned without throwing. An exception
                ' there leaves the Favorites form on screen.
                Favorites.Hide()
            End If
        End If
        ' Selection 79: "FavoriteStation2 == 79" loads RadioStream79.msf. The list is hidden last.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 79") Then
            ' The path is built from literals only. No text from RichTextBox1 enters it, so this
            ' handler can open only the 138 listed file names.
            If (IO.file.Exists("Radio Stations/RadioStream79.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream79.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' ToString on a String element returns the same text, so this test and the
                ' assignments below see the line unchanged.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Example: a stream file whose fourth line reads C shows C in Label11.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' The address is index 8 exactly as stored. Nothing here trims it, so leading or
                ' trailing spaces reach Navigate.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 80: "FavoriteStation2 == 80" loads RadioStream80.msf. Whole-line equality
        ' keeps "== 8" and "== 80" apart.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 80") Then
            If (IO.file.Exists("Radio Stations/RadioStream80.msf") = True) Then
                ' The whole file is loaded into memory at once, and no size limit is applied
                ' before the read.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream80.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub after the message does not undo anything Button20's handler changed at
                ' the top of this method.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Example: a first line reading T sets Label2 to T.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide acts on the Favorites form only, so MainForm and the labels just set stay
                ' as they are.
                Favorites.Hide()
            End If
        End If
        ' Selection 81: "FavoriteStation2 == 81" loads RadioStream81.msf. This uses the same
        ' layout as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 81") Then
            If (IO.file.Exists("Radio Stations/RadioStream81.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream81.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' The split works on the control's text alone, and streamLines is never displayed.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback is one fixed literal, so every stream file with an empty first
                    ' line shows the same title.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Example: lines T, A, B, C, D, E, F, X, U put T in Label2, A in Label12, B in
                ' Label17, C in Label11, D in Label19, E in Label7 and F in Label21. X is ignored
                ' and U is navigated.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Only one address is navigated per click, because at most one selection block
                ' matches.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 82: "FavoriteStation2 == 82" loads RadioStream82.msf. A missing file leaves
        ' the block without effect.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 82") Then
            ' The Exists check writes the folder with a forward slash and the read below with a
            ' backslash. Windows accepts both, so both name the same file.
            If (IO.file.Exists("Radio Stations/RadioStream82.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream82.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Example: a file of exactly nine lines gives Length 9 and passes. A file of eight
                ' lines gives 8 and is refused here.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Label11 takes index 3 of the stream file, not RichTextBox1.Lines(3). The index
                ' is the same but the arrays differ.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide only makes the Favorites form invisible. The form keeps its contents and
                ' can be shown again later.
                Favorites.Hide()
            End If
        End If
        ' Selection 83: "FavoriteStation2 == 83" loads RadioStream83.msf. The file needs nine
        ' lines.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 83") Then
            If (IO.file.Exists("Radio Stations/RadioStream83.msf") = True) Then
                ' The file is read whole in one call and decoded as UTF-8. Invalid byte sequences
                ' become replacement characters rather than raising an error.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream83.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only a zero-length first line takes the fallback. A first line of one space
                ' passes this test and leaves Label2 looking blank.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Label17 receives index 2. The label numbers do not follow the file order, so the
                ' mapping exists only in these assignments.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Navigate starts loading and returns without waiting for the page, so the Hide
                ' below runs at once.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 84: "FavoriteStation2 == 84" loads RadioStream84.msf. Index 8 holds the
        ' address.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 84") Then
            If (IO.file.Exists("Radio Stations/RadioStream84.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream84.msf", System.Text.Encoding.UTF8)
                ' A new control is made on each matching click, so no text from an earlier stream
                ' file can carry into this split.
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub leaves the whole handler, not just this block. No later block could
                ' match anyway, since every selection text differs.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Otherwise the first line is shown exactly as stored, with any leading or
                    ' trailing spaces kept.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                ' Label21 receives index 6, the seventh line of the file and the last one shown in
                ' a label.
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 85: "FavoriteStation2 == 85" loads RadioStream85.msf. This uses the same
        ' layout as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 85") Then
            If (IO.file.Exists("Radio Stations/RadioStream85.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream85.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' Setting Text replaces everything in streamLines. Each later Lines access splits
                ' that text again into a fresh array.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback overwrites what Label2 showed for the previous station, so an
                    ' empty title never leaves the old name visible.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                ' Label19 receives index 4, the fifth line of the file.
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Example: a file whose ninth line reads U sends U here. A tenth or later line is
                ' never read, so extra lines are allowed.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 86: "FavoriteStation2 == 86" loads RadioStream86.msf. A short file gives a
        ' message and no label update.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 86") Then
            If (IO.file.Exists("Radio Stations/RadioStream86.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream86.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' MsgBox is modal, so the handler pauses here until the message is dismissed and
                ' only then returns.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                ' Label12 receives index 1, the second line of the file. Index 0 went to Label2
                ' just above.
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                ' Label7 receives index 5, the sixth line of the file.
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' This line is reached only if Navigate returned without throwing. An exception
                ' there leaves the Favorites form on screen.
                Favorites.Hide()
            End If
        End If
        ' Selection 87: "FavoriteStation2 == 87" loads RadioStream87.msf. The list is hidden only
        ' on success.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 87") Then
            ' The path is built from literals only. No text from RichTextBox1 enters it, so this
            ' handler can open only the 138 listed file names.
            If (IO.file.Exists("Radio Stations/RadioStream87.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream87.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' ToString on a String element returns the same text, so this test and the
                ' assignments below see the line unchanged.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Example: a stream file whose fourth line reads C shows C in Label11.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' The address is index 8 exactly as stored. Nothing here trims it, so leading or
                ' trailing spaces reach Navigate.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 88: "FavoriteStation2 == 88" loads RadioStream88.msf. A missing file leaves
        ' the block without effect.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 88") Then
            If (IO.file.Exists("Radio Stations/RadioStream88.msf") = True) Then
                ' The whole file is loaded into memory at once, and no size limit is applied
                ' before the read.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream88.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub after the message does not undo anything Button20's handler changed at
                ' the top of this method.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Example: a first line reading T sets Label2 to T.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide acts on the Favorites form only, so MainForm and the labels just set stay
                ' as they are.
                Favorites.Hide()
            End If
        End If
        ' Selection 89: "FavoriteStation2 == 89" loads RadioStream89.msf. The two literals
        ' carrying 89 must agree.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 89") Then
            If (IO.file.Exists("Radio Stations/RadioStream89.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream89.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' The split works on the control's text alone, and streamLines is never displayed.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback is one fixed literal, so every stream file with an empty first
                    ' line shows the same title.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Example: lines T, A, B, C, D, E, F, X, U put T in Label2, A in Label12, B in
                ' Label17, C in Label11, D in Label19, E in Label7 and F in Label21. X is ignored
                ' and U is navigated.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Only one address is navigated per click, because at most one selection block
                ' matches.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 90: "FavoriteStation2 == 90" loads RadioStream90.msf. Whole-line equality
        ' keeps "== 9" and "== 90" apart.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 90") Then
            ' The Exists check writes the folder with a forward slash and the read below with a
            ' backslash. Windows accepts both, so both name the same file.
            If (IO.file.Exists("Radio Stations/RadioStream90.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream90.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Example: a file of exactly nine lines gives Length 9 and passes. A file of eight
                ' lines gives 8 and is refused here.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Label11 takes index 3 of the stream file, not RichTextBox1.Lines(3). The index
                ' is the same but the arrays differ.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide only makes the Favorites form invisible. The form keeps its contents and
                ' can be shown again later.
                Favorites.Hide()
            End If
        End If
        ' Selection 91: "FavoriteStation2 == 91" loads RadioStream91.msf. This uses the same
        ' layout as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 91") Then
            If (IO.file.Exists("Radio Stations/RadioStream91.msf") = True) Then
                ' The file is read whole in one call and decoded as UTF-8. Invalid byte sequences
                ' become replacement characters rather than raising an error.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream91.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only a zero-length first line takes the fallback. A first line of one space
                ' passes this test and leaves Label2 looking blank.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Label17 receives index 2. The label numbers do not follow the file order, so the
                ' mapping exists only in these assignments.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Navigate starts loading and returns without waiting for the page, so the Hide
                ' below runs at once.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 92: "FavoriteStation2 == 92" loads RadioStream92.msf. The file needs nine
        ' lines.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 92") Then
            If (IO.file.Exists("Radio Stations/RadioStream92.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream92.msf", System.Text.Encoding.UTF8)
                ' A new control is made on each matching click, so no text from an earlier stream
                ' file can carry into this split.
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub leaves the whole handler, not just this block. No later block could
                ' match anyway, since every selection text differs.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Otherwise the first line is shown exactly as stored, with any leading or
                    ' trailing spaces kept.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                ' Label21 receives index 6, the seventh line of the file and the last one shown in
                ' a label.
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 93: "FavoriteStation2 == 93" loads RadioStream93.msf. Index 8 holds the
        ' address.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 93") Then
            If (IO.file.Exists("Radio Stations/RadioStream93.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream93.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' Setting Text replaces everything in streamLines. Each later Lines access splits
                ' that text again into a fresh array.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback overwrites what Label2 showed for the previous station, so an
                    ' empty title never leaves the old name visible.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                ' Label19 receives index 4, the fifth line of the file.
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Example: a file whose ninth line reads U sends U here. A tenth or later line is
                ' never read, so extra lines are allowed.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 94: "FavoriteStation2 == 94" loads RadioStream94.msf. The list is hidden last.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 94") Then
            If (IO.file.Exists("Radio Stations/RadioStream94.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream94.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' MsgBox is modal, so the handler pauses here until the message is dismissed and
                ' only then returns.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                ' Label12 receives index 1, the second line of the file. Index 0 went to Label2
                ' just above.
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                ' Label7 receives index 5, the sixth line of the file.
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide is called on Favorites, not on this form, so MainForm is not affected by
                ' it.
                Favorites.Hide()
            End If
        End If
        ' Selection 95: "FavoriteStation2 == 95" loads RadioStream95.msf. A missing file leaves
        ' the block without effect.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 95") Then
            ' The path is built from literals only. No text from RichTextBox1 enters it, so this
            ' handler can open only the 138 listed file names.
            If (IO.file.Exists("Radio Stations/RadioStream95.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream95.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' ToString on a String element returns the same text, so this test and the
                ' assignments below see the line unchanged.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Example: a stream file whose fourth line reads C shows C in Label11.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' The address is index 8 exactly as stored. Nothing here trims it, so leading or
                ' trailing spaces reach Navigate.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 96: "FavoriteStation2 == 96" loads RadioStream96.msf. A short file gives a
        ' message and no label update.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 96") Then
            If (IO.file.Exists("Radio Stations/RadioStream96.msf") = True) Then
                ' The whole file is loaded into memory at once, and no size limit is applied
                ' before the read.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream96.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub after the message does not undo anything Button20's handler changed at
                ' the top of this method.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Example: a first line reading T sets Label2 to T.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide acts on the Favorites form only, so MainForm and the labels just set stay
                ' as they are.
                Favorites.Hide()
            End If
        End If
        ' Selection 97: "FavoriteStation2 == 97" loads RadioStream97.msf. This uses the same
        ' layout as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 97") Then
            If (IO.file.Exists("Radio Stations/RadioStream97.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream97.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' The split works on the control's text alone, and streamLines is never displayed.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback is one fixed literal, so every stream file with an empty first
                    ' line shows the same title.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Example: lines T, A, B, C, D, E, F, X, U put T in Label2, A in Label12, B in
                ' Label17, C in Label11, D in Label19, E in Label7 and F in Label21. X is ignored
                ' and U is navigated.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Only one address is navigated per click, because at most one selection block
                ' matches.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 98: "FavoriteStation2 == 98" loads RadioStream98.msf. The two literals
        ' carrying 98 must agree.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 98") Then
            ' The Exists check writes the folder with a forward slash and the read below with a
            ' backslash. Windows accepts both, so both name the same file.
            If (IO.file.Exists("Radio Stations/RadioStream98.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream98.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Example: a file of exactly nine lines gives Length 9 and passes. A file of eight
                ' lines gives 8 and is refused here.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Label11 takes index 3 of the stream file, not RichTextBox1.Lines(3). The index
                ' is the same but the arrays differ.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide only makes the Favorites form invisible. The form keeps its contents and
                ' can be shown again later.
                Favorites.Hide()
            End If
        End If
        ' Selection 99: "FavoriteStation2 == 99" loads RadioStream99.msf. Index 8 holds the
        ' address.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 99") Then
            If (IO.file.Exists("Radio Stations/RadioStream99.msf") = True) Then
                ' The file is read whole in one call and decoded as UTF-8. Invalid byte sequences
                ' become replacement characters rather than raising an error.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream99.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only a zero-length first line takes the fallback. A first line of one space
                ' passes this test and leaves Label2 looking blank.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Label17 receives index 2. The label numbers do not follow the file order, so the
                ' mapping exists only in these assignments.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Navigate starts loading and returns without waiting for the page, so the Hide
                ' below runs at once.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 100: "FavoriteStation2 == 100" loads RadioStream100.msf. It is the first
        ' three-digit number, and whole-line equality keeps it apart from "== 10" and "== 1".
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 100") Then
            If (IO.file.Exists("Radio Stations/RadioStream100.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream100.msf", System.Text.Encoding.UTF8)
                ' A new control is made on each matching click, so no text from an earlier stream
                ' file can carry into this split.
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub leaves the whole handler, not just this block. No later block could
                ' match anyway, since every selection text differs.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Otherwise the first line is shown exactly as stored, with any leading or
                    ' trailing spaces kept.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                ' Label21 receives index 6, the seventh line of the file and the last one shown in
                ' a label.
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 101: "FavoriteStation2 == 101" loads RadioStream101.msf. This uses the same
        ' layout as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 101") Then
            If (IO.file.Exists("Radio Stations/RadioStream101.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream101.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' Setting Text replaces everything in streamLines. Each later Lines access splits
                ' that text again into a fresh array.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback overwrites what Label2 showed for the previous station, so an
                    ' empty title never leaves the old name visible.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                ' Label19 receives index 4, the fifth line of the file.
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Example: a file whose ninth line reads U sends U here. A tenth or later line is
                ' never read, so extra lines are allowed.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 102: "FavoriteStation2 == 102" loads RadioStream102.msf. A missing file leaves
        ' the block without effect.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 102") Then
            If (IO.file.Exists("Radio Stations/RadioStream102.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream102.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' MsgBox is modal, so the handler pauses here until the message is dismissed and
                ' only then returns.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                ' Label12 receives index 1, the second line of the file. Index 0 went to Label2
                ' just above.
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                ' Label7 receives index 5, the sixth line of the file.
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' This line is reached only if Navigate returned without throwing. An exception
                ' there leaves the Favorites form on screen.
                Favorites.Hide()
            End If
        End If
        ' Selection 103: "FavoriteStation2 == 103" loads RadioStream103.msf. The file needs nine
        ' lines.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 103") Then
            ' The path is built from literals only. No text from RichTextBox1 enters it, so this
            ' handler can open only the 138 listed file names.
            If (IO.file.Exists("Radio Stations/RadioStream103.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream103.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' ToString on a String element returns the same text, so this test and the
                ' assignments below see the line unchanged.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Example: a stream file whose fourth line reads C shows C in Label11.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' The address is index 8 exactly as stored. Nothing here trims it, so leading or
                ' trailing spaces reach Navigate.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 104: "FavoriteStation2 == 104" loads RadioStream104.msf. The list is hidden
        ' only on success.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 104") Then
            If (IO.file.Exists("Radio Stations/RadioStream104.msf") = True) Then
                ' The whole file is loaded into memory at once, and no size limit is applied
                ' before the read.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream104.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub after the message does not undo anything Button20's handler changed at
                ' the top of this method.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Example: a first line reading T sets Label2 to T.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide acts on the Favorites form only, so MainForm and the labels just set stay
                ' as they are.
                Favorites.Hide()
            End If
        End If
        ' Selection 105: "FavoriteStation2 == 105" loads RadioStream105.msf. Index 8 holds the
        ' address.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 105") Then
            If (IO.file.Exists("Radio Stations/RadioStream105.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream105.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' The split works on the control's text alone, and streamLines is never displayed.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback is one fixed literal, so every stream file with an empty first
                    ' line shows the same title.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Example: lines T, A, B, C, D, E, F, X, U put T in Label2, A in Label12, B in
                ' Label17, C in Label11, D in Label19, E in Label7 and F in Label21. X is ignored
                ' and U is navigated.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Only one address is navigated per click, because at most one selection block
                ' matches.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 106: "FavoriteStation2 == 106" loads RadioStream106.msf. A short file gives a
        ' message and no label update.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 106") Then
            ' The Exists check writes the folder with a forward slash and the read below with a
            ' backslash. Windows accepts both, so both name the same file.
            If (IO.file.Exists("Radio Stations/RadioStream106.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream106.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Example: a file of exactly nine lines gives Length 9 and passes. A file of eight
                ' lines gives 8 and is refused here.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Label11 takes index 3 of the stream file, not RichTextBox1.Lines(3). The index
                ' is the same but the arrays differ.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide only makes the Favorites form invisible. The form keeps its contents and
                ' can be shown again later.
                Favorites.Hide()
            End If
        End If
        ' Selection 107: "FavoriteStation2 == 107" loads RadioStream107.msf. This uses the same
        ' layout as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 107") Then
            If (IO.file.Exists("Radio Stations/RadioStream107.msf") = True) Then
                ' The file is read whole in one call and decoded as UTF-8. Invalid byte sequences
                ' become replacement characters rather than raising an error.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream107.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only a zero-length first line takes the fallback. A first line of one space
                ' passes this test and leaves Label2 looking blank.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Label17 receives index 2. The label numbers do not follow the file order, so the
                ' mapping exists only in these assignments.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Navigate starts loading and returns without waiting for the page, so the Hide
                ' below runs at once.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 108: "FavoriteStation2 == 108" loads RadioStream108.msf. The two literals
        ' carrying 108 must agree.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 108") Then
            If (IO.file.Exists("Radio Stations/RadioStream108.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream108.msf", System.Text.Encoding.UTF8)
                ' A new control is made on each matching click, so no text from an earlier stream
                ' file can carry into this split.
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub leaves the whole handler, not just this block. No later block could
                ' match anyway, since every selection text differs.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Otherwise the first line is shown exactly as stored, with any leading or
                    ' trailing spaces kept.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                ' Label21 receives index 6, the seventh line of the file and the last one shown in
                ' a label.
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 109: "FavoriteStation2 == 109" loads RadioStream109.msf. A missing file leaves
        ' the block without effect.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 109") Then
            If (IO.file.Exists("Radio Stations/RadioStream109.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream109.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' Setting Text replaces everything in streamLines. Each later Lines access splits
                ' that text again into a fresh array.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback overwrites what Label2 showed for the previous station, so an
                    ' empty title never leaves the old name visible.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                ' Label19 receives index 4, the fifth line of the file.
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Example: a file whose ninth line reads U sends U here. A tenth or later line is
                ' never read, so extra lines are allowed.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 110: "FavoriteStation2 == 110" loads RadioStream110.msf. Whole-line equality
        ' keeps "== 11" and "== 110" apart.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 110") Then
            If (IO.file.Exists("Radio Stations/RadioStream110.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream110.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' MsgBox is modal, so the handler pauses here until the message is dismissed and
                ' only then returns.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                ' Label12 receives index 1, the second line of the file. Index 0 went to Label2
                ' just above.
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                ' Label7 receives index 5, the sixth line of the file.
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' This line is reached only if Navigate returned without throwing. An exception
                ' there leaves the Favorites form on screen.
                Favorites.Hide()
            End If
        End If
        ' Selection 111: "FavoriteStation2 == 111" loads RadioStream111.msf. This uses the same
        ' layout as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 111") Then
            ' The path is built from literals only. No text from RichTextBox1 enters it, so this
            ' handler can open only the 138 listed file names.
            If (IO.file.Exists("Radio Stations/RadioStream111.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream111.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' ToString on a String element returns the same text, so this test and the
                ' assignments below see the line unchanged.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Example: a stream file whose fourth line reads C shows C in Label11.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' The address is index 8 exactly as stored. Nothing here trims it, so leading or
                ' trailing spaces reach Navigate.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 112: "FavoriteStation2 == 112" loads RadioStream112.msf. Index 8 holds the
        ' address.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 112") Then
            If (IO.file.Exists("Radio Stations/RadioStream112.msf") = True) Then
                ' The whole file is loaded into memory at once, and no size limit is applied
                ' before the read.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream112.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub after the message does not undo anything Button20's handler changed at
                ' the top of this method.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Example: a first line reading T sets Label2 to T.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide acts on the Favorites form only, so MainForm and the labels just set stay
                ' as they are.
                Favorites.Hide()
            End If
        End If
        ' Selection 113: "FavoriteStation2 == 113" loads RadioStream113.msf. The list is hidden
        ' last.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 113") Then
            If (IO.file.Exists("Radio Stations/RadioStream113.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream113.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' The split works on the control's text alone, and streamLines is never displayed.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback is one fixed literal, so every stream file with an empty first
                    ' line shows the same title.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Example: lines T, A, B, C, D, E, F, X, U put T in Label2, A in Label12, B in
                ' Label17, C in Label11, D in Label19, E in Label7 and F in Label21. X is ignored
                ' and U is navigated.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Only one address is navigated per click, because at most one selection block
                ' matches.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 114: "FavoriteStation2 == 114" loads RadioStream114.msf. The file needs nine
        ' lines.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 114") Then
            ' The Exists check writes the folder with a forward slash and the read below with a
            ' backslash. Windows accepts both, so both name the same file.
            If (IO.file.Exists("Radio Stations/RadioStream114.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream114.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Example: a file of exactly nine lines gives Length 9 and passes. A file of eight
                ' lines gives 8 and is refused here.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Label11 takes index 3 of the stream file, not RichTextBox1.Lines(3). The index
                ' is the same but the arrays differ.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide only makes the Favorites form invisible. The form keeps its contents and
                ' can be shown again later.
                Favorites.Hide()
            End If
        End If
        ' Selection 115: "FavoriteStation2 == 115" loads RadioStream115.msf. A short file gives a
        ' message and no label update.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 115") Then
            If (IO.file.Exists("Radio Stations/RadioStream115.msf") = True) Then
                ' The file is read whole in one call and decoded as UTF-8. Invalid byte sequences
                ' become replacement characters rather than raising an error.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream115.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only a zero-length first line takes the fallback. A first line of one space
                ' passes this test and leaves Label2 looking blank.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Label17 receives index 2. The label numbers do not follow the file order, so the
                ' mapping exists only in these assignments.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Navigate starts loading and returns without waiting for the page, so the Hide
                ' below runs at once.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 116: "FavoriteStation2 == 116" loads RadioStream116.msf. A missing file leaves
        ' the block without effect.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 116") Then
            If (IO.file.Exists("Radio Stations/RadioStream116.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream116.msf", System.Text.Encoding.UTF8)
                ' A new control is made on each matching click, so no text from an earlier stream
                ' file can carry into this split.
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub leaves the whole handler, not just this block. No later block could
                ' match anyway, since every selection text differs.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Otherwise the first line is shown exactly as stored, with any leading or
                    ' trailing spaces kept.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                ' Label21 receives index 6, the seventh line of the file and the last one shown in
                ' a label.
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 117: "FavoriteStation2 == 117" loads RadioStream117.msf. This uses the same
        ' layout as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 117") Then
            If (IO.file.Exists("Radio Stations/RadioStream117.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream117.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' Setting Text replaces everything in streamLines. Each later Lines access splits
                ' that text again into a fresh array.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback overwrites what Label2 showed for the previous station, so an
                    ' empty title never leaves the old name visible.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                ' Label19 receives index 4, the fifth line of the file.
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Example: a file whose ninth line reads U sends U here. A tenth or later line is
                ' never read, so extra lines are allowed.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 118: "FavoriteStation2 == 118" loads RadioStream118.msf. The two literals
        ' carrying 118 must agree.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 118") Then
            If (IO.file.Exists("Radio Stations/RadioStream118.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream118.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' MsgBox is modal, so the handler pauses here until the message is dismissed and
                ' only then returns.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                ' Label12 receives index 1, the second line of the file. Index 0 went to Label2
                ' just above.
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                ' Label7 receives index 5, the sixth line of the file.
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' This line is reached only if Navigate returned without throwing. An exception
                ' there leaves the Favorites form on screen.
                Favorites.Hide()
            End If
        End If
        ' Selection 119: "FavoriteStation2 == 119" loads RadioStream119.msf. Index 8 holds the
        ' address.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 119") Then
            ' The path is built from literals only. No text from RichTextBox1 enters it, so this
            ' handler can open only the 138 listed file names.
            If (IO.file.Exists("Radio Stations/RadioStream119.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream119.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' ToString on a String element returns the same text, so this test and the
                ' assignments below see the line unchanged.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Example: a stream file whose fourth line reads C shows C in Label11.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' The address is index 8 exactly as stored. Nothing here trims it, so leading or
                ' trailing spaces reach Navigate.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 120: "FavoriteStation2 == 120" loads RadioStream120.msf. Whole-line equality
        ' keeps "== 12" and "== 120" apart.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 120") Then
            If (IO.file.Exists("Radio Stations/RadioStream120.msf") = True) Then
                ' The whole file is loaded into memory at once, and no size limit is applied
                ' before the read.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream120.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub after the message does not undo anything Button20's handler changed at
                ' the top of this method.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Example: a first line reading T sets Label2 to T.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide acts on the Favorites form only, so MainForm and the labels just set stay
                ' as they are.
                Favorites.Hide()
            End If
        End If
        ' Selection 121: "FavoriteStation2 == 121" loads RadioStream121.msf. This uses the same
        ' layout as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 121") Then
            If (IO.file.Exists("Radio Stations/RadioStream121.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream121.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' The split works on the control's text alone, and streamLines is never displayed.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback is one fixed literal, so every stream file with an empty first
                    ' line shows the same title.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Example: lines T, A, B, C, D, E, F, X, U put T in Label2, A in Label12, B in
                ' Label17, C in Label11, D in Label19, E in Label7 and F in Label21. X is ignored
                ' and U is navigated.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Only one address is navigated per click, because at most one selection block
                ' matches.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 122: "FavoriteStation2 == 122" loads RadioStream122.msf. The list is hidden
        ' only on success.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 122") Then
            ' The Exists check writes the folder with a forward slash and the read below with a
            ' backslash. Windows accepts both, so both name the same file.
            If (IO.file.Exists("Radio Stations/RadioStream122.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream122.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Example: a file of exactly nine lines gives Length 9 and passes. A file of eight
                ' lines gives 8 and is refused here.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Label11 takes index 3 of the stream file, not RichTextBox1.Lines(3). The index
                ' is the same but the arrays differ.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide only makes the Favorites form invisible. The form keeps its contents and
                ' can be shown again later.
                Favorites.Hide()
            End If
        End If
        ' Selection 123: "FavoriteStation2 == 123" loads RadioStream123.msf. The file needs nine
        ' lines.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 123") Then
            If (IO.file.Exists("Radio Stations/RadioStream123.msf") = True) Then
                ' The file is read whole in one call and decoded as UTF-8. Invalid byte sequences
                ' become replacement characters rather than raising an error.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream123.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only a zero-length first line takes the fallback. A first line of one space
                ' passes this test and leaves Label2 looking blank.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Label17 receives index 2. The label numbers do not follow the file order, so the
                ' mapping exists only in these assignments.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Navigate starts loading and returns without waiting for the page, so the Hide
                ' below runs at once.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 124: "FavoriteStation2 == 124" loads RadioStream124.msf. A missing file leaves
        ' the block without effect.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 124") Then
            If (IO.file.Exists("Radio Stations/RadioStream124.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream124.msf", System.Text.Encoding.UTF8)
                ' A new control is made on each matching click, so no text from an earlier stream
                ' file can carry into this split.
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub leaves the whole handler, not just this block. No later block could
                ' match anyway, since every selection text differs.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Otherwise the first line is shown exactly as stored, with any leading or
                    ' trailing spaces kept.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                ' Label21 receives index 6, the seventh line of the file and the last one shown in
                ' a label.
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 125: "FavoriteStation2 == 125" loads RadioStream125.msf. A short file gives a
        ' message and no label update.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 125") Then
            If (IO.file.Exists("Radio Stations/RadioStream125.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream125.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' Setting Text replaces everything in streamLines. Each later Lines access splits
                ' that text again into a fresh array.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback overwrites what Label2 showed for the previous station, so an
                    ' empty title never leaves the old name visible.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                ' Label19 receives index 4, the fifth line of the file.
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Example: a file whose ninth line reads U sends U here. A tenth or later line is
                ' never read, so extra lines are allowed.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 126: "FavoriteStation2 == 126" loads RadioStream126.msf. This uses the same
        ' layout as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 126") Then
            If (IO.file.Exists("Radio Stations/RadioStream126.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream126.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' MsgBox is modal, so the handler pauses here until the message is dismissed and
                ' only then returns.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                ' Label12 receives index 1, the second line of the file. Index 0 went to Label2
                ' just above.
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                ' Label7 receives index 5, the sixth line of the file.
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' This line is reached only if Navigate returned without throwing. An exception
                ' there leaves the Favorites form on screen.
                Favorites.Hide()
            End If
        End If
        ' Selection 127: "FavoriteStation2 == 127" loads RadioStream127.msf. Index 8 holds the
        ' address.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 127") Then
            ' The path is built from literals only. No text from RichTextBox1 enters it, so this
            ' handler can open only the 138 listed file names.
            If (IO.file.Exists("Radio Stations/RadioStream127.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream127.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' ToString on a String element returns the same text, so this test and the
                ' assignments below see the line unchanged.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Example: a stream file whose fourth line reads C shows C in Label11.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' The address is index 8 exactly as stored. Nothing here trims it, so leading or
                ' trailing spaces reach Navigate.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 128: "FavoriteStation2 == 128" loads RadioStream128.msf. The two literals
        ' carrying 128 must agree.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 128") Then
            If (IO.file.Exists("Radio Stations/RadioStream128.msf") = True) Then
                ' The whole file is loaded into memory at once, and no size limit is applied
                ' before the read.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream128.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub after the message does not undo anything Button20's handler changed at
                ' the top of this method.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Example: a first line reading T sets Label2 to T.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide acts on the Favorites form only, so MainForm and the labels just set stay
                ' as they are.
                Favorites.Hide()
            End If
        End If
        ' Selection 129: "FavoriteStation2 == 129" loads RadioStream129.msf. The list is hidden
        ' last.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 129") Then
            If (IO.file.Exists("Radio Stations/RadioStream129.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream129.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' The split works on the control's text alone, and streamLines is never displayed.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback is one fixed literal, so every stream file with an empty first
                    ' line shows the same title.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Example: lines T, A, B, C, D, E, F, X, U put T in Label2, A in Label12, B in
                ' Label17, C in Label11, D in Label19, E in Label7 and F in Label21. X is ignored
                ' and U is navigated.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Only one address is navigated per click, because at most one selection block
                ' matches.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 130: "FavoriteStation2 == 130" loads RadioStream130.msf. Whole-line equality
        ' keeps "== 13" and "== 130" apart.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 130") Then
            ' The Exists check writes the folder with a forward slash and the read below with a
            ' backslash. Windows accepts both, so both name the same file.
            If (IO.file.Exists("Radio Stations/RadioStream130.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream130.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Example: a file of exactly nine lines gives Length 9 and passes. A file of eight
                ' lines gives 8 and is refused here.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Label11 takes index 3 of the stream file, not RichTextBox1.Lines(3). The index
                ' is the same but the arrays differ.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide only makes the Favorites form invisible. The form keeps its contents and
                ' can be shown again later.
                Favorites.Hide()
            End If
        End If
        ' Selection 131: "FavoriteStation2 == 131" loads RadioStream131.msf. This uses the same
        ' layout as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 131") Then
            If (IO.file.Exists("Radio Stations/RadioStream131.msf") = True) Then
                ' The file is read whole in one call and decoded as UTF-8. Invalid byte sequences
                ' become replacement characters rather than raising an error.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream131.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' Only a zero-length first line takes the fallback. A first line of one space
                ' passes this test and leaves Label2 looking blank.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Label17 receives index 2. The label numbers do not follow the file order, so the
                ' mapping exists only in these assignments.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Navigate starts loading and returns without waiting for the page, so the Hide
                ' below runs at once.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 132: "FavoriteStation2 == 132" loads RadioStream132.msf. A missing file leaves
        ' the block without effect.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 132") Then
            If (IO.file.Exists("Radio Stations/RadioStream132.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream132.msf", System.Text.Encoding.UTF8)
                ' A new control is made on each matching click, so no text from an earlier stream
                ' file can carry into this split.
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub leaves the whole handler, not just this block. No later block could
                ' match anyway, since every selection text differs.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Otherwise the first line is shown exactly as stored, with any leading or
                    ' trailing spaces kept.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                ' Label21 receives index 6, the seventh line of the file and the last one shown in
                ' a label.
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 133: "FavoriteStation2 == 133" loads RadioStream133.msf. The file needs nine
        ' lines.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 133") Then
            If (IO.file.Exists("Radio Stations/RadioStream133.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream133.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' Setting Text replaces everything in streamLines. Each later Lines access splits
                ' that text again into a fresh array.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback overwrites what Label2 showed for the previous station, so an
                    ' empty title never leaves the old name visible.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                ' Label19 receives index 4, the fifth line of the file.
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Example: a file whose ninth line reads U sends U here. A tenth or later line is
                ' never read, so extra lines are allowed.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 134: "FavoriteStation2 == 134" loads RadioStream134.msf. Index 8 holds the
        ' address.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 134") Then
            If (IO.file.Exists("Radio Stations/RadioStream134.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream134.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' MsgBox is modal, so the handler pauses here until the message is dismissed and
                ' only then returns.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                ' Label12 receives index 1, the second line of the file. Index 0 went to Label2
                ' just above.
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                ' Label7 receives index 5, the sixth line of the file.
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' This line is reached only if Navigate returned without throwing. An exception
                ' there leaves the Favorites form on screen.
                Favorites.Hide()
            End If
        End If
        ' Selection 135: "FavoriteStation2 == 135" loads RadioStream135.msf. A short file gives a
        ' message and no label update.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 135") Then
            ' The path is built from literals only. No text from RichTextBox1 enters it, so this
            ' handler can open only the 138 listed file names.
            If (IO.file.Exists("Radio Stations/RadioStream135.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream135.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                ' ToString on a String element returns the same text, so this test and the
                ' assignments below see the line unchanged.
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Example: a stream file whose fourth line reads C shows C in Label11.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' The address is index 8 exactly as stored. Nothing here trims it, so leading or
                ' trailing spaces reach Navigate.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 136: "FavoriteStation2 == 136" loads RadioStream136.msf. This uses the same
        ' layout as selection 1.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 136") Then
            If (IO.file.Exists("Radio Stations/RadioStream136.msf") = True) Then
                ' The whole file is loaded into memory at once, and no size limit is applied
                ' before the read.
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream136.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Exit Sub after the message does not undo anything Button20's handler changed at
                ' the top of this method.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Example: a first line reading T sets Label2 to T.
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide acts on the Favorites form only, so MainForm and the labels just set stay
                ' as they are.
                Favorites.Hide()
            End If
        End If
        ' Selection 137: "FavoriteStation2 == 137" loads RadioStream137.msf. The two literals
        ' carrying 137 must agree.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 137") Then
            If (IO.file.Exists("Radio Stations/RadioStream137.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream137.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                ' The split works on the control's text alone, and streamLines is never displayed.
                streamLines.Text = mystring
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    ' The fallback is one fixed literal, so every stream file with an empty first
                    ' line shows the same title.
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                ' Example: lines T, A, B, C, D, E, F, X, U put T in Label2, A in Label12, B in
                ' Label17, C in Label11, D in Label19, E in Label7 and F in Label21. X is ignored
                ' and U is navigated.
                Label17.Text = streamLines.Lines(2).ToString
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                ' Only one address is navigated per click, because at most one selection block
                ' matches.
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                Favorites.Hide()
            End If
        End If
        ' Selection 138 is the last one handled: "FavoriteStation2 == 138" loads
        ' RadioStream138.msf. A selection line for 139 or higher matches no block, so the click
        ' has no effect beyond Button20.
        If (RichTextBox1.Lines(3).ToString = "FavoriteStation2 == 138") Then
            ' The Exists check writes the folder with a forward slash and the read below with a
            ' backslash. Windows accepts both, so both name the same file.
            If (IO.file.Exists("Radio Stations/RadioStream138.msf") = True) Then
                Dim mystring As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream138.msf", System.Text.Encoding.UTF8)
                Dim streamLines As New RichTextBox
                streamLines.Text = mystring
                ' Example: a file of exactly nine lines gives Length 9 and passes. A file of eight
                ' lines gives 8 and is refused here.
                If streamLines.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If (streamLines.Lines(0).ToString = "") Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = streamLines.Lines(0).ToString
                End If
                Label12.Text = streamLines.Lines(1).ToString
                Label17.Text = streamLines.Lines(2).ToString
                ' Label11 takes index 3 of the stream file, not RichTextBox1.Lines(3). The index
                ' is the same but the arrays differ.
                Label11.Text = streamLines.Lines(3).ToString
                Label19.Text = streamLines.Lines(4).ToString
                Label7.Text = streamLines.Lines(5).ToString
                Label21.Text = streamLines.Lines(6).ToString
                decoder.WebBrowser1.Navigate(streamLines.Lines(8).ToString)
                ' Hide only makes the Favorites form invisible. The form keeps its contents and
                ' can be shown again later.
                Favorites.Hide()
            End If
        End If
    End Sub

End Class
