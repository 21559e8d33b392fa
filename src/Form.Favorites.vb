' Favorites works as a menu that forwards clicks elsewhere: one button opens the AddFavorites
' window, and each link label triggers a button on MainForm. The real actions therefore live in
' MainForm's handlers, and this form keeps no state of its own.
Imports QuameRix.Gestures

Partial Public Class Favorites
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' AddFavorites is the default form instance, so repeated clicks show the same window until
        ' it is disposed, rather than creating new ones.
        AddFavorites.Show()
    End Sub


    Private Sub Label10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Label10.LinkClicked
        ' PerformClick raises MainForm.Button10's Click event as if the user had pressed it, so
        ' the behaviour of each link is whatever that button's handler does.
        MainForm.Button10.PerformClick()
    End Sub
    Private Sub Label12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Label12.LinkClicked
        MainForm.Button11.PerformClick()
    End Sub

    Private Sub Label13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Label13.LinkClicked
        MainForm.Button12.PerformClick()
    End Sub

    Private Sub Label14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Label14.LinkClicked
        MainForm.Button15.PerformClick()
    End Sub

    Private Sub Label15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Label15.LinkClicked
        MainForm.Button16.PerformClick()
    End Sub
    Private Sub Label16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Label16.LinkClicked
        MainForm.Button17.PerformClick()
    End Sub

    ''' <summary>
    ''' The label-to-button mapping does not follow numeric order: Label17 drives Button5, and
    ''' Label18 and Label19 drive Button19 and Button18 respectively.
    ''' </summary>
    Private Sub Label17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Label17.LinkClicked
        MainForm.Button5.PerformClick()
    End Sub
    Private Sub Label18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Label18.LinkClicked
        MainForm.Button19.PerformClick()
    End Sub
    Private Sub Label19_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Label19.LinkClicked
        MainForm.Button18.PerformClick()
    End Sub
End Class
