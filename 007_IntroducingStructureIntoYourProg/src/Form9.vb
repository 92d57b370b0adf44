''' <summary>
''' Only shows the PassByValue_Figure image set in the designer part.
''' </summary>
Public Class Form9

End Class
