Public Class Radio25
    Inherits System.Windows.Forms.Form
End Class
