Public Class Radio21
    Inherits System.Windows.Forms.Form
End Class
