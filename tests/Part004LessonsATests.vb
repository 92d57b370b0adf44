Imports Xunit

''' <summary>
''' The lessons Ch1_1, Ch2_1, Namespaces, CLRInput, ForEachCLR, Functions_2, Functions_4 (tabs) and Calc_4, Calc_7
''' (the last pages of the Calc "Next" chains), each reached as a user of the menu reaches it.
''' </summary>
Public Class Part004LessonsATests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>The menu with the Start button's panel open and then the given button clicked.</summary>
    Private Shared Function MenuWith(panelButton As String) As IxriRix.Form1
        Dim menu As New IxriRix.Form1()
        menu.Show()
        Click(menu, "PulseButton1")
        Click(menu, panelButton)
        Return menu
    End Function

    ''' <summary>Clicks the button and returns the one window that opened.</summary>
    Private Shared Function Opens(owner As Control, button As String) As Form
        Dim before = OpenNow()
        Click(owner, button)
        Return Assert.Single(Opened(before))
    End Function

    ''' <summary>The texts of the labels that can be seen in the control (in nested panels too).</summary>
    Private Shared Function Seen(owner As Control) As List(Of String)
        Return owner.Controls.Cast(Of Control)().Where(Function(c) c.Visible).
            SelectMany(Function(c) If(TypeOf c Is Label, New List(Of String) From {c.Text}, Seen(c))).ToList()
    End Function

    <Theory>
    <InlineData("GlassButton1", "GlassButton2", "Ch1_1", "Introduction to Visual Studio")>
    <InlineData("GlassButton1", "GlassButton5", "Ch2_1", "Writing a CLR Console App")>
    <InlineData("GlassButton1", "GlassButton11", "Namespaces", "Namespaces")>
    <InlineData("GlassButton1", "GlassButton18", "CLRInput", "Input in the CLR")>
    <InlineData("GlassButton1", "GlassButton13", "ForEachCLR", "The For Each Loop in CLR")>
    <InlineData("GlassButton46", "GlassButton53", "Functions_2", "Default Arguments")>
    <InlineData("GlassButton46", "GlassButton55", "Functions_4", "Function Templates")>
    Public Sub MenuButtonOpensTheLessonAndEachTabReadsItsText(header As String, button As String, lesson As String, title As String)
        Dim window = Opens(MenuWith(header), button)
        Assert.Equal("IxriRix." & lesson, window.GetType().FullName)
        Dim bar = window.Controls.OfType(Of gTitleBarLib.gTitleBar)().SingleOrDefault()
        Assert.Equal(title, If(bar Is Nothing, window.Text, bar.TitleText))
        Dim tabs = Find(Of TabControl)(window, "TabControl1")
        Assert.InRange(tabs.TabCount, 2, 4)
        ' Last to first, so that every selection is a change: each tab shows a heading and its lesson
        ' text, speaks that text, and has no button.
        For i = tabs.TabCount - 1 To 0 Step -1
            Dim page = tabs.TabPages(i)
            Dim index = i
            Dim said = Assert.Single(Spoken(Sub() tabs.SelectedIndex = index))
            Assert.Contains(said, Seen(page))
            Assert.True(said.Length > 200 AndAlso Seen(page).Count >= 2, page.Text)
            Assert.Empty(page.Controls.OfType(Of Button)())
        Next
        If bar IsNot Nothing Then
            ' Mute stops the speech and keeps tab changes silent; unticking reads the current tab again.
            Dim mute = Find(Of CheckBox)(window, "CheckBox1")
            Assert.Empty(Spoken(Sub() mute.Checked = True))
            Assert.Empty(Spoken(Sub() tabs.SelectedIndex = 1))
            Assert.Contains(Assert.Single(Spoken(Sub() mute.Checked = False)), Seen(tabs.TabPages(1)))
        End If
    End Sub

    <Theory>
    <InlineData("GlassButton7", "GlassButton1 GlassButton1 GlassButton2 GlassButton1 GlassButton2", "Calc_4", "Calculations in C++", "GlassButton1 GlassButton2")>
    <InlineData("GlassButton8", "GlassButton1", "Calc_7", "Calculating in C++", "GlassButton1 GlassButton2 GlassButton3 GlassButton4")>
    Public Sub CalcChainEndsOnItsLastPage(menuButton As String, path As String, lesson As String, title As String, pages As String)
        ' From the lesson the menu opens, through every Next of the chain.
        Dim page = Opens(MenuWith("GlassButton1"), menuButton)
        Dim said As List(Of String) = Nothing
        For Each name In path.Split(" "c)
            Dim before = OpenNow()
            said = Spoken(Sub() Click(page, name))
            Dim fresh = Opened(before)
            If fresh.Count = 1 Then page = fresh(0)
        Next
        Assert.Equal("IxriRix." & lesson, page.GetType().FullName)
        Assert.Equal(title, page.Text)
        Assert.Contains(Assert.Single(said), Seen(page))
        ' Each Next shows more of the lesson and reads the text it shows; the last button closes the window.
        Dim buttons = pages.Split(" "c)
        For Each name In buttons.Take(buttons.Length - 1)
            Dim shown = Seen(page)
            Dim text = Assert.Single(Spoken(Sub() Click(page, name)))
            Assert.Contains(text, Seen(page))
            Assert.DoesNotContain(text, shown)
        Next
        Click(page, buttons.Last())
        Assert.DoesNotContain(page, OpenNow())
    End Sub
End Class
