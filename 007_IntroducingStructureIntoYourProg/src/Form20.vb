''' <summary>
''' Loads fn_return_reference.rtf into RichTextBox1 when the form loads; if the file is missing,
''' LoadFile throws.
''' </summary>
Public Class Form20

    Private Sub Form20_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile("Code Samples/fn_return_reference.rtf")
    End Sub
End Class
