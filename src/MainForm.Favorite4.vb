Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The 138 tests are separate If blocks, not ElseIf, so every comparison runs on each click
    ''' unless a short file triggers Exit Sub. Each test compares against a different full string,
    ''' and nothing in this handler writes RichTextBox1, so at most one block loads a file.
    ''' RichTextBox1 must hold at least six lines, or Lines(5) throws IndexOutOfRangeException at
    ''' the first test. When no test matches, or the matching file is missing, labels, decoder page
    ''' and Favorites keep their state, apart from whatever Button20's handlers did.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click

        ' PerformClick raises Button20's Click event synchronously when the button is enabled and
        ' visible. Its handlers therefore finish before RichTextBox1.Lines(5) is first read, and
        ' anything they write there decides which slot is chosen.
        Button20.PerformClick()

        ' Whole-string equality separates the slots: "FavoriteStation4 == 1" matches here, while
        ' "FavoriteStation4 == 10" or the same text with a trailing space does not.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 1" Then
            ' When RadioStream1.msf is absent, the block is skipped with no message, so the labels
            ' and the decoder's page stay on the previous station.
            If System.IO.File.Exists("Radio Stations/RadioStream1.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata1 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream1.msf", System.Text.Encoding.UTF8)

                ' A fresh RichTextBox that is never placed on a form is built on each click, only
                ' to split the loaded text into its Lines array.
                Dim FavoriteArray1 As New RichTextBox
                FavoriteArray1.Text = Loaddata1

                ' An empty first line gets a fixed caption so Label2 is not blank. A line of
                ' spaces is not empty and is shown as it is. A completely empty file has no lines,
                ' so the check below refuses it instead.
                If FavoriteArray1.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray1.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray1.Lines(0).ToString
                End If

                ' The file needs at least nine lines (indices 0 to 8). With fewer, the first index
                ' past the end is never read: the check above exits before any label gets the
                ' new station's text, while the stream and the list stay as they were. Example: a
                ' seven-line file shows "Invalid stream file" and leaves every label unchanged.
                Label12.Text = FavoriteArray1.Lines(1).ToString
                Label17.Text = FavoriteArray1.Lines(2).ToString
                Label11.Text = FavoriteArray1.Lines(3).ToString
                Label19.Text = FavoriteArray1.Lines(4).ToString
                ' Index 5 of the station file goes to Label7. This is the file's own sixth line
                ' and is unrelated to RichTextBox1's sixth line, which picks the slot.
                Label7.Text = FavoriteArray1.Lines(5).ToString
                Label21.Text = FavoriteArray1.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 1's text, so the labels
                ' are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray1.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 2" maps straight to the
        ' file name RadioStream2.msf, and a leading zero such as "== 02" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 2" Then
            If System.IO.File.Exists("Radio Stations/RadioStream2.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata2 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream2.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray2 As New RichTextBox
                FavoriteArray2.Text = Loaddata2

                If FavoriteArray2.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray2.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray2.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray2.Lines(1).ToString
                Label17.Text = FavoriteArray2.Lines(2).ToString
                Label11.Text = FavoriteArray2.Lines(3).ToString
                Label19.Text = FavoriteArray2.Lines(4).ToString
                Label7.Text = FavoriteArray2.Lines(5).ToString
                Label21.Text = FavoriteArray2.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray2.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 2 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 3".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 3" Then
            ' The existence check writes "/" and the read writes "\". Windows accepts both, and
            ' both resolve against the process's current directory, which need not be the program
            ' folder.
            If System.IO.File.Exists("Radio Stations/RadioStream3.msf") Then
                ' ReadAllText loads all of RadioStream3.msf decoded as UTF-8. No Try surrounds it,
                ' so an I/O error here ends the handler with the form untouched.
                Dim Loaddata3 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream3.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray3 As New RichTextBox
                FavoriteArray3.Text = Loaddata3

                If FavoriteArray3.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray3.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray3.Lines(0).ToString
                End If

                ' If RadioStream3.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray3.Lines(1).ToString
                Label17.Text = FavoriteArray3.Lines(2).ToString
                Label11.Text = FavoriteArray3.Lines(3).ToString
                Label19.Text = FavoriteArray3.Lines(4).ToString
                Label7.Text = FavoriteArray3.Lines(5).ToString
                Label21.Text = FavoriteArray3.Lines(6).ToString

                ' Index 8 of RadioStream3.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray3.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 4",
        ' control drops to the test for slot 5 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 4" Then
            If System.IO.File.Exists("Radio Stations/RadioStream4.msf") Then
                Dim Loaddata4 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream4.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray4 As New RichTextBox
                FavoriteArray4.Text = Loaddata4

                If FavoriteArray4.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray4.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray4.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray4.Lines(1).ToString
                Label17.Text = FavoriteArray4.Lines(2).ToString
                Label11.Text = FavoriteArray4.Lines(3).ToString
                Label19.Text = FavoriteArray4.Lines(4).ToString
                Label7.Text = FavoriteArray4.Lines(5).ToString
                Label21.Text = FavoriteArray4.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 4's text, so the labels
                ' are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray4.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 5 is the only value that selects RadioStream5.msf. The comparison covers the whole
        ' line, so "FavoriteStation4 ==5" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 5" Then
            ' Only existence is tested here. An empty or truncated RadioStream5.msf still passes
            ' and is turned away by the nine-line check below.
            If System.IO.File.Exists("Radio Stations/RadioStream5.msf") Then
                Dim Loaddata5 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream5.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray5 As New RichTextBox
                FavoriteArray5.Text = Loaddata5

                If FavoriteArray5.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray5.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray5.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray5.Lines(1).ToString
                Label17.Text = FavoriteArray5.Lines(2).ToString
                Label11.Text = FavoriteArray5.Lines(3).ToString
                Label19.Text = FavoriteArray5.Lines(4).ToString
                Label7.Text = FavoriteArray5.Lines(5).ToString
                Label21.Text = FavoriteArray5.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray5.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' Runs only when line index 5 of RichTextBox1 is exactly "FavoriteStation4 == 6", so this
        ' block reads RadioStream6.msf and no other file.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 6" Then
            If System.IO.File.Exists("Radio Stations/RadioStream6.msf") Then
                ' ReadAllText loads all of RadioStream6.msf decoded as UTF-8. No Try surrounds it,
                ' so an I/O error here ends the handler with the form untouched.
                Dim Loaddata6 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream6.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray6 As New RichTextBox
                FavoriteArray6.Text = Loaddata6

                If FavoriteArray6.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray6.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray6.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray6.Lines(1).ToString
                Label17.Text = FavoriteArray6.Lines(2).ToString
                Label11.Text = FavoriteArray6.Lines(3).ToString
                Label19.Text = FavoriteArray6.Lines(4).ToString
                Label7.Text = FavoriteArray6.Lines(5).ToString
                Label21.Text = FavoriteArray6.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray6.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 6. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

        ' Whole-string equality separates the slots: "FavoriteStation4 == 7" matches here, while
        ' "FavoriteStation4 == 70" or the same text with a trailing space does not.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 7" Then
            ' A file created or removed between clicks is picked up on the next click, because the
            ' existence check runs again each time slot 7 is chosen.
            If System.IO.File.Exists("Radio Stations/RadioStream7.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata7 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream7.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray7 As New RichTextBox
                FavoriteArray7.Text = Loaddata7

                If FavoriteArray7.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray7.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray7.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray7.Lines(1).ToString
                Label17.Text = FavoriteArray7.Lines(2).ToString
                Label11.Text = FavoriteArray7.Lines(3).ToString
                Label19.Text = FavoriteArray7.Lines(4).ToString
                Label7.Text = FavoriteArray7.Lines(5).ToString
                Label21.Text = FavoriteArray7.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray7.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 8" maps straight to
        ' RadioStream8.msf, and a leading zero such as "== 08" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 8" Then
            If System.IO.File.Exists("Radio Stations/RadioStream8.msf") Then
                Dim Loaddata8 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream8.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray8 As New RichTextBox
                FavoriteArray8.Text = Loaddata8

                If FavoriteArray8.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray8.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray8.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray8.Lines(1).ToString
                Label17.Text = FavoriteArray8.Lines(2).ToString
                Label11.Text = FavoriteArray8.Lines(3).ToString
                Label19.Text = FavoriteArray8.Lines(4).ToString
                Label7.Text = FavoriteArray8.Lines(5).ToString
                Label21.Text = FavoriteArray8.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray8.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 8 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 9".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 9" Then
            ' When RadioStream9.msf is absent, the block is skipped with no message, so the labels
            ' and the decoder's page stay on the previous station.
            If System.IO.File.Exists("Radio Stations/RadioStream9.msf") Then
                Dim Loaddata9 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream9.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray9 As New RichTextBox
                FavoriteArray9.Text = Loaddata9

                If FavoriteArray9.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray9.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray9.Lines(0).ToString
                End If

                ' If RadioStream9.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray9.Lines(1).ToString
                Label17.Text = FavoriteArray9.Lines(2).ToString
                Label11.Text = FavoriteArray9.Lines(3).ToString
                Label19.Text = FavoriteArray9.Lines(4).ToString
                Label7.Text = FavoriteArray9.Lines(5).ToString
                Label21.Text = FavoriteArray9.Lines(6).ToString

                ' Index 8 of RadioStream9.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray9.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 10",
        ' control drops to the test for slot 11 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 10" Then
            If System.IO.File.Exists("Radio Stations/RadioStream10.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata10 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream10.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray10 As New RichTextBox
                FavoriteArray10.Text = Loaddata10

                If FavoriteArray10.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray10.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray10.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray10.Lines(1).ToString
                Label17.Text = FavoriteArray10.Lines(2).ToString
                Label11.Text = FavoriteArray10.Lines(3).ToString
                Label19.Text = FavoriteArray10.Lines(4).ToString
                ' Index 5 of RadioStream10.msf goes to Label7. This is the file's own sixth line
                ' and is unrelated to RichTextBox1's sixth line, which picked slot 10.
                Label7.Text = FavoriteArray10.Lines(5).ToString
                Label21.Text = FavoriteArray10.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray10.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 11 is the only value that selects RadioStream11.msf. The comparison covers the
        ' whole line, so "FavoriteStation4 ==11" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 11" Then
            ' The existence check writes "/" and the read writes "\". Windows accepts both, and
            ' both resolve against the process's current directory, which need not be the program
            ' folder.
            If System.IO.File.Exists("Radio Stations/RadioStream11.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata11 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream11.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray11 As New RichTextBox
                FavoriteArray11.Text = Loaddata11

                If FavoriteArray11.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray11.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray11.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray11.Lines(1).ToString
                Label17.Text = FavoriteArray11.Lines(2).ToString
                Label11.Text = FavoriteArray11.Lines(3).ToString
                Label19.Text = FavoriteArray11.Lines(4).ToString
                Label7.Text = FavoriteArray11.Lines(5).ToString
                Label21.Text = FavoriteArray11.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray11.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' Runs only when line index 5 of RichTextBox1 is exactly "FavoriteStation4 == 12", so this
        ' block reads RadioStream12.msf and no other file.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 12" Then
            If System.IO.File.Exists("Radio Stations/RadioStream12.msf") Then
                Dim Loaddata12 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream12.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray12 As New RichTextBox
                FavoriteArray12.Text = Loaddata12

                If FavoriteArray12.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray12.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray12.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray12.Lines(1).ToString
                Label17.Text = FavoriteArray12.Lines(2).ToString
                Label11.Text = FavoriteArray12.Lines(3).ToString
                Label19.Text = FavoriteArray12.Lines(4).ToString
                Label7.Text = FavoriteArray12.Lines(5).ToString
                Label21.Text = FavoriteArray12.Lines(6).ToString

                ' Index 8 of RadioStream12.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray12.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 12. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

        ' Whole-string equality separates the slots: "FavoriteStation4 == 13" matches here, while
        ' "FavoriteStation4 == 130" is handled only by the slot 130 test further down.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 13" Then
            ' Only existence is tested here. An empty or truncated RadioStream13.msf still passes
            ' and is turned away by the nine-line check below.
            If System.IO.File.Exists("Radio Stations/RadioStream13.msf") Then
                Dim Loaddata13 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream13.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray13 As New RichTextBox
                FavoriteArray13.Text = Loaddata13

                If FavoriteArray13.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray13.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray13.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray13.Lines(1).ToString
                Label17.Text = FavoriteArray13.Lines(2).ToString
                Label11.Text = FavoriteArray13.Lines(3).ToString
                Label19.Text = FavoriteArray13.Lines(4).ToString
                Label7.Text = FavoriteArray13.Lines(5).ToString
                Label21.Text = FavoriteArray13.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 13's text, so the
                ' labels are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray13.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 14" maps straight to
        ' RadioStream14.msf, and a leading zero such as "== 014" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 14" Then
            If System.IO.File.Exists("Radio Stations/RadioStream14.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata14 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream14.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray14 As New RichTextBox
                FavoriteArray14.Text = Loaddata14

                If FavoriteArray14.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray14.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray14.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray14.Lines(1).ToString
                Label17.Text = FavoriteArray14.Lines(2).ToString
                Label11.Text = FavoriteArray14.Lines(3).ToString
                Label19.Text = FavoriteArray14.Lines(4).ToString
                Label7.Text = FavoriteArray14.Lines(5).ToString
                Label21.Text = FavoriteArray14.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray14.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 14 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 15".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 15" Then
            ' A file created or removed between clicks is picked up on the next click, because the
            ' existence check runs again each time slot 15 is chosen.
            If System.IO.File.Exists("Radio Stations/RadioStream15.msf") Then
                ' ReadAllText loads all of RadioStream15.msf decoded as UTF-8. No Try surrounds
                ' it, so an I/O error here ends the handler with the form untouched.
                Dim Loaddata15 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream15.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray15 As New RichTextBox
                FavoriteArray15.Text = Loaddata15

                If FavoriteArray15.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray15.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray15.Lines(0).ToString
                End If

                ' If RadioStream15.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray15.Lines(1).ToString
                Label17.Text = FavoriteArray15.Lines(2).ToString
                Label11.Text = FavoriteArray15.Lines(3).ToString
                Label19.Text = FavoriteArray15.Lines(4).ToString
                Label7.Text = FavoriteArray15.Lines(5).ToString
                Label21.Text = FavoriteArray15.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray15.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 16",
        ' control drops to the test for slot 17 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 16" Then
            If System.IO.File.Exists("Radio Stations/RadioStream16.msf") Then
                Dim Loaddata16 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream16.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray16 As New RichTextBox
                FavoriteArray16.Text = Loaddata16

                If FavoriteArray16.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray16.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray16.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray16.Lines(1).ToString
                Label17.Text = FavoriteArray16.Lines(2).ToString
                Label11.Text = FavoriteArray16.Lines(3).ToString
                Label19.Text = FavoriteArray16.Lines(4).ToString
                Label7.Text = FavoriteArray16.Lines(5).ToString
                Label21.Text = FavoriteArray16.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 16's text, so the
                ' labels are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray16.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 17 is the only value that selects RadioStream17.msf. The comparison covers the
        ' whole line, so "FavoriteStation4 ==17" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 17" Then
            ' When RadioStream17.msf is absent, the block is skipped with no message, so the
            ' labels and the decoder's page stay on the previous station.
            If System.IO.File.Exists("Radio Stations/RadioStream17.msf") Then
                Dim Loaddata17 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream17.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray17 As New RichTextBox
                FavoriteArray17.Text = Loaddata17

                If FavoriteArray17.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray17.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray17.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray17.Lines(1).ToString
                Label17.Text = FavoriteArray17.Lines(2).ToString
                Label11.Text = FavoriteArray17.Lines(3).ToString
                Label19.Text = FavoriteArray17.Lines(4).ToString
                Label7.Text = FavoriteArray17.Lines(5).ToString
                Label21.Text = FavoriteArray17.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray17.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' Runs only when line index 5 of RichTextBox1 is exactly "FavoriteStation4 == 18", so this
        ' block reads RadioStream18.msf and no other file.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 18" Then
            If System.IO.File.Exists("Radio Stations/RadioStream18.msf") Then
                ' ReadAllText loads all of RadioStream18.msf decoded as UTF-8. No Try surrounds
                ' it, so an I/O error here ends the handler with the form untouched.
                Dim Loaddata18 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream18.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray18 As New RichTextBox
                FavoriteArray18.Text = Loaddata18

                If FavoriteArray18.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray18.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray18.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray18.Lines(1).ToString
                Label17.Text = FavoriteArray18.Lines(2).ToString
                Label11.Text = FavoriteArray18.Lines(3).ToString
                Label19.Text = FavoriteArray18.Lines(4).ToString
                Label7.Text = FavoriteArray18.Lines(5).ToString
                Label21.Text = FavoriteArray18.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray18.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 18. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

        ' Whole-string equality separates the slots: "FavoriteStation4 == 19" matches here, while
        ' "FavoriteStation4 == 190" or the same text with a trailing space does not.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 19" Then
            ' The existence check writes "/" and the read writes "\". Windows accepts both, and
            ' both resolve against the process's current directory, which need not be the program
            ' folder.
            If System.IO.File.Exists("Radio Stations/RadioStream19.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata19 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream19.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray19 As New RichTextBox
                FavoriteArray19.Text = Loaddata19

                If FavoriteArray19.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray19.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray19.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray19.Lines(1).ToString
                Label17.Text = FavoriteArray19.Lines(2).ToString
                Label11.Text = FavoriteArray19.Lines(3).ToString
                Label19.Text = FavoriteArray19.Lines(4).ToString
                Label7.Text = FavoriteArray19.Lines(5).ToString
                Label21.Text = FavoriteArray19.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray19.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 20" maps straight to
        ' RadioStream20.msf, and a leading zero such as "== 020" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 20" Then
            If System.IO.File.Exists("Radio Stations/RadioStream20.msf") Then
                Dim Loaddata20 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream20.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray20 As New RichTextBox
                FavoriteArray20.Text = Loaddata20

                If FavoriteArray20.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray20.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Label2 is the only label with a fallback. Empty lines at indices 1 to 6
                    ' simply blank their labels.
                    Label2.Text = FavoriteArray20.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray20.Lines(1).ToString
                Label17.Text = FavoriteArray20.Lines(2).ToString
                Label11.Text = FavoriteArray20.Lines(3).ToString
                Label19.Text = FavoriteArray20.Lines(4).ToString
                Label7.Text = FavoriteArray20.Lines(5).ToString
                Label21.Text = FavoriteArray20.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray20.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 20 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 21".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 21" Then
            ' Only existence is tested here. An empty or truncated RadioStream21.msf still passes
            ' and is turned away by the nine-line check below.
            If System.IO.File.Exists("Radio Stations/RadioStream21.msf") Then
                Dim Loaddata21 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream21.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray21 As New RichTextBox
                FavoriteArray21.Text = Loaddata21

                If FavoriteArray21.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray21.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray21.Lines(0).ToString
                End If

                ' If RadioStream21.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray21.Lines(1).ToString
                Label17.Text = FavoriteArray21.Lines(2).ToString
                Label11.Text = FavoriteArray21.Lines(3).ToString
                Label19.Text = FavoriteArray21.Lines(4).ToString
                Label7.Text = FavoriteArray21.Lines(5).ToString
                Label21.Text = FavoriteArray21.Lines(6).ToString

                ' Index 8 of RadioStream21.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray21.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 22",
        ' control drops to the test for slot 23 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 22" Then
            If System.IO.File.Exists("Radio Stations/RadioStream22.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata22 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream22.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray22 As New RichTextBox
                FavoriteArray22.Text = Loaddata22

                If FavoriteArray22.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray22.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray22.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray22.Lines(1).ToString
                Label17.Text = FavoriteArray22.Lines(2).ToString
                Label11.Text = FavoriteArray22.Lines(3).ToString
                Label19.Text = FavoriteArray22.Lines(4).ToString
                Label7.Text = FavoriteArray22.Lines(5).ToString
                Label21.Text = FavoriteArray22.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray22.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 23 is the only value that selects RadioStream23.msf. The comparison covers the
        ' whole line, so "FavoriteStation4 ==23" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 23" Then
            ' A file created or removed between clicks is picked up on the next click, because the
            ' existence check runs again each time slot 23 is chosen.
            If System.IO.File.Exists("Radio Stations/RadioStream23.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata23 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream23.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray23 As New RichTextBox
                FavoriteArray23.Text = Loaddata23

                If FavoriteArray23.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray23.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray23.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray23.Lines(1).ToString
                Label17.Text = FavoriteArray23.Lines(2).ToString
                Label11.Text = FavoriteArray23.Lines(3).ToString
                Label19.Text = FavoriteArray23.Lines(4).ToString
                Label7.Text = FavoriteArray23.Lines(5).ToString
                Label21.Text = FavoriteArray23.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray23.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' Runs only when line index 5 of RichTextBox1 is exactly "FavoriteStation4 == 24", so this
        ' block reads RadioStream24.msf and no other file.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 24" Then
            If System.IO.File.Exists("Radio Stations/RadioStream24.msf") Then
                Dim Loaddata24 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream24.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray24 As New RichTextBox
                FavoriteArray24.Text = Loaddata24

                If FavoriteArray24.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray24.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray24.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray24.Lines(1).ToString
                Label17.Text = FavoriteArray24.Lines(2).ToString
                Label11.Text = FavoriteArray24.Lines(3).ToString
                Label19.Text = FavoriteArray24.Lines(4).ToString
                Label7.Text = FavoriteArray24.Lines(5).ToString
                Label21.Text = FavoriteArray24.Lines(6).ToString

                ' Index 8 of RadioStream24.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray24.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 24. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

        ' Whole-string equality separates the slots: "FavoriteStation4 == 25" matches here, while
        ' "FavoriteStation4 == 250" or the same text with a trailing space does not.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 25" Then
            ' When RadioStream25.msf is absent, the block is skipped with no message, so the
            ' labels and the decoder's page stay on the previous station.
            If System.IO.File.Exists("Radio Stations/RadioStream25.msf") Then
                Dim Loaddata25 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream25.msf", System.Text.Encoding.UTF8)

                ' A fresh RichTextBox that is never placed on a form is built each time, only to
                ' split the loaded text into its Lines array.
                Dim FavoriteArray25 As New RichTextBox
                FavoriteArray25.Text = Loaddata25

                If FavoriteArray25.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray25.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray25.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray25.Lines(1).ToString
                Label17.Text = FavoriteArray25.Lines(2).ToString
                Label11.Text = FavoriteArray25.Lines(3).ToString
                Label19.Text = FavoriteArray25.Lines(4).ToString
                Label7.Text = FavoriteArray25.Lines(5).ToString
                Label21.Text = FavoriteArray25.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 25's text, so the
                ' labels are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray25.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 26" maps straight to
        ' RadioStream26.msf, and a leading zero such as "== 026" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 26" Then
            If System.IO.File.Exists("Radio Stations/RadioStream26.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata26 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream26.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray26 As New RichTextBox
                FavoriteArray26.Text = Loaddata26

                If FavoriteArray26.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray26.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray26.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray26.Lines(1).ToString
                Label17.Text = FavoriteArray26.Lines(2).ToString
                Label11.Text = FavoriteArray26.Lines(3).ToString
                Label19.Text = FavoriteArray26.Lines(4).ToString
                Label7.Text = FavoriteArray26.Lines(5).ToString
                Label21.Text = FavoriteArray26.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray26.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 26 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 27".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 27" Then
            ' The existence check writes "/" and the read writes "\". Windows accepts both, and
            ' both resolve against the process's current directory, which need not be the program
            ' folder.
            If System.IO.File.Exists("Radio Stations/RadioStream27.msf") Then
                ' ReadAllText loads all of RadioStream27.msf decoded as UTF-8. No Try surrounds
                ' it, so an I/O error here ends the handler with the form untouched.
                Dim Loaddata27 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream27.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray27 As New RichTextBox
                FavoriteArray27.Text = Loaddata27

                If FavoriteArray27.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray27.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray27.Lines(0).ToString
                End If

                ' If RadioStream27.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray27.Lines(1).ToString
                Label17.Text = FavoriteArray27.Lines(2).ToString
                Label11.Text = FavoriteArray27.Lines(3).ToString
                Label19.Text = FavoriteArray27.Lines(4).ToString
                Label7.Text = FavoriteArray27.Lines(5).ToString
                Label21.Text = FavoriteArray27.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray27.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 28",
        ' control drops to the test for slot 29 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 28" Then
            If System.IO.File.Exists("Radio Stations/RadioStream28.msf") Then
                Dim Loaddata28 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream28.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray28 As New RichTextBox
                FavoriteArray28.Text = Loaddata28

                If FavoriteArray28.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray28.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray28.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray28.Lines(1).ToString
                Label17.Text = FavoriteArray28.Lines(2).ToString
                Label11.Text = FavoriteArray28.Lines(3).ToString
                Label19.Text = FavoriteArray28.Lines(4).ToString
                Label7.Text = FavoriteArray28.Lines(5).ToString
                Label21.Text = FavoriteArray28.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 28's text, so the
                ' labels are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray28.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 29 is the only value that selects RadioStream29.msf. The comparison covers the
        ' whole line, so "FavoriteStation4 ==29" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 29" Then
            ' Only existence is tested here. An empty or truncated RadioStream29.msf still passes
            ' and is turned away by the nine-line check below.
            If System.IO.File.Exists("Radio Stations/RadioStream29.msf") Then
                Dim Loaddata29 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream29.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray29 As New RichTextBox
                FavoriteArray29.Text = Loaddata29

                If FavoriteArray29.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray29.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray29.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray29.Lines(1).ToString
                Label17.Text = FavoriteArray29.Lines(2).ToString
                Label11.Text = FavoriteArray29.Lines(3).ToString
                Label19.Text = FavoriteArray29.Lines(4).ToString
                Label7.Text = FavoriteArray29.Lines(5).ToString
                Label21.Text = FavoriteArray29.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray29.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' Runs only when line index 5 of RichTextBox1 is exactly "FavoriteStation4 == 30", so this
        ' block reads RadioStream30.msf and no other file.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 30" Then
            If System.IO.File.Exists("Radio Stations/RadioStream30.msf") Then
                ' ReadAllText loads all of RadioStream30.msf decoded as UTF-8. No Try surrounds
                ' it, so an I/O error here ends the handler with the form untouched.
                Dim Loaddata30 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream30.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray30 As New RichTextBox
                FavoriteArray30.Text = Loaddata30

                If FavoriteArray30.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray30.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray30.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray30.Lines(1).ToString
                Label17.Text = FavoriteArray30.Lines(2).ToString
                Label11.Text = FavoriteArray30.Lines(3).ToString
                Label19.Text = FavoriteArray30.Lines(4).ToString
                ' Index 5 of RadioStream30.msf goes to Label7. This is the file's own sixth line
                ' and is unrelated to RichTextBox1's sixth line, which picked slot 30.
                Label7.Text = FavoriteArray30.Lines(5).ToString
                Label21.Text = FavoriteArray30.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray30.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 30. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

        ' Whole-string equality separates the slots: "FavoriteStation4 == 31" matches here, while
        ' "FavoriteStation4 == 310" or the same text with a trailing space does not.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 31" Then
            ' A file created or removed between clicks is picked up on the next click, because the
            ' existence check runs again each time slot 31 is chosen.
            If System.IO.File.Exists("Radio Stations/RadioStream31.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata31 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream31.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray31 As New RichTextBox
                FavoriteArray31.Text = Loaddata31

                If FavoriteArray31.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray31.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray31.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray31.Lines(1).ToString
                Label17.Text = FavoriteArray31.Lines(2).ToString
                Label11.Text = FavoriteArray31.Lines(3).ToString
                Label19.Text = FavoriteArray31.Lines(4).ToString
                Label7.Text = FavoriteArray31.Lines(5).ToString
                Label21.Text = FavoriteArray31.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray31.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 32" maps straight to
        ' RadioStream32.msf, and a leading zero such as "== 032" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 32" Then
            If System.IO.File.Exists("Radio Stations/RadioStream32.msf") Then
                Dim Loaddata32 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream32.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray32 As New RichTextBox
                FavoriteArray32.Text = Loaddata32

                If FavoriteArray32.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray32.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray32.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray32.Lines(1).ToString
                Label17.Text = FavoriteArray32.Lines(2).ToString
                Label11.Text = FavoriteArray32.Lines(3).ToString
                Label19.Text = FavoriteArray32.Lines(4).ToString
                Label7.Text = FavoriteArray32.Lines(5).ToString
                Label21.Text = FavoriteArray32.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray32.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 32 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 33".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 33" Then
            ' When RadioStream33.msf is absent, the block is skipped with no message, so the
            ' labels and the decoder's page stay on the previous station.
            If System.IO.File.Exists("Radio Stations/RadioStream33.msf") Then
                Dim Loaddata33 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream33.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray33 As New RichTextBox
                FavoriteArray33.Text = Loaddata33

                If FavoriteArray33.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray33.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray33.Lines(0).ToString
                End If

                ' If RadioStream33.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray33.Lines(1).ToString
                Label17.Text = FavoriteArray33.Lines(2).ToString
                Label11.Text = FavoriteArray33.Lines(3).ToString
                Label19.Text = FavoriteArray33.Lines(4).ToString
                Label7.Text = FavoriteArray33.Lines(5).ToString
                Label21.Text = FavoriteArray33.Lines(6).ToString

                ' Index 8 of RadioStream33.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray33.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 34",
        ' control drops to the test for slot 35 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 34" Then
            If System.IO.File.Exists("Radio Stations/RadioStream34.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata34 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream34.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray34 As New RichTextBox
                FavoriteArray34.Text = Loaddata34

                If FavoriteArray34.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray34.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray34.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray34.Lines(1).ToString
                Label17.Text = FavoriteArray34.Lines(2).ToString
                Label11.Text = FavoriteArray34.Lines(3).ToString
                Label19.Text = FavoriteArray34.Lines(4).ToString
                Label7.Text = FavoriteArray34.Lines(5).ToString
                Label21.Text = FavoriteArray34.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray34.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 35 is the only value that selects RadioStream35.msf. The comparison covers the
        ' whole line, so "FavoriteStation4 ==35" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 35" Then
            ' The existence check writes "/" and the read writes "\". Windows accepts both, and
            ' both resolve against the process's current directory, which need not be the program
            ' folder.
            If System.IO.File.Exists("Radio Stations/RadioStream35.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata35 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream35.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray35 As New RichTextBox
                FavoriteArray35.Text = Loaddata35

                If FavoriteArray35.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray35.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray35.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray35.Lines(1).ToString
                Label17.Text = FavoriteArray35.Lines(2).ToString
                Label11.Text = FavoriteArray35.Lines(3).ToString
                Label19.Text = FavoriteArray35.Lines(4).ToString
                Label7.Text = FavoriteArray35.Lines(5).ToString
                Label21.Text = FavoriteArray35.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray35.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' Runs only when line index 5 of RichTextBox1 is exactly "FavoriteStation4 == 36", so this
        ' block reads RadioStream36.msf and no other file.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 36" Then
            If System.IO.File.Exists("Radio Stations/RadioStream36.msf") Then
                Dim Loaddata36 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream36.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray36 As New RichTextBox
                FavoriteArray36.Text = Loaddata36

                If FavoriteArray36.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray36.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray36.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray36.Lines(1).ToString
                Label17.Text = FavoriteArray36.Lines(2).ToString
                Label11.Text = FavoriteArray36.Lines(3).ToString
                Label19.Text = FavoriteArray36.Lines(4).ToString
                Label7.Text = FavoriteArray36.Lines(5).ToString
                Label21.Text = FavoriteArray36.Lines(6).ToString

                ' Index 8 of RadioStream36.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray36.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 36. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

        ' Whole-string equality separates the slots: "FavoriteStation4 == 37" matches here, while
        ' "FavoriteStation4 == 370" or the same text with a trailing space does not.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 37" Then
            ' Only existence is tested here. An empty or truncated RadioStream37.msf still passes
            ' and is turned away by the nine-line check below.
            If System.IO.File.Exists("Radio Stations/RadioStream37.msf") Then
                Dim Loaddata37 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream37.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray37 As New RichTextBox
                FavoriteArray37.Text = Loaddata37

                If FavoriteArray37.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray37.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray37.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray37.Lines(1).ToString
                Label17.Text = FavoriteArray37.Lines(2).ToString
                Label11.Text = FavoriteArray37.Lines(3).ToString
                Label19.Text = FavoriteArray37.Lines(4).ToString
                Label7.Text = FavoriteArray37.Lines(5).ToString
                Label21.Text = FavoriteArray37.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 37's text, so the
                ' labels are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray37.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 38" maps straight to
        ' RadioStream38.msf, and a leading zero such as "== 038" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 38" Then
            If System.IO.File.Exists("Radio Stations/RadioStream38.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata38 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream38.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray38 As New RichTextBox
                FavoriteArray38.Text = Loaddata38

                If FavoriteArray38.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray38.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray38.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray38.Lines(1).ToString
                Label17.Text = FavoriteArray38.Lines(2).ToString
                Label11.Text = FavoriteArray38.Lines(3).ToString
                Label19.Text = FavoriteArray38.Lines(4).ToString
                Label7.Text = FavoriteArray38.Lines(5).ToString
                Label21.Text = FavoriteArray38.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray38.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 38 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 39".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 39" Then
            ' A file created or removed between clicks is picked up on the next click, because the
            ' existence check runs again each time slot 39 is chosen.
            If System.IO.File.Exists("Radio Stations/RadioStream39.msf") Then
                ' ReadAllText loads all of RadioStream39.msf decoded as UTF-8. No Try surrounds
                ' it, so an I/O error here ends the handler with the form untouched.
                Dim Loaddata39 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream39.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray39 As New RichTextBox
                FavoriteArray39.Text = Loaddata39

                If FavoriteArray39.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray39.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray39.Lines(0).ToString
                End If

                ' If RadioStream39.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray39.Lines(1).ToString
                Label17.Text = FavoriteArray39.Lines(2).ToString
                Label11.Text = FavoriteArray39.Lines(3).ToString
                Label19.Text = FavoriteArray39.Lines(4).ToString
                Label7.Text = FavoriteArray39.Lines(5).ToString
                Label21.Text = FavoriteArray39.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray39.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 40",
        ' control drops to the test for slot 41 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 40" Then
            If System.IO.File.Exists("Radio Stations/RadioStream40.msf") Then
                Dim Loaddata40 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream40.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray40 As New RichTextBox
                FavoriteArray40.Text = Loaddata40

                ' Exit Sub here also skips the tests for slots 41 to 138. Those compare different
                ' strings against the same unchanged line, so none of them could have matched.
                If FavoriteArray40.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray40.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray40.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray40.Lines(1).ToString
                Label17.Text = FavoriteArray40.Lines(2).ToString
                Label11.Text = FavoriteArray40.Lines(3).ToString
                Label19.Text = FavoriteArray40.Lines(4).ToString
                Label7.Text = FavoriteArray40.Lines(5).ToString
                Label21.Text = FavoriteArray40.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 40's text, so the
                ' labels are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray40.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 41 is the only value that selects RadioStream41.msf. The comparison covers the
        ' whole line, so "FavoriteStation4 ==41" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 41" Then
            ' When RadioStream41.msf is absent, the block is skipped with no message, so the
            ' labels and the decoder's page stay on the previous station.
            If System.IO.File.Exists("Radio Stations/RadioStream41.msf") Then
                Dim Loaddata41 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream41.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray41 As New RichTextBox
                FavoriteArray41.Text = Loaddata41

                If FavoriteArray41.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray41.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray41.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray41.Lines(1).ToString
                Label17.Text = FavoriteArray41.Lines(2).ToString
                Label11.Text = FavoriteArray41.Lines(3).ToString
                Label19.Text = FavoriteArray41.Lines(4).ToString
                Label7.Text = FavoriteArray41.Lines(5).ToString
                Label21.Text = FavoriteArray41.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray41.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' Runs only when line index 5 of RichTextBox1 is exactly "FavoriteStation4 == 42", so this
        ' block reads RadioStream42.msf and no other file.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 42" Then
            If System.IO.File.Exists("Radio Stations/RadioStream42.msf") Then
                ' ReadAllText loads all of RadioStream42.msf decoded as UTF-8. No Try surrounds
                ' it, so an I/O error here ends the handler with the form untouched.
                Dim Loaddata42 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream42.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray42 As New RichTextBox
                FavoriteArray42.Text = Loaddata42

                If FavoriteArray42.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray42.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray42.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray42.Lines(1).ToString
                Label17.Text = FavoriteArray42.Lines(2).ToString
                Label11.Text = FavoriteArray42.Lines(3).ToString
                Label19.Text = FavoriteArray42.Lines(4).ToString
                Label7.Text = FavoriteArray42.Lines(5).ToString
                Label21.Text = FavoriteArray42.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray42.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 42. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

        ' Whole-string equality separates the slots: "FavoriteStation4 == 43" matches here, while
        ' "FavoriteStation4 == 430" or the same text with a trailing space does not.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 43" Then
            ' The existence check writes "/" and the read writes "\". Windows accepts both, and
            ' both resolve against the process's current directory, which need not be the program
            ' folder.
            If System.IO.File.Exists("Radio Stations/RadioStream43.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata43 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream43.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray43 As New RichTextBox
                FavoriteArray43.Text = Loaddata43

                If FavoriteArray43.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray43.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray43.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray43.Lines(1).ToString
                Label17.Text = FavoriteArray43.Lines(2).ToString
                Label11.Text = FavoriteArray43.Lines(3).ToString
                Label19.Text = FavoriteArray43.Lines(4).ToString
                Label7.Text = FavoriteArray43.Lines(5).ToString
                Label21.Text = FavoriteArray43.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray43.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 44" maps straight to
        ' RadioStream44.msf, and a leading zero such as "== 044" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 44" Then
            If System.IO.File.Exists("Radio Stations/RadioStream44.msf") Then
                Dim Loaddata44 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream44.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray44 As New RichTextBox
                FavoriteArray44.Text = Loaddata44

                If FavoriteArray44.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray44.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray44.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray44.Lines(1).ToString
                Label17.Text = FavoriteArray44.Lines(2).ToString
                Label11.Text = FavoriteArray44.Lines(3).ToString
                Label19.Text = FavoriteArray44.Lines(4).ToString
                Label7.Text = FavoriteArray44.Lines(5).ToString
                Label21.Text = FavoriteArray44.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray44.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 44 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 45".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 45" Then
            ' Only existence is tested here. An empty or truncated RadioStream45.msf still passes
            ' and is turned away by the nine-line check below.
            If System.IO.File.Exists("Radio Stations/RadioStream45.msf") Then
                Dim Loaddata45 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream45.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray45 As New RichTextBox
                FavoriteArray45.Text = Loaddata45

                If FavoriteArray45.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray45.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray45.Lines(0).ToString
                End If

                ' If RadioStream45.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray45.Lines(1).ToString
                Label17.Text = FavoriteArray45.Lines(2).ToString
                Label11.Text = FavoriteArray45.Lines(3).ToString
                Label19.Text = FavoriteArray45.Lines(4).ToString
                Label7.Text = FavoriteArray45.Lines(5).ToString
                Label21.Text = FavoriteArray45.Lines(6).ToString

                ' Index 8 of RadioStream45.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray45.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 46",
        ' control drops to the test for slot 47 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 46" Then
            If System.IO.File.Exists("Radio Stations/RadioStream46.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata46 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream46.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray46 As New RichTextBox
                FavoriteArray46.Text = Loaddata46

                If FavoriteArray46.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray46.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray46.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray46.Lines(1).ToString
                Label17.Text = FavoriteArray46.Lines(2).ToString
                Label11.Text = FavoriteArray46.Lines(3).ToString
                Label19.Text = FavoriteArray46.Lines(4).ToString
                Label7.Text = FavoriteArray46.Lines(5).ToString
                Label21.Text = FavoriteArray46.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray46.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 47 is the only value that selects RadioStream47.msf. The comparison covers the
        ' whole line, so "FavoriteStation4 ==47" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 47" Then
            ' A file created or removed between clicks is picked up on the next click, because the
            ' existence check runs again each time slot 47 is chosen.
            If System.IO.File.Exists("Radio Stations/RadioStream47.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata47 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream47.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray47 As New RichTextBox
                FavoriteArray47.Text = Loaddata47

                If FavoriteArray47.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray47.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray47.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray47.Lines(1).ToString
                Label17.Text = FavoriteArray47.Lines(2).ToString
                Label11.Text = FavoriteArray47.Lines(3).ToString
                Label19.Text = FavoriteArray47.Lines(4).ToString
                Label7.Text = FavoriteArray47.Lines(5).ToString
                Label21.Text = FavoriteArray47.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray47.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' Runs only when line index 5 of RichTextBox1 is exactly "FavoriteStation4 == 48", so this
        ' block reads RadioStream48.msf and no other file.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 48" Then
            If System.IO.File.Exists("Radio Stations/RadioStream48.msf") Then
                Dim Loaddata48 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream48.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray48 As New RichTextBox
                FavoriteArray48.Text = Loaddata48

                If FavoriteArray48.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray48.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray48.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray48.Lines(1).ToString
                Label17.Text = FavoriteArray48.Lines(2).ToString
                Label11.Text = FavoriteArray48.Lines(3).ToString
                Label19.Text = FavoriteArray48.Lines(4).ToString
                Label7.Text = FavoriteArray48.Lines(5).ToString
                Label21.Text = FavoriteArray48.Lines(6).ToString

                ' Index 8 of RadioStream48.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray48.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 48. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

        ' Whole-string equality separates the slots: "FavoriteStation4 == 49" matches here, while
        ' "FavoriteStation4 == 490" or the same text with a trailing space does not.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 49" Then
            ' When RadioStream49.msf is absent, the block is skipped with no message, so the
            ' labels and the decoder's page stay on the previous station.
            If System.IO.File.Exists("Radio Stations/RadioStream49.msf") Then
                Dim Loaddata49 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream49.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray49 As New RichTextBox
                FavoriteArray49.Text = Loaddata49

                If FavoriteArray49.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray49.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray49.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray49.Lines(1).ToString
                Label17.Text = FavoriteArray49.Lines(2).ToString
                Label11.Text = FavoriteArray49.Lines(3).ToString
                Label19.Text = FavoriteArray49.Lines(4).ToString
                Label7.Text = FavoriteArray49.Lines(5).ToString
                Label21.Text = FavoriteArray49.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 49's text, so the
                ' labels are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray49.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 50" maps straight to
        ' RadioStream50.msf, and a leading zero such as "== 050" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 50" Then
            If System.IO.File.Exists("Radio Stations/RadioStream50.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata50 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream50.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray50 As New RichTextBox
                FavoriteArray50.Text = Loaddata50

                If FavoriteArray50.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray50.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray50.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray50.Lines(1).ToString
                Label17.Text = FavoriteArray50.Lines(2).ToString
                Label11.Text = FavoriteArray50.Lines(3).ToString
                Label19.Text = FavoriteArray50.Lines(4).ToString
                ' Index 5 of RadioStream50.msf goes to Label7. This is the file's own sixth line
                ' and is unrelated to RichTextBox1's sixth line, which picked slot 50.
                Label7.Text = FavoriteArray50.Lines(5).ToString
                Label21.Text = FavoriteArray50.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray50.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 50 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 51".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 51" Then
            ' The existence check writes "/" and the read writes "\". Windows accepts both, and
            ' both resolve against the process's current directory, which need not be the program
            ' folder.
            If System.IO.File.Exists("Radio Stations/RadioStream51.msf") Then
                ' ReadAllText loads all of RadioStream51.msf decoded as UTF-8. No Try surrounds
                ' it, so an I/O error here ends the handler with the form untouched.
                Dim Loaddata51 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream51.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray51 As New RichTextBox
                FavoriteArray51.Text = Loaddata51

                If FavoriteArray51.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray51.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray51.Lines(0).ToString
                End If

                ' If RadioStream51.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray51.Lines(1).ToString
                Label17.Text = FavoriteArray51.Lines(2).ToString
                Label11.Text = FavoriteArray51.Lines(3).ToString
                Label19.Text = FavoriteArray51.Lines(4).ToString
                Label7.Text = FavoriteArray51.Lines(5).ToString
                Label21.Text = FavoriteArray51.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray51.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 52",
        ' control drops to the test for slot 53 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 52" Then
            If System.IO.File.Exists("Radio Stations/RadioStream52.msf") Then
                Dim Loaddata52 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream52.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray52 As New RichTextBox
                FavoriteArray52.Text = Loaddata52

                If FavoriteArray52.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray52.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray52.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray52.Lines(1).ToString
                Label17.Text = FavoriteArray52.Lines(2).ToString
                Label11.Text = FavoriteArray52.Lines(3).ToString
                Label19.Text = FavoriteArray52.Lines(4).ToString
                Label7.Text = FavoriteArray52.Lines(5).ToString
                Label21.Text = FavoriteArray52.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 52's text, so the
                ' labels are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray52.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 53 is the only value that selects RadioStream53.msf. The comparison covers the
        ' whole line, so "FavoriteStation4 ==53" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 53" Then
            ' Only existence is tested here. An empty or truncated RadioStream53.msf still passes
            ' and is turned away by the nine-line check below.
            If System.IO.File.Exists("Radio Stations/RadioStream53.msf") Then
                Dim Loaddata53 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream53.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray53 As New RichTextBox
                FavoriteArray53.Text = Loaddata53

                If FavoriteArray53.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray53.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray53.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray53.Lines(1).ToString
                Label17.Text = FavoriteArray53.Lines(2).ToString
                Label11.Text = FavoriteArray53.Lines(3).ToString
                Label19.Text = FavoriteArray53.Lines(4).ToString
                Label7.Text = FavoriteArray53.Lines(5).ToString
                Label21.Text = FavoriteArray53.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray53.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' Runs only when line index 5 of RichTextBox1 is exactly "FavoriteStation4 == 54", so this
        ' block reads RadioStream54.msf and no other file.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 54" Then
            If System.IO.File.Exists("Radio Stations/RadioStream54.msf") Then
                ' ReadAllText loads all of RadioStream54.msf decoded as UTF-8. No Try surrounds
                ' it, so an I/O error here ends the handler with the form untouched.
                Dim Loaddata54 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream54.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray54 As New RichTextBox
                FavoriteArray54.Text = Loaddata54

                If FavoriteArray54.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray54.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray54.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray54.Lines(1).ToString
                Label17.Text = FavoriteArray54.Lines(2).ToString
                Label11.Text = FavoriteArray54.Lines(3).ToString
                Label19.Text = FavoriteArray54.Lines(4).ToString
                Label7.Text = FavoriteArray54.Lines(5).ToString
                Label21.Text = FavoriteArray54.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray54.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 54. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

        ' Whole-string equality separates the slots: "FavoriteStation4 == 55" matches here, while
        ' "FavoriteStation4 == 550" or the same text with a trailing space does not.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 55" Then
            ' A file created or removed between clicks is picked up on the next click, because the
            ' existence check runs again each time slot 55 is chosen.
            If System.IO.File.Exists("Radio Stations/RadioStream55.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata55 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream55.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray55 As New RichTextBox
                FavoriteArray55.Text = Loaddata55

                If FavoriteArray55.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray55.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray55.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray55.Lines(1).ToString
                Label17.Text = FavoriteArray55.Lines(2).ToString
                Label11.Text = FavoriteArray55.Lines(3).ToString
                Label19.Text = FavoriteArray55.Lines(4).ToString
                Label7.Text = FavoriteArray55.Lines(5).ToString
                Label21.Text = FavoriteArray55.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray55.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 56" maps straight to
        ' RadioStream56.msf, and a leading zero such as "== 056" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 56" Then
            If System.IO.File.Exists("Radio Stations/RadioStream56.msf") Then
                Dim Loaddata56 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream56.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray56 As New RichTextBox
                FavoriteArray56.Text = Loaddata56

                If FavoriteArray56.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray56.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray56.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray56.Lines(1).ToString
                Label17.Text = FavoriteArray56.Lines(2).ToString
                Label11.Text = FavoriteArray56.Lines(3).ToString
                Label19.Text = FavoriteArray56.Lines(4).ToString
                Label7.Text = FavoriteArray56.Lines(5).ToString
                Label21.Text = FavoriteArray56.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray56.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 56 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 57".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 57" Then
            ' When RadioStream57.msf is absent, the block is skipped with no message, so the
            ' labels and the decoder's page stay on the previous station.
            If System.IO.File.Exists("Radio Stations/RadioStream57.msf") Then
                Dim Loaddata57 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream57.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray57 As New RichTextBox
                FavoriteArray57.Text = Loaddata57

                If FavoriteArray57.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray57.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray57.Lines(0).ToString
                End If

                ' If RadioStream57.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray57.Lines(1).ToString
                Label17.Text = FavoriteArray57.Lines(2).ToString
                Label11.Text = FavoriteArray57.Lines(3).ToString
                Label19.Text = FavoriteArray57.Lines(4).ToString
                Label7.Text = FavoriteArray57.Lines(5).ToString
                Label21.Text = FavoriteArray57.Lines(6).ToString

                ' Index 8 of RadioStream57.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray57.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 58",
        ' control drops to the test for slot 59 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 58" Then
            If System.IO.File.Exists("Radio Stations/RadioStream58.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata58 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream58.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray58 As New RichTextBox
                FavoriteArray58.Text = Loaddata58

                If FavoriteArray58.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray58.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray58.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray58.Lines(1).ToString
                Label17.Text = FavoriteArray58.Lines(2).ToString
                Label11.Text = FavoriteArray58.Lines(3).ToString
                Label19.Text = FavoriteArray58.Lines(4).ToString
                Label7.Text = FavoriteArray58.Lines(5).ToString
                Label21.Text = FavoriteArray58.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray58.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 59 is the only value that selects RadioStream59.msf. The comparison covers the
        ' whole line, so "FavoriteStation4 ==59" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 59" Then
            ' The existence check writes "/" and the read writes "\". Windows accepts both, and
            ' both resolve against the process's current directory, which need not be the program
            ' folder.
            If System.IO.File.Exists("Radio Stations/RadioStream59.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata59 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream59.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray59 As New RichTextBox
                FavoriteArray59.Text = Loaddata59

                If FavoriteArray59.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray59.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray59.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray59.Lines(1).ToString
                Label17.Text = FavoriteArray59.Lines(2).ToString
                Label11.Text = FavoriteArray59.Lines(3).ToString
                Label19.Text = FavoriteArray59.Lines(4).ToString
                Label7.Text = FavoriteArray59.Lines(5).ToString
                Label21.Text = FavoriteArray59.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray59.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' Runs only when line index 5 of RichTextBox1 is exactly "FavoriteStation4 == 60", so this
        ' block reads RadioStream60.msf and no other file.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 60" Then
            If System.IO.File.Exists("Radio Stations/RadioStream60.msf") Then
                Dim Loaddata60 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream60.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray60 As New RichTextBox
                FavoriteArray60.Text = Loaddata60

                If FavoriteArray60.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray60.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Label2 is the only label with a fallback. Empty lines at indices 1 to 6 of
                    ' RadioStream60.msf simply blank their labels.
                    Label2.Text = FavoriteArray60.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray60.Lines(1).ToString
                Label17.Text = FavoriteArray60.Lines(2).ToString
                Label11.Text = FavoriteArray60.Lines(3).ToString
                Label19.Text = FavoriteArray60.Lines(4).ToString
                Label7.Text = FavoriteArray60.Lines(5).ToString
                Label21.Text = FavoriteArray60.Lines(6).ToString

                ' Index 8 of RadioStream60.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray60.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 60. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

        ' Whole-string equality separates the slots: "FavoriteStation4 == 61" matches here, while
        ' "FavoriteStation4 == 610" or the same text with a trailing space does not.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 61" Then
            ' Only existence is tested here. An empty or truncated RadioStream61.msf still passes
            ' and is turned away by the nine-line check below.
            If System.IO.File.Exists("Radio Stations/RadioStream61.msf") Then
                Dim Loaddata61 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream61.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray61 As New RichTextBox
                FavoriteArray61.Text = Loaddata61

                If FavoriteArray61.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray61.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray61.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray61.Lines(1).ToString
                Label17.Text = FavoriteArray61.Lines(2).ToString
                Label11.Text = FavoriteArray61.Lines(3).ToString
                Label19.Text = FavoriteArray61.Lines(4).ToString
                Label7.Text = FavoriteArray61.Lines(5).ToString
                Label21.Text = FavoriteArray61.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 61's text, so the
                ' labels are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray61.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 62" maps straight to
        ' RadioStream62.msf, and a leading zero such as "== 062" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 62" Then
            If System.IO.File.Exists("Radio Stations/RadioStream62.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata62 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream62.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray62 As New RichTextBox
                FavoriteArray62.Text = Loaddata62

                If FavoriteArray62.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray62.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray62.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray62.Lines(1).ToString
                Label17.Text = FavoriteArray62.Lines(2).ToString
                Label11.Text = FavoriteArray62.Lines(3).ToString
                Label19.Text = FavoriteArray62.Lines(4).ToString
                Label7.Text = FavoriteArray62.Lines(5).ToString
                Label21.Text = FavoriteArray62.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray62.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 62 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 63".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 63" Then
            ' A file created or removed between clicks is picked up on the next click, because the
            ' existence check runs again each time slot 63 is chosen.
            If System.IO.File.Exists("Radio Stations/RadioStream63.msf") Then
                ' ReadAllText loads all of RadioStream63.msf decoded as UTF-8. No Try surrounds
                ' it, so an I/O error here ends the handler with the form untouched.
                Dim Loaddata63 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream63.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray63 As New RichTextBox
                FavoriteArray63.Text = Loaddata63

                If FavoriteArray63.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray63.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray63.Lines(0).ToString
                End If

                ' If RadioStream63.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray63.Lines(1).ToString
                Label17.Text = FavoriteArray63.Lines(2).ToString
                Label11.Text = FavoriteArray63.Lines(3).ToString
                Label19.Text = FavoriteArray63.Lines(4).ToString
                Label7.Text = FavoriteArray63.Lines(5).ToString
                Label21.Text = FavoriteArray63.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray63.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 64",
        ' control drops to the test for slot 65 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 64" Then
            If System.IO.File.Exists("Radio Stations/RadioStream64.msf") Then
                Dim Loaddata64 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream64.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray64 As New RichTextBox
                FavoriteArray64.Text = Loaddata64

                If FavoriteArray64.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray64.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray64.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray64.Lines(1).ToString
                Label17.Text = FavoriteArray64.Lines(2).ToString
                Label11.Text = FavoriteArray64.Lines(3).ToString
                Label19.Text = FavoriteArray64.Lines(4).ToString
                Label7.Text = FavoriteArray64.Lines(5).ToString
                Label21.Text = FavoriteArray64.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 64's text, so the
                ' labels are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray64.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 65 is the only value that selects RadioStream65.msf. The comparison covers the
        ' whole line, so "FavoriteStation4 ==65" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 65" Then
            ' When RadioStream65.msf is absent, the block is skipped with no message, so the
            ' labels and the decoder's page stay on the previous station.
            If System.IO.File.Exists("Radio Stations/RadioStream65.msf") Then
                Dim Loaddata65 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream65.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray65 As New RichTextBox
                FavoriteArray65.Text = Loaddata65

                If FavoriteArray65.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray65.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray65.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray65.Lines(1).ToString
                Label17.Text = FavoriteArray65.Lines(2).ToString
                Label11.Text = FavoriteArray65.Lines(3).ToString
                Label19.Text = FavoriteArray65.Lines(4).ToString
                Label7.Text = FavoriteArray65.Lines(5).ToString
                Label21.Text = FavoriteArray65.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray65.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' Runs only when line index 5 of RichTextBox1 is exactly "FavoriteStation4 == 66", so this
        ' block reads RadioStream66.msf and no other file.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 66" Then
            If System.IO.File.Exists("Radio Stations/RadioStream66.msf") Then
                ' ReadAllText loads all of RadioStream66.msf decoded as UTF-8. No Try surrounds
                ' it, so an I/O error here ends the handler with the form untouched.
                Dim Loaddata66 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream66.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray66 As New RichTextBox
                FavoriteArray66.Text = Loaddata66

                If FavoriteArray66.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray66.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray66.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray66.Lines(1).ToString
                Label17.Text = FavoriteArray66.Lines(2).ToString
                Label11.Text = FavoriteArray66.Lines(3).ToString
                Label19.Text = FavoriteArray66.Lines(4).ToString
                Label7.Text = FavoriteArray66.Lines(5).ToString
                Label21.Text = FavoriteArray66.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray66.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 66. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

        ' Whole-string equality separates the slots: "FavoriteStation4 == 67" matches here, while
        ' "FavoriteStation4 == 670" or the same text with a trailing space does not.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 67" Then
            ' The existence check writes "/" and the read writes "\". Windows accepts both, and
            ' both resolve against the process's current directory, which need not be the program
            ' folder.
            If System.IO.File.Exists("Radio Stations/RadioStream67.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata67 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream67.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray67 As New RichTextBox
                FavoriteArray67.Text = Loaddata67

                If FavoriteArray67.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray67.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray67.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray67.Lines(1).ToString
                Label17.Text = FavoriteArray67.Lines(2).ToString
                Label11.Text = FavoriteArray67.Lines(3).ToString
                Label19.Text = FavoriteArray67.Lines(4).ToString
                Label7.Text = FavoriteArray67.Lines(5).ToString
                Label21.Text = FavoriteArray67.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray67.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 68" maps straight to
        ' RadioStream68.msf, and a leading zero such as "== 068" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 68" Then
            If System.IO.File.Exists("Radio Stations/RadioStream68.msf") Then
                Dim Loaddata68 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream68.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray68 As New RichTextBox
                FavoriteArray68.Text = Loaddata68

                If FavoriteArray68.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray68.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray68.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray68.Lines(1).ToString
                Label17.Text = FavoriteArray68.Lines(2).ToString
                Label11.Text = FavoriteArray68.Lines(3).ToString
                Label19.Text = FavoriteArray68.Lines(4).ToString
                Label7.Text = FavoriteArray68.Lines(5).ToString
                Label21.Text = FavoriteArray68.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray68.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 68 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 69".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 69" Then
            ' Only existence is tested here. An empty or truncated RadioStream69.msf still passes
            ' and is turned away by the nine-line check below.
            If System.IO.File.Exists("Radio Stations/RadioStream69.msf") Then
                Dim Loaddata69 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream69.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray69 As New RichTextBox
                FavoriteArray69.Text = Loaddata69

                If FavoriteArray69.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray69.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray69.Lines(0).ToString
                End If

                ' If RadioStream69.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray69.Lines(1).ToString
                Label17.Text = FavoriteArray69.Lines(2).ToString
                Label11.Text = FavoriteArray69.Lines(3).ToString
                Label19.Text = FavoriteArray69.Lines(4).ToString
                Label7.Text = FavoriteArray69.Lines(5).ToString
                Label21.Text = FavoriteArray69.Lines(6).ToString

                ' Index 8 of RadioStream69.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray69.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 70",
        ' control drops to the test for slot 71 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 70" Then
            If System.IO.File.Exists("Radio Stations/RadioStream70.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata70 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream70.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray70 As New RichTextBox
                FavoriteArray70.Text = Loaddata70

                If FavoriteArray70.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray70.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray70.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray70.Lines(1).ToString
                Label17.Text = FavoriteArray70.Lines(2).ToString
                Label11.Text = FavoriteArray70.Lines(3).ToString
                Label19.Text = FavoriteArray70.Lines(4).ToString
                ' Index 5 of RadioStream70.msf goes to Label7. This is the file's own sixth line
                ' and is unrelated to RichTextBox1's sixth line, which picked slot 70.
                Label7.Text = FavoriteArray70.Lines(5).ToString
                Label21.Text = FavoriteArray70.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray70.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 71 is the only value that selects RadioStream71.msf. The comparison covers the
        ' whole line, so "FavoriteStation4 ==71" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 71" Then
            ' A file created or removed between clicks is picked up on the next click, because the
            ' existence check runs again each time slot 71 is chosen.
            If System.IO.File.Exists("Radio Stations/RadioStream71.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata71 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream71.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray71 As New RichTextBox
                FavoriteArray71.Text = Loaddata71

                If FavoriteArray71.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray71.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray71.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray71.Lines(1).ToString
                Label17.Text = FavoriteArray71.Lines(2).ToString
                Label11.Text = FavoriteArray71.Lines(3).ToString
                Label19.Text = FavoriteArray71.Lines(4).ToString
                Label7.Text = FavoriteArray71.Lines(5).ToString
                Label21.Text = FavoriteArray71.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray71.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' Runs only when line index 5 of RichTextBox1 is exactly "FavoriteStation4 == 72", so this
        ' block reads RadioStream72.msf and no other file.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 72" Then
            If System.IO.File.Exists("Radio Stations/RadioStream72.msf") Then
                Dim Loaddata72 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream72.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray72 As New RichTextBox
                FavoriteArray72.Text = Loaddata72

                If FavoriteArray72.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray72.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray72.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray72.Lines(1).ToString
                Label17.Text = FavoriteArray72.Lines(2).ToString
                Label11.Text = FavoriteArray72.Lines(3).ToString
                Label19.Text = FavoriteArray72.Lines(4).ToString
                Label7.Text = FavoriteArray72.Lines(5).ToString
                Label21.Text = FavoriteArray72.Lines(6).ToString

                ' Index 8 of RadioStream72.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray72.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 72. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

        ' Whole-string equality separates the slots: "FavoriteStation4 == 73" matches here, while
        ' "FavoriteStation4 == 730" or the same text with a trailing space does not.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 73" Then
            ' When RadioStream73.msf is absent, the block is skipped with no message, so the
            ' labels and the decoder's page stay on the previous station.
            If System.IO.File.Exists("Radio Stations/RadioStream73.msf") Then
                Dim Loaddata73 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream73.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray73 As New RichTextBox
                FavoriteArray73.Text = Loaddata73

                If FavoriteArray73.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray73.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray73.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray73.Lines(1).ToString
                Label17.Text = FavoriteArray73.Lines(2).ToString
                Label11.Text = FavoriteArray73.Lines(3).ToString
                Label19.Text = FavoriteArray73.Lines(4).ToString
                Label7.Text = FavoriteArray73.Lines(5).ToString
                Label21.Text = FavoriteArray73.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 73's text, so the
                ' labels are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray73.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 74" maps straight to
        ' RadioStream74.msf, and a leading zero such as "== 074" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 74" Then
            If System.IO.File.Exists("Radio Stations/RadioStream74.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata74 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream74.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray74 As New RichTextBox
                FavoriteArray74.Text = Loaddata74

                If FavoriteArray74.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray74.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray74.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray74.Lines(1).ToString
                Label17.Text = FavoriteArray74.Lines(2).ToString
                Label11.Text = FavoriteArray74.Lines(3).ToString
                Label19.Text = FavoriteArray74.Lines(4).ToString
                Label7.Text = FavoriteArray74.Lines(5).ToString
                Label21.Text = FavoriteArray74.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray74.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 74 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 75".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 75" Then
            ' The existence check writes "/" and the read writes "\". Windows accepts both, and
            ' both resolve against the process's current directory, which need not be the program
            ' folder.
            If System.IO.File.Exists("Radio Stations/RadioStream75.msf") Then
                ' ReadAllText loads all of RadioStream75.msf decoded as UTF-8. No Try surrounds
                ' it, so an I/O error here ends the handler with the form untouched.
                Dim Loaddata75 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream75.msf", System.Text.Encoding.UTF8)

                ' A fresh RichTextBox that is never placed on a form is built each time, only to
                ' split the loaded text into its Lines array.
                Dim FavoriteArray75 As New RichTextBox
                FavoriteArray75.Text = Loaddata75

                If FavoriteArray75.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray75.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray75.Lines(0).ToString
                End If

                ' If RadioStream75.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray75.Lines(1).ToString
                Label17.Text = FavoriteArray75.Lines(2).ToString
                Label11.Text = FavoriteArray75.Lines(3).ToString
                Label19.Text = FavoriteArray75.Lines(4).ToString
                Label7.Text = FavoriteArray75.Lines(5).ToString
                Label21.Text = FavoriteArray75.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray75.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 76",
        ' control drops to the test for slot 77 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 76" Then
            If System.IO.File.Exists("Radio Stations/RadioStream76.msf") Then
                Dim Loaddata76 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream76.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray76 As New RichTextBox
                FavoriteArray76.Text = Loaddata76

                If FavoriteArray76.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray76.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray76.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray76.Lines(1).ToString
                Label17.Text = FavoriteArray76.Lines(2).ToString
                Label11.Text = FavoriteArray76.Lines(3).ToString
                Label19.Text = FavoriteArray76.Lines(4).ToString
                Label7.Text = FavoriteArray76.Lines(5).ToString
                Label21.Text = FavoriteArray76.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 76's text, so the
                ' labels are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray76.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 77 is the only value that selects RadioStream77.msf. The comparison covers the
        ' whole line, so "FavoriteStation4 ==77" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 77" Then
            ' Only existence is tested here. An empty or truncated RadioStream77.msf still passes
            ' and is turned away by the nine-line check below.
            If System.IO.File.Exists("Radio Stations/RadioStream77.msf") Then
                Dim Loaddata77 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream77.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray77 As New RichTextBox
                FavoriteArray77.Text = Loaddata77

                If FavoriteArray77.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray77.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray77.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray77.Lines(1).ToString
                Label17.Text = FavoriteArray77.Lines(2).ToString
                Label11.Text = FavoriteArray77.Lines(3).ToString
                Label19.Text = FavoriteArray77.Lines(4).ToString
                Label7.Text = FavoriteArray77.Lines(5).ToString
                Label21.Text = FavoriteArray77.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray77.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' Runs only when line index 5 of RichTextBox1 is exactly "FavoriteStation4 == 78", so this
        ' block reads RadioStream78.msf and no other file.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 78" Then
            If System.IO.File.Exists("Radio Stations/RadioStream78.msf") Then
                ' ReadAllText loads all of RadioStream78.msf decoded as UTF-8. No Try surrounds
                ' it, so an I/O error here ends the handler with the form untouched.
                Dim Loaddata78 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream78.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray78 As New RichTextBox
                FavoriteArray78.Text = Loaddata78

                If FavoriteArray78.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray78.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray78.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray78.Lines(1).ToString
                Label17.Text = FavoriteArray78.Lines(2).ToString
                Label11.Text = FavoriteArray78.Lines(3).ToString
                Label19.Text = FavoriteArray78.Lines(4).ToString
                Label7.Text = FavoriteArray78.Lines(5).ToString
                Label21.Text = FavoriteArray78.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray78.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 78. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

        ' Whole-string equality separates the slots: "FavoriteStation4 == 79" matches here, while
        ' "FavoriteStation4 == 790" or the same text with a trailing space does not.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 79" Then
            ' A file created or removed between clicks is picked up on the next click, because the
            ' existence check runs again each time slot 79 is chosen.
            If System.IO.File.Exists("Radio Stations/RadioStream79.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata79 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream79.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray79 As New RichTextBox
                FavoriteArray79.Text = Loaddata79

                If FavoriteArray79.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray79.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray79.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray79.Lines(1).ToString
                Label17.Text = FavoriteArray79.Lines(2).ToString
                Label11.Text = FavoriteArray79.Lines(3).ToString
                Label19.Text = FavoriteArray79.Lines(4).ToString
                Label7.Text = FavoriteArray79.Lines(5).ToString
                Label21.Text = FavoriteArray79.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray79.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 80" maps straight to
        ' RadioStream80.msf, and a leading zero such as "== 080" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 80" Then
            If System.IO.File.Exists("Radio Stations/RadioStream80.msf") Then
                Dim Loaddata80 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream80.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray80 As New RichTextBox
                FavoriteArray80.Text = Loaddata80

                ' Exit Sub here also skips the tests for slots 81 to 138. Those compare different
                ' strings against the same unchanged line, so none of them could have matched.
                If FavoriteArray80.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray80.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray80.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray80.Lines(1).ToString
                Label17.Text = FavoriteArray80.Lines(2).ToString
                Label11.Text = FavoriteArray80.Lines(3).ToString
                Label19.Text = FavoriteArray80.Lines(4).ToString
                Label7.Text = FavoriteArray80.Lines(5).ToString
                Label21.Text = FavoriteArray80.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray80.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 80 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 81".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 81" Then
            ' When RadioStream81.msf is absent, the block is skipped with no message, so the
            ' labels and the decoder's page stay on the previous station.
            If System.IO.File.Exists("Radio Stations/RadioStream81.msf") Then
                Dim Loaddata81 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream81.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray81 As New RichTextBox
                FavoriteArray81.Text = Loaddata81

                If FavoriteArray81.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray81.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray81.Lines(0).ToString
                End If

                ' If RadioStream81.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray81.Lines(1).ToString
                Label17.Text = FavoriteArray81.Lines(2).ToString
                Label11.Text = FavoriteArray81.Lines(3).ToString
                Label19.Text = FavoriteArray81.Lines(4).ToString
                Label7.Text = FavoriteArray81.Lines(5).ToString
                Label21.Text = FavoriteArray81.Lines(6).ToString

                ' Index 8 of RadioStream81.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray81.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 82",
        ' control drops to the test for slot 83 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 82" Then
            If System.IO.File.Exists("Radio Stations/RadioStream82.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata82 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream82.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray82 As New RichTextBox
                FavoriteArray82.Text = Loaddata82

                If FavoriteArray82.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray82.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray82.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray82.Lines(1).ToString
                Label17.Text = FavoriteArray82.Lines(2).ToString
                Label11.Text = FavoriteArray82.Lines(3).ToString
                Label19.Text = FavoriteArray82.Lines(4).ToString
                Label7.Text = FavoriteArray82.Lines(5).ToString
                Label21.Text = FavoriteArray82.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray82.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 83 is the only value that selects RadioStream83.msf. The comparison covers the
        ' whole line, so "FavoriteStation4 ==83" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 83" Then
            ' The existence check writes "/" and the read writes "\". Windows accepts both, and
            ' both resolve against the process's current directory, which need not be the program
            ' folder.
            If System.IO.File.Exists("Radio Stations/RadioStream83.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata83 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream83.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray83 As New RichTextBox
                FavoriteArray83.Text = Loaddata83

                If FavoriteArray83.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray83.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray83.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray83.Lines(1).ToString
                Label17.Text = FavoriteArray83.Lines(2).ToString
                Label11.Text = FavoriteArray83.Lines(3).ToString
                Label19.Text = FavoriteArray83.Lines(4).ToString
                Label7.Text = FavoriteArray83.Lines(5).ToString
                Label21.Text = FavoriteArray83.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray83.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' Runs only when line index 5 of RichTextBox1 is exactly "FavoriteStation4 == 84", so this
        ' block reads RadioStream84.msf and no other file.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 84" Then
            If System.IO.File.Exists("Radio Stations/RadioStream84.msf") Then
                Dim Loaddata84 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream84.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray84 As New RichTextBox
                FavoriteArray84.Text = Loaddata84

                If FavoriteArray84.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray84.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray84.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray84.Lines(1).ToString
                Label17.Text = FavoriteArray84.Lines(2).ToString
                Label11.Text = FavoriteArray84.Lines(3).ToString
                Label19.Text = FavoriteArray84.Lines(4).ToString
                Label7.Text = FavoriteArray84.Lines(5).ToString
                Label21.Text = FavoriteArray84.Lines(6).ToString

                ' Index 8 of RadioStream84.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray84.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 84. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

        ' Whole-string equality separates the slots: "FavoriteStation4 == 85" matches here, while
        ' "FavoriteStation4 == 850" or the same text with a trailing space does not.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 85" Then
            ' Only existence is tested here. An empty or truncated RadioStream85.msf still passes
            ' and is turned away by the nine-line check below.
            If System.IO.File.Exists("Radio Stations/RadioStream85.msf") Then
                Dim Loaddata85 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream85.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray85 As New RichTextBox
                FavoriteArray85.Text = Loaddata85

                If FavoriteArray85.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray85.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray85.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray85.Lines(1).ToString
                Label17.Text = FavoriteArray85.Lines(2).ToString
                Label11.Text = FavoriteArray85.Lines(3).ToString
                Label19.Text = FavoriteArray85.Lines(4).ToString
                Label7.Text = FavoriteArray85.Lines(5).ToString
                Label21.Text = FavoriteArray85.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 85's text, so the
                ' labels are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray85.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 86" maps straight to
        ' RadioStream86.msf, and a leading zero such as "== 086" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 86" Then
            If System.IO.File.Exists("Radio Stations/RadioStream86.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata86 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream86.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray86 As New RichTextBox
                FavoriteArray86.Text = Loaddata86

                If FavoriteArray86.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray86.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray86.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray86.Lines(1).ToString
                Label17.Text = FavoriteArray86.Lines(2).ToString
                Label11.Text = FavoriteArray86.Lines(3).ToString
                Label19.Text = FavoriteArray86.Lines(4).ToString
                Label7.Text = FavoriteArray86.Lines(5).ToString
                Label21.Text = FavoriteArray86.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray86.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 86 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 87".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 87" Then
            ' A file created or removed between clicks is picked up on the next click, because the
            ' existence check runs again each time slot 87 is chosen.
            If System.IO.File.Exists("Radio Stations/RadioStream87.msf") Then
                ' ReadAllText loads all of RadioStream87.msf decoded as UTF-8. No Try surrounds
                ' it, so an I/O error here ends the handler with the form untouched.
                Dim Loaddata87 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream87.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray87 As New RichTextBox
                FavoriteArray87.Text = Loaddata87

                If FavoriteArray87.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray87.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray87.Lines(0).ToString
                End If

                ' If RadioStream87.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray87.Lines(1).ToString
                Label17.Text = FavoriteArray87.Lines(2).ToString
                Label11.Text = FavoriteArray87.Lines(3).ToString
                Label19.Text = FavoriteArray87.Lines(4).ToString
                Label7.Text = FavoriteArray87.Lines(5).ToString
                Label21.Text = FavoriteArray87.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray87.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 88",
        ' control drops to the test for slot 89 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 88" Then
            If System.IO.File.Exists("Radio Stations/RadioStream88.msf") Then
                Dim Loaddata88 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream88.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray88 As New RichTextBox
                FavoriteArray88.Text = Loaddata88

                If FavoriteArray88.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray88.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray88.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray88.Lines(1).ToString
                Label17.Text = FavoriteArray88.Lines(2).ToString
                Label11.Text = FavoriteArray88.Lines(3).ToString
                Label19.Text = FavoriteArray88.Lines(4).ToString
                Label7.Text = FavoriteArray88.Lines(5).ToString
                Label21.Text = FavoriteArray88.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 88's text, so the
                ' labels are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray88.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 89 is the only value that selects RadioStream89.msf. The comparison covers the
        ' whole line, so "FavoriteStation4 ==89" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 89" Then
            ' When RadioStream89.msf is absent, the block is skipped with no message, so the
            ' labels and the decoder's page stay on the previous station.
            If System.IO.File.Exists("Radio Stations/RadioStream89.msf") Then
                Dim Loaddata89 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream89.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray89 As New RichTextBox
                FavoriteArray89.Text = Loaddata89

                If FavoriteArray89.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray89.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray89.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray89.Lines(1).ToString
                Label17.Text = FavoriteArray89.Lines(2).ToString
                Label11.Text = FavoriteArray89.Lines(3).ToString
                Label19.Text = FavoriteArray89.Lines(4).ToString
                Label7.Text = FavoriteArray89.Lines(5).ToString
                Label21.Text = FavoriteArray89.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray89.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' Runs only when line index 5 of RichTextBox1 is exactly "FavoriteStation4 == 90", so this
        ' block reads RadioStream90.msf and no other file.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 90" Then
            If System.IO.File.Exists("Radio Stations/RadioStream90.msf") Then
                ' ReadAllText loads all of RadioStream90.msf decoded as UTF-8. No Try surrounds
                ' it, so an I/O error here ends the handler with the form untouched.
                Dim Loaddata90 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream90.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray90 As New RichTextBox
                FavoriteArray90.Text = Loaddata90

                If FavoriteArray90.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray90.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray90.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray90.Lines(1).ToString
                Label17.Text = FavoriteArray90.Lines(2).ToString
                Label11.Text = FavoriteArray90.Lines(3).ToString
                Label19.Text = FavoriteArray90.Lines(4).ToString
                ' Index 5 of RadioStream90.msf goes to Label7. This is the file's own sixth line
                ' and is unrelated to RichTextBox1's sixth line, which picked slot 90.
                Label7.Text = FavoriteArray90.Lines(5).ToString
                Label21.Text = FavoriteArray90.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray90.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 90. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

        ' Whole-string equality separates the slots: "FavoriteStation4 == 91" matches here, while
        ' "FavoriteStation4 == 910" or the same text with a trailing space does not.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 91" Then
            ' The existence check writes "/" and the read writes "\". Windows accepts both, and
            ' both resolve against the process's current directory, which need not be the program
            ' folder.
            If System.IO.File.Exists("Radio Stations/RadioStream91.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata91 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream91.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray91 As New RichTextBox
                FavoriteArray91.Text = Loaddata91

                If FavoriteArray91.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray91.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray91.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray91.Lines(1).ToString
                Label17.Text = FavoriteArray91.Lines(2).ToString
                Label11.Text = FavoriteArray91.Lines(3).ToString
                Label19.Text = FavoriteArray91.Lines(4).ToString
                Label7.Text = FavoriteArray91.Lines(5).ToString
                Label21.Text = FavoriteArray91.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray91.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 92" maps straight to
        ' RadioStream92.msf, and a leading zero such as "== 092" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 92" Then
            If System.IO.File.Exists("Radio Stations/RadioStream92.msf") Then
                Dim Loaddata92 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream92.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray92 As New RichTextBox
                FavoriteArray92.Text = Loaddata92

                If FavoriteArray92.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray92.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray92.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray92.Lines(1).ToString
                Label17.Text = FavoriteArray92.Lines(2).ToString
                Label11.Text = FavoriteArray92.Lines(3).ToString
                Label19.Text = FavoriteArray92.Lines(4).ToString
                Label7.Text = FavoriteArray92.Lines(5).ToString
                Label21.Text = FavoriteArray92.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray92.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 92 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 93".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 93" Then
            ' Only existence is tested here. An empty or truncated RadioStream93.msf still passes
            ' and is turned away by the nine-line check below.
            If System.IO.File.Exists("Radio Stations/RadioStream93.msf") Then
                Dim Loaddata93 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream93.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray93 As New RichTextBox
                FavoriteArray93.Text = Loaddata93

                If FavoriteArray93.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray93.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray93.Lines(0).ToString
                End If

                ' If RadioStream93.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray93.Lines(1).ToString
                Label17.Text = FavoriteArray93.Lines(2).ToString
                Label11.Text = FavoriteArray93.Lines(3).ToString
                Label19.Text = FavoriteArray93.Lines(4).ToString
                Label7.Text = FavoriteArray93.Lines(5).ToString
                Label21.Text = FavoriteArray93.Lines(6).ToString

                ' Index 8 of RadioStream93.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray93.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 94",
        ' control drops to the test for slot 95 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 94" Then
            If System.IO.File.Exists("Radio Stations/RadioStream94.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata94 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream94.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray94 As New RichTextBox
                FavoriteArray94.Text = Loaddata94

                If FavoriteArray94.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray94.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray94.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray94.Lines(1).ToString
                Label17.Text = FavoriteArray94.Lines(2).ToString
                Label11.Text = FavoriteArray94.Lines(3).ToString
                Label19.Text = FavoriteArray94.Lines(4).ToString
                Label7.Text = FavoriteArray94.Lines(5).ToString
                Label21.Text = FavoriteArray94.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray94.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 95 is the only value that selects RadioStream95.msf. The comparison covers the
        ' whole line, so "FavoriteStation4 ==95" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 95" Then
            ' A file created or removed between clicks is picked up on the next click, because the
            ' existence check runs again each time slot 95 is chosen.
            If System.IO.File.Exists("Radio Stations/RadioStream95.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata95 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream95.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray95 As New RichTextBox
                FavoriteArray95.Text = Loaddata95

                If FavoriteArray95.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray95.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray95.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray95.Lines(1).ToString
                Label17.Text = FavoriteArray95.Lines(2).ToString
                Label11.Text = FavoriteArray95.Lines(3).ToString
                Label19.Text = FavoriteArray95.Lines(4).ToString
                Label7.Text = FavoriteArray95.Lines(5).ToString
                Label21.Text = FavoriteArray95.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray95.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' Runs only when line index 5 of RichTextBox1 is exactly "FavoriteStation4 == 96", so this
        ' block reads RadioStream96.msf and no other file.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 96" Then
            If System.IO.File.Exists("Radio Stations/RadioStream96.msf") Then
                Dim Loaddata96 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream96.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray96 As New RichTextBox
                FavoriteArray96.Text = Loaddata96

                If FavoriteArray96.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray96.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray96.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray96.Lines(1).ToString
                Label17.Text = FavoriteArray96.Lines(2).ToString
                Label11.Text = FavoriteArray96.Lines(3).ToString
                Label19.Text = FavoriteArray96.Lines(4).ToString
                Label7.Text = FavoriteArray96.Lines(5).ToString
                Label21.Text = FavoriteArray96.Lines(6).ToString

                ' Index 8 of RadioStream96.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray96.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 96. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

        ' Whole-string equality separates the slots: "FavoriteStation4 == 97" matches here, while
        ' "FavoriteStation4 == 970" or the same text with a trailing space does not.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 97" Then
            ' When RadioStream97.msf is absent, the block is skipped with no message, so the
            ' labels and the decoder's page stay on the previous station.
            If System.IO.File.Exists("Radio Stations/RadioStream97.msf") Then
                Dim Loaddata97 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream97.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray97 As New RichTextBox
                FavoriteArray97.Text = Loaddata97

                If FavoriteArray97.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray97.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray97.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray97.Lines(1).ToString
                Label17.Text = FavoriteArray97.Lines(2).ToString
                Label11.Text = FavoriteArray97.Lines(3).ToString
                Label19.Text = FavoriteArray97.Lines(4).ToString
                Label7.Text = FavoriteArray97.Lines(5).ToString
                Label21.Text = FavoriteArray97.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 97's text, so the
                ' labels are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray97.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 98" maps straight to
        ' RadioStream98.msf, and a leading zero such as "== 098" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 98" Then
            If System.IO.File.Exists("Radio Stations/RadioStream98.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata98 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream98.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray98 As New RichTextBox
                FavoriteArray98.Text = Loaddata98

                If FavoriteArray98.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray98.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray98.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray98.Lines(1).ToString
                Label17.Text = FavoriteArray98.Lines(2).ToString
                Label11.Text = FavoriteArray98.Lines(3).ToString
                Label19.Text = FavoriteArray98.Lines(4).ToString
                Label7.Text = FavoriteArray98.Lines(5).ToString
                Label21.Text = FavoriteArray98.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray98.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 98 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 99".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 99" Then
            ' The existence check writes "/" and the read writes "\". Windows accepts both, and
            ' both resolve against the process's current directory, which need not be the program
            ' folder.
            If System.IO.File.Exists("Radio Stations/RadioStream99.msf") Then
                ' ReadAllText loads all of RadioStream99.msf decoded as UTF-8. No Try surrounds
                ' it, so an I/O error here ends the handler with the form untouched.
                Dim Loaddata99 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream99.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray99 As New RichTextBox
                FavoriteArray99.Text = Loaddata99

                If FavoriteArray99.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray99.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray99.Lines(0).ToString
                End If

                ' If RadioStream99.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray99.Lines(1).ToString
                Label17.Text = FavoriteArray99.Lines(2).ToString
                Label11.Text = FavoriteArray99.Lines(3).ToString
                Label19.Text = FavoriteArray99.Lines(4).ToString
                Label7.Text = FavoriteArray99.Lines(5).ToString
                Label21.Text = FavoriteArray99.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray99.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 100",
        ' control drops to the test for slot 101 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 100" Then
            If System.IO.File.Exists("Radio Stations/RadioStream100.msf") Then
                Dim Loaddata100 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream100.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray100 As New RichTextBox
                FavoriteArray100.Text = Loaddata100

                If FavoriteArray100.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray100.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    ' Label2 is the only label with a fallback. Empty lines at indices 1 to 6 of
                    ' RadioStream100.msf simply blank their labels.
                    Label2.Text = FavoriteArray100.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray100.Lines(1).ToString
                Label17.Text = FavoriteArray100.Lines(2).ToString
                Label11.Text = FavoriteArray100.Lines(3).ToString
                Label19.Text = FavoriteArray100.Lines(4).ToString
                Label7.Text = FavoriteArray100.Lines(5).ToString
                Label21.Text = FavoriteArray100.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 100's text, so the
                ' labels are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray100.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 101 is the only value that selects RadioStream101.msf. The comparison covers the
        ' whole line, so "FavoriteStation4 ==101" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 101" Then
            ' Only existence is tested here. An empty or truncated RadioStream101.msf still passes
            ' and is turned away by the nine-line check below.
            If System.IO.File.Exists("Radio Stations/RadioStream101.msf") Then
                Dim Loaddata101 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream101.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray101 As New RichTextBox
                FavoriteArray101.Text = Loaddata101

                If FavoriteArray101.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray101.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray101.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray101.Lines(1).ToString
                Label17.Text = FavoriteArray101.Lines(2).ToString
                Label11.Text = FavoriteArray101.Lines(3).ToString
                Label19.Text = FavoriteArray101.Lines(4).ToString
                Label7.Text = FavoriteArray101.Lines(5).ToString
                Label21.Text = FavoriteArray101.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray101.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' Runs only when line index 5 of RichTextBox1 is exactly "FavoriteStation4 == 102", so
        ' this block reads RadioStream102.msf and no other file.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 102" Then
            If System.IO.File.Exists("Radio Stations/RadioStream102.msf") Then
                ' ReadAllText loads all of RadioStream102.msf decoded as UTF-8. No Try surrounds
                ' it, so an I/O error here ends the handler with the form untouched.
                Dim Loaddata102 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream102.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray102 As New RichTextBox
                FavoriteArray102.Text = Loaddata102

                If FavoriteArray102.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray102.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray102.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray102.Lines(1).ToString
                Label17.Text = FavoriteArray102.Lines(2).ToString
                Label11.Text = FavoriteArray102.Lines(3).ToString
                Label19.Text = FavoriteArray102.Lines(4).ToString
                Label7.Text = FavoriteArray102.Lines(5).ToString
                Label21.Text = FavoriteArray102.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray102.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 102. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

        ' Whole-string equality separates the slots: "FavoriteStation4 == 103" matches here, while
        ' "FavoriteStation4 == 1030" or the same text with a trailing space does not.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 103" Then
            ' A file created or removed between clicks is picked up on the next click, because the
            ' existence check runs again each time slot 103 is chosen.
            If System.IO.File.Exists("Radio Stations/RadioStream103.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata103 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream103.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray103 As New RichTextBox
                FavoriteArray103.Text = Loaddata103

                If FavoriteArray103.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray103.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray103.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray103.Lines(1).ToString
                Label17.Text = FavoriteArray103.Lines(2).ToString
                Label11.Text = FavoriteArray103.Lines(3).ToString
                Label19.Text = FavoriteArray103.Lines(4).ToString
                Label7.Text = FavoriteArray103.Lines(5).ToString
                Label21.Text = FavoriteArray103.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray103.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 104" maps straight to
        ' RadioStream104.msf, and a leading zero such as "== 0104" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 104" Then
            If System.IO.File.Exists("Radio Stations/RadioStream104.msf") Then
                Dim Loaddata104 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream104.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray104 As New RichTextBox
                FavoriteArray104.Text = Loaddata104

                If FavoriteArray104.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray104.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray104.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray104.Lines(1).ToString
                Label17.Text = FavoriteArray104.Lines(2).ToString
                Label11.Text = FavoriteArray104.Lines(3).ToString
                Label19.Text = FavoriteArray104.Lines(4).ToString
                Label7.Text = FavoriteArray104.Lines(5).ToString
                Label21.Text = FavoriteArray104.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray104.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 104 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 105".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 105" Then
            ' When RadioStream105.msf is absent, the block is skipped with no message, so the
            ' labels and the decoder's page stay on the previous station.
            If System.IO.File.Exists("Radio Stations/RadioStream105.msf") Then
                Dim Loaddata105 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream105.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray105 As New RichTextBox
                FavoriteArray105.Text = Loaddata105

                If FavoriteArray105.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray105.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray105.Lines(0).ToString
                End If

                ' If RadioStream105.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray105.Lines(1).ToString
                Label17.Text = FavoriteArray105.Lines(2).ToString
                Label11.Text = FavoriteArray105.Lines(3).ToString
                Label19.Text = FavoriteArray105.Lines(4).ToString
                Label7.Text = FavoriteArray105.Lines(5).ToString
                Label21.Text = FavoriteArray105.Lines(6).ToString

                ' Index 8 of RadioStream105.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray105.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 106",
        ' control drops to the test for slot 107 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 106" Then
            If System.IO.File.Exists("Radio Stations/RadioStream106.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata106 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream106.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray106 As New RichTextBox
                FavoriteArray106.Text = Loaddata106

                If FavoriteArray106.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray106.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray106.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray106.Lines(1).ToString
                Label17.Text = FavoriteArray106.Lines(2).ToString
                Label11.Text = FavoriteArray106.Lines(3).ToString
                Label19.Text = FavoriteArray106.Lines(4).ToString
                Label7.Text = FavoriteArray106.Lines(5).ToString
                Label21.Text = FavoriteArray106.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray106.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 107 is the only value that selects RadioStream107.msf. The comparison covers the
        ' whole line, so "FavoriteStation4 ==107" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 107" Then
            ' The existence check writes "/" and the read writes "\". Windows accepts both, and
            ' both resolve against the process's current directory, which need not be the program
            ' folder.
            If System.IO.File.Exists("Radio Stations/RadioStream107.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata107 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream107.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray107 As New RichTextBox
                FavoriteArray107.Text = Loaddata107

                If FavoriteArray107.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray107.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray107.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray107.Lines(1).ToString
                Label17.Text = FavoriteArray107.Lines(2).ToString
                Label11.Text = FavoriteArray107.Lines(3).ToString
                Label19.Text = FavoriteArray107.Lines(4).ToString
                Label7.Text = FavoriteArray107.Lines(5).ToString
                Label21.Text = FavoriteArray107.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray107.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' Runs only when line index 5 of RichTextBox1 is exactly "FavoriteStation4 == 108", so
        ' this block reads RadioStream108.msf and no other file.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 108" Then
            If System.IO.File.Exists("Radio Stations/RadioStream108.msf") Then
                Dim Loaddata108 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream108.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray108 As New RichTextBox
                FavoriteArray108.Text = Loaddata108

                If FavoriteArray108.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray108.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray108.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray108.Lines(1).ToString
                Label17.Text = FavoriteArray108.Lines(2).ToString
                Label11.Text = FavoriteArray108.Lines(3).ToString
                Label19.Text = FavoriteArray108.Lines(4).ToString
                Label7.Text = FavoriteArray108.Lines(5).ToString
                Label21.Text = FavoriteArray108.Lines(6).ToString

                ' Index 8 of RadioStream108.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray108.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 108. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

        ' Whole-string equality separates the slots: "FavoriteStation4 == 109" matches here, while
        ' "FavoriteStation4 == 1090" or the same text with a trailing space does not.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 109" Then
            ' Only existence is tested here. An empty or truncated RadioStream109.msf still passes
            ' and is turned away by the nine-line check below.
            If System.IO.File.Exists("Radio Stations/RadioStream109.msf") Then
                Dim Loaddata109 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream109.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray109 As New RichTextBox
                FavoriteArray109.Text = Loaddata109

                If FavoriteArray109.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray109.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray109.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray109.Lines(1).ToString
                Label17.Text = FavoriteArray109.Lines(2).ToString
                Label11.Text = FavoriteArray109.Lines(3).ToString
                Label19.Text = FavoriteArray109.Lines(4).ToString
                Label7.Text = FavoriteArray109.Lines(5).ToString
                Label21.Text = FavoriteArray109.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 109's text, so the
                ' labels are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray109.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 110" maps straight to
        ' RadioStream110.msf, and a leading zero such as "== 0110" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 110" Then
            If System.IO.File.Exists("Radio Stations/RadioStream110.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata110 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream110.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray110 As New RichTextBox
                FavoriteArray110.Text = Loaddata110

                If FavoriteArray110.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray110.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray110.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray110.Lines(1).ToString
                Label17.Text = FavoriteArray110.Lines(2).ToString
                Label11.Text = FavoriteArray110.Lines(3).ToString
                Label19.Text = FavoriteArray110.Lines(4).ToString
                ' Index 5 of RadioStream110.msf goes to Label7. This is the file's own sixth line
                ' and is unrelated to RichTextBox1's sixth line, which picked slot 110.
                Label7.Text = FavoriteArray110.Lines(5).ToString
                Label21.Text = FavoriteArray110.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray110.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 110 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 111".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 111" Then
            ' A file created or removed between clicks is picked up on the next click, because the
            ' existence check runs again each time slot 111 is chosen.
            If System.IO.File.Exists("Radio Stations/RadioStream111.msf") Then
                ' ReadAllText loads all of RadioStream111.msf decoded as UTF-8. No Try surrounds
                ' it, so an I/O error here ends the handler with the form untouched.
                Dim Loaddata111 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream111.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray111 As New RichTextBox
                FavoriteArray111.Text = Loaddata111

                If FavoriteArray111.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray111.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray111.Lines(0).ToString
                End If

                ' If RadioStream111.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray111.Lines(1).ToString
                Label17.Text = FavoriteArray111.Lines(2).ToString
                Label11.Text = FavoriteArray111.Lines(3).ToString
                Label19.Text = FavoriteArray111.Lines(4).ToString
                Label7.Text = FavoriteArray111.Lines(5).ToString
                Label21.Text = FavoriteArray111.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray111.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 112",
        ' control drops to the test for slot 113 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 112" Then
            If System.IO.File.Exists("Radio Stations/RadioStream112.msf") Then
                Dim Loaddata112 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream112.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray112 As New RichTextBox
                FavoriteArray112.Text = Loaddata112

                If FavoriteArray112.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray112.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray112.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray112.Lines(1).ToString
                Label17.Text = FavoriteArray112.Lines(2).ToString
                Label11.Text = FavoriteArray112.Lines(3).ToString
                Label19.Text = FavoriteArray112.Lines(4).ToString
                Label7.Text = FavoriteArray112.Lines(5).ToString
                Label21.Text = FavoriteArray112.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 112's text, so the
                ' labels are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray112.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 113 is the only value that selects RadioStream113.msf. The comparison covers the
        ' whole line, so "FavoriteStation4 ==113" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 113" Then
            ' When RadioStream113.msf is absent, the block is skipped with no message, so the
            ' labels and the decoder's page stay on the previous station.
            If System.IO.File.Exists("Radio Stations/RadioStream113.msf") Then
                Dim Loaddata113 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream113.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray113 As New RichTextBox
                FavoriteArray113.Text = Loaddata113

                If FavoriteArray113.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray113.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray113.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray113.Lines(1).ToString
                Label17.Text = FavoriteArray113.Lines(2).ToString
                Label11.Text = FavoriteArray113.Lines(3).ToString
                Label19.Text = FavoriteArray113.Lines(4).ToString
                Label7.Text = FavoriteArray113.Lines(5).ToString
                Label21.Text = FavoriteArray113.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray113.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' Runs only when line index 5 of RichTextBox1 is exactly "FavoriteStation4 == 114", so
        ' this block reads RadioStream114.msf and no other file.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 114" Then
            If System.IO.File.Exists("Radio Stations/RadioStream114.msf") Then
                ' ReadAllText loads all of RadioStream114.msf decoded as UTF-8. No Try surrounds
                ' it, so an I/O error here ends the handler with the form untouched.
                Dim Loaddata114 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream114.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray114 As New RichTextBox
                FavoriteArray114.Text = Loaddata114

                If FavoriteArray114.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray114.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray114.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray114.Lines(1).ToString
                Label17.Text = FavoriteArray114.Lines(2).ToString
                Label11.Text = FavoriteArray114.Lines(3).ToString
                Label19.Text = FavoriteArray114.Lines(4).ToString
                Label7.Text = FavoriteArray114.Lines(5).ToString
                Label21.Text = FavoriteArray114.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray114.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 114. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

        ' Whole-string equality separates the slots: "FavoriteStation4 == 115" matches here, while
        ' "FavoriteStation4 == 1150" or the same text with a trailing space does not.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 115" Then
            ' The existence check writes "/" and the read writes "\". Windows accepts both, and
            ' both resolve against the process's current directory, which need not be the program
            ' folder.
            If System.IO.File.Exists("Radio Stations/RadioStream115.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata115 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream115.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray115 As New RichTextBox
                FavoriteArray115.Text = Loaddata115

                If FavoriteArray115.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray115.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray115.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray115.Lines(1).ToString
                Label17.Text = FavoriteArray115.Lines(2).ToString
                Label11.Text = FavoriteArray115.Lines(3).ToString
                Label19.Text = FavoriteArray115.Lines(4).ToString
                Label7.Text = FavoriteArray115.Lines(5).ToString
                Label21.Text = FavoriteArray115.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray115.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 116" maps straight to
        ' RadioStream116.msf, and a leading zero such as "== 0116" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 116" Then
            If System.IO.File.Exists("Radio Stations/RadioStream116.msf") Then
                Dim Loaddata116 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream116.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray116 As New RichTextBox
                FavoriteArray116.Text = Loaddata116

                If FavoriteArray116.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray116.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray116.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray116.Lines(1).ToString
                Label17.Text = FavoriteArray116.Lines(2).ToString
                Label11.Text = FavoriteArray116.Lines(3).ToString
                Label19.Text = FavoriteArray116.Lines(4).ToString
                Label7.Text = FavoriteArray116.Lines(5).ToString
                Label21.Text = FavoriteArray116.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray116.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 116 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 117".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 117" Then
            ' Only existence is tested here. An empty or truncated RadioStream117.msf still passes
            ' and is turned away by the nine-line check below.
            If System.IO.File.Exists("Radio Stations/RadioStream117.msf") Then
                Dim Loaddata117 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream117.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray117 As New RichTextBox
                FavoriteArray117.Text = Loaddata117

                If FavoriteArray117.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray117.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray117.Lines(0).ToString
                End If

                ' If RadioStream117.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray117.Lines(1).ToString
                Label17.Text = FavoriteArray117.Lines(2).ToString
                Label11.Text = FavoriteArray117.Lines(3).ToString
                Label19.Text = FavoriteArray117.Lines(4).ToString
                Label7.Text = FavoriteArray117.Lines(5).ToString
                Label21.Text = FavoriteArray117.Lines(6).ToString

                ' Index 8 of RadioStream117.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray117.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 118",
        ' control drops to the test for slot 119 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 118" Then
            If System.IO.File.Exists("Radio Stations/RadioStream118.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata118 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream118.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray118 As New RichTextBox
                FavoriteArray118.Text = Loaddata118

                If FavoriteArray118.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray118.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray118.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray118.Lines(1).ToString
                Label17.Text = FavoriteArray118.Lines(2).ToString
                Label11.Text = FavoriteArray118.Lines(3).ToString
                Label19.Text = FavoriteArray118.Lines(4).ToString
                Label7.Text = FavoriteArray118.Lines(5).ToString
                Label21.Text = FavoriteArray118.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray118.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 119 is the only value that selects RadioStream119.msf. The comparison covers the
        ' whole line, so "FavoriteStation4 ==119" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 119" Then
            ' A file created or removed between clicks is picked up on the next click, because the
            ' existence check runs again each time slot 119 is chosen.
            If System.IO.File.Exists("Radio Stations/RadioStream119.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata119 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream119.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray119 As New RichTextBox
                FavoriteArray119.Text = Loaddata119

                If FavoriteArray119.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray119.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray119.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray119.Lines(1).ToString
                Label17.Text = FavoriteArray119.Lines(2).ToString
                Label11.Text = FavoriteArray119.Lines(3).ToString
                Label19.Text = FavoriteArray119.Lines(4).ToString
                Label7.Text = FavoriteArray119.Lines(5).ToString
                Label21.Text = FavoriteArray119.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray119.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' Runs only when line index 5 of RichTextBox1 is exactly "FavoriteStation4 == 120", so
        ' this block reads RadioStream120.msf and no other file.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 120" Then
            If System.IO.File.Exists("Radio Stations/RadioStream120.msf") Then
                Dim Loaddata120 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream120.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray120 As New RichTextBox
                FavoriteArray120.Text = Loaddata120

                ' Exit Sub here also skips the tests for slots 121 to 138. Those compare different
                ' strings against the same unchanged line, so none of them could have matched.
                If FavoriteArray120.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray120.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray120.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray120.Lines(1).ToString
                Label17.Text = FavoriteArray120.Lines(2).ToString
                Label11.Text = FavoriteArray120.Lines(3).ToString
                Label19.Text = FavoriteArray120.Lines(4).ToString
                Label7.Text = FavoriteArray120.Lines(5).ToString
                Label21.Text = FavoriteArray120.Lines(6).ToString

                ' Index 8 of RadioStream120.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray120.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 120. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

        ' Whole-string equality separates the slots: "FavoriteStation4 == 121" matches here, while
        ' "FavoriteStation4 == 1210" or the same text with a trailing space does not.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 121" Then
            ' When RadioStream121.msf is absent, the block is skipped with no message, so the
            ' labels and the decoder's page stay on the previous station.
            If System.IO.File.Exists("Radio Stations/RadioStream121.msf") Then
                Dim Loaddata121 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream121.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray121 As New RichTextBox
                FavoriteArray121.Text = Loaddata121

                If FavoriteArray121.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray121.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray121.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray121.Lines(1).ToString
                Label17.Text = FavoriteArray121.Lines(2).ToString
                Label11.Text = FavoriteArray121.Lines(3).ToString
                Label19.Text = FavoriteArray121.Lines(4).ToString
                Label7.Text = FavoriteArray121.Lines(5).ToString
                Label21.Text = FavoriteArray121.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 121's text, so the
                ' labels are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray121.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 122" maps straight to
        ' RadioStream122.msf, and a leading zero such as "== 0122" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 122" Then
            If System.IO.File.Exists("Radio Stations/RadioStream122.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata122 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream122.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray122 As New RichTextBox
                FavoriteArray122.Text = Loaddata122

                If FavoriteArray122.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray122.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray122.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray122.Lines(1).ToString
                Label17.Text = FavoriteArray122.Lines(2).ToString
                Label11.Text = FavoriteArray122.Lines(3).ToString
                Label19.Text = FavoriteArray122.Lines(4).ToString
                Label7.Text = FavoriteArray122.Lines(5).ToString
                Label21.Text = FavoriteArray122.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray122.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 122 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 123".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 123" Then
            ' The existence check writes "/" and the read writes "\". Windows accepts both, and
            ' both resolve against the process's current directory, which need not be the program
            ' folder.
            If System.IO.File.Exists("Radio Stations/RadioStream123.msf") Then
                ' ReadAllText loads all of RadioStream123.msf decoded as UTF-8. No Try surrounds
                ' it, so an I/O error here ends the handler with the form untouched.
                Dim Loaddata123 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream123.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray123 As New RichTextBox
                FavoriteArray123.Text = Loaddata123

                If FavoriteArray123.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray123.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray123.Lines(0).ToString
                End If

                ' If RadioStream123.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray123.Lines(1).ToString
                Label17.Text = FavoriteArray123.Lines(2).ToString
                Label11.Text = FavoriteArray123.Lines(3).ToString
                Label19.Text = FavoriteArray123.Lines(4).ToString
                Label7.Text = FavoriteArray123.Lines(5).ToString
                Label21.Text = FavoriteArray123.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray123.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 124",
        ' control drops to the test for slot 125 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 124" Then
            If System.IO.File.Exists("Radio Stations/RadioStream124.msf") Then
                Dim Loaddata124 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream124.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray124 As New RichTextBox
                FavoriteArray124.Text = Loaddata124

                If FavoriteArray124.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray124.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray124.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray124.Lines(1).ToString
                Label17.Text = FavoriteArray124.Lines(2).ToString
                Label11.Text = FavoriteArray124.Lines(3).ToString
                Label19.Text = FavoriteArray124.Lines(4).ToString
                Label7.Text = FavoriteArray124.Lines(5).ToString
                Label21.Text = FavoriteArray124.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 124's text, so the
                ' labels are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray124.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 125 is the only value that selects RadioStream125.msf. The comparison covers the
        ' whole line, so "FavoriteStation4 ==125" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 125" Then
            ' Only existence is tested here. An empty or truncated RadioStream125.msf still passes
            ' and is turned away by the nine-line check below.
            If System.IO.File.Exists("Radio Stations/RadioStream125.msf") Then
                Dim Loaddata125 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream125.msf", System.Text.Encoding.UTF8)

                ' A fresh RichTextBox that is never placed on a form is built each time, only to
                ' split the loaded text into its Lines array.
                Dim FavoriteArray125 As New RichTextBox
                FavoriteArray125.Text = Loaddata125

                If FavoriteArray125.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray125.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray125.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray125.Lines(1).ToString
                Label17.Text = FavoriteArray125.Lines(2).ToString
                Label11.Text = FavoriteArray125.Lines(3).ToString
                Label19.Text = FavoriteArray125.Lines(4).ToString
                Label7.Text = FavoriteArray125.Lines(5).ToString
                Label21.Text = FavoriteArray125.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray125.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' Runs only when line index 5 of RichTextBox1 is exactly "FavoriteStation4 == 126", so
        ' this block reads RadioStream126.msf and no other file.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 126" Then
            If System.IO.File.Exists("Radio Stations/RadioStream126.msf") Then
                ' ReadAllText loads all of RadioStream126.msf decoded as UTF-8. No Try surrounds
                ' it, so an I/O error here ends the handler with the form untouched.
                Dim Loaddata126 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream126.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray126 As New RichTextBox
                FavoriteArray126.Text = Loaddata126

                If FavoriteArray126.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray126.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray126.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray126.Lines(1).ToString
                Label17.Text = FavoriteArray126.Lines(2).ToString
                Label11.Text = FavoriteArray126.Lines(3).ToString
                Label19.Text = FavoriteArray126.Lines(4).ToString
                Label7.Text = FavoriteArray126.Lines(5).ToString
                Label21.Text = FavoriteArray126.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray126.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 126. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

        ' Whole-string equality separates the slots: "FavoriteStation4 == 127" matches here, while
        ' "FavoriteStation4 == 1270" or the same text with a trailing space does not.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 127" Then
            ' A file created or removed between clicks is picked up on the next click, because the
            ' existence check runs again each time slot 127 is chosen.
            If System.IO.File.Exists("Radio Stations/RadioStream127.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata127 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream127.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray127 As New RichTextBox
                FavoriteArray127.Text = Loaddata127

                If FavoriteArray127.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray127.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray127.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray127.Lines(1).ToString
                Label17.Text = FavoriteArray127.Lines(2).ToString
                Label11.Text = FavoriteArray127.Lines(3).ToString
                Label19.Text = FavoriteArray127.Lines(4).ToString
                Label7.Text = FavoriteArray127.Lines(5).ToString
                Label21.Text = FavoriteArray127.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray127.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 128" maps straight to
        ' RadioStream128.msf, and a leading zero such as "== 0128" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 128" Then
            If System.IO.File.Exists("Radio Stations/RadioStream128.msf") Then
                Dim Loaddata128 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream128.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray128 As New RichTextBox
                FavoriteArray128.Text = Loaddata128

                If FavoriteArray128.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray128.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray128.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray128.Lines(1).ToString
                Label17.Text = FavoriteArray128.Lines(2).ToString
                Label11.Text = FavoriteArray128.Lines(3).ToString
                Label19.Text = FavoriteArray128.Lines(4).ToString
                Label7.Text = FavoriteArray128.Lines(5).ToString
                Label21.Text = FavoriteArray128.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray128.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 128 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 129".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 129" Then
            ' When RadioStream129.msf is absent, the block is skipped with no message, so the
            ' labels and the decoder's page stay on the previous station.
            If System.IO.File.Exists("Radio Stations/RadioStream129.msf") Then
                Dim Loaddata129 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream129.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray129 As New RichTextBox
                FavoriteArray129.Text = Loaddata129

                If FavoriteArray129.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray129.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray129.Lines(0).ToString
                End If

                ' If RadioStream129.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray129.Lines(1).ToString
                Label17.Text = FavoriteArray129.Lines(2).ToString
                Label11.Text = FavoriteArray129.Lines(3).ToString
                Label19.Text = FavoriteArray129.Lines(4).ToString
                Label7.Text = FavoriteArray129.Lines(5).ToString
                Label21.Text = FavoriteArray129.Lines(6).ToString

                ' Index 8 of RadioStream129.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray129.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 130",
        ' control drops to the test for slot 131 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 130" Then
            If System.IO.File.Exists("Radio Stations/RadioStream130.msf") Then
                ' Blank lines count as lines, so one extra blank line after the caption moves
                ' every later field down one index, including the address at index 8.
                Dim Loaddata130 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream130.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray130 As New RichTextBox
                FavoriteArray130.Text = Loaddata130

                If FavoriteArray130.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray130.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray130.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray130.Lines(1).ToString
                Label17.Text = FavoriteArray130.Lines(2).ToString
                Label11.Text = FavoriteArray130.Lines(3).ToString
                Label19.Text = FavoriteArray130.Lines(4).ToString
                ' Index 5 of RadioStream130.msf goes to Label7. This is the file's own sixth line
                ' and is unrelated to RichTextBox1's sixth line, which picked slot 130.
                Label7.Text = FavoriteArray130.Lines(5).ToString
                Label21.Text = FavoriteArray130.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray130.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 131 is the only value that selects RadioStream131.msf. The comparison covers the
        ' whole line, so "FavoriteStation4 ==131" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 131" Then
            ' The existence check writes "/" and the read writes "\". Windows accepts both, and
            ' both resolve against the process's current directory, which need not be the program
            ' folder.
            If System.IO.File.Exists("Radio Stations/RadioStream131.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata131 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream131.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray131 As New RichTextBox
                FavoriteArray131.Text = Loaddata131

                If FavoriteArray131.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray131.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray131.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray131.Lines(1).ToString
                Label17.Text = FavoriteArray131.Lines(2).ToString
                Label11.Text = FavoriteArray131.Lines(3).ToString
                Label19.Text = FavoriteArray131.Lines(4).ToString
                Label7.Text = FavoriteArray131.Lines(5).ToString
                Label21.Text = FavoriteArray131.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray131.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' Runs only when line index 5 of RichTextBox1 is exactly "FavoriteStation4 == 132", so
        ' this block reads RadioStream132.msf and no other file.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 132" Then
            If System.IO.File.Exists("Radio Stations/RadioStream132.msf") Then
                Dim Loaddata132 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream132.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray132 As New RichTextBox
                FavoriteArray132.Text = Loaddata132

                If FavoriteArray132.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray132.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray132.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray132.Lines(1).ToString
                Label17.Text = FavoriteArray132.Lines(2).ToString
                Label11.Text = FavoriteArray132.Lines(3).ToString
                Label19.Text = FavoriteArray132.Lines(4).ToString
                Label7.Text = FavoriteArray132.Lines(5).ToString
                Label21.Text = FavoriteArray132.Lines(6).ToString

                ' Index 8 of RadioStream132.msf is the address handed to the decoder form's
                ' WebBrowser1. Index 7 is never read, so its content has no effect.
                decoder.WebBrowser1.Navigate(FavoriteArray132.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 132. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

        ' Whole-string equality separates the slots: "FavoriteStation4 == 133" matches here, while
        ' "FavoriteStation4 == 1330" or the same text with a trailing space does not.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 133" Then
            ' Only existence is tested here. An empty or truncated RadioStream133.msf still passes
            ' and is turned away by the nine-line check below.
            If System.IO.File.Exists("Radio Stations/RadioStream133.msf") Then
                Dim Loaddata133 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream133.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray133 As New RichTextBox
                FavoriteArray133.Text = Loaddata133

                If FavoriteArray133.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray133.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray133.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray133.Lines(1).ToString
                Label17.Text = FavoriteArray133.Lines(2).ToString
                Label11.Text = FavoriteArray133.Lines(3).ToString
                Label19.Text = FavoriteArray133.Lines(4).ToString
                Label7.Text = FavoriteArray133.Lines(5).ToString
                Label21.Text = FavoriteArray133.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 133's text, so the
                ' labels are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray133.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' The slot number is never parsed. The text "FavoriteStation4 == 134" maps straight to
        ' RadioStream134.msf, and a leading zero such as "== 0134" matches no slot.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 134" Then
            If System.IO.File.Exists("Radio Stations/RadioStream134.msf") Then
                ' UTF-8 is given explicitly, so station text with non-ASCII characters shows as
                ' saved, provided the file was written in UTF-8.
                Dim Loaddata134 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream134.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray134 As New RichTextBox
                FavoriteArray134.Text = Loaddata134

                If FavoriteArray134.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray134.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray134.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray134.Lines(1).ToString
                Label17.Text = FavoriteArray134.Lines(2).ToString
                Label11.Text = FavoriteArray134.Lines(3).ToString
                Label19.Text = FavoriteArray134.Lines(4).ToString
                Label7.Text = FavoriteArray134.Lines(5).ToString
                Label21.Text = FavoriteArray134.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray134.Lines(8).ToString)

                ' Hiding comes last, after the labels and the navigation request, so Favorites
                ' disappears only once slot 134 is fully applied.
                Favorites.Hide()
            End If
        End If

        ' This test runs even if an earlier block already loaded a station, because the blocks are
        ' separate Ifs. It passes only for "FavoriteStation4 == 135".
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 135" Then
            ' A file created or removed between clicks is picked up on the next click, because the
            ' existence check runs again each time slot 135 is chosen.
            If System.IO.File.Exists("Radio Stations/RadioStream135.msf") Then
                ' ReadAllText loads all of RadioStream135.msf decoded as UTF-8. No Try surrounds
                ' it, so an I/O error here ends the handler with the form untouched.
                Dim Loaddata135 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream135.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray135 As New RichTextBox
                FavoriteArray135.Text = Loaddata135

                If FavoriteArray135.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray135.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray135.Lines(0).ToString
                End If

                ' If RadioStream135.msf has fewer than nine lines, it is refused: no label gets new
                ' text and the stream is unchanged.
                Label12.Text = FavoriteArray135.Lines(1).ToString
                Label17.Text = FavoriteArray135.Lines(2).ToString
                Label11.Text = FavoriteArray135.Lines(3).ToString
                Label19.Text = FavoriteArray135.Lines(4).ToString
                Label7.Text = FavoriteArray135.Lines(5).ToString
                Label21.Text = FavoriteArray135.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray135.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' When the sixth line of RichTextBox1 reads anything other than "FavoriteStation4 == 136",
        ' control drops to the test for slot 137 without touching the form.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 136" Then
            If System.IO.File.Exists("Radio Stations/RadioStream136.msf") Then
                Dim Loaddata136 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream136.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray136 As New RichTextBox
                FavoriteArray136.Text = Loaddata136

                If FavoriteArray136.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray136.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray136.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray136.Lines(1).ToString
                Label17.Text = FavoriteArray136.Lines(2).ToString
                Label11.Text = FavoriteArray136.Lines(3).ToString
                Label19.Text = FavoriteArray136.Lines(4).ToString
                Label7.Text = FavoriteArray136.Lines(5).ToString
                Label21.Text = FavoriteArray136.Lines(6).ToString

                ' Navigate is called only after all seven labels hold slot 136's text, so the
                ' labels are already updated when the page request starts.
                decoder.WebBrowser1.Navigate(FavoriteArray136.Lines(8).ToString)

                ' Hide only makes the Favorites form invisible; the form instance stays alive for
                ' the next time it is shown.
                Favorites.Hide()
            End If
        End If

        ' Slot 137 is the only value that selects RadioStream137.msf. The comparison covers the
        ' whole line, so "FavoriteStation4 ==137" without the space fails.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 137" Then
            ' When RadioStream137.msf is absent, the block is skipped with no message, so the
            ' labels and the decoder's page stay on the previous station.
            If System.IO.File.Exists("Radio Stations/RadioStream137.msf") Then
                Dim Loaddata137 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream137.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray137 As New RichTextBox
                FavoriteArray137.Text = Loaddata137

                If FavoriteArray137.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray137.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray137.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray137.Lines(1).ToString
                Label17.Text = FavoriteArray137.Lines(2).ToString
                Label11.Text = FavoriteArray137.Lines(3).ToString
                Label19.Text = FavoriteArray137.Lines(4).ToString
                Label7.Text = FavoriteArray137.Lines(5).ToString
                Label21.Text = FavoriteArray137.Lines(6).ToString

                ' The address is passed verbatim, without trimming, so spaces around the text on
                ' line index 8 become part of what Navigate receives.
                decoder.WebBrowser1.Navigate(FavoriteArray137.Lines(8).ToString)

                Favorites.Hide()
            End If
        End If

        ' This is the last slot tested. Runs only when line index 5 of RichTextBox1 is exactly
        ' "FavoriteStation4 == 138"; any higher number such as "== 139" falls through every test
        ' and loads nothing.
        If RichTextBox1.Lines(5).ToString = "FavoriteStation4 == 138" Then
            If System.IO.File.Exists("Radio Stations/RadioStream138.msf") Then
                ' ReadAllText loads all of RadioStream138.msf decoded as UTF-8. No Try surrounds
                ' it, so an I/O error here ends the handler with the form untouched.
                Dim Loaddata138 As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream138.msf", System.Text.Encoding.UTF8)

                Dim FavoriteArray138 As New RichTextBox
                FavoriteArray138.Text = Loaddata138

                If FavoriteArray138.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If FavoriteArray138.Lines(0).ToString = "" Then
                    Label2.Text = "QuameRix Compatible Stream File"
                Else
                    Label2.Text = FavoriteArray138.Lines(0).ToString
                End If

                Label12.Text = FavoriteArray138.Lines(1).ToString
                Label17.Text = FavoriteArray138.Lines(2).ToString
                Label11.Text = FavoriteArray138.Lines(3).ToString
                Label19.Text = FavoriteArray138.Lines(4).ToString
                Label7.Text = FavoriteArray138.Lines(5).ToString
                Label21.Text = FavoriteArray138.Lines(6).ToString

                decoder.WebBrowser1.Navigate(FavoriteArray138.Lines(8).ToString)

                ' Favorites is hidden only on this success path for slot 138. A missing or short
                ' file leaves its visibility unchanged.
                Favorites.Hide()
            End If
        End If

    End Sub
End Class
