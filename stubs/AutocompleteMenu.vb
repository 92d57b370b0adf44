' Stand-in for the third-party AutocompleteMenuNS.AutocompleteMenu: a TextBox given to SetAutocompleteMenu
' is offered the menu's Items as completions while the user types (WinForms' own AutoCompleteCustomSource).
Namespace AutocompleteMenuNS
    Public Class AutocompleteMenu
        Inherits System.ComponentModel.Component

        Private ReadOnly _targets As New List(Of TextBox)
        Private _items As String() = {}

        ''' <summary>
        ''' AllowsTabKey, Font and ImageList are only stored here, while the library uses them for
        ''' Tab selection and its drop-down's look.
        ''' </summary>
        Public Property AllowsTabKey As Boolean
        Public Property Font As Font
        Public Property ImageList As ImageList
        Public Property TargetControlWrapper As Object

        Public Property Items As String()
            Get
                Return _items
            End Get
            Set(value As String())
                _items = If(value, New String() {})
                For Each box In _targets
                    Attach(box)
                Next
            End Set
        End Property

        Public Sub SetAutocompleteMenu(control As TextBox, menu As AutocompleteMenu)
            If menu Is Nothing Then
                _targets.Remove(control)
                control.AutoCompleteMode = AutoCompleteMode.None
                Return
            End If
            menu._targets.Add(control)
            menu.Attach(control)
        End Sub

        Private Sub Attach(box As TextBox)
            Dim source As New AutoCompleteStringCollection()
            source.AddRange(_items)
            box.AutoCompleteCustomSource = source
            box.AutoCompleteSource = AutoCompleteSource.CustomSource
            box.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        End Sub
    End Class
End Namespace
