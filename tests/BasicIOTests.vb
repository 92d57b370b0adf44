' Shows the Basic_IO_Operations lesson and checks its tab titles, heading and spoken narration,
' then that the two buttons on the third tab each open one illustration window named after its
' manipulator. xUnit builds a fresh test object, and so a fresh Form1, for each test, and Dispose
' closes every open window so that no test sees another's.
Imports Xunit

Public Class BasicIOTests
    Implements IDisposable

    Private ReadOnly lesson As New Basic_IO_Operations.Form1()

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    Private Function Tabs() As TabControl
        Return Find(Of TabControl)(lesson, "TabControl1")
    End Function

    <Fact>
    Public Sub OpensWithItsTabsAndWelcome()
        Dim speech = Spoken(Sub() lesson.Show())
        Assert.Equal({"Welcome!", "Input from Keyboard", "Formatting Output", "Additional IOS flags", "Escape Sequences"},
                     Tabs().TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray())
        Assert.Equal("Basic Input/Output Operations", Find(Of Label)(lesson, "Label1").Text)
        Assert.True(Find(Of Label)(lesson, "Label1").Visible)
        Assert.Single(speech)
        Assert.StartsWith("Welcome!", speech(0))
    End Sub

    <Fact>
    Public Sub EachTabNarratesItsOwnPage()
        lesson.Show()
        For Each page In {"Input from Keyboard", "Formatting Output", "Additional IOS flags", "Escape Sequences"}
            Dim index = Tabs().TabPages.Cast(Of TabPage)().ToList().FindIndex(Function(p) p.Text = page)
            Dim speech = Spoken(Sub() Tabs().SelectedIndex = index)
            Assert.Single(speech)
            ' The narration's opening words differ from two tab titles, so those titles are
            ' rewritten before the prefix check: "Input from Keyboard" must be spoken as "Input
            ' from the Keyboard", and "Additional IOS flags" must be spoken starting with "Given
            ' below".
            Assert.StartsWith(page.Replace("Input from Keyboard", "Input from the Keyboard").Replace("Additional IOS flags", "Given below"), speech(0))
        Next
        ' Returning to the first tab narrates nothing, even though showing the form spoke the
        ' welcome.
        Assert.Empty(Spoken(Sub() Tabs().SelectedIndex = 0))
    End Sub

    <Fact>
    Public Sub ExampleButtonsOpenTheirIllustrations()
        lesson.Show()
        Tabs().SelectedIndex = 2
        Dim before = OpenNow()
        Click(lesson, "GlassButton1")
        Assert.Equal("Illustration of setf( ) manipulator", Assert.Single(Opened(before)).Text)
        before = OpenNow()
        Click(lesson, "GlassButton2")
        Assert.Equal("Illustration of setprecision( ) manipulator", Assert.Single(Opened(before)).Text)
    End Sub
End Class
