' Speaks a short lesson on variable scope aloud: the caption of the selected tab picks a fixed
' sentence, which one shared speech synthesizer speaks asynchronously. The synthesizer is set up
' on load, replaced for each recognised tab, and cancelled and disposed on close.
Imports System.Speech.Synthesis

Public Class Scope_1

    ''' <summary>
    ''' Replaced rather than reused for each recognised tab, so any older reference points to a
    ''' disposed instance.
    ''' </summary>
    Dim synth As New SpeechSynthesizer()

    Private Sub Scope_1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        synth.SelectVoiceByHints(VoiceGender.Female)
    End Sub

    Private Sub Scope_1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Cancel queued asynchronous speech before disposing, so narration does not outlive the
        ' form.
        synth.SpeakAsyncCancelAll()
        synth.Dispose()
    End Sub

    Private Sub TabControl1_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected

        ' Matching is by exact caption text; any other caption leaves the current synthesizer
        ' speaking.
        If TabControl1.SelectedTab.Text = "Introduction" Then
            synth.Dispose()
            synth = New SpeechSynthesizer()
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("If a variable is declared inside a block of code then that variable can only be used in that block. This is called scope of the variable.")
        ElseIf TabControl1.SelectedTab.Text = "Global Variables" Then
            synth.Dispose()
            synth = New SpeechSynthesizer()
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("When you want a variable to be accessible to all the functions in a program, you can make it global by giving it a global scope. To do this, you simply declare it before all the functions but after the using declarations.")
        ElseIf TabControl1.SelectedTab.Text = "The Scope Resolution Operator" Then
            synth.Dispose()
            synth = New SpeechSynthesizer()
            ' No voice hint is set, so this new instance uses the default voice rather than a
            ' female one.
            synth.SpeakAsync("If you have a global variable and a local variable with the same name, then you can use the scope resolution operator to refer to the global variable.")
        ElseIf TabControl1.SelectedTab.Text = "Static Variables" Then
            synth.Dispose()
            synth = New SpeechSynthesizer()
            synth.SpeakAsync("Static variables are used where you want the variable to retain its old value after use instead of being discarded. These are especially useful in functions.")
        End If


    End Sub

End Class
