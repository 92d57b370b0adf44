Imports System.Speech.Synthesis

''' <summary>
''' Last page of "More About Variables" (opened by Calc_3's Next): operator precedence, then the
''' comma operator. Nothing follows it, so its last button closes the window.
''' </summary>
Public Class Calc_4
    Private synth As New SpeechSynthesizer

    Private Sub Calc_4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        synth.SelectVoiceByHints(VoiceGender.Female)
        synth.SpeakAsync(Label2.Text)
    End Sub

    Private Sub GlassButton1_Click(sender As Object, e As EventArgs) Handles GlassButton1.Click
        ' The comma operator's labels and the Close button start hidden (designer) and slide in here.
        For Each ctl As Control In Me.Controls
            If Not ctl.Visible Then
                Animator1.Show(ctl)
            End If
        Next
        ' SpeakAsync queues this behind any speech still playing.
        synth.SpeakAsync(Label5.Text)
    End Sub

    Private Sub GlassButton2_Click(sender As Object, e As EventArgs) Handles GlassButton2.Click
        synth.Dispose()
        Me.Close()
    End Sub

    Private Sub Calc_4_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        synth.Dispose()
    End Sub
End Class
