''' <summary>
''' Only shows the Function_Figure image set in the designer part.
''' </summary>
Public Class Form2

End Class
