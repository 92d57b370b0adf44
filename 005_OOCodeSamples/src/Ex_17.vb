''' <summary>
''' On load, reads Code Samples\ex_17.rtf relative to the working directory; a missing file throws.
''' </summary>
Public Class Ex_17

    Private Sub Ex_17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.LoadFile("Code Samples\ex_17.rtf")
    End Sub
End Class
