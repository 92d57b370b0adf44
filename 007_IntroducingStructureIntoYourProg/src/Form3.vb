''' <summary>
''' Toggles Panel1 from GlassButton3: the panel is hidden at load, then each click calls Mosaic.Show
''' if it is invisible, otherwise Mosaic.Hide, always passing False and Nothing.
''' </summary>
Public Class Form3

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Panel1.Visible = False
    End Sub

    Private Sub GlassButton3_Click(sender As Object, e As EventArgs) Handles GlassButton3.Click

        If Panel1.Visible = False Then
            Mosaic.Show(Panel1, False, Nothing)
        Else
            Mosaic.Hide(Panel1, False, Nothing)
        End If
    End Sub
End Class
