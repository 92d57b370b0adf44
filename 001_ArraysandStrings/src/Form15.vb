''' <summary>
''' Code sample for the "Joining Strings" tab.
''' </summary>
Public Class Form15

    Private Sub Form15_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Resolved from the working directory, not the executable's folder; missing files throw.
        RichTextBox1.LoadFile("Code Samples\strings_strcat.rtf")
    End Sub
End Class
