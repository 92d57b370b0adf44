' Reads tutorial passages about strings aloud on a Windows form, choosing the passage by the text
' of the selected tab. Both handlers share the one SpeechSynthesizer field. Each time a passage is
' to be read, they dispose the current synthesizer, create a fresh one, ask for a female voice and
' start speaking asynchronously, so a new passage replaces the old one instead of queueing behind
' it. CheckBox1 works as a mute: checking it disposes the synthesizer, and unchecking it reads the
' current tab's passage again. Closing the form disposes whichever synthesizer is current.
Imports System.Speech.Synthesis

Public Class Strings_1

    ''' <summary>
    ''' The handlers replace this object rather than reuse it. After CheckBox1 is checked it holds a
    ''' disposed synthesizer until a tab switch or an uncheck assigns a new one.
    ''' </summary>
    Dim synth As New SpeechSynthesizer

    ''' <summary>
    ''' Disposing here ends any asynchronous speech still playing when the form closes.
    ''' </summary>
    Private Sub Strings_1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        synth.Dispose()
    End Sub

    ''' <summary>
    ''' The tab text must match a case label exactly. A tab whose text matches none of the three
    ''' reads nothing and leaves the previous synthesizer, and any speech it is still playing,
    ''' untouched.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected


        ' While CheckBox1 is checked, changing tabs stays silent, and no new synthesizer is
        ' created.
        If CheckBox1.Checked = False Then
            Select Case TabControl1.SelectedTab.Text
                Case "Introduction"

                    ' SpeakAsync returns at once, so the previous passage may still be playing.
                    ' Disposing the old synthesizer before making a new one ends that speech, so
                    ' two passages never overlap.
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    ' This asks for any installed voice whose gender is female.
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Earlier we briefly discussed about strings. Here, we’ll go in depth. The string header file defines string" & _
                                    " and wide string, which are instances of the class template basic string. string is defined by basic string" & _
                                    " character, and wstring by basic string wide character.  We'll only be discussing string here, since both are" & _
                                    " from the same class template. You can define a string object the way you do with other objects, and can" & _
                                    " initialize it to string literals as shown.")

                Case "Input and Length"

                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Simple operations with strings are easier than with character arrays. To find the length of a string, you simply" & _
                                    " use the length property as message dot length. Inputting a string is also straightforward – you can simply" & _
                                    " use C in. However, this ignores spaces and stops reading input when a space is encountered. Hence, it’s" & _
                                    " better to use the shown code. This reads a full line of input. If you don’t initialize a string during" & _
                                    " declaration, it’s initialized to an empty string.")

                Case "Concatenating Strings"

                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Concatenation is possible because the string class implements the operator plus function." & _
                                        " You can also concatenate a string and a character.The string class also implements the operator" & _
                                        " plus equals function. In the operator plus function, a new string object is created and returned." & _
                                        " In the operator plus equals function, no new object is created.")

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Checking the box only disposes the synthesizer, which stops the current speech without
    ''' creating a replacement. Unchecking it restarts the selected tab's passage from its
    ''' beginning, not from where it was cut off.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            synth.Dispose()
        Else
            ' These cases and passages duplicate those in TabControl1_Selected. Any change to a
            ' tab name or a text must be made in both places, or unmuting and switching tabs will
            ' read different things.
            Select Case TabControl1.SelectedTab.Text
                Case "Introduction"

                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Earlier we briefly discussed about strings. Here, we’ll go in depth. The string header file defines string" & _
                                    " and wide string, which are instances of the class template basic string. string is defined by basic string" & _
                                    " character, and wstring by basic string wide character.  We'll only be discussing string here, since both are" & _
                                    " from the same class template. You can define a string object the way you do with other objects, and can" & _
                                    " initialize it to string literals as shown.")

                Case "Input and Length"

                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Simple operations with strings are easier than with character arrays. To find the length of a string, you simply" & _
                                    " use the length property as message dot length. Inputting a string is also straightforward – you can simply" & _
                                    " use C in. However, this ignores spaces and stops reading input when a space is encountered. Hence, it’s" & _
                                    " better to use the shown code. This reads a full line of input. If you don’t initialize a string during" & _
                                    " declaration, it’s initialized to an empty string.")

                Case "Concatenating Strings"

                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Concatenation is possible because the string class implements the operator plus function." & _
                                        " You can also concatenate a string and a character.The string class also implements the operator" & _
                                        " plus equals function. In the operator plus function, a new string object is created and returned." & _
                                        " In the operator plus equals function, no new object is created.")
            End Select
        End If
    End Sub
End Class
