''' <summary>
''' On load, reads Code Samples\ex_4.rtf relative to the working directory; a missing file throws.
''' </summary>
Public Class Ex_4

    Private Sub Ex_4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile("Code Samples\ex_4.rtf")
    End Sub
End Class
