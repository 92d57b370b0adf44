' A Windows Forms screen reads tutorial narration aloud through one shared SpeechSynthesizer and
' has buttons that open three example forms. Narration starts when a tab is selected or when
' CheckBox1 is cleared. Each start disposes the current synthesizer and creates a new one, so
' earlier speech stops before the new speech begins. Checking CheckBox1 disposes the synthesizer
' to silence it, and closing the form disposes it as well.
Imports System.Speech.Synthesis
Imports gTitleBarLib
Public Class Object_Copying_Prob
    ''' <summary>
    ''' All handlers share this field; after each Dispose it is replaced with a new instance rather
    ''' than reused.
    ''' </summary>
    Dim synth As New SpeechSynthesizer
    Private Sub ButtonX10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX10.Click
        ' Each click creates a new instance, so repeated clicks open more than one window.
        Dim ex_9 As New OO_CodeSamples.Ex_9
        ex_9.Show()
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Dim ex_10 As New OO_CodeSamples.Ex_10
        ex_10.Show()
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Dim ex_11 As New OO_CodeSamples.Ex_11
        ex_11.Show()
    End Sub

    Private Sub Object_Copying_Prob_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Disposing here stops any narration that is still playing asynchronously after the form
        ' has gone.
        synth.Dispose()
    End Sub

    Private Sub TabControl1_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        ' A checked CheckBox1 acts as a mute, so selecting a tab then speaks nothing.
        If Not CheckBox1.Checked Then
            Dim selectedtabtext As String = TabControl1.SelectedTab.Text

            ' The match uses the tab's exact caption text, so a caption that differs in any
            ' character falls through to Case Else.
            Select Case selectedtabtext
                Case "Introduction"
                    ' Disposing first stops speech still running from an earlier SpeakAsync, and
                    ' New is needed because a disposed synthesizer cannot be used again.
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    ' The voice hint is applied before speaking so the new instance uses it for
                    ' this narration.
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    ' SpeakAsync returns at once, which keeps the form responsive while the text
                    ' is read.
                    synth.SpeakAsync("When objects are passed by value to a function, object copying is inevitable. When this is done, the copy constructor is called. Hence, the execution performance relies a lot on this class function. When a data member is dynamically allocated, the overhead from object copying can be considerable. We saw this in detail with the C Message class. But there are many cases where all this copying is not required. This reduces execution time. To achieve this, are value reference parameters can be used.")
                Case "Rvalue Reference Parameters"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("When the source object is a temporary object which is going to be destroyed just after the copy operation, there’s an alternative. You can steal the heap memory belonging to the temporary object that is pointed to by P message. You then transfer this to the destination object. We now show you another overload of the operator equals function. Using the same logic, you can overload the copy constructor with an are value reference as parameter. A small tip: When defining the operator= function and copy constructor in a class with non-const rvalue reference parameters, you should also define the standard ones with const lvalue references as parameters.")
                ' Other tabs start nothing new, and since the synthesizer is not disposed here,
                ' any narration already playing carries on.
                Case Else

            End Select

        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            ' Only Dispose is called, so the field stays disposed until CheckBox1 is cleared and a
            ' new synthesizer is made.
            synth.Dispose()
        Else
            ' Clearing the checkbox restarts the current tab's narration from the beginning, in
            ' the same way as selecting that tab.
            Dim selectedtabtext As String = TabControl1.SelectedTab.Text

            Select Case selectedtabtext
                Case "Introduction"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("When objects are passed by value to a function, object copying is inevitable. When this is done, the copy constructor is called. Hence, the execution performance relies a lot on this class function. When a data member is dynamically allocated, the overhead from object copying can be considerable. We saw this in detail with the C Message class. But there are many cases where all this copying is not required. This reduces execution time. To achieve this, are value reference parameters can be used.")
                Case "Rvalue Reference Parameters"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("When the source object is a temporary object which is going to be destroyed just after the copy operation, there’s an alternative. You can steal the heap memory belonging to the temporary object that is pointed to by P message. You then transfer this to the destination object. We now show you another overload of the operator equals function. Using the same logic, you can overload the copy constructor with an are value reference as parameter. A small tip: When defining the operator= function and copy constructor in a class with non-const rvalue reference parameters, you should also define the standard ones with const lvalue references as parameters.")
                ' Clearing the checkbox on any other tab leaves the disposed synthesizer in place,
                ' so nothing plays until a listed tab is selected.
                Case Else

            End Select
        End If
    End Sub
End Class
