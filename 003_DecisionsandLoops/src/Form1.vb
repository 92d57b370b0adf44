' Shows a lesson form about decisions and loops, where three buttons toggle hidden note panels
' through Mosaic and ten example buttons each open a Form2 window. Each example window gets a
' title and up to two resource pictures. Load must hide the panels first, because each toggle
' handler picks Show or Hide from the panel's current Visible flag.
Imports System.Speech.Synthesis
Partial Public Class Form1
    ''' <summary>
    ''' Created with the form, so every lesson page shares one synthesizer.
    ''' </summary>
    Dim synth As New SpeechSynthesizer()

    ''' <summary>
    ''' Designer controls exist only after InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Since all three panels begin with Visible False, the first click on GlassButton1,
    ''' GlassButton2 or GlassButton8 always takes the Show branch.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The notes start hidden; their buttons reveal them with the mosaic.
        Panel1.Visible = False
        Panel2.Visible = False
        Panel3.Visible = False
    End Sub

    Private Sub GlassButton1_Click(sender As Object, e As EventArgs) Handles GlassButton1.Click
        ' The branch reads Panel1.Visible at click time, and the two extra Mosaic arguments are
        ' the same False and Nothing in every call in this form.
        If Panel1.Visible = False Then
            Mosaic.Show(Panel1, False, Nothing)
        Else
            Mosaic.Hide(Panel1, False, Nothing)
        End If
    End Sub

    Private Sub GlassButton2_Click(sender As Object, e As EventArgs) Handles GlassButton2.Click
        If Panel2.Visible = False Then
            Mosaic.Show(Panel2, False, Nothing)
        Else
            Mosaic.Hide(Panel2, False, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' GlassButton8, not GlassButton3, is the toggle for Panel3, because GlassButton3 is taken by
    ''' the first example.
    ''' </summary>
    Private Sub GlassButton8_Click(sender As Object, e As EventArgs) Handles GlassButton8.Click
        If Panel3.Visible = False Then
            Mosaic.Show(Panel3, False, Nothing)
        Else
            Mosaic.Hide(Panel3, False, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Every example button opens a new example window with that example's code and output pictures.
    ''' </summary>
    Private Sub Example_Click(sender As Object, e As EventArgs) Handles GlassButton3.Click, GlassButton4.Click, GlassButton5.Click, GlassButton6.Click, GlassButton9.Click, GlassButton7.Click, GlassButton10.Click, GlassButton11.Click, GlassButton12.Click, GlassButton13.Click
        ' Each click builds a fresh Form2, and the handler keeps no reference to it once it
        ' returns.
        Dim f As New Form2
        ' Sender is matched by reference, so exactly one branch runs; each of the ten buttons in
        ' the Handles list has its own branch, so no click falls through unhandled.
        If sender Is GlassButton3 Then
            f.ShowExample("Example - IF Statement", My.Resources.Resources.if_greater_of_2_numbers, My.Resources.Resources.if_output11)
        ElseIf sender Is GlassButton4 Then
            f.ShowExample("Example - Nested IF", My.Resources.Resources.nestedif_rating_01, My.Resources.Resources.nestedif_output_01)
        ElseIf sender Is GlassButton5 Then
            f.ShowExample("Example - If-Else", My.Resources.Resources.if_else_odd_even, My.Resources.Resources.if_else_output_01)
        ElseIf sender Is GlassButton6 Then
            f.ShowExample("Example - Nested If-Else", My.Resources.Resources.nested_if_else_divisibilty, My.Resources.Resources.nested_if_else_output_01)
        ElseIf sender Is GlassButton9 Then
            f.ShowExample("Example - If-Else If", My.Resources.Resources.if_else_if, My.Resources.Resources.if_else_if_output_01)
        ElseIf sender Is GlassButton7 Then
            f.ShowExample("Example - Logical Operators", My.Resources.Resources.logical_operators_1, My.Resources.Resources.logical_operators_output_01)
        ElseIf sender Is GlassButton10 Then
            f.ShowExample("Example - Conditional Operator", My.Resources.Resources.cake_operator, My.Resources.Resources.cake_output)
        ElseIf sender Is GlassButton11 Then
            ' Both Switch examples share one heading, told apart only by the number in the title.
            f.ShowExample("Example 1 - Switch Statement", My.Resources.Resources.switch_calc1, My.Resources.Resources.switch_ouput_1)
        ElseIf sender Is GlassButton12 Then
            f.ShowExample("Example 2 - Switch Statement", My.Resources.Resources.switch_vowel_1, My.Resources.Resources.switch_vowel_output_1)
        ElseIf sender Is GlassButton13 Then
            ' A single illustration: it has no separate output picture.
            f.ShowExample("Break and Continue", My.Resources.Resources.break_continue_show11, Nothing)
        End If
    End Sub
End Class
