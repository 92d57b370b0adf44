''' <summary>
''' Reads each lesson tab's text aloud in a female synthesized voice, choosing the text by the title
''' of the selected tab, unless CheckBox1 is ticked to mute it. All speech goes through the single
''' synth field. Each new narration disposes the current synthesizer and puts a fresh one in its
''' place before speaking, so the previous narration stops first. Ticking the box stops speech the
''' same way, unticking it replays the current tab's narration, and closing the form disposes
''' whatever instance is left. Two buttons open the CodeSamples form and switch two of its tab
''' controls to set pages.
''' </summary>
Public Class Pointers_2
    ''' <summary>
    ''' Shared by every handler and replaced rather than reused; it must hold an undisposed instance
    ''' whenever a handler calls Dispose on it.
    ''' </summary>
    Dim synth As New System.Speech.Synthesis.SpeechSynthesizer
    ''' <summary>
    ''' Selected fires after the tab change, so SelectedTab already refers to the newly chosen page.
    ''' </summary>
    Private Sub TabControl1_Selected(sender As Object, e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        ' A ticked box means muted: switching tabs then leaves synth untouched, and nothing is
        ' spoken.
        If Not CheckBox1.Checked Then
            Dim tabName As String = TabControl1.SelectedTab.Text
            ' Matching uses the tab's visible Text, so each case label must equal a tab title
            ' exactly; a tab whose title matches none of them leaves any narration already playing
            ' still running.
            Select Case tabName
                Case "Arrays of Pointers"
                    ' Disposing cuts off the narration from the previous tab; a disposed
                    ' synthesizer cannot speak again, so a new one is created straight away.
                    synth.Dispose()
                    synth = New System.Speech.Synthesis.SpeechSynthesizer
                    ' Each new instance starts with default settings, so the voice hint has to be
                    ' set again every time the instance is replaced.
                    synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)

                    ' SpeakAsync returns at once, keeping the form responsive while the text is
                    ' read; the next tab change or mute disposes this instance mid-sentence.
                    synth.SpeakAsync("You can have arrays of pointers which point to the same datatype. This is most useful when working with arrays of character pointers, which lets you have a 1D array of strings. We'll be more interested in working with arrays of pointers to char than other datatypes. We'll do a simple example by taking input of a number from 1 to 5, and then converting that to its ordinal form (1 becomes first, 2 becomes second, and so on). But there's a small problem with this code – although the compiler allocates space for the pointer array based on the number of strings, the code using the array assumes that there are 5 pointers in the array. So if you were to increase the number of strings in the pointer array, you would have to change the code everywhere. This is where the sizeof operator comes in.")
                   
                Case "The size_t Datatype"
                    synth.Dispose()
                    synth = New System.Speech.Synthesis.SpeechSynthesizer
                    synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)

                    synth.SpeakAsync("The size underscore t is a type defined by the standard library using typedef to be equivalent to one of the fundamental datatypes, usually unsigned int. Many functions in the standard library return a value of type size underscore t. Based on the computer hardware, the size_t datatype can be defined to be the equivalent of the most suitable fundamental datatype in the current machine environment. The sizeof operator also produces a value of type size underscore t.")
                    
                Case "The sizeof Operator"
                    synth.Dispose()
                    synth = New System.Speech.Synthesis.SpeechSynthesizer
                    synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)

                    synth.SpeakAsync("The sizeof operator produces a value of type size underscore t, which gives the number of bytes occupied by the operand. The syntax is shown. In an array, the sizeof operator can be used with a single element or with the whole array. This operator is useful in finding the number of elements in a pointer array. Since each pointer occupies 4 bytes, it can be used as shown.")
                    
                Case "The sizeof Operator Continued"
                    synth.Dispose()
                    synth = New System.Speech.Synthesis.SpeechSynthesizer
                    synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)

                    synth.SpeakAsync("In the previous example, pstr is an array of char pointers. Each pointer occupies 4 bytes of memory. So dividing the size of the whole array by the size of one element will give the number of elements. Here's our old example of ordinal numbers, but this time we use the sizeof operator to keep a count of the number of elements.")
                   
            End Select
        End If


    End Sub

    ''' <summary>
    ''' Runs on both ticking and unticking; the two branches between them cover every state of the
    ''' box.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Muting disposes the current synthesizer, which silences any narration in progress.
        If CheckBox1.Checked = True Then
            synth.Dispose()
            ' Leaves a live, idle instance in synth so later Dispose calls, including on
            ' close, have an undisposed object to act on.
            synth = New System.Speech.Synthesis.SpeechSynthesizer
        ElseIf CheckBox1.Checked = False Then
            ' Unmuting restarts the selected tab's narration from the beginning, with the same
            ' texts and steps as the tab handler, so a change to one narration must be made in
            ' both places.
            Dim tabName As String = TabControl1.SelectedTab.Text
            Select Case tabName
                Case "Arrays of Pointers"
                    synth.Dispose()
                    synth = New System.Speech.Synthesis.SpeechSynthesizer
                    synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)

                    synth.SpeakAsync("You can have arrays of pointers which point to the same datatype. This is most useful when working with arrays of character pointers, which lets you have a 1D array of strings. We'll be more interested in working with arrays of pointers to char than other datatypes. We'll do a simple example by taking input of a number from 1 to 5, and then converting that to its ordinal form (1 becomes first, 2 becomes second, and so on). But there's a small problem with this code – although the compiler allocates space for the pointer array based on the number of strings, the code using the array assumes that there are 5 pointers in the array. So if you were to increase the number of strings in the pointer array, you would have to change the code everywhere. This is where the sizeof operator comes in.")

                Case "The size_t Datatype"
                    synth.Dispose()
                    synth = New System.Speech.Synthesis.SpeechSynthesizer
                    synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)

                    synth.SpeakAsync("The size underscore t is a type defined by the standard library using typedef to be equivalent to one of the fundamental datatypes, usually unsigned int. Many functions in the standard library return a value of type size underscore t. Based on the computer hardware, the size_t datatype can be defined to be the equivalent of the most suitable fundamental datatype in the current machine environment. The sizeof operator also produces a value of type size underscore t.")

                Case "The sizeof Operator"
                    synth.Dispose()
                    synth = New System.Speech.Synthesis.SpeechSynthesizer
                    synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)

                    synth.SpeakAsync("The sizeof operator produces a value of type size underscore t, which gives the number of bytes occupied by the operand. The syntax is shown. In an array, the sizeof operator can be used with a single element or with the whole array. This operator is useful in finding the number of elements in a pointer array. Since each pointer occupies 4 bytes, it can be used as shown.")

                Case "The sizeof Operator Continued"
                    synth.Dispose()
                    synth = New System.Speech.Synthesis.SpeechSynthesizer
                    synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)

                    synth.SpeakAsync("In the previous example, pstr is an array of char pointers. Each pointer occupies 4 bytes of memory. So dividing the size of the whole array by the size of one element will give the number of elements. Here's our old example of ordinal numbers, but this time we use the sizeof operator to keep a count of the number of elements.")

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Releases the last synthesizer when the form closes, stopping any speech still playing.
    ''' </summary>
    Private Sub Pointers_2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        synth.Dispose()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Shows CodeSamples first, then sets TabControl2 to TabPage11 before setting TabControl3
        ' to TabPage14, so the form opens on those pages.
        CodeSamples.Show()
        CodeSamples.TabControl2.SelectedTab = CodeSamples.TabPage11
        CodeSamples.TabControl3.SelectedTab = CodeSamples.TabPage14
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Same steps as Button1_Click, differing only in the TabControl3 page chosen: TabPage15
        ' instead of TabPage14.
        CodeSamples.Show()
        CodeSamples.TabControl2.SelectedTab = CodeSamples.TabPage11
        CodeSamples.TabControl3.SelectedTab = CodeSamples.TabPage15
    End Sub
End Class
