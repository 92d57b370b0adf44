' Stand-in for the third-party AnimatorNS animation library: Show makes a control visible and Hide
' makes it invisible; the animation itself (rendering) is left out.
Namespace AnimatorNS
    Public Enum AnimationType
        HorizSlide
        VertSlide
        HorizSlideAndRotate
        Transparent
        Mosaic
        HorizBlind
    End Enum

    Public Class Animation
        Public Property BlindCoeff As PointF
        Public Property MosaicCoeff As PointF
        Public Property MosaicShift As PointF
        Public Property ScaleCoeff As PointF
        Public Property SlideCoeff As PointF
        Public Property LeafCoeff As Single
        Public Property RotateCoeff As Single
        Public Property RotateLimit As Single
        Public Property TimeCoeff As Single
        Public Property TransparencyCoeff As Single
        Public Property MosaicSize As Integer
        Public Property Padding As Padding
    End Class

    Public Class Animator
        Inherits System.ComponentModel.Component

        Public Property AnimationType As AnimationType
        Public Property Cursor As Object
        Public Property DefaultAnimation As Animation

        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' Both optional arguments go unused and Visible changes at once, whereas the library's
        ''' Show animates with the given Animation or DefaultAnimation.
        ''' </summary>
        Public Sub Show(control As Control, Optional parallel As Boolean = False, Optional animation As Animation = Nothing)
            control.Visible = True
        End Sub

        Public Sub Hide(control As Control, Optional parallel As Boolean = False, Optional animation As Animation = Nothing)
            control.Visible = False
        End Sub
    End Class
End Namespace
