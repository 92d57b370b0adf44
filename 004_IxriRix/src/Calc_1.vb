' Reads a lesson aloud when the form loads, pauses the speech and opens Calc_2 when the button is
' clicked, and frees the voice when the form closes.
Imports System.Speech
Imports System.Speech.Synthesis
Public Class Calc_1
    ''' <summary>
    ''' One synthesizer is shared by every handler, so pausing or disposing it affects all queued
    ''' prompts.
    ''' </summary>
    Dim synth As New SpeechSynthesizer
    Private Sub Calc_1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        synth.SelectVoiceByHints(VoiceGender.Female)
        ' SpeakAsync returns at once, so the three passages queue and play in order while the form
        ' stays responsive.
        synth.SpeakAsync("Till now you've been learning how to make variables, but not how work with them. You should find this easy. Here are some examples.")
        synth.SpeakAsync("The first adds a and b and then stores the sum in the sum variable. The second assigns 2 to b and then b to a, so all end up getting 2. In the third, the multiplication is done first and then the subtraction is done.We'll discuss the order of precedence of operators a bit later. Here are some more examples.")
        synth.SpeakAsync("The first one adds 1 to the value of num, and then stores the result back in num. The third one is the same as the first one and is called the shorthand notation. For example, num = num - 1 can be written as num -= 1. In the second, b is assigned the value of -2, and a is given the value of the negative of b, that is, 2.")
    End Sub

    Private Sub GlassButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton1.Click
        ' Pause holds the remaining queue rather than cancelling it, and hiding keeps this form
        ' and its synthesizer alive.
        synth.Pause()
        Me.Hide()
        Calc_2.Show()
    End Sub

    Private Sub Calc_1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Hide does not raise FormClosed, so disposal happens only on an actual close.
        synth.Dispose()
    End Sub
End Class
