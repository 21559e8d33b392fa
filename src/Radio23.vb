Public Class Radio23
    Inherits System.Windows.Forms.Form
End Class
