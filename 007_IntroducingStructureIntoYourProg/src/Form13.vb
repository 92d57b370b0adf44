' Reads lesson text aloud for whichever tab is selected, using a single speech synthesizer held in
' the synth field, and uses CheckBox1 as a mute switch. Load speaks a welcome and starts the label
' slide-in. Changing tabs while unmuted, or unmuting, picks the passage by the selected tab's
' caption and speaks it on a fresh synthesizer. Muting only swaps in a fresh, silent synthesizer.
' Two buttons open further forms, and closing this form disposes whichever synthesizer is current,
' so every handler that replaces synth must leave the new instance in the field.
Imports System.Speech.Synthesis

''' <summary>
''' Narration state lives entirely in synth and CheckBox1.Checked; no other field records which tab
''' was last read or whether speech is playing.
''' </summary>
Public Class Form13

    ''' <summary>
    ''' The one synthesizer the form speaks through. Handlers never reuse it for new text: they
    ''' dispose it and put a fresh instance here, so queued speech from an earlier tab is
    ''' dropped instead of playing first.
    ''' </summary>
    Dim synth As New System.Speech.Synthesis.SpeechSynthesizer()


    ' ==============================================================================================================================================
    '   Create event handler to load the welcome message, and slide in the text.
    ' ==============================================================================================================================================

    Private Sub Form13_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The voice hint applies only to this instance, so each handler below that creates a new
        ' synthesizer before speaking has to repeat the call, or that passage would use the
        ' default voice.
        synth.SelectVoiceByHints(VoiceGender.Female)
        ' SpeakAsync returns at once, so Load goes on to the label lines while the welcome is
        ' still being spoken.
        synth.SpeakAsync("Welcome! We'll now learn about Functions in CLR Programming. Please proceed to the next tab.")
        Label1.Hide()
        VertSlide.Show(Label1, False)
    End Sub


    ' ===============================================================================================================================================
    '   Create event handler to toggle mute. When mute is enabled, any speech in progress will be stopped. When mute is disabled, speech will restart.
    ' ===============================================================================================================================================

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Checked means muted: disposing ends speech in progress and drops anything queued, and
        ' the replacement is left idle with no voice chosen, because only the speaking paths set a
        ' voice.
        If CheckBox1.Checked Then
            synth.Dispose()
            synth = New System.Speech.Synthesis.SpeechSynthesizer()
        Else
            ' Unmuting reads the current tab's passage from its beginning rather than resuming.
            ' For example, muting halfway through "Arguments to main()" and then unchecking the
            ' box plays that whole passage again. A caption matching none of the three strings
            ' leaves the idle synthesizer silent.
            If TabControl1.SelectedTab.Text = "Introduction" Then
                synth.Dispose()
                synth = New System.Speech.Synthesis.SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                ' This passage and the two below are duplicated word for word in
                ' TabControl1_Selected, so a change to the lesson text must be made in both
                ' handlers.
                synth.SpeakAsync("Functions in CLR Programming. For the most part, functions in a CLR program work in exactly the same way as in a native program. Of course, you deal in handles and tracking references when programming for the CLR, not native pointers and references, and that introduces some differences: Function parameters and return values in a CLR program can be value class types, tracking handles, tracking references, and interior pointers. When a parameter is an array, a separate parameter for the size of the array is not required, because CLR arrays have the size built into the Length property. You cannot do address arithmetic with array parameters in a CLR program, so you must always use array indexing. Returning a handle to memory you have allocated on the CLR heap is not a problem because the garbage collector takes care of releasing the memory when it is no longer in use. The mechanism for accepting a variable number of arguments in CLR is different from the native C++ mechanism. Accessing command-line arguments in main() in a CLR program is also different from the native C++ mechanism.")

            ElseIf TabControl1.SelectedTab.Text = "Variable no. of Arguments" Then
                synth.Dispose()
                synth = New System.Speech.Synthesis.SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                ' Same replace, choose a female voice, then speak sequence as the Introduction
                ' branch, so a passage from another tab can never play ahead of this one.
                synth.SpeakAsync("Functions accepting a variable number of arguments. The CLR language provides for a variable number of arguments by allowing you to specify the parameter list as an array with the array specification preceded by an ellipsis. Here’s an example of a function with this parameter list. The sum() function here accepts any number of arguments of type int. To process the arguments, you just access the elements of the array args. Because it is a CLR array, the number of elements is recorded as its Length property, so you have no problem determining the number of arguments in the body of the function. This mechanism is also an improvement over the native C++ mechanism you saw earlier because it is type-safe. The arguments clearly have to be of type int to be accepted by this function. Here is an example.")

            ElseIf TabControl1.SelectedTab.Text = "Arguments to main()" Then
                synth.Dispose()
                synth = New System.Speech.Synthesis.SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                ' Shortest passage. Like the others, it is queued on a synthesizer that has
                ' nothing else queued, so it starts immediately.
                synth.SpeakAsync("Arguments to main. You can see from the previous example that there is only one parameter to the main() function in a CLR program, and it is an array of elements of type String. Accessing and processing command-line arguments in a CLR program boils down to just accessing the elements in the array parameter. Here is an example.")
            End If
        End If
    End Sub

    ' ==============================================================================================================================================
    '   Create event handler to read out tab contents.
    ' ==============================================================================================================================================

    Private Sub TabControl1_Selected(sender As Object, e As TabControlEventArgs) Handles TabControl1.Selected
        ' While muted, switching tabs speaks nothing and leaves synth untouched; the passage for
        ' the tab that is selected when the box is unchecked is then read by
        ' CheckBox1_CheckedChanged instead.
        If CheckBox1.Checked = False Then
            ' Tabs are matched by exact, case-sensitive caption text, so renaming a tab in the
            ' designer silently stops its narration in this handler and in the mute handler.
            If TabControl1.SelectedTab.Text = "Introduction" Then
                ' The order must stay Dispose, then New. A new instance is what clears the
                ' queue, because SpeakAsync only queues text behind whatever is still speaking.
                synth.Dispose()
                synth = New System.Speech.Synthesis.SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Functions in CLR Programming. For the most part, functions in a CLR program work in exactly the same way as in a native program. Of course, you deal in handles and tracking references when programming for the CLR, not native pointers and references, and that introduces some differences: Function parameters and return values in a CLR program can be value class types, tracking handles, tracking references, and interior pointers. When a parameter is an array, a separate parameter for the size of the array is not required, because CLR arrays have the size built into the Length property. You cannot do address arithmetic with array parameters in a CLR program, so you must always use array indexing. Returning a handle to memory you have allocated on the CLR heap is not a problem because the garbage collector takes care of releasing the memory when it is no longer in use. The mechanism for accepting a variable number of arguments in CLR is different from the native C++ mechanism. Accessing command-line arguments in main() in a CLR program is also different from the native C++ mechanism.")

            ElseIf TabControl1.SelectedTab.Text = "Variable no. of Arguments" Then
                ' Replacing the synthesizer here is what cuts off an unfinished Introduction
                ' passage when the user moves on to this tab.
                synth.Dispose()
                synth = New System.Speech.Synthesis.SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Functions accepting a variable number of arguments. The CLR language provides for a variable number of arguments by allowing you to specify the parameter list as an array with the array specification preceded by an ellipsis. Here’s an example of a function with this parameter list. The sum() function here accepts any number of arguments of type int. To process the arguments, you just access the elements of the array args. Because it is a CLR array, the number of elements is recorded as its Length property, so you have no problem determining the number of arguments in the body of the function. This mechanism is also an improvement over the native C++ mechanism you saw earlier because it is type-safe. The arguments clearly have to be of type int to be accepted by this function. Here is an example.")

            ElseIf TabControl1.SelectedTab.Text = "Arguments to main()" Then
                ' The last branch. Any other tab caption falls through with the previous passage
                ' still speaking, because nothing disposes synth in that case.
                synth.Dispose()
                synth = New System.Speech.Synthesis.SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Arguments to main. You can see from the previous example that there is only one parameter to the main() function in a CLR program, and it is an array of elements of type String. Accessing and processing command-line arguments in a CLR program boils down to just accessing the elements in the array parameter. Here is an example.")
            End If
        End If
    End Sub

    ' ==============================================================================================================================================
    '   Create event handler to open Form14.
    ' ==============================================================================================================================================

    Private Sub GlassButton1_Click(sender As Object, e As EventArgs) Handles GlassButton1.Click
        ' Form14 here is the Visual Basic default instance, so repeated clicks show the same form
        ' rather than new ones. This form's narration keeps playing while Form14 is shown.
        Form14.Show()
    End Sub

    ' ==============================================================================================================================================
    '   Create event handler to open Form15.
    ' ==============================================================================================================================================

    Private Sub GlassButton2_Click(sender As Object, e As EventArgs) Handles GlassButton2.Click
        ' Same default-instance behaviour as the Form14 button: the current narration is not
        ' stopped when Form15 is shown.
        Form15.Show()
    End Sub

    ''' <summary>
    ''' Runs once when this form closes. It is the only place the last synthesizer is released,
    ''' since every other Dispose call is followed by a replacement.
    ''' </summary>
    Private Sub Form13_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Disposes whichever instance is current at close, whether it is mid-passage, idle after
        ' muting, or the one created at construction, and stops any passage still queued on it.
        synth.Dispose()
    End Sub
End Class
