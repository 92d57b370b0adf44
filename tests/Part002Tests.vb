' Walks the Variables_Constants page chain, where each page's GlassButton1 reveals and narrates
' its text and GlassButton2 hides the page and opens the next one. NextPage takes the list of open
' windows, clicks, and then requires the old page to be hidden and exactly one new window to have
' opened.
Imports Xunit

Public Class Part002Tests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>Clicks the page's "Next" (GlassButton2) and returns the one window it opened.</summary>
    Private Function NextPage(page As Form) As Form
        Dim before = OpenNow()
        Click(page, "GlassButton2")
        Assert.False(page.Visible)
        Return Assert.Single(Opened(before))
    End Function

    <Fact>
    Public Sub NextWalksTheChainAndEachPageNarratesItsText()
        Dim page As Form = New Variables_Constants.Form1()
        page.Show()
        ' Three pages are visited, and the move onward is skipped on the last one, so the loop
        ' ends holding the third page, which must be Form5.
        For Each expected In {"What is a Variable?", "Rules for Naming a Variable", "Initializing Variables"}
            ' Every page in the chain shares this title and starts with Label2 hidden until
            ' GlassButton1 is clicked.
            Assert.Equal("Getting Started with Variables", page.Text)
            Assert.False(Find(Of Label)(page, "Label2").Visible)
            Dim speech = Spoken(Sub() Click(page, "GlassButton1"))
            Assert.Equal(expected, Find(Of Label)(page, "Label1").Text)
            Assert.StartsWith(expected, Assert.Single(speech))
            Assert.True(Find(Of Label)(page, "Label2").Visible)
            Assert.NotEmpty(Find(Of Label)(page, "Label2").Text)
            If expected <> "Initializing Variables" Then page = NextPage(page)
        Next
        Assert.IsType(Of Variables_Constants.Form5)(page)
        Assert.Contains("cin >> age;", Find(Of Label)(page, "Label2").Text)
        ' The chain ends here: the last page has no onward button.
        Assert.Empty(page.Controls.Find("GlassButton2", True))
    End Sub

    <Fact>
    Public Sub EveryTripGetsAFreshRulesPage()
        ' Form4 disposes its synthesizer when left, so a second trip must not reuse it.
        Dim first As New Variables_Constants.Form1()
        first.Show()
        Click(first, "GlassButton1")
        Dim rules = NextPage(first)
        Click(rules, "GlassButton1")
        NextPage(rules)
        Dim again As New Variables_Constants.Form1()
        again.Show()
        Click(again, "GlassButton1")
        Dim rules2 = NextPage(again)
        Assert.IsType(Of Variables_Constants.Form4)(rules2)
        ' A different instance shows that the second trip built a new Form4 instead of showing the
        ' first one again.
        Assert.NotSame(rules, rules2)
    End Sub
End Class
