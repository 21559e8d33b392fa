Public Class Radio30
    Inherits System.Windows.Forms.Form
End Class
