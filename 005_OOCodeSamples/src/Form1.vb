''' <summary>
''' Acts as a menu of example windows: each of its nineteen Click handlers opens one form, mapping
''' ButtonX1 through ButtonX19 to Ex_1 through Ex_19 by number. The handlers share no state and can
''' fire in any order.
''' </summary>
Public Class Form1

    Private Sub ButtonX1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX1.Click
        ' Ex_1 is the Visual Basic default instance of that form class, so repeated clicks reuse
        ' one window, and a window the user has closed is recreated on the next click.
        Ex_1.Show()
    End Sub

    Private Sub ButtonX2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX2.Click
        Ex_2.Show()
    End Sub

    Private Sub ButtonX3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX3.Click
        Ex_3.Show()
    End Sub

    Private Sub ButtonX4_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX4.Click
        Ex_4.Show()
    End Sub

    Private Sub ButtonX5_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX5.Click
        Ex_5.Show()
    End Sub

    Private Sub ButtonX6_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX6.Click
        Ex_6.Show()
    End Sub

    Private Sub ButtonX7_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX7.Click
        Ex_7.Show()
    End Sub

    Private Sub ButtonX8_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX8.Click
        Ex_8.Show()
    End Sub

    Private Sub ButtonX9_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX9.Click
        Ex_9.Show()
    End Sub

    Private Sub ButtonX10_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX10.Click
        ' Show returns at once without waiting for Ex_10 to close, so several example windows can
        ' be open together with this menu.
        Ex_10.Show()
    End Sub

    Private Sub ButtonX11_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX11.Click
        Ex_11.Show()
    End Sub

    Private Sub ButtonX12_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX12.Click
        Ex_12.Show()
    End Sub

    Private Sub ButtonX13_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX13.Click
        Ex_13.Show()
    End Sub

    Private Sub ButtonX14_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX14.Click
        Ex_14.Show()
    End Sub

    Private Sub ButtonX15_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX15.Click
        Ex_15.Show()
    End Sub

    Private Sub ButtonX16_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX16.Click
        Ex_16.Show()
    End Sub

    Private Sub ButtonX17_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX17.Click
        Ex_17.Show()
    End Sub

    Private Sub ButtonX18_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX18.Click
        Ex_18.Show()
    End Sub

    Private Sub ButtonX19_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX19.Click
        ' The Handles clause, not the method name, ties this method to ButtonX19's Click event, so
        ' renaming the button field means updating this clause.
        Ex_19.Show()
    End Sub

End Class
