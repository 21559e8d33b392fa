''' <summary>
''' A window of the program's settings that nothing in this version opens for the user; the
''' other windows only preload, show or close it.
''' </summary>
Public Class LOG1
    Inherits System.Windows.Forms.Form
End Class
