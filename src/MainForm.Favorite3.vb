Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    '// Favorite Station Streams Open Request

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Runs on each click of Button12. It first raises Button20's own Click handler to switch
        ' to the favourites tab, then tests all 138 slots in turn. Each test compares against a
        ' different full string, so at most one slot loads a station. PerformClick only raises the
        ' click while Button20 is enabled and visible. The slot tests below run either way. When
        ' no slot text matches, nothing else on the form changes.
        Button20.PerformClick() 'Switch to Favorites Tab
        ' RichTextBox1 must hold at least five lines, or Lines(4) throws IndexOutOfRangeException
        ' and no slot is tested. The compare is on the whole string, not a prefix.
        ' "FavoriteStation3 == 1" therefore does not match "== 10", "== 12" or "== 138". Those are
        ' handled by their own blocks, and this block reads only RadioStream1.msf.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 1" Then 'If Favorite Stream #1 Assigned to Status Button
            ' The path is relative, so it resolves against the process's current directory, which
            ' need not be the folder of the executable. File.Exists also returns False when the
            ' caller cannot read the path. An unreadable file is skipped the same way as a missing
            ' one, and the labels and player are left as they were.
            If IO.File.Exists("Radio Stations/RadioStream1.msf") = True Then 'If Favorite Stream #1 Exists
                ' ReadAllText can still throw if the file is removed or locked between the Exists
                ' check above and this read.
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream1.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                ' This RichTextBox only splits the file text into lines. It is never placed on a
                ' form, and each click creates a new one for the matched slot.
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                ' Once Text is set, Lines returns one entry per line of the file. An empty file
                ' gives an empty array. A line break at the very end of the file adds one empty
                ' last entry.
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                ' An empty file is refused here, before Lines(0) is read. The fallback title
                ' is used only when the file has a first line and that line is blank. A file that
                ' starts with the station name shows that name instead.
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                ' The file needs at least nine lines, indexes 0 to 8, or it is refused. The labels
                ' above are then never set, so they keep their old text, the old
                ' stream keeps playing and the favourites list stays open. Navigate returns before
                ' the page has loaded.
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                ' Runs only after Navigate has returned. Any exception in the steps above leaves
                ' the favourites list on screen.
                Favorites.Hide()
            End If
        End If
        ' Slot 2 needs the exact text "FavoriteStation3 == 2". Texts from "== 20" through "== 29"
        ' fail this whole-string test and are taken by their own blocks. This block reads only
        ' RadioStream2.msf, and the nine-line minimum applies to that file too.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 2" Then 'If Favorite Stream #2 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream2.msf") = True Then 'If Favorite Stream #2 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream2.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 3 needs the exact text "FavoriteStation3 == 3". Texts from "== 30" through "== 39"
        ' start the same way but are not equal, so they skip this block. The file read is
        ' RadioStream3.msf, with the same nine-line layout.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 3" Then 'If Favorite Stream #3 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream3.msf") = True Then 'If Favorite Stream #3 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream3.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 4 matches only "FavoriteStation3 == 4". Texts from "== 40" to "== 49" share the
        ' first characters but fail this test and go to their own blocks. The stream file for this
        ' slot is RadioStream4.msf.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 4" Then 'If Favorite Stream #4 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream4.msf") = True Then 'If Favorite Stream #4 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream4.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 5 matches only "FavoriteStation3 == 5". Texts from "== 50" to "== 59" are separate
        ' slots even though they begin with the same characters. The file must exist as
        ' RadioStream5.msf under the relative folder.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 5" Then 'If Favorite Stream #5 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream5.msf") = True Then 'If Favorite Stream #5 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream5.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 6 needs "FavoriteStation3 == 6" exactly. Texts from "== 60" to "== 69" fail here. A
        ' missing RadioStream6.msf makes this block do nothing, and the click then only switches
        ' tabs.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 6" Then 'If Favorite Stream #6 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream6.msf") = True Then 'If Favorite Stream #6 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream6.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 7 needs "FavoriteStation3 == 7" exactly. Texts from "== 70" to "== 79" are their
        ' own slots. RadioStream7.msf must hold at least nine lines, or it is refused
        ' before the labels change.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 7" Then 'If Favorite Stream #7 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream7.msf") = True Then 'If Favorite Stream #7 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream7.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 8 matches only the whole text "FavoriteStation3 == 8". Texts from "== 80" to "==
        ' 89" fail this compare. The slot reads RadioStream8.msf, and its first line, when not
        ' blank, becomes the title in Label2.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 8" Then 'If Favorite Stream #8 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream8.msf") = True Then 'If Favorite Stream #8 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream8.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 9 matches only "FavoriteStation3 == 9". Texts from "== 90" to "== 99" are separate
        ' slots. RadioStream9.msf is read as UTF-8 and split into lines before any label changes.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 9" Then 'If Favorite Stream #9 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream9.msf") = True Then 'If Favorite Stream #9 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream9.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 10 needs "FavoriteStation3 == 10" exactly. Texts from "== 100" to "== 109" begin
        ' with this text but are not equal to it, so each goes to its own three-digit block. This
        ' block reads only RadioStream10.msf.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 10" Then 'If Favorite Stream #10 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream10.msf") = True Then 'If Favorite Stream #10 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream10.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 11 needs "FavoriteStation3 == 11" exactly. Texts from "== 110" to "== 119" fail
        ' this test and load their own files. The file here is RadioStream11.msf, which needs at
        ' least nine lines.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 11" Then 'If Favorite Stream #11 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream11.msf") = True Then 'If Favorite Stream #11 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream11.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 12 matches only "FavoriteStation3 == 12". Texts from "== 120" to "== 129" share the
        ' prefix but not the whole text. The file read is RadioStream12.msf, and a missing file
        ' leaves the labels unchanged.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 12" Then 'If Favorite Stream #12 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream12.msf") = True Then 'If Favorite Stream #12 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream12.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 13 matches only "FavoriteStation3 == 13". Texts from "== 130" to "== 138" are their
        ' own slots, so this block never loads them. The stream file is RadioStream13.msf.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 13" Then 'If Favorite Stream #13 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream13.msf") = True Then 'If Favorite Stream #13 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream13.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 14 needs "FavoriteStation3 == 14" exactly. A leading zero, as in "== 014", or
        ' missing spaces, as in "==14", match no slot, and the click then only switches tabs. The
        ' file here is RadioStream14.msf.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 14" Then 'If Favorite Stream #14 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream14.msf") = True Then 'If Favorite Stream #14 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream14.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 15 reads RadioStream15.msf when the fifth line of RichTextBox1 is exactly
        ' "FavoriteStation3 == 15". Any extra character, including a trailing space, makes every
        ' slot test fail.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 15" Then 'If Favorite Stream #15 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream15.msf") = True Then 'If Favorite Stream #15 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream15.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 16 reads RadioStream16.msf. The fifth line of RichTextBox1 has to equal
        ' "FavoriteStation3 == 16" in full. An empty or shorter file is refused, with no
        ' IndexOutOfRangeException at the first Lines lookup below.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 16" Then 'If Favorite Stream #16 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream16.msf") = True Then 'If Favorite Stream #16 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream16.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 17 reads RadioStream17.msf only when the text is exactly "FavoriteStation3 == 17".
        ' No other slot can also match, because every block compares against a different full
        ' string.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 17" Then 'If Favorite Stream #17 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream17.msf") = True Then 'If Favorite Stream #17 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream17.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 18 matches "FavoriteStation3 == 18" only. The file RadioStream18.msf must hold at
        ' least nine lines: index 0 is the title, indexes 1 to 6 fill the labels, and index 8 is
        ' the address given to Navigate.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 18" Then 'If Favorite Stream #18 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream18.msf") = True Then 'If Favorite Stream #18 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream18.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 19 matches "FavoriteStation3 == 19" only. If RadioStream19.msf is missing or
        ' unreadable, File.Exists returns False and this block changes nothing.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 19" Then 'If Favorite Stream #19 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream19.msf") = True Then 'If Favorite Stream #19 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream19.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 20 needs "FavoriteStation3 == 20" exactly. Slot 2's text is a prefix of this one,
        ' but the whole-string compare keeps the two apart. This block reads only
        ' RadioStream20.msf.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 20" Then 'If Favorite Stream #20 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream20.msf") = True Then 'If Favorite Stream #20 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream20.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 21 needs "FavoriteStation3 == 21" exactly and reads RadioStream21.msf. A blank
        ' first line there shows the fallback title. An empty file is refused before any label
        ' changes.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 21" Then 'If Favorite Stream #21 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream21.msf") = True Then 'If Favorite Stream #21 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream21.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 22 reads RadioStream22.msf when the text is exactly "FavoriteStation3 == 22". The
        ' relative folder path resolves against the current directory, so changing that directory
        ' changes which file is found.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 22" Then 'If Favorite Stream #22 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream22.msf") = True Then 'If Favorite Stream #22 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream22.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 23 reads RadioStream23.msf when the text is exactly "FavoriteStation3 == 23". The
        ' file is read in full each click; nothing from an earlier click is reused.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 23" Then 'If Favorite Stream #23 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream23.msf") = True Then 'If Favorite Stream #23 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream23.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 24 matches only "FavoriteStation3 == 24". Its file RadioStream24.msf needs at least
        ' nine lines, or it is refused before any label is set.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 24" Then 'If Favorite Stream #24 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream24.msf") = True Then 'If Favorite Stream #24 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream24.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 25 matches only "FavoriteStation3 == 25" and loads RadioStream25.msf.
        ' Favorites.Hide runs only after every step of this block has succeeded.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 25" Then 'If Favorite Stream #25 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream25.msf") = True Then 'If Favorite Stream #25 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream25.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 26" Then 'If Favorite Stream #26 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream26.msf") = True Then 'If Favorite Stream #26 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream26.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 27 needs "FavoriteStation3 == 27" exactly and loads RadioStream27.msf. A trailing
        ' line break in the file adds an empty last entry but does not shift indexes 0 to 8.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 27" Then 'If Favorite Stream #27 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream27.msf") = True Then 'If Favorite Stream #27 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream27.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 28 reads RadioStream28.msf on an exact match of "FavoriteStation3 == 28". With no
        ' match here or in any other block, the click only switches tabs.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 28" Then 'If Favorite Stream #28 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream28.msf") = True Then 'If Favorite Stream #28 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream28.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 29 reads RadioStream29.msf on an exact match of "FavoriteStation3 == 29". The file
        ' may change between the Exists check and the read, and the read then throws.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 29" Then 'If Favorite Stream #29 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream29.msf") = True Then 'If Favorite Stream #29 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream29.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 30 matches only "FavoriteStation3 == 30". Slot 3's text is a prefix of it, but the
        ' two never match the same input. The file read here is RadioStream30.msf.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 30" Then 'If Favorite Stream #30 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream30.msf") = True Then 'If Favorite Stream #30 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream30.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 31 matches only "FavoriteStation3 == 31" and loads RadioStream31.msf. At least nine
        ' lines are needed, because index 8 holds the address for the player.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 31" Then 'If Favorite Stream #31 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream31.msf") = True Then 'If Favorite Stream #31 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream31.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 32 needs "FavoriteStation3 == 32" exactly. RadioStream32.msf is split by a
        ' throwaway RichTextBox, so its lines are read by index, not by key.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 32" Then 'If Favorite Stream #32 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream32.msf") = True Then 'If Favorite Stream #32 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream32.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 33 needs "FavoriteStation3 == 33" exactly. If RadioStream33.msf is absent, the
        ' labels, stream and favourites list all stay as they were.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 33" Then 'If Favorite Stream #33 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream33.msf") = True Then 'If Favorite Stream #33 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream33.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 34 loads RadioStream34.msf when the fifth line of RichTextBox1 equals
        ' "FavoriteStation3 == 34" in full. Text with a leading zero, such as "== 034", matches no
        ' slot.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 34" Then 'If Favorite Stream #34 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream34.msf") = True Then 'If Favorite Stream #34 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream34.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 35 loads RadioStream35.msf when the text is exactly "FavoriteStation3 == 35". An
        ' empty file is refused ahead of the first-line check, before any label changes.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 35" Then 'If Favorite Stream #35 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream35.msf") = True Then 'If Favorite Stream #35 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream35.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 36 matches only "FavoriteStation3 == 36". RadioStream36.msf's first line becomes
        ' the title unless that line is blank.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 36" Then 'If Favorite Stream #36 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream36.msf") = True Then 'If Favorite Stream #36 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream36.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 37 matches only "FavoriteStation3 == 37" and reads RadioStream37.msf. A file with
        ' fewer than nine lines is refused; no label is set and the old stream keeps playing.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 37" Then 'If Favorite Stream #37 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream37.msf") = True Then 'If Favorite Stream #37 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream37.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 38 needs "FavoriteStation3 == 38" exactly. The file is RadioStream38.msf under the
        ' relative Radio Stations folder.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 38" Then 'If Favorite Stream #38 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream38.msf") = True Then 'If Favorite Stream #38 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream38.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 39 needs "FavoriteStation3 == 39" exactly. Every later slot test still runs after
        ' this one, but none can match the same text.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 39" Then 'If Favorite Stream #39 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream39.msf") = True Then 'If Favorite Stream #39 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream39.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 40 reads RadioStream40.msf on the exact text "FavoriteStation3 == 40". Slot 4's
        ' shorter text is a prefix of this one, but the whole-string compare keeps them apart.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 40" Then 'If Favorite Stream #40 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream40.msf") = True Then 'If Favorite Stream #40 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream40.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 41 reads RadioStream41.msf on the exact text "FavoriteStation3 == 41". Navigate
        ' starts loading and returns at once; the list is hidden without waiting for the stream.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 41" Then 'If Favorite Stream #41 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream41.msf") = True Then 'If Favorite Stream #41 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream41.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 42 matches "FavoriteStation3 == 42" only. RadioStream42.msf must keep the nine-line
        ' layout used by every block.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 42" Then 'If Favorite Stream #42 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream42.msf") = True Then 'If Favorite Stream #42 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream42.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 43 matches "FavoriteStation3 == 43" only. A missing RadioStream43.msf is skipped
        ' without any message.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 43" Then 'If Favorite Stream #43 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream43.msf") = True Then 'If Favorite Stream #43 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream43.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 44 needs the exact text "FavoriteStation3 == 44" and loads RadioStream44.msf. Its
        ' index 8 line goes to the player window unchanged.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 44" Then 'If Favorite Stream #44 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream44.msf") = True Then 'If Favorite Stream #44 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream44.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 45 needs the exact text "FavoriteStation3 == 45" and loads RadioStream45.msf. A
        ' read failure here leaves the favourites list open.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 45" Then 'If Favorite Stream #45 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream45.msf") = True Then 'If Favorite Stream #45 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream45.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 46 is chosen by "FavoriteStation3 == 46" in full. The file read is
        ' RadioStream46.msf, decoded as UTF-8.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 46" Then 'If Favorite Stream #46 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream46.msf") = True Then 'If Favorite Stream #46 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream46.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 47 is chosen by "FavoriteStation3 == 47" in full. RadioStream47.msf with a blank
        ' first line shows the fallback title in Label2.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 47" Then 'If Favorite Stream #47 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream47.msf") = True Then 'If Favorite Stream #47 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream47.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 48 matches "FavoriteStation3 == 48" exactly and reads RadioStream48.msf. Fewer than
        ' nine lines are refused before the labels are set.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 48" Then 'If Favorite Stream #48 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream48.msf") = True Then 'If Favorite Stream #48 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream48.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 49 matches "FavoriteStation3 == 49" exactly and reads RadioStream49.msf. The six
        ' detail labels are set before the stream starts.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 49" Then 'If Favorite Stream #49 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream49.msf") = True Then 'If Favorite Stream #49 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream49.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 50 needs "FavoriteStation3 == 50" exactly. Slot 5's text is a prefix of it but not
        ' equal to it. This block reads only RadioStream50.msf.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 50" Then 'If Favorite Stream #50 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream50.msf") = True Then 'If Favorite Stream #50 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream50.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 51 needs "FavoriteStation3 == 51" exactly and reads RadioStream51.msf. An empty
        ' file is refused before Label2 changes.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 51" Then 'If Favorite Stream #51 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream51.msf") = True Then 'If Favorite Stream #51 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream51.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 52 loads RadioStream52.msf on the exact text "FavoriteStation3 == 52". A missing
        ' file leaves the click as a plain tab switch.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 52" Then 'If Favorite Stream #52 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream52.msf") = True Then 'If Favorite Stream #52 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream52.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 53 loads RadioStream53.msf on the exact text "FavoriteStation3 == 53". The path is
        ' resolved against the current directory at the time of the click.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 53" Then 'If Favorite Stream #53 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream53.msf") = True Then 'If Favorite Stream #53 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream53.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 54 matches only "FavoriteStation3 == 54". RadioStream54.msf needs indexes 0 to 8
        ' present, or the file is refused before any label changes.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 54" Then 'If Favorite Stream #54 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream54.msf") = True Then 'If Favorite Stream #54 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream54.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 55 matches only "FavoriteStation3 == 55". Hiding the favourites list is the last
        ' step, after the stream has been started.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 55" Then 'If Favorite Stream #55 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream55.msf") = True Then 'If Favorite Stream #55 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream55.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 56 needs the whole text "FavoriteStation3 == 56". The file read is
        ' RadioStream56.msf, and its line order is fixed.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 56" Then 'If Favorite Stream #56 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream56.msf") = True Then 'If Favorite Stream #56 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream56.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 57 needs the whole text "FavoriteStation3 == 57". If RadioStream57.msf cannot be
        ' read, Exists returns False and nothing changes.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 57" Then 'If Favorite Stream #57 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream57.msf") = True Then 'If Favorite Stream #57 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream57.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 58 reads RadioStream58.msf when the text equals "FavoriteStation3 == 58". The first
        ' line becomes the title unless it is blank.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 58" Then 'If Favorite Stream #58 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream58.msf") = True Then 'If Favorite Stream #58 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream58.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 59 reads RadioStream59.msf when the text equals "FavoriteStation3 == 59". A short
        ' file is refused before the labels are set.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 59" Then 'If Favorite Stream #59 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream59.msf") = True Then 'If Favorite Stream #59 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream59.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 60 matches "FavoriteStation3 == 60" exactly. Slot 6 uses a shorter text that is a
        ' prefix of this one, so the two never match the same input. The file is
        ' RadioStream60.msf.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 60" Then 'If Favorite Stream #60 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream60.msf") = True Then 'If Favorite Stream #60 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream60.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 61 matches "FavoriteStation3 == 61" exactly. RadioStream61.msf is split into lines
        ' before any label is touched.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 61" Then 'If Favorite Stream #61 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream61.msf") = True Then 'If Favorite Stream #61 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream61.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 62 is selected only by "FavoriteStation3 == 62". The file RadioStream62.msf must
        ' hold at least nine lines.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 62" Then 'If Favorite Stream #62 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream62.msf") = True Then 'If Favorite Stream #62 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream62.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 63 is selected only by "FavoriteStation3 == 63". An empty RadioStream63.msf
        ' is refused before the first-line check.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 63" Then 'If Favorite Stream #63 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream63.msf") = True Then 'If Favorite Stream #63 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream63.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 64 loads RadioStream64.msf on an exact match of "FavoriteStation3 == 64". Index 8
        ' of the file is the address passed to Navigate.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 64" Then 'If Favorite Stream #64 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream64.msf") = True Then 'If Favorite Stream #64 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream64.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 65 loads RadioStream65.msf on an exact match of "FavoriteStation3 == 65". The click
        ' does nothing more when the file is missing.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 65" Then 'If Favorite Stream #65 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream65.msf") = True Then 'If Favorite Stream #65 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream65.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 66" Then 'If Favorite Stream #66 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream66.msf") = True Then 'If Favorite Stream #66 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream66.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 67 needs "FavoriteStation3 == 67" exactly. A blank first line in RadioStream67.msf
        ' gives the fallback title.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 67" Then 'If Favorite Stream #67 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream67.msf") = True Then 'If Favorite Stream #67 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream67.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 68 matches only "FavoriteStation3 == 68" and reads RadioStream68.msf. The list
        ' stays open if any step throws.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 68" Then 'If Favorite Stream #68 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream68.msf") = True Then 'If Favorite Stream #68 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream68.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 69 matches only "FavoriteStation3 == 69" and reads RadioStream69.msf. The file is
        ' read fresh on every click.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 69" Then 'If Favorite Stream #69 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream69.msf") = True Then 'If Favorite Stream #69 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream69.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 70 needs "FavoriteStation3 == 70" exactly. Slot 7's text is a prefix but does not
        ' match. This block reads RadioStream70.msf.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 70" Then 'If Favorite Stream #70 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream70.msf") = True Then 'If Favorite Stream #70 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream70.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 71 needs "FavoriteStation3 == 71" exactly and reads RadioStream71.msf, which must
        ' keep the nine-line layout.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 71" Then 'If Favorite Stream #71 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream71.msf") = True Then 'If Favorite Stream #71 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream71.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 72 loads RadioStream72.msf on the whole text "FavoriteStation3 == 72". A trailing
        ' space in RichTextBox1 matches no slot.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 72" Then 'If Favorite Stream #72 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream72.msf") = True Then 'If Favorite Stream #72 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream72.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 73 loads RadioStream73.msf on the whole text "FavoriteStation3 == 73". An empty
        ' file is refused before any label changes.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 73" Then 'If Favorite Stream #73 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream73.msf") = True Then 'If Favorite Stream #73 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream73.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 74 matches "FavoriteStation3 == 74" exactly. RadioStream74.msf with fewer than nine
        ' lines is refused before any label changes.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 74" Then 'If Favorite Stream #74 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream74.msf") = True Then 'If Favorite Stream #74 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream74.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 75 matches "FavoriteStation3 == 75" exactly. A missing RadioStream75.msf leaves the
        ' current station on screen.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 75" Then 'If Favorite Stream #75 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream75.msf") = True Then 'If Favorite Stream #75 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream75.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 76 is taken only for "FavoriteStation3 == 76" and reads RadioStream76.msf. Navigate
        ' returns before the page has loaded.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 76" Then 'If Favorite Stream #76 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream76.msf") = True Then 'If Favorite Stream #76 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream76.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 77 is taken only for "FavoriteStation3 == 77" and reads RadioStream77.msf. Its
        ' first line sets the title unless blank.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 77" Then 'If Favorite Stream #77 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream77.msf") = True Then 'If Favorite Stream #77 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream77.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 78 needs the exact text "FavoriteStation3 == 78". The relative path to
        ' RadioStream78.msf depends on the current directory.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 78" Then 'If Favorite Stream #78 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream78.msf") = True Then 'If Favorite Stream #78 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream78.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 79 needs the exact text "FavoriteStation3 == 79". RadioStream79.msf may fail to
        ' read even after Exists returned True.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 79" Then 'If Favorite Stream #79 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream79.msf") = True Then 'If Favorite Stream #79 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream79.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 80 matches "FavoriteStation3 == 80" only. Slot 8's text is a prefix of it but does
        ' not match. The file read is RadioStream80.msf.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 80" Then 'If Favorite Stream #80 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream80.msf") = True Then 'If Favorite Stream #80 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream80.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 81 matches "FavoriteStation3 == 81" only. RadioStream81.msf supplies the title, six
        ' detail lines and the stream address.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 81" Then 'If Favorite Stream #81 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream81.msf") = True Then 'If Favorite Stream #81 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream81.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 82 loads RadioStream82.msf when the text is exactly "FavoriteStation3 == 82". A
        ' short file leaves the labels and the stream unchanged.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 82" Then 'If Favorite Stream #82 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream82.msf") = True Then 'If Favorite Stream #82 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream82.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 83 loads RadioStream83.msf when the text is exactly "FavoriteStation3 == 83".
        ' Nothing happens when the file is absent.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 83" Then 'If Favorite Stream #83 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream83.msf") = True Then 'If Favorite Stream #83 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream83.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 84 needs "FavoriteStation3 == 84" in full. RadioStream84.msf must have indexes 0
        ' through 8.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 84" Then 'If Favorite Stream #84 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream84.msf") = True Then 'If Favorite Stream #84 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream84.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 85 needs "FavoriteStation3 == 85" in full. An empty RadioStream85.msf is refused
        ' before the title check.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 85" Then 'If Favorite Stream #85 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream85.msf") = True Then 'If Favorite Stream #85 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream85.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 86 matches only "FavoriteStation3 == 86" and reads RadioStream86.msf. The
        ' favourites list hides only once this block completes.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 86" Then 'If Favorite Stream #86 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream86.msf") = True Then 'If Favorite Stream #86 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream86.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 87 matches only "FavoriteStation3 == 87" and reads RadioStream87.msf. Each line
        ' maps to a fixed label by index.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 87" Then 'If Favorite Stream #87 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream87.msf") = True Then 'If Favorite Stream #87 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream87.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 88 is chosen by the exact text "FavoriteStation3 == 88". RadioStream88.msf is read
        ' as UTF-8 each time.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 88" Then 'If Favorite Stream #88 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream88.msf") = True Then 'If Favorite Stream #88 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream88.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 89 is chosen by the exact text "FavoriteStation3 == 89". A blank first line in
        ' RadioStream89.msf gives the fallback title.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 89" Then 'If Favorite Stream #89 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream89.msf") = True Then 'If Favorite Stream #89 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream89.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 90 needs "FavoriteStation3 == 90" exactly. Slot 9's text is a prefix but not a
        ' match. This block reads RadioStream90.msf.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 90" Then 'If Favorite Stream #90 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream90.msf") = True Then 'If Favorite Stream #90 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream90.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 91 needs "FavoriteStation3 == 91" exactly and reads RadioStream91.msf, which needs
        ' at least nine lines.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 91" Then 'If Favorite Stream #91 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream91.msf") = True Then 'If Favorite Stream #91 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream91.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 92 loads RadioStream92.msf on "FavoriteStation3 == 92" only. A missing file skips
        ' the block silently.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 92" Then 'If Favorite Stream #92 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream92.msf") = True Then 'If Favorite Stream #92 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream92.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 93 loads RadioStream93.msf on "FavoriteStation3 == 93" only. An exception here
        ' leaves the list visible.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 93" Then 'If Favorite Stream #93 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream93.msf") = True Then 'If Favorite Stream #93 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream93.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 94 matches "FavoriteStation3 == 94" exactly. RadioStream94.msf's index 8 line is
        ' handed to the player window.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 94" Then 'If Favorite Stream #94 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream94.msf") = True Then 'If Favorite Stream #94 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream94.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 95 matches "FavoriteStation3 == 95" exactly. An empty RadioStream95.msf is refused
        ' before any label changes.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 95" Then 'If Favorite Stream #95 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream95.msf") = True Then 'If Favorite Stream #95 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream95.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 96 needs the whole text "FavoriteStation3 == 96". RadioStream96.msf keeps the same
        ' line layout as every other slot.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 96" Then 'If Favorite Stream #96 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream96.msf") = True Then 'If Favorite Stream #96 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream96.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 97 needs the whole text "FavoriteStation3 == 97". A file shorter than nine lines
        ' is refused before the labels are set.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 97" Then 'If Favorite Stream #97 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream97.msf") = True Then 'If Favorite Stream #97 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream97.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 98 reads RadioStream98.msf on the exact text "FavoriteStation3 == 98". The path is
        ' relative to the current directory.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 98" Then 'If Favorite Stream #98 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream98.msf") = True Then 'If Favorite Stream #98 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream98.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 99 reads RadioStream99.msf on the exact text "FavoriteStation3 == 99". It is the
        ' last two-digit slot; slots 100 to 138 follow.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 99" Then 'If Favorite Stream #99 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream99.msf") = True Then 'If Favorite Stream #99 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream99.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 100 is reached only by the full three-digit text "FavoriteStation3 == 100". Slot
        ' 10's text is a prefix of it, but slot 10 is a different block and file. This block reads
        ' RadioStream100.msf.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 100" Then 'If Favorite Stream #100 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream100.msf") = True Then 'If Favorite Stream #100 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream100.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 101 needs "FavoriteStation3 == 101" exactly. "== 10" and "== 1" are other slots
        ' whose texts are prefixes of this one. The file is RadioStream101.msf.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 101" Then 'If Favorite Stream #101 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream101.msf") = True Then 'If Favorite Stream #101 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream101.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 102 needs "FavoriteStation3 == 102" exactly. Slot 10's shorter text does not match
        ' here. RadioStream102.msf must hold at least nine lines.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 102" Then 'If Favorite Stream #102 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream102.msf") = True Then 'If Favorite Stream #102 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream102.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 103 matches "FavoriteStation3 == 103" only and reads RadioStream103.msf. An empty
        ' file is refused before the title check.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 103" Then 'If Favorite Stream #103 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream103.msf") = True Then 'If Favorite Stream #103 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream103.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 104 matches "FavoriteStation3 == 104" only and reads RadioStream104.msf. A missing
        ' file leaves everything unchanged.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 104" Then 'If Favorite Stream #104 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream104.msf") = True Then 'If Favorite Stream #104 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream104.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 105 loads RadioStream105.msf on the whole text "FavoriteStation3 == 105". Slot 10's
        ' text "== 10" is a prefix of this one and does not match here.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 105" Then 'If Favorite Stream #105 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream105.msf") = True Then 'If Favorite Stream #105 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream105.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 106 loads RadioStream106.msf on the whole text "FavoriteStation3 == 106". Index 8
        ' of the file is the stream address.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 106" Then 'If Favorite Stream #106 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream106.msf") = True Then 'If Favorite Stream #106 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream106.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 107 needs "FavoriteStation3 == 107" exactly. A short RadioStream107.msf is refused
        ' before the labels change.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 107" Then 'If Favorite Stream #107 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream107.msf") = True Then 'If Favorite Stream #107 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream107.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 108 needs "FavoriteStation3 == 108" exactly. RadioStream108.msf's blank first line
        ' shows the fallback title.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 108" Then 'If Favorite Stream #108 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream108.msf") = True Then 'If Favorite Stream #108 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream108.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 109 matches only "FavoriteStation3 == 109". It is the last slot whose text starts
        ' with slot 10's text, which is a separate block. The file is RadioStream109.msf.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 109" Then 'If Favorite Stream #109 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream109.msf") = True Then 'If Favorite Stream #109 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream109.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 110 matches only "FavoriteStation3 == 110". Slot 11 and slot 1 use shorter texts
        ' that are prefixes of this one. This block reads RadioStream110.msf.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 110" Then 'If Favorite Stream #110 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream110.msf") = True Then 'If Favorite Stream #110 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream110.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 111 needs "FavoriteStation3 == 111" exactly. Slots 1 and 11 are separate blocks.
        ' RadioStream111.msf needs at least nine lines.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 111" Then 'If Favorite Stream #111 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream111.msf") = True Then 'If Favorite Stream #111 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream111.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 112 needs "FavoriteStation3 == 112" exactly and reads RadioStream112.msf. The list
        ' hides only if every step succeeds.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 112" Then 'If Favorite Stream #112 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream112.msf") = True Then 'If Favorite Stream #112 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream112.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 113 loads RadioStream113.msf on an exact match of "FavoriteStation3 == 113". An
        ' empty file is refused before any label changes.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 113" Then 'If Favorite Stream #113 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream113.msf") = True Then 'If Favorite Stream #113 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream113.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 114 loads RadioStream114.msf on an exact match of "FavoriteStation3 == 114". The
        ' path depends on the current directory.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 114" Then 'If Favorite Stream #114 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream114.msf") = True Then 'If Favorite Stream #114 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream114.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 115 matches "FavoriteStation3 == 115" only. A missing RadioStream115.msf is skipped
        ' without a message.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 115" Then 'If Favorite Stream #115 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream115.msf") = True Then 'If Favorite Stream #115 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream115.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 116" Then 'If Favorite Stream #116 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream116.msf") = True Then 'If Favorite Stream #116 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream116.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 117 needs the whole text "FavoriteStation3 == 117" and reads RadioStream117.msf.
        ' Navigate returns before loading finishes.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 117" Then 'If Favorite Stream #117 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream117.msf") = True Then 'If Favorite Stream #117 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream117.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 118 needs the whole text "FavoriteStation3 == 118" and reads RadioStream118.msf. A
        ' file with fewer than nine lines is refused before any label changes.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 118" Then 'If Favorite Stream #118 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream118.msf") = True Then 'If Favorite Stream #118 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream118.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 119 matches "FavoriteStation3 == 119" exactly. Slot 11's shorter text is a separate
        ' block. The file is RadioStream119.msf.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 119" Then 'If Favorite Stream #119 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream119.msf") = True Then 'If Favorite Stream #119 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream119.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 120 matches "FavoriteStation3 == 120" exactly. Slot 12's text and slot 1's text are
        ' both prefixes of it, and both are other blocks. This block reads RadioStream120.msf.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 120" Then 'If Favorite Stream #120 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream120.msf") = True Then 'If Favorite Stream #120 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream120.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 121 needs "FavoriteStation3 == 121" exactly and loads RadioStream121.msf with the
        ' usual nine-line layout.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 121" Then 'If Favorite Stream #121 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream121.msf") = True Then 'If Favorite Stream #121 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream121.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 122 needs "FavoriteStation3 == 122" exactly and loads RadioStream122.msf. A blank
        ' first line gives the fallback title.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 122" Then 'If Favorite Stream #122 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream122.msf") = True Then 'If Favorite Stream #122 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream122.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 123 is chosen only by "FavoriteStation3 == 123". An empty RadioStream123.msf
        ' is refused before the title check.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 123" Then 'If Favorite Stream #123 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream123.msf") = True Then 'If Favorite Stream #123 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream123.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 124 is chosen only by "FavoriteStation3 == 124". If RadioStream124.msf is missing,
        ' the click only switches tabs.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 124" Then 'If Favorite Stream #124 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream124.msf") = True Then 'If Favorite Stream #124 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream124.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 125 reads RadioStream125.msf on the exact text "FavoriteStation3 == 125". The file
        ' is decoded as UTF-8.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 125" Then 'If Favorite Stream #125 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream125.msf") = True Then 'If Favorite Stream #125 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream125.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 126 reads RadioStream126.msf on the exact text "FavoriteStation3 == 126". A short
        ' file leaves the labels and the stream unchanged.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 126" Then 'If Favorite Stream #126 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream126.msf") = True Then 'If Favorite Stream #126 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream126.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 127 matches "FavoriteStation3 == 127" only. RadioStream127.msf's index 8 line goes
        ' to the player.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 127" Then 'If Favorite Stream #127 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream127.msf") = True Then 'If Favorite Stream #127 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream127.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 128 matches "FavoriteStation3 == 128" only. The favourites list stays open if
        ' RadioStream128.msf fails to load fully.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 128" Then 'If Favorite Stream #128 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream128.msf") = True Then 'If Favorite Stream #128 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream128.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 129 needs "FavoriteStation3 == 129" exactly. It is the last slot whose text starts
        ' with slot 12's text, which is a separate block. The file is RadioStream129.msf.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 129" Then 'If Favorite Stream #129 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream129.msf") = True Then 'If Favorite Stream #129 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream129.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 130 needs "FavoriteStation3 == 130" exactly. Slots 13 and 1 use shorter texts that
        ' are prefixes of this one. This block reads RadioStream130.msf.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 130" Then 'If Favorite Stream #130 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream130.msf") = True Then 'If Favorite Stream #130 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream130.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 131 matches only "FavoriteStation3 == 131" and reads RadioStream131.msf, which must
        ' hold at least nine lines.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 131" Then 'If Favorite Stream #131 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream131.msf") = True Then 'If Favorite Stream #131 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream131.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 132 matches only "FavoriteStation3 == 132" and reads RadioStream132.msf. An empty
        ' file is refused before Label2 changes.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 132" Then 'If Favorite Stream #132 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream132.msf") = True Then 'If Favorite Stream #132 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream132.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 133 loads RadioStream133.msf on the whole text "FavoriteStation3 == 133". A missing
        ' file changes nothing.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 133" Then 'If Favorite Stream #133 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream133.msf") = True Then 'If Favorite Stream #133 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream133.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 134 loads RadioStream134.msf on the whole text "FavoriteStation3 == 134". The
        ' relative path follows the current directory.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 134" Then 'If Favorite Stream #134 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream134.msf") = True Then 'If Favorite Stream #134 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream134.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 135 needs "FavoriteStation3 == 135" exactly. RadioStream135.msf's first line is the
        ' title unless blank.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 135" Then 'If Favorite Stream #135 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream135.msf") = True Then 'If Favorite Stream #135 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream135.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 136 needs "FavoriteStation3 == 136" exactly. A short RadioStream136.msf is refused
        ' before the labels are set.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 136" Then 'If Favorite Stream #136 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream136.msf") = True Then 'If Favorite Stream #136 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream136.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 137 matches "FavoriteStation3 == 137" only and reads RadioStream137.msf. The list
        ' hides only after Navigate returns.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 137" Then 'If Favorite Stream #137 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream137.msf") = True Then 'If Favorite Stream #137 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream137.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
        ' Slot 138 is the last slot. Its text must be exactly "FavoriteStation3 == 138". Any
        ' higher number, such as "== 139", matches no block, and the click then only switches
        ' tabs. This block reads RadioStream138.msf.
        If RichTextBox1.Lines(4).ToString = "FavoriteStation3 == 138" Then 'If Favorite Stream #138 Assigned to Status Button
            If IO.File.Exists("Radio Stations/RadioStream138.msf") = True Then 'If Favorite Stream #138 Exists
                Dim msfDoc As String = My.Computer.FileSystem.ReadAllText("Radio Stations\RadioStream138.msf", System.Text.Encoding.UTF8) 'Assign MSF Document to String
                Dim msfCount As New RichTextBox 'Declare RichTextBox
                msfCount.Text = msfDoc 'Add Document Lines to RichTextBox
                If msfCount.Lines.Length < 9 Then MsgBox("Invalid stream file") : Exit Sub
                If msfCount.Lines(0).ToString = "" Then 'If Stream Doesn't Contain Metadata
                    Label2.Text = ("QuameRix Compatible Stream File")
                Else
                    Label2.Text = msfCount.Lines(0).ToString 'Read MSF File Lines for Data/Metadata Parse
                End If
                Label12.Text = msfCount.Lines(1).ToString
                Label17.Text = msfCount.Lines(2).ToString
                Label11.Text = msfCount.Lines(3).ToString
                Label19.Text = msfCount.Lines(4).ToString
                Label7.Text = msfCount.Lines(5).ToString
                Label21.Text = msfCount.Lines(6).ToString
                decoder.WebBrowser1.Navigate(msfCount.Lines(8).ToString) 'Station0
                Favorites.Hide()
            End If
        End If
    End Sub

End Class
