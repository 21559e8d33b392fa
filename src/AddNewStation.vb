''' <summary>
''' The window for a new station's details; sendEmail reads only its RichTextBox1.
''' </summary>
Public Class AddNewStation
    Inherits System.Windows.Forms.Form

    Friend WithEvents RichTextBox1 As New System.Windows.Forms.RichTextBox
End Class
