''' <summary>
''' On load, fills RichTextBox1 with Code Samples/cmd_arg.rtf, resolved against the current working
''' directory.
''' </summary>
Public Class Form10

    Private Sub Form30_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile("Code Samples/cmd_arg.rtf")
    End Sub
End Class
