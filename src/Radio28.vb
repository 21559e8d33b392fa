Public Class Radio28
    Inherits System.Windows.Forms.Form
End Class
