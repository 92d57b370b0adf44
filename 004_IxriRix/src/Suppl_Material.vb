''' <summary>
''' The material the lessons send the user to: the ASCII table and the formatting options of the CLR.
''' </summary>
Public Class Suppl_Material

    Private Sub Suppl_Material_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The printable codes 32 to 126, in five columns of 19 rows, each code beside its character.
        Dim table As New System.Text.StringBuilder
        For col As Integer = 0 To 4
            table.Append("  Code  Char   ")
        Next
        table.AppendLine()
        For row As Integer = 0 To 18
            For col As Integer = 0 To 4
                Dim code As Integer = 32 + col * 19 + row
                table.Append(code.ToString().PadLeft(6) & "  " & If(code = 32, "space", ChrW(code).ToString()).PadRight(7))
            Next
            table.AppendLine()
        Next
        RichTextBox1.Text = table.ToString()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FormattingOptionsCLR.Show()
    End Sub
End Class
