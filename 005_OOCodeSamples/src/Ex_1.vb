''' <summary>
''' On load, reads Code Samples\ex_1.rtf relative to the working directory; a missing file throws.
''' </summary>
Public Class Ex_1

    Private Sub Ex_1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile("Code Samples\ex_1.rtf")
    End Sub
End Class
