''' <summary>
''' Stand-in for the browser engine, built only off Windows, where WebBrowser has no engine: Navigate
''' does nothing there and Url stays Nothing. This control keeps the address asked for, completed
''' as the real control completes a bare host name, and fetches nothing.
''' </summary>
Public Class WebBrowser
    Inherits System.Windows.Forms.WebBrowser

    Private CurrentUrl As Uri

    Public Shadows Sub Navigate(ByVal urlString As String)
        If urlString = "" Then
            urlString = "about:blank"
        ElseIf Not urlString.Contains(":") Then
            urlString = "http://" & urlString
        End If
        CurrentUrl = New Uri(urlString)
    End Sub

    Public Shadows ReadOnly Property Url As Uri
        Get
            Return CurrentUrl
        End Get
    End Property
End Class
