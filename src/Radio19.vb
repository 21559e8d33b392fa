Public Class Radio19
    Inherits System.Windows.Forms.Form
End Class
