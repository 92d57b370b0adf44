''' <summary>
''' The class body is empty, declaring no fields, methods or behaviour.
''' </summary>
Public Class Form2

End Class
