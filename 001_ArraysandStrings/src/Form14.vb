''' <summary>
''' Code sample for the "Length of String" tab.
''' </summary>
Public Class Form14

    Private Sub Form14_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Resolved from the working directory, not the executable's folder; missing files throw.
        RichTextBox1.LoadFile("Code Samples\strings_strlen.rtf")
    End Sub
End Class
