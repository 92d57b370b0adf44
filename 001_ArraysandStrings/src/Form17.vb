''' <summary>
''' Code sample for the "Comparing Strings" tab.
''' </summary>
Public Class Form17

    Private Sub Form17_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Resolved from the working directory, not the executable's folder; missing files throw.
        RichTextBox1.LoadFile("Code Samples\strings_strcmp.rtf")
    End Sub
End Class
