' When the form loads, it fills each rich text box with a stored RTF document and then makes the
' boxes read-only.
Imports gTitleBarLib
Imports System.Runtime.InteropServices

Public Class CodeSamples
    Private Sub CodeSamples_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The relative paths resolve against the process's current directory, and LoadFile throws
        ' if a file is missing or is not valid RTF, which stops the rest of the load.
        RichTextBox2.LoadFile("Supplementary Material\Leap Year Or Not.rtf")
        RichTextBox3.LoadFile("Supplementary Material\Palindrome.rtf")
        RichTextBox28.LoadFile("Code Samples\Exceptions.rtf")
        RichTextBox4.LoadFile("Supplementary Material\Patterns 1.rtf")
        RichTextBox5.LoadFile("Supplementary Material\Patterns 2.rtf")
        RichTextBox6.LoadFile("Supplementary Material\Patterns 3.rtf")
        RichTextBox7.LoadFile("Supplementary Material\Prime Number.rtf")
        RichTextBox8.LoadFile("Supplementary Material\Series.rtf")
        RichTextBox9.LoadFile("Supplementary Material\Temperature_Converter.rtf")
        RichTextBox30.LoadFile("Code Samples\decltype_templates.rtf")
        RichTextBox29.LoadFile("Code Samples\templates_example1.rtf")

        ' Me.Controls lists only direct children of the form, so boxes nested inside containers
        ' are not reached here.
        For Each rtf As RichTextBox In Me.Controls.OfType(Of RichTextBox)()
            rtf.ReadOnly = True
        Next
    End Sub
End Class
