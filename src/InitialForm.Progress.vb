Partial Public Class InitialForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar

    Private Sub InitialForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Button1 checks the configuration that this box holds, read as the other windows read it.
        Dim ConfigFile As String = My.Application.Info.DirectoryPath & "\Configuration.dll"
        If IO.File.Exists(ConfigFile) Then
            RichTextBox1.Text = IO.File.ReadAllText(ConfigFile)
        End If
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ProgressBar1.Increment(3)
        If ProgressBar1.Value = ProgressBar1.Maximum Then
        End If
        ' Only an exact Value of 99 opens MainForm; steps of 3 from 0 land there after 33 ticks,
        ' while other starting values skip it.
        If ProgressBar1.Value = 99 Then
            MainForm.Show()
            Me.Close()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' RichNoOleObjs writes RTF with spaces in place of OLE objects.
        RichTextBox1.SaveFile(Environment.GetFolderPath( _
            Environment.SpecialFolder.MyDocuments) & "\Configuration.dll", _
            RichTextBoxStreamType.RichNoOleObjs)
    End Sub

End Class
