' A tutorial form that reads C++ array lessons aloud, one spoken passage for each tab, through a
' single shared SpeechSynthesizer. On load it speaks a welcome and brings Label1 in with
' VertSlide. After that, selecting a tab or unchecking CheckBox1 speaks the passage for whichever
' tab is current, matched by its caption text. Every narration throws away the current synthesizer
' and builds a new one first, so passages never overlap. Checking CheckBox1 silences narration the
' same way and makes tab changes skip speaking until it is unchecked again.
Imports System.Speech.Synthesis

Public Class Form1
    ''' <summary>
    ''' Shared by every handler and replaced instead of reused. A disposed synthesizer can't speak
    ''' again, so each Dispose must be followed by a new instance before the next call on this
    ''' field. Voice choice is not carried over to the new instance, which is why SelectVoiceByHints
    ''' is repeated after each rebuild.
    ''' </summary>
    Dim synth As New Speech.Synthesis.SpeechSynthesizer

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        synth.SelectVoiceByHints(VoiceGender.Female)
        ' SpeakAsync returns at once, so the form finishes loading and appears while the welcome
        ' is still being read.
        synth.SpeakAsync("Welcome! We are now going to learn about Arrays in C++. Please proceed to the next tab.")

        ' Label1 is hidden first so that it becomes visible only through VertSlide.Show.
        Label1.Hide()
        VertSlide.Show(Label1, False, Nothing)
    End Sub

    ''' <summary>
    ''' CheckBox1 works as a mute switch. Checking it stops any speech and speaks nothing.
    ''' Unchecking it immediately replays the passage for the tab that is open at that moment,
    ''' without waiting for a tab change.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            synth.Dispose()
            ' The replacement keeps the default voice and is given nothing to say, so it stays
            ' silent while the box remains checked.
            synth = New Speech.Synthesis.SpeechSynthesizer
            Exit Sub
        Else
            ' Tabs are told apart only by their caption text. A tab whose caption matches none of
            ' these four strings falls through without disposing, so any speech already playing
            ' continues.
            If TabControl1.SelectedTab.Text = "Introduction" Then
                synth.Dispose()
                synth = New Speech.Synthesis.SpeechSynthesizer
                ' A new instance starts with the default voice, so the female hint has to be
                ' applied again before each SpeakAsync.
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Introduction to Arrays. Handling Multiple Data Values of Same Type. " & _
                                 "Suppose, we need to store the marks of 50 students and find the average. " & _
                                 "Now, if we plan to use variables, we’ll have to make 50 variables with different names and 1 more variable to store the average. " & _
                                 "This is a tedious task, and it is also difficult to remember the names of each variable. " & _
                                 "C++ provides a natural way to deal with such a problem. The solution lies in using Arrays.")
            ElseIf TabControl1.SelectedTab.Text = "Arrays" Then
                synth.Dispose()
                synth = New Speech.Synthesis.SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Arrays. An array is simply a number of memory locations called array elements, " & _
                                 "each of which can store an item of data of the same given data type, and which are all referenced through the same variable name. " & _
                                 "With respect to the previous example, we can store the marks of 50 students in an array, and use them with the same variable name. " & _
                                 "Individual items in an array are specified by an index value which is simply an integer representing the sequence number of the elements in the array. " & _
                                 "Here is a basic structure of an array. " & _
                                 "To refer to a particular array element, you write the array name followed by the index value with in square brackets.")
            ElseIf TabControl1.SelectedTab.Text = "Declaring Arrays" Then
                synth.Dispose()
                synth = New Speech.Synthesis.SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Declaring Arrays. " & _
                                 "Arrays are declared in the same manner as a normal variable is declared, but here you have to mention the number of elements in the array, within square brackets immediately after the array name. " & _
                                 "Here is a code sample showing you how to use arrays.")
            ElseIf TabControl1.SelectedTab.Text = "Initializing Arrays" Then
                synth.Dispose()
                synth = New Speech.Synthesis.SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Initializing Arrays. " & _
                                 "To initialize an array in its declaration, you put the initializing values, separated by commas, between braces, and you place the set of initial values following an equal sign after the array name. " & _
                                 "Each of these elements are stored in the array in successive indexes. " & _
                                 "You should not specify more values than there are elements in the array, but you can include fewer. " & _
                                 "In such a case, the elements for which you didn't provide an initial value are initialized with zero. " & _
                                 "This isn't the same as providing no initializing list. Without one, the array elements contain junk values. " & _
                                 "If you include an initializing list, you must provide at least one value.")
            End If
        End If
    End Sub

    Private Sub GlassButton1_Click(sender As Object, e As EventArgs) Handles GlassButton1.Click
        ' Opens Form2 without closing this form. Any narration that is playing keeps going.
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Selected fires after the switch has happened, so SelectedTab already refers to the newly
    ''' chosen tab when the captions are compared.
    ''' </summary>
    Private Sub TabControl1_Selected(sender As Object, e As TabControlEventArgs) Handles TabControl1.Selected
        ' With mute on, the tab change speaks nothing and leaves the silent synthesizer created by
        ' CheckBox1 in place.
        If CheckBox1.Checked Then Exit Sub
        If TabControl1.SelectedTab.Text = "Introduction" Then
            ' Dispose halts audio that is still playing as the instance is thrown away.
            synth.Dispose()
            synth = New Speech.Synthesis.SpeechSynthesizer
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("Introduction to Arrays. Handling Multiple Data Values of Same Type. " & _
                             "Suppose, we need to store the marks of 50 students and find the average. " & _
                             "Now, if we plan to use variables, we’ll have to make 50 variables with different names and 1 more variable to store the average. " & _
                             "This is a tedious task, and it is also difficult to remember the names of each variable. " & _
                             "C++ provides a natural way to deal with such a problem. The solution lies in using Arrays.")
        ElseIf TabControl1.SelectedTab.Text = "Arrays" Then
            ' Each branch repeats the same dispose, recreate, set voice and speak steps. The order
            ' matters: setting the voice or speaking on the old instance after Dispose would fail.
            synth.Dispose()
            synth = New Speech.Synthesis.SpeechSynthesizer
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("Arrays. An array is simply a number of memory locations called array elements, " & _
                             "each of which can store an item of data of the same given data type, and which are all referenced through the same variable name. " & _
                             "With respect to the previous example, we can store the marks of 50 students in an array, and use them with the same variable name. " & _
                             "Individual items in an array are specified by an index value which is simply an integer representing the sequence number of the elements in the array. " & _
                             "Here is a basic structure of an array. " & _
                             "To refer to a particular array element, you write the array name followed by the index value with in square brackets.")
        ElseIf TabControl1.SelectedTab.Text = "Declaring Arrays" Then
            synth.Dispose()
            synth = New Speech.Synthesis.SpeechSynthesizer
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync("Declaring Arrays. " & _
                             "Arrays are declared in the same manner as a normal variable is declared, but here you have to mention the number of elements in the array, within square brackets immediately after the array name. " & _
                             "Here is a code sample showing you how to use arrays.")
        ElseIf TabControl1.SelectedTab.Text = "Initializing Arrays" Then
            synth.Dispose()
            synth = New Speech.Synthesis.SpeechSynthesizer
            synth.SelectVoiceByHints(VoiceGender.Female)
            ' Unlike the version spoken from CheckBox1, this passage starts straight into the text
            ' without the "Initializing Arrays." heading.
            synth.SpeakAsync("To initialize an array in its declaration, you put the initializing values, separated by commas, between braces, and you place the set of initial values following an equal sign after the array name. " & _
                             "Each of these elements are stored in the array in successive indexes. " & _
                             "You should not specify more values than there are elements in the array, but you can include fewer. " & _
                             "In such a case, the elements for which you didn't provide an initial value are initialized with zero. " & _
                             "This isn't the same as providing no initializing list. Without one, the array elements contain junk values. " & _
                             "If you include an initializing list, you must provide at least one value.")
        End If
    End Sub

    Private Sub GlassButton2_Click(sender As Object, e As EventArgs) Handles GlassButton2.Click
        ' Opens Form4 and leaves this form and its narration running.
        Form4.Show()
    End Sub

    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Releases the synthesizer when the form closes, which also stops any narration that is
        ' still being read.
        synth.Dispose()
    End Sub
End Class
