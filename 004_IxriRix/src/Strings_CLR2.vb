' Narrates the lesson text for whichever tab of this Windows Forms page is showing, using a speech
' synthesizer field shared by the tab, checkbox and close handlers. Changing tabs, or unchecking
' the checkbox, disposes the current synthesizer and creates a new one with a female voice hint
' before speaking asynchronously. Checking the checkbox replaces the synthesizer without speaking,
' which mutes narration. Two buttons open the CodeSamples form on particular nested tab pages.
' Closing the form disposes whichever synthesizer is current.
Imports System
Imports System.Windows.Forms
Imports System.Speech.Synthesis

Public Class Strings_CLR2
    ''' <summary>
    ''' Holds the only reference to the active synthesizer. Each handler swaps in a new instance
    ''' instead of reusing this one, so later speech never queues behind earlier speech on the same
    ''' object.
    ''' </summary>
    Dim synth As New SpeechSynthesizer
    ''' <summary>
    ''' Runs after the newly chosen tab becomes selected, so SelectedTab already refers to it. When
    ''' the checkbox is checked, narration is muted and nothing here runs. Tabs are matched by their
    ''' exact caption text. A caption that matches no Case speaks nothing and leaves the previous
    ''' synthesizer in place.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        If CheckBox1.Checked = False Then
            Select Case TabControl1.SelectedTab.Text
                Case "Some More String Functions"
                    ' Disposing before replacing keeps a single live synthesizer. SpeakAsync
                    ' returns immediately, so without this swap each tab's text would be added
                    ' after whatever was still playing.
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("The String class also defines To Upper and To Lower functions which convert each character in the string to uppercase or lowercase. The Insert function inserts a string at a given position in another string. You can also replace characters using the Replace function")
                ' Example: with the checkbox unchecked, selecting the tab captioned "Comparing
                ' Strings" disposes the old synthesizer, creates a new one, applies the female
                ' hint and starts reading this paragraph.
                Case "Comparing Strings"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("You can use the String Compare function to compare two strings. If they are equal, it returns 0. If the first string comes before the second when arranged alphabetically, it returns a negative integer. In the reverse case, it returns a positive integer. Here’s an example. There's another version of the Compare function. The third argument is a Boolean. If it is true, the strings are compared ignoring case, otherwise, it is identical to the one shown above.")
                Case "Searching Strings"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("The simplest of searching functions are the Starts With and Ends With. Here’s an example. You can also use Ends With function similarly. Shown is an example which also uses the ternary operator.")
                Case "Searching Strings - 2"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("The Index  Of function returns the index of where the element is first found. If it is not found, it returns -1. You can use S 1 Index Of wide character underscore t where wide character underscore t is the type of the parameter. You can also pass a String hat. You can specify a second integer argument while calling the IndexOf function, which specifies where the search should start from. In this example, we count the number of occurrences of a string in another. There's also a Last Index Of function which searches from the end of a string.")
                Case "The IndexOfAny Function"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("We’ll now discuss the Index Of Any function. This function searches a string for the occurrence of any of the characters specified in an array of wide characters. You pass an array of wide character underscore T hat and a String hat to the function during function call. There is a variant where you can specify where the search begins from. Here’s an example.")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The checkbox acts as a mute switch. Checking it swaps in a fresh synthesizer without
    ''' speaking. Unchecking it reads the current tab's text right away, so the user does not have
    ''' to switch tabs to hear it.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ' The replacement instance is created without a voice hint. That does not matter,
            ' because every speaking branch below creates its own synthesizer and sets the hint
            ' again.
            synth.Dispose()
            synth = New SpeechSynthesizer
        Else
            ' The captions and narration texts repeat those in TabControl1_Selected. Any caption
            ' or text changed in one handler has to be changed in the other, or the two paths will
            ' read different narration for the same tab.
            Select Case TabControl1.SelectedTab.Text
                Case "Some More String Functions"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("The String class also defines To Upper and To Lower functions which convert each character in the string to uppercase or lowercase. The Insert function inserts a string at a given position in another string. You can also replace characters using the Replace function")
                Case "Comparing Strings"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("You can use the String Compare function to compare two strings. If they are equal, it returns 0. If the first string comes before the second when arranged alphabetically, it returns a negative integer. In the reverse case, it returns a positive integer. Here’s an example. There's another version of the Compare function. The third argument is a Boolean. If it is true, the strings are compared ignoring case, otherwise, it is identical to the one shown above.")
                Case "Searching Strings"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("The simplest of searching functions are the Starts With and Ends With. Here’s an example. You can also use Ends With function similarly. Shown is an example which also uses the ternary operator.")
                Case "Searching Strings - 2"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("The Index  Of function returns the index of where the element is first found. If it is not found, it returns -1. You can use S 1 Index Of wide character underscore t where wide character underscore t is the type of the parameter. You can also pass a String hat. You can specify a second integer argument while calling the IndexOf function, which specifies where the search should start from. In this example, we count the number of occurrences of a string in another. There's also a Last Index Of function which searches from the end of a string.")
                Case "The IndexOfAny Function"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("We’ll now discuss the Index Of Any function. This function searches a string for the occurrence of any of the characters specified in an array of wide characters. You pass an array of wide character underscore T hat and a String hat to the function during function call. There is a variant where you can specify where the search begins from. Here’s an example.")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Disposes whichever synthesizer is current when the form closes. Any instance replaced
    ''' earlier was already disposed by the handler that replaced it.
    ''' </summary>
    Private Sub Strings_CLR2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        synth.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the CodeSamples form through its default instance, then selects TabPage11 in
    ''' TabControl2 and TabPage23 in TabControl3. Show runs first so the form is displayed before
    ''' its nested tabs are chosen.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        CodeSamples.Show()
        CodeSamples.TabControl2.SelectedTab = CodeSamples.TabPage11
        CodeSamples.TabControl3.SelectedTab = CodeSamples.TabPage23
    End Sub

    ''' <summary>
    ''' Does the same as Button1_Click except that it selects TabPage24 in TabControl3, so the two
    ''' buttons open different samples under the same outer tab.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        CodeSamples.Show()
        CodeSamples.TabControl2.SelectedTab = CodeSamples.TabPage11
        CodeSamples.TabControl3.SelectedTab = CodeSamples.TabPage24
    End Sub
End Class
