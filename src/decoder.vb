''' <summary>
''' The hidden player window. Its WebBrowser1 loads a station's page, and loading any other page
''' stops the sound.
''' </summary>
Public Class decoder
    Inherits System.Windows.Forms.Form

    Friend WithEvents WebBrowser1 As WebBrowser

    Public Sub New()
        WebBrowser1 = New WebBrowser
        WebBrowser1.Dock = DockStyle.Fill
        WebBrowser1.ScriptErrorsSuppressed = True
        Controls.Add(WebBrowser1)
        ShowInTaskbar = False
        Text = "decoder"
    End Sub
End Class
