' Reads a spoken narration aloud for each tab of a tutorial form about overloading the assignment
' operator. One SpeechSynthesizer field is shared by every handler. Choosing a tab, or unchecking
' CheckBox1, disposes the current synthesizer, builds a new one with a female voice and starts
' asynchronous speech of that tab's text. Checking CheckBox1 mutes the narration by disposing the
' synthesizer. Closing the form disposes it again, and ButtonX10 opens a separate sample form.
Imports System.Speech.Synthesis

Public Class Overload_2

    ''' <summary>
    ''' Shared by all handlers and replaced on every narration, so each reference must go through
    ''' this field and not through a local copy; after CheckBox1 is checked it holds a disposed
    ''' instance until the next narration replaces it.
    ''' </summary>
    Dim synth As New SpeechSynthesizer

    ''' <summary>
    ''' Each click creates and shows a new, independent non-modal window, so repeated clicks open
    ''' several windows at once.
    ''' </summary>
    Private Sub ButtonX10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX10.Click

        Dim obj As New OO_CodeSamples.Ex_5
        obj.Show()

    End Sub

    ''' <summary>
    ''' Disposing here stops any asynchronous speech still playing, so narration does not continue
    ''' after the form is gone.
    ''' </summary>
    Private Sub Overload_2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        synth.Dispose()
    End Sub

    ''' <summary>
    ''' Runs after the new tab has become current, so SelectedTab already refers to the tab just
    ''' chosen.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected

        ' CheckBox1 acts as a mute switch; while it is checked, switching tabs leaves the
        ' synthesizer untouched and says nothing.
        If CheckBox1.Checked = False Then

            ' Matching is on the tab's visible caption, so renaming a tab in the designer silently
            ' disables its narration; a tab that matches no case leaves any current speech
            ' playing.
            Select Case TabControl1.SelectedTab.Text

                Case "Introduction"

                    ' The old synthesizer is disposed before a new one is made, so
                    ' speech from the previous tab stops instead of overlapping. A disposed
                    ' SpeechSynthesizer cannot be reused, so a fresh instance is required every
                    ' time.
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    ' Picks an installed voice by gender hint; the voice is set on each new
                    ' instance because the replaced synthesizer's settings are lost with it.
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    ' SpeakAsync returns at once, so the UI stays responsive while the text is
                    ' read; the same text is repeated in CheckBox1_CheckedChanged and both copies
                    ' must be edited together.
                    synth.SpeakAsync("If you don’t overload the assignment operator yourself, the compiler will " & _
                    "provide a default one. The default version will simply copy all the data members, " & _
                    "similar to the default copy constructor. However, there's a difference. The default copy constructor is called when an object is initialized with " & _
                    "another object of the same class, or passing an object to a function by value. The default assignment " & _
                    "operator is called when both the operands on either side of the assignment operator " & _
                    "are of the same class. For any class which has members allocated dynamically, " & _
                    "you might need to check if you need to provide the overloaded assignment operator. " & _
                    "Consider our C Message class. Suppose you had two objects, message 1 and message " & _
                    "2. If you did message 2 = message 1; the effect of using the default assignment " & _
                    "operator is practically the same as using the default copy constructor – which " & _
                    "means chaos!")

                ' Same dispose, recreate, select voice and speak sequence as the Introduction
                ' case, so leaving a tab mid-sentence cuts the old narration off.
                Case "Points to Ponder - 1"

                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("There are a few things that we need to look at here. " & _
                    "First, you return a reference from the function. " & _
                    "Here’s why. Suppose you have a statement like message 1 = message 2 = message 3; " & _
                    "Since the assignment operator is right associative, message 3 will first be " & _
                    "assigned to message 2. Hence, the statement becomes as shown. " & _
                    "If this has to work, you need to return something. " & _
                    "The call of the operator equals function between the parentheses should be something " & _
                    "that can be used as an argument to another operator equals function call. " & _
                    "In this case, a return type of C Message or C Message reference would suffice, " & _
                    "but we’ll show you another case.")

                ' Narration for the second part of the reference-return discussion; its text is
                ' duplicated under the matching case in CheckBox1_CheckedChanged.
                Case "Points to Ponder - 2"

                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Consider the statement shown. Here, " & _
                    "the object returned from the operator equals function is used to call the " & _
                    "operator equals function. If the return type is simply C Message, it won’t be " & _
                    "legal. This is because a temporary copy of the original object is actually returned, " & _
                    "and the compiler won’t allow you to call a member function using a temporary object. " & _
                    "In other words, the return value when the return type is C Message is " & _
                    "not an lvalue. Since a reference is an Lv alue, we need to return an L value.")

                ' Case labels must match the tab caption character for character, including
                ' spacing and capitals.
                Case "A Last Point to Note"

                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("There’s another thing we need to see. " & _
                    "Each object already has memory for a string allocated, hence the operator function has to first delete " & _
                    "the memory allocated to the first object and reallocate sufficient memory to hold " & _
                    "the string belonging to the second object. Once this is done, the string from " & _
                    "the second object can be copied to the new memory which is now owned by the first. " & _
                    "There's another pitfall we have to look at. " & _
                    "What if we were to write the statement shown? Of course, you won’t do this directly, " & _
                    "but you could do this using a pointer.")


                ' Last tab in the sequence; its text ends by introducing the complete code sample.
                Case "A Pitfall"

                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("If the pointer P message points to message 1, you essentially have the same " & _
                    "assignment statement. In this case, the operator function would delete memory for msg1, " & _
                    "allocate some more memory based on the length of the string that has been deleted, " & _
                    "and try to copy the old memory, which could have been corrupted. " & _
                    "We now show the complete working code for overloading the assignment operator.")


            End Select

        End If

    End Sub

   ''' <summary>
   ''' Fires on both checking and unchecking, so both directions are handled here: checking mutes,
   ''' and unchecking restarts narration for the tab currently shown.
   ''' </summary>
   Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then

            ' No replacement synthesizer is created on mute, so speech stops immediately and
            ' nothing is queued; TabControl1_Selected skips narration while the box stays checked,
            ' and the next narration builds a fresh instance.
            synth.Dispose()

        Else

            ' Unmuting replays the current tab's text from the beginning rather than resuming
            ' where it was cut off, because the earlier synthesizer and its position are gone.
            Select Case TabControl1.SelectedTab.Text

                Case "Introduction"

                    ' Disposing again here also covers unchecking without a prior mute, such as
                    ' speech started by a tab switch, so two narrations never overlap.
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    ' Must stay identical to the Introduction text in TabControl1_Selected so that
                    ' unmuting says the same thing as selecting the tab.
                    synth.SpeakAsync("If you don’t overload the assignment operator yourself, the compiler will " & _
                    "provide a default one. The default version will simply copy all the data members, " & _
                    "similar to the default copy constructor. However, there's a difference. The default copy constructor is called when an object is initialized with " & _
                    "another object of the same class, or passing an object to a function by value. The default assignment " & _
                    "operator is called when both the operands on either side of the assignment operator " & _
                    "are of the same class. For any class which has members allocated dynamically, " & _
                    "you might need to check if you need to provide the overloaded assignment operator. " & _
                    "Consider our C Message class. Suppose you had two objects, message 1 and message " & _
                    "2. If you did message 2 = message 1; the effect of using the default assignment " & _
                    "operator is practically the same as using the default copy constructor – which " & _
                    "means chaos!")

                ' Mirrors the matching case in TabControl1_Selected; the two Select blocks have
                ' the same five captions and texts.
                Case "Points to Ponder - 1"

                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("There are a few things that we need to look at here. " & _
                    "First, you return a reference from the function. " & _
                    "Here’s why. Suppose you have a statement like message 1 = message 2 = message 3; " & _
                    "Since the assignment operator is right associative, message 3 will first be " & _
                    "assigned to message 2. Hence, the statement becomes as shown. " & _
                    "If this has to work, you need to return something. " & _
                    "The call of the operator equals function between the parentheses should be something " & _
                    "that can be used as an argument to another operator equals function call. " & _
                    "In this case, a return type of C Message or C Message reference would suffice, " & _
                    "but we’ll show you another case.")

                ' Same recreate and speak pattern; the text must match the Points to Ponder - 2
                ' case above.
                Case "Points to Ponder - 2"

                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Consider the statement shown. Here, " & _
                    "the object returned from the operator equals function is used to call the " & _
                    "operator equals function. If the return type is simply C Message, it won’t be " & _
                    "legal. This is because a temporary copy of the original object is actually returned, " & _
                    "and the compiler won’t allow you to call a member function using a temporary object. " & _
                    "In other words, the return value when the return type is C Message is " & _
                    "not an lvalue. Since a reference is an Lv alue, we need to return an L value.")

                ' Replays the memory reallocation explanation when unmuted while this tab is
                ' shown.
                Case "A Last Point to Note"

                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("There’s another thing we need to see. " & _
                    "Each object already has memory for a string allocated, hence the operator function has to first delete " & _
                    "the memory allocated to the first object and reallocate sufficient memory to hold " & _
                    "the string belonging to the second object. Once this is done, the string from " & _
                    "the second object can be copied to the new memory which is now owned by the first. " & _
                    "There's another pitfall we have to look at. " & _
                    "What if we were to write the statement shown? Of course, you won’t do this directly, " & _
                    "but you could do this using a pointer.")


                ' A tab with an unmatched caption falls through the Select silently, so unmuting
                ' on such a tab produces no speech.
                Case "A Pitfall"

                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("If the pointer P message points to message 1, you essentially have the same " & _
                    "assignment statement. In this case, the operator function would delete memory for msg1, " & _
                    "allocate some more memory based on the length of the string that has been deleted, " & _
                    "and try to copy the old memory, which could have been corrupted. " & _
                    "We now show the complete working code for overloading the assignment operator.")


            End Select


        End If
    End Sub

End Class
