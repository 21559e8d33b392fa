Public Class Radio27
    Inherits System.Windows.Forms.Form
End Class
