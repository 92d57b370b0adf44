' A Windows Forms lesson page that reads a spoken narration aloud for whichever tab of TabControl1
' is selected, using one SpeechSynthesizer field shared by every handler. Each narrated tab change
' disposes the current synthesizer and creates a new one, so only the newest narration plays.
' CheckBox1 works as a mute switch: checking it disposes the synthesizer, and unchecking it starts
' the narration for the current tab from the beginning. Closing the form disposes the synthesizer,
' and Button1 opens the CodeSamples form on two chosen tabs.
Imports System.Speech.Synthesis
Public Class Arrays_1
    ''' <summary>
    ''' Created when the form is constructed and replaced rather than reused, because a disposed
    ''' SpeechSynthesizer cannot speak again. While CheckBox1 is checked, this field holds a
    ''' disposed instance until the box is unchecked.
    ''' </summary>
    Dim synth As New SpeechSynthesizer
    ''' <summary>
    ''' Fires after the user switches tabs. When CheckBox1 is checked, the handler does nothing at
    ''' all, so the muted state carries across tab changes without touching the disposed
    ''' synthesizer.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        If CheckBox1.Checked = False Then

            ' Matching uses the visible tab caption and must be exact, including case and the
            ' slash in "I/O with Arrays". A tab whose caption matches no branch leaves the
            ' synthesizer alone, so the previous tab's narration keeps playing. Renaming a tab
            ' therefore silently drops its narration.
            Dim tabName As String = TabControl1.SelectedTab.Text
            If tabName = "Introduction" Then
                ' Dispose halts the asynchronous speech still running from the last
                ' tab before the synthesizer is replaced.
                synth.Dispose()
                synth = New SpeechSynthesizer
                ' Voice selection belongs to each instance, so every new synthesizer needs this
                ' call. It picks an installed voice whose gender hint is female.
                synth.SelectVoiceByHints(VoiceGender.Female)
                ' SpeakAsync returns at once, so the UI stays responsive while the text is read.
                ' Because of that, the Dispose in the next tab's branch is what cuts this
                ' narration short.
                synth.SpeakAsync("Many times you’ll need to group many variables of the same datatype together. Making many variables with different names is a logistical nightmare. This is where arrays come in. An array, when defined in computer terms, is a named set of contiguous memory locations. In simple terms, it a set of variables which share a common name. You can specify the number of variables to be put in an array, but later that cannot be changed. Also, the number you specify must be a constant. Shown is how you declare an array of 5 variables.")
            ElseIf tabName = "Index Numbers" Then
                ' Every branch repeats the same dispose, create, select-voice and speak sequence.
                ' Any change to the voice or the order must be copied into all eight branches here
                ' and into the matching branches of CheckBox1_CheckedChanged.
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Each variable in an array has its own index number, which can be used to identify it. The index numbers start from 0 (no, this is default and can’t be changed), and go on increasing by 1. In the array we declared, arr[0] (this is how you’d refer the element with the index 0) is the first element, arr 1 is the second element and so on. To refer to an element with a given index number, you use the expression array name index number, as shown in the previous point.")
            ElseIf tabName = "Initializing Arrays" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("You can initialize array elements as shown. You can also do this in the declaration itself as shown. When you use the above method, if you don’t declare some of the elements, they are automatically initialized to 0.")
            ElseIf tabName = "Char Arrays" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("A char array can be used to hold a string. You can initialize a char array as shown. Note that here we haven’t specified a dimension for the array. When you initialize an array along with its declaration in one statement, you don’t need to specify the dimensions of the array. This also applies for arrays of other datatypes. You should only be careful to make sure that the index you specify when you use the array is not more than the number of elements in the array.")
            ElseIf tabName = "I/O with Arrays" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Remember the loops we discussed? Well, arrays are a major use of loops. You use for loops to input and output elements of an array. Assuming you have 5 elements in an array, here’s how you input or output. Since the array has 5 elements, the index numbers range from 0 to 4. We then input or output the required element.")
            ElseIf tabName = "Introduction to 2D Arrays" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("A 2D array is simply an array of arrays. It can be used to represent matrices or tables. A 2D array can be thought to have rows and columns, although in memory it’s stored contiguously. Shown is how you declare and initialize a 2D array.")
            ElseIf tabName = "More on 2D Arrays" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Although you don’t need to put the numbers in different lines, it’s good code practice as it lets people know which number is in which row. Here, matrix 0 0 is 1, matrix 0 1 is 2, matrix 1 1 is 4. To input a 2D array, you use nested loops as shown.")
            ElseIf tabName = "2D Char Arrays" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("A 2D char array can hold an array of strings. You can initialize it as shown. This should be easy to understand if you understood 1D char arrays properly. Here, words 0 0 is capital F, words 0 1 is lowercase I, words 1 2 is lowercase C, and so on. Remember that when you specify dimensions, the rows always specifies the array, and the column always specifies the element in the array. So words 1 2 means the the third element (index 2 in column means third element), in the second array (index 1 in row means second array).")

            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles narration for the current tab only. Checking stops speech at once, and unchecking
    ''' restarts the current tab's text from its first word rather than resuming where it stopped.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ' After this call, synth still refers to the disposed object. Nothing speaks through
            ' it until the box is unchecked, because TabControl1_Selected skips all work while the
            ' box is checked.
            synth.Dispose()
        ElseIf CheckBox1.Checked = False Then
            ' No Dispose comes first here because the old instance was already disposed
            ' when the box was checked.
            Dim tabName As String = TabControl1.SelectedTab.Text
            ' These texts duplicate the ones in TabControl1_Selected word for word. Editing a
            ' narration in one handler only makes the tab sound different depending on whether it
            ' was reached by switching tabs or by unmuting.
            If tabName = "Introduction" Then
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Many times you’ll need to group many variables of the same datatype together. Making many variables with different names is a logistical nightmare. This is where arrays come in. An array, when defined in computer terms, is a named set of contiguous memory locations. In simple terms, it a set of variables which share a common name. You can specify the number of variables to be put in an array, but later that cannot be changed. Also, the number you specify must be a constant. Shown is how you declare an array of 5 variables.")

            ElseIf tabName = "Index Numbers" Then
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Each variable in an array has its own index number, which can be used to identify it. The index numbers start from 0 (no, this is default and can’t be changed), and go on increasing by 1. In the array we declared, arr[0] (this is how you’d refer the element with the index 0) is the first element, arr 1 is the second element and so on. To refer to an element with a given index number, you use the expression array name index number, as shown in the previous point.")

            ElseIf tabName = "Initializing Arrays" Then
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("You can initialize array elements as shown. You can also do this in the declaration itself as shown. When you use the above method, if you don’t declare some of the elements, they are automatically initialized to 0.")

            ElseIf tabName = "Char Arrays" Then
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("A char array can be used to hold a string. You can initialize a char array as shown. Note that here we haven’t specified a dimension for the array. When you initialize an array along with its declaration in one statement, you don’t need to specify the dimensions of the array. This also applies for arrays of other datatypes. You should only be careful to make sure that the index you specify when you use the array is not more than the number of elements in the array.")
            ElseIf tabName = "I/O with Arrays" Then
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Remember the loops we discussed? Well, arrays are a major use of loops. You use for loops to input and output elements of an array. Assuming you have 5 elements in an array, here’s how you input or output. Since the array has 5 elements, the index numbers range from 0 to 4. We then input or output the required element.")
            ElseIf tabName = "Introduction to 2D Arrays" Then
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("A 2D array is simply an array of arrays. It can be used to represent matrices or tables. A 2D array can be thought to have rows and columns, although in memory it’s stored contiguously. Shown is how you declare and initialize a 2D array.")
            ElseIf tabName = "More on 2D Arrays" Then
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Although you don’t need to put the numbers in different lines, it’s good code practice as it lets people know which number is in which row. Here, matrix 0 0 is 1, matrix 0 1 is 2, matrix 1 1 is 4. To input a 2D array, you use nested loops as shown.")
            ElseIf tabName = "2D Char Arrays" Then
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("A 2D char array can hold an array of strings. You can initialize it as shown. This should be easy to understand if you understood 1D char arrays properly. Here, words 0 0 is capital F, words 0 1 is lowercase I, words 1 2 is lowercase C, and so on. Remember that when you specify dimensions, the rows always specifies the array, and the column always specifies the element in the array. So words 1 2 means the the third element (index 2 in column means third element), in the second array (index 1 in row means second array).")

            End If
        End If
    End Sub

    ''' <summary>
    ''' Disposing here stops any narration still playing when the window closes, whichever tab
    ''' started it.
    ''' </summary>
    Private Sub Arrays_1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        synth.Dispose()
    End Sub

    ''' <summary>
    ''' CodeSamples is referenced by its class name, so Visual Basic's default form instance is
    ''' used. Repeated clicks show that same window again and reselect the two tabs, until it is
    ''' closed and a new default instance is created.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        CodeSamples.Show()
        ' Shows the window first and then sets the tabs, so the page selections are applied to the
        ' instance that is already on screen.
        CodeSamples.TabControl2.SelectedTab = CodeSamples.TabPage11
        CodeSamples.TabControl3.SelectedTab = CodeSamples.TabPage13
    End Sub

End Class
