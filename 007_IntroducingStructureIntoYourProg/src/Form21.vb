''' <summary>
''' On load, fills RichTextBox1 with the rich-text file Code Samples/fn_static_local.rtf.
''' </summary>
Public Class Form21

    Private Sub Form21_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile("Code Samples/fn_static_local.rtf")
    End Sub
End Class
