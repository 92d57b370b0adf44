''' <summary>
''' Code sample for the "Declaring Arrays" tab.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Resolved from the working directory, not the executable's folder; missing files throw.
        RichTextBox1.LoadFile("Code Samples\arrays_declaring.rtf")
    End Sub
End Class
