' Shows a lesson screen with only its title label visible at first. The first button animates a
' label and picture into view, starts reading variable-naming rules aloud, and reveals the button
' that moves on to the next form. One synthesizer is shared and disposed on leaving or closing.
Imports System.Speech.Synthesis
Public Class Form4
    Dim synth As New SpeechSynthesizer
    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim lb As Label
        For Each lb In Me.Controls.OfType(Of Label)()
            ' Every label except Label1 starts hidden, so Label2 stays out of sight until
            ' Animator1 shows it.
            If lb.Name <> "Label1" Then
                lb.Visible = False
            End If
        Next
        GlassButton2.Visible = False
        PictureBox1.Visible = False
    End Sub

    Private Sub Form4_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        synth.Dispose()
    End Sub

    Private Sub GlassButton2_Click(sender As Object, e As EventArgs) Handles GlassButton2.Click
        ' Hide does not raise FormClosed, so the synthesizer is disposed here to end speech before
        ' the next form appears.
        synth.Dispose()
        Me.Hide()
        Form5.Show()
    End Sub


    Private Sub GlassButton1_Click_1(sender As Object, e As EventArgs) Handles GlassButton1.Click
        Animator1.Show(Label2)
        Animator1.Show(PictureBox1)
        synth.SelectVoiceByHints(VoiceGender.Female)
        ' SpeakAsync returns at once, so the next button shows while speech continues, and each
        ' further click queues another reading.
        synth.SpeakAsync("Rules for Naming a Variable. 1. A variable name should contain only, alphabets, digits and underscores. 2. It should always start with a character (an aplhabet or underscore). 3. No other special characters, not even blank spaces, should be used in a variable name. Moreover, reserved keywords (words that convey a special meaning to the compiler) shouldn't be used for naming variables. Also, do not forget that, the C++ compiler is case sensitive. The table given below shows a list of reserved keywords used in C++.")
        GlassButton2.Visible = True
    End Sub
End Class
