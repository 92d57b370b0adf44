' Stand-in for the third-party UI.Glass.Panel control: a plain panel that keeps its glass settings.
Namespace UI.Glass
    Public Class Panel
        Inherits System.Windows.Forms.Panel

        Public Property GlassColor As Color
        Public Property MouseReflection As Boolean
        Public Property Opacity As Integer
        Public Property Radius As Single
    End Class
End Namespace
