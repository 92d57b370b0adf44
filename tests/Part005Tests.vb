' Checks the object-orientation sample launcher. Buttons 1 to 19 each open one window of type Ex_n
' with the expected title, and two of the samples show distinct programs.
Imports Xunit

Public Class Part005Tests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    <Fact>
    Public Sub LauncherButtonsOpenTheirSamples()
        Dim titles = {"Simple Destructor", "Destructors for Dynamically Allocated Objects", "Operator Overloading - 1",
                      "Completely Overloading the > Operator", "Overloading the = Operator", "Overloading the + Operator",
                      "Overloading the ++ and -- Operators", "Overloading the ( ) Operator", "Avoiding Unnecessary Copying",
                      "Rvalue Reference Parameters", "Named Objects as Lvalues", "Defining a Class Template",
                      "Class Template Example", "Templates with Multiple Parameters", "Sorting Strings",
                      "Deriving from a Base Class", "Access Control under Inheritance", "Constructor in a Derived Class",
                      "The Protected Access Specifier"}
        Dim launcher As New OO_CodeSamples.Form1()
        launcher.Show()
        ' Button n must open exactly one window whose type name is Ex_n and whose title is
        ' titles(n - 1). For example, ButtonX3 must open Ex_3 titled "Operator Overloading - 1".
        For n = 1 To 19
            Dim before = OpenNow()
            Click(launcher, "ButtonX" & n)
            Dim sample = Assert.Single(Opened(before))
            Assert.Equal("Ex_" & n, sample.GetType().Name)
            Assert.Equal(titles(n - 1), sample.Text)
            ' Each window bears its button's caption; Ex_2 keeps the plural title it had in 004.
            If n <> 2 Then Assert.Equal(sample.Text, Find(Of Button)(launcher, "ButtonX" & n).Text.Replace("<b>", "").Replace("</b>", ""))
        Next
    End Sub

    <Fact>
    Public Sub SampleWindowShowsItsProgram()
        ' As 004's Destructors opens them: the two samples show different programs.
        Dim dynamic As New OO_CodeSamples.Ex_2
        dynamic.Show()
        ' The two samples are read from different boxes, RichTextBox9 in Ex_2 and RichTextBox1 in
        ' Ex_1.
        Assert.Contains("delete[] m_pMessage;", Find(Of RichTextBox)(dynamic, "RichTextBox9").Text)
        Dim simple As New OO_CodeSamples.Ex_1
        simple.Show()
        Assert.Contains("~CBox()", Find(Of RichTextBox)(simple, "RichTextBox1").Text)
    End Sub
End Class
