Public Class Radio22
    Inherits System.Windows.Forms.Form
End Class
