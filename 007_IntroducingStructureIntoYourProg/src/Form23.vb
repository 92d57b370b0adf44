''' <summary>
''' On load, reads fn_pass_array.rtf as RTF; if the file holds plain text instead, LoadFile throws.
''' </summary>
Public Class Form23

    Private Sub Form23_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile("Code Samples/fn_pass_array.rtf")
    End Sub
End Class
