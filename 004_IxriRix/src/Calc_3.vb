' A narrated lesson form. On load it hides every control except Label1 and GlassButton1 and reads
' an intro aloud in a female voice. Clicking GlassButton1 reveals the hidden controls through
' Animator1 and queues more narration. GlassButton2 hides this form and shows Calc_4. One
' synthesizer field is shared by all handlers and is disposed on leaving or closing.
Imports System.Speech.Synthesis

Public Class Calc_3
    ''' <summary>
    ''' Disposed in both GlassButton2_Click and the FormClosed handler.
    ''' </summary>
    Private synth As New SpeechSynthesizer

    Private Sub Calc_3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Only the form's top-level controls are checked, so children inside containers keep their
        ' own visibility.
        For Each ctl As Control In Me.Controls
            If ctl.Name = "Label1" Then
                ctl.Visible = True
            ElseIf ctl.Name = "GlassButton1" Then
                ctl.Visible = True
            Else
                ctl.Visible = False
            End If
        Next
        synth.SelectVoiceByHints(VoiceGender.Female)
        synth.SpeakAsync("Now we'll look at how to calculate remainders in C++. In C++, we use the modulo operator to calculate remainders. For example, 5 modulo 2 will give 1, since when we divide 5 by 2, we get one as the remainder.")
    End Sub

    Private Sub GlassButton1_Click(sender As Object, e As EventArgs) Handles GlassButton1.Click
        For Each ctl As Control In Me.Controls
            If Not ctl.Visible Then
                ' Only controls that are currently hidden are animated in, and visible ones are
                ' skipped.
                Animator1.Show(ctl)
            End If
        Next
        ' Each SpeakAsync call is queued, so these three passages play in order without blocking
        ' the form.
        synth.SpeakAsync("And now the increment and decrement operators. You already know the C++ shorthands like a += 2 adds 2 to the value of a. Now, if we need to increment or decrement the value of a variable by 1, there's a shorter shorthand - by using the increment and decrement operators. There are two versions of these operators - the prefix and the postfix. Try compiling each of these in Visual Studio:")
        synth.SpeakAsync("In the first case, we use the postfix increment operator. The first case should give the output shown")
        synth.SpeakAsync("In the postfix operator, the increment is done after the variable is used - in our example, a is initially 5, and so the cout statement first prints the value of a (which is 5) and then increments it to 6. Hence, the next time you print the value of a, you get 6.")

    End Sub


    Private Sub GlassButton2_Click(sender As Object, e As EventArgs) Handles GlassButton2.Click
        ' This form is hidden rather than closed before Calc_4 appears.
        Me.Hide()
        Calc_4.Show()
        synth.Dispose()
    End Sub

    Private Sub Calc_3_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        synth.Dispose()
    End Sub
End Class
