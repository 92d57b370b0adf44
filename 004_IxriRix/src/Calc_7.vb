Imports System.Speech.Synthesis

''' <summary>
''' Follows Calc_6 in "More With Datatypes": explicit type conversion, old-style casts, typeid and
''' auto, one page (panel) each, stepped through with Next. Nothing follows it, so the last page's
''' button closes the window.
''' </summary>
Public Class Calc_7
    Dim synth As SpeechSynthesizer = New SpeechSynthesizer()

    Private Sub Calc_7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        synth.SelectVoiceByHints(VoiceGender.Female)
        synth.SpeakAsync(Label2.Text)
    End Sub

    Private Sub GlassButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton1.Click
        ShowPage(Panel1, Panel2, Label5.Text)
    End Sub

    Private Sub GlassButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton2.Click
        ShowPage(Panel2, Panel3, Label8.Text)
    End Sub

    Private Sub GlassButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton3.Click
        ShowPage(Panel3, Panel4, Label11.Text)
    End Sub

    Private Sub GlassButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton4.Click
        synth.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Swaps one page for the next and reads the new page, cutting off the previous page's speech
    ''' (a disposed synthesizer cannot be reused, hence the new instance).
    ''' </summary>
    Private Sub ShowPage(ByVal current As Panel, ByVal following As Panel, ByVal topic As String)
        current.Visible = False
        following.Visible = True
        synth.Dispose()
        synth = New SpeechSynthesizer()
        synth.SelectVoiceByHints(VoiceGender.Female)
        synth.SpeakAsync(topic)
    End Sub

    Private Sub Calc_7_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        synth.Dispose()
    End Sub
End Class
