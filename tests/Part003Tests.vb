' Checks the Decisions_and_Loops lessons: note panels toggled by their buttons, and example
' buttons that open windows titled "Example - …" with a program picture and, except for one, an
' output picture. It also checks the Loops window Form21, whose four tabs each hold text and an
' example. ClickOnItsTab selects the button's own tab before clicking it and returns the single
' new window. AssertExample then checks that window's title and its two PictureBoxes.
Imports Xunit

Public Class Part003Tests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>Selects the button's tab, clicks it and returns the one window it opened.</summary>
    Private Function ClickOnItsTab(lesson As Form, button As String) As Form
        Dim b = Find(Of Button)(lesson, button)
        ' DirectCast throws unless the button sits directly on a TabPage.
        Find(Of TabControl)(lesson, "TabControl1").SelectedTab = DirectCast(b.Parent, TabPage)
        Dim before = OpenNow()
        Click(lesson, button)
        Return Assert.Single(Opened(before))
    End Function

    Private Sub AssertExample(window As Form, title As String, hasOutput As Boolean)
        Assert.Equal(title, window.Text)
        Assert.NotNull(Find(Of PictureBox)(window, "PictureBox1").Image)
        ' PictureBox2 must hold an image exactly when the example has output, and must be empty
        ' otherwise.
        Assert.Equal(hasOutput, Find(Of PictureBox)(window, "PictureBox2").Image IsNot Nothing)
    End Sub

    <Fact>
    Public Sub NotesStartHiddenAndTheirButtonsToggleThem()
        Dim lesson As New Decisions_and_Loops.Form1()
        lesson.Show()
        Dim tabs = Find(Of TabControl)(lesson, "TabControl1")
        For Each note In {({"GlassButton1", "Panel1"}), ({"GlassButton2", "Panel2"}), ({"GlassButton8", "Panel3"})}
            Dim panel = Find(Of Control)(lesson, note(1))
            ' The panel's tab is selected and messages are pumped first, because Visible also
            ' reads false for a control on a hidden tab page. After that, Visible reflects the
            ' panel's own state.
            tabs.SelectedTab = DirectCast(panel.Parent, TabPage)
            Application.DoEvents()
            Assert.False(panel.Visible)
            Click(lesson, note(0))
            Assert.True(panel.Visible, note(1))
            Click(lesson, note(0))
            Assert.False(panel.Visible, note(1))
        Next
    End Sub

    <Fact>
    Public Sub EachExampleButtonOpensItsExampleWindow()
        Dim lesson As New Decisions_and_Loops.Form1()
        lesson.Show()
        For Each example In {({"GlassButton3", "Example - IF Statement"}), ({"GlassButton4", "Example - Nested IF"}),
                             ({"GlassButton5", "Example - If-Else"}), ({"GlassButton6", "Example - Nested If-Else"}),
                             ({"GlassButton9", "Example - If-Else If"}), ({"GlassButton7", "Example - Logical Operators"}),
                             ({"GlassButton10", "Example - Conditional Operator"}), ({"GlassButton11", "Example 1 - Switch Statement"}),
                             ({"GlassButton12", "Example 2 - Switch Statement"}), ({"GlassButton13", "Break and Continue"})}
            ' Break and Continue is a single illustration, with no output picture.
            AssertExample(ClickOnItsTab(lesson, example(0)), example(1), example(0) <> "GlassButton13")
        Next
    End Sub

    <Fact>
    Public Sub LoopsOpensWithItsTabsAndEachExample()
        Dim loops As New Decisions_and_Loops.Form21()   ' as the menu's "Loop" button does
        loops.Show()
        Assert.Equal("Loops", loops.Text)
        Dim pages = Find(Of TabControl)(loops, "TabControl1").TabPages.Cast(Of TabPage)().ToList()
        Assert.Equal({"While Loop", "Do-While Loop", "For Loop", "Nested Loops"}, pages.Select(Function(p) p.Text).ToArray())
        ' Tab i holds Label(2i) and GlassButton(i), and its example window is titled after the
        ' tab. For example, tab 1 has Label2 and GlassButton1, while tab 3 has Label6 and opens
        ' "Example - For Loop".
        For i = 1 To 4
            Assert.NotEmpty(Find(Of Label)(pages(i - 1), "Label" & 2 * i).Text)
            AssertExample(ClickOnItsTab(loops, "GlassButton" & i), "Example - " & pages(i - 1).Text, True)
        Next
    End Sub
End Class
