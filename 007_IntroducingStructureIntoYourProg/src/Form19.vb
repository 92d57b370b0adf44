''' <summary>
''' On load, shows fn_return_pointer_fixed.rtf, read relative to the current working directory.
''' </summary>
Public Class Form19

    Private Sub Form19_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile("Code Samples/fn_return_pointer_fixed.rtf")
    End Sub
End Class
