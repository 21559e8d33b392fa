Public Class Radio34
    Inherits System.Windows.Forms.Form
End Class
