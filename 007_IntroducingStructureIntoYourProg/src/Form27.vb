''' <summary>
''' On load, shows fn_reference_arg.rtf from the Code Samples folder under the working directory.
''' </summary>
Public Class Form27

    Private Sub Form27_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile("Code Samples/fn_reference_arg.rtf")
    End Sub
End Class
