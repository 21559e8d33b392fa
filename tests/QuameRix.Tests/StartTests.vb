Public Class StartTests
    <Fact>
    Sub StartShowsMainFormWithTheThemeOfLine12()
        ' Another test may have started the program already: begin again with a new MainForm.
        Ui.Run(Sub() If Application.OpenForms.OfType(Of MainForm).Any() Then MyProject.Forms.MainForm = Nothing)
        WriteConfig(Config(theme:=3))
        Ui.Run(Sub() MyProject.Forms.InitialForm.Show())
        Assert.True(Ui.WaitFor(Function() Application.OpenForms.OfType(Of MainForm).Any(Function(f) f.Visible)))
        Dim shown = Ui.Get(Function() CType(MyProject.Forms.MainForm.BackgroundImage, Bitmap).GetPixel(0, 0))
        Dim expected = Ui.Get(Function() QuameRix.My.Resources.Background3.GetPixel(0, 0))
        Assert.Equal(expected, shown)
    End Sub
End Class
