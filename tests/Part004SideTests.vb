' Checks the side windows that a user reaches from the main menu and from lessons, plus fixes in
' several lessons: the ASCII table, the format explanation, practice questions, the about box, a
' variables program, the CLR walkthrough reset, mute and narration, enumeration pictures, and the
' copy-constructor sample. Opens wraps a click in before and after snapshots and returns the
' single new window. OnTab shows a lesson and selects a tab by its caption before anything is
' clicked. Dispose runs CloseAll so that windows from one test do not remain for the next.
Imports Xunit

''' <summary>
''' 004's side windows (Suppl_Material, QuestionsMain, AboutBox1, Code_1, Expl1), reached as a user reaches them,
''' and the slips mended in its lessons.
''' </summary>
Public Class Part004SideTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>Clicks the button and returns the one window that opened.</summary>
    Private Shared Function Opens(owner As Control, button As String) As Form
        ' The snapshot is taken before the click; Assert.Single fails when the click opens no
        ' window or several.
        Dim before = OpenNow()
        Click(owner, button)
        Return Assert.Single(Opened(before))
    End Function

    ''' <summary>Shows the lesson with the tab of that caption selected.</summary>
    Private Shared Function OnTab(lesson As Form, caption As String) As TabControl
        lesson.Show()
        Dim tabs = Find(Of TabControl)(lesson, "TabControl1")
        ' Single throws on a missing or repeated caption. DoEvents lets tab-change handlers run
        ' before the caller inspects or clicks anything.
        tabs.SelectedTab = tabs.TabPages.Cast(Of TabPage)().Single(Function(p) p.Text = caption)
        Application.DoEvents()
        Return tabs
    End Function

    <Fact>
    Public Sub PageSliderButtonsOpenTheSideWindows()
        Dim menu As New IxriRix.Form1()
        menu.Show()
        Dim slider = Find(Of DevComponents.DotNetBar.Controls.PageSlider)(menu, "PageSlider1")
        For Each c In {("ButtonX2", "PageSliderPage2", "Suppl_Material", "Supplementary Material"), ("ButtonX3", "PageSliderPage3", "QuestionsMain", "Practice Questions")}
            ' Each button is clicked while its own slider page is selected, as a user would reach
            ' it.
            slider.SelectedPage = Find(Of DevComponents.DotNetBar.Controls.PageSliderPage)(menu, c.Item2)
            Dim window = Opens(menu, c.Item1)
            Assert.Equal("IxriRix." & c.Item3, window.GetType().FullName)
            Assert.Equal(c.Item4, window.Text)
            ' Each side window is closed before the next iteration, so only one is open at a time.
            window.Close()
        Next
    End Sub

    <Fact>
    Public Sub SupplementaryMaterialShowsTheAsciiTableAndOpensTheFormattingOptions()
        Dim material As New IxriRix.Suppl_Material()
        material.Show()
        Dim table = Find(Of RichTextBox)(material, "RichTextBox1")
        Assert.True(table.ReadOnly)
        For Each entry In {"32  space", "48  0", "65  A", "97  a", "126  ~"}
            Assert.Contains(entry, table.Text)
        Next
        ' Range(32, 95) yields the codes 32 through 126, so all 95 must appear with two spaces
        ' after them; for example, 65 needs "65  ". Counting reports how many are found, rather
        ' than failing on the first absent code.
        Assert.Equal(126 - 32 + 1, Enumerable.Range(32, 95).Count(Function(code) table.Text.Contains(code & "  ")))
        ' Button1 is clicked only after the formatting tab is selected, and the window it opens
        ' must carry that tab's title.
        OnTab(material, "Formatting Options in CLR")
        Assert.Equal("Formatting Options in CLR", Opens(material, "Button1").Text)
    End Sub

    <Fact>
    Public Sub FormattingOptionsExplanationDescribesFormatItemsAndSpecifiers()
        Dim options As New IxriRix.FormattingOptionsCLR()
        options.Show()
        Dim explanation = Opens(options, "Button1")
        Assert.Equal("Formatting Options in CLR - Explanation", explanation.Text)
        Dim text = Find(Of RichTextBox)(explanation, "RichTextBox1")
        Assert.True(text.ReadOnly)
        Assert.Contains("{index[,width][:format]}", text.Text)
        ' Each standard numeric format specifier is looked for under its upper-or-lower label.
        For Each specifier In {"C or c", "D or d", "E or e", "F or f", "G or g", "N or n", "P or p", "X or x"}
            Assert.Contains(specifier, text.Text)
        Next
    End Sub

    <Fact>
    Public Sub PracticeQuestionsHaveOneReadOnlyPagePerMenuChapter()
        Dim questions As New IxriRix.QuestionsMain()
        questions.Show()
        Dim tabs = Find(Of TabControl)(questions, "TabControl1")
        ' The captions must match in this exact order, one page per chapter.
        Assert.Equal({"The Basics of C++", "Arrays, Pointers, Strings", "Functions", "Object Orientation"},
                     tabs.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray())
        For Each page As TabPage In tabs.TabPages
            Dim box = page.Controls.OfType(Of RichTextBox)().Single()
            Assert.True(box.ReadOnly)
            ' Each box must start with its page caption followed by " - Practice Questions".
            ' Containing "5. " means the numbering reaches at least five.
            Assert.StartsWith(page.Text & " - Practice Questions", box.Text)
            Assert.Contains("5. ", box.Text)
        Next
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTheProgramsAssemblyInformationAndOkCloses()
        Dim about As New IxriRix.AboutBox1()
        about.Show()
        Assert.Equal("About IxriRix", about.Text)
        Assert.Equal("IxriRix", Find(Of Label)(about, "LabelProductName").Text)
        ' The version label must be four dot-separated numbers after "Version ".
        Assert.Matches("^Version \d+\.\d+\.\d+\.\d+$", Find(Of Label)(about, "LabelVersion").Text)
        Assert.Equal("Northwind Studios", Find(Of Label)(about, "LabelCompanyName").Text)
        Assert.Equal("A narrated C++ tutorial.", Find(Of TextBox)(about, "TextBoxDescription").Text)
        Click(about, "OKButton")
        ' OK must dispose the box, not just hide it.
        Assert.True(about.IsDisposed)
    End Sub

    <Fact>
    Public Sub RevisingTheClrOpensTheVariablesProgramInANewWindow()
        Dim lesson As New IxriRix.CLR_Part2()
        OnTab(lesson, "Working With Variables in CLR")
        Dim program = Opens(lesson, "GlassButton1")
        Assert.Equal("Working With Variables in CLR", program.Text)
        Dim code = Find(Of RichTextBox)(program, "RichTextBox1")
        Assert.True(code.ReadOnly)
        For Each line In {"int total = boys + girls;", "Console::Write(L""Total number of students: "");", "Console::WriteLine(total);", "Console::ReadLine();"}
            Assert.Contains(line, code.Text)
        Next
    End Sub

    <Fact>
    Public Sub ReselectingTheLastClrTabStartsItsWalkthroughAgain()
        Dim lesson As New IxriRix.CLR_Part2()
        Dim tabs = OnTab(lesson, "Formatting Output - Part 3")
        ' GlassButton2 moves the walkthrough on, which hides Panel1. Leaving for tab 0 and
        ' returning must restore the first step, with only Panel1 of the three panels visible.
        Click(lesson, "GlassButton2")
        Assert.False(Find(Of Control)(lesson, "Panel1").Visible)
        tabs.SelectedIndex = 0
        OnTab(lesson, "Formatting Output - Part 3")
        Assert.Equal({True, False, False}, {"Panel1", "Panel2", "Panel3"}.Select(Function(p) Find(Of Control)(lesson, p).Visible).ToArray())
        Assert.Contains("{2:C2}", Find(Of RichTextBox)(lesson, "RichTextBox1").Text)
    End Sub

    <Fact>
    Public Sub MuteStopsTheNarrationAndUnmuteReadsTheTabAgain()
        For Each c In {(CType(New IxriRix.Functions_1(), Form), "Declaring Pointers to Functions", "Say you had to create a pointer"),
                       (New IxriRix.Overloading_1(), "Overloading an Operator", "To overload an operator")}
            OnTab(c.Item1, c.Item2)
            Dim mute = Find(Of CheckBox)(c.Item1, "CheckBox1")
            ' Ticking mute speaks nothing. Unticking speaks exactly one text, and it must start
            ' with the current tab's opening words.
            Assert.Empty(Spoken(Sub() mute.Checked = True))
            Assert.StartsWith(c.Item3, Assert.Single(Spoken(Sub() mute.Checked = False)))
        Next
    End Sub

    <Fact>
    Public Sub BitwiseAndResultIsReadAsFour()
        ' Showing the lesson and selecting the tab may speak several texts; only the last must
        ' begin with the result sentence.
        Dim said = Spoken(Sub() OnTab(New IxriRix.Bitwise_1(), "The Bitwise AND (Part 2)"))
        Assert.StartsWith("Hence, the result is 00000100, which is 4 in 8-bit binary.", said.Last())
    End Sub

    <Fact>
    Public Sub EveryEnumerationSlideHasItsPicture()
        Dim tabs = OnTab(New IxriRix.EnumCLR(), "Specifying Values for Enum Constants")
        For Each page As TabPage In tabs.TabPages
            Assert.Single(page.Controls.OfType(Of PictureBox)())
        Next
    End Sub

    <Fact>
    Public Sub CopyConstructorSampleIsAWholeFunction()
        Dim lesson As New IxriRix.Copy_Constructor()
        OnTab(lesson, "Making a Copy Constructor")
        Dim shown As String = Nothing
        ' The sample appears in a message box; read it and close it once it is up.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim box = OpenNow().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                                   If box Is Nothing Then Return
                                   timer.Stop()
                                   ' The text is read by reflection from a non-public instance
                                   ' field named msgbox_text. If that field is absent, GetField
                                   ' returns Nothing and GetValue throws.
                                   shown = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(box))
                                   box.Close()
                               End Sub
        timer.Start()
        Click(lesson, "ButtonX2")
        ' Splitting on either line-break character and dropping empties makes the first and last
        ' entries the header and the closing brace, whether lines end in CR LF or LF.
        Dim lines = shown.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal("CMessage (const CMessage& msg)", lines.First())
        Assert.Equal("}", lines.Last())
    End Sub
End Class
