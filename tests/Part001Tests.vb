' Runs the same checks over the four Arrays_and_Strings lessons in the shared Lessons table. Each
' lesson must speak one welcome naming its topic, and each tab after the first must narrate a
' distinct text. The mute box must silence narration and then replay it, and the example buttons
' must open titled windows that show a program or a figure. Open builds and shows a fresh instance
' from the table, and Dispose closes every window after each test. The table-driven button test
' also closes everything after each row.
Imports Xunit

Public Class Part001Tests
    Implements IDisposable

    ' The four lessons as the main menu opens them (New), with a phrase of each one's welcome.
    Private Shared ReadOnly Lessons As (Create As Func(Of Form), Topic As String)() = {
        (Function() New Arrays_and_Strings.Form1(), "Arrays in C++"),
        (Function() New Arrays_and_Strings.Form6(), "Character Arrays and String Handling"),
        (Function() New Arrays_and_Strings.Form12(), "Using References"),
        (Function() New Arrays_and_Strings.Form13(), "Native C++ Library Functions for Strings")}

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    Private Shared Function Open(index As Integer) As Form
        Dim lesson = Lessons(index).Create()
        lesson.Show()
        Return lesson
    End Function

    <Fact>
    Public Sub EachLessonOpensWithItsWelcome()
        For Each entry In Lessons
            Dim lesson = entry.Create()
            Dim speech = Spoken(Sub() lesson.Show())
            Assert.StartsWith("Welcome!", Assert.Single(speech))
            Assert.Contains(entry.Topic, speech(0))
            Assert.True(Find(Of Label)(lesson, "Label1").Visible)
        Next
    End Sub

    <Fact>
    Public Sub EachTabNarratesItsOwnText()
        For i = 0 To Lessons.Length - 1
            Dim tabs = Find(Of TabControl)(Open(i), "TabControl1")
            Dim said As New List(Of String)
            ' This starts at 1 because tab 0 is already selected once shown, and setting the same
            ' index again raises no change and would speak nothing.
            For t = 1 To tabs.TabCount - 1
                Dim index = t
                said.Add(Assert.Single(Spoken(Sub() tabs.SelectedIndex = index)))
            Next
            ' No two tabs of one lesson may narrate the same text.
            Assert.Equal(said.Count, said.Distinct().Count())
        Next
    End Sub

    <Fact>
    Public Sub MuteSilencesAndUnmutingReplaysTheTab()
        For i = 0 To Lessons.Length - 1
            Dim lesson = Open(i)
            Dim tabs = Find(Of TabControl)(lesson, "TabControl1")
            Dim mute = Find(Of CheckBox)(lesson, "CheckBox1")
            Dim second = Assert.Single(Spoken(Sub() tabs.SelectedIndex = 2))
            ' Moving away first makes the later return to tab 2 a real change of selection. This
            ' move's own narration is not captured.
            tabs.SelectedIndex = 1
            Assert.Empty(Spoken(Sub() mute.Checked = True))
            Assert.Empty(Spoken(Sub() tabs.SelectedIndex = 2))
            ' Unmuting must speak the current tab, tab 2, again. Only its first 40 characters are
            ' compared, so a narration shorter than that would make Substring throw.
            Assert.StartsWith(second.Substring(0, 40), Assert.Single(Spoken(Sub() mute.Checked = False)))
        Next
    End Sub

    <Fact>
    Public Sub ExampleAndFigureButtonsOpenTheirWindows()
        ' Lesson, button, window title, a line of the window's C++ program (none for the figure).
        Dim table = {
            (0, "GlassButton1", "Code Sample - Declaring and Using Arrays", "cin >> marks[i];"),
            (0, "GlassButton2", "Code Sample - Initializing Arrays", "int some[5] = { 10, 20 };"),
            (1, "GlassButton1", "Code Sample - String Input using getline()", "cin.getline(name, maxLength);"),
            (1, "GlassButton2", "Illustration of a Multidimensional Array", Nothing),
            (1, "GlassButton3", "Code Sample - Initializing a Multidimensional Array", "{ 1, 2, 3, 4 },"),
            (3, "GlassButton1", "Code Sample - Finding the Length of a String", "strnlen(text, 6)"),
            (3, "GlassButton2", "Code Sample - Joining Strings", "strcat(greeting, name);"),
            (3, "GlassButton3", "Code Sample - Copying Strings", "strcpy(destination, source);"),
            (3, "GlassButton4", "Code Sample - Comparing Strings", "strcmp(first, second);"),
            (3, "GlassButton5", "Code Sample - Searching Strings: strspn()", "strspn(text, digits);"),
            (3, "GlassButton6", "Code Sample - Searching Strings: strstr()", "strstr(text, word);"),
            (3, "GlassButton7", "Code Sample - Searching Strings", "strstr(position, word)")}
        For Each row In table
            Dim lesson = Open(row.Item1)
            Dim button = Find(Of Button)(lesson, row.Item2)
            ' The button's own tab is selected before the click, as a user would have to do.
            ' DirectCast throws unless the button sits directly on a TabPage.
            Find(Of TabControl)(lesson, "TabControl1").SelectedTab = DirectCast(button.Parent, TabPage)
            Dim before = OpenNow()
            Click(lesson, row.Item2)
            Dim window = Assert.Single(Opened(before))
            Assert.Equal(row.Item3, window.Text)
            ' A row with Nothing as its fourth item is the figure window, so it is checked for a
            ' loaded picture instead of program text.
            If row.Item4 Is Nothing Then
                Assert.NotNull(Find(Of PictureBox)(window, "PictureBox1").Image)
            Else
                Assert.Contains(row.Item4, Find(Of RichTextBox)(window, "RichTextBox1").Text)
            End If
            ' Closing everything after each row keeps the next row's Open and OpenNow from seeing
            ' the previous lesson's windows.
            CloseAll()
        Next
    End Sub
End Class
