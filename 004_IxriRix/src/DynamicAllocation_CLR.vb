Imports System.Speech.Synthesis
Public Class DynamicAllocation_CLR
    'Create Speech object syth
    Dim synth As SpeechSynthesizer = New SpeechSynthesizer()


    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        If CheckBox1.Checked = False Then
            ' Cases must match the TabPage.Text values in the designer exactly. A renamed tab
            ' falls through with no narration, since there is no Case Else.
            Select Case TabControl1.SelectedTab.Text
                Case "Dynamic Memory Allocation in the CLR"
                    ' Each branch throws away the current synthesizer before speaking. SpeakAsync
                    ' queues behind any unfinished prompt, so a fresh instance keeps the new tab
                    ' from waiting for the old narration.
                    ' A disposed synthesizer cannot be reused, so the field must be reassigned
                    ' before SpeakAsync or any later Dispose.
                    synth.Dispose()
                    'Instantiate a Speech synthesizer
                    synth = New SpeechSynthesizer()

                    'set Gender 
                    synth.SelectVoiceByHints(VoiceGender.Female)


                    'Read out note using SpeakAsync(To terminate previous speech and speak Note)
                    synth.SpeakAsync("Dynamic allocation is different in the CLR. The CLR maintains its own memory heap that’s independent of the native C++ heap. The CLR automatically deletes memory that you allocate on the CLR heap when it is no longer required, so you don’t need to use delete. The management and clean-up of the heap that the CLR provides is called garbage collection, and the heap is called garbage collected heap. In the CLR, you use gcnew instead of new to dynamically allocate memory. A question arises – how does the CLR know when to delete an object in the heap? – the CLR keeps track of every variable that references each object in the heap – when there are no variables containing the address of an object, the object cannot be referred to, and hence can be deleted.")

                ' The narration text here is duplicated in CheckBox1_CheckedChanged, so edit both
                ' copies together.
                Case "Tracking Handles"
                    'Instantiate New instance of speech Synthesizer
                    synth.Dispose()

                    synth = New SpeechSynthesizer()
                    'set Gender 
                    synth.SelectVoiceByHints(VoiceGender.Female)

                    'Speak
                    synth.SpeakAsync("Because the garbage collection process can involve compacting memory, the address of data in the heap can change. Hence you cannot use native C++ pointers in the CLR. For this, you use a tracking handle. The address contained in the handle is automatically updated by the CLR. However, you cannot do arithmetic with a tracking handle as you can with native C++ pointers. All objects that are reference class types are stored in the heap, hence the variables you create to refer to such objects must be tracking handles.")

                ' The narration text here is duplicated in CheckBox1_CheckedChanged, so edit both
                ' copies together.
                Case "Creating Tracking Handles"
                    'Instantiate New instance of speech Synthesizer
                    synth.Dispose()

                    synth = New SpeechSynthesizer()
                    'set Gender 
                    synth.SelectVoiceByHints(VoiceGender.Female)

                    'Speak
                    synth.SpeakAsync("You can create a handle by placing a hat next to the datatype. For example, you can declare a tracking handle that can store the address of a String object as shown. When you declare a handle it is automatically set to null. If you want to explicitly set it to null, you can use the null P T R keyword as you do with pointers. You can always initialize a handle during declaration.The example creates a String object in the heap that contains the text One. The type of the string is const wide char underscore T star, and not String. To dereference a tracking handle, you use the indirection operator, just as you did with pointers.")

            End Select

        End If
    End Sub

    ''' <summary>
    ''' Checking Mute stops speech, and Selected then stays silent while muted. Clearing it narrates
    ''' only the currently selected tab.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            synth.Dispose()
            ' A live instance is kept even when muted, because the unmute branch and FormClosed
            ' call Dispose on this field. No voice hint is set here because unmuting
            ' replaces this instance anyway.
            synth = New SpeechSynthesizer()
        Else
            ' Same tab text matching as in TabControl1_Selected, so tab names and narration must
            ' stay in step with both handlers.
            Select Case TabControl1.SelectedTab.Text
                Case "Dynamic Memory Allocation in the CLR"
                    synth.Dispose()
                    'Instantiate a Speech synthesizer
                    synth = New SpeechSynthesizer()

                    'set Gender 
                    synth.SelectVoiceByHints(VoiceGender.Female)


                    'Read out note using SpeakAsync(To terminate previous speech and speak Note)
                    synth.SpeakAsync("Dynamic allocation is different in the CLR. The CLR maintains its own memory heap that’s independent of the native C++ heap. The CLR automatically deletes memory that you allocate on the CLR heap when it is no longer required, so you don’t need to use delete. The management and clean-up of the heap that the CLR provides is called garbage collection, and the heap is called garbage collected heap. In the CLR, you use gcnew instead of new to dynamically allocate memory. A question arises – how does the CLR know when to delete an object in the heap? – the CLR keeps track of every variable that references each object in the heap – when there are no variables containing the address of an object, the object cannot be referred to, and hence can be deleted.")

                Case "Tracking Handles"
                    'Instantiate New instance of speech Synthesizer
                    synth.Dispose()

                    synth = New SpeechSynthesizer()
                    'set Gender 
                    synth.SelectVoiceByHints(VoiceGender.Female)

                    'Speak
                    synth.SpeakAsync("Because the garbage collection process can involve compacting memory, the address of data in the heap can change. Hence you cannot use native C++ pointers in the CLR. For this, you use a tracking handle. The address contained in the handle is automatically updated by the CLR. However, you cannot do arithmetic with a tracking handle as you can with native C++ pointers. All objects that are reference class types are stored in the heap, hence the variables you create to refer to such objects must be tracking handles.")

                Case "Creating Tracking Handles"
                    'Instantiate New instance of speech Synthesizer
                    synth.Dispose()

                    synth = New SpeechSynthesizer()
                    'set Gender 
                    synth.SelectVoiceByHints(VoiceGender.Female)

                    'Speak
                    synth.SpeakAsync("You can create a handle by placing a hat next to the datatype. For example, you can declare a tracking handle that can store the address of a String object as shown. When you declare a handle it is automatically set to null. If you want to explicitly set it to null, you can use the null P T R keyword as you do with pointers. You can always initialize a handle during declaration.The example creates a String object in the heap that contains the text One. The type of the string is const wide char underscore T star, and not String. To dereference a tracking handle, you use the indirection operator, just as you did with pointers.")

            End Select
        End If
    End Sub

    ''' <summary>
    ''' The synthesizer is disposed without being replaced, because no handler should run after the
    ''' form has closed.
    ''' </summary>
    Private Sub DynamicAllocation_CLR_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        synth.Dispose()
    End Sub
End Class
