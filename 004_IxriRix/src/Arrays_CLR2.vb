' Reads a short narration aloud for the selected tab of this form, using one speech synthesizer
' shared by all handlers. Changing tabs or unchecking CheckBox1 looks up the selected tab's
' caption, disposes the current synthesizer and builds a new female-voiced one before speaking
' asynchronously. Checking CheckBox1 disposes it and suppresses narration. Closing the form
' releases it, and Button1 opens the CodeSamples form on preset pages.
Imports System.Speech.Synthesis

Public Class Arrays_CLR2

    ''' <summary>
    ''' Shared by every handler. It is replaced each time a narration starts, and left disposed
    ''' while CheckBox1 is checked until the next narration creates a new one.
    ''' </summary>
    Dim synth As New SpeechSynthesizer

    ''' <summary>
    ''' Raised when the user picks a tab; narration happens only while CheckBox1 is unchecked.
    ''' </summary>
    Private Sub TabControl1_Selected(sender As Object, e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        If Me.CheckBox1.Checked = False Then
            ' Matching is by the tab's visible caption, so renaming a tab silently stops its
            ' narration, and tabs with other captions speak nothing.
            Select Case Me.TabControl1.SelectedTab.Text
                Case "Multi-dimensional Arrays"
                    ' A fresh synthesizer is built per narration because the old instance is
                    ' disposed here and cannot be reused; SpeakAsync returns immediately, so the
                    ' old one may still be mid-sentence.
                    Me.synth.Dispose()
                    Me.synth = New SpeechSynthesizer
                    Me.synth.SelectVoiceByHints(VoiceGender.Female)
                    ' The same three texts are repeated in CheckBox1_CheckedChanged, so any
                    ' wording change must be made in both places.
                    Me.synth.SpeakAsync("You can create arrays of 2 or more dimensions. Shown is how you’d declare a 2D array. This creates a 2D array of 9 rows and 10 columns. For accessing an element in a 2D array, you specify the row and column separated by commas. You can create arrays of up to 32 dimensions in the CLR. In native C++, 2D arrays are simply arrays of arrays of 1 dimension.")

                Case "Arrays of Arrays"
                    Me.synth.Dispose()
                    Me.synth = New SpeechSynthesizer
                    Me.synth.SelectVoiceByHints(VoiceGender.Female)
                    Me.synth.SpeakAsync("We mentioned earlier that in the CLR, we can have arrays of higher rank, but also choose to have arrays of arrays like native C++. Suppose you had to group children by their grades – A, B, C, D. You would first create an array of 4 elements where each element stores an array of names. Shown is how you do that. All the hats may make it look complicated, but it’s easy once you understand what’s happening. Each student has a name which will be stored in a variable of type String^. Now for each grade, you’ll have many students, so you need an array to hold the names.")
                Case "Arrays of Arrays - 2"
                    Me.synth.Dispose()
                    Me.synth = New SpeechSynthesizer
                    Me.synth.SelectVoiceByHints(VoiceGender.Female)
                    Me.synth.SpeakAsync("Now, there are 4 such grades. Hence we need an array to hold these arrays. We’ll revise in brief. We have 4 grades, so we have an array of 4 elements. In each grade, we have many students, so we have an array to hold the names of each students. Each name is contained in a variable of type String^. If you understood arrays properly till now, you should get this. With the array of arrays declared, we now fill the arrays. This shouldn’t be too hard to understand.")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Acts as a narration toggle: checking mutes, unchecking replays the current tab's text at
    ''' once.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If Me.CheckBox1.Checked = True Then
            ' Leaves the field holding a disposed object; both narration paths create a new
            ' instance before using it, so nothing speaks through the disposed one.
            Me.synth.Dispose()
            Exit Sub
        End If

        ' Reached only on unchecking, so the current tab is narrated without waiting for another
        ' tab change.
        Select Case Me.TabControl1.SelectedTab.Text
            Case "Multi-dimensional Arrays"
                Me.synth.Dispose()
                Me.synth = New SpeechSynthesizer
                Me.synth.SelectVoiceByHints(VoiceGender.Female)
                Me.synth.SpeakAsync("You can create arrays of 2 or more dimensions. Shown is how you’d declare a 2D array. This creates a 2D array of 9 rows and 10 columns. For accessing an element in a 2D array, you specify the row and column separated by commas. You can create arrays of up to 32 dimensions in the CLR. In native C++, 2D arrays are simply arrays of arrays of 1 dimension.")

            Case "Arrays of Arrays"
                Me.synth.Dispose()
                Me.synth = New SpeechSynthesizer
                Me.synth.SelectVoiceByHints(VoiceGender.Female)
                Me.synth.SpeakAsync("We mentioned earlier that in the CLR, we can have arrays of higher rank, but also choose to have arrays of arrays like native C++. Suppose you had to group children by their grades – A, B, C, D. You would first create an array of 4 elements where each element stores an array of names. Shown is how you do that. All the hats may make it look complicated, but it’s easy once you understand what’s happening. Each student has a name which will be stored in a variable of type String^. Now for each grade, you’ll have many students, so you need an array to hold the names.")
            Case "Arrays of Arrays - 2"
                Me.synth.Dispose()
                Me.synth = New SpeechSynthesizer
                Me.synth.SelectVoiceByHints(VoiceGender.Female)
                Me.synth.SpeakAsync("Now, there are 4 such grades. Hence we need an array to hold these arrays. We’ll revise in brief. We have 4 grades, so we have an array of 4 elements. In each grade, we have many students, so we have an array to hold the names of each students. Each name is contained in a variable of type String^. If you understood arrays properly till now, you should get this. With the array of arrays declared, we now fill the arrays. This shouldn’t be too hard to understand.")

        End Select
    End Sub

    ''' <summary>
    ''' Releases the synthesizer whether or not it was already disposed by the checkbox.
    ''' </summary>
    Private Sub Arrays_CLR2_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.synth.Dispose()
    End Sub

    ''' <summary>
    ''' CodeSamples is shown before its tab controls are set, so the chosen pages are selected on
    ''' the displayed form.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        CodeSamples.Show()
        ' Picks the outer tab first, then the inner page inside it.
        CodeSamples.TabControl2.SelectedTab = CodeSamples.TabPage11
        CodeSamples.TabControl3.SelectedTab = CodeSamples.TabPage22
    End Sub
End Class
