''' <summary>
''' On load, shows fn_rvalue_reference.rtf, read relative to the current working directory.
''' </summary>
Public Class Form29

    Private Sub Form29_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile("Code Samples/fn_rvalue_reference.rtf")
    End Sub
End Class
