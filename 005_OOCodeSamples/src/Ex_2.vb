''' <summary>
''' On load, fills the rich text box from a relative RTF path.
''' </summary>
Public Class Ex_2

    Private Sub Ex_2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox9.LoadFile("Code Samples\ex_2.rtf")
    End Sub
End Class
