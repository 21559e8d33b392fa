Public Class Radio20
    Inherits System.Windows.Forms.Form
End Class
