''' <summary>
''' Declares Form4 with an empty body, defining no fields, handlers or other members.
''' </summary>
Public Class Form4

End Class
