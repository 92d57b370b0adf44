''' <summary>
''' Only shows the Slide10 image set in the designer part.
''' </summary>
Public Class Form6

End Class
