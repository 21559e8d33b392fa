''' <summary>
''' The program's files beside the test, and its start as the user runs it.
''' </summary>
Module Program
    ReadOnly Property Folder As String = AppDomain.CurrentDomain.BaseDirectory

    ReadOnly Property ConfigFile As String = Path.Combine(Folder, "Configuration.dll")

    ''' <summary>A configuration in the shipped layout: favourite K plays station K.</summary>
    Function Config(Optional autoStart As String = "AutoStartStation == 1", Optional theme As Integer = 0) As String()
        Dim lines As New List(Of String) From {autoStart, ""}
        For k = 1 To 9
            lines.Add("FavoriteStation" & k & " == " & k)
        Next
        lines.Add("")
        lines.Add("SelectedTheme == " & theme)
        Return lines.ToArray()
    End Function

    Sub WriteConfig(lines As String())
        File.WriteAllText(ConfigFile, String.Join(vbLf, lines) & vbLf)
    End Sub

    Function ReadConfig() As String()
        Return File.ReadAllText(ConfigFile).TrimEnd(ChrW(10)).Split(ChrW(10))
    End Function

    ''' <summary>Starts the program as its entry does, once: InitialForm, which shows MainForm.</summary>
    Sub Start()
        If Ui.Get(Function() Application.OpenForms.OfType(Of MainForm).Any()) Then Return
        WriteConfig(Config())
        Ui.Run(Sub() MyProject.Forms.InitialForm.Show())
        Assert.True(Ui.WaitFor(Function() Application.OpenForms.OfType(Of MainForm).Any(Function(f) f.Visible)))
    End Sub

    Function Main() As MainForm
        Start()
        ' An InitialForm still counting shows MainForm again when it reaches the end.
        Assert.True(Ui.WaitFor(Function() Not Application.OpenForms.OfType(Of InitialForm).Any()))
        Return Ui.Get(Function() MyProject.Forms.MainForm)
    End Function

    Function Address() As String
        Return Ui.Get(Function() If(MyProject.Forms.decoder.WebBrowser1.Url Is Nothing, Nothing, MyProject.Forms.decoder.WebBrowser1.Url.ToString))
    End Function
End Module

''' <summary>Clicks a link the way a mouse click does.</summary>
Module Links
    Sub Click(link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>Answers an open-file dialog with the file, as a user types its name and clicks Open.</summary>
    Function OpenFile(dialog As Form, file As String) As Boolean
        dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso Not c.Text.Contains("*.")).Text = file
        dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
        Return True
    End Function

    ''' <summary>Presses a key on the form, through its ProcessCmdKey as a key press goes.</summary>
    Sub Press(form As Form, key As Keys)
        Dim msg = Message.Create(form.Handle, &H100, New IntPtr(key), IntPtr.Zero)
        GetType(Form).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(form, {msg, key})
    End Sub
End Module
