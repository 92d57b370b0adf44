''' <summary>
''' Loads fn_recursion.rtf into RichTextBox1 on load, resolving the path against the current
''' directory.
''' </summary>
Public Class Form16

    Private Sub Form16_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile("Code Samples/fn_recursion.rtf")
    End Sub
End Class
