' When a tab is selected, the form reads aloud an explanation chosen by matching the tab's caption
' against five exact strings. The class keeps one speech synthesizer in a field. Each matching
' branch replaces it with a fresh female-voiced instance and starts asynchronous speech, so the
' handler returns at once while narration plays. A tab whose caption matches none of the five
' leaves any current narration running. Closing the form cancels queued speech and disposes the
' synthesizer.
Imports System.Speech
Imports System.Speech.Synthesis

Public Class EnumCLR
    ''' <summary>
    ''' The field initializer creates the first synthesizer, so the first Dispose in either handler
    ''' always has an instance to release.
    ''' </summary>
    Private synth As New Speech.Synthesis.SpeechSynthesizer
    ''' <summary>
    ''' Branches are chosen by the visible caption text, so renaming a tab in the designer silently
    ''' stops its narration.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        If TabControl1.SelectedTab.Text = "Introduction" Then
            ' Disposing and recreating silences the previous narration before the next
            ' one starts; a disposed synthesizer cannot be reused, hence the new instance.
            synth.Dispose()
            synth = New SpeechSynthesizer()
            ' The voice hint has to be applied to each new instance, because the setting on the
            ' disposed synthesizer does not carry over.
            synth.SelectVoiceByHints(VoiceGender.Female)
            ' SpeakAsync queues the text and returns immediately, which keeps the form responsive
            ' during playback.
            synth.SpeakAsync("Enumerations in C++ CLI are different from those in ISO IEC C++. Shown is how you declare an enumeration in CLR. This defines an enumeration type Season, and variables of this type can only take the 4 values defined. To make a new Season variable, you write the code shown. Note that we write enum class to define an enumeration. These two together make a keyword in C++/CLI. This means that the enumeration constants defined are objects, not simply values. By default, these are objects of type Int32, which means they hold a 32-bit integer value. But to use it as an integer, you must first cast it to type int.")

        ElseIf TabControl1.SelectedTab.Text = "Enum Example" Then
            ' This is the same dispose, recreate, voice and speak sequence as the Introduction
            ' branch; only the spoken text differs.
            synth.Dispose()
            synth = New SpeechSynthesizer()
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("Since it is a class type, the declaration of Seasons is done at a global scope. To obtain the value that corresponds to Spring, you must explicitly cast it to an integer and then use it. As you can see from experimenting, the values start from 0. So Autumn is 0, Winter is 1, Spring is 2 and Summer is 3.")

        ElseIf TabControl1.SelectedTab.Text = "Specifying Types for Enum Constants" Then
            synth.Dispose()
            synth = New SpeechSynthesizer()
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("The constants in a CLR enumeration can be any of the datatypes shown. To specify the type for constants in an enumeration, you modify the declaration as shown. The first constant will have 0, and the successive constants will be assigned in ascending sequence. Here, you should cast it to char to get the value.")

        ElseIf TabControl1.SelectedTab.Text = "Specifying Values for Enum Constants" Then
            synth.Dispose()
            synth = New SpeechSynthesizer()
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("Most of the time, you don’t want the default values for your enumeration constants. You can change the values they take, as shown by the examples. Note that the values which the constants have need not be unique. When a value is not specified, it starts counting from the last specified value. In the example, two has 2, three has 3, and so on. In the case of bool, all the constants should be given values.")

        ElseIf TabControl1.SelectedTab.Text = "Using Enums as Flags" Then
            synth.Dispose()
            synth = New SpeechSynthesizer()
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("Enumerations can also represent flags or status bits for something. Most hardware storage devices use status bits or flags to record events of some type. If you define an enumeration to represent flags then you need to use attributes. These are additional pieces of info that you add to statements to instruct the compiler to modify the code in some way. Shown is how you define an enum with flags. The Flags attribute tells the compiler that the constants are single bit values. It also tells the compiler to treat a variable of type Flags as a collection of flag bits rather than a single value.")
        End If
    End Sub

    Private Sub EnumCLR_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Pending asynchronous speech is cancelled before disposal so that no queued prompt
        ' outlives the window.
        synth.SpeakAsyncCancelAll()
        synth.Dispose()
    End Sub
End Class
