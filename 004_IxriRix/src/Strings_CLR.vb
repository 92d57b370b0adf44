' Reads lesson narration aloud for a Windows Forms window about CLR strings, with one spoken
' passage per tab of TabControl1. Selecting a tab speaks that tab's passage unless CheckBox1 is
' checked, so the box works as a mute switch. Checking the box stops speech. Unchecking it replays
' the passage for the tab that is open. Every path that speaks first cancels, disposes and
' recreates the shared synthesizer, so only one passage plays at a time, and closing the form
' releases it.
Imports System.Speech.Synthesis

Public Class Strings_CLR
    ''' <summary>
    ''' The three handlers share this synthesizer, and it is replaced rather than reused each time
    ''' speech restarts, so code must always read the field instead of keeping its own reference.
    ''' </summary>
    Dim synth As New SpeechSynthesizer

    ''' <summary>
    ''' Passages are chosen by the tab's caption text. If a caption is renamed or has no matching
    ''' Case, nothing is spoken, and any earlier passage keeps playing because the cancel happens
    ''' only inside the cases.
    ''' </summary>
    Private Sub TabControl1_Selected(sender As Object, e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        If Not CheckBox1.Checked Then
            Select Case TabControl1.SelectedTab.Text
                Case "Introduction"
                    ' SpeakAsyncCancelAll stops any SpeakAsync still playing or queued before Dispose;
                    ' the disposed object cannot be reused, so a fresh one is created.
                    synth.SpeakAsyncCancelAll()
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    ' A newly created synthesizer starts with the default voice, so the female
                    ' hint must be applied again after each replacement. If no female voice is
                    ' installed, the hint does not guarantee a female voice.
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    ' SpeakAsync returns at once, so the UI stays responsive while the passage
                    ' plays. Abbreviations are spelled with spaces, such as "C L R", so the voice
                    ' reads them letter by letter.
                    synth.SpeakAsync("You’ve already seen strings in the C L R and how to initialize them. In this section, we’ll see what we can do with strings in the C L R – trimming, searching and more. Working with strings in the CLR is fairly easy, so we won’t provide a lot of code samples – but enough to make sure you understand. We'll first look at how to join strings. This can be done by simply using the + operator as shown.")
                Case "Joining Strings"
                    synth.SpeakAsyncCancelAll()
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("You can also combine a string and a character, but the result depends on the type of the character. String objects cannot be changed as such. Operations which appear to modify String objects simply create new String objects. You also have a Join function in the String class if you want to join a series of strings stored in an array into a single string with separators.")
                Case "The Trim Function"
                    synth.SpeakAsyncCancelAll()
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    ' The passage text is fixed here and repeated word for word in
                    ' CheckBox1_CheckedChanged, so any wording change must be made in both places.
                    synth.SpeakAsync("The Trim function when used with no parameters removes all the spaces from the beginning and ending of a string. For example, if S T R is a String hat variable, then S T R Trim will remove all the space at the beginning and ending. You can also specify which characters to trim out.")
                Case "Trimming and Padding"
                    synth.SpeakAsyncCancelAll()
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("If you need to trim only the beginning or ending of a string, you can use the Trim End or Trim Start functions. These also come in versions like the Trim functions – without arguments they trim spaces, otherwise they trim the specified letters. The opposite of trimming is padding. These are mainly used for right-justifying and left-justifying. You use the Pad Left and Pad Right functions. When you specify a single integer for argument, they simply add that number of spaces at the beginning or ending of a string. Note, that the width you specify must include the length of the string. For example, specifying 10 to PadLeft for the string L Hello will result in L dash dash dash dash dash Hello, where each dash represents a space.")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Runs when CheckBox1 is toggled by the user or by code. A checked box means silence, and an
    ''' unchecked box means narration is enabled again.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            ' Checking the box only silences and replaces the synthesizer. The new instance gets
            ' no voice hint, but every speaking path recreates it and sets the voice before use.
            synth.SpeakAsyncCancelAll()
            synth.Dispose()
            synth = New SpeechSynthesizer()
        Else
            ' Unchecking replays the current tab's passage from the start, because the earlier
            ' speech was cancelled rather than paused. This Select Case duplicates the one in
            ' TabControl1_Selected, so the two must stay in step.
            Select Case TabControl1.SelectedTab.Text
                Case "Introduction"
                    synth.SpeakAsyncCancelAll()
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("You’ve already seen strings in the C L R and how to initialize them. In this section, we’ll see what we can do with strings in the C L R – trimming, searching and more. Working with strings in the CLR is fairly easy, so we won’t provide a lot of code samples – but enough to make sure you understand. We'll first look at how to join strings. This can be done by simply using the + operator as shown.")
                Case "Joining Strings"
                    synth.SpeakAsyncCancelAll()
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("You can also combine a string and a character, but the result depends on the type of the character. String objects cannot be changed as such. Operations which appear to modify String objects simply create new String objects. You also have a Join function in the String class if you want to join a series of strings stored in an array into a single string with separators.")
                Case "The Trim Function"
                    synth.SpeakAsyncCancelAll()
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("The Trim function when used with no parameters removes all the spaces from the beginning and ending of a string. For example, if S T R is a String hat variable, then S T R Trim will remove all the space at the beginning and ending. You can also specify which characters to trim out.")
                Case "Trimming and Padding"
                    synth.SpeakAsyncCancelAll()
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("If you need to trim only the beginning or ending of a string, you can use the Trim End or Trim Start functions. These also come in versions like the Trim functions – without arguments they trim spaces, otherwise they trim the specified letters. The opposite of trimming is padding. These are mainly used for right-justifying and left-justifying. You use the Pad Left and Pad Right functions. When you specify a single integer for argument, they simply add that number of spaces at the beginning or ending of a string. Note, that the width you specify must include the length of the string. For example, specifying 10 to PadLeft for the string L Hello will result in L dash dash dash dash dash Hello, where each dash represents a space.")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cancel first, so queued speech stops before the synthesizer is released.
    ''' </summary>
    Private Sub Strings_CLR_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        synth.SpeakAsyncCancelAll()
        ' After disposal the field is not replaced, so it keeps holding the disposed instance once
        ' the form has closed.
        synth.Dispose()
    End Sub
End Class
