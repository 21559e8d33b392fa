Public Class SettingsForm
    Inherits System.Windows.Forms.Form
End Class
