Public Class Radio14
    Inherits System.Windows.Forms.Form
End Class
