''' <summary>
''' Only shows the figure of a two-dimensional array set in the designer part.
''' </summary>
Public Class Form9

End Class
