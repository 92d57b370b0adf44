' Shows the Decisions_and_Loops lesson window and checks its fifteen tab titles in order and its
' heading text.
Imports Xunit

Public Class DecisionsTests
    Implements IDisposable

    Private ReadOnly lesson As New Decisions_and_Loops.Form1()

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    <Fact>
    Public Sub OpensWithItsFifteenTabsAndTheirTexts()
        lesson.Show()
        Dim tabs = Find(Of TabControl)(lesson, "TabControl1")
        Assert.Equal({"Welcome!", "Introduction", "Relational Operators", "IF Statement", "Nested IF", "If-Else",
                      "Nested If-Else", "If-Else If", "Logical Operators", "Logical Operators (con.)",
                      "Conditional Operator", "Switch Statement", "Jump Statements", "Jump Statements (con.)", "Note"},
                     tabs.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray())
        Assert.Equal("Decision Statements in C++", Find(Of Label)(lesson, "Label1").Text)
        ' The texts kept in the form's resources are loaded, one per label.
        For Each name In {"Label6", "Label9", "Label12", "Label14", "Label16", "Label18", "Label20", "Label24",
                          "Label27", "Label33", "Label39", "Label40", "Label43", "Label49", "Label51", "Label7", "Label54"}
            ' Find fails the test unless exactly one control has the name, so each label must
            ' exist once and hold non-empty text.
            Assert.NotEmpty(Find(Of Label)(lesson, name).Text)
        Next
        ' Label16 must hold the syntax of the if statement, not just any text.
        Assert.StartsWith("if (condition)", Find(Of Label)(lesson, "Label16").Text)
    End Sub
End Class
