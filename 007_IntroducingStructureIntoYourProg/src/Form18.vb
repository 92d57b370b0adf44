''' <summary>
''' Loads fn_return_pointer.rtf from Code Samples on load, with the path resolved against the
''' working directory.
''' </summary>
Public Class Form18

    Private Sub Form18_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile("Code Samples/fn_return_pointer.rtf")
    End Sub
End Class
