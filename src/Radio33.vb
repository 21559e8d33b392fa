Public Class Radio33
    Inherits System.Windows.Forms.Form
End Class
