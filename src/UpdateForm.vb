''' <summary>
''' Declares an empty form class with no members of its own.
''' </summary>
Public Class UpdateForm

End Class
