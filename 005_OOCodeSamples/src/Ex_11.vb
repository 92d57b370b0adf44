''' <summary>
''' On load, reads Code Samples\ex_11.rtf relative to the working directory; a missing file throws.
''' </summary>
Public Class Ex_11

    Private Sub Ex_11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile("Code Samples\ex_11.rtf")
    End Sub
End Class
