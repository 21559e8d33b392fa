Public Class Radio18
    Inherits System.Windows.Forms.Form
End Class
