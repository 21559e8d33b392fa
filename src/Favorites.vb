' Favorites dialog: a button closes it, a link opens the AddFavorites window, and F1 pressed
' anywhere in the form opens an online help page.
Partial Public Class Favorites
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label13 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label14 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label15 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label16 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label17 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label18 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label19 As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel25_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' AddFavorites is used as a default form instance, so repeated clicks show the same
        ' window.
        AddFavorites.Show()

    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, keyData As System.Windows.Forms.Keys) As Boolean
        ' WParam holds the bare virtual-key code without modifier bits, so Shift+F1 or Ctrl+F1
        ' also match, unlike a test on keyData.
        If msg.WParam.ToInt32() = Keys.F1 Then

            Process.Start("http://help.example/how-to-configure-favorites-function.html")

        End If
        ' Returning the base result rather than True lets F1 and all other keys continue through
        ' normal key processing.
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function
End Class
