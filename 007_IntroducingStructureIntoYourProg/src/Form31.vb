''' <summary>
''' On load, fills RichTextBox1 with Code Samples/var_args.rtf, resolved against the current working
''' directory.
''' </summary>
Public Class Form31

    Private Sub Form31_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile("Code Samples/var_args.rtf")
    End Sub
End Class
