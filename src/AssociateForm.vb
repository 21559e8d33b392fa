''' <summary>
''' Writes HKEY_CLASSES_ROOT entries that make files with the typed extension open in the program in
''' the program box, which loading fills with QuameRix.exe from the application's folder; another
''' button opens regedit to inspect the entries.
''' </summary>
Public Class AssociateForm

    Private Sub btnAssociate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAssociate.Click
        Dim ext As String = txtExtension.Text
        ' Adds the dot only when it is missing, so "msf" and ".msf" produce the same keys.
        If Not ext.StartsWith(".") Then
            ext = "." & ext
        End If
        ' ".msf" gives "msf", so HKCR\.msf names the class HKCR\msf, whose open command is the
        ' quoted program followed by "%l" in quotes.
        Dim extname As String = ext.Substring(1, ext.Length - 1)
        ' CreateSubKey also opens a key that already exists, so running this again overwrites the
        ' earlier default values.
        Using extKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.ClassesRoot.CreateSubKey(ext)
            extKey.SetValue("", extname, Microsoft.Win32.RegistryValueKind.String)
        End Using
        Using cmdKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.ClassesRoot.CreateSubKey(extname & "\shell\open\command")
            cmdKey.SetValue("", """" & txtProgram.Text & """ ""%l"" ", Microsoft.Win32.RegistryValueKind.String)
        End Using
    End Sub

    Private Sub btnRegedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegedit.Click
        System.Diagnostics.Process.Start("regedit")
    End Sub

    Private Sub AssociateForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtProgram.Text = My.Application.Info.DirectoryPath & "\QuameRix.exe"

    End Sub
End Class
