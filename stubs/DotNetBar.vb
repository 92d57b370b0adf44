' Stand-in for the third-party DevComponents.DotNetBar controls: ButtonX is a plain button showing its
' text without markup tags, PageSlider shows its selected page, BalloonTip holds its settings.
Namespace DevComponents.DotNetBar
    Public Enum eButtonColor
        BlueWithBackground
        Orange
        OrangeWithBackground
        Office2010WithBackground
    End Enum

    Public Enum eDotNetBarStyle
        Office2010
        Metro
        StyleManagerControlled
    End Enum

    Public Class ButtonX
        Inherits Button

        ''' <summary>
        ''' ColorTable and Style only hold values here, while DotNetBar draws the button from them.
        ''' </summary>
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle

        Public Sub New()
            ' A plain button look, whatever the colours of the container it sits in.
            BackColor = SystemColors.Control
            ForeColor = SystemColors.ControlText
        End Sub

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                ' Tags are removed, not rendered as DotNetBar markup: "<b>Run</b>" is stored as
                ' "Run".
                MyBase.Text = System.Text.RegularExpressions.Regex.Replace(If(value, ""), "<[^>]*>", "")
            End Set
        End Property
    End Class

    Public Class BalloonTip
        Inherits System.ComponentModel.Component

        Public Property AutoCloseTimeOut As Integer
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    Public Enum eScrollBarVisibility
        Never
    End Enum

    Public Class PageSliderPage
        Inherits Panel
    End Class

    Public Class PageSlider
        Inherits Control

        Private _selectedPage As PageSliderPage

        Public Property AnimationTime As Integer
        Public Property ScrollBarVisibility As eScrollBarVisibility

        Public Property SelectedPage As PageSliderPage
            Get
                Return _selectedPage
            End Get
            Set(value As PageSliderPage)
                _selectedPage = value
                For Each page As Control In Controls
                    page.Visible = page Is value
                Next
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            e.Control.Dock = DockStyle.Fill
            e.Control.Visible = e.Control Is _selectedPage
        End Sub
    End Class
End Namespace
