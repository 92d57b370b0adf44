''' <summary>
''' Declares a class whose body holds no fields, methods or event handlers.
''' </summary>
Public Class Code_1

End Class
