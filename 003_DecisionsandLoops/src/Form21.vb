''' <summary>
''' The Loops lesson (the menu's "Loop"), laid out like Form1; its examples open in the same
''' example window as Form1's.
''' </summary>
Public Class Form21

    Private Sub Example_Click(sender As Object, e As EventArgs) Handles GlassButton1.Click, GlassButton2.Click, GlassButton3.Click, GlassButton4.Click
        Dim f As New Form2
        If sender Is GlassButton1 Then
            f.ShowExample("Example - While Loop", My.Resources.Resources.while_factorial_1, My.Resources.Resources.while_factorial_ouput_1)
        ElseIf sender Is GlassButton2 Then
            f.ShowExample("Example - Do-While Loop", My.Resources.Resources.do_while_restart_1, My.Resources.Resources.do_while_restart_output_1)
        ElseIf sender Is GlassButton3 Then
            f.ShowExample("Example - For Loop", My.Resources.Resources.for_nsum_1, My.Resources.Resources.for_nsum_output)
        ElseIf sender Is GlassButton4 Then
            f.ShowExample("Example - Nested Loops", My.Resources.Resources.nested_loops_tables_1, My.Resources.Resources.nested_loops_tables_output_1)
        End If
    End Sub
End Class
