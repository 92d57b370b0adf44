''' <summary>
''' On load, shows fn_pointer_notation.rtf, found relative to the working directory.
''' </summary>
Public Class Form25

    Private Sub Form25_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile("Code Samples/fn_pointer_notation.rtf")
    End Sub
End Class
