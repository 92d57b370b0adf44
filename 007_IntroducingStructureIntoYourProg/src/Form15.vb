''' <summary>
''' On load, shows clr_fn_main_args.rtf in RichTextBox1; if the file is missing, LoadFile throws.
''' </summary>
Public Class Form15

    Private Sub Form15_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile("Code Samples/clr_fn_main_args.rtf")
    End Sub
End Class
