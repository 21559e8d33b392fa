Imports System.IO
Partial Public Class InitialForm
    Inherits Form

    ''' <summary>
    ''' Runs when Button1 is clicked and works through RichTextBox1's settings text in a fixed
    ''' order. First the empty test, then the Null test on the first line, then the nine
    ''' favourite-line tests, then the preloading of seven windows. Last comes the autostart lookup,
    ''' which fills MainForm's labels and points decoder's browser at a stream address. Only the
    ''' first two tests and a refused stream file end the handler early. Once the Null test is
    ''' passed, the text needs at least eleven lines, since Lines(10) is read without a length test.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' An absent or empty configuration has no lines to check, as in MainForm's Button20.
        If RichTextBox1.Text = "" Then
            ' ShowDialog blocks until InitialError is dismissed. The Exit Sub that follows then
            ' keeps every line check and every window preload from running on an empty text.
            InitialError.ShowDialog()
            Exit Sub
        End If

        ' String.Contains is an ordinal, case-sensitive search for the text anywhere in the first
        ' line, so "AutoStartStation == Null" matches and "null" does not. A first line that
        ' matches never reaches the station comparisons further down, because this branch always
        ' leaves the handler.
        If RichTextBox1.Lines(0).Contains("Null") Then
            ' ShowDialog is modal, so nothing below runs until the Startup window is dismissed.
            Startup.ShowDialog()
            ' This form closes only after Startup returns. The Exit Sub below then skips the
            ' favourite checks and the preloading, so none of the preloaded windows are prepared
            ' on this path.
            Me.Close()
            Exit Sub
        End If

        ' The favourite checks start at index 2, the third line, and no check reads index 1, the
        ' second line. Contains allows text on either side, so "FavoriteStation1 == 12" passes.
        ' "FavoriteStation10 ==" does not, because a 0 rather than a space follows the 1.
        If Not RichTextBox1.Lines(2).Contains("FavoriteStation1 ==") Then
            ' Each favourite check stands alone and nothing returns early. A settings text with
            ' several bad lines opens InitialError once per bad line, up to nine times, and then
            ' goes on to the preloading below.
            InitialError.ShowDialog()
        End If

        ' Index 3 holds favourite 2. Across all nine checks the index is one more than the
        ' favourite number.
        If Not RichTextBox1.Lines(3).Contains("FavoriteStation2 ==") Then
            InitialError.ShowDialog()
        End If

        ' As a worked example of that rule, favourite 3 sits at index 4, which is the fifth line
        ' of the settings text.
        If Not RichTextBox1.Lines(4).Contains("FavoriteStation3 ==") Then
            InitialError.ShowDialog()
        End If

        ' The match needs the exact spelling and case of "FavoriteStation4 ==", with one space
        ' before the two equals signs. "FavoriteStation4==" without the space fails and opens
        ' InitialError.
        If Not RichTextBox1.Lines(5).Contains("FavoriteStation4 ==") Then
            InitialError.ShowDialog()
        End If

        ' Index 6, the seventh line, must name favourite 5. Only the text up to and including the
        ' equals signs is tested. Whatever follows them is not looked at here.
        If Not RichTextBox1.Lines(6).Contains("FavoriteStation5 ==") Then
            InitialError.ShowDialog()
        End If

        ' Favourite 6 is at index 7. A failure here does not stop the checks for favourites 7 to 9
        ' below from running.
        If Not RichTextBox1.Lines(7).Contains("FavoriteStation6 ==") Then
            InitialError.ShowDialog()
        End If

        ' Index 8 is tested for favourite 7. If both this line and the one above are wrong,
        ' InitialError opens twice in a row, once for each.
        If Not RichTextBox1.Lines(8).Contains("FavoriteStation7 ==") Then
            InitialError.ShowDialog()
        End If

        ' Favourite 8 is at index 9, the tenth line of the settings text.
        If Not RichTextBox1.Lines(9).Contains("FavoriteStation8 ==") Then
            InitialError.ShowDialog()
        End If

        ' Index 10 is the highest index this handler reads. A text of exactly eleven lines is
        ' enough for every check, and lines after the eleventh are not read here.
        If Not RichTextBox1.Lines(10).Contains("FavoriteStation9 ==") Then
            InitialError.ShowDialog()
        End If

        ' Show creates the form's handle and its child controls, and Close follows at once so the
        ' window does not stay open. The border is None only during that brief showing and is set
        ' back to Sizable afterwards. The same four steps repeat for each preloaded window below.
        Favorites.FormBorderStyle = FormBorderStyle.None
        ' Favorites is the first of seven windows prepared here. This preloading runs whatever the
        ' favourite checks found, even when InitialError has been shown for every one of them.
        Favorites.Show()
        Favorites.Close()
        Favorites.FormBorderStyle = FormBorderStyle.Sizable


        ViewStationsBosnia.FormBorderStyle = FormBorderStyle.None
        ' ViewStationsBosnia gets the same Show and Close pair. Nothing read from the settings
        ' text changes which windows are preloaded or in what order.
        ViewStationsBosnia.Show()
        ViewStationsBosnia.Close()
        ViewStationsBosnia.FormBorderStyle = FormBorderStyle.Sizable

        EditViewStations.FormBorderStyle = FormBorderStyle.None
        ' EditViewStations is third. Each window's border changes only around its own Show and
        ' Close, so no window's preload depends on another's.
        EditViewStations.Show()
        EditViewStations.Close()
        EditViewStations.FormBorderStyle = FormBorderStyle.Sizable

        AutoStart.FormBorderStyle = FormBorderStyle.None
        ' AutoStart is preloaded the same way, whichever station the first line names.
        AutoStart.Show()
        AutoStart.Close()
        AutoStart.FormBorderStyle = FormBorderStyle.Sizable

        SelectFavorites.FormBorderStyle = FormBorderStyle.None
        ' SelectFavorites is the fifth of the seven windows prepared here.
        SelectFavorites.Show()
        SelectFavorites.Close()
        SelectFavorites.FormBorderStyle = FormBorderStyle.Sizable

        ClearStations.FormBorderStyle = FormBorderStyle.None
        ' ClearStations is the last window that is closed. The decoder window that follows is the
        ' one left existing but hidden.
        ClearStations.Show()
        ClearStations.Close()
        ClearStations.FormBorderStyle = FormBorderStyle.Sizable

        decoder.FormBorderStyle = FormBorderStyle.None
        ' decoder is shown after the six closed windows. Its browser therefore exists before any
        ' autostart block below calls Navigate on it.
        decoder.Show()
        ' Hide keeps decoder and its WebBrowser1 alive. Close on a form opened with Show disposes
        ' it, and every autostart block below calls decoder.WebBrowser1.Navigate, so this one
        ' window must be hidden rather than closed.
        decoder.Hide()
        ' The Sizable border is restored while decoder stays hidden, so the border only appears if
        ' decoder is made visible later.
        decoder.FormBorderStyle = FormBorderStyle.Sizable

        ' The autostart lookup compares the whole first line with "=", unlike the Contains tests
        ' above. With Contains, "AutoStartStation == 1" would also be found inside
        ' "AutoStartStation == 10" and "AutoStartStation == 138". With equality, only the exact
        ' text selects station 1. All 138 blocks compare the same line with different texts, so at
        ' most one block runs its body per click.
        If RichTextBox1.Lines(0) = "AutoStartStation == 1" Then
            ' The path is relative, so it resolves against the process's current directory, not
            ' necessarily the folder that holds the executable. When the file is missing the Else
            ' branch is empty: no message is shown, the labels keep their old text and no stream
            ' starts.
            If File.Exists("Radio Stations/RadioStream1.msf") = True Then
                ' A fresh RichTextBox is created each time this block runs and is never placed on
                ' a form. It only serves to split the file text into its Lines array.
                Dim RadioStream As New RichTextBox
                ' ReadAllText loads the whole file in one call. The RichTextBox here only splits
                ' that text into Lines, so Lines(n) is line n+1 of the file. For example, Lines(8)
                ' is the ninth line.
                RadioStream.Text = File.ReadAllText("Radio Stations\RadioStream1.msf")

                ' The stream file must have at least nine lines, the ninth not empty. Otherwise the
                ' message is shown and nothing else runs, before any label on MainForm changes.
                ' Index 8 holds the address passed to Navigate below, and index 7 is never read.
                If RadioStream.Lines.Length < 9 OrElse RadioStream.Lines(8).ToString = "" Then
                    ' MsgBox waits for the user to close it. The text is the same in all 138
                    ' blocks, so it does not say which station file was refused.
                    MsgBox("Invalid stream file")
                    ' Leaving here ends the click handling with MainForm's labels untouched and
                    ' decoder not navigated. The windows preloaded above stay as they are.
                    Exit Sub
                End If

                ' Every station block relies on this file layout: index 0 to Label2, 1 to Label12,
                ' 2 to Label17, 3 to Label11, 4 to Label19, 5 to Label7 and 6 to Label21. The same
                ' order is written out in all 138 blocks, so a change to the stream file format
                ' has to be made in each one.
                MainForm.Label2.Text = RadioStream.Lines(0).ToString
                ' Index 1, the second line, goes to Label12. Like the other six label lines it is
                ' copied without any test, so an empty file line empties the label rather than
                ' keeping its old text.
                MainForm.Label12.Text = RadioStream.Lines(1).ToString
                MainForm.Label17.Text = RadioStream.Lines(2).ToString
                ' Label11 takes index 3 while Label12 took index 1, so the label numbers do not
                ' follow the file order. Go by the index, not the label name, when changing the
                ' layout.
                MainForm.Label11.Text = RadioStream.Lines(3).ToString
                MainForm.Label19.Text = RadioStream.Lines(4).ToString
                MainForm.Label7.Text = RadioStream.Lines(5).ToString
                ' Label21 receives index 6, the last of the seven label lines. All seven labels
                ' are written before Navigate, so MainForm already shows this station's text when
                ' the load starts.
                MainForm.Label21.Text = RadioStream.Lines(6).ToString
                ' Navigate returns without waiting for the page to load. The address comes from
                ' index 8 and is loaded in the hidden decoder window, which is why decoder was
                ' hidden above rather than closed.
                decoder.WebBrowser1.Navigate(RadioStream.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 2 reads RadioStream2.msf into the local RadioStream1. Local names run one below
        ' the station number, so go by the file name, not the variable, to tell which station a
        ' block serves.
        If RichTextBox1.Lines(0) = "AutoStartStation == 2" Then
            ' The existence test spells the path with a forward slash and the read two lines down
            ' uses a backslash. Windows accepts either as a separator, so both name
            ' RadioStream2.msf. Renaming the folder or file means editing both strings.
            If File.Exists("Radio Stations/RadioStream2.msf") = True Then
                Dim RadioStream1 As New RichTextBox
                ' ReadAllText opens RadioStream2.msf, reads it to the end and closes it before
                ' returning. The file is therefore not held open while the labels are being
                ' filled.
                RadioStream1.Text = File.ReadAllText("Radio Stations\RadioStream2.msf")

                ' This has the same nine-line minimum as station 1: if RadioStream2.msf is
                ' shorter, it is refused here.
                If RadioStream1.Lines.Length < 9 OrElse RadioStream1.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream1.Lines(0).ToString
                MainForm.Label12.Text = RadioStream1.Lines(1).ToString
                MainForm.Label17.Text = RadioStream1.Lines(2).ToString
                MainForm.Label11.Text = RadioStream1.Lines(3).ToString
                MainForm.Label19.Text = RadioStream1.Lines(4).ToString
                MainForm.Label7.Text = RadioStream1.Lines(5).ToString
                MainForm.Label21.Text = RadioStream1.Lines(6).ToString
                ' The ninth line is passed to Navigate exactly as read. ToString on a string
                ' element returns the same text and nothing trims it, so leading or trailing
                ' spaces travel with the address.
                decoder.WebBrowser1.Navigate(RadioStream1.Lines(8).ToString)
            Else

            End If
        End If

        ' Only the exact text "AutoStartStation == 3" selects this block. "AutoStartStation ==
        ' 03", or the same text with a trailing space, equals none of the 138 literals. In that
        ' case no station starts and no message is shown.
        If RichTextBox1.Lines(0) = "AutoStartStation == 3" Then
            ' File.Exists returns False for a missing RadioStream3.msf and also when the path
            ' cannot be checked, for instance without access to the folder. Both cases fall into
            ' the empty Else.
            If File.Exists("Radio Stations/RadioStream3.msf") = True Then
                Dim RadioStream2 As New RichTextBox
                RadioStream2.Text = File.ReadAllText("Radio Stations\RadioStream3.msf")

                ' The length test runs first, and OrElse stops there when it is true. A three-line
                ' file gives Length 3, the message is shown, and Lines(8) is not touched.
                If RadioStream2.Lines.Length < 9 OrElse RadioStream2.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream2.Lines(0).ToString
                MainForm.Label12.Text = RadioStream2.Lines(1).ToString
                MainForm.Label17.Text = RadioStream2.Lines(2).ToString
                MainForm.Label11.Text = RadioStream2.Lines(3).ToString
                MainForm.Label19.Text = RadioStream2.Lines(4).ToString
                MainForm.Label7.Text = RadioStream2.Lines(5).ToString
                MainForm.Label21.Text = RadioStream2.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream2.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 4 reads RadioStream4.msf into the local RadioStream3.
        If RichTextBox1.Lines(0) = "AutoStartStation == 4" Then
            If File.Exists("Radio Stations/RadioStream4.msf") = True Then
                Dim RadioStream3 As New RichTextBox
                RadioStream3.Text = File.ReadAllText("Radio Stations\RadioStream4.msf")

                ' Only an empty ninth line is refused. A ninth line holding just spaces is not
                ' equal to "" and passes, and those spaces then go to Navigate as the address.
                If RadioStream3.Lines.Length < 9 OrElse RadioStream3.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream3.Lines(0).ToString
                MainForm.Label12.Text = RadioStream3.Lines(1).ToString
                MainForm.Label17.Text = RadioStream3.Lines(2).ToString
                MainForm.Label11.Text = RadioStream3.Lines(3).ToString
                MainForm.Label19.Text = RadioStream3.Lines(4).ToString
                MainForm.Label7.Text = RadioStream3.Lines(5).ToString
                MainForm.Label21.Text = RadioStream3.Lines(6).ToString
                ' Navigate is the last step, after all seven labels, so MainForm already shows
                ' station 4's text when loading starts. Navigate does not wait, so a page that
                ' never loads still leaves those labels in place.
                decoder.WebBrowser1.Navigate(RadioStream3.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 5 reads RadioStream5.msf into RadioStream4. The labels are filled in the same
        ' index order as station 1.
        If RichTextBox1.Lines(0) = "AutoStartStation == 5" Then
            ' The existence check has no fallback. If RadioStream5.msf is absent, station 5 does
            ' not start and the remaining comparisons run and fail, leaving MainForm unchanged.
            If File.Exists("Radio Stations/RadioStream5.msf") = True Then
                Dim RadioStream4 As New RichTextBox
                RadioStream4.Text = File.ReadAllText("Radio Stations\RadioStream5.msf")

                If RadioStream4.Lines.Length < 9 OrElse RadioStream4.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                ' The seven label lines are copied with no test. An empty line among the first
                ' seven of RadioStream5.msf blanks its label rather than keeping the earlier text.
                MainForm.Label2.Text = RadioStream4.Lines(0).ToString
                MainForm.Label12.Text = RadioStream4.Lines(1).ToString
                MainForm.Label17.Text = RadioStream4.Lines(2).ToString
                MainForm.Label11.Text = RadioStream4.Lines(3).ToString
                MainForm.Label19.Text = RadioStream4.Lines(4).ToString
                MainForm.Label7.Text = RadioStream4.Lines(5).ToString
                MainForm.Label21.Text = RadioStream4.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream4.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 6 reads RadioStream6.msf into RadioStream5.
        If RichTextBox1.Lines(0) = "AutoStartStation == 6" Then
            If File.Exists("Radio Stations/RadioStream6.msf") = True Then
                ' RadioStream5 is declared inside this If, so it exists only for this block. Each
                ' block declares its own, so the names never clash, although all of them share one
                ' method.
                Dim RadioStream5 As New RichTextBox
                RadioStream5.Text = File.ReadAllText("Radio Stations\RadioStream6.msf")

                If RadioStream5.Lines.Length < 9 OrElse RadioStream5.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    ' Exit Sub here gives up nothing besides this station. The comparisons left
                    ' below test the same first line against other station numbers, and none of
                    ' them can match "AutoStartStation == 6".
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream5.Lines(0).ToString
                MainForm.Label12.Text = RadioStream5.Lines(1).ToString
                MainForm.Label17.Text = RadioStream5.Lines(2).ToString
                MainForm.Label11.Text = RadioStream5.Lines(3).ToString
                MainForm.Label19.Text = RadioStream5.Lines(4).ToString
                MainForm.Label7.Text = RadioStream5.Lines(5).ToString
                MainForm.Label21.Text = RadioStream5.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream5.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 7 reads RadioStream7.msf into RadioStream6.
        If RichTextBox1.Lines(0) = "AutoStartStation == 7" Then
            If File.Exists("Radio Stations/RadioStream7.msf") = True Then
                Dim RadioStream6 As New RichTextBox
                ' Assigning the whole file to Text is what lets Lines split it. Lines is then read
                ' up to nine times below without the file being read again.
                RadioStream6.Text = File.ReadAllText("Radio Stations\RadioStream7.msf")

                ' Lines after the ninth are allowed and ignored. A twelve-line RadioStream7.msf
                ' passes when its ninth line is not empty, and indices 9 to 11 are never read.
                If RadioStream6.Lines.Length < 9 OrElse RadioStream6.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream6.Lines(0).ToString
                MainForm.Label12.Text = RadioStream6.Lines(1).ToString
                MainForm.Label17.Text = RadioStream6.Lines(2).ToString
                MainForm.Label11.Text = RadioStream6.Lines(3).ToString
                MainForm.Label19.Text = RadioStream6.Lines(4).ToString
                MainForm.Label7.Text = RadioStream6.Lines(5).ToString
                MainForm.Label21.Text = RadioStream6.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream6.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 8 reads RadioStream8.msf into RadioStream7.
        If RichTextBox1.Lines(0) = "AutoStartStation == 8" Then
            If File.Exists("Radio Stations/RadioStream8.msf") = True Then
                Dim RadioStream7 As New RichTextBox
                RadioStream7.Text = File.ReadAllText("Radio Stations\RadioStream8.msf")

                If RadioStream7.Lines.Length < 9 OrElse RadioStream7.Lines(8).ToString = "" Then
                    ' MsgBox is modal, so the user must dismiss it before the Exit Sub below runs.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream7.Lines(0).ToString
                MainForm.Label12.Text = RadioStream7.Lines(1).ToString
                MainForm.Label17.Text = RadioStream7.Lines(2).ToString
                MainForm.Label11.Text = RadioStream7.Lines(3).ToString
                MainForm.Label19.Text = RadioStream7.Lines(4).ToString
                MainForm.Label7.Text = RadioStream7.Lines(5).ToString
                MainForm.Label21.Text = RadioStream7.Lines(6).ToString
                ' Navigate on decoder's hidden browser starts loading the ninth line of
                ' RadioStream8.msf. The call returns before the load finishes, and the handler has
                ' nothing left to do for station 8.
                decoder.WebBrowser1.Navigate(RadioStream7.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 9 reads RadioStream9.msf into RadioStream8. This is the last single-digit
        ' setting.
        If RichTextBox1.Lines(0) = "AutoStartStation == 9" Then
            ' A missing RadioStream9.msf and a refused one differ only in the message: a missing
            ' file is silent, and a refused one shows "Invalid stream file". In both cases
            ' MainForm's labels keep their earlier text.
            If File.Exists("Radio Stations/RadioStream9.msf") = True Then
                Dim RadioStream8 As New RichTextBox
                RadioStream8.Text = File.ReadAllText("Radio Stations\RadioStream9.msf")

                ' A file of exactly nine lines is the smallest that can pass. Length 9 clears the
                ' first test, and then only whether Lines(8) is empty decides.
                If RadioStream8.Lines.Length < 9 OrElse RadioStream8.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream8.Lines(0).ToString
                MainForm.Label12.Text = RadioStream8.Lines(1).ToString
                MainForm.Label17.Text = RadioStream8.Lines(2).ToString
                MainForm.Label11.Text = RadioStream8.Lines(3).ToString
                MainForm.Label19.Text = RadioStream8.Lines(4).ToString
                MainForm.Label7.Text = RadioStream8.Lines(5).ToString
                MainForm.Label21.Text = RadioStream8.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream8.Lines(8).ToString)
            Else

            End If
        End If

        ' Equality keeps one- and two-digit numbers apart. "AutoStartStation == 10" does not equal
        ' "AutoStartStation == 1", so station 1's block above was skipped and only this one runs
        ' for that text.
        If RichTextBox1.Lines(0) = "AutoStartStation == 10" Then
            If File.Exists("Radio Stations/RadioStream10.msf") = True Then
                Dim RadioStream9 As New RichTextBox
                RadioStream9.Text = File.ReadAllText("Radio Stations\RadioStream10.msf")

                ' For an eight-line RadioStream10.msf, Length is 8 and OrElse stops at the first
                ' test. The message appears without Lines(8) being read.
                If RadioStream9.Lines.Length < 9 OrElse RadioStream9.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream9.Lines(0).ToString
                MainForm.Label12.Text = RadioStream9.Lines(1).ToString
                MainForm.Label17.Text = RadioStream9.Lines(2).ToString
                MainForm.Label11.Text = RadioStream9.Lines(3).ToString
                MainForm.Label19.Text = RadioStream9.Lines(4).ToString
                MainForm.Label7.Text = RadioStream9.Lines(5).ToString
                MainForm.Label21.Text = RadioStream9.Lines(6).ToString
                ' Navigate is reached only after the nine-line check has passed, so the address
                ' given here is never an empty string.
                decoder.WebBrowser1.Navigate(RadioStream9.Lines(8).ToString)
            Else

            End If
        End If

        '11
        If RichTextBox1.Lines(0) = "AutoStartStation == 11" Then
            ' Station 11 reads RadioStream11.msf into RadioStream10. A missing file leaves
            ' MainForm unchanged, as in every block.
            If File.Exists("Radio Stations/RadioStream11.msf") = True Then
                Dim RadioStream10 As New RichTextBox
                ' There is one ReadAllText call per run. Text is set once, and Lines then serves
                ' all the reads below.
                RadioStream10.Text = File.ReadAllText("Radio Stations\RadioStream11.msf")

                If RadioStream10.Lines.Length < 9 OrElse RadioStream10.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    ' The check comes before every label assignment, so a refused
                    ' RadioStream11.msf changes nothing on MainForm. The message is the only
                    ' visible effect.
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream10.Lines(0).ToString
                MainForm.Label12.Text = RadioStream10.Lines(1).ToString
                MainForm.Label17.Text = RadioStream10.Lines(2).ToString
                MainForm.Label11.Text = RadioStream10.Lines(3).ToString
                MainForm.Label19.Text = RadioStream10.Lines(4).ToString
                MainForm.Label7.Text = RadioStream10.Lines(5).ToString
                MainForm.Label21.Text = RadioStream10.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream10.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 12 reads RadioStream12.msf into RadioStream11.
        If RichTextBox1.Lines(0) = "AutoStartStation == 12" Then
            ' Both path strings in this block name RadioStream12.msf, one with "/" and one with
            ' "\". A rename has to be made in both, and in the matching pair of any other block
            ' that uses the file.
            If File.Exists("Radio Stations/RadioStream12.msf") = True Then
                Dim RadioStream11 As New RichTextBox
                RadioStream11.Text = File.ReadAllText("Radio Stations\RadioStream12.msf")

                If RadioStream11.Lines.Length < 9 OrElse RadioStream11.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream11.Lines(0).ToString
                MainForm.Label12.Text = RadioStream11.Lines(1).ToString
                ' Label17 is filled from the third line. No assignment reads another label, so the
                ' order of the seven assignments makes no difference to the result.
                MainForm.Label17.Text = RadioStream11.Lines(2).ToString
                MainForm.Label11.Text = RadioStream11.Lines(3).ToString
                MainForm.Label19.Text = RadioStream11.Lines(4).ToString
                MainForm.Label7.Text = RadioStream11.Lines(5).ToString
                MainForm.Label21.Text = RadioStream11.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream11.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 13 reads RadioStream13.msf into RadioStream12.
        If RichTextBox1.Lines(0) = "AutoStartStation == 13" Then
            If File.Exists("Radio Stations/RadioStream13.msf") = True Then
                Dim RadioStream12 As New RichTextBox
                RadioStream12.Text = File.ReadAllText("Radio Stations\RadioStream13.msf")

                ' A ninth line of a single space passes, because the test compares with "" only.
                ' That one space would then be the address given to Navigate.
                If RadioStream12.Lines.Length < 9 OrElse RadioStream12.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream12.Lines(0).ToString
                MainForm.Label12.Text = RadioStream12.Lines(1).ToString
                MainForm.Label17.Text = RadioStream12.Lines(2).ToString
                MainForm.Label11.Text = RadioStream12.Lines(3).ToString
                MainForm.Label19.Text = RadioStream12.Lines(4).ToString
                MainForm.Label7.Text = RadioStream12.Lines(5).ToString
                MainForm.Label21.Text = RadioStream12.Lines(6).ToString
                ' By the time Navigate runs, all seven labels on MainForm already carry station
                ' 13's text.
                decoder.WebBrowser1.Navigate(RadioStream12.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 14 reads RadioStream14.msf into RadioStream13.
        If RichTextBox1.Lines(0) = "AutoStartStation == 14" Then
            If File.Exists("Radio Stations/RadioStream14.msf") = True Then
                ' A new RichTextBox is created on each run and never added to any form's controls.
                ' It only turns the file text into an array of lines.
                Dim RadioStream13 As New RichTextBox
                RadioStream13.Text = File.ReadAllText("Radio Stations\RadioStream14.msf")

                If RadioStream13.Lines.Length < 9 OrElse RadioStream13.Lines(8).ToString = "" Then
                    ' The message is modal and identical in every block, so it does not tell the
                    ' user that RadioStream14.msf was the file refused.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream13.Lines(0).ToString
                MainForm.Label12.Text = RadioStream13.Lines(1).ToString
                MainForm.Label17.Text = RadioStream13.Lines(2).ToString
                MainForm.Label11.Text = RadioStream13.Lines(3).ToString
                MainForm.Label19.Text = RadioStream13.Lines(4).ToString
                MainForm.Label7.Text = RadioStream13.Lines(5).ToString
                MainForm.Label21.Text = RadioStream13.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream13.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 15 reads RadioStream15.msf into RadioStream14.
        If RichTextBox1.Lines(0) = "AutoStartStation == 15" Then
            ' File.Exists answers False for a path it cannot check as well as for a missing file.
            ' A folder the program may not read therefore looks the same as a missing
            ' RadioStream15.msf: silent, with no station started.
            If File.Exists("Radio Stations/RadioStream15.msf") = True Then
                Dim RadioStream14 As New RichTextBox
                RadioStream14.Text = File.ReadAllText("Radio Stations\RadioStream15.msf")

                ' OrElse matters here. With a five-line file Length is 5 and Lines(8) does not
                ' exist, so the second test must not run, and with OrElse it does not.
                If RadioStream14.Lines.Length < 9 OrElse RadioStream14.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream14.Lines(0).ToString
                MainForm.Label12.Text = RadioStream14.Lines(1).ToString
                MainForm.Label17.Text = RadioStream14.Lines(2).ToString
                MainForm.Label11.Text = RadioStream14.Lines(3).ToString
                MainForm.Label19.Text = RadioStream14.Lines(4).ToString
                MainForm.Label7.Text = RadioStream14.Lines(5).ToString
                MainForm.Label21.Text = RadioStream14.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream14.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 16 reads RadioStream16.msf into RadioStream15.
        If RichTextBox1.Lines(0) = "AutoStartStation == 16" Then
            If File.Exists("Radio Stations/RadioStream16.msf") = True Then
                Dim RadioStream15 As New RichTextBox
                ' ReadAllText decodes RadioStream16.msf as UTF-8 unless the file starts with a
                ' byte order mark for another encoding. A file saved in another encoding without a
                ' mark is read as UTF-8.
                RadioStream15.Text = File.ReadAllText("Radio Stations\RadioStream16.msf")

                If RadioStream15.Lines.Length < 9 OrElse RadioStream15.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream15.Lines(0).ToString
                MainForm.Label12.Text = RadioStream15.Lines(1).ToString
                MainForm.Label17.Text = RadioStream15.Lines(2).ToString
                MainForm.Label11.Text = RadioStream15.Lines(3).ToString
                MainForm.Label19.Text = RadioStream15.Lines(4).ToString
                MainForm.Label7.Text = RadioStream15.Lines(5).ToString
                MainForm.Label21.Text = RadioStream15.Lines(6).ToString
                ' Navigate receives the ninth line of RadioStream16.msf and returns at once.
                ' Loading goes on in the hidden decoder window after this handler ends.
                decoder.WebBrowser1.Navigate(RadioStream15.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 17 reads RadioStream17.msf into RadioStream16.
        If RichTextBox1.Lines(0) = "AutoStartStation == 17" Then
            If File.Exists("Radio Stations/RadioStream17.msf") = True Then
                Dim RadioStream16 As New RichTextBox
                RadioStream16.Text = File.ReadAllText("Radio Stations\RadioStream17.msf")

                ' Nine lines is the minimum. Length 9 passes the first test, and then the ninth
                ' line alone decides.
                If RadioStream16.Lines.Length < 9 OrElse RadioStream16.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream16.Lines(0).ToString
                MainForm.Label12.Text = RadioStream16.Lines(1).ToString
                MainForm.Label17.Text = RadioStream16.Lines(2).ToString
                MainForm.Label11.Text = RadioStream16.Lines(3).ToString
                MainForm.Label19.Text = RadioStream16.Lines(4).ToString
                MainForm.Label7.Text = RadioStream16.Lines(5).ToString
                ' Label21 gets the seventh line of RadioStream17.msf, the last line copied to
                ' MainForm before the address step.
                MainForm.Label21.Text = RadioStream16.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream16.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 18 reads RadioStream18.msf into RadioStream17.
        If RichTextBox1.Lines(0) = "AutoStartStation == 18" Then
            If File.Exists("Radio Stations/RadioStream18.msf") = True Then
                ' RadioStream17 is scoped to this If and cannot be reached once the block ends.
                Dim RadioStream17 As New RichTextBox
                RadioStream17.Text = File.ReadAllText("Radio Stations\RadioStream18.msf")

                If RadioStream17.Lines.Length < 9 OrElse RadioStream17.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    ' After the message the handler ends. The preloaded windows and the hidden
                    ' decoder window from above are left as they are.
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream17.Lines(0).ToString
                MainForm.Label12.Text = RadioStream17.Lines(1).ToString
                MainForm.Label17.Text = RadioStream17.Lines(2).ToString
                MainForm.Label11.Text = RadioStream17.Lines(3).ToString
                MainForm.Label19.Text = RadioStream17.Lines(4).ToString
                MainForm.Label7.Text = RadioStream17.Lines(5).ToString
                MainForm.Label21.Text = RadioStream17.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream17.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 19 reads RadioStream19.msf into RadioStream18.
        If RichTextBox1.Lines(0) = "AutoStartStation == 19" Then
            ' Nothing here checks the folder itself. If the Radio Stations folder is missing,
            ' File.Exists returns False and station 19 is skipped without a message.
            If File.Exists("Radio Stations/RadioStream19.msf") = True Then
                Dim RadioStream18 As New RichTextBox
                RadioStream18.Text = File.ReadAllText("Radio Stations\RadioStream19.msf")

                If RadioStream18.Lines.Length < 9 OrElse RadioStream18.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream18.Lines(0).ToString
                MainForm.Label12.Text = RadioStream18.Lines(1).ToString
                MainForm.Label17.Text = RadioStream18.Lines(2).ToString
                MainForm.Label11.Text = RadioStream18.Lines(3).ToString
                MainForm.Label19.Text = RadioStream18.Lines(4).ToString
                MainForm.Label7.Text = RadioStream18.Lines(5).ToString
                MainForm.Label21.Text = RadioStream18.Lines(6).ToString
                ' Navigate is given the ninth line and nothing else. The first seven lines only
                ' fill labels and play no part in which address is loaded.
                decoder.WebBrowser1.Navigate(RadioStream18.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 20 reads RadioStream20.msf into RadioStream19.
        If RichTextBox1.Lines(0) = "AutoStartStation == 20" Then
            If File.Exists("Radio Stations/RadioStream20.msf") = True Then
                Dim RadioStream19 As New RichTextBox
                RadioStream19.Text = File.ReadAllText("Radio Stations\RadioStream20.msf")

                ' With six lines, Length is 6 and the message appears at once. With twenty lines
                ' the length test passes, and only the ninth line is tested.
                If RadioStream19.Lines.Length < 9 OrElse RadioStream19.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream19.Lines(0).ToString
                MainForm.Label12.Text = RadioStream19.Lines(1).ToString
                MainForm.Label17.Text = RadioStream19.Lines(2).ToString
                MainForm.Label11.Text = RadioStream19.Lines(3).ToString
                MainForm.Label19.Text = RadioStream19.Lines(4).ToString
                MainForm.Label7.Text = RadioStream19.Lines(5).ToString
                ' Label21 and Label7 take indices 6 and 5. As with Label11 at index 3, the label
                ' numbers give no clue to the position in the file.
                MainForm.Label21.Text = RadioStream19.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream19.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 21 reads RadioStream21.msf into RadioStream20.
        If RichTextBox1.Lines(0) = "AutoStartStation == 21" Then
            If File.Exists("Radio Stations/RadioStream21.msf") = True Then
                ' Every run of this block builds a new RichTextBox, so no text from an earlier
                ' click carries over into this one.
                Dim RadioStream20 As New RichTextBox
                RadioStream20.Text = File.ReadAllText("Radio Stations\RadioStream21.msf")

                If RadioStream20.Lines.Length < 9 OrElse RadioStream20.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    ' The comparison above is exact, so no other block matches this first line.
                    ' This Exit Sub drops no other station.
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream20.Lines(0).ToString
                MainForm.Label12.Text = RadioStream20.Lines(1).ToString
                MainForm.Label17.Text = RadioStream20.Lines(2).ToString
                MainForm.Label11.Text = RadioStream20.Lines(3).ToString
                MainForm.Label19.Text = RadioStream20.Lines(4).ToString
                MainForm.Label7.Text = RadioStream20.Lines(5).ToString
                MainForm.Label21.Text = RadioStream20.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream20.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 22 reads RadioStream22.msf into RadioStream21.
        If RichTextBox1.Lines(0) = "AutoStartStation == 22" Then
            ' Station 22 looks only for RadioStream22.msf. No other file is tried when it is
            ' missing.
            If File.Exists("Radio Stations/RadioStream22.msf") = True Then
                Dim RadioStream21 As New RichTextBox
                RadioStream21.Text = File.ReadAllText("Radio Stations\RadioStream22.msf")

                If RadioStream21.Lines.Length < 9 OrElse RadioStream21.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream21.Lines(0).ToString
                MainForm.Label12.Text = RadioStream21.Lines(1).ToString
                MainForm.Label17.Text = RadioStream21.Lines(2).ToString
                MainForm.Label11.Text = RadioStream21.Lines(3).ToString
                MainForm.Label19.Text = RadioStream21.Lines(4).ToString
                MainForm.Label7.Text = RadioStream21.Lines(5).ToString
                MainForm.Label21.Text = RadioStream21.Lines(6).ToString
                ' Any non-empty ninth line is accepted as the address, and whether it loads is
                ' left to the browser.
                decoder.WebBrowser1.Navigate(RadioStream21.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 23 reads RadioStream23.msf into RadioStream22.
        If RichTextBox1.Lines(0) = "AutoStartStation == 23" Then
            If File.Exists("Radio Stations/RadioStream23.msf") = True Then
                Dim RadioStream22 As New RichTextBox
                ' Text receives the whole file, and Lines then splits it at line breaks. That is
                ' how a single string becomes the numbered lines read below.
                RadioStream22.Text = File.ReadAllText("Radio Stations\RadioStream23.msf")

                ' A blank ninth line is refused even when lines ten and later hold text, because
                ' only index 8 counts.
                If RadioStream22.Lines.Length < 9 OrElse RadioStream22.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream22.Lines(0).ToString
                MainForm.Label12.Text = RadioStream22.Lines(1).ToString
                MainForm.Label17.Text = RadioStream22.Lines(2).ToString
                MainForm.Label11.Text = RadioStream22.Lines(3).ToString
                MainForm.Label19.Text = RadioStream22.Lines(4).ToString
                MainForm.Label7.Text = RadioStream22.Lines(5).ToString
                MainForm.Label21.Text = RadioStream22.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream22.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 24 reads RadioStream24.msf into RadioStream23.
        If RichTextBox1.Lines(0) = "AutoStartStation == 24" Then
            If File.Exists("Radio Stations/RadioStream24.msf") = True Then
                Dim RadioStream23 As New RichTextBox
                RadioStream23.Text = File.ReadAllText("Radio Stations\RadioStream24.msf")

                If RadioStream23.Lines.Length < 9 OrElse RadioStream23.Lines(8).ToString = "" Then
                    ' The message box must be closed before anything else happens in this handler.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream23.Lines(0).ToString
                MainForm.Label12.Text = RadioStream23.Lines(1).ToString
                MainForm.Label17.Text = RadioStream23.Lines(2).ToString
                MainForm.Label11.Text = RadioStream23.Lines(3).ToString
                MainForm.Label19.Text = RadioStream23.Lines(4).ToString
                MainForm.Label7.Text = RadioStream23.Lines(5).ToString
                MainForm.Label21.Text = RadioStream23.Lines(6).ToString
                ' The labels are set first and Navigate comes last. In this order the station
                ' details appear even if loading the address fails later.
                decoder.WebBrowser1.Navigate(RadioStream23.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 25 reads RadioStream25.msf into RadioStream24.
        If RichTextBox1.Lines(0) = "AutoStartStation == 25" Then
            ' The two path strings differ only in the separator. Both point to RadioStream25.msf
            ' inside the Radio Stations folder.
            If File.Exists("Radio Stations/RadioStream25.msf") = True Then
                Dim RadioStream24 As New RichTextBox
                RadioStream24.Text = File.ReadAllText("Radio Stations\RadioStream25.msf")

                If RadioStream24.Lines.Length < 9 OrElse RadioStream24.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                ' Writing Label2 discards whatever text it held before. No earlier value is saved
                ' anywhere.
                MainForm.Label2.Text = RadioStream24.Lines(0).ToString
                MainForm.Label12.Text = RadioStream24.Lines(1).ToString
                MainForm.Label17.Text = RadioStream24.Lines(2).ToString
                MainForm.Label11.Text = RadioStream24.Lines(3).ToString
                MainForm.Label19.Text = RadioStream24.Lines(4).ToString
                MainForm.Label7.Text = RadioStream24.Lines(5).ToString
                MainForm.Label21.Text = RadioStream24.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream24.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 26 reads RadioStream26.msf into RadioStream25.
        If RichTextBox1.Lines(0) = "AutoStartStation == 26" Then
            If File.Exists("Radio Stations/RadioStream26.msf") = True Then
                Dim RadioStream25 As New RichTextBox
                RadioStream25.Text = File.ReadAllText("Radio Stations\RadioStream26.msf")

                If RadioStream25.Lines.Length < 9 OrElse RadioStream25.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream25.Lines(0).ToString
                MainForm.Label12.Text = RadioStream25.Lines(1).ToString
                MainForm.Label17.Text = RadioStream25.Lines(2).ToString
                MainForm.Label11.Text = RadioStream25.Lines(3).ToString
                MainForm.Label19.Text = RadioStream25.Lines(4).ToString
                MainForm.Label7.Text = RadioStream25.Lines(5).ToString
                MainForm.Label21.Text = RadioStream25.Lines(6).ToString
                ' The ninth line of RadioStream26.msf becomes the address loaded in decoder's
                ' hidden browser.
                decoder.WebBrowser1.Navigate(RadioStream25.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 27 reads RadioStream27.msf into RadioStream26.
        If RichTextBox1.Lines(0) = "AutoStartStation == 27" Then
            If File.Exists("Radio Stations/RadioStream27.msf") = True Then
                ' RadioStream26 is local to this If, and nothing outside the block can reach it.
                Dim RadioStream26 As New RichTextBox
                RadioStream26.Text = File.ReadAllText("Radio Stations\RadioStream27.msf")

                If RadioStream26.Lines.Length < 9 OrElse RadioStream26.Lines(8).ToString = "" Then
                    ' The user sees the same wording for station 27's file as for every other
                    ' station, and the handler waits here until the box is closed.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream26.Lines(0).ToString
                MainForm.Label12.Text = RadioStream26.Lines(1).ToString
                MainForm.Label17.Text = RadioStream26.Lines(2).ToString
                MainForm.Label11.Text = RadioStream26.Lines(3).ToString
                MainForm.Label19.Text = RadioStream26.Lines(4).ToString
                MainForm.Label7.Text = RadioStream26.Lines(5).ToString
                MainForm.Label21.Text = RadioStream26.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream26.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 28 reads RadioStream28.msf into RadioStream27.
        If RichTextBox1.Lines(0) = "AutoStartStation == 28" Then
            ' A False from File.Exists leads only to the empty Else. Station 28 does not start,
            ' and no message tells the user why.
            If File.Exists("Radio Stations/RadioStream28.msf") = True Then
                Dim RadioStream27 As New RichTextBox
                RadioStream27.Text = File.ReadAllText("Radio Stations\RadioStream28.msf")

                If RadioStream27.Lines.Length < 9 OrElse RadioStream27.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream27.Lines(0).ToString
                MainForm.Label12.Text = RadioStream27.Lines(1).ToString
                MainForm.Label17.Text = RadioStream27.Lines(2).ToString
                MainForm.Label11.Text = RadioStream27.Lines(3).ToString
                MainForm.Label19.Text = RadioStream27.Lines(4).ToString
                MainForm.Label7.Text = RadioStream27.Lines(5).ToString
                MainForm.Label21.Text = RadioStream27.Lines(6).ToString
                ' Navigate returns before the stream page has loaded, and the handler finishes
                ' straight after it.
                decoder.WebBrowser1.Navigate(RadioStream27.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 29 reads RadioStream29.msf into RadioStream28.
        If RichTextBox1.Lines(0) = "AutoStartStation == 29" Then
            If File.Exists("Radio Stations/RadioStream29.msf") = True Then
                Dim RadioStream28 As New RichTextBox
                RadioStream28.Text = File.ReadAllText("Radio Stations\RadioStream29.msf")

                ' Length is read before Lines(8). OrElse ensures that a file of fewer than nine
                ' lines never reaches the second test.
                If RadioStream28.Lines.Length < 9 OrElse RadioStream28.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                ' Label2 takes the first line. All seven label lines are copied as they are, blank
                ' or not.
                MainForm.Label2.Text = RadioStream28.Lines(0).ToString
                MainForm.Label12.Text = RadioStream28.Lines(1).ToString
                MainForm.Label17.Text = RadioStream28.Lines(2).ToString
                MainForm.Label11.Text = RadioStream28.Lines(3).ToString
                MainForm.Label19.Text = RadioStream28.Lines(4).ToString
                MainForm.Label7.Text = RadioStream28.Lines(5).ToString
                MainForm.Label21.Text = RadioStream28.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream28.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 30 reads RadioStream30.msf into RadioStream29.
        If RichTextBox1.Lines(0) = "AutoStartStation == 30" Then
            If File.Exists("Radio Stations/RadioStream30.msf") = True Then
                ' Creating a new control on each run means the lines read here never mix with an
                ' earlier file's lines.
                Dim RadioStream29 As New RichTextBox
                RadioStream29.Text = File.ReadAllText("Radio Stations\RadioStream30.msf")

                If RadioStream29.Lines.Length < 9 OrElse RadioStream29.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    ' Only one station block can match a given first line, so ending the handler
                    ' here skips nothing that could have run.
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream29.Lines(0).ToString
                MainForm.Label12.Text = RadioStream29.Lines(1).ToString
                MainForm.Label17.Text = RadioStream29.Lines(2).ToString
                MainForm.Label11.Text = RadioStream29.Lines(3).ToString
                MainForm.Label19.Text = RadioStream29.Lines(4).ToString
                MainForm.Label7.Text = RadioStream29.Lines(5).ToString
                MainForm.Label21.Text = RadioStream29.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream29.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 31 reads RadioStream31.msf into RadioStream30.
        If RichTextBox1.Lines(0) = "AutoStartStation == 31" Then
            ' A path that cannot be checked, for instance through missing folder permission, also
            ' gives False here. It is treated like a missing RadioStream31.msf.
            If File.Exists("Radio Stations/RadioStream31.msf") = True Then
                Dim RadioStream30 As New RichTextBox
                RadioStream30.Text = File.ReadAllText("Radio Stations\RadioStream31.msf")

                If RadioStream30.Lines.Length < 9 OrElse RadioStream30.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream30.Lines(0).ToString
                MainForm.Label12.Text = RadioStream30.Lines(1).ToString
                MainForm.Label17.Text = RadioStream30.Lines(2).ToString
                MainForm.Label11.Text = RadioStream30.Lines(3).ToString
                MainForm.Label19.Text = RadioStream30.Lines(4).ToString
                MainForm.Label7.Text = RadioStream30.Lines(5).ToString
                MainForm.Label21.Text = RadioStream30.Lines(6).ToString
                ' The ninth line is used untrimmed. A space at its start or end is part of the
                ' address passed in.
                decoder.WebBrowser1.Navigate(RadioStream30.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 32 reads RadioStream32.msf into RadioStream31.
        If RichTextBox1.Lines(0) = "AutoStartStation == 32" Then
            If File.Exists("Radio Stations/RadioStream32.msf") = True Then
                Dim RadioStream31 As New RichTextBox
                ' ReadAllText returns the whole file as one string and closes it. No file handle
                ' stays open after this line.
                RadioStream31.Text = File.ReadAllText("Radio Stations\RadioStream32.msf")

                ' The ninth line must not be exactly empty. A tab or spaces count as text and
                ' pass.
                If RadioStream31.Lines.Length < 9 OrElse RadioStream31.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream31.Lines(0).ToString
                MainForm.Label12.Text = RadioStream31.Lines(1).ToString
                MainForm.Label17.Text = RadioStream31.Lines(2).ToString
                MainForm.Label11.Text = RadioStream31.Lines(3).ToString
                MainForm.Label19.Text = RadioStream31.Lines(4).ToString
                MainForm.Label7.Text = RadioStream31.Lines(5).ToString
                MainForm.Label21.Text = RadioStream31.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream31.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 33 reads RadioStream33.msf into RadioStream32.
        If RichTextBox1.Lines(0) = "AutoStartStation == 33" Then
            If File.Exists("Radio Stations/RadioStream33.msf") = True Then
                Dim RadioStream32 As New RichTextBox
                RadioStream32.Text = File.ReadAllText("Radio Stations\RadioStream33.msf")

                If RadioStream32.Lines.Length < 9 OrElse RadioStream32.Lines(8).ToString = "" Then
                    ' The message waits for the user. Until it is closed, the handler is paused at
                    ' this line.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream32.Lines(0).ToString
                MainForm.Label12.Text = RadioStream32.Lines(1).ToString
                MainForm.Label17.Text = RadioStream32.Lines(2).ToString
                MainForm.Label11.Text = RadioStream32.Lines(3).ToString
                MainForm.Label19.Text = RadioStream32.Lines(4).ToString
                MainForm.Label7.Text = RadioStream32.Lines(5).ToString
                ' Label21 is the last label set. The next step is the navigation.
                MainForm.Label21.Text = RadioStream32.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream32.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 34 reads RadioStream34.msf into RadioStream33.
        If RichTextBox1.Lines(0) = "AutoStartStation == 34" Then
            ' The folder name "Radio Stations" appears twice in this block, once with each kind of
            ' separator. It must be kept the same in both.
            If File.Exists("Radio Stations/RadioStream34.msf") = True Then
                Dim RadioStream33 As New RichTextBox
                RadioStream33.Text = File.ReadAllText("Radio Stations\RadioStream34.msf")

                If RadioStream33.Lines.Length < 9 OrElse RadioStream33.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                ' No test guards the label lines. A first line that is empty in RadioStream34.msf
                ' clears Label2.
                MainForm.Label2.Text = RadioStream33.Lines(0).ToString
                MainForm.Label12.Text = RadioStream33.Lines(1).ToString
                MainForm.Label17.Text = RadioStream33.Lines(2).ToString
                MainForm.Label11.Text = RadioStream33.Lines(3).ToString
                MainForm.Label19.Text = RadioStream33.Lines(4).ToString
                MainForm.Label7.Text = RadioStream33.Lines(5).ToString
                MainForm.Label21.Text = RadioStream33.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream33.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 35 reads RadioStream35.msf into RadioStream34.
        If RichTextBox1.Lines(0) = "AutoStartStation == 35" Then
            If File.Exists("Radio Stations/RadioStream35.msf") = True Then
                ' RadioStream34 is created before the file is known to be valid. If the file is
                ' refused, the control is simply left behind when the handler exits.
                Dim RadioStream34 As New RichTextBox
                RadioStream34.Text = File.ReadAllText("Radio Stations\RadioStream35.msf")

                If RadioStream34.Lines.Length < 9 OrElse RadioStream34.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    ' Exit Sub after the message keeps MainForm's labels and decoder's page as
                    ' they were before this click.
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream34.Lines(0).ToString
                MainForm.Label12.Text = RadioStream34.Lines(1).ToString
                MainForm.Label17.Text = RadioStream34.Lines(2).ToString
                MainForm.Label11.Text = RadioStream34.Lines(3).ToString
                MainForm.Label19.Text = RadioStream34.Lines(4).ToString
                MainForm.Label7.Text = RadioStream34.Lines(5).ToString
                MainForm.Label21.Text = RadioStream34.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream34.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 36 reads RadioStream36.msf into RadioStream35.
        If RichTextBox1.Lines(0) = "AutoStartStation == 36" Then
            If File.Exists("Radio Stations/RadioStream36.msf") = True Then
                Dim RadioStream35 As New RichTextBox
                RadioStream35.Text = File.ReadAllText("Radio Stations\RadioStream36.msf")

                ' With a two-line file Length is 2. OrElse ends the test at the length check, and
                ' Lines(8), which does not exist, is never read.
                If RadioStream35.Lines.Length < 9 OrElse RadioStream35.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream35.Lines(0).ToString
                MainForm.Label12.Text = RadioStream35.Lines(1).ToString
                MainForm.Label17.Text = RadioStream35.Lines(2).ToString
                MainForm.Label11.Text = RadioStream35.Lines(3).ToString
                MainForm.Label19.Text = RadioStream35.Lines(4).ToString
                MainForm.Label7.Text = RadioStream35.Lines(5).ToString
                MainForm.Label21.Text = RadioStream35.Lines(6).ToString
                ' The ninth line is read only here, after the labels. No other step uses it.
                decoder.WebBrowser1.Navigate(RadioStream35.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 37 reads RadioStream37.msf into RadioStream36.
        If RichTextBox1.Lines(0) = "AutoStartStation == 37" Then
            ' When RadioStream37.msf is absent, this block does nothing at all. The comparisons
            ' for stations 38 to 138 then run and fail.
            If File.Exists("Radio Stations/RadioStream37.msf") = True Then
                Dim RadioStream36 As New RichTextBox
                RadioStream36.Text = File.ReadAllText("Radio Stations\RadioStream37.msf")

                If RadioStream36.Lines.Length < 9 OrElse RadioStream36.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream36.Lines(0).ToString
                MainForm.Label12.Text = RadioStream36.Lines(1).ToString
                MainForm.Label17.Text = RadioStream36.Lines(2).ToString
                MainForm.Label11.Text = RadioStream36.Lines(3).ToString
                MainForm.Label19.Text = RadioStream36.Lines(4).ToString
                ' Label7 is filled from index 5, right after Label19 from index 4. Going by the
                ' label numbers would give the wrong file lines.
                MainForm.Label7.Text = RadioStream36.Lines(5).ToString
                MainForm.Label21.Text = RadioStream36.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream36.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 38 reads RadioStream38.msf into RadioStream37.
        If RichTextBox1.Lines(0) = "AutoStartStation == 38" Then
            If File.Exists("Radio Stations/RadioStream38.msf") = True Then
                Dim RadioStream37 As New RichTextBox
                ' Text is replaced in full by the file's contents, so the control holds exactly
                ' the file and nothing else.
                RadioStream37.Text = File.ReadAllText("Radio Stations\RadioStream38.msf")

                ' A ninth line containing text of any kind passes. The test does not look at what
                ' that text says.
                If RadioStream37.Lines.Length < 9 OrElse RadioStream37.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream37.Lines(0).ToString
                MainForm.Label12.Text = RadioStream37.Lines(1).ToString
                MainForm.Label17.Text = RadioStream37.Lines(2).ToString
                MainForm.Label11.Text = RadioStream37.Lines(3).ToString
                MainForm.Label19.Text = RadioStream37.Lines(4).ToString
                MainForm.Label7.Text = RadioStream37.Lines(5).ToString
                MainForm.Label21.Text = RadioStream37.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream37.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 39 reads RadioStream39.msf into RadioStream38.
        If RichTextBox1.Lines(0) = "AutoStartStation == 39" Then
            If File.Exists("Radio Stations/RadioStream39.msf") = True Then
                Dim RadioStream38 As New RichTextBox
                RadioStream38.Text = File.ReadAllText("Radio Stations\RadioStream39.msf")

                If RadioStream38.Lines.Length < 9 OrElse RadioStream38.Lines(8).ToString = "" Then
                    ' The message for station 39 appears only when RadioStream39.msf exists but is
                    ' too short or has an empty ninth line.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream38.Lines(0).ToString
                MainForm.Label12.Text = RadioStream38.Lines(1).ToString
                MainForm.Label17.Text = RadioStream38.Lines(2).ToString
                MainForm.Label11.Text = RadioStream38.Lines(3).ToString
                MainForm.Label19.Text = RadioStream38.Lines(4).ToString
                MainForm.Label7.Text = RadioStream38.Lines(5).ToString
                MainForm.Label21.Text = RadioStream38.Lines(6).ToString
                ' Navigate hands the ninth line to the hidden browser and returns. Loading goes on
                ' after this handler ends.
                decoder.WebBrowser1.Navigate(RadioStream38.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 40 reads RadioStream40.msf into RadioStream39.
        If RichTextBox1.Lines(0) = "AutoStartStation == 40" Then
            ' The path has a forward slash here and a backslash in the read below. Both resolve to
            ' the same RadioStream40.msf on Windows.
            If File.Exists("Radio Stations/RadioStream40.msf") = True Then
                Dim RadioStream39 As New RichTextBox
                RadioStream39.Text = File.ReadAllText("Radio Stations\RadioStream40.msf")

                If RadioStream39.Lines.Length < 9 OrElse RadioStream39.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                ' Label2 is written first. No assignment reads another label, so the seven could
                ' run in any order.
                MainForm.Label2.Text = RadioStream39.Lines(0).ToString
                MainForm.Label12.Text = RadioStream39.Lines(1).ToString
                MainForm.Label17.Text = RadioStream39.Lines(2).ToString
                MainForm.Label11.Text = RadioStream39.Lines(3).ToString
                MainForm.Label19.Text = RadioStream39.Lines(4).ToString
                MainForm.Label7.Text = RadioStream39.Lines(5).ToString
                MainForm.Label21.Text = RadioStream39.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream39.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 41 reads RadioStream41.msf into RadioStream40.
        If RichTextBox1.Lines(0) = "AutoStartStation == 41" Then
            If File.Exists("Radio Stations/RadioStream41.msf") = True Then
                ' Each station block has its own local control, so RadioStream40 here never holds
                ' another station's file.
                Dim RadioStream40 As New RichTextBox
                RadioStream40.Text = File.ReadAllText("Radio Stations\RadioStream41.msf")

                ' For example, a file of exactly nine lines whose ninth line is "x" passes, and
                ' "x" becomes the address.
                If RadioStream40.Lines.Length < 9 OrElse RadioStream40.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream40.Lines(0).ToString
                MainForm.Label12.Text = RadioStream40.Lines(1).ToString
                MainForm.Label17.Text = RadioStream40.Lines(2).ToString
                MainForm.Label11.Text = RadioStream40.Lines(3).ToString
                MainForm.Label19.Text = RadioStream40.Lines(4).ToString
                MainForm.Label7.Text = RadioStream40.Lines(5).ToString
                MainForm.Label21.Text = RadioStream40.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream40.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 42 reads RadioStream42.msf into RadioStream41.
        If RichTextBox1.Lines(0) = "AutoStartStation == 42" Then
            If File.Exists("Radio Stations/RadioStream42.msf") = True Then
                Dim RadioStream41 As New RichTextBox
                RadioStream41.Text = File.ReadAllText("Radio Stations\RadioStream42.msf")

                If RadioStream41.Lines.Length < 9 OrElse RadioStream41.Lines(8).ToString = "" Then
                    ' The wording is the same in every block, so the user cannot tell from it that
                    ' RadioStream42.msf was the file refused.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream41.Lines(0).ToString
                MainForm.Label12.Text = RadioStream41.Lines(1).ToString
                MainForm.Label17.Text = RadioStream41.Lines(2).ToString
                MainForm.Label11.Text = RadioStream41.Lines(3).ToString
                MainForm.Label19.Text = RadioStream41.Lines(4).ToString
                MainForm.Label7.Text = RadioStream41.Lines(5).ToString
                MainForm.Label21.Text = RadioStream41.Lines(6).ToString
                ' Navigate runs only after the nine-line check has passed, so the address it gets
                ' is never empty.
                decoder.WebBrowser1.Navigate(RadioStream41.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 43 reads RadioStream43.msf into RadioStream42.
        If RichTextBox1.Lines(0) = "AutoStartStation == 43" Then
            ' A missing file produces no message, unlike a refused one. Station 43 simply stays
            ' off.
            If File.Exists("Radio Stations/RadioStream43.msf") = True Then
                Dim RadioStream42 As New RichTextBox
                RadioStream42.Text = File.ReadAllText("Radio Stations\RadioStream43.msf")

                If RadioStream42.Lines.Length < 9 OrElse RadioStream42.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream42.Lines(0).ToString
                ' Label12 takes the second line of the file. It is replaced even when that line is
                ' empty.
                MainForm.Label12.Text = RadioStream42.Lines(1).ToString
                MainForm.Label17.Text = RadioStream42.Lines(2).ToString
                MainForm.Label11.Text = RadioStream42.Lines(3).ToString
                MainForm.Label19.Text = RadioStream42.Lines(4).ToString
                MainForm.Label7.Text = RadioStream42.Lines(5).ToString
                MainForm.Label21.Text = RadioStream42.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream42.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 44 reads RadioStream44.msf into RadioStream43.
        If RichTextBox1.Lines(0) = "AutoStartStation == 44" Then
            If File.Exists("Radio Stations/RadioStream44.msf") = True Then
                Dim RadioStream43 As New RichTextBox
                ' ReadAllText reads as UTF-8 unless a byte order mark at the start of
                ' RadioStream44.msf names another encoding.
                RadioStream43.Text = File.ReadAllText("Radio Stations\RadioStream44.msf")

                ' A Length below 9 or an empty Lines(8) refuses the file, and either part alone is
                ' enough.
                If RadioStream43.Lines.Length < 9 OrElse RadioStream43.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream43.Lines(0).ToString
                MainForm.Label12.Text = RadioStream43.Lines(1).ToString
                MainForm.Label17.Text = RadioStream43.Lines(2).ToString
                MainForm.Label11.Text = RadioStream43.Lines(3).ToString
                MainForm.Label19.Text = RadioStream43.Lines(4).ToString
                MainForm.Label7.Text = RadioStream43.Lines(5).ToString
                MainForm.Label21.Text = RadioStream43.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream43.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 45 reads RadioStream45.msf into RadioStream44.
        If RichTextBox1.Lines(0) = "AutoStartStation == 45" Then
            If File.Exists("Radio Stations/RadioStream45.msf") = True Then
                ' The control is local to this If and exists only for this one run of the block.
                Dim RadioStream44 As New RichTextBox
                RadioStream44.Text = File.ReadAllText("Radio Stations\RadioStream45.msf")

                If RadioStream44.Lines.Length < 9 OrElse RadioStream44.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream44.Lines(0).ToString
                MainForm.Label12.Text = RadioStream44.Lines(1).ToString
                MainForm.Label17.Text = RadioStream44.Lines(2).ToString
                MainForm.Label11.Text = RadioStream44.Lines(3).ToString
                MainForm.Label19.Text = RadioStream44.Lines(4).ToString
                MainForm.Label7.Text = RadioStream44.Lines(5).ToString
                MainForm.Label21.Text = RadioStream44.Lines(6).ToString
                ' The ninth line becomes the address without trimming or any other change.
                decoder.WebBrowser1.Navigate(RadioStream44.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 46 reads RadioStream46.msf into RadioStream45.
        If RichTextBox1.Lines(0) = "AutoStartStation == 46" Then
            ' File.Exists checks only that the file is there. Whether its content is usable is
            ' decided by the line test after the read.
            If File.Exists("Radio Stations/RadioStream46.msf") = True Then
                Dim RadioStream45 As New RichTextBox
                RadioStream45.Text = File.ReadAllText("Radio Stations\RadioStream46.msf")

                If RadioStream45.Lines.Length < 9 OrElse RadioStream45.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    ' Leaving here loses nothing else, since no other block can equal
                    ' "AutoStartStation == 46".
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream45.Lines(0).ToString
                MainForm.Label12.Text = RadioStream45.Lines(1).ToString
                MainForm.Label17.Text = RadioStream45.Lines(2).ToString
                MainForm.Label11.Text = RadioStream45.Lines(3).ToString
                MainForm.Label19.Text = RadioStream45.Lines(4).ToString
                MainForm.Label7.Text = RadioStream45.Lines(5).ToString
                MainForm.Label21.Text = RadioStream45.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream45.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 47 reads RadioStream47.msf into RadioStream46.
        If RichTextBox1.Lines(0) = "AutoStartStation == 47" Then
            If File.Exists("Radio Stations/RadioStream47.msf") = True Then
                Dim RadioStream46 As New RichTextBox
                RadioStream46.Text = File.ReadAllText("Radio Stations\RadioStream47.msf")

                ' A file of 47 lines passes when its ninth line is not empty. Everything after
                ' index 8 is ignored.
                If RadioStream46.Lines.Length < 9 OrElse RadioStream46.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream46.Lines(0).ToString
                MainForm.Label12.Text = RadioStream46.Lines(1).ToString
                MainForm.Label17.Text = RadioStream46.Lines(2).ToString
                MainForm.Label11.Text = RadioStream46.Lines(3).ToString
                MainForm.Label19.Text = RadioStream46.Lines(4).ToString
                MainForm.Label7.Text = RadioStream46.Lines(5).ToString
                ' Label21, filled from index 6, is the last of the seven label writes.
                MainForm.Label21.Text = RadioStream46.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream46.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 48 reads RadioStream48.msf into RadioStream47.
        If RichTextBox1.Lines(0) = "AutoStartStation == 48" Then
            If File.Exists("Radio Stations/RadioStream48.msf") = True Then
                Dim RadioStream47 As New RichTextBox
                ' The whole file is read here on each matching click, so a file changed between
                ' clicks is read fresh each time.
                RadioStream47.Text = File.ReadAllText("Radio Stations\RadioStream48.msf")

                If RadioStream47.Lines.Length < 9 OrElse RadioStream47.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream47.Lines(0).ToString
                MainForm.Label12.Text = RadioStream47.Lines(1).ToString
                MainForm.Label17.Text = RadioStream47.Lines(2).ToString
                MainForm.Label11.Text = RadioStream47.Lines(3).ToString
                MainForm.Label19.Text = RadioStream47.Lines(4).ToString
                MainForm.Label7.Text = RadioStream47.Lines(5).ToString
                MainForm.Label21.Text = RadioStream47.Lines(6).ToString
                ' The load in decoder's browser starts here. MainForm's labels were set just
                ' before it.
                decoder.WebBrowser1.Navigate(RadioStream47.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 49 reads RadioStream49.msf into RadioStream48.
        If RichTextBox1.Lines(0) = "AutoStartStation == 49" Then
            ' The relative path is resolved when the call runs. If the current directory was
            ' changed earlier, a different file is found.
            If File.Exists("Radio Stations/RadioStream49.msf") = True Then
                Dim RadioStream48 As New RichTextBox
                RadioStream48.Text = File.ReadAllText("Radio Stations\RadioStream49.msf")

                If RadioStream48.Lines.Length < 9 OrElse RadioStream48.Lines(8).ToString = "" Then
                    ' The message box holds the handler until it is closed, and the Exit Sub then
                    ' follows.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream48.Lines(0).ToString
                MainForm.Label12.Text = RadioStream48.Lines(1).ToString
                MainForm.Label17.Text = RadioStream48.Lines(2).ToString
                MainForm.Label11.Text = RadioStream48.Lines(3).ToString
                MainForm.Label19.Text = RadioStream48.Lines(4).ToString
                MainForm.Label7.Text = RadioStream48.Lines(5).ToString
                MainForm.Label21.Text = RadioStream48.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream48.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 50 reads RadioStream50.msf into RadioStream49.
        If RichTextBox1.Lines(0) = "AutoStartStation == 50" Then
            If File.Exists("Radio Stations/RadioStream50.msf") = True Then
                Dim RadioStream49 As New RichTextBox
                RadioStream49.Text = File.ReadAllText("Radio Stations\RadioStream50.msf")

                ' With Length 4 the first test is true, the message appears, and the empty-line
                ' test never runs.
                If RadioStream49.Lines.Length < 9 OrElse RadioStream49.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream49.Lines(0).ToString
                MainForm.Label12.Text = RadioStream49.Lines(1).ToString
                MainForm.Label17.Text = RadioStream49.Lines(2).ToString
                MainForm.Label11.Text = RadioStream49.Lines(3).ToString
                MainForm.Label19.Text = RadioStream49.Lines(4).ToString
                MainForm.Label7.Text = RadioStream49.Lines(5).ToString
                MainForm.Label21.Text = RadioStream49.Lines(6).ToString
                ' Navigate gets the ninth line only after both tests above have passed.
                decoder.WebBrowser1.Navigate(RadioStream49.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 51 reads RadioStream51.msf into RadioStream50.
        If RichTextBox1.Lines(0) = "AutoStartStation == 51" Then
            If File.Exists("Radio Stations/RadioStream51.msf") = True Then
                ' The RichTextBox here is never shown. It only splits the file into lines.
                Dim RadioStream50 As New RichTextBox
                RadioStream50.Text = File.ReadAllText("Radio Stations\RadioStream51.msf")

                If RadioStream50.Lines.Length < 9 OrElse RadioStream50.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                ' Writing Label2 replaces whatever a previous click or the form's own setup had
                ' put there.
                MainForm.Label2.Text = RadioStream50.Lines(0).ToString
                MainForm.Label12.Text = RadioStream50.Lines(1).ToString
                MainForm.Label17.Text = RadioStream50.Lines(2).ToString
                MainForm.Label11.Text = RadioStream50.Lines(3).ToString
                MainForm.Label19.Text = RadioStream50.Lines(4).ToString
                MainForm.Label7.Text = RadioStream50.Lines(5).ToString
                MainForm.Label21.Text = RadioStream50.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream50.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 52 reads RadioStream52.msf into RadioStream51.
        If RichTextBox1.Lines(0) = "AutoStartStation == 52" Then
            ' Both path strings must stay in step. If a file name changes in only one of them, the
            ' existence test and the read look at different names.
            If File.Exists("Radio Stations/RadioStream52.msf") = True Then
                Dim RadioStream51 As New RichTextBox
                RadioStream51.Text = File.ReadAllText("Radio Stations\RadioStream52.msf")

                If RadioStream51.Lines.Length < 9 OrElse RadioStream51.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    ' After the message, nothing further happens for this click.
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream51.Lines(0).ToString
                MainForm.Label12.Text = RadioStream51.Lines(1).ToString
                MainForm.Label17.Text = RadioStream51.Lines(2).ToString
                MainForm.Label11.Text = RadioStream51.Lines(3).ToString
                MainForm.Label19.Text = RadioStream51.Lines(4).ToString
                MainForm.Label7.Text = RadioStream51.Lines(5).ToString
                MainForm.Label21.Text = RadioStream51.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream51.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 53 reads RadioStream53.msf into RadioStream52.
        If RichTextBox1.Lines(0) = "AutoStartStation == 53" Then
            If File.Exists("Radio Stations/RadioStream53.msf") = True Then
                Dim RadioStream52 As New RichTextBox
                RadioStream52.Text = File.ReadAllText("Radio Stations\RadioStream53.msf")

                ' The ninth line must hold at least one character. The empty string is the only
                ' value refused.
                If RadioStream52.Lines.Length < 9 OrElse RadioStream52.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream52.Lines(0).ToString
                MainForm.Label12.Text = RadioStream52.Lines(1).ToString
                MainForm.Label17.Text = RadioStream52.Lines(2).ToString
                MainForm.Label11.Text = RadioStream52.Lines(3).ToString
                MainForm.Label19.Text = RadioStream52.Lines(4).ToString
                MainForm.Label7.Text = RadioStream52.Lines(5).ToString
                ' The seventh line ends up in Label21. Lines one to seven of the file go to seven
                ' different labels.
                MainForm.Label21.Text = RadioStream52.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream52.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 54 reads RadioStream54.msf into RadioStream53.
        If RichTextBox1.Lines(0) = "AutoStartStation == 54" Then
            If File.Exists("Radio Stations/RadioStream54.msf") = True Then
                Dim RadioStream53 As New RichTextBox
                ' Setting Text replaces the control's content with the file in one step.
                RadioStream53.Text = File.ReadAllText("Radio Stations\RadioStream54.msf")

                If RadioStream53.Lines.Length < 9 OrElse RadioStream53.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream53.Lines(0).ToString
                MainForm.Label12.Text = RadioStream53.Lines(1).ToString
                MainForm.Label17.Text = RadioStream53.Lines(2).ToString
                MainForm.Label11.Text = RadioStream53.Lines(3).ToString
                MainForm.Label19.Text = RadioStream53.Lines(4).ToString
                MainForm.Label7.Text = RadioStream53.Lines(5).ToString
                MainForm.Label21.Text = RadioStream53.Lines(6).ToString
                ' The address is loaded in the decoder window prepared during preloading, and the
                ' call does not wait for the load.
                decoder.WebBrowser1.Navigate(RadioStream53.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 55 reads RadioStream55.msf into RadioStream54.
        If RichTextBox1.Lines(0) = "AutoStartStation == 55" Then
            ' If RadioStream55.msf is not found, nothing on screen changes and no message appears.
            If File.Exists("Radio Stations/RadioStream55.msf") = True Then
                Dim RadioStream54 As New RichTextBox
                RadioStream54.Text = File.ReadAllText("Radio Stations\RadioStream55.msf")

                If RadioStream54.Lines.Length < 9 OrElse RadioStream54.Lines(8).ToString = "" Then
                    ' This is the same modal message as in all blocks. Closing it leads straight
                    ' to the exit below.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream54.Lines(0).ToString
                MainForm.Label12.Text = RadioStream54.Lines(1).ToString
                MainForm.Label17.Text = RadioStream54.Lines(2).ToString
                MainForm.Label11.Text = RadioStream54.Lines(3).ToString
                MainForm.Label19.Text = RadioStream54.Lines(4).ToString
                MainForm.Label7.Text = RadioStream54.Lines(5).ToString
                MainForm.Label21.Text = RadioStream54.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream54.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 56 reads RadioStream56.msf into RadioStream55.
        If RichTextBox1.Lines(0) = "AutoStartStation == 56" Then
            If File.Exists("Radio Stations/RadioStream56.msf") = True Then
                ' A new control per run keeps each click's data separate.
                Dim RadioStream55 As New RichTextBox
                RadioStream55.Text = File.ReadAllText("Radio Stations\RadioStream56.msf")

                ' For example, a ten-line file whose ninth line is empty and whose tenth holds an
                ' address is refused, because only index 8 is read.
                If RadioStream55.Lines.Length < 9 OrElse RadioStream55.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream55.Lines(0).ToString
                MainForm.Label12.Text = RadioStream55.Lines(1).ToString
                MainForm.Label17.Text = RadioStream55.Lines(2).ToString
                MainForm.Label11.Text = RadioStream55.Lines(3).ToString
                MainForm.Label19.Text = RadioStream55.Lines(4).ToString
                MainForm.Label7.Text = RadioStream55.Lines(5).ToString
                MainForm.Label21.Text = RadioStream55.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream55.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 57 reads RadioStream57.msf into RadioStream56.
        If RichTextBox1.Lines(0) = "AutoStartStation == 57" Then
            If File.Exists("Radio Stations/RadioStream57.msf") = True Then
                Dim RadioStream56 As New RichTextBox
                RadioStream56.Text = File.ReadAllText("Radio Stations\RadioStream57.msf")

                If RadioStream56.Lines.Length < 9 OrElse RadioStream56.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    ' Ending here leaves decoder's browser as it was before this click.
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream56.Lines(0).ToString
                MainForm.Label12.Text = RadioStream56.Lines(1).ToString
                MainForm.Label17.Text = RadioStream56.Lines(2).ToString
                MainForm.Label11.Text = RadioStream56.Lines(3).ToString
                MainForm.Label19.Text = RadioStream56.Lines(4).ToString
                MainForm.Label7.Text = RadioStream56.Lines(5).ToString
                MainForm.Label21.Text = RadioStream56.Lines(6).ToString
                ' The ninth line goes to decoder as the address, unchanged.
                decoder.WebBrowser1.Navigate(RadioStream56.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 58 reads RadioStream58.msf into RadioStream57.
        If RichTextBox1.Lines(0) = "AutoStartStation == 58" Then
            ' A False here, whether the file is missing or cannot be checked, just skips to the
            ' end of the block.
            If File.Exists("Radio Stations/RadioStream58.msf") = True Then
                Dim RadioStream57 As New RichTextBox
                RadioStream57.Text = File.ReadAllText("Radio Stations\RadioStream58.msf")

                If RadioStream57.Lines.Length < 9 OrElse RadioStream57.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                ' Label2 receives the first line of RadioStream58.msf, and an empty first line
                ' blanks it.
                MainForm.Label2.Text = RadioStream57.Lines(0).ToString
                MainForm.Label12.Text = RadioStream57.Lines(1).ToString
                MainForm.Label17.Text = RadioStream57.Lines(2).ToString
                MainForm.Label11.Text = RadioStream57.Lines(3).ToString
                MainForm.Label19.Text = RadioStream57.Lines(4).ToString
                MainForm.Label7.Text = RadioStream57.Lines(5).ToString
                MainForm.Label21.Text = RadioStream57.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream57.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 59 reads RadioStream59.msf into RadioStream58.
        If RichTextBox1.Lines(0) = "AutoStartStation == 59" Then
            If File.Exists("Radio Stations/RadioStream59.msf") = True Then
                Dim RadioStream58 As New RichTextBox
                ' The whole of RadioStream59.msf is read, even though at most nine of its lines
                ' are used.
                RadioStream58.Text = File.ReadAllText("Radio Stations\RadioStream59.msf")

                ' A file with fewer than nine lines shows the message without any label being
                ' touched.
                If RadioStream58.Lines.Length < 9 OrElse RadioStream58.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream58.Lines(0).ToString
                MainForm.Label12.Text = RadioStream58.Lines(1).ToString
                MainForm.Label17.Text = RadioStream58.Lines(2).ToString
                MainForm.Label11.Text = RadioStream58.Lines(3).ToString
                MainForm.Label19.Text = RadioStream58.Lines(4).ToString
                MainForm.Label7.Text = RadioStream58.Lines(5).ToString
                MainForm.Label21.Text = RadioStream58.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream58.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 60 reads RadioStream60.msf into RadioStream59.
        If RichTextBox1.Lines(0) = "AutoStartStation == 60" Then
            If File.Exists("Radio Stations/RadioStream60.msf") = True Then
                Dim RadioStream59 As New RichTextBox
                RadioStream59.Text = File.ReadAllText("Radio Stations\RadioStream60.msf")

                If RadioStream59.Lines.Length < 9 OrElse RadioStream59.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    ' The handler ends here, and the labels still show whatever they showed
                    ' before.
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream59.Lines(0).ToString
                MainForm.Label12.Text = RadioStream59.Lines(1).ToString
                MainForm.Label17.Text = RadioStream59.Lines(2).ToString
                MainForm.Label11.Text = RadioStream59.Lines(3).ToString
                MainForm.Label19.Text = RadioStream59.Lines(4).ToString
                MainForm.Label7.Text = RadioStream59.Lines(5).ToString
                MainForm.Label21.Text = RadioStream59.Lines(6).ToString
                ' Navigate runs last. Until this line, the hidden browser is untouched by this
                ' click.
                decoder.WebBrowser1.Navigate(RadioStream59.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 61 reads RadioStream61.msf into RadioStream60.
        If RichTextBox1.Lines(0) = "AutoStartStation == 61" Then
            ' Only this exact file name is checked for station 61, and no other file is tried.
            If File.Exists("Radio Stations/RadioStream61.msf") = True Then
                Dim RadioStream60 As New RichTextBox
                RadioStream60.Text = File.ReadAllText("Radio Stations\RadioStream61.msf")

                If RadioStream60.Lines.Length < 9 OrElse RadioStream60.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                ' Label2 gets index 0. Like the other six labels, it is overwritten on every
                ' autostart that passes the check.
                MainForm.Label2.Text = RadioStream60.Lines(0).ToString
                MainForm.Label12.Text = RadioStream60.Lines(1).ToString
                MainForm.Label17.Text = RadioStream60.Lines(2).ToString
                MainForm.Label11.Text = RadioStream60.Lines(3).ToString
                MainForm.Label19.Text = RadioStream60.Lines(4).ToString
                MainForm.Label7.Text = RadioStream60.Lines(5).ToString
                MainForm.Label21.Text = RadioStream60.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream60.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 62 reads RadioStream62.msf into RadioStream61.
        If RichTextBox1.Lines(0) = "AutoStartStation == 62" Then
            If File.Exists("Radio Stations/RadioStream62.msf") = True Then
                ' The control is created here and used only within this block.
                Dim RadioStream61 As New RichTextBox
                RadioStream61.Text = File.ReadAllText("Radio Stations\RadioStream62.msf")

                ' The ninth line is tested only for emptiness. Its content is not checked to be an
                ' address.
                If RadioStream61.Lines.Length < 9 OrElse RadioStream61.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream61.Lines(0).ToString
                MainForm.Label12.Text = RadioStream61.Lines(1).ToString
                MainForm.Label17.Text = RadioStream61.Lines(2).ToString
                MainForm.Label11.Text = RadioStream61.Lines(3).ToString
                MainForm.Label19.Text = RadioStream61.Lines(4).ToString
                MainForm.Label7.Text = RadioStream61.Lines(5).ToString
                MainForm.Label21.Text = RadioStream61.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream61.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 63 reads RadioStream63.msf into RadioStream62.
        If RichTextBox1.Lines(0) = "AutoStartStation == 63" Then
            If File.Exists("Radio Stations/RadioStream63.msf") = True Then
                Dim RadioStream62 As New RichTextBox
                RadioStream62.Text = File.ReadAllText("Radio Stations\RadioStream63.msf")

                If RadioStream62.Lines.Length < 9 OrElse RadioStream62.Lines(8).ToString = "" Then
                    ' The message is the only sign to the user that RadioStream63.msf was refused.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream62.Lines(0).ToString
                MainForm.Label12.Text = RadioStream62.Lines(1).ToString
                MainForm.Label17.Text = RadioStream62.Lines(2).ToString
                MainForm.Label11.Text = RadioStream62.Lines(3).ToString
                MainForm.Label19.Text = RadioStream62.Lines(4).ToString
                MainForm.Label7.Text = RadioStream62.Lines(5).ToString
                MainForm.Label21.Text = RadioStream62.Lines(6).ToString
                ' The call only starts the load, and this handler ends right after it.
                decoder.WebBrowser1.Navigate(RadioStream62.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 64 reads RadioStream64.msf into RadioStream63.
        If RichTextBox1.Lines(0) = "AutoStartStation == 64" Then
            ' The test uses a forward slash and the read uses a backslash, both for the same
            ' RadioStream64.msf.
            If File.Exists("Radio Stations/RadioStream64.msf") = True Then
                Dim RadioStream63 As New RichTextBox
                RadioStream63.Text = File.ReadAllText("Radio Stations\RadioStream64.msf")

                If RadioStream63.Lines.Length < 9 OrElse RadioStream63.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream63.Lines(0).ToString
                MainForm.Label12.Text = RadioStream63.Lines(1).ToString
                MainForm.Label17.Text = RadioStream63.Lines(2).ToString
                MainForm.Label11.Text = RadioStream63.Lines(3).ToString
                MainForm.Label19.Text = RadioStream63.Lines(4).ToString
                ' Label7 takes the sixth line of the file, index 5.
                MainForm.Label7.Text = RadioStream63.Lines(5).ToString
                MainForm.Label21.Text = RadioStream63.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream63.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 65 reads RadioStream65.msf into RadioStream64.
        If RichTextBox1.Lines(0) = "AutoStartStation == 65" Then
            If File.Exists("Radio Stations/RadioStream65.msf") = True Then
                Dim RadioStream64 As New RichTextBox
                ' The file is read in full on every click that reaches this block.
                RadioStream64.Text = File.ReadAllText("Radio Stations\RadioStream65.msf")

                ' With Length 8 the file is one line short and is refused.
                If RadioStream64.Lines.Length < 9 OrElse RadioStream64.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream64.Lines(0).ToString
                MainForm.Label12.Text = RadioStream64.Lines(1).ToString
                MainForm.Label17.Text = RadioStream64.Lines(2).ToString
                MainForm.Label11.Text = RadioStream64.Lines(3).ToString
                MainForm.Label19.Text = RadioStream64.Lines(4).ToString
                MainForm.Label7.Text = RadioStream64.Lines(5).ToString
                MainForm.Label21.Text = RadioStream64.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream64.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 66 reads RadioStream66.msf into RadioStream65.
        If RichTextBox1.Lines(0) = "AutoStartStation == 66" Then
            If File.Exists("Radio Stations/RadioStream66.msf") = True Then
                Dim RadioStream65 As New RichTextBox
                RadioStream65.Text = File.ReadAllText("Radio Stations\RadioStream66.msf")

                If RadioStream65.Lines.Length < 9 OrElse RadioStream65.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    ' Exiting here keeps every label as it was before the click.
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream65.Lines(0).ToString
                MainForm.Label12.Text = RadioStream65.Lines(1).ToString
                MainForm.Label17.Text = RadioStream65.Lines(2).ToString
                MainForm.Label11.Text = RadioStream65.Lines(3).ToString
                MainForm.Label19.Text = RadioStream65.Lines(4).ToString
                MainForm.Label7.Text = RadioStream65.Lines(5).ToString
                MainForm.Label21.Text = RadioStream65.Lines(6).ToString
                ' The address is not trimmed before it reaches Navigate.
                decoder.WebBrowser1.Navigate(RadioStream65.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 67 reads RadioStream67.msf into RadioStream66.
        If RichTextBox1.Lines(0) = "AutoStartStation == 67" Then
            ' False covers both a missing file and a path that cannot be checked, and both end the
            ' block silently.
            If File.Exists("Radio Stations/RadioStream67.msf") = True Then
                Dim RadioStream66 As New RichTextBox
                RadioStream66.Text = File.ReadAllText("Radio Stations\RadioStream67.msf")

                If RadioStream66.Lines.Length < 9 OrElse RadioStream66.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                ' The first line of the file becomes Label2's text.
                MainForm.Label2.Text = RadioStream66.Lines(0).ToString
                MainForm.Label12.Text = RadioStream66.Lines(1).ToString
                MainForm.Label17.Text = RadioStream66.Lines(2).ToString
                MainForm.Label11.Text = RadioStream66.Lines(3).ToString
                MainForm.Label19.Text = RadioStream66.Lines(4).ToString
                MainForm.Label7.Text = RadioStream66.Lines(5).ToString
                MainForm.Label21.Text = RadioStream66.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream66.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 68 reads RadioStream68.msf into RadioStream67.
        If RichTextBox1.Lines(0) = "AutoStartStation == 68" Then
            If File.Exists("Radio Stations/RadioStream68.msf") = True Then
                ' The control only splits text and is never shown.
                Dim RadioStream67 As New RichTextBox
                RadioStream67.Text = File.ReadAllText("Radio Stations\RadioStream68.msf")

                ' Exactly nine lines with a non-empty ninth is the smallest file this test
                ' accepts.
                If RadioStream67.Lines.Length < 9 OrElse RadioStream67.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream67.Lines(0).ToString
                MainForm.Label12.Text = RadioStream67.Lines(1).ToString
                MainForm.Label17.Text = RadioStream67.Lines(2).ToString
                MainForm.Label11.Text = RadioStream67.Lines(3).ToString
                MainForm.Label19.Text = RadioStream67.Lines(4).ToString
                MainForm.Label7.Text = RadioStream67.Lines(5).ToString
                MainForm.Label21.Text = RadioStream67.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream67.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 69 reads RadioStream69.msf into RadioStream68.
        If RichTextBox1.Lines(0) = "AutoStartStation == 69" Then
            If File.Exists("Radio Stations/RadioStream69.msf") = True Then
                Dim RadioStream68 As New RichTextBox
                RadioStream68.Text = File.ReadAllText("Radio Stations\RadioStream69.msf")

                If RadioStream68.Lines.Length < 9 OrElse RadioStream68.Lines(8).ToString = "" Then
                    ' The message is modal, so the Exit Sub below waits for it to be closed.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream68.Lines(0).ToString
                MainForm.Label12.Text = RadioStream68.Lines(1).ToString
                MainForm.Label17.Text = RadioStream68.Lines(2).ToString
                MainForm.Label11.Text = RadioStream68.Lines(3).ToString
                MainForm.Label19.Text = RadioStream68.Lines(4).ToString
                MainForm.Label7.Text = RadioStream68.Lines(5).ToString
                MainForm.Label21.Text = RadioStream68.Lines(6).ToString
                ' Navigate starts loading and returns immediately. The handler has nothing more to
                ' do after it.
                decoder.WebBrowser1.Navigate(RadioStream68.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 70 reads RadioStream70.msf into RadioStream69.
        If RichTextBox1.Lines(0) = "AutoStartStation == 70" Then
            ' A missing RadioStream70.msf leaves station 70 off with no message, and the remaining
            ' comparisons run and fail.
            If File.Exists("Radio Stations/RadioStream70.msf") = True Then
                Dim RadioStream69 As New RichTextBox
                RadioStream69.Text = File.ReadAllText("Radio Stations\RadioStream70.msf")

                If RadioStream69.Lines.Length < 9 OrElse RadioStream69.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                ' The seven label writes come before the navigation, so they take effect even if
                ' the address never loads.
                MainForm.Label2.Text = RadioStream69.Lines(0).ToString
                MainForm.Label12.Text = RadioStream69.Lines(1).ToString
                MainForm.Label17.Text = RadioStream69.Lines(2).ToString
                MainForm.Label11.Text = RadioStream69.Lines(3).ToString
                MainForm.Label19.Text = RadioStream69.Lines(4).ToString
                MainForm.Label7.Text = RadioStream69.Lines(5).ToString
                MainForm.Label21.Text = RadioStream69.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream69.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 71 reads RadioStream71.msf into RadioStream70.
        If RichTextBox1.Lines(0) = "AutoStartStation == 71" Then
            If File.Exists("Radio Stations/RadioStream71.msf") = True Then
                ' RadioStream70 is new on each run and is limited to this If.
                Dim RadioStream70 As New RichTextBox
                RadioStream70.Text = File.ReadAllText("Radio Stations\RadioStream71.msf")

                ' With Length 1 the first test already refuses the file, and Lines(8) is not read.
                If RadioStream70.Lines.Length < 9 OrElse RadioStream70.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream70.Lines(0).ToString
                MainForm.Label12.Text = RadioStream70.Lines(1).ToString
                MainForm.Label17.Text = RadioStream70.Lines(2).ToString
                MainForm.Label11.Text = RadioStream70.Lines(3).ToString
                MainForm.Label19.Text = RadioStream70.Lines(4).ToString
                MainForm.Label7.Text = RadioStream70.Lines(5).ToString
                MainForm.Label21.Text = RadioStream70.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream70.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 72 reads RadioStream72.msf into RadioStream71.
        If RichTextBox1.Lines(0) = "AutoStartStation == 72" Then
            If File.Exists("Radio Stations/RadioStream72.msf") = True Then
                Dim RadioStream71 As New RichTextBox
                RadioStream71.Text = File.ReadAllText("Radio Stations\RadioStream72.msf")

                If RadioStream71.Lines.Length < 9 OrElse RadioStream71.Lines(8).ToString = "" Then
                    ' The user must close the box before the handler continues to the exit.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream71.Lines(0).ToString
                MainForm.Label12.Text = RadioStream71.Lines(1).ToString
                MainForm.Label17.Text = RadioStream71.Lines(2).ToString
                MainForm.Label11.Text = RadioStream71.Lines(3).ToString
                MainForm.Label19.Text = RadioStream71.Lines(4).ToString
                MainForm.Label7.Text = RadioStream71.Lines(5).ToString
                MainForm.Label21.Text = RadioStream71.Lines(6).ToString
                ' The ninth line of RadioStream72.msf is passed on unchanged.
                decoder.WebBrowser1.Navigate(RadioStream71.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 73 reads RadioStream73.msf into RadioStream72.
        If RichTextBox1.Lines(0) = "AutoStartStation == 73" Then
            ' The existence test uses "/" and the read uses "\". Both name RadioStream73.msf on
            ' Windows.
            If File.Exists("Radio Stations/RadioStream73.msf") = True Then
                Dim RadioStream72 As New RichTextBox
                RadioStream72.Text = File.ReadAllText("Radio Stations\RadioStream73.msf")

                If RadioStream72.Lines.Length < 9 OrElse RadioStream72.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                ' Label2 is overwritten here, and an empty first line leaves it blank.
                MainForm.Label2.Text = RadioStream72.Lines(0).ToString
                MainForm.Label12.Text = RadioStream72.Lines(1).ToString
                MainForm.Label17.Text = RadioStream72.Lines(2).ToString
                MainForm.Label11.Text = RadioStream72.Lines(3).ToString
                MainForm.Label19.Text = RadioStream72.Lines(4).ToString
                MainForm.Label7.Text = RadioStream72.Lines(5).ToString
                MainForm.Label21.Text = RadioStream72.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream72.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 74 reads RadioStream74.msf into RadioStream73.
        If RichTextBox1.Lines(0) = "AutoStartStation == 74" Then
            If File.Exists("Radio Stations/RadioStream74.msf") = True Then
                Dim RadioStream73 As New RichTextBox
                ' The whole file is read in one call, which also closes it.
                RadioStream73.Text = File.ReadAllText("Radio Stations\RadioStream74.msf")

                ' A nine-line file with a non-empty ninth line passes, and lines past the ninth
                ' make no difference.
                If RadioStream73.Lines.Length < 9 OrElse RadioStream73.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream73.Lines(0).ToString
                MainForm.Label12.Text = RadioStream73.Lines(1).ToString
                MainForm.Label17.Text = RadioStream73.Lines(2).ToString
                MainForm.Label11.Text = RadioStream73.Lines(3).ToString
                MainForm.Label19.Text = RadioStream73.Lines(4).ToString
                MainForm.Label7.Text = RadioStream73.Lines(5).ToString
                MainForm.Label21.Text = RadioStream73.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream73.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 75 reads RadioStream75.msf into RadioStream74.
        If RichTextBox1.Lines(0) = "AutoStartStation == 75" Then
            If File.Exists("Radio Stations/RadioStream75.msf") = True Then
                Dim RadioStream74 As New RichTextBox
                RadioStream74.Text = File.ReadAllText("Radio Stations\RadioStream75.msf")

                If RadioStream74.Lines.Length < 9 OrElse RadioStream74.Lines(8).ToString = "" Then
                    ' The text of the message is the same as for every station.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream74.Lines(0).ToString
                MainForm.Label12.Text = RadioStream74.Lines(1).ToString
                MainForm.Label17.Text = RadioStream74.Lines(2).ToString
                MainForm.Label11.Text = RadioStream74.Lines(3).ToString
                MainForm.Label19.Text = RadioStream74.Lines(4).ToString
                MainForm.Label7.Text = RadioStream74.Lines(5).ToString
                MainForm.Label21.Text = RadioStream74.Lines(6).ToString
                ' Navigate returns before the page loads, so this handler ends while loading is
                ' still under way.
                decoder.WebBrowser1.Navigate(RadioStream74.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 76 reads RadioStream76.msf into RadioStream75.
        If RichTextBox1.Lines(0) = "AutoStartStation == 76" Then
            ' If the file cannot be found or checked, this block ends without a message.
            If File.Exists("Radio Stations/RadioStream76.msf") = True Then
                Dim RadioStream75 As New RichTextBox
                RadioStream75.Text = File.ReadAllText("Radio Stations\RadioStream76.msf")

                If RadioStream75.Lines.Length < 9 OrElse RadioStream75.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream75.Lines(0).ToString
                MainForm.Label12.Text = RadioStream75.Lines(1).ToString
                MainForm.Label17.Text = RadioStream75.Lines(2).ToString
                MainForm.Label11.Text = RadioStream75.Lines(3).ToString
                MainForm.Label19.Text = RadioStream75.Lines(4).ToString
                MainForm.Label7.Text = RadioStream75.Lines(5).ToString
                ' Label21 is the last label filled, from index 6.
                MainForm.Label21.Text = RadioStream75.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream75.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 77 reads RadioStream77.msf into RadioStream76.
        If RichTextBox1.Lines(0) = "AutoStartStation == 77" Then
            If File.Exists("Radio Stations/RadioStream77.msf") = True Then
                ' The control is built fresh here and is never added to a form.
                Dim RadioStream76 As New RichTextBox
                RadioStream76.Text = File.ReadAllText("Radio Stations\RadioStream77.msf")

                ' Spaces in the ninth line count as content and pass the test.
                If RadioStream76.Lines.Length < 9 OrElse RadioStream76.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream76.Lines(0).ToString
                MainForm.Label12.Text = RadioStream76.Lines(1).ToString
                MainForm.Label17.Text = RadioStream76.Lines(2).ToString
                MainForm.Label11.Text = RadioStream76.Lines(3).ToString
                MainForm.Label19.Text = RadioStream76.Lines(4).ToString
                MainForm.Label7.Text = RadioStream76.Lines(5).ToString
                MainForm.Label21.Text = RadioStream76.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream76.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 78 reads RadioStream78.msf into RadioStream77.
        If RichTextBox1.Lines(0) = "AutoStartStation == 78" Then
            If File.Exists("Radio Stations/RadioStream78.msf") = True Then
                Dim RadioStream77 As New RichTextBox
                RadioStream77.Text = File.ReadAllText("Radio Stations\RadioStream78.msf")

                If RadioStream77.Lines.Length < 9 OrElse RadioStream77.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    ' Leaving here changes nothing on MainForm.
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream77.Lines(0).ToString
                MainForm.Label12.Text = RadioStream77.Lines(1).ToString
                MainForm.Label17.Text = RadioStream77.Lines(2).ToString
                MainForm.Label11.Text = RadioStream77.Lines(3).ToString
                MainForm.Label19.Text = RadioStream77.Lines(4).ToString
                MainForm.Label7.Text = RadioStream77.Lines(5).ToString
                MainForm.Label21.Text = RadioStream77.Lines(6).ToString
                ' The address goes to the hidden decoder window, not to MainForm.
                decoder.WebBrowser1.Navigate(RadioStream77.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 79 reads RadioStream79.msf into RadioStream78.
        If RichTextBox1.Lines(0) = "AutoStartStation == 79" Then
            ' The existence check looks only at RadioStream79.msf; no other file is tried.
            If File.Exists("Radio Stations/RadioStream79.msf") = True Then
                Dim RadioStream78 As New RichTextBox
                RadioStream78.Text = File.ReadAllText("Radio Stations\RadioStream79.msf")

                If RadioStream78.Lines.Length < 9 OrElse RadioStream78.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                ' A blank first line in the file blanks Label2.
                MainForm.Label2.Text = RadioStream78.Lines(0).ToString
                MainForm.Label12.Text = RadioStream78.Lines(1).ToString
                MainForm.Label17.Text = RadioStream78.Lines(2).ToString
                MainForm.Label11.Text = RadioStream78.Lines(3).ToString
                MainForm.Label19.Text = RadioStream78.Lines(4).ToString
                MainForm.Label7.Text = RadioStream78.Lines(5).ToString
                MainForm.Label21.Text = RadioStream78.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream78.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 80 reads RadioStream80.msf into RadioStream79.
        If RichTextBox1.Lines(0) = "AutoStartStation == 80" Then
            If File.Exists("Radio Stations/RadioStream80.msf") = True Then
                Dim RadioStream79 As New RichTextBox
                ' Text holds the entire file, so Lines covers every line in it.
                RadioStream79.Text = File.ReadAllText("Radio Stations\RadioStream80.msf")

                ' With Length 3 the file is refused at the length test.
                If RadioStream79.Lines.Length < 9 OrElse RadioStream79.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream79.Lines(0).ToString
                MainForm.Label12.Text = RadioStream79.Lines(1).ToString
                MainForm.Label17.Text = RadioStream79.Lines(2).ToString
                MainForm.Label11.Text = RadioStream79.Lines(3).ToString
                MainForm.Label19.Text = RadioStream79.Lines(4).ToString
                MainForm.Label7.Text = RadioStream79.Lines(5).ToString
                MainForm.Label21.Text = RadioStream79.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream79.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 81 reads RadioStream81.msf into RadioStream80.
        If RichTextBox1.Lines(0) = "AutoStartStation == 81" Then
            If File.Exists("Radio Stations/RadioStream81.msf") = True Then
                Dim RadioStream80 As New RichTextBox
                RadioStream80.Text = File.ReadAllText("Radio Stations\RadioStream81.msf")

                If RadioStream80.Lines.Length < 9 OrElse RadioStream80.Lines(8).ToString = "" Then
                    ' The message box blocks until it is closed.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream80.Lines(0).ToString
                MainForm.Label12.Text = RadioStream80.Lines(1).ToString
                MainForm.Label17.Text = RadioStream80.Lines(2).ToString
                MainForm.Label11.Text = RadioStream80.Lines(3).ToString
                MainForm.Label19.Text = RadioStream80.Lines(4).ToString
                MainForm.Label7.Text = RadioStream80.Lines(5).ToString
                MainForm.Label21.Text = RadioStream80.Lines(6).ToString
                ' The untrimmed ninth line is the address handed to Navigate.
                decoder.WebBrowser1.Navigate(RadioStream80.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 82 reads RadioStream82.msf into RadioStream81.
        If RichTextBox1.Lines(0) = "AutoStartStation == 82" Then
            ' Both strings name RadioStream82.msf, one with each separator.
            If File.Exists("Radio Stations/RadioStream82.msf") = True Then
                Dim RadioStream81 As New RichTextBox
                RadioStream81.Text = File.ReadAllText("Radio Stations\RadioStream82.msf")

                If RadioStream81.Lines.Length < 9 OrElse RadioStream81.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream81.Lines(0).ToString
                MainForm.Label12.Text = RadioStream81.Lines(1).ToString
                MainForm.Label17.Text = RadioStream81.Lines(2).ToString
                MainForm.Label11.Text = RadioStream81.Lines(3).ToString
                ' Label19 takes index 4, the fifth line.
                MainForm.Label19.Text = RadioStream81.Lines(4).ToString
                MainForm.Label7.Text = RadioStream81.Lines(5).ToString
                MainForm.Label21.Text = RadioStream81.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream81.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 83 reads RadioStream83.msf into RadioStream82.
        If RichTextBox1.Lines(0) = "AutoStartStation == 83" Then
            If File.Exists("Radio Stations/RadioStream83.msf") = True Then
                Dim RadioStream82 As New RichTextBox
                ' ReadAllText decodes the file as UTF-8 unless it starts with a byte order mark.
                RadioStream82.Text = File.ReadAllText("Radio Stations\RadioStream83.msf")

                ' An empty ninth line refuses the file even if lines ten onwards hold text.
                If RadioStream82.Lines.Length < 9 OrElse RadioStream82.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream82.Lines(0).ToString
                MainForm.Label12.Text = RadioStream82.Lines(1).ToString
                MainForm.Label17.Text = RadioStream82.Lines(2).ToString
                MainForm.Label11.Text = RadioStream82.Lines(3).ToString
                MainForm.Label19.Text = RadioStream82.Lines(4).ToString
                MainForm.Label7.Text = RadioStream82.Lines(5).ToString
                MainForm.Label21.Text = RadioStream82.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream82.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 84 reads RadioStream84.msf into RadioStream83.
        If RichTextBox1.Lines(0) = "AutoStartStation == 84" Then
            If File.Exists("Radio Stations/RadioStream84.msf") = True Then
                Dim RadioStream83 As New RichTextBox
                RadioStream83.Text = File.ReadAllText("Radio Stations\RadioStream84.msf")

                If RadioStream83.Lines.Length < 9 OrElse RadioStream83.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    ' Exiting here leaves both the labels and decoder's page unchanged.
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream83.Lines(0).ToString
                MainForm.Label12.Text = RadioStream83.Lines(1).ToString
                MainForm.Label17.Text = RadioStream83.Lines(2).ToString
                MainForm.Label11.Text = RadioStream83.Lines(3).ToString
                MainForm.Label19.Text = RadioStream83.Lines(4).ToString
                MainForm.Label7.Text = RadioStream83.Lines(5).ToString
                MainForm.Label21.Text = RadioStream83.Lines(6).ToString
                ' The load starts here and the call returns at once.
                decoder.WebBrowser1.Navigate(RadioStream83.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 85 reads RadioStream85.msf into RadioStream84.
        If RichTextBox1.Lines(0) = "AutoStartStation == 85" Then
            ' A False result ends this block silently.
            If File.Exists("Radio Stations/RadioStream85.msf") = True Then
                Dim RadioStream84 As New RichTextBox
                RadioStream84.Text = File.ReadAllText("Radio Stations\RadioStream85.msf")

                If RadioStream84.Lines.Length < 9 OrElse RadioStream84.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream84.Lines(0).ToString
                MainForm.Label12.Text = RadioStream84.Lines(1).ToString
                MainForm.Label17.Text = RadioStream84.Lines(2).ToString
                MainForm.Label11.Text = RadioStream84.Lines(3).ToString
                ' Label19 is filled from the fifth line, index 4.
                MainForm.Label19.Text = RadioStream84.Lines(4).ToString
                MainForm.Label7.Text = RadioStream84.Lines(5).ToString
                MainForm.Label21.Text = RadioStream84.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream84.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 86 reads RadioStream86.msf into RadioStream85.
        If RichTextBox1.Lines(0) = "AutoStartStation == 86" Then
            If File.Exists("Radio Stations/RadioStream86.msf") = True Then
                ' A separate control per block keeps station 86's lines apart from any other
                ' station's.
                Dim RadioStream85 As New RichTextBox
                RadioStream85.Text = File.ReadAllText("Radio Stations\RadioStream86.msf")

                ' Fewer than nine lines, or an empty ninth, refuses the file.
                If RadioStream85.Lines.Length < 9 OrElse RadioStream85.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream85.Lines(0).ToString
                MainForm.Label12.Text = RadioStream85.Lines(1).ToString
                MainForm.Label17.Text = RadioStream85.Lines(2).ToString
                MainForm.Label11.Text = RadioStream85.Lines(3).ToString
                MainForm.Label19.Text = RadioStream85.Lines(4).ToString
                MainForm.Label7.Text = RadioStream85.Lines(5).ToString
                MainForm.Label21.Text = RadioStream85.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream85.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 87 reads RadioStream87.msf into RadioStream86.
        If RichTextBox1.Lines(0) = "AutoStartStation == 87" Then
            If File.Exists("Radio Stations/RadioStream87.msf") = True Then
                Dim RadioStream86 As New RichTextBox
                RadioStream86.Text = File.ReadAllText("Radio Stations\RadioStream87.msf")

                If RadioStream86.Lines.Length < 9 OrElse RadioStream86.Lines(8).ToString = "" Then
                    ' The message is modal, and the exit follows when it is closed.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream86.Lines(0).ToString
                MainForm.Label12.Text = RadioStream86.Lines(1).ToString
                MainForm.Label17.Text = RadioStream86.Lines(2).ToString
                MainForm.Label11.Text = RadioStream86.Lines(3).ToString
                MainForm.Label19.Text = RadioStream86.Lines(4).ToString
                MainForm.Label7.Text = RadioStream86.Lines(5).ToString
                MainForm.Label21.Text = RadioStream86.Lines(6).ToString
                ' Navigate gets the ninth line only after the check above has passed.
                decoder.WebBrowser1.Navigate(RadioStream86.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 88 reads RadioStream88.msf into RadioStream87.
        If RichTextBox1.Lines(0) = "AutoStartStation == 88" Then
            ' The folder name must match in both path strings of this block.
            If File.Exists("Radio Stations/RadioStream88.msf") = True Then
                Dim RadioStream87 As New RichTextBox
                RadioStream87.Text = File.ReadAllText("Radio Stations\RadioStream88.msf")

                If RadioStream87.Lines.Length < 9 OrElse RadioStream87.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream87.Lines(0).ToString
                MainForm.Label12.Text = RadioStream87.Lines(1).ToString
                MainForm.Label17.Text = RadioStream87.Lines(2).ToString
                MainForm.Label11.Text = RadioStream87.Lines(3).ToString
                ' Label19 takes index 4.
                MainForm.Label19.Text = RadioStream87.Lines(4).ToString
                MainForm.Label7.Text = RadioStream87.Lines(5).ToString
                MainForm.Label21.Text = RadioStream87.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream87.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 89 reads RadioStream89.msf into RadioStream88.
        If RichTextBox1.Lines(0) = "AutoStartStation == 89" Then
            If File.Exists("Radio Stations/RadioStream89.msf") = True Then
                Dim RadioStream88 As New RichTextBox
                ' The whole file is read, though only nine of its lines can be used.
                RadioStream88.Text = File.ReadAllText("Radio Stations\RadioStream89.msf")

                ' With Length 7, the first test refuses the file.
                If RadioStream88.Lines.Length < 9 OrElse RadioStream88.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream88.Lines(0).ToString
                MainForm.Label12.Text = RadioStream88.Lines(1).ToString
                MainForm.Label17.Text = RadioStream88.Lines(2).ToString
                MainForm.Label11.Text = RadioStream88.Lines(3).ToString
                MainForm.Label19.Text = RadioStream88.Lines(4).ToString
                MainForm.Label7.Text = RadioStream88.Lines(5).ToString
                MainForm.Label21.Text = RadioStream88.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream88.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 90 reads RadioStream90.msf into RadioStream89.
        If RichTextBox1.Lines(0) = "AutoStartStation == 90" Then
            If File.Exists("Radio Stations/RadioStream90.msf") = True Then
                Dim RadioStream89 As New RichTextBox
                RadioStream89.Text = File.ReadAllText("Radio Stations\RadioStream90.msf")

                If RadioStream89.Lines.Length < 9 OrElse RadioStream89.Lines(8).ToString = "" Then
                    ' The user sees the same message for every station.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream89.Lines(0).ToString
                MainForm.Label12.Text = RadioStream89.Lines(1).ToString
                MainForm.Label17.Text = RadioStream89.Lines(2).ToString
                MainForm.Label11.Text = RadioStream89.Lines(3).ToString
                MainForm.Label19.Text = RadioStream89.Lines(4).ToString
                MainForm.Label7.Text = RadioStream89.Lines(5).ToString
                MainForm.Label21.Text = RadioStream89.Lines(6).ToString
                ' The labels were all set before this call, so they show station 90's text
                ' whatever the load does.
                decoder.WebBrowser1.Navigate(RadioStream89.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 91 reads RadioStream91.msf into RadioStream90.
        If RichTextBox1.Lines(0) = "AutoStartStation == 91" Then
            ' A missing RadioStream91.msf leaves station 91 off without any message.
            If File.Exists("Radio Stations/RadioStream91.msf") = True Then
                Dim RadioStream90 As New RichTextBox
                RadioStream90.Text = File.ReadAllText("Radio Stations\RadioStream91.msf")

                If RadioStream90.Lines.Length < 9 OrElse RadioStream90.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                ' Label2 takes the first line.
                MainForm.Label2.Text = RadioStream90.Lines(0).ToString
                MainForm.Label12.Text = RadioStream90.Lines(1).ToString
                MainForm.Label17.Text = RadioStream90.Lines(2).ToString
                MainForm.Label11.Text = RadioStream90.Lines(3).ToString
                MainForm.Label19.Text = RadioStream90.Lines(4).ToString
                MainForm.Label7.Text = RadioStream90.Lines(5).ToString
                MainForm.Label21.Text = RadioStream90.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream90.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 92 reads RadioStream92.msf into RadioStream91.
        If RichTextBox1.Lines(0) = "AutoStartStation == 92" Then
            If File.Exists("Radio Stations/RadioStream92.msf") = True Then
                ' The control lives only in this If.
                Dim RadioStream91 As New RichTextBox
                RadioStream91.Text = File.ReadAllText("Radio Stations\RadioStream92.msf")

                ' A ninth line of spaces passes, and those spaces become the address.
                If RadioStream91.Lines.Length < 9 OrElse RadioStream91.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream91.Lines(0).ToString
                MainForm.Label12.Text = RadioStream91.Lines(1).ToString
                MainForm.Label17.Text = RadioStream91.Lines(2).ToString
                MainForm.Label11.Text = RadioStream91.Lines(3).ToString
                MainForm.Label19.Text = RadioStream91.Lines(4).ToString
                MainForm.Label7.Text = RadioStream91.Lines(5).ToString
                MainForm.Label21.Text = RadioStream91.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream91.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 93 reads RadioStream93.msf into RadioStream92.
        If RichTextBox1.Lines(0) = "AutoStartStation == 93" Then
            If File.Exists("Radio Stations/RadioStream93.msf") = True Then
                Dim RadioStream92 As New RichTextBox
                RadioStream92.Text = File.ReadAllText("Radio Stations\RadioStream93.msf")

                If RadioStream92.Lines.Length < 9 OrElse RadioStream92.Lines(8).ToString = "" Then
                    ' The message waits for the user before the exit runs.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream92.Lines(0).ToString
                MainForm.Label12.Text = RadioStream92.Lines(1).ToString
                MainForm.Label17.Text = RadioStream92.Lines(2).ToString
                MainForm.Label11.Text = RadioStream92.Lines(3).ToString
                MainForm.Label19.Text = RadioStream92.Lines(4).ToString
                MainForm.Label7.Text = RadioStream92.Lines(5).ToString
                MainForm.Label21.Text = RadioStream92.Lines(6).ToString
                ' The ninth line is passed as read.
                decoder.WebBrowser1.Navigate(RadioStream92.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 94 reads RadioStream94.msf into RadioStream93.
        If RichTextBox1.Lines(0) = "AutoStartStation == 94" Then
            ' False covers a missing file and a path that cannot be checked alike.
            If File.Exists("Radio Stations/RadioStream94.msf") = True Then
                Dim RadioStream93 As New RichTextBox
                RadioStream93.Text = File.ReadAllText("Radio Stations\RadioStream94.msf")

                If RadioStream93.Lines.Length < 9 OrElse RadioStream93.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream93.Lines(0).ToString
                MainForm.Label12.Text = RadioStream93.Lines(1).ToString
                MainForm.Label17.Text = RadioStream93.Lines(2).ToString
                MainForm.Label11.Text = RadioStream93.Lines(3).ToString
                ' Label19 gets index 4, the fifth line of the file.
                MainForm.Label19.Text = RadioStream93.Lines(4).ToString
                MainForm.Label7.Text = RadioStream93.Lines(5).ToString
                MainForm.Label21.Text = RadioStream93.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream93.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 95 reads RadioStream95.msf into RadioStream94.
        If RichTextBox1.Lines(0) = "AutoStartStation == 95" Then
            If File.Exists("Radio Stations/RadioStream95.msf") = True Then
                Dim RadioStream94 As New RichTextBox
                ' One ReadAllText call returns the whole file and closes it.
                RadioStream94.Text = File.ReadAllText("Radio Stations\RadioStream95.msf")

                ' For Length 8 the first test is true and the file is refused.
                If RadioStream94.Lines.Length < 9 OrElse RadioStream94.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream94.Lines(0).ToString
                MainForm.Label12.Text = RadioStream94.Lines(1).ToString
                MainForm.Label17.Text = RadioStream94.Lines(2).ToString
                MainForm.Label11.Text = RadioStream94.Lines(3).ToString
                MainForm.Label19.Text = RadioStream94.Lines(4).ToString
                MainForm.Label7.Text = RadioStream94.Lines(5).ToString
                MainForm.Label21.Text = RadioStream94.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream94.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 96 reads RadioStream96.msf into RadioStream95.
        If RichTextBox1.Lines(0) = "AutoStartStation == 96" Then
            If File.Exists("Radio Stations/RadioStream96.msf") = True Then
                Dim RadioStream95 As New RichTextBox
                RadioStream95.Text = File.ReadAllText("Radio Stations\RadioStream96.msf")

                If RadioStream95.Lines.Length < 9 OrElse RadioStream95.Lines(8).ToString = "" Then
                    ' Exit follows when the message is closed.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream95.Lines(0).ToString
                MainForm.Label12.Text = RadioStream95.Lines(1).ToString
                MainForm.Label17.Text = RadioStream95.Lines(2).ToString
                MainForm.Label11.Text = RadioStream95.Lines(3).ToString
                MainForm.Label19.Text = RadioStream95.Lines(4).ToString
                MainForm.Label7.Text = RadioStream95.Lines(5).ToString
                MainForm.Label21.Text = RadioStream95.Lines(6).ToString
                ' The address load starts here and continues after the handler returns.
                decoder.WebBrowser1.Navigate(RadioStream95.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 97 reads RadioStream97.msf into RadioStream96.
        If RichTextBox1.Lines(0) = "AutoStartStation == 97" Then
            ' The test uses "/" and the read uses "\". Both name RadioStream97.msf.
            If File.Exists("Radio Stations/RadioStream97.msf") = True Then
                Dim RadioStream96 As New RichTextBox
                RadioStream96.Text = File.ReadAllText("Radio Stations\RadioStream97.msf")

                If RadioStream96.Lines.Length < 9 OrElse RadioStream96.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream96.Lines(0).ToString
                MainForm.Label12.Text = RadioStream96.Lines(1).ToString
                MainForm.Label17.Text = RadioStream96.Lines(2).ToString
                MainForm.Label11.Text = RadioStream96.Lines(3).ToString
                ' Label19 is filled from index 4.
                MainForm.Label19.Text = RadioStream96.Lines(4).ToString
                MainForm.Label7.Text = RadioStream96.Lines(5).ToString
                MainForm.Label21.Text = RadioStream96.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream96.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 98 reads RadioStream98.msf into RadioStream97.
        If RichTextBox1.Lines(0) = "AutoStartStation == 98" Then
            If File.Exists("Radio Stations/RadioStream98.msf") = True Then
                ' A new control is made on each run of this block.
                Dim RadioStream97 As New RichTextBox
                RadioStream97.Text = File.ReadAllText("Radio Stations\RadioStream98.msf")

                ' Only an empty ninth line or a short file is refused.
                If RadioStream97.Lines.Length < 9 OrElse RadioStream97.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream97.Lines(0).ToString
                MainForm.Label12.Text = RadioStream97.Lines(1).ToString
                MainForm.Label17.Text = RadioStream97.Lines(2).ToString
                MainForm.Label11.Text = RadioStream97.Lines(3).ToString
                MainForm.Label19.Text = RadioStream97.Lines(4).ToString
                MainForm.Label7.Text = RadioStream97.Lines(5).ToString
                MainForm.Label21.Text = RadioStream97.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream97.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 99 reads RadioStream99.msf into RadioStream98. This is the last two-digit
        ' setting.
        If RichTextBox1.Lines(0) = "AutoStartStation == 99" Then
            If File.Exists("Radio Stations/RadioStream99.msf") = True Then
                Dim RadioStream98 As New RichTextBox
                RadioStream98.Text = File.ReadAllText("Radio Stations\RadioStream99.msf")

                If RadioStream98.Lines.Length < 9 OrElse RadioStream98.Lines(8).ToString = "" Then
                    ' After the message, the handler ends with nothing changed on MainForm.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream98.Lines(0).ToString
                MainForm.Label12.Text = RadioStream98.Lines(1).ToString
                MainForm.Label17.Text = RadioStream98.Lines(2).ToString
                MainForm.Label11.Text = RadioStream98.Lines(3).ToString
                MainForm.Label19.Text = RadioStream98.Lines(4).ToString
                MainForm.Label7.Text = RadioStream98.Lines(5).ToString
                MainForm.Label21.Text = RadioStream98.Lines(6).ToString
                ' Navigate is the last step of station 99.
                decoder.WebBrowser1.Navigate(RadioStream98.Lines(8).ToString)
            Else

            End If
        End If

        ' Three-digit numbers match only in full. "AutoStartStation == 100" is not equal to
        ' "AutoStartStation == 10", so station 10's block above stayed skipped for this text.
        If RichTextBox1.Lines(0) = "AutoStartStation == 100" Then
            ' If RadioStream100.msf is missing, no message is shown and station 100 does not
            ' start.
            If File.Exists("Radio Stations/RadioStream100.msf") = True Then
                Dim RadioStream99 As New RichTextBox
                RadioStream99.Text = File.ReadAllText("Radio Stations\RadioStream100.msf")

                If RadioStream99.Lines.Length < 9 OrElse RadioStream99.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream99.Lines(0).ToString
                MainForm.Label12.Text = RadioStream99.Lines(1).ToString
                MainForm.Label17.Text = RadioStream99.Lines(2).ToString
                MainForm.Label11.Text = RadioStream99.Lines(3).ToString
                MainForm.Label19.Text = RadioStream99.Lines(4).ToString
                MainForm.Label7.Text = RadioStream99.Lines(5).ToString
                MainForm.Label21.Text = RadioStream99.Lines(6).ToString
                ' The ninth line of RadioStream100.msf becomes the address.
                decoder.WebBrowser1.Navigate(RadioStream99.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 101 reads RadioStream101.msf into RadioStream100.
        If RichTextBox1.Lines(0) = "AutoStartStation == 101" Then
            If File.Exists("Radio Stations/RadioStream101.msf") = True Then
                Dim RadioStream100 As New RichTextBox
                ' The whole file is read at once, and Lines splits it below.
                RadioStream100.Text = File.ReadAllText("Radio Stations\RadioStream101.msf")

                ' A file shorter than nine lines is refused before any label changes.
                If RadioStream100.Lines.Length < 9 OrElse RadioStream100.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream100.Lines(0).ToString
                MainForm.Label12.Text = RadioStream100.Lines(1).ToString
                MainForm.Label17.Text = RadioStream100.Lines(2).ToString
                MainForm.Label11.Text = RadioStream100.Lines(3).ToString
                MainForm.Label19.Text = RadioStream100.Lines(4).ToString
                MainForm.Label7.Text = RadioStream100.Lines(5).ToString
                MainForm.Label21.Text = RadioStream100.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream100.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 102 reads RadioStream102.msf into RadioStream101.
        If RichTextBox1.Lines(0) = "AutoStartStation == 102" Then
            If File.Exists("Radio Stations/RadioStream102.msf") = True Then
                Dim RadioStream101 As New RichTextBox
                RadioStream101.Text = File.ReadAllText("Radio Stations\RadioStream102.msf")

                If RadioStream101.Lines.Length < 9 OrElse RadioStream101.Lines(8).ToString = "" Then
                    ' The same modal message as every other station is shown here.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream101.Lines(0).ToString
                MainForm.Label12.Text = RadioStream101.Lines(1).ToString
                MainForm.Label17.Text = RadioStream101.Lines(2).ToString
                MainForm.Label11.Text = RadioStream101.Lines(3).ToString
                MainForm.Label19.Text = RadioStream101.Lines(4).ToString
                MainForm.Label7.Text = RadioStream101.Lines(5).ToString
                MainForm.Label21.Text = RadioStream101.Lines(6).ToString
                ' The load starts in the hidden decoder window.
                decoder.WebBrowser1.Navigate(RadioStream101.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 103 reads RadioStream103.msf into RadioStream102.
        If RichTextBox1.Lines(0) = "AutoStartStation == 103" Then
            ' Both path strings must be kept in step for RadioStream103.msf.
            If File.Exists("Radio Stations/RadioStream103.msf") = True Then
                Dim RadioStream102 As New RichTextBox
                RadioStream102.Text = File.ReadAllText("Radio Stations\RadioStream103.msf")

                If RadioStream102.Lines.Length < 9 OrElse RadioStream102.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream102.Lines(0).ToString
                MainForm.Label12.Text = RadioStream102.Lines(1).ToString
                MainForm.Label17.Text = RadioStream102.Lines(2).ToString
                MainForm.Label11.Text = RadioStream102.Lines(3).ToString
                ' Label19 takes the fifth line.
                MainForm.Label19.Text = RadioStream102.Lines(4).ToString
                MainForm.Label7.Text = RadioStream102.Lines(5).ToString
                MainForm.Label21.Text = RadioStream102.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream102.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 104 reads RadioStream104.msf into RadioStream103.
        If RichTextBox1.Lines(0) = "AutoStartStation == 104" Then
            If File.Exists("Radio Stations/RadioStream104.msf") = True Then
                ' The control exists only inside this If.
                Dim RadioStream103 As New RichTextBox
                RadioStream103.Text = File.ReadAllText("Radio Stations\RadioStream104.msf")

                ' The ninth line only has to be non-empty to pass.
                If RadioStream103.Lines.Length < 9 OrElse RadioStream103.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream103.Lines(0).ToString
                MainForm.Label12.Text = RadioStream103.Lines(1).ToString
                MainForm.Label17.Text = RadioStream103.Lines(2).ToString
                MainForm.Label11.Text = RadioStream103.Lines(3).ToString
                MainForm.Label19.Text = RadioStream103.Lines(4).ToString
                MainForm.Label7.Text = RadioStream103.Lines(5).ToString
                MainForm.Label21.Text = RadioStream103.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream103.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 105 reads RadioStream105.msf into RadioStream104.
        If RichTextBox1.Lines(0) = "AutoStartStation == 105" Then
            If File.Exists("Radio Stations/RadioStream105.msf") = True Then
                Dim RadioStream104 As New RichTextBox
                RadioStream104.Text = File.ReadAllText("Radio Stations\RadioStream105.msf")

                If RadioStream104.Lines.Length < 9 OrElse RadioStream104.Lines(8).ToString = "" Then
                    ' The exit below follows once the message is closed.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream104.Lines(0).ToString
                MainForm.Label12.Text = RadioStream104.Lines(1).ToString
                MainForm.Label17.Text = RadioStream104.Lines(2).ToString
                MainForm.Label11.Text = RadioStream104.Lines(3).ToString
                MainForm.Label19.Text = RadioStream104.Lines(4).ToString
                MainForm.Label7.Text = RadioStream104.Lines(5).ToString
                MainForm.Label21.Text = RadioStream104.Lines(6).ToString
                ' Navigate returns before the stream page has loaded.
                decoder.WebBrowser1.Navigate(RadioStream104.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 106 reads RadioStream106.msf into RadioStream105.
        If RichTextBox1.Lines(0) = "AutoStartStation == 106" Then
            ' A False result ends this block without a message.
            If File.Exists("Radio Stations/RadioStream106.msf") = True Then
                Dim RadioStream105 As New RichTextBox
                RadioStream105.Text = File.ReadAllText("Radio Stations\RadioStream106.msf")

                If RadioStream105.Lines.Length < 9 OrElse RadioStream105.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream105.Lines(0).ToString
                MainForm.Label12.Text = RadioStream105.Lines(1).ToString
                MainForm.Label17.Text = RadioStream105.Lines(2).ToString
                MainForm.Label11.Text = RadioStream105.Lines(3).ToString
                ' Label19 is filled from index 4.
                MainForm.Label19.Text = RadioStream105.Lines(4).ToString
                MainForm.Label7.Text = RadioStream105.Lines(5).ToString
                MainForm.Label21.Text = RadioStream105.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream105.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 107 reads RadioStream107.msf into RadioStream106.
        If RichTextBox1.Lines(0) = "AutoStartStation == 107" Then
            If File.Exists("Radio Stations/RadioStream107.msf") = True Then
                Dim RadioStream106 As New RichTextBox
                ' Text is set from the whole file before Lines is read.
                RadioStream106.Text = File.ReadAllText("Radio Stations\RadioStream107.msf")

                ' With Length 5 the file is refused at the length test.
                If RadioStream106.Lines.Length < 9 OrElse RadioStream106.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream106.Lines(0).ToString
                MainForm.Label12.Text = RadioStream106.Lines(1).ToString
                MainForm.Label17.Text = RadioStream106.Lines(2).ToString
                MainForm.Label11.Text = RadioStream106.Lines(3).ToString
                MainForm.Label19.Text = RadioStream106.Lines(4).ToString
                MainForm.Label7.Text = RadioStream106.Lines(5).ToString
                MainForm.Label21.Text = RadioStream106.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream106.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 108 reads RadioStream108.msf into RadioStream107.
        If RichTextBox1.Lines(0) = "AutoStartStation == 108" Then
            If File.Exists("Radio Stations/RadioStream108.msf") = True Then
                Dim RadioStream107 As New RichTextBox
                RadioStream107.Text = File.ReadAllText("Radio Stations\RadioStream108.msf")

                If RadioStream107.Lines.Length < 9 OrElse RadioStream107.Lines(8).ToString = "" Then
                    ' The message does not name the refused file.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream107.Lines(0).ToString
                MainForm.Label12.Text = RadioStream107.Lines(1).ToString
                MainForm.Label17.Text = RadioStream107.Lines(2).ToString
                MainForm.Label11.Text = RadioStream107.Lines(3).ToString
                MainForm.Label19.Text = RadioStream107.Lines(4).ToString
                MainForm.Label7.Text = RadioStream107.Lines(5).ToString
                MainForm.Label21.Text = RadioStream107.Lines(6).ToString
                ' The ninth line goes to Navigate untrimmed.
                decoder.WebBrowser1.Navigate(RadioStream107.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 109 reads RadioStream109.msf into RadioStream108.
        If RichTextBox1.Lines(0) = "AutoStartStation == 109" Then
            ' Only RadioStream109.msf is looked for; no other file is tried.
            If File.Exists("Radio Stations/RadioStream109.msf") = True Then
                Dim RadioStream108 As New RichTextBox
                RadioStream108.Text = File.ReadAllText("Radio Stations\RadioStream109.msf")

                If RadioStream108.Lines.Length < 9 OrElse RadioStream108.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream108.Lines(0).ToString
                MainForm.Label12.Text = RadioStream108.Lines(1).ToString
                MainForm.Label17.Text = RadioStream108.Lines(2).ToString
                MainForm.Label11.Text = RadioStream108.Lines(3).ToString
                ' Label19 takes index 4.
                MainForm.Label19.Text = RadioStream108.Lines(4).ToString
                MainForm.Label7.Text = RadioStream108.Lines(5).ToString
                MainForm.Label21.Text = RadioStream108.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream108.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 110 reads RadioStream110.msf into RadioStream109.
        If RichTextBox1.Lines(0) = "AutoStartStation == 110" Then
            If File.Exists("Radio Stations/RadioStream110.msf") = True Then
                ' A fresh control is made on each run and is never shown.
                Dim RadioStream109 As New RichTextBox
                RadioStream109.Text = File.ReadAllText("Radio Stations\RadioStream110.msf")

                ' A nine-line file passes when its ninth line is not empty.
                If RadioStream109.Lines.Length < 9 OrElse RadioStream109.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream109.Lines(0).ToString
                MainForm.Label12.Text = RadioStream109.Lines(1).ToString
                MainForm.Label17.Text = RadioStream109.Lines(2).ToString
                MainForm.Label11.Text = RadioStream109.Lines(3).ToString
                MainForm.Label19.Text = RadioStream109.Lines(4).ToString
                MainForm.Label7.Text = RadioStream109.Lines(5).ToString
                MainForm.Label21.Text = RadioStream109.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream109.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 111 reads RadioStream111.msf into RadioStream110.
        If RichTextBox1.Lines(0) = "AutoStartStation == 111" Then
            If File.Exists("Radio Stations/RadioStream111.msf") = True Then
                Dim RadioStream110 As New RichTextBox
                RadioStream110.Text = File.ReadAllText("Radio Stations\RadioStream111.msf")

                If RadioStream110.Lines.Length < 9 OrElse RadioStream110.Lines(8).ToString = "" Then
                    ' The handler waits here until the message is closed.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream110.Lines(0).ToString
                MainForm.Label12.Text = RadioStream110.Lines(1).ToString
                MainForm.Label17.Text = RadioStream110.Lines(2).ToString
                MainForm.Label11.Text = RadioStream110.Lines(3).ToString
                MainForm.Label19.Text = RadioStream110.Lines(4).ToString
                MainForm.Label7.Text = RadioStream110.Lines(5).ToString
                MainForm.Label21.Text = RadioStream110.Lines(6).ToString
                ' All labels are set before the address load begins.
                decoder.WebBrowser1.Navigate(RadioStream110.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 112 reads RadioStream112.msf into RadioStream111.
        If RichTextBox1.Lines(0) = "AutoStartStation == 112" Then
            ' The test uses "/" and the read uses "\" for the same RadioStream112.msf.
            If File.Exists("Radio Stations/RadioStream112.msf") = True Then
                Dim RadioStream111 As New RichTextBox
                RadioStream111.Text = File.ReadAllText("Radio Stations\RadioStream112.msf")

                If RadioStream111.Lines.Length < 9 OrElse RadioStream111.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream111.Lines(0).ToString
                MainForm.Label12.Text = RadioStream111.Lines(1).ToString
                MainForm.Label17.Text = RadioStream111.Lines(2).ToString
                MainForm.Label11.Text = RadioStream111.Lines(3).ToString
                ' Label19 gets the fifth line.
                MainForm.Label19.Text = RadioStream111.Lines(4).ToString
                MainForm.Label7.Text = RadioStream111.Lines(5).ToString
                MainForm.Label21.Text = RadioStream111.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream111.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 113 reads RadioStream113.msf into RadioStream112.
        If RichTextBox1.Lines(0) = "AutoStartStation == 113" Then
            If File.Exists("Radio Stations/RadioStream113.msf") = True Then
                Dim RadioStream112 As New RichTextBox
                ' ReadAllText closes the file before returning.
                RadioStream112.Text = File.ReadAllText("Radio Stations\RadioStream113.msf")

                ' An empty ninth line refuses the file.
                If RadioStream112.Lines.Length < 9 OrElse RadioStream112.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream112.Lines(0).ToString
                MainForm.Label12.Text = RadioStream112.Lines(1).ToString
                MainForm.Label17.Text = RadioStream112.Lines(2).ToString
                MainForm.Label11.Text = RadioStream112.Lines(3).ToString
                MainForm.Label19.Text = RadioStream112.Lines(4).ToString
                MainForm.Label7.Text = RadioStream112.Lines(5).ToString
                MainForm.Label21.Text = RadioStream112.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream112.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 114 reads RadioStream114.msf into RadioStream113.
        If RichTextBox1.Lines(0) = "AutoStartStation == 114" Then
            If File.Exists("Radio Stations/RadioStream114.msf") = True Then
                Dim RadioStream113 As New RichTextBox
                RadioStream113.Text = File.ReadAllText("Radio Stations\RadioStream114.msf")

                If RadioStream113.Lines.Length < 9 OrElse RadioStream113.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    ' Exiting here leaves MainForm unchanged.
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream113.Lines(0).ToString
                MainForm.Label12.Text = RadioStream113.Lines(1).ToString
                MainForm.Label17.Text = RadioStream113.Lines(2).ToString
                MainForm.Label11.Text = RadioStream113.Lines(3).ToString
                MainForm.Label19.Text = RadioStream113.Lines(4).ToString
                MainForm.Label7.Text = RadioStream113.Lines(5).ToString
                MainForm.Label21.Text = RadioStream113.Lines(6).ToString
                ' Navigate starts the load and returns at once.
                decoder.WebBrowser1.Navigate(RadioStream113.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 115 reads RadioStream115.msf into RadioStream114.
        If RichTextBox1.Lines(0) = "AutoStartStation == 115" Then
            ' A missing file ends this block silently.
            If File.Exists("Radio Stations/RadioStream115.msf") = True Then
                Dim RadioStream114 As New RichTextBox
                RadioStream114.Text = File.ReadAllText("Radio Stations\RadioStream115.msf")

                If RadioStream114.Lines.Length < 9 OrElse RadioStream114.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream114.Lines(0).ToString
                MainForm.Label12.Text = RadioStream114.Lines(1).ToString
                MainForm.Label17.Text = RadioStream114.Lines(2).ToString
                MainForm.Label11.Text = RadioStream114.Lines(3).ToString
                ' Label19 takes index 4.
                MainForm.Label19.Text = RadioStream114.Lines(4).ToString
                MainForm.Label7.Text = RadioStream114.Lines(5).ToString
                MainForm.Label21.Text = RadioStream114.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream114.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 116 reads RadioStream116.msf into RadioStream115.
        If RichTextBox1.Lines(0) = "AutoStartStation == 116" Then
            If File.Exists("Radio Stations/RadioStream116.msf") = True Then
                ' The control is local to this If.
                Dim RadioStream115 As New RichTextBox
                RadioStream115.Text = File.ReadAllText("Radio Stations\RadioStream116.msf")

                ' Spaces alone in the ninth line pass the test.
                If RadioStream115.Lines.Length < 9 OrElse RadioStream115.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream115.Lines(0).ToString
                MainForm.Label12.Text = RadioStream115.Lines(1).ToString
                MainForm.Label17.Text = RadioStream115.Lines(2).ToString
                MainForm.Label11.Text = RadioStream115.Lines(3).ToString
                MainForm.Label19.Text = RadioStream115.Lines(4).ToString
                MainForm.Label7.Text = RadioStream115.Lines(5).ToString
                MainForm.Label21.Text = RadioStream115.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream115.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 117 reads RadioStream117.msf into RadioStream116.
        If RichTextBox1.Lines(0) = "AutoStartStation == 117" Then
            If File.Exists("Radio Stations/RadioStream117.msf") = True Then
                Dim RadioStream116 As New RichTextBox
                RadioStream116.Text = File.ReadAllText("Radio Stations\RadioStream117.msf")

                If RadioStream116.Lines.Length < 9 OrElse RadioStream116.Lines(8).ToString = "" Then
                    ' The same modal message as in every block appears here.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream116.Lines(0).ToString
                MainForm.Label12.Text = RadioStream116.Lines(1).ToString
                MainForm.Label17.Text = RadioStream116.Lines(2).ToString
                MainForm.Label11.Text = RadioStream116.Lines(3).ToString
                MainForm.Label19.Text = RadioStream116.Lines(4).ToString
                MainForm.Label7.Text = RadioStream116.Lines(5).ToString
                MainForm.Label21.Text = RadioStream116.Lines(6).ToString
                ' The address comes from the ninth line, unchanged.
                decoder.WebBrowser1.Navigate(RadioStream116.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 118 reads RadioStream118.msf into RadioStream117.
        If RichTextBox1.Lines(0) = "AutoStartStation == 118" Then
            ' The folder name must match in both path strings.
            If File.Exists("Radio Stations/RadioStream118.msf") = True Then
                Dim RadioStream117 As New RichTextBox
                RadioStream117.Text = File.ReadAllText("Radio Stations\RadioStream118.msf")

                If RadioStream117.Lines.Length < 9 OrElse RadioStream117.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream117.Lines(0).ToString
                MainForm.Label12.Text = RadioStream117.Lines(1).ToString
                MainForm.Label17.Text = RadioStream117.Lines(2).ToString
                MainForm.Label11.Text = RadioStream117.Lines(3).ToString
                ' Label19 is filled from index 4.
                MainForm.Label19.Text = RadioStream117.Lines(4).ToString
                MainForm.Label7.Text = RadioStream117.Lines(5).ToString
                MainForm.Label21.Text = RadioStream117.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream117.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 119 reads RadioStream119.msf into RadioStream118.
        If RichTextBox1.Lines(0) = "AutoStartStation == 119" Then
            If File.Exists("Radio Stations/RadioStream119.msf") = True Then
                Dim RadioStream118 As New RichTextBox
                ' The whole of RadioStream119.msf is read here.
                RadioStream118.Text = File.ReadAllText("Radio Stations\RadioStream119.msf")

                ' With Length 6 the file is refused.
                If RadioStream118.Lines.Length < 9 OrElse RadioStream118.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream118.Lines(0).ToString
                MainForm.Label12.Text = RadioStream118.Lines(1).ToString
                MainForm.Label17.Text = RadioStream118.Lines(2).ToString
                MainForm.Label11.Text = RadioStream118.Lines(3).ToString
                MainForm.Label19.Text = RadioStream118.Lines(4).ToString
                MainForm.Label7.Text = RadioStream118.Lines(5).ToString
                MainForm.Label21.Text = RadioStream118.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream118.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 120 reads RadioStream120.msf into RadioStream119.
        If RichTextBox1.Lines(0) = "AutoStartStation == 120" Then
            If File.Exists("Radio Stations/RadioStream120.msf") = True Then
                Dim RadioStream119 As New RichTextBox
                RadioStream119.Text = File.ReadAllText("Radio Stations\RadioStream120.msf")

                If RadioStream119.Lines.Length < 9 OrElse RadioStream119.Lines(8).ToString = "" Then
                    ' The exit runs after the message is closed.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream119.Lines(0).ToString
                MainForm.Label12.Text = RadioStream119.Lines(1).ToString
                MainForm.Label17.Text = RadioStream119.Lines(2).ToString
                MainForm.Label11.Text = RadioStream119.Lines(3).ToString
                MainForm.Label19.Text = RadioStream119.Lines(4).ToString
                MainForm.Label7.Text = RadioStream119.Lines(5).ToString
                MainForm.Label21.Text = RadioStream119.Lines(6).ToString
                ' Navigate is called only after the check has passed.
                decoder.WebBrowser1.Navigate(RadioStream119.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 121 reads RadioStream121.msf into RadioStream120.
        If RichTextBox1.Lines(0) = "AutoStartStation == 121" Then
            ' A False from File.Exists ends the block without a message.
            If File.Exists("Radio Stations/RadioStream121.msf") = True Then
                Dim RadioStream120 As New RichTextBox
                RadioStream120.Text = File.ReadAllText("Radio Stations\RadioStream121.msf")

                If RadioStream120.Lines.Length < 9 OrElse RadioStream120.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream120.Lines(0).ToString
                MainForm.Label12.Text = RadioStream120.Lines(1).ToString
                MainForm.Label17.Text = RadioStream120.Lines(2).ToString
                MainForm.Label11.Text = RadioStream120.Lines(3).ToString
                ' Label19 gets index 4.
                MainForm.Label19.Text = RadioStream120.Lines(4).ToString
                MainForm.Label7.Text = RadioStream120.Lines(5).ToString
                MainForm.Label21.Text = RadioStream120.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream120.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 122 reads RadioStream122.msf into RadioStream121.
        If RichTextBox1.Lines(0) = "AutoStartStation == 122" Then
            If File.Exists("Radio Stations/RadioStream122.msf") = True Then
                ' A new control is made on each run.
                Dim RadioStream121 As New RichTextBox
                RadioStream121.Text = File.ReadAllText("Radio Stations\RadioStream122.msf")

                ' Only index 8 is tested for emptiness.
                If RadioStream121.Lines.Length < 9 OrElse RadioStream121.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream121.Lines(0).ToString
                MainForm.Label12.Text = RadioStream121.Lines(1).ToString
                MainForm.Label17.Text = RadioStream121.Lines(2).ToString
                MainForm.Label11.Text = RadioStream121.Lines(3).ToString
                MainForm.Label19.Text = RadioStream121.Lines(4).ToString
                MainForm.Label7.Text = RadioStream121.Lines(5).ToString
                MainForm.Label21.Text = RadioStream121.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream121.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 123 reads RadioStream123.msf into RadioStream122.
        If RichTextBox1.Lines(0) = "AutoStartStation == 123" Then
            If File.Exists("Radio Stations/RadioStream123.msf") = True Then
                Dim RadioStream122 As New RichTextBox
                RadioStream122.Text = File.ReadAllText("Radio Stations\RadioStream123.msf")

                If RadioStream122.Lines.Length < 9 OrElse RadioStream122.Lines(8).ToString = "" Then
                    ' The user cannot tell from the message which file was refused.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream122.Lines(0).ToString
                MainForm.Label12.Text = RadioStream122.Lines(1).ToString
                MainForm.Label17.Text = RadioStream122.Lines(2).ToString
                MainForm.Label11.Text = RadioStream122.Lines(3).ToString
                MainForm.Label19.Text = RadioStream122.Lines(4).ToString
                MainForm.Label7.Text = RadioStream122.Lines(5).ToString
                MainForm.Label21.Text = RadioStream122.Lines(6).ToString
                ' The load starts here in the hidden window.
                decoder.WebBrowser1.Navigate(RadioStream122.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 124 reads RadioStream124.msf into RadioStream123.
        If RichTextBox1.Lines(0) = "AutoStartStation == 124" Then
            ' Both path strings must name RadioStream124.msf.
            If File.Exists("Radio Stations/RadioStream124.msf") = True Then
                Dim RadioStream123 As New RichTextBox
                RadioStream123.Text = File.ReadAllText("Radio Stations\RadioStream124.msf")

                If RadioStream123.Lines.Length < 9 OrElse RadioStream123.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream123.Lines(0).ToString
                MainForm.Label12.Text = RadioStream123.Lines(1).ToString
                MainForm.Label17.Text = RadioStream123.Lines(2).ToString
                MainForm.Label11.Text = RadioStream123.Lines(3).ToString
                ' Label19 takes the fifth line.
                MainForm.Label19.Text = RadioStream123.Lines(4).ToString
                MainForm.Label7.Text = RadioStream123.Lines(5).ToString
                MainForm.Label21.Text = RadioStream123.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream123.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 125 reads RadioStream125.msf into RadioStream124.
        If RichTextBox1.Lines(0) = "AutoStartStation == 125" Then
            If File.Exists("Radio Stations/RadioStream125.msf") = True Then
                Dim RadioStream124 As New RichTextBox
                ' Setting Text from the file lets Lines split it below.
                RadioStream124.Text = File.ReadAllText("Radio Stations\RadioStream125.msf")

                ' A short file is refused at the length test.
                If RadioStream124.Lines.Length < 9 OrElse RadioStream124.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream124.Lines(0).ToString
                MainForm.Label12.Text = RadioStream124.Lines(1).ToString
                MainForm.Label17.Text = RadioStream124.Lines(2).ToString
                MainForm.Label11.Text = RadioStream124.Lines(3).ToString
                MainForm.Label19.Text = RadioStream124.Lines(4).ToString
                MainForm.Label7.Text = RadioStream124.Lines(5).ToString
                MainForm.Label21.Text = RadioStream124.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream124.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 126 reads RadioStream126.msf into RadioStream125.
        If RichTextBox1.Lines(0) = "AutoStartStation == 126" Then
            If File.Exists("Radio Stations/RadioStream126.msf") = True Then
                Dim RadioStream125 As New RichTextBox
                RadioStream125.Text = File.ReadAllText("Radio Stations\RadioStream126.msf")

                If RadioStream125.Lines.Length < 9 OrElse RadioStream125.Lines(8).ToString = "" Then
                    ' The message box blocks until it is closed.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream125.Lines(0).ToString
                MainForm.Label12.Text = RadioStream125.Lines(1).ToString
                MainForm.Label17.Text = RadioStream125.Lines(2).ToString
                MainForm.Label11.Text = RadioStream125.Lines(3).ToString
                MainForm.Label19.Text = RadioStream125.Lines(4).ToString
                MainForm.Label7.Text = RadioStream125.Lines(5).ToString
                MainForm.Label21.Text = RadioStream125.Lines(6).ToString
                ' The ninth line is passed unchanged.
                decoder.WebBrowser1.Navigate(RadioStream125.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 127 reads RadioStream127.msf into RadioStream126.
        If RichTextBox1.Lines(0) = "AutoStartStation == 127" Then
            ' A missing file leaves station 127 off with no message.
            If File.Exists("Radio Stations/RadioStream127.msf") = True Then
                Dim RadioStream126 As New RichTextBox
                RadioStream126.Text = File.ReadAllText("Radio Stations\RadioStream127.msf")

                If RadioStream126.Lines.Length < 9 OrElse RadioStream126.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream126.Lines(0).ToString
                MainForm.Label12.Text = RadioStream126.Lines(1).ToString
                MainForm.Label17.Text = RadioStream126.Lines(2).ToString
                MainForm.Label11.Text = RadioStream126.Lines(3).ToString
                ' Label19 takes index 4.
                MainForm.Label19.Text = RadioStream126.Lines(4).ToString
                MainForm.Label7.Text = RadioStream126.Lines(5).ToString
                MainForm.Label21.Text = RadioStream126.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream126.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 128 reads RadioStream128.msf into RadioStream127.
        If RichTextBox1.Lines(0) = "AutoStartStation == 128" Then
            If File.Exists("Radio Stations/RadioStream128.msf") = True Then
                ' The control lives only in this If.
                Dim RadioStream127 As New RichTextBox
                RadioStream127.Text = File.ReadAllText("Radio Stations\RadioStream128.msf")

                ' With Length 8 the file is one line short.
                If RadioStream127.Lines.Length < 9 OrElse RadioStream127.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream127.Lines(0).ToString
                MainForm.Label12.Text = RadioStream127.Lines(1).ToString
                MainForm.Label17.Text = RadioStream127.Lines(2).ToString
                MainForm.Label11.Text = RadioStream127.Lines(3).ToString
                MainForm.Label19.Text = RadioStream127.Lines(4).ToString
                MainForm.Label7.Text = RadioStream127.Lines(5).ToString
                MainForm.Label21.Text = RadioStream127.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream127.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 129 reads RadioStream129.msf into RadioStream128.
        If RichTextBox1.Lines(0) = "AutoStartStation == 129" Then
            If File.Exists("Radio Stations/RadioStream129.msf") = True Then
                Dim RadioStream128 As New RichTextBox
                RadioStream128.Text = File.ReadAllText("Radio Stations\RadioStream129.msf")

                If RadioStream128.Lines.Length < 9 OrElse RadioStream128.Lines(8).ToString = "" Then
                    ' Exit follows once the message is closed.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream128.Lines(0).ToString
                MainForm.Label12.Text = RadioStream128.Lines(1).ToString
                MainForm.Label17.Text = RadioStream128.Lines(2).ToString
                MainForm.Label11.Text = RadioStream128.Lines(3).ToString
                MainForm.Label19.Text = RadioStream128.Lines(4).ToString
                MainForm.Label7.Text = RadioStream128.Lines(5).ToString
                MainForm.Label21.Text = RadioStream128.Lines(6).ToString
                ' Navigate returns before the load finishes.
                decoder.WebBrowser1.Navigate(RadioStream128.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 130 reads RadioStream130.msf into RadioStream129.
        If RichTextBox1.Lines(0) = "AutoStartStation == 130" Then
            ' The test uses "/" and the read uses "\" for the same RadioStream130.msf.
            If File.Exists("Radio Stations/RadioStream130.msf") = True Then
                Dim RadioStream129 As New RichTextBox
                RadioStream129.Text = File.ReadAllText("Radio Stations\RadioStream130.msf")

                If RadioStream129.Lines.Length < 9 OrElse RadioStream129.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream129.Lines(0).ToString
                MainForm.Label12.Text = RadioStream129.Lines(1).ToString
                MainForm.Label17.Text = RadioStream129.Lines(2).ToString
                MainForm.Label11.Text = RadioStream129.Lines(3).ToString
                ' Label19 is filled from index 4.
                MainForm.Label19.Text = RadioStream129.Lines(4).ToString
                MainForm.Label7.Text = RadioStream129.Lines(5).ToString
                MainForm.Label21.Text = RadioStream129.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream129.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 131 reads RadioStream131.msf into RadioStream130.
        If RichTextBox1.Lines(0) = "AutoStartStation == 131" Then
            If File.Exists("Radio Stations/RadioStream131.msf") = True Then
                Dim RadioStream130 As New RichTextBox
                ' The whole file is read in one call.
                RadioStream130.Text = File.ReadAllText("Radio Stations\RadioStream131.msf")

                ' A ninth line of spaces passes.
                If RadioStream130.Lines.Length < 9 OrElse RadioStream130.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream130.Lines(0).ToString
                MainForm.Label12.Text = RadioStream130.Lines(1).ToString
                MainForm.Label17.Text = RadioStream130.Lines(2).ToString
                MainForm.Label11.Text = RadioStream130.Lines(3).ToString
                MainForm.Label19.Text = RadioStream130.Lines(4).ToString
                MainForm.Label7.Text = RadioStream130.Lines(5).ToString
                MainForm.Label21.Text = RadioStream130.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream130.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 132 reads RadioStream132.msf into RadioStream131.
        If RichTextBox1.Lines(0) = "AutoStartStation == 132" Then
            If File.Exists("Radio Stations/RadioStream132.msf") = True Then
                Dim RadioStream131 As New RichTextBox
                RadioStream131.Text = File.ReadAllText("Radio Stations\RadioStream132.msf")

                If RadioStream131.Lines.Length < 9 OrElse RadioStream131.Lines(8).ToString = "" Then
                    ' The same message is shown as for every other station.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream131.Lines(0).ToString
                MainForm.Label12.Text = RadioStream131.Lines(1).ToString
                MainForm.Label17.Text = RadioStream131.Lines(2).ToString
                MainForm.Label11.Text = RadioStream131.Lines(3).ToString
                MainForm.Label19.Text = RadioStream131.Lines(4).ToString
                MainForm.Label7.Text = RadioStream131.Lines(5).ToString
                MainForm.Label21.Text = RadioStream131.Lines(6).ToString
                ' The address load is the last step for station 132.
                decoder.WebBrowser1.Navigate(RadioStream131.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 133 reads RadioStream133.msf into RadioStream132.
        If RichTextBox1.Lines(0) = "AutoStartStation == 133" Then
            ' A False result ends this block silently.
            If File.Exists("Radio Stations/RadioStream133.msf") = True Then
                Dim RadioStream132 As New RichTextBox
                RadioStream132.Text = File.ReadAllText("Radio Stations\RadioStream133.msf")

                If RadioStream132.Lines.Length < 9 OrElse RadioStream132.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream132.Lines(0).ToString
                MainForm.Label12.Text = RadioStream132.Lines(1).ToString
                MainForm.Label17.Text = RadioStream132.Lines(2).ToString
                MainForm.Label11.Text = RadioStream132.Lines(3).ToString
                ' Label19 takes the fifth line.
                MainForm.Label19.Text = RadioStream132.Lines(4).ToString
                MainForm.Label7.Text = RadioStream132.Lines(5).ToString
                MainForm.Label21.Text = RadioStream132.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream132.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 134 reads RadioStream134.msf into RadioStream133.
        If RichTextBox1.Lines(0) = "AutoStartStation == 134" Then
            If File.Exists("Radio Stations/RadioStream134.msf") = True Then
                ' A fresh control is made on each run.
                Dim RadioStream133 As New RichTextBox
                RadioStream133.Text = File.ReadAllText("Radio Stations\RadioStream134.msf")

                ' Nine lines with a non-empty ninth are needed.
                If RadioStream133.Lines.Length < 9 OrElse RadioStream133.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream133.Lines(0).ToString
                MainForm.Label12.Text = RadioStream133.Lines(1).ToString
                MainForm.Label17.Text = RadioStream133.Lines(2).ToString
                MainForm.Label11.Text = RadioStream133.Lines(3).ToString
                MainForm.Label19.Text = RadioStream133.Lines(4).ToString
                MainForm.Label7.Text = RadioStream133.Lines(5).ToString
                MainForm.Label21.Text = RadioStream133.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream133.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 135 reads RadioStream135.msf into RadioStream134.
        If RichTextBox1.Lines(0) = "AutoStartStation == 135" Then
            If File.Exists("Radio Stations/RadioStream135.msf") = True Then
                Dim RadioStream134 As New RichTextBox
                RadioStream134.Text = File.ReadAllText("Radio Stations\RadioStream135.msf")

                If RadioStream134.Lines.Length < 9 OrElse RadioStream134.Lines(8).ToString = "" Then
                    ' Exiting after the message leaves MainForm as it was.
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream134.Lines(0).ToString
                MainForm.Label12.Text = RadioStream134.Lines(1).ToString
                MainForm.Label17.Text = RadioStream134.Lines(2).ToString
                MainForm.Label11.Text = RadioStream134.Lines(3).ToString
                MainForm.Label19.Text = RadioStream134.Lines(4).ToString
                MainForm.Label7.Text = RadioStream134.Lines(5).ToString
                MainForm.Label21.Text = RadioStream134.Lines(6).ToString
                ' The ninth line goes to Navigate untrimmed.
                decoder.WebBrowser1.Navigate(RadioStream134.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 136 reads RadioStream136.msf into RadioStream135.
        If RichTextBox1.Lines(0) = "AutoStartStation == 136" Then
            ' The folder name must match in both path strings.
            If File.Exists("Radio Stations/RadioStream136.msf") = True Then
                Dim RadioStream135 As New RichTextBox
                RadioStream135.Text = File.ReadAllText("Radio Stations\RadioStream136.msf")

                If RadioStream135.Lines.Length < 9 OrElse RadioStream135.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream135.Lines(0).ToString
                MainForm.Label12.Text = RadioStream135.Lines(1).ToString
                MainForm.Label17.Text = RadioStream135.Lines(2).ToString
                MainForm.Label11.Text = RadioStream135.Lines(3).ToString
                ' Label19 gets index 4.
                MainForm.Label19.Text = RadioStream135.Lines(4).ToString
                MainForm.Label7.Text = RadioStream135.Lines(5).ToString
                MainForm.Label21.Text = RadioStream135.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream135.Lines(8).ToString)
            Else

            End If
        End If

        ' Station 137 reads RadioStream137.msf into RadioStream136.
        If RichTextBox1.Lines(0) = "AutoStartStation == 137" Then
            If File.Exists("Radio Stations/RadioStream137.msf") = True Then
                Dim RadioStream136 As New RichTextBox
                ' ReadAllText closes RadioStream137.msf before returning.
                RadioStream136.Text = File.ReadAllText("Radio Stations\RadioStream137.msf")

                ' A short file or an empty ninth line is refused.
                If RadioStream136.Lines.Length < 9 OrElse RadioStream136.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream136.Lines(0).ToString
                MainForm.Label12.Text = RadioStream136.Lines(1).ToString
                MainForm.Label17.Text = RadioStream136.Lines(2).ToString
                MainForm.Label11.Text = RadioStream136.Lines(3).ToString
                MainForm.Label19.Text = RadioStream136.Lines(4).ToString
                MainForm.Label7.Text = RadioStream136.Lines(5).ToString
                MainForm.Label21.Text = RadioStream136.Lines(6).ToString
                decoder.WebBrowser1.Navigate(RadioStream136.Lines(8).ToString)
            Else

            End If
        End If

        ' 138 is the highest number any block compares. A first line naming 139 or higher matches
        ' no block, so the click ends after preloading with no station started and no message.
        If RichTextBox1.Lines(0) = "AutoStartStation == 138" Then
            ' If RadioStream138.msf is missing, this last block ends silently and the handler
            ' returns.
            If File.Exists("Radio Stations/RadioStream138.msf") = True Then
                Dim RadioStream137 As New RichTextBox
                RadioStream137.Text = File.ReadAllText("Radio Stations\RadioStream138.msf")

                ' With Length 8 the file is refused at the length test, before any label changes.
                If RadioStream137.Lines.Length < 9 OrElse RadioStream137.Lines(8).ToString = "" Then
                    MsgBox("Invalid stream file")
                    ' This is the last early exit. Past this block the handler ends in any case.
                    Exit Sub
                End If

                MainForm.Label2.Text = RadioStream137.Lines(0).ToString
                MainForm.Label12.Text = RadioStream137.Lines(1).ToString
                MainForm.Label17.Text = RadioStream137.Lines(2).ToString
                MainForm.Label11.Text = RadioStream137.Lines(3).ToString
                MainForm.Label19.Text = RadioStream137.Lines(4).ToString
                MainForm.Label7.Text = RadioStream137.Lines(5).ToString
                MainForm.Label21.Text = RadioStream137.Lines(6).ToString
                ' This is the last Navigate call in the handler, and it returns before the load
                ' completes.
                decoder.WebBrowser1.Navigate(RadioStream137.Lines(8).ToString)
            Else

            End If
        End If

    End Sub

End Class
