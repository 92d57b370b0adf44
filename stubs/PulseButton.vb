' Stand-in for the third-party PulseButton.PulseButton control: a plain button that keeps its pulse speed.
Namespace PulseButton
    Public Class PulseButton
        Inherits Button

        Public Property PulseSpeed As Single
    End Class
End Namespace
