''' <summary>
''' On load, reads Code Samples\ex_3.rtf relative to the working directory; a missing file throws.
''' </summary>
Public Class Ex_3

    Private Sub Ex_3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile("Code Samples\ex_3.rtf")
    End Sub
End Class
