' Runs a narrated lesson step with one shared speech synthesizer: loading hides the later labels
' and next button and starts narration, the first button passes them to Animator1 with more
' narration, and the second button hides this form, shows Calc_3 and pauses speech.
Imports System.Speech.Synthesis

Public Class Calc_2
    Dim synth As New Speech.Synthesis.SpeechSynthesizer

    Private Sub Calc_2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label2.Visible = False
        Label3.Visible = False
        Label4.Visible = False
        Me.GlassButton2.Visible = False

        synth.SelectVoiceByHints(VoiceGender.Female)
        ' SpeakAsync returns at once, so the form stays responsive while the narration plays.
        synth.SpeakAsync("Look at the program on the right. We input the length and width of the rectangle. Then we calculate the area and then print it.")
    End Sub

    Private Sub GlassButton1_Click(sender As Object, e As EventArgs) Handles GlassButton1.Click
        Me.Animator1.Show(Me.Label2, False, Nothing)
        Me.Animator1.Show(Me.Label3, False, Nothing)
        synth.SpeakAsync("Now we look at the const modifier. When you use the const modifier while declaring a variable, that variable can not change values in the program. We'll demonstrate with an example.")

        Me.Animator1.Show(Me.Label4, False, Nothing)
        Me.Animator1.Show(Me.GlassButton2, False, Nothing)
        ' This prompt is queued behind the one above, so the two play in order.
        synth.SpeakAsync("In the above example, the value of the variable pi cannot be changed anywhere else. If you try to, the compiler will give an error.")
    End Sub

    Private Sub GlassButton2_Click(sender As Object, e As EventArgs) Handles GlassButton2.Click
        Me.Hide()
        My.Forms.Calc_3.Show()
        ' Pause only suspends the voice, leaving queued prompts in place.
        synth.Pause()
    End Sub

    Private Sub Calc_2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        synth.Dispose()
    End Sub
End Class
