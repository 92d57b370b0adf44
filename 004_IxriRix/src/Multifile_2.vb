' Narrates a set of tutorial slides. Each tab of TabControl1 is one slide, and choosing a tab
' reads that slide's paragraph aloud in a female voice. CheckBox1 works as a mute switch: while it
' is checked no narration starts, and checking it cuts off the current speech. All speech goes
' through the single synth field, which each narration disposes and replaces, and the form
' disposes it again when it closes. Button1 opens a lesson web page and does not touch the speech
' state.
Imports System.Speech.Synthesis
Public Class Multifile_2
    ''' <summary>
    ''' Holds one synthesizer at a time, shared by both handlers. It starts as an idle instance
    ''' built with the form, so the first Dispose in any handler always has an object to release.
    ''' After muting, it keeps the disposed instance until a matching tab triggers narration again.
    ''' </summary>
    Dim synth As New SpeechSynthesizer
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Process.Start with a web address hands it to the shell, which opens it in whatever
        ' handler is registered for it, usually the default browser.
        System.Diagnostics.Process.Start("https://files.example/lessons/multifile-code-update")
    End Sub

    Private Sub Multifile_2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Dispose stops any narration still playing as the synthesizer is released with the form.
        synth.Dispose()
    End Sub

    ''' <summary>
    ''' Selected fires after the new tab is already current, so SelectedTab refers to the slide just
    ''' chosen. If a tab's caption matches none of the cases, nothing is disposed, and any narration
    ''' from the previous slide keeps playing.
    ''' </summary>
    Private Sub TabControl1_Selected(sender As Object, e As TabControlEventArgs) Handles TabControl1.Selected
        ' A checked box means muted, so switching tabs while muted starts nothing.
        If CheckBox1.Checked = False Then
            ' Matching uses the tab's visible caption text, so renaming a tab in the designer
            ' silently stops its narration unless the Case string here and in
            ' CheckBox1_CheckedChanged is changed to match.
            Select Case TabControl1.SelectedTab.Text
                Case "Adding Data Members"
                    ' The old instance is disposed before it is replaced, so its unfinished text
                    ' does not play alongside the new slide's text.
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    ' Each case uses the same hint, so every slide is read by the same installed
                    ' voice.
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    ' SpeakAsync returns at once, leaving the form responsive. The speech keeps
                    ' playing until it ends or until this instance is disposed by the next tab
                    ' change, by muting, or by closing the form.
                    synth.SpeakAsync("We’ll first add the length, width and height of the class. Data members are added in the header file. You can see that in the header file, you have a public section. Now, make a private section and then add the definitions for the data members.")
                Case "Defining the Constructor"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("We’ll need to modify the given constructor so that it has default values. Now you can write the code for the constructor. Go to the box dot C P P file and modify the constructor as shown. Remember to make sure that the initializers for the parameters of a member function should only appear in the function prototype.")
                ' These six narration texts are repeated word for word in
                ' CheckBox1_CheckedChanged, so an edit to a slide's wording must be made in both
                ' places or the two paths will read different text.
                Case "Adding Methods"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Till now, you defined function members within the class definition and hence these were automatically inline. You can enter the code in the class definition for these functions manually, or, use the Add Member Function Wizard. The problem with simply defining these functions in the dot C P P file and adding the inline keyword is that these end up being non-real functions. Since these functions need to be inserted at the function call, the definitions to these functions need to be available during compilation of the file that contains these function calls. If they’re not, you get linker errors.  To avoid this, you need to include the definitions for inline functions in the dot H file. We’ll show you how to add the function using the Add Member Function Wizard.")
                Case "Add Member Function Wizard"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Go to the Class View, right click the class name C Box, and then select Add Add Function. The Add Member Function Wizard is displayed. We’ll first add the Get Height method of the class. We specify the return type as double you can select from the drop down or type it in. Check the Inline box and type in the function name. Since we have no parameters for this function, leave everything else as they are and click OK. Do the same thing for the Get Width, Get Length and Volume functions.")
                Case "Coding the Methods"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("As you can see, an additional public section has been made for the inline functions. You should make sure the return types for the functions are correct. Also, change the functions to const, and add the code as shown.")
                ' For example, choosing this tab while unmuted disposes whatever was speaking,
                ' builds a fresh synthesizer, and reads only this slide's paragraph.
                Case "Adding Non-Inline Methods"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("You can add the non-inline functions the same way, using the Add Member Function Wizard. Only this time, we do not check the Inline box. Set the Return type as CBox, Function Name as operator+, parameter name as box, Parameter Type as const C Box ampersand. Click OK. You might need to change the function definitions in the dot H and dot C P P file. Here’s the code you need to change it to. The blue box is in the dot H file and the green box is for the dot C P P file. Repeat this process for the operator asterik and operator divide functions.")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Runs on every toggle of CheckBox1, both checking and unchecking, and never consults the
    ''' tab-change event. Muting and unmuting therefore take effect at once instead of waiting for
    ''' the next slide.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ' Muting only releases the synthesizer to silence it and creates no replacement. Any
            ' later narration path disposes this field again before replacing it, so the field is
            ' never used to speak while disposed.
            synth.Dispose()
        Else
            ' Unmuting restarts the current slide's paragraph from the beginning, so the listener
            ' hears the slide already on screen without having to switch tabs.
            Select Case TabControl1.SelectedTab.Text
                Case "Adding Data Members"
                    ' The field may already be disposed here if the box was checked earlier; the
                    ' Dispose call is still made so the sequence matches the tab handler exactly.
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("We’ll first add the length, width and height of the class. Data members are added in the header file. You can see that in the header file, you have a public section. Now, make a private section and then add the definitions for the data members.")
                Case "Defining the Constructor"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("We’ll need to modify the given constructor so that it has default values. Now you can write the code for the constructor. Go to the box dot C P P file and modify the constructor as shown. Remember to make sure that the initializers for the parameters of a member function should only appear in the function prototype.")
                Case "Adding Methods"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Till now, you defined function members within the class definition and hence these were automatically inline. You can enter the code in the class definition for these functions manually, or, use the Add Member Function Wizard. The problem with simply defining these functions in the dot C P P file and adding the inline keyword is that these end up being non-real functions. Since these functions need to be inserted at the function call, the definitions to these functions need to be available during compilation of the file that contains these function calls. If they’re not, you get linker errors.  To avoid this, you need to include the definitions for inline functions in the dot H file. We’ll show you how to add the function using the Add Member Function Wizard.")
                Case "Add Member Function Wizard"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Go to the Class View, right click the class name C Box, and then select Add Add Function. The Add Member Function Wizard is displayed. We’ll first add the Get Height method of the class. We specify the return type as double you can select from the drop down or type it in. Check the Inline box and type in the function name. Since we have no parameters for this function, leave everything else as they are and click OK. Do the same thing for the Get Width, Get Length and Volume functions.")
                Case "Coding the Methods"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("As you can see, an additional public section has been made for the inline functions. You should make sure the return types for the functions are correct. Also, change the functions to const, and add the code as shown.")
                Case "Adding Non-Inline Methods"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    ' This is the last case. Like the others, it replaces the synthesizer before
                    ' speaking so that no earlier text overlaps the replayed slide.
                    synth.SpeakAsync("You can add the non-inline functions the same way, using the Add Member Function Wizard. Only this time, we do not check the Inline box. Set the Return type as CBox, Function Name as operator+, parameter name as box, Parameter Type as const C Box ampersand. Click OK. You might need to change the function definitions in the dot H and dot C P P file. Here’s the code you need to change it to. The blue box is in the dot H file and the green box is for the dot C P P file. Repeat this process for the operator asterik and operator divide functions.")
            End Select
        End If
    End Sub
End Class
