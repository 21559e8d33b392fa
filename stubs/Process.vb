''' <summary>
''' Stand-in for the shell's opening of a web address, built only off Windows: there Mono's
''' Process.Start with an address finds xdg-open but never runs it and throws. This class hands
''' the address to xdg-open, which opens the user's web browser.
''' </summary>
Public Class Process
    Public Shared Function Start(ByVal fileName As String) As System.Diagnostics.Process
        Return System.Diagnostics.Process.Start("xdg-open", fileName)
    End Function
End Class
