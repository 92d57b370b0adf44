' Reads a spoken narration aloud for each tab of a tutorial form, using one SpeechSynthesizer held
' in a form field. Selecting a tab, or clearing CheckBox1, looks up the selected tab's caption and
' speaks the matching text. Checking CheckBox1 silences narration. Each speech request first
' disposes the current synthesizer and builds a new one, so the field points at the instance now
' speaking, and the closing handler disposes whatever instance is left.
Imports System.Speech.Synthesis

Public Class Multifile_1
    ''' <summary>
    ''' All three handlers share this field. It is reassigned on every speech request and on muting,
    ''' so no code should keep an older reference to it.
    ''' </summary>
    Dim synth As New SpeechSynthesizer

    ''' <summary>
    ''' Releases the last synthesizer created by either handler, after which the field refers to a
    ''' disposed object.
    ''' </summary>
    Private Sub Multifile_1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        synth.Dispose()

    End Sub

    ''' <summary>
    ''' Runs after the user switches tabs; narration happens only while CheckBox1 is cleared, so a
    ''' checked box acts as mute.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        If CheckBox1.Checked = False Then
            ' Matching is on the exact tab caption, so renaming a tab without changing its Case
            ' string leaves that tab silent. Captions not listed fall through with nothing spoken,
            ' and any current speech is left running.
            Select Case TabControl1.SelectedTab.Text
                Case "Getting Started"
                    ' Disposing before recreating keeps a single synthesizer in the field. For
                    ' example, moving from "Getting Started" to "The Generic Class Wizard" drops
                    ' the first instance and starts the wizard text on a new one.
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    ' A fresh instance starts with the default voice, so the female hint must be
                    ' set again after each recreation.
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    ' SpeakAsync returns at once, so the form stays responsive while the text is
                    ' read. These strings are repeated in CheckBox1_CheckedChanged and must be
                    ' edited in both places to stay in step.
                    synth.SpeakAsync("Before you can write code to use the C Box class, you need to put everything together into a whole. This time, we'll take a different approach. We start by creating a Win 32 Console Application project, and checking the Empty Project option. You can now use Visual Studio to create a skeleton for our C Box class. Go to Class View in Visual Studio (you might find it in the View tab). Right click the project name and select Add Class. Now select C++ class in the right pane and press enter. You'll now get the Generic C++ Class Wizard as shown in the next tab.")
                Case "The Generic Class Wizard"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Fill in the Class name as C Box. Visual Studio should fill up the dot H file as Box dot H and dot C P P file as Box dot C P P. Leave the other fields as they are. In the real world, this is how you’ll code. All your classes will be made like this. The C P P file will contain the function definitions with the code.")
                Case "The #pragma once Directive"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("If you click the arrow next to your project’s name in the Class View, you’ll see that C Box has been added. The header file starts with the line, hash pragma once. This preprocessor directive prevents the file from being included in the source code more than once. Usually, a class definition will be included in many files of a project since each file that references the name of a class will need access to its definition. If a header file itself has #include directives to other header files, then these header files can end up appearing multiple times in the source code. But having more than one definition of a class in a build is not allowed and hence will cause a compiler error. The hash pragma once directive will ensure this doesn’t happen.")
                Case "Examining the box.cpp File"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("As of now, the box.cpp file simply has a hash include directive to include the Box dot H file, and blank constructors and destructors for the class. We'll first add the data members of the class in the header file and then come back to filling up the box dot C P P file.")
            End Select
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Checking the box swaps in a new synthesizer that is given nothing to speak, which is how
        ' narration is muted.
        If CheckBox1.Checked = True Then
            synth.Dispose()
            synth = New SpeechSynthesizer
        Else
            Select Case TabControl1.SelectedTab.Text
                Case "Getting Started"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Before you can write code to use the C Box class, you need to put everything together into a whole. This time, we'll take a different approach. We start by creating a Win 32 Console Application project, and checking the Empty Project option. You can now use Visual Studio to create a skeleton for our C Box class. Go to Class View in Visual Studio (you might find it in the View tab). Right click the project name and select Add Class. Now select C++ class in the right pane and press enter. You'll now get the Generic C++ Class Wizard as shown in the next tab.")
                Case "The Generic Class Wizard"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Fill in the Class name as C Box. Visual Studio should fill up the dot H file as Box dot H and dot C P P file as Box dot C P P. Leave the other fields as they are. In the real world, this is how you’ll code. All your classes will be made like this. The C P P file will contain the function definitions with the code.")
                Case "The #pragma once Directive"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("If you click the arrow next to your project’s name in the Class View, you’ll see that C Box has been added. The header file starts with the line, hash pragma once. This preprocessor directive prevents the file from being included in the source code more than once. Usually, a class definition will be included in many files of a project since each file that references the name of a class will need access to its definition. If a header file itself has #include directives to other header files, then these header files can end up appearing multiple times in the source code. But having more than one definition of a class in a build is not allowed and hence will cause a compiler error. The hash pragma once directive will ensure this doesn’t happen.")
                Case "Examining the box.cpp File"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("As of now, the box.cpp file simply has a hash include directive to include the Box dot H file, and blank constructors and destructors for the class. We'll first add the data members of the class in the header file and then come back to filling up the box dot C P P file.")
            End Select
        End If
    End Sub
End Class
