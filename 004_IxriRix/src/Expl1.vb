''' <summary>
''' Declares a class with an empty body, defining no members or behavior.
''' </summary>
Public Class Expl1

End Class
