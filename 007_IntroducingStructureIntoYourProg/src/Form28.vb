''' <summary>
''' Loads fn_const_reference.rtf as rich text into RichTextBox1 when the form loads.
''' </summary>
Public Class Form28

    Private Sub Form28_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile("Code Samples/fn_const_reference.rtf")
    End Sub
End Class
