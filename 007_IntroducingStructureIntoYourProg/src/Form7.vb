''' <summary>
''' On load, fills RichTextBox1 with Code Samples/fn_prototype.rtf, resolved against the working
''' directory.
''' </summary>
Public Class Form7

    Private Sub Form7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile("Code Samples/fn_prototype.rtf")
    End Sub
End Class
