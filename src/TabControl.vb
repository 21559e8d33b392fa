Public Class TabControl
    Inherits System.Windows.Forms.Form
End Class
