''' <summary>
''' Code sample for the "Copying Strings" tab.
''' </summary>
Public Class Form16

    Private Sub Form16_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Resolved from the working directory, not the executable's folder; missing files throw.
        RichTextBox1.LoadFile("Code Samples\strings_strcpy.rtf")
    End Sub
End Class
