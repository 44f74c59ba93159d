''' <summary>
''' Declares an empty class with no handlers or members of its own.
''' </summary>
Public Class splash

End Class
