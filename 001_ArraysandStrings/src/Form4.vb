''' <summary>
''' Code sample for the "Initializing Arrays" tab.
''' </summary>
Public Class Form4

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Resolved from the working directory, not the executable's folder; missing files throw.
        RichTextBox1.LoadFile("Code Samples\arrays_initializing.rtf")
    End Sub
End Class
