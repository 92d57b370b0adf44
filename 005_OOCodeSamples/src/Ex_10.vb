''' <summary>
''' On load, reads Code Samples\ex_10.rtf relative to the working directory; a missing file throws.
''' </summary>
Public Class Ex_10

    Private Sub Ex_10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile("Code Samples\ex_10.rtf")
    End Sub
End Class
