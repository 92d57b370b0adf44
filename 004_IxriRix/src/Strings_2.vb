' Reads a short lesson aloud for whichever tab of the form is showing, and a checkbox acts as a
' mute switch. Selecting a tab and unchecking the box both run the same steps: dispose the current
' synthesizer, create a new one, pick a female voice and start speaking the text that matches the
' tab's caption. Checking the box silences speech by swapping in an idle synthesizer, and closing
' the form disposes whatever instance is current.
Imports System.Speech.Synthesis

Public Class Strings_2
    ''' <summary>
    ''' One synthesizer serves the whole form. It is replaced whenever narration restarts, so this
    ''' field must always hold a live instance for the Dispose calls below.
    ''' </summary>
    Dim synth As New SpeechSynthesizer
    Private Sub Strings_2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Dispose stops the speaking voice as the instance is released when the form closes.
        synth.Dispose()
    End Sub
    ''' <summary>
    ''' This handler runs after the new tab is already current, so SelectedTab names the page just
    ''' chosen. While the box is checked, nothing happens and the synthesizer stays silent.
    ''' </summary>
    Private Sub TabControl1_Selected(sender As Object, e As TabControlEventArgs) Handles TabControl1.Selected

        If CheckBox1.Checked = False Then
            ' Matching uses the exact caption text. A tab whose caption matches no case leaves any
            ' narration that is already playing untouched.
            Select Case TabControl1.SelectedTab.Text
                Case "The at and substr Functions"

                    ' Disposing first cuts off the previous tab's speech so that two narrations
                    ' never overlap. A new instance is needed because a disposed one cannot speak.
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    ' The voice hint applies only to this new instance, so it is set again after
                    ' every replacement.
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    ' SpeakAsync returns at once, which keeps the form responsive while speech
                    ' continues until it ends or the instance is disposed.
                    synth.SpeakAsync("You can refer to a character in a string by the brackets operator, just as you would do with arrays. But strings also give you an at function for the same purpose. There’s a difference, however. The bracket operator is faster in execution, but the at function is safer. The at function throws an out_of_range exception when the index is out of bounds of the string. This check is not done by the bracket operator. The sub S T R function extracts a substring from a string. The first parameter is the index of the first character. The second parameter is the number of characters to be taken in the substring.")


                Case "The append Function"

                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("The append function lets you add one or more characters or strings at the end of a string. Shown are the different versions. The append function calls a reference to the object for which it was called, and hence you could write the given code as shown.")

                Case "Modifying Strings"

                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("There’s another version of append that lets you append a part of a string to another. The first argument is the string from which to append. The second argument is the location of the first character, and the third argument specifies the number of characters. If you need to add a character at the end of a string, you can also use the push back function. This adds the specified character at the end of the string. There's also a pop back function that adds a character at the beginning of a string.")

            End Select
        End If

    End Sub

    ''' <summary>
    ''' This fires on both checking and unchecking. Unchecking does not resume where speech was cut
    ''' off; it restarts the current tab's text from its beginning.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged

        If CheckBox1.Checked = True Then

            synth.Dispose()
            ' A fresh, silent instance keeps later Dispose calls on a live object, which
            ' a disposed one would not allow.
            synth = New SpeechSynthesizer()

        Else

            ' These cases mirror the tab handler's cases, so a caption changed in one Select must
            ' be changed in the other for narration to stay in step.
            Select Case TabControl1.SelectedTab.Text
                Case "The at and substr Functions"

                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("You can refer to a character in a string by the brackets operator, just as you would do with arrays. But strings also give you an at function for the same purpose. There’s a difference, however. The bracket operator is faster in execution, but the at function is safer. The at function throws an out_of_range exception when the index is out of bounds of the string. This check is not done by the bracket operator. The sub S T R function extracts a substring from a string. The first parameter is the index of the first character. The second parameter is the number of characters to be taken in the substring.")


                Case "The append Function"

                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("The append function lets you add one or more characters or strings at the end of a string. Shown are the different versions. The append function calls a reference to the object for which it was called, and hence you could write the given code as shown.")

                Case "Modifying Strings"

                    ' As in each case, the order is dispose, recreate, choose the voice, then
                    ' speak. Speaking before the voice is chosen would use the default voice.
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("There’s another version of append that lets you append a part of a string to another. The first argument is the string from which to append. The second argument is the location of the first character, and the third argument specifies the number of characters. If you need to add a character at the end of a string, you can also use the push back function. This adds the specified character at the end of the string. There's also a pop back function that adds a character at the beginning of a string.")

            End Select

        End If
    End Sub
End Class
