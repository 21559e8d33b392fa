Public Class Radio26
    Inherits System.Windows.Forms.Form
End Class
