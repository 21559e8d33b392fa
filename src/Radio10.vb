Public Class Radio10
    Inherits System.Windows.Forms.Form
End Class
