' Checks the Code Samples window. The menu must open it with boxes holding complete C++ programs,
' and lesson buttons must open it with the matching group and page already selected. Dispose calls
' CloseAll after each test, so each test creates and shows its own forms.
Imports Xunit

Public Class Part004CodeSamplesTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    <Fact>
    Public Sub MenuOpensCodeSamplesWithEveryProgramLoaded()
        Dim menu As New IxriRix.Form1()
        menu.Show()
        ' The open forms are captured before the click so that Opened(before) can be compared with
        ' them. Assert.Single fails unless exactly one form comes back.
        Dim before = OpenNow()
        Click(menu, "ButtonX1")
        Dim samples = Assert.Single(Opened(before))
        Assert.Equal("Code Samples", samples.Text)
        ' The boxes filled from Supplementary Material\*.rtf and Code Samples\*.rtf hold whole programs.
        For Each loaded In {("RichTextBox2", "year % 400 == 0"), ("RichTextBox3", "is a palindrome"),
                            ("RichTextBox4", "Patterns - 1"), ("RichTextBox5", "Patterns - 2"), ("RichTextBox6", "Patterns - 3"),
                            ("RichTextBox7", "is a prime number"), ("RichTextBox8", "1 + 1/2 + 1/3"),
                            ("RichTextBox9", "Fahrenheit"), ("RichTextBox28", "catch (const bad_alloc& ex)"),
                            ("RichTextBox29", "template<typename T>"), ("RichTextBox30", "-> decltype(a + b)")}
            ' Each box must contain its identifying phrase and a main whose brace follows a bare
            ' line feed. Once trailing whitespace is trimmed, the text must end with a closing
            ' brace.
            Dim text = Find(Of RichTextBox)(samples, loaded.Item1).Text
            Assert.Contains(loaded.Item2, text)
            Assert.Contains("int main()" & vbLf & "{", text)
            Assert.EndsWith("}", text.TrimEnd())
        Next
        ' The others come from the form's resources, one program per tab.
        For Each n In {1, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24, 25, 26, 27, 31}
            ' These boxes are only checked to begin with a comment marker, not for their content.
            Assert.StartsWith("// ", Find(Of RichTextBox)(samples, "RichTextBox" & n).Text)
        Next
        Assert.Contains("Console::ReadKey(true)", Find(Of RichTextBox)(samples, "RichTextBox1").Text)
        Assert.Contains("ConsoleKeyInfo", Find(Of Label)(samples, "Label4").Text)
    End Sub

    <Fact>
    Public Sub LessonButtonsShowCodeSamplesOnTheirPage()
        For Each c In {(CType(New IxriRix.Arrays_1(), Form), "Arrays Example", "Button1", "TabPage11", "TabPage13", "RichTextBox11", "temperature[i]"),
                       (New IxriRix.Functions_3(), "Handling Memory Allocation Errors", "ButtonX3", "tbpFunctions", "TabPage30", "RichTextBox28", "new double[count]"),
                       (New IxriRix.Functions_5(), "Generic Functions Examples", "ButtonX2", "tbpFunctions", "TabPage33", "RichTextBox31", "where T : IComparable")}
            Dim lesson = c.Item1
            lesson.Show()
            Dim tabs = Find(Of TabControl)(lesson, "TabControl1")
            ' Single throws if no tab, or more than one, has the caption. DoEvents lets the lesson
            ' handle the tab change before the button is clicked.
            tabs.SelectedTab = tabs.TabPages.Cast(Of TabPage)().Single(Function(p) p.Text = c.Item2)
            Application.DoEvents()
            Click(lesson, c.Item3)
            ' The samples window is picked out by form name among all open forms; Single fails if
            ' two are open.
            Dim samples = Assert.Single(OpenNow(), Function(f) f.Name = "CodeSamples")
            Dim group = Find(Of TabControl)(samples, "TabControl2").SelectedTab
            Assert.Equal(c.Item4, group.Name)
            ' Each group page holds one nested TabControl, and its selected page is the one
            ' checked.
            Dim page = group.Controls.OfType(Of TabControl)().Single().SelectedTab
            Assert.Equal(c.Item5, page.Name)
            Assert.Contains(c.Item7, Find(Of RichTextBox)(page, c.Item6).Text)
        Next
    End Sub
End Class
