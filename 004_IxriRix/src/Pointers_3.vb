''' <summary>
''' Narrates the text of the selected tab aloud, unless the mute checkbox is ticked. Both the
''' tab-selection handler and the checkbox handler share one synthesizer field, and each time they
''' dispose it and create a new one before speaking, so only the newest instance is held. Unmuting
''' replays the current tab's narration, so a user who unmutes hears it without switching tabs.
''' Closing the form disposes whichever instance is current at that moment.
''' </summary>
Public Class Pointers_3
    ''' <summary>
    ''' The only synthesizer reference the form keeps; every handler replaces it, so another
    ''' reference to an older instance may point to a disposed object.
    ''' </summary>
    Dim synth As New Speech.Synthesis.SpeechSynthesizer()

    ''' <summary>
    ''' Runs on each tab switch and chooses a narration by comparing the new tab's caption with
    ''' three fixed strings.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        ' A ticked CheckBox1 means muted, so a tab switch then leaves the synthesizer untouched.
        If (CheckBox1.Checked = False) Then
            Dim selected As String

            selected = TabControl1.SelectedTab.Text

            ' The captions must match exactly; if a tab is renamed, this branch stops matching and
            ' that tab gets no narration. For any other tab the current synthesizer is kept, so
            ' speech that is already running goes on.
            If selected = "Pointers and Constants" Then
                ' Each new narration starts on a fresh instance rather than being queued behind
                ' the prompts of the previous tab.
                synth.Dispose()
                synth = New Speech.Synthesis.SpeechSynthesizer()
                ' A new instance begins with its default voice, so the female hint has to be
                ' applied again after every re-creation.
                synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)
                ' SpeakAsync returns at once, so the UI thread never waits for the speech to
                ' finish.
                synth.SpeakAsync("In our previous example of ordinal numbers, it would be preferable if we protected the array of pointers from being modified. Let’s look at our array of pointers again. As we saw, when we initialize each pointer to something, it is stored as an array of const char, which means the value cannot be changed. Star words of 0 is already First, and is an array of const char. It makes sense to avoid these crashes, and you can do that by making the pointers constant.")
            ElseIf selected = "Pointers to Constants Contd." Then
                synth.Dispose()
                synth = New Speech.Synthesis.SpeechSynthesizer()
                synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)
                synth.SpeakAsync("To make an array of pointers to constants, you simply use the const keyword as shown. If you now attempt to change these strings, the compiler will flag it as an error. However, you could still write the code shown. Now both these pointers point to the same string. Note that here we are not changing the values being pointed to – we are simply changing what the pointers point to. It only makes sense now that we also forbid this kind of change as well – and that can be done with constant pointers.")
            ElseIf selected = "Constant Pointers" Then
                synth.Dispose()
                synth = New Speech.Synthesis.SpeechSynthesizer()
                synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)
                synth.SpeakAsync("To make sure that the pointers don’t change what they point to, we can make the pointers constant. Hence we again modify our declaration as shown. Here, each pointer is also constant, which means what they point to can also not be changed. Hence, we have three situations of using const with pointers, and we’ll now summarize that.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ticking the box silences the narration. Unticking it repeats the same tab-based choice as
    ''' the Selected handler.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Muting swaps in a fresh idle synthesizer rather than leaving the field disposed, because
        ' FormClosed and later tab changes still call Dispose on it.
        If CheckBox1.Checked = True Then
            synth.Dispose()
            synth = New Speech.Synthesis.SpeechSynthesizer()
        ElseIf CheckBox1.Checked = False Then
            ' The same caption-to-narration mapping as in the Selected handler is used here; if
            ' either copy changes, the other must change with it.
            Dim selected As String

            selected = TabControl1.SelectedTab.Text

            If selected = "Pointers and Constants" Then
                synth.Dispose()
                synth = New Speech.Synthesis.SpeechSynthesizer()
                synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)
                synth.SpeakAsync("In our previous example of ordinal numbers, it would be preferable if we protected the array of pointers from being modified. Let’s look at our array of pointers again. As we saw, when we initialize each pointer to something, it is stored as an array of const char, which means the value cannot be changed. Star words of 0 is already First, and is an array of const char. It makes sense to avoid these crashes, and you can do that by making the pointers constant.")
            ElseIf selected = "Pointers to Constants Contd." Then
                synth.Dispose()
                synth = New Speech.Synthesis.SpeechSynthesizer()
                synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)
                synth.SpeakAsync("To make an array of pointers to constants, you simply use the const keyword as shown. If you now attempt to change these strings, the compiler will flag it as an error. However, you could still write the code shown. Now both these pointers point to the same string. Note that here we are not changing the values being pointed to – we are simply changing what the pointers point to. It only makes sense now that we also forbid this kind of change as well – and that can be done with constant pointers.")
            ElseIf selected = "Constant Pointers" Then
                synth.Dispose()
                synth = New Speech.Synthesis.SpeechSynthesizer()
                synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)
                synth.SpeakAsync("To make sure that the pointers don’t change what they point to, we can make the pointers constant. Hence we again modify our declaration as shown. Here, each pointer is also constant, which means what they point to can also not be changed. Hence, we have three situations of using const with pointers, and we’ll now summarize that.")
            End If
        End If
    End Sub

    Private Sub Pointers_3_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the current instance, which after muting is the idle one created by the
        ' checkbox handler.
        synth.Dispose()
    End Sub
End Class
