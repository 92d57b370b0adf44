' Presents a lesson on C++ copy constructors: a button shows sample C++ copy-constructor code in a
' message box, and each tab of TabControl1 reads its own explanation aloud. CheckBox1 works as a
' mute switch. While it is checked, tab changes stay silent. Unchecking it replays the narration
' for the tab already showing. Every narration goes through the shared synth field, which is
' disposed and recreated each time, and the form's closing handler releases whichever instance is
' current. The spoken texts appear twice, once in each handler, so a wording change must be made
' in both.
Imports System.Text

Public Class Copy_Constructor

    ''' <summary>
    ''' This field is reassigned each time speech starts or is muted, so it always holds the latest
    ''' synthesizer, and that is the only instance FormClosed releases.
    ''' </summary>
    Dim synth As New System.Speech.Synthesis.SpeechSynthesizer ' Speech Object

    ' Handles the Click Event of ButtonX2
    Private Sub ButtonX2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX2.Click

        ' AppendLine puts each C++ statement on its own line, so the message box shows the snippet
        ' laid out as code, ending with a trailing line break after the closing brace.
        Dim strTnD As New StringBuilder
        Dim strInput As String = ""
        strInput = "CMessage (const CMessage& msg)"
        strTnD.AppendLine(strInput)
        strTnD.AppendLine("{")
        ' In the displayed C++ code, the +1 leaves room for the terminating null character, so a
        ' message "Hi" gets len = 3.
        strTnD.AppendLine("size_t len = strlen(msg.pmessage) + 1;")
        strTnD.AppendLine("pmessage = new char[len];")
        strTnD.AppendLine("strcpy_s(pmessage, len, msg.pmessage);")
        strTnD.AppendLine("}")
        ' The same variable now holds the whole snippet. MessageBox.Show is modal, so this handler
        ' waits until the user dismisses it.
        strInput = strTnD.ToString
        MessageBox.Show(strInput)

    End Sub

    ' Event Handler for the forms Closing Event
    Private Sub Copy_Constructor_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Dispose halts audio output as the synthesizer is released, so narration does not carry
        ' on after the window closes.
        synth.Dispose()
    End Sub

    ' Handles the Selected Event of the Tabcontrol1 Control
    Private Sub TabControl1_Selected(sender As System.Object, e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected

        ' A checked box means narration is muted. Here nothing is spoken and synth is left alone,
        ' since the muting handler already stopped any speech.
        If CheckBox1.Checked = False Then
            ' Tabs are matched by their exact caption text, so renaming a tab in the designer
            ' silently drops its narration. A tab that matches no branch leaves any narration
            ' already playing to continue.
            Dim strSelectedTabText As String = TabControl1.SelectedTab.Text

            If strSelectedTabText = "Introduction" Then

                ' Disposing the old synthesizer cuts off any narration still playing from an
                ' earlier tab. A disposed instance cannot be reused, so a fresh one is made before
                ' speaking.
                synth.Dispose()
                synth = New System.Speech.Synthesis.SpeechSynthesizer()
                ' The voice is chosen again on every new instance because the setting belongs to
                ' the disposed object. The female hint picks a matching installed voice if one
                ' exists.
                synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
                ' SpeakAsync returns at once, so the user can keep switching tabs while speech
                ' plays, and each switch interrupts it through the dispose above.
                synth.SpeakAsync("When you allocate memory for member variables dynamically, there can be issues. " & _
                    "For our C Message class, the default copy constructor has problems. Consider these two statements shown. " & _
                    "The default copy constructor will take the address stored in the pointer member of message 1 and copy the address to the pointer member of message 2. " & _
                    "As a result, both the pointers of msg1 and msg2 have the same address, which means if you change the string from either of the objects, the " & _
                    "string will be changed in the other one too. If you destroy the pointer in one object, then the pointer in the other object will point to " & _
         "memory that has been released – and you know that’s not too good.")

            ElseIf strSelectedTabText = "Making a Copy Constructor" Then

                synth.Dispose()
                synth = New System.Speech.Synthesis.SpeechSynthesizer()
                synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
                ' This narration ends by pointing to the next tab, which assumes the "Pitfall" tab
                ' follows this one in TabControl1.
                synth.SpeakAsync("The solution is to provide your own copy constructor. " & _
                    "Shown is how you could do this for the C Message class. " & _
                    "Remember from an earlier tutorial that to avoid infinite calls to the copy constructor, the paramer must be a const reference. " & _
                    "The copy constructor shown first allocates memory to hold the string in msg1, storing the address in the data member of the new object, " & _
                    "and then copies the string from the initializing object. Hence the new object will be identical to but independent of the old one. " & _
                    "However, a pitfall can also occur even if you don’t initialize one object with another. In the next tab we show this pitfall.")

            ElseIf strSelectedTabText = "Pitfall" Then

                synth.Dispose()
                synth = New System.Speech.Synthesis.SpeechSynthesizer()
                synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
                synth.SpeakAsync("Consider the statements shown. " & _
                    "Here, we have made a function called Display Message that takes a C Message object and then calls the Show It method of that object. " & _
                    "In another function, we make a C Message object and make it store the text Random text. " & _
                    "We then call the Display Message function, passing this object. " & _
                    "There’s a pitfall here, and we’ll show the process of what happens. " & _
                    "The problem lies in the parameter the DisplayMessage function takes.")

            ElseIf strSelectedTabText = "Solution to Pitfall" Then

                synth.Dispose()
                synth = New System.Speech.Synthesis.SpeechSynthesizer()
                synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
                ' This tab gets the shortest narration, and it goes through the same stop,
                ' recreate and voice-selection steps as the longer ones.
                synth.SpeakAsync("If memory for a data member of a native C++ class is allocated dynamically, make sure you implement your own copy constructor.")

            End If
        End If

    End Sub

    ' Handles the CheckedChanged Event of CheckBox1
    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged

        ' Checking the box mutes. Disposing stops current speech immediately, and the replacement
        ' gives FormClosed and later narration a live object, though it is given no voice and
        ' nothing to say here.
        If CheckBox1.Checked = True Then
            synth.Dispose()
            synth = New System.Speech.Synthesis.SpeechSynthesizer()
        Else
            ' Unchecking replays the current tab's narration from the beginning, using the same
            ' captions and texts as TabControl1_Selected. Keep the two handlers in step when
            ' editing tabs or wording.
            Dim strSelectedTabText As String = TabControl1.SelectedTab.Text

            If strSelectedTabText = "Introduction" Then

                ' The dispose here stops any speech from the synthesizer created when the box was
                ' checked before this narration starts.
                synth.Dispose()
                synth = New System.Speech.Synthesis.SpeechSynthesizer()
                synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
                synth.SpeakAsync("When you allocate memory for member variables dynamically, there can be issues. " & _
                    "For our C Message class, the default copy constructor has problems. Consider these two statements shown. " & _
                    "The default copy constructor will take the address stored in the pointer member of message 1 and copy the address to the pointer member of message 2. " & _
                    "As a result, both the pointers of msg1 and msg2 have the same address, which means if you change the string from either of the objects, the " & _
                    "string will be changed in the other one too. If you destroy the pointer in one object, then the pointer in the other object will point to " & _
         "memory that has been released – and you know that’s not too good.")

            ElseIf strSelectedTabText = "Making a Copy Constructor" Then

                synth.Dispose()
                synth = New System.Speech.Synthesis.SpeechSynthesizer()
                synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
                synth.SpeakAsync("The solution is to provide your own copy constructor. " & _
                    "Shown is how you could do this for the C Message class. " & _
                    "Remember from an earlier tutorial that to avoid infinite calls to the copy constructor, the paramer must be a const reference. " & _
                    "The copy constructor shown first allocates memory to hold the string in msg1, storing the address in the data member of the new object, " & _
                    "and then copies the string from the initializing object. Hence the new object will be identical to but independent of the old one. " & _
                    "However, a pitfall can also occur even if you don’t initialize one object with another. In the next tab we show this pitfall.")

            ElseIf strSelectedTabText = "Pitfall" Then

                synth.Dispose()
                synth = New System.Speech.Synthesis.SpeechSynthesizer()
                synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
                synth.SpeakAsync("Consider the statements shown. " & _
                    "Here, we have made a function called Display Message that takes a C Message object and then calls the Show It method of that object. " & _
                    "In another function, we make a C Message object and make it store the text Random text. " & _
                    "We then call the Display Message function, passing this object. " & _
                    "There’s a pitfall here, and we’ll show the process of what happens. " & _
                    "The problem lies in the parameter the DisplayMessage function takes.")

            ElseIf strSelectedTabText = "Solution to Pitfall" Then

                ' As in every branch, dispose, new instance, voice choice and SpeakAsync must run
                ' in this order: speaking on the disposed object or before selecting the voice
                ' would not give the intended result.
                synth.Dispose()
                synth = New System.Speech.Synthesis.SpeechSynthesizer()
                synth.SelectVoiceByHints(System.Speech.Synthesis.VoiceGender.Female)
                synth.SpeakAsync("If memory for a data member of a native C++ class is allocated dynamically, make sure you implement your own copy constructor.")

            End If
        End If

    End Sub

End Class
