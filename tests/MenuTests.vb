Imports System.Collections.Concurrent
Imports System.IO
Imports System.Reflection
Imports Xunit

''' <summary>The main menu (IxriRix.Form1) driven through its controls, as the program starts it.</summary>
Public Class MenuTests
    Implements IDisposable

    ''' <summary>Standard input for the speech recognizer stand-in: each said phrase is one line.</summary>
    Private Class Microphone
        Inherits TextReader
        ''' <summary>
        ''' Take blocks the reader thread until a phrase is added, so ReadLine never returns Nothing
        ''' and the reader waits instead of stopping.
        ''' </summary>
        Public ReadOnly Phrases As New BlockingCollection(Of String)
        Public Overrides Function ReadLine() As String
            Return Phrases.Take()
        End Function
    End Class

    Private ReadOnly voice As New Microphone()
    Private ReadOnly menu As IxriRix.Form1

    Public Sub New()
        ' This must come before New so that, when the form picks its recognizer's input,
        ' Console.In is already this test's queue.
        Console.SetIn(voice)
        menu = New IxriRix.Form1()
        menu.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    Private Function Shown(name As String) As Boolean
        Return Find(Of Control)(menu, name).Visible
    End Function

    Private Sub WaitFor(condition As Func(Of Boolean))
        ' WaitFor gives up after five seconds without failing, and the assertion after each call
        ' reports the timeout. Sleeping between rounds keeps the loop from spinning.
        Dim until = DateTime.Now.AddSeconds(5)
        Do Until condition() OrElse DateTime.Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    <Fact>
    Public Sub StartsWithTheMenuClosedAndTheWelcomeHint()
        For Each panel In {"Panel2", "Panel3", "Panel5", "Panel6", "Panel7", "Panel8"}
            Assert.False(Shown(panel), panel)
        Next
        Assert.True(Shown("Panel1"))
        Assert.Equal("en-GB", Threading.Thread.CurrentThread.CurrentCulture.Name)
        Assert.True(Shown("Panel4"))
        Click(menu, "GlassButton3")
        Assert.False(Shown("Panel4"))
        Click(menu, "PulseButton1")
        Assert.True(Shown("Panel2"))
    End Sub

    <Fact>
    Public Sub DraggingTheFormMovesIt()
        Dim start = menu.Location
        ' Reflection on Control still runs the form's overrides through virtual dispatch. The real
        ' cursor is moved first because dragging follows Cursor.Position, not the event's
        ' coordinates.
        Dim raise = Sub(name As String, x As Integer, y As Integer)
                        Cursor.Position = New Point(start.X + x, start.Y + y)
                        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).
                            Invoke(menu, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
                    End Sub
        raise("OnMouseDown", 50, 50)
        raise("OnMouseMove", 130, 90)
        ' Moving from (50, 50) to (130, 90) past the start shifts the form by the difference: 80
        ' right and 40 down.
        Assert.Equal(New Point(start.X + 80, start.Y + 40), menu.Location)
        raise("OnMouseUp", 130, 90)
        ' With the button released, a further move must leave the form where it is.
        raise("OnMouseMove", 300, 300)
        Assert.Equal(New Point(start.X + 80, start.Y + 40), menu.Location)
    End Sub

    <Fact>
    Public Sub VoiceCommandsToggleTheBarAndPressItsButtons()
        Click(menu, "PulseButton1")
        voice.Phrases.Add("One")
        WaitFor(Function() Shown("Panel3"))
        Assert.True(Shown("Panel3"))
        voice.Phrases.Add("Begin")
        WaitFor(Function() Not Shown("Panel1"))
        Assert.False(Shown("Panel1"))
        ' While the bar is hidden, "Nine" and unknown phrases change nothing.
        voice.Phrases.Add("Nine")
        voice.Phrases.Add("Hello")
        voice.Phrases.Add("Begin")
        ' The reader posts phrases in order, so once the second "Begin" has shown Panel1, the
        ' earlier "Nine" and "Hello" were already handled. Panel6 still being hidden therefore
        ' means they changed nothing.
        WaitFor(Function() Shown("Panel1"))
        Assert.False(Shown("Panel6"))
        voice.Phrases.Add("Nine")
        WaitFor(Function() Shown("Panel6"))
        Assert.True(Shown("Panel6"))
    End Sub

    <Fact>
    Public Sub SearchOpensTheTopicTypedAndNothingElse()
        Click(menu, "PulseButton1")
        Click(menu, "PulseButton2")
        Dim box = Find(Of TextBox)(menu, "TextBox1")
        Assert.Contains("Avoiding Unnecessary Copying", box.AutoCompleteCustomSource.Cast(Of String)())
        ' The placeholder, an unknown title and the right title in lower case all open nothing, so
        ' the search matches exact text only.
        For Each typed In {"Search...", "No such topic", "avoiding unnecessary copying"}
            box.Text = typed
            Dim before = OpenNow()
            Click(menu, "Button2")
            Assert.Empty(Opened(before))
        Next
        For Each topic In {("Avoiding Unnecessary Copying", "Object_Copying_Prob"), ("Visual Studio", "Ch1_1"), ("Variables", "Form1"),
                           ("Function Templates", "Functions_4"), ("Namespaces", "Namespaces")}
            box.Text = topic.Item1
            Dim before = OpenNow()
            Click(menu, "Button2")
            ' Windows are compared by simple type name only, so "Variables" is satisfied by any
            ' new window whose class is named Form1.
            Assert.Equal(topic.Item2, Assert.Single(Opened(before)).GetType().Name)
        Next
    End Sub

    <Fact>
    Public Sub EveryLessonButtonOpensItsWindow()
        Click(menu, "PulseButton1")
        ' The OO page (Panel8) covers the other topic headers, so it comes last.
        For Each topic In {("GlassButton1", "Panel3"), ("GlassButton29", "Panel6"), ("GlassButton46", "Panel7"), ("ButtonX5", "Panel8")}
            Click(menu, topic.Item1)
            Dim panel = Find(Of Control)(menu, topic.Item2)
            Assert.True(panel.Visible, topic.Item2)
            Dim hint = Find(Of Control)(menu, "Panel9")
            ' Every button under the topic panel, except those inside Panel9, must open exactly
            ' one new window.
            For Each lesson In Descendants(panel).OfType(Of Button)().Where(Function(b) Not hint.Contains(b))
                Dim before = OpenNow()
                lesson.PerformClick()
                Application.DoEvents()
                Dim windows = Opened(before)
                Assert.True(windows.Count = 1, lesson.Name & " " & lesson.Text)
                windows(0).Close()
            Next
        Next
    End Sub

    Private Shared Function Descendants(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Descendants(c)))
    End Function

    <Fact>
    Public Sub MagnifierStartsTheMagnifier()
        ' The test passes when these three clicks raise no exception.
        Click(menu, "PulseButton1")
        Click(menu, "PulseButton2")
        Click(menu, "GlassButton17")
    End Sub

    <Fact>
    Public Sub SidebarOpensItsWindowsAndBackClosesIt()
        Click(menu, "PulseButton1")
        Click(menu, "PulseButton2")
        Assert.True(Shown("Panel5"))
        For Each side In {("GlassButton20", "CodeSamples"), ("GlassButton21", "Suppl_Material"), ("GlassButton22", "QuestionsMain"), ("GlassButton23", "AboutBox1")}
            Dim before = OpenNow()
            Click(menu, side.Item1)
            Assert.Equal(side.Item2, Assert.Single(Opened(before)).GetType().Name)
        Next
        ' GlassButton16 is the Back button, which hides Panel5.
        Click(menu, "GlassButton16")
        Assert.False(Shown("Panel5"))
    End Sub
End Class
