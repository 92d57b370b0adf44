Imports System.Speech.Synthesis
''' <summary>
''' Lesson window for arrays in the CLR. Each slide tab's narration is spoken by a SpeechSynthesizer
''' that is thrown away and rebuilt whenever the narration has to change.
''' </summary>
Public Class Arrays_CLR
    ''' <summary>
    ''' This field is replaced, never reused, after every Dispose. Every path that disposes it
    ''' assigns a new instance straight away, except FormClosed.
    ''' </summary>
    Dim synth As New SpeechSynthesizer  'Initializes a new instance of the SpeechSynthesizer class

    ''' <summary>
    ''' Fires on every tab change. While Mute is checked, nothing is stopped or spoken here, because
    ''' muting has already discarded the speaker.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected

        If CheckBox1.Checked = False Then
            ' Cases match the tab captions set in the designer, character for character. Renaming
            ' a caption silently removes that slide's narration. "CLR Arrays Example" and "Sorting
            ' Arrays Example" have no case, so selecting them leaves any speech already playing
            ' untouched.
            Select Case TabControl1.SelectedTab.Text
                Case "Beginning Arrays in the CLR"
                    'Frees the resources associated with the SpeechSynthesizer object and 'makes a new SpeechSynthesizer object.
                    ' SpeakAsync queues prompts, so disposing and replacing the speaker is what
                    ' stops the previous slide's text. Without it, the new narration would wait
                    ' behind the old one.
                    synth.Dispose()  'Speech reading is stopped and the SpeechSynthesizer is disposed. This has the effect of freeing all its resources.
                    synth = New SpeechSynthesizer
                    ' A fresh instance starts with the default voice, so the female hint must be
                    ' applied again after every replacement, before speaking.
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    'Asynchronously speaks a prompt - in this case, the string specified in the parameters.
                    synth.SpeakAsync("Arrays in the CLR are different from those in native C++. Memory for a CLR array is allocated on the garbage collected heap. " &
                                     "You declare an array using the keyword array. You should also specify the type of the elements within angular brackets. Because a CLR array is created on the garbage collected heap, " &
                                     "an array variable is always a tracking handle. Shown is the general declaration. You can specify the number of elements for the array with the G C new operator as shown.")
                Case "Using CLR Arrays"
                    'Frees the resources associated with the SpeechSynthesizer object and 'makes a new SpeechSynthesizer object.
                    synth.Dispose()  'Speech reading is stopped and the SpeechSynthesizer is disposed. This has the effect of freeing all its resources.
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    'Asynchronously speaks a prompt.
                    synth.SpeakAsync("Just like native C++ arrays, index numbers in CLR arrays start from 0, so you could set values as shown. You can use the Length property of an array to get the number of elements. So we can modify the above loop as shown." &
                    " You can use the for each loop to iterate through an array as shown.")
                Case "Using CLR Arrays - 2"
                    'Frees the resources associated with the SpeechSynthesizer object and 'makes a new SpeechSynthesizer object.
                    synth.Dispose()  'Speech reading is stopped and the SpeechSynthesizer is disposed. This has the effect of freeing all its resources.
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    'Asynchronously speaks a prompt.
                    synth.SpeakAsync("If you want to declare an array and initialize it in a different statement, you must use the G C new operator. You can use the Clear function to set all the elements in an array to 0. " &
                    "Since Clear is a static function defined in the Array class, you must call it with the class name. The first argument is the array. The second argument is the index of the first element to be cleared. The last argument is the number of elements to be cleared.")
                Case "Sorting Arrays in the CLR"
                    'Frees the resources associated with the SpeechSynthesizer object and 'makes a new SpeechSynthesizer object.
                    synth.Dispose()  'Speech reading is stopped and the SpeechSynthesizer is disposed. This has the effect of freeing all its resources.
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    'Asynchronously speaks a prompt.
                    synth.SpeakAsync("The Array class in the CLR provides a Sort function to sort 1D arrays in ascending order. Shown is an example. You can specify a range of numbers to be sorted by passing " &
                                     "two more arguments: one specifies the starting index and the next specifies the number of elements. There's another way you can use sort, with 2 associated arrays. " &
                                     "For example, " &
                                     "suppose you had one array containing names of students and another containing their marks, you can sort them together so that the corresponding elements still remain the same. We’ll show this with an example.")
                Case "Searching Arrays"
                    'Frees the resources associated with the SpeechSynthesizer object and 'makes a new SpeechSynthesizer object.
                    synth.Dispose()  'Speech reading is stopped and the SpeechSynthesizer is disposed. This has the effect of freeing all its resources.
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    'Asynchronously speaks a prompt.
                    synth.SpeakAsync("The Array class provides a BinarySearch function to search for an element in an array. The algorithm, however, requires that the algorithm be sorted.")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Opens the samples window at the CLR arrays example. Button2 uses the same outer tab and
    ''' differs only in the inner tab.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        CodeSamples.Show()
        ' The outer tab is selected before the inner one.
        CodeSamples.TabControl2.SelectedTab = CodeSamples.TabPage11
        CodeSamples.TabControl3.SelectedTab = CodeSamples.TabPage20
    End Sub
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        CodeSamples.Show()
        CodeSamples.TabControl2.SelectedTab = CodeSamples.TabPage11
        CodeSamples.TabControl3.SelectedTab = CodeSamples.TabPage21
    End Sub

    ''' <summary>
    ''' Checking Mute silences at once by discarding the speaker. Unchecking replays the current
    ''' slide's narration from the start rather than resuming where it stopped.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            synth.Dispose()  'Speech reading is stopped and the SpeechSynthesizer is disposed. This has the effect of freeing all its resources.
            ' No voice hint is set here, because this instance is always replaced again before
            ' anything is spoken.
            synth = New SpeechSynthesizer
        Else
            ' Same captions and texts as in TabControl1_Selected. Any change to a case or a
            ' narration must be made in both places, or muting and unmuting will read something
            ' different from changing tabs.
            Select Case TabControl1.SelectedTab.Text
                Case "Beginning Arrays in the CLR"
                    'Frees the resources associated with the SpeechSynthesizer object and 'makes a new SpeechSynthesizer object.
                    synth.Dispose()  'Speech reading is stopped and the SpeechSynthesizer is disposed. This has the effect of freeing all its resources.
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    'Asynchronously speaks a prompt - in this case, the string specified in the parameters.
                    synth.SpeakAsync("Arrays in the CLR are different from those in native C++. Memory for a CLR array is allocated on the garbage collected heap. " &
                                     "You declare an array using the keyword array. You should also specify the type of the elements within angular brackets. Because a CLR array is created on the garbage collected heap, " &
                                     "an array variable is always a tracking handle. Shown is the general declaration. You can specify the number of elements for the array with the G C new operator as shown.")
                Case "Using CLR Arrays"
                    'Frees the resources associated with the SpeechSynthesizer object and 'makes a new SpeechSynthesizer object.
                    synth.Dispose()  'Speech reading is stopped and the SpeechSynthesizer is disposed. This has the effect of freeing all its resources.
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    'Asynchronously speaks a prompt.
                    synth.SpeakAsync("Just like native C++ arrays, index numbers in CLR arrays start from 0, so you could set values as shown. You can use the Length property of an array to get the number of elements. So we can modify the above loop as shown." &
                    " You can use the for each loop to iterate through an array as shown.")
                Case "Using CLR Arrays - 2"
                    'Frees the resources associated with the SpeechSynthesizer object and 'makes a new SpeechSynthesizer object.
                    synth.Dispose()  'Speech reading is stopped and the SpeechSynthesizer is disposed. This has the effect of freeing all its resources.
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    'Asynchronously speaks a prompt.
                    synth.SpeakAsync("If you want to declare an array and initialize it in a different statement, you must use the G C new operator. You can use the Clear function to set all the elements in an array to 0. " &
                    "Since Clear is a static function defined in the Array class, you must call it with the class name. The first argument is the array. The second argument is the index of the first element to be cleared. The last argument is the number of elements to be cleared.")
                Case "Sorting Arrays in the CLR"
                    'Frees the resources associated with the SpeechSynthesizer object and 'makes a new SpeechSynthesizer object.
                    synth.Dispose()  'Speech reading is stopped and the SpeechSynthesizer is disposed. This has the effect of freeing all its resources.
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    'Asynchronously speaks a prompt.
                    synth.SpeakAsync("The Array class in the CLR provides a Sort function to sort 1D arrays in ascending order. Shown is an example. You can specify a range of numbers to be sorted by passing " &
                                     "two more arguments: one specifies the starting index and the next specifies the number of elements. There's another way you can use sort, with 2 associated arrays. " &
                                     "For example, " &
                                     "suppose you had one array containing names of students and another containing their marks, you can sort them together so that the corresponding elements still remain the same. We’ll show this with an example.")
                Case "Searching Arrays"
                    'Frees the resources associated with the SpeechSynthesizer object and 'makes a new SpeechSynthesizer object.
                    synth.Dispose()  'Speech reading is stopped and the SpeechSynthesizer is disposed. This has the effect of freeing all its resources.
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    'Asynchronously speaks a prompt.
                    synth.SpeakAsync("The Array class provides a BinarySearch function to search for an element in an array. The algorithm, however, requires that the algorithm be sorted.")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Disposing stops any narration still playing, so closing the window does not leave speech
    ''' running. The speaker is not recreated here, so nothing may speak through this form
    ''' afterwards.
    ''' </summary>
    Private Sub Arrays_CLR_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        synth.Dispose()  'Speech reading is stopped and the SpeechSynthesizer is disposed. This has the effect of freeing all its resources.
    End Sub
End Class
