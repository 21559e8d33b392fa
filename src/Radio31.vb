Public Class Radio31
    Inherits System.Windows.Forms.Form
End Class
