Imports Xunit

''' <summary>The lessons Pointers_4, References_CLR, Strings_3, Strings_4, OO_Intro, Inheritance_2, Multifile_3.</summary>
Public Class Part004LessonsBTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>Topic header button of the menu, the lesson's button under it, the class and its title.</summary>
    Public Shared ReadOnly Lessons As New TheoryData(Of String, String, String, String) From {
        {"GlassButton29", "GlassButton33", "Pointers_4", "Arrays and Pointers"},
        {"GlassButton29", "GlassButton40", "References_CLR", "References and Pointers in CLR"},
        {"ButtonX5", "ButtonX21", "Strings_3", "More String Functions"},
        {"ButtonX5", "ButtonX22", "Strings_4", "String Search Functions"},
        {"ButtonX5", "ButtonX6", "OO_Intro", "A Brief Introduction to Object Orientation"},
        {"ButtonX5", "ButtonX24", "Inheritance_2", "Constructors and Inheritance"},
        {"ButtonX5", "ButtonX18", "Multifile_3", "Finishing it Off"}}

    <Theory, MemberData(NameOf(Lessons))>
    Public Sub OpensFromTheMenuAndNarratesEachTabUnlessMuted(header As String, button As String, lesson As String, title As String)
        Dim menu As New IxriRix.Form1()
        menu.Show()
        Click(menu, "PulseButton1")
        Click(menu, header)
        Dim before = OpenNow()
        Click(menu, button)
        Dim window = Assert.Single(Opened(before))
        Assert.Equal("IxriRix." & lesson, window.GetType().FullName)
        Assert.Equal(title, Find(Of gTitleBarLib.gTitleBar)(window, "GTitleBar1").TitleText)
        Dim tabs = Find(Of TabControl)(window, "TabControl1")
        Assert.InRange(tabs.TabCount, 2, 4)
        ' Each tab shows a heading naming it and lesson text, and speaks that text when selected
        ' (last to first, so that every selection is a change).
        For i = tabs.TabCount - 1 To 0 Step -1
            Dim page = tabs.TabPages(i)
            Dim texts = page.Controls.OfType(Of Label)().Select(Function(l) l.Text).ToList()
            Assert.Contains(page.Text, texts)
            Dim index = i
            Dim said = Assert.Single(Spoken(Sub() tabs.SelectedIndex = index))
            Assert.Contains(said, texts)
            Assert.True(said.Length > 200, page.Text)
        Next
        Dim mute = Find(Of CheckBox)(window, "CheckBox1")
        Assert.Empty(Spoken(Sub() mute.Checked = True))
        Assert.Empty(Spoken(Sub() tabs.SelectedIndex = 1))
        ' Unticking replays the current tab.
        Assert.Contains(Assert.Single(Spoken(Sub() mute.Checked = False)),
                        tabs.TabPages(1).Controls.OfType(Of Label)().Select(Function(l) l.Text))
    End Sub
End Class
