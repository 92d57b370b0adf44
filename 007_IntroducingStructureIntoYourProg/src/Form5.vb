''' <summary>
''' Declares Form5 with an empty body, defining no fields, handlers or other members.
''' </summary>
Public Class Form5

End Class
