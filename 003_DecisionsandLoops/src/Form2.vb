''' <summary>
''' The example window of the Decisions and Loops lessons: an example's code picture above its
''' output picture. A new one is opened for each example button, which gives it its pictures.
''' </summary>
Public Class Form2

    Public Sub ShowExample(title As String, code As Image, output As Image)
        Me.Text = title
        PictureBox1.Image = code
        PictureBox2.Image = output
        Me.Show()
    End Sub
End Class
