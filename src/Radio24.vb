Public Class Radio24
    Inherits System.Windows.Forms.Form
End Class
