Public Class Radio29
    Inherits System.Windows.Forms.Form
End Class
