' Event handlers for this form's topic buttons, search box and panels. Most buttons open a topic
' window by calling Show on a form, either a named one or a fresh instance built with New. The
' search box uses a gray "Search..." placeholder: clicking the box clears it, typing turns the
' text black, and clicking any of four panels puts the placeholder back. Button2 matches the box
' text against a fixed list of topic titles and opens the matching window; text matching no title
' does nothing.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "OODP"

#Region "Copy Constructors"
    ''' <summary>
    ''' Opens the copy-constructor topic; like most buttons here, it only calls Show and passes no
    ''' state to the opened window.
    ''' </summary>
    Private Sub ButtonX8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX8.Click
        Copy_Constructor.Show()
    End Sub
#End Region

#Region "Overloading"

    Private Sub ButtonX10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX10.Click
        Overloading_1.Show()
    End Sub
#End Region


#End Region

#Region "FunctionDefinition2"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hides Panel9 through Animator1; Panel9's own click handler further down also resets the
        ' search box to its placeholder.
        Animator1.Hide(Panel9, False)

    End Sub

    Private Sub ButtonX11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX11.Click
        Overload_2.Show()
    End Sub

    Private Sub ButtonX12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX12.Click
        Overload_3.Show()
    End Sub

    Private Sub ButtonX13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX13.Click
        ' A new instance is built on every click, so each click opens a further window instead of
        ' reusing one.
        Dim oops As New OO_CodeSamples.Form1
        oops.Show()
    End Sub

    Private Sub ButtonX14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX14.Click
        Class_Templates.Show()
    End Sub

    Private Sub ButtonX15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX15.Click
        Using_Classes.Show()
    End Sub

    Private Sub ButtonX16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX16.Click
        Multifile_1.Show()
    End Sub

    Private Sub ButtonX17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX17.Click
        Multifile_2.Show()
    End Sub
#End Region

#Region "TextBox"


    Private Sub TextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        ' Clearing happens only while the placeholder is showing, so clicking back into the box
        ' after typing keeps the user's text. Text the user typed that is exactly "Search..." is
        ' also cleared.
        If TextBox1.Text = "Search..." Then
            TextBox1.ForeColor = Color.Black
            TextBox1.Clear()
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Setting the placeholder from the panel handlers also raises TextChanged; this check
        ' leaves the text gray in that case, while any other text, including the empty text left
        ' by Clear, turns black.
        If TextBox1.Text <> "Search..." Then
            TextBox1.ForeColor = Color.Black
        End If

    End Sub

    ''' <summary>
    ''' Panel1, Panel5, Panel9 and Panel8 each restore the placeholder and discard any typed search
    ''' text. The color is set first, so the TextChanged raised by the assignment finds "Search..."
    ''' and keeps it gray.
    ''' </summary>
    Private Sub Panel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.Click
        TextBox1.ForeColor = Color.Gray
        TextBox1.Text = "Search..."
    End Sub


    Private Sub Panel5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel5.Click
        TextBox1.ForeColor = Color.Gray
        TextBox1.Text = "Search..."
    End Sub

    Private Sub Panel9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel9.Click
        TextBox1.ForeColor = Color.Gray
        TextBox1.Text = "Search..."
    End Sub

    Private Sub Panel8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel8.Click
        TextBox1.ForeColor = Color.Gray
        TextBox1.Text = "Search..."
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Only whole-text matches open a window; there is no trimming or partial matching, so
        ' "Arrays " with a trailing space or "Array" opens nothing. Several titles are aliases:
        ' "Visual Studio" and "Introduction to Visual Studio" both open Ch1_1. Similar titles can
        ' differ, though: "Arrays" opens Arrays_1 while "Introduction to Arrays" builds a new
        ' Arrays_and_Strings.Form1.
        Select Case TextBox1.Text
            Case "Introduction to Visual Studio"
                Ch1_1.Show()
            Case "Getting Started with Variables"
                ' Titles that build a form with New open a separate window on each search, unlike
                ' the named forms shown elsewhere in this list.
                Dim ch2 As New Variables_Constants.Form1
                ch2.Show()
            Case "The Bitwise Operators"
                Bitwise_1.Show()
            Case "Visual Studio"
                Ch1_1.Show()
            Case "Variables"
                Dim ch2 As New Variables_Constants.Form1
                ch2.Show()
            Case "Bitwise Operators"
                Bitwise_1.Show()
            Case "Scope of Variables"
                Scope_1.Show()
            Case "Namespaces"

                Namespaces.Show()
            Case "Arrays"
                Arrays_1.Show()
            Case "Getting Started with Arrays"
                Arrays_1.Show()
            Case "Introduction to Arrays"
                Dim ch4 As New Arrays_and_Strings.Form1
                ch4.Show()
            Case "Character Arrays"
                Dim charArrays As New Arrays_and_Strings.Form6
                charArrays.Show()
            Case "References"
                Dim references As New Arrays_and_Strings.Form12
                references.Show()
            Case "Native C++ String Functions"
                Dim stringFunctions As New Arrays_and_Strings.Form13
                stringFunctions.Show()
            Case "Array of Pointers"
                Pointers_2.Show()
            Case "Pointers"
                Pointers_1.Show()
            Case "Introduction to Pointers"
                Pointers_1.Show()
            Case "Getting Started with Pointers"
                Pointers_1.Show()

            Case "Functions"
                ' The three function titles share this form; "Function Overloading" below uses
                ' Form12 from the same namespace instead.
                Dim func As New Introducing_Structure_Into_Your_Programs.Form1
                func.Show()

            Case "Introduction to Functions"
                Dim func As New Introducing_Structure_Into_Your_Programs.Form1
                func.Show()

            Case "Getting Started with Functions"
                Dim func As New Introducing_Structure_Into_Your_Programs.Form1
                func.Show()

            Case "Exceptions"
                Functions_3.Show()
            Case "Exception Handling"
                Functions_3.Show()
            Case "Function Templates"
                Functions_4.Show()
            Case "Templates for Functions"
                Functions_4.Show()
            Case "Pointers to Functions"
                Functions_1.Show()
            Case "Generic Functions"
                Functions_5.Show()
            Case "Function Overloading"
                Dim Func As New Introducing_Structure_Into_Your_Programs.Form12
                Func.Show()
            Case "Avoiding Unnecessary Copying"
                Object_Copying_Prob.Show()


        End Select
    End Sub
#End Region


    ''' <summary>
    ''' The remaining buttons open the multifile, strings and inheritance topics.
    ''' </summary>
    Private Sub ButtonX18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX18.Click
        Multifile_3.Show()
    End Sub

    ''' <summary>
    ''' ButtonX20 opens Strings_2 while ButtonX19 below opens Strings_1, so the button numbers do
    ''' not follow the topic order.
    ''' </summary>
    Private Sub ButtonX20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX20.Click
        Strings_2.Show()
    End Sub

    Private Sub ButtonX19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX19.Click
        Strings_1.Show()
    End Sub

    Private Sub ButtonX21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX21.Click
        Strings_3.Show()

    End Sub

    Private Sub ButtonX22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX22.Click
        Strings_4.Show()
    End Sub

    Private Sub ButtonX23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX23.Click
        Inheritance_1.Show()
    End Sub

    Private Sub ButtonX24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX24.Click
        Inheritance_2.Show()
    End Sub

End Class
