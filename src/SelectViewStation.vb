''' <summary>
''' A window that Form1, the main window of another version, shows; it holds only what Form1 calls.
''' </summary>
Public Class SelectViewStation
    Inherits System.Windows.Forms.Form
End Class
