Public Class Radio32
    Inherits System.Windows.Forms.Form
End Class
