' Stand-in for the third-party gTitleBarLib.gTitleBar control: a title strip showing TitleText and
' TitleImage, with a minimize and a close button for its form; dragging it moves its form.
Namespace gTitleBarLib
    Public Class gTitleBar
        Inherits UserControl

        Public Enum eControlBoxAffects
            [Default]
            Form
            ParentForm
            BothForms
            Neither
            eTopRight
        End Enum

        Public Enum ResizeDirection
            [Default]
            None
            Width
            nSize
            topBorder
            eBottom
            BottomRight
            BOTH
            VERTICAL_AND_HORIZONTAL
        End Enum

        Private ReadOnly _title As New Label()
        Private ReadOnly _minimize As New Button()
        Private ReadOnly _close As New Button()
        Private _dragStart As Point
        Private _dragging As Boolean

        Public Property ControlBoxAffects As eControlBoxAffects
        Public Property IsFormActive As Boolean
        Public Property resizeDir As ResizeDirection
        Public Property ShowMaximizeBox As Boolean

        Public Sub New()
            _close.Text = "X"
            _close.Name = "CloseButton"
            _minimize.Text = "_"
            _minimize.Name = "MinimizeButton"
            For Each box In {_close, _minimize}
                box.Dock = DockStyle.Right
                box.Width = 32
                box.FlatStyle = FlatStyle.Flat
            Next
            _title.Dock = DockStyle.Fill
            _title.TextAlign = ContentAlignment.MiddleLeft
            _title.ImageAlign = ContentAlignment.MiddleLeft
            _title.BackColor = Color.Transparent
            Controls.Add(_title)
            Controls.Add(_minimize)
            Controls.Add(_close)
            Height = 30
            AddHandler _close.Click, Sub() FindForm()?.Close()
            AddHandler _minimize.Click, Sub() If FindForm() IsNot Nothing Then FindForm().WindowState = FormWindowState.Minimized
            AddHandler _title.MouseDown, AddressOf BeginDrag
            AddHandler _title.MouseMove, AddressOf DragForm
            AddHandler _title.MouseUp, Sub() _dragging = False
        End Sub

        Public Property TitleText As String
            Get
                Return _title.Text
            End Get
            Set(value As String)
                _title.Text = value
            End Set
        End Property

        Public Property TitleImage As Image
            Get
                Return _title.Image
            End Get
            Set(value As Image)
                _title.Image = value
                _title.Padding = New Padding(If(value Is Nothing, 0, TitleImageSize.Width + 4), 0, 0, 0)
            End Set
        End Property

        Public Property TitleImageSize As Size = New Size(24, 24)

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            BeginDrag(Me, e)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            DragForm(Me, e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            _dragging = False
        End Sub

        Private Sub BeginDrag(sender As Object, e As MouseEventArgs)
            _dragging = e.Button = MouseButtons.Left
            _dragStart = Cursor.Position
        End Sub

        Private Sub DragForm(sender As Object, e As MouseEventArgs)
            Dim form = FindForm()
            If Not _dragging OrElse form Is Nothing Then Return
            Dim now = Cursor.Position
            form.Location = New Point(form.Left + now.X - _dragStart.X, form.Top + now.Y - _dragStart.Y)
            _dragStart = now
        End Sub
    End Class
End Namespace
