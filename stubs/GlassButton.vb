' Stand-in for the third-party Glass.GlassButton control: a plain button that keeps its border colours.
Namespace Glass
    Public Class GlassButton
        Inherits Button

        Public Property InnerBorderColor As Color
        Public Property OuterBorderColor As Color
    End Class
End Namespace
