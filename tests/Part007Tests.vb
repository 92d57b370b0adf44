' Tests the five function lessons of Part 007 as 004 creates them. Each lesson speaks a welcome
' when shown, narrates each tab when it is selected, stays silent while muted and replays the tab
' when unmuted. Its buttons either open a titled window or toggle a note panel. Lessons pairs a
' factory with the opening words of each narration, counted from tab 1 because tab 0 is the
' welcome. Buttons refers to lessons by their position in Lessons and to tabs by index.
Imports Xunit
Imports Introducing_Structure_Into_Your_Programs

''' <summary>Part 007: the five function lessons that 004's FUNCTIONS panel opens with New.</summary>
Public Class Part007Tests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>Each lesson, as 004 creates it, with the opening words of each tab's narration (tab 0 is Welcome!).</summary>
    Private Shared ReadOnly Lessons As (Make As Func(Of Form), Narrations As String())() = {
        (Function() New Form1(), {"Introducing Structure", "Understanding Functions", "Suppose we have", "You would have noticed",
                                  "A Function Header", "The Function Body", "Using Functions", "The prototype of a function", "Note that the specified"}),
        (Function() New Form8(), {"Passing Arguments to a Function", "The Pass by Value", "Passing Arrays", "Pointers as arguments",
                                  "Passing Multidimensional", "References as Arguments", "Use of the const", "Arguments to main", "You can define a function"}),
        (Function() New Form11(), {"Returning Values from a Function", "Returning a pointer", "A Cast Iron Rule", "Returning a Reference",
                                   "A similar rule", "Static Variables in a Function", "Recursive Function Calls"}),
        (Function() New Form12(), {"Introduction to Function Overloading", "These functions share", "Reference Types and Overload"}),
        (Function() New Form13(), {"Functions in CLR Programming", "Functions accepting a variable", "Arguments to main"})}

    Private Shared Function Tabs(lesson As Form) As TabControl
        Return Find(Of TabControl)(lesson, "TabControl1")
    End Function

    <Fact>
    Public Sub EachLessonWelcomesAndNarratesTheSelectedTab()
        For Each entry In Lessons
            Dim lesson = entry.Make()
            ' Show must speak exactly one text, the welcome, and leave Label1 visible.
            Assert.StartsWith("Welcome! We'll now", Assert.Single(Spoken(Sub() lesson.Show())))
            Assert.True(Find(Of Label)(lesson, "Label1").Visible)
            ' There is one tab per narration plus the welcome tab, so a lesson with nine
            ' narrations has ten tabs.
            Assert.Equal(entry.Narrations.Length + 1, Tabs(lesson).TabCount)
            For i = 1 To entry.Narrations.Length
                Dim index = i
                ' Narration i - 1 belongs to tab i. The index is copied so that the lambda does
                ' not capture the loop variable.
                Assert.StartsWith(entry.Narrations(i - 1), Assert.Single(Spoken(Sub() Tabs(lesson).SelectedIndex = index)))
            Next
            ' Returning to the welcome tab speaks nothing; the welcome is not repeated on
            ' selection.
            Assert.Empty(Spoken(Sub() Tabs(lesson).SelectedIndex = 0))
        Next
    End Sub

    <Fact>
    Public Sub MuteSilencesAndUnmuteReplaysTheTabsOwnNarration()
        For Each entry In Lessons
            Dim lesson = entry.Make()
            lesson.Show()
            Dim mute = Find(Of CheckBox)(lesson, "CheckBox1")
            For i = 1 To entry.Narrations.Length
                Dim index = i
                ' The words spoken on selection are kept for comparison. While muted, leaving the
                ' tab and coming back must both be silent, so the later replay cannot be left over
                ' from those selections.
                Dim selected = Spoken(Sub() Tabs(lesson).SelectedIndex = index)
                Assert.Empty(Spoken(Sub() mute.Checked = True))
                Assert.Empty(Spoken(Sub() Tabs(lesson).SelectedIndex = 0))
                Assert.Empty(Spoken(Sub() Tabs(lesson).SelectedIndex = index))
                ' Unmuting reads the same words that selecting the tab reads.
                Assert.Equal(selected, Spoken(Sub() mute.Checked = False))
            Next
        Next
    End Sub

    ''' <summary>Lesson, tab, button, and the window title it opens or the Note panel it toggles.</summary>
    Private Shared ReadOnly Buttons As (Lesson As Integer, Tab As Integer, Button As String, Opens As String)() = {
        (0, 2, "GlassButton1", "How a Function Works"), (0, 5, "GlassButton3", "Panel1"),
        (0, 5, "GlassButton2", "General Form of a Function Header"), (0, 6, "GlassButton7", "Panel2"),
        (0, 6, "GlassButton4", "Explanation of Function Body in the Example"), (0, 6, "GlassButton5", "Scope of Variables"),
        (0, 6, "GlassButton6", "The return Statement"), (0, 8, "GlassButton8", "Panel3"),
        (0, 9, "GlassButton9", "Code Sample - Using a Function Prototype"),
        (1, 2, "GlassButton1", "The Pass-by-Value Mechanism"), (1, 2, "GlassButton2", "Code Sample - Pass-by-Value"),
        (1, 3, "GlassButton3", "Code Sample - Passing Arrays to a Function"), (1, 4, "GlassButton4", "Code Sample - Pointers as Arguments"),
        (1, 4, "GlassButton5", "Code Sample - Pointer Notation When Passing Arrays"), (1, 5, "GlassButton6", "Panel1"),
        (1, 5, "GlassButton7", "Code Sample - Passing Multidimensional Arrays"), (1, 6, "GlassButton9", "Panel2"),
        (1, 6, "GlassButton8", "Code Sample - References as Arguments"), (1, 7, "GlassButton12", "Panel3"),
        (1, 7, "GlassButton10", "Code Sample - const Reference Parameters"), (1, 7, "GlassButton11", "Code Sample - Rvalue Reference Parameters"),
        (1, 8, "GlassButton13", "Receiving Command-Line Arguments"), (1, 9, "GlassButton14", "Code Sample - Receiveing a Variable Number of Arguments"),
        (2, 2, "GlassButton2", "Code Sample - Returning a Pointer"), (2, 3, "GlassButton1", "Code Sample - Returning a Pointer (Corrected)"),
        (2, 4, "GlassButton3", "Code Sample - Returning a Reference"), (2, 6, "GlassButton6", "Panel1"),
        (2, 6, "GlassButton4", "Code Sample - Static Variables in a Function"), (2, 7, "GlassButton5", "Code Sample - Recursive Function Calls"),
        (3, 2, "GlassButton1", "Code Sample - Function Overloading"), (3, 3, "GlassButton2", "Panel1"),
        (4, 2, "GlassButton1", "Code Sample - Variable Number of Arguments in CLR"), (4, 3, "GlassButton2", "Code Sample - Command-Line Arguments in CLR")}

    <Fact>
    Public Sub EachButtonOpensItsWindowOrTogglesItsNote()
        ' All five lessons are created once, and Buttons entries reach them by index, so state
        ' carries across a lesson's buttons. For example, (1, 5, "GlassButton6", "Panel1") acts on
        ' forms(1), the Form8 lesson, with tab 5 selected.
        Dim forms = Lessons.Select(Function(l) l.Make()).ToArray()
        For Each b In Buttons
            Dim lesson = forms(b.Lesson)
            lesson.Show()
            Tabs(lesson).SelectedIndex = b.Tab
            Dim before = OpenNow()
            Click(lesson, b.Button)
            ' Note buttons toggle. The first click shows the panel, whose first child must carry
            ' text, and the second click hides it again; no window is expected.
            If b.Opens.StartsWith("Panel") Then
                Dim panel = Find(Of Control)(lesson, b.Opens)
                Assert.True(panel.Visible, b.Button)
                Assert.NotEmpty(panel.Controls(0).Text)
                Click(lesson, b.Button)
                Assert.False(panel.Visible, b.Button)
                Continue For
            End If
            Dim window = Assert.Single(Opened(before))
            Assert.Equal(b.Opens, window.Text)
            ' Code sample windows, and the command-line window whose title lacks that prefix, must
            ' show a program containing "main(". Every other window must hold a single PictureBox
            ' with an image.
            If b.Opens.StartsWith("Code Sample") OrElse b.Button = "GlassButton13" Then
                Assert.Contains("main(", Find(Of RichTextBox)(window, "RichTextBox1").Text)
            Else
                Assert.NotNull(window.Controls.OfType(Of PictureBox)().Single().Image)
            End If
        Next
    End Sub

    <Fact>
    Public Sub TheExamplesWindowShowsTheCommandLineProgram()
        Dim lesson = New Form8()
        lesson.Show()
        ' Tab 8 is narration index 7, "Arguments to main", where GlassButton13 opens the
        ' command-line program.
        Tabs(lesson).SelectedIndex = 8
        Dim before = OpenNow()
        Click(lesson, "GlassButton13")
        ' Lines splits the text into lines, so each check compares a whole line, including the
        ' four-space indent of the output statement.
        Dim lines = Find(Of RichTextBox)(Assert.Single(Opened(before)), "RichTextBox1").Lines
        Assert.Equal("// Receiving command-line arguments in main()", lines(0))
        Assert.Contains("int main(int argc, char* argv[])", lines)
        Assert.Contains("{", lines)
        Assert.Contains("    std::cout << ""argv["" << i << ""] = "" << argv[i] << std::endl;", lines)
    End Sub
End Class
