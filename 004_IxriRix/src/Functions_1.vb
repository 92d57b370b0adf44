' Shows a tutorial form on pointers to functions that reads each tab's explanation aloud when the
' user switches tabs, and opens the code-samples form at a matching page. One synthesizer field is
' shared by the tab handler, the mute checkbox and the close handler. Each narration disposes that
' synthesizer and replaces it, so only the newest text plays. While the checkbox is checked,
' narration is suppressed. Unchecking it replays the current tab by calling the tab handler
' directly.
Imports System.Speech.Synthesis

Public Class Functions_1
    ''' <summary>
    ''' Replaced by a fresh instance on every narration and on muting, so it holds a usable
    ''' synthesizer until the form closes.
    ''' </summary>
    Dim synth As New SpeechSynthesizer

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' The form is shown first, and then its outer and inner tab controls are switched to the
        ' sample page for this topic.
        CodeSamples.Show()
        CodeSamples.TabControl2.SelectedTab = CodeSamples.tbpFunctions
        CodeSamples.TabControl4.SelectedTab = CodeSamples.TabPage26
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        CodeSamples.Show()
        CodeSamples.TabControl2.SelectedTab = CodeSamples.tbpFunctions
        CodeSamples.TabControl4.SelectedTab = CodeSamples.TabPage27
    End Sub

    Private Sub TabControl1_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        ' While muted, tab changes speak nothing and leave the idle synthesizer in place.
        If CheckBox1.Checked = False Then
            ' Tabs are matched by their visible caption, so renaming a tab in the designer stops
            ' its narration. Any other caption speaks nothing and lets the current speech
            ' continue.
            Dim TabName = TabControl1.SelectedTab.Text

            If TabName = "Introduction" Then

                ' A disposed synthesizer cannot be reused, so the current speech is stopped and
                ' discarded, and a new instance is created.
                synth.Dispose()
                synth = New SpeechSynthesizer()
                ' Voice settings belong to the instance, so each new synthesizer must be given the
                ' voice again.
                synth.SelectVoiceByHints(VoiceGender.Female)
                ' SpeakAsync returns immediately, which keeps the form responsive while speaking.
                synth.SpeakAsync("Pointers can also point to functions. This allows you to call the function simply by using the pointer. However, the pointer must also contain data of the parameters of the function to point to. The pointer can then only point to functions which have the same parameters. You need to specify the parameters and the return type when you declare a pointer to a function. If you have a pointer to a function that takes int as parameter and returns float, then the pointer can only point to functions with the same datatypes of parameters and return type.")

            ElseIf TabName = "Declaring Pointers to Functions" Then

                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Say you had to create a pointer to a function that returns a double and take two integers as parameters. You would do this as shown. The parentheses for the name of the pointer are essential. Otherwise it would mean a function that returns a pointer to double. The general form of a declaration for a pointer to a function is shown.")
            ElseIf TabName = "Pointers to Functions as Arguments" Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("You can pass pointers to functions to other functions. Since the pointer can be made to point to different functions with the same function signature, this is useful if you want to call different functions in different scenarios. We show this with an example.")
            ElseIf TabName = "Arrays of Pointers to Functions" Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Similar to normal pointers, you can have arrays of pointers to functions. Shown is a snippet to demonstrate. The initializing is optional – you can do that later if you want. To call the function cube using the pointer, you can do as shown.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checking stops the narration; unchecking reads the current tab's text again.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            ' A fresh instance is needed because later tab changes and the close handler dispose
            ' the field again.
            synth.Dispose()
            synth = New SpeechSynthesizer()
        Else
            ' The handler reads only TabControl1's selected tab, never its arguments, so passing
            ' Nothing for them has no effect.
            TabControl1_Selected(TabControl1, Nothing)
        End If
    End Sub

    Private Sub Functions_1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The field is not recreated here, so no speech can start after closing.
        synth.Dispose()
    End Sub
End Class
