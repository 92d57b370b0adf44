''' <summary>
''' Shows fn_pass_by_value.rtf from Code Samples, with the path resolved against the current
''' directory.
''' </summary>
Public Class Form22

    Private Sub Form22_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile("Code Samples/fn_pass_by_value.rtf")
    End Sub
End Class
