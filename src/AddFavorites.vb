Public Class AddFavorites
    Inherits System.Windows.Forms.Form
End Class
