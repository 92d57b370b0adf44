''' <summary>
''' Reads a lesson on dynamic memory allocation aloud, using one speech synthesizer held in a field
''' that is shared by the tab, checkbox and close handlers. Selecting a tab, or clearing CheckBox1,
''' stops any narration in progress and starts the script that matches the selected tab's title.
''' Ticking CheckBox1 stops narration, and while it stays ticked, tab changes are silent. Button1
''' and Button3 open the CodeSamples form with set pages chosen in its TabControl2 and TabControl3.
''' Every narration path disposes the synthesizer and builds a new one before speaking, so only one
''' script plays at a time.
''' </summary>
Public Class Pointers_5
    ''' <summary>
    ''' The shared synthesizer. It is never reused after speaking. Each handler disposes it and
    ''' assigns a fresh instance, so between events it always holds a live object, up until the form
    ''' closes.
    ''' </summary>
    Dim synth As New System.Speech.Synthesis.SpeechSynthesizer

    ''' <summary>
    ''' Runs each time a tab becomes selected, and narrates that tab's script unless CheckBox1 is
    ''' ticked.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        ' While CheckBox1 is ticked, tab changes leave the synthesizer alone, and whatever was
        ' silenced stays silent.
        If CheckBox1.Checked = False Then
            ' Scripts are chosen by the tab's visible Text, which must match exactly. If no case
            ' matches, nothing is disposed, so narration from the previous tab keeps playing. For
            ' example, renaming a tab to "Intro" would leave that tab silent and not stop the
            ' earlier speech.
            Select Case TabControl1.SelectedTab.Text
                Case "Introduction"
                    ' Disposing first stops the previous tab's speech. Without it, the old
                    ' instance would go on talking over the new one, because SpeakAsync on a
                    ' separate synthesizer does not cancel other speech.
                    synth.Dispose()
                    synth = New System.Speech.Synthesis.SpeechSynthesizer
                    ' A new instance starts with the default voice, so the female hint has to be
                    ' applied again each time. If no installed voice matches, the default voice is
                    ' used.
                    synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
                    ' SpeakAsync returns at once, so the form stays responsive while the script
                    ' plays, and a later Dispose can still cut it off.
                    synth.SpeakAsync("Working with arrays with a fixed number of elements can be restrictive. Sometimes you’ll want to make arrays whose number of elements is given by the value of a variable. Memory allocation for this can obviously not be done during compilation, and hence it has to be done during program execution, that is, dynamically. Given the power of pointers, this is pretty easy in C++. When your code is being executed, there will be unused memory in the computer. This memory is called the heap memory. You can use this heap memory to allocate memory dynamically.")
                Case "The new and delete Keywords"
                    synth.Dispose()
                    synth = New System.Speech.Synthesis.SpeechSynthesizer
                    synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
                    synth.SpeakAsync("Dynamically allocating memory is pretty straightforward. You create a pointer of the required datatype and then use the ‘new’ keyword to allocate memory. Here you should remember that all pointers should be initialized. Dynamic allocation involves a lot of pointers, so you should make sure that they don’t have any valid addresses. Hence it’s necessary to initialize it to null P T R. In the second line of code, we take 4 bytes of memory from the heap and allocate the memory to pnum. Now pnum points to an int variable, and the variable can be used by using the indirection operator.")
                Case "New and Delete Keywords"
                    synth.Dispose()
                    synth = New System.Speech.Synthesis.SpeechSynthesizer
                    synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
                    synth.SpeakAsync("Sometimes the new operator may not be able to allocate the required amount of memory. In that case, you’ll get a runtime exception. You’ll learn how to deal with exceptions later. When you’re done using the pointer, you should use the delete operator to release the memory used by the variable, as shown. This is important as otherwise, the memory will not be available for other variables. When this happens, it’s called a memory leak.")
                Case "Dynamic Allocation for Arrays"
                    synth.Dispose()
                    synth = New System.Speech.Synthesis.SpeechSynthesizer
                    synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
                    synth.SpeakAsync("Dynamically allocating memory for arrays is not too different from that of normal variables. Assuming P num is a pointer to an int, here’s how you’d dynamically allocate it to an array. You've already learnt how to refer to an element in an array using pointer notation. Deleting dynamically allocated arrays is also only slightly different. Note the square brackets before the pointer name. You can write the same statement for any dimensioned array. After you release the memory used by a pointer, it’s important to reset the pointer by assigning it to null P T R.")
                Case "Dynamic Allocation for Multi-Dimensional Arrays"
                    synth.Dispose()
                    synth = New System.Speech.Synthesis.SpeechSynthesizer
                    synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
                    synth.SpeakAsync("Dynamic memory allocation for multi-dimensioned arrays is also somewhat similar to that of 1D arrays. If you know the dimensions of the array beforehand, it’s straightforward. In this case, you can use delete [] pnum to release the memory. But when the dimensions are variables, it’s more complicated. But if you have to allocate it with a variable as dimensions it’s slightly complicated. Here’s an example of initializing with 2D arrays.")
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Opens the code samples window and moves both of its tab controls to the example for this
    ''' lesson.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Show comes before the page selection; the selections are then made on the same
        ' CodeSamples instance that is displayed. Calling it again on an open window only brings
        ' it up, and the pages are reselected.
        CodeSamples.Show()
        CodeSamples.TabControl2.SelectedTab = CodeSamples.TabPage11
        ' This inner page is TabPage18, while Button3 picks TabPage19 under the same outer
        ' TabPage11.
        CodeSamples.TabControl3.SelectedTab = CodeSamples.TabPage18
    End Sub

    ''' <summary>
    ''' Toggles narration. Ticking stops speech, and clearing restarts the current tab's script from
    ''' the beginning.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Ticking swaps in a fresh, idle synthesizer. The old one is disposed so its speech stops,
        ' and synth still holds a usable object for the next Dispose call.
        If CheckBox1.Checked = True Then
            synth.Dispose()
            synth = New System.Speech.Synthesis.SpeechSynthesizer
        Else
            ' Clearing the box replays the selected tab's script, using the same titles and text
            ' as the Selected handler. Any change to a title or script has to be made in both
            ' places, or the two paths will narrate different things.
            Select Case TabControl1.SelectedTab.Text
                Case "Introduction"
                    ' Dispose stops the current speech. This matters, for example, if the box is
                    ' cleared again before a previous replay has finished.
                    synth.Dispose()
                    synth = New System.Speech.Synthesis.SpeechSynthesizer
                    synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
                    synth.SpeakAsync("Working with arrays with a fixed number of elements can be restrictive. Sometimes you’ll want to make arrays whose number of elements is given by the value of a variable. Memory allocation for this can obviously not be done during compilation, and hence it has to be done during program execution, that is, dynamically. Given the power of pointers, this is pretty easy in C++. When your code is being executed, there will be unused memory in the computer. This memory is called the heap memory. You can use this heap memory to allocate memory dynamically.")
                Case "The new and delete Keywords"
                    synth.Dispose()
                    synth = New System.Speech.Synthesis.SpeechSynthesizer
                    synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
                    synth.SpeakAsync("Dynamically allocating memory is pretty straightforward. You create a pointer of the required datatype and then use the ‘new’ keyword to allocate memory. Here you should remember that all pointers should be initialized. Dynamic allocation involves a lot of pointers, so you should make sure that they don’t have any valid addresses. Hence it’s necessary to initialize it to null P T R. In the second line of code, we take 4 bytes of memory from the heap and allocate the memory to pnum. Now pnum points to an int variable, and the variable can be used by using the indirection operator.")
                Case "New and Delete Keywords"
                    synth.Dispose()
                    synth = New System.Speech.Synthesis.SpeechSynthesizer
                    synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
                    synth.SpeakAsync("Sometimes the new operator may not be able to allocate the required amount of memory. In that case, you’ll get a runtime exception. You’ll learn how to deal with exceptions later. When you’re done using the pointer, you should use the delete operator to release the memory used by the variable, as shown. This is important as otherwise, the memory will not be available for other variables. When this happens, it’s called a memory leak.")
                Case "Dynamic Allocation for Arrays"
                    synth.Dispose()
                    synth = New System.Speech.Synthesis.SpeechSynthesizer
                    synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
                    synth.SpeakAsync("Dynamically allocating memory for arrays is not too different from that of normal variables. Assuming P num is a pointer to an int, here’s how you’d dynamically allocate it to an array. You've already learnt how to refer to an element in an array using pointer notation. Deleting dynamically allocated arrays is also only slightly different. Note the square brackets before the pointer name. You can write the same statement for any dimensioned array. After you release the memory used by a pointer, it’s important to reset the pointer by assigning it to null P T R.")
                Case "Dynamic Allocation for Multi-Dimensional Arrays"
                    synth.Dispose()
                    synth = New System.Speech.Synthesis.SpeechSynthesizer
                    synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
                    synth.SpeakAsync("Dynamic memory allocation for multi-dimensioned arrays is also somewhat similar to that of 1D arrays. If you know the dimensions of the array beforehand, it’s straightforward. In this case, you can use delete [] pnum to release the memory. But when the dimensions are variables, it’s more complicated. But if you have to allocate it with a variable as dimensions it’s slightly complicated. Here’s an example of initializing with 2D arrays.")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Works like Button1 but lands on TabPage19 in TabControl3, the second example for this
    ''' lesson.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        CodeSamples.Show()
        CodeSamples.TabControl2.SelectedTab = CodeSamples.TabPage11
        CodeSamples.TabControl3.SelectedTab = CodeSamples.TabPage19
    End Sub

    ''' <summary>
    ''' Disposing here ends any narration still playing when the window closes.
    ''' </summary>
    Private Sub Pointers_5_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' This is the only place in the class where synth is disposed without being replaced by a
        ' new instance.
        synth.Dispose()
    End Sub
End Class
