''' <summary>
''' Code sample for the "Initialization" tab.
''' </summary>
Public Class Form10

    Private Sub Form10_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Resolved from the working directory, not the executable's folder; missing files throw.
        RichTextBox1.LoadFile("Code Samples\arrays_multidim_init.rtf")
    End Sub
End Class
