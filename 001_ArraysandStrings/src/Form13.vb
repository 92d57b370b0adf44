''' <summary>
''' Hub form for a tutorial on C++ null-terminated string functions. Seven buttons open other forms,
''' and a tab control reads each tab's topic aloud through one shared SpeechSynthesizer. The synth
''' field is the only state the handlers share. Every narration path disposes it and creates a fresh
''' instance before speaking, so a new selection cuts off whatever was still playing instead of
''' queuing behind it. CheckBox1 works as a mute switch: checking it silences speech, the tab
''' handler does nothing while it is checked, and unchecking it replays the current tab. Load speaks
''' a welcome, and FormClosed releases the last synthesizer.
''' </summary>
Public Class Form13
    ''' <summary>
    ''' Reassigned by the checkbox and tab handlers, so only the most recently created instance is
    ''' live. Each earlier instance is disposed before the field is overwritten, so code elsewhere
    ''' should read the field each time rather than keep a copy of the reference.
    ''' </summary>
    Private synth As New System.Speech.Synthesis.SpeechSynthesizer

    '*****************************************************************************************
    '*****************************************************************************************

    Private Sub GlassButton1_Click(sender As System.Object, e As System.EventArgs) Handles GlassButton1.Click
        ' Uses the VB default instance of Form14. Show is non-modal, so this form stays usable,
        ' and clicking again while Form14 is still open reuses that instance instead of creating a
        ' second window.
        Form14.Show()
    End Sub

    Private Sub GlassButton2_Click(sender As System.Object, e As System.EventArgs) Handles GlassButton2.Click
        ' Same pattern as the first button: button N opens Form(13+N) through its default
        ' instance, so button 2 opens Form15 and button 7 opens Form20.
        Form15.Show()
    End Sub

    Private Sub GlassButton3_Click(sender As System.Object, e As System.EventArgs) Handles GlassButton3.Click
        Form16.Show()
    End Sub

    Private Sub GlassButton4_Click(sender As System.Object, e As System.EventArgs) Handles GlassButton4.Click
        Form17.Show()
    End Sub

    Private Sub GlassButton5_Click(sender As System.Object, e As System.EventArgs) Handles GlassButton5.Click
        Form18.Show()
    End Sub

    Private Sub GlassButton6_Click(sender As System.Object, e As System.EventArgs) Handles GlassButton6.Click
        Form19.Show()
    End Sub

    Private Sub GlassButton7_Click(sender As System.Object, e As System.EventArgs) Handles GlassButton7.Click
        Form20.Show()
    End Sub

    '*****************************************************************************************
    '*****************************************************************************************

    Private Sub Form13_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Speech
        synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)
        ' SpeakAsync returns at once, so Load carries on to the label steps while the welcome
        ' plays. The voice hint is set before speaking because the hint applies only to prompts
        ' spoken after it.
        synth.SpeakAsync("Welcome! We are now going to learn about Native C++ Library Functions for Strings. Please proceed to the next tab.")

        Label1.Hide()
        ' Label1 is hidden first and then handed to VertSlide.Show with False and Nothing. Keep
        ' this order so the label is not visible before that call receives it.
        VertSlide.Show(Label1, False, Nothing)
    End Sub


    '*****************************************************************************************
    '*****************************************************************************************

    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Checked means mute: a fresh silent instance replaces the old one and cuts speech off
        ' mid-sentence. Unchecked means narration resumes, so the current tab's text is spoken
        ' again from its start, not from where it stopped.
        If CheckBox1.Checked = True Then
            ' Dispose halts any audio still playing and releases the old instance, and the
            ' replacement starts with no queued prompts and the default voice. That is why every
            ' branch that speaks selects the female voice again.
            synth.Dispose()
            ' This instance stays idle while the box is checked, because TabControl1_Selected
            ' returns early in that state and nothing else speaks until the box is cleared.
            synth = New System.Speech.Synthesis.SpeechSynthesizer
        Else
            ' Tabs are matched by their exact caption text, so renaming a tab in the designer
            ' stops its narration. A caption with no branch falls through every case and nothing
            ' is spoken; the previous instance is not disposed.
            If TabControl1.SelectedTab.Text = "Introduction" Then
                synth.Dispose()
                synth = New System.Speech.Synthesis.SpeechSynthesizer
                synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)
                ' These texts are repeated in TabControl1_Selected. Edit both places together so
                ' that unmuting and switching tabs say the same thing for a given tab.
                synth.SpeakAsync("The standard library provides the cstring header that contains functions that operate on null-terminated strings. These are a set of functions that are specified to the C++ standard.")
            ElseIf TabControl1.SelectedTab.Text = "Length of String" Then
                synth.Dispose()
                synth = New System.Speech.Synthesis.SpeechSynthesizer
                synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)
                ' The spaced letters in s t r len make the synthesizer read the name letter by
                ' letter, and care* is the spoken form of char*. Keep that spelling style when
                ' adding new narration.
                synth.SpeakAsync("Finding the length of a string. The s t r len function returns the length of the argument string of type care* as a value of type size_t. The type size_t is an implementation-defined type that corresponds to an unsigned integer type that is used generally to represent the lengths of sequences of various kinds. The w c s len function does the same thing for strings of type w care_t*. Here is an example to show you how to use s t r len. Both s t r len and w c s len find the length by looking for the null at the end. If there isn’t one, the functions will happily continue beyond the end of the string, checking throughout memory in the hope of finding a null. For this reason, these functions represent a security risk when you are working with data from an untrusted external source. In this situation you can use the s t r n len and w c s n len functions.")
            ElseIf TabControl1.SelectedTab.Text = "Joining Strings" Then
                synth.Dispose()
                synth = New System.Speech.Synthesis.SpeechSynthesizer
                synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)
                synth.SpeakAsync("Joining two null-terminated strings. The s t r cat function concatenates two null - terminated strings. The string specified by the second argument is appended to the string specified by the first argument. The w c s cat function concatenates wide-character strings, but otherwise works exactly the same as the s t r cat function. Here is an example to show you how to use the s t r cat function.")
            ElseIf TabControl1.SelectedTab.Text = "Copying Strings" Then
                synth.Dispose()
                synth = New System.Speech.Synthesis.SpeechSynthesizer
                synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)
                synth.SpeakAsync("Copying Null-Terminated Strings. The standard library function strcpy() copies a string from a source location to a destination. The first argument is a pointer to the destination location, and the second argument is a pointer to the source string; both arguments are of type care*. The function returns a pointer to the destination string. Here’s an example of how you use it.")
            ElseIf TabControl1.SelectedTab.Text = "Comparing Strings" Then
                synth.Dispose()
                synth = New System.Speech.Synthesis.SpeechSynthesizer
                synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)
                synth.SpeakAsync("Comparing two null-terminated strings. The strcmp() function compares two null - terminated strings that you specify by arguments that are pointers of type care*. The function returns a value of type int that is less than zero, zero, or greater than 0, depending on whether the string pointed to by the first argument is less than, equal to, or greater than the string pointed to by the second argument. Here’s an example. Comparing the strings works by comparing the character codes of successive pairs of corresponding characters. The first pair of characters that are different determines whether the first string is less than or greater than the second string. Two strings are equal if they contain the same number of characters, and the corresponding characters are identical. The wcscmp() function is the wide - character string equivalent of strcmp().")
            ElseIf TabControl1.SelectedTab.Text = "Searching Strings" Then
                synth.Dispose()
                synth = New System.Speech.Synthesis.SpeechSynthesizer
                synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)
                synth.SpeakAsync("The strspn() function searches a string for the first character that is not contained in a given set and returns the index of the character found. The first argument is a pointer to the string to be searched, and the second argument is a pointer to a string containing the set of characters. Here is an example. The wcsspn() function is the wide - character string equivalent of strspn(). The strstr() function returns a pointer to the position in the first argument of a substring specified by the second argument. Here’s a fragment that shows this in action. We also have another code sample for better understanding.")
            End If
        End If
    End Sub

    Private Sub TabControl1_Selected(sender As System.Object, e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        ' While muted, the handler returns before touching synth, so switching tabs neither speaks
        ' nor interrupts. The silent instance the checkbox created stays in place.
        If CheckBox1.Checked Then Exit Sub
        ' Selected fires after the switch, so SelectedTab already holds the new tab and its
        ' caption picks the narration. A caption with no branch leaves the previous tab's
        ' narration playing, because no Dispose runs on that path.
        If TabControl1.SelectedTab.Text = "Introduction" Then
            ' Disposing first stops the previous tab's speech. Moving quickly from Introduction to
            ' Comparing Strings therefore plays only the Comparing Strings text rather than both
            ' in sequence.
            synth.Dispose()
            synth = New System.Speech.Synthesis.SpeechSynthesizer
            synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)
            synth.SpeakAsync("The standard library provides the cstring header that contains functions that operate on null-terminated strings. These are a set of functions that are specified to the C++ standard.")
        ElseIf TabControl1.SelectedTab.Text = "Length of String" Then
            synth.Dispose()
            synth = New System.Speech.Synthesis.SpeechSynthesizer
            synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)
            synth.SpeakAsync("Finding the length of a string. The s t r len function returns the length of the argument string of type care* as a value of type size_t. The type size_t is an implementation-defined type that corresponds to an unsigned integer type that is used generally to represent the lengths of sequences of various kinds. The w c s len function does the same thing for strings of type w care_t*. Here is an example to show you how to use s t r len. Both s t r len and w c s len find the length by looking for the null at the end. If there isn’t one, the functions will happily continue beyond the end of the string, checking throughout memory in the hope of finding a null. For this reason, these functions represent a security risk when you are working with data from an untrusted external source. In this situation you can use the strnlen() and wcsnlen() functions.")
        ElseIf TabControl1.SelectedTab.Text = "Joining Strings" Then
            synth.Dispose()
            synth = New System.Speech.Synthesis.SpeechSynthesizer
            synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)
            synth.SpeakAsync("Joining two null-terminated strings. The s t r cat function concatenates two null - terminated strings. The string specified by the second argument is appended to the string specified by the first argument. The w c s cat function concatenates wide-character strings, but otherwise works exactly the same as the s t r cat function. Here is an example to show you how to use the s t r cat function.")
        ElseIf TabControl1.SelectedTab.Text = "Copying Strings" Then
            synth.Dispose()
            synth = New System.Speech.Synthesis.SpeechSynthesizer
            synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)
            synth.SpeakAsync("Copying Null-Terminated Strings. The standard library function strcpy() copies a string from a source location to a destination. The first argument is a pointer to the destination location, and the second argument is a pointer to the source string; both arguments are of type care*. The function returns a pointer to the destination string. Here’s an example of how you use it.")
        ElseIf TabControl1.SelectedTab.Text = "Comparing Strings" Then
            synth.Dispose()
            synth = New System.Speech.Synthesis.SpeechSynthesizer
            synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)
            synth.SpeakAsync("Comparing two null-terminated strings. The strcmp() function compares two null - terminated strings that you specify by arguments that are pointers of type care*. The function returns a value of type int that is less than zero, zero, or greater than 0, depending on whether the string pointed to by the first argument is less than, equal to, or greater than the string pointed to by the second argument. Here’s an example. Comparing the strings works by comparing the character codes of successive pairs of corresponding characters. The first pair of characters that are different determines whether the first string is less than or greater than the second string. Two strings are equal if they contain the same number of characters, and the corresponding characters are identical. The wcscmp() function is the wide - character string equivalent of strcmp().")
        ElseIf TabControl1.SelectedTab.Text = "Searching Strings" Then
            synth.Dispose()
            synth = New System.Speech.Synthesis.SpeechSynthesizer
            synth.SelectVoiceByHints(Speech.Synthesis.VoiceGender.Female)
            synth.SpeakAsync("The strspn() function searches a string for the first character that is not contained in a given set and returns the index of the character found. The first argument is a pointer to the string to be searched, and the second argument is a pointer to a string containing the set of characters. Here is an example. The wcsspn() function is the wide - character string equivalent of strspn(). The strstr() function returns a pointer to the position in the first argument of a substring specified by the second argument. Here’s a fragment that shows this in action. We also have another code sample for better understanding.")
        End If
    End Sub

    '*****************************************************************************************
    '*****************************************************************************************

    Private Sub Form13_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Releases whichever instance the handlers created last and stops any speech still in
        ' progress, so narration does not go on after the form has closed.
        synth.Dispose()
    End Sub
End Class
