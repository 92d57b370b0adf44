''' <summary>
''' On load, RichTextBox1 shows fn_overload_max.rtf, which must be valid RTF for LoadFile to read
''' it.
''' </summary>
Public Class Form17

    Private Sub Form17_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile("Code Samples/fn_overload_max.rtf")
    End Sub
End Class
