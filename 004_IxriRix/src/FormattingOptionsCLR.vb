''' <summary>
''' Opens the Expl1 window when this form's Button1 is clicked.
''' </summary>
Public Class FormattingOptionsCLR


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Expl1.Show()
    End Sub
End Class
