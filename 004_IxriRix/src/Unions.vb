' Reads lesson slides about C++ unions aloud, using the caption of the selected tab in TabControl1
' to pick a fixed narration text spoken in a female voice. One synthesizer field is shared by all
' three handlers. Each narration disposes the current instance and starts a new one, so only one
' slide is ever heard at a time. CheckBox1 works as a mute: checking it silences speech and stops
' new narration, and clearing it replays the current tab. Closing the form disposes whichever
' instance is current at that moment.
Imports System.Speech.Synthesis
Public Class Unions
    ''' <summary>
    ''' Replaced rather than reused every time narration starts or is muted, so any reference taken
    ''' to an earlier instance points to a disposed object.
    ''' </summary>
    Private synth As New SpeechSynthesizer

    ''' <summary>
    ''' Disposal halts a narration that SpeakAsync may still be playing, so speech
    ''' does not outlive the window.
    ''' </summary>
    Private Sub Unions_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        synth.Dispose()
    End Sub

    ''' <summary>
    ''' Runs after the user moves to another tab, and speaks only while CheckBox1 is clear. Tabs are
    ''' matched by caption, so renaming a tab without changing its Case string leaves that slide
    ''' silent. For a caption that matches no Case, nothing is disposed, so the previous slide's
    ''' narration keeps playing.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        If CheckBox1.Checked = False Then
            Select Case TabControl1.SelectedTab.Text
                Case "Introduction"
                    ' Discarding the old synthesizer cuts off the previous slide's
                    ' narration; reusing it would queue the new SpeakAsync behind whatever is
                    ' still playing.
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    ' The voice hint has to be set again on each new instance because the choice
                    ' made on the disposed synthesizer does not carry over.
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    ' SpeakAsync returns at once, so the form stays responsive; speech continues
                    ' until the text ends or this instance is disposed by the next tab change, the
                    ' checkbox or closing the form.
                    synth.SpeakAsync("C++ allows you to have more than one variable that share the same memory. This is done to save memory, and such an arrangement is called a union. There are 4 ways in which you can use one. One situation is where one variable uses the block of memory, but later another variable uses it because the first one is no longer required. It’s recommended that you use dynamic allocation instead of doing this. You could have a situation where an array is required, but you don’t know the datatype since it will depend on the input. Again, it’s recommended that you use pointers and dynamic allocation instead of doing this. Sometimes you might want to interpret a datatype in different ways. For example, Windows sometimes packages 2 short variables to a long variable when passed to a function. You can use a union as means of passing an object or a data value where you don’t know in advance what type it’s going to be. The union can provide for storing any one of the possible range of types that you might have.")
                Case "Defining a Union"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    ' The three literals joined with + are spoken as one passage, and the runs of
                    ' spaces inside them become part of the spoken text.
                    synth.SpeakAsync("You define a union by using the union keyword. The example shown provides for an int and a short variable to share memory. As of now, no memory is allocated since no union instances have been made. You can now make an instance using the statement share union1; " + _
                                                      "            where union1 is the name of the instance. You can also combine " + _
                                                      "             the declaration of the union and creating of instances the same way you do with a class or a structure. Here, share is called the tag name. To set the value of a member, you can use union1.a = 10; If you use a similar statement later to set the value of b, it will overwrite the value of a. Note that when you initialize a union using curly braces you can only initialize the first member.")
                Case "Memory Usage by a Union"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    ' Narration text only: the byte count describes the slide's example and is not
                    ' computed here.
                    synth.SpeakAsync("The memory occupied by a union instance is the same as the memory occupied by its largest member. In our example, union 1 occupies 4 bytes. In the diagram, we show how the memory is allocated in a union.")
                Case "Anonymous Unions"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("In a union declaration, you can omit both the tag name and the instances, as shown on the right. Such unions are called anonymous unions. In such unions, you can directly use the variable names like a and b. The variables will still share the same memory space. You should make sure you don’t confuse union variable names with ordinary variable names in such cases. You can also make unions as data members in a class.")
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Checking the box stops speech without starting any. Clearing it repeats the tab handler's
    ''' dispatch, so the visible slide is narrated again from the start. The four narration texts
    ''' are copied from TabControl1_Selected, so any edit to one copy must also be made to the other
    ''' to keep both paths saying the same thing.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            synth.Dispose()
            ' A fresh, unused instance is stored so the field never holds a disposed synthesizer,
            ' because a later SpeakAsync call on a disposed object would throw.
            synth = New SpeechSynthesizer
        Else
            ' Reads the caption of the tab that is open now, since unchecking can happen on any
            ' slide and no tab event fires to supply it.
            Select Case TabControl1.SelectedTab.Text
                Case "Introduction"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    ' As in the tab handler, the voice hint is applied to the new instance before
                    ' speaking, because the previous instance has just been disposed.
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("C++ allows you to have more than one variable that share the same memory. This is done to save memory, and such an arrangement is called a union. There are 4 ways in which you can use one. One situation is where one variable uses the block of memory, but later another variable uses it because the first one is no longer required. It’s recommended that you use dynamic allocation instead of doing this. You could have a situation where an array is required, but you don’t know the datatype since it will depend on the input. Again, it’s recommended that you use pointers and dynamic allocation instead of doing this. Sometimes you might want to interpret a datatype in different ways. For example, Windows sometimes packages 2 short variables to a long variable when passed to a function. You can use a union as means of passing an object or a data value where you don’t know in advance what type it’s going to be. The union can provide for storing any one of the possible range of types that you might have.")
                Case "Defining a Union"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("You define a union by using the union keyword. The example shown provides for an int and a short variable to share memory. As of now, no memory is allocated since no union instances have been made. You can now make an instance using the statement share union1; " + _
                                                      "            where union1 is the name of the instance. You can also combine " + _
                                                      "             the declaration of the union and creating of instances the same way you do with a class or a structure. Here, share is called the tag name. To set the value of a member, you can use union1.a = 10; If you use a similar statement later to set the value of b, it will overwrite the value of a. Note that when you initialize a union using curly braces you can only initialize the first member.")
                ' Same texts and order as the tab handler, so unmuting on this slide gives the
                ' narration a tab change would have started.
                Case "Memory Usage by a Union"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("The memory occupied by a union instance is the same as the memory occupied by its largest member. In our example, union 1 occupies 4 bytes. In the diagram, we show how the memory is allocated in a union.")
                Case "Anonymous Unions"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("In a union declaration, you can omit both the tag name and the instances, as shown on the right. Such unions are called anonymous unions. In such unions, you can directly use the variable names like a and b. The variables will still share the same memory space. You should make sure you don’t confuse union variable names with ordinary variable names in such cases. You can also make unions as data members in a class.")
            End Select
        End If
    End Sub
End Class
