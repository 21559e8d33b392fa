Public Class Radio35
    Inherits System.Windows.Forms.Form
End Class
