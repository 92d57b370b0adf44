' Reads a narration aloud whenever the user switches to the "Introduction" or "Dividing boxes"
' tab, unless the mute check box is ticked. One synthesizer field is shared by the tab handler,
' the check box handler and the form-closing handler. Each new narration disposes the current
' instance and speaks from a new one. Unticking the check box replays the narration for the tab
' already shown, and closing the form disposes whatever instance the field then holds.
Imports System.Speech.Synthesis

Public Class Using_Classes

    ''' <summary>
    ''' Both event handlers reassign this field, so it always refers to the newest instance, which
    ''' is the one disposed when the form closes.
    ''' </summary>
    Dim synth As New SpeechSynthesizer()


    ''' <summary>
    ''' The handlers never leave the field holding a disposed object, so this disposes a live
    ''' instance, whether speaking or idle.
    ''' </summary>
    Private Sub Using_Classes_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        synth.Dispose()
    End Sub

    ''' <summary>
    ''' Selected fires after the change, so SelectedTab is the newly shown page. Matching is an
    ''' exact comparison on the tab's caption, and any other tab leaves the current narration
    ''' playing. For example, moving from "Introduction" to a code tab keeps reading the
    ''' introduction.
    ''' </summary>
    Private Sub TabControl1_Selected(sender As Object, e As TabControlEventArgs) Handles TabControl1.Selected
        If CheckBox1.Checked = False Then
            Dim pageName As String = TabControl1.SelectedTab.Text
            If pageName = "Introduction" Then
                ' Disposing ends the current narration before the new one starts.
                ' Disposed synthesizers are not reused, so a fresh one is created each time.
                synth.Dispose()
                synth = New SpeechSynthesizer()
                ' The voice hint must be applied again on every new instance because it does not
                ' carry over from the disposed one.
                synth.SelectVoiceByHints(VoiceGender.Female)
                ' SpeakAsync returns at once, so the form stays responsive and a later tab change
                ' or mute can dispose the instance mid-sentence.
                synth.SpeakAsync("One main objective of object orientation is to model the real world. You want to provide a toolkit of functions for your C Box class so that anyone can use it. This toolkit is a class interface. We'll list out what we might need to provide in our interface. We’ve already provided for a greater than operator. We’ll need to include more comparison operators. We already have a + operator that adds two boxes. We can also make a function that multiplies a C Box by an integer to return a new C Box that can hold that many C Boxes. Since you already have the overloads for the + and comparing, we’ll do the multiplying by an integer part.")
            ElseIf pageName = "Dividing boxes" Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Now dividing essentially means how many boxes of the right hand side of the operator will fit in the box of the left hand side. While doing so, we’ll consider, for the sake of simplicity, two orientations – one where the lengths of the smaller boxes are stacked up against the length of the bigger box inside, and in the other case, the length of the smaller box is stacked up against the width of the bigger box. We'll then compare in which orientation we get more boxes to fit in, and that’s what we’ll return. In the next tab, we show you the code.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' This handler runs on both ticking and unticking.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            ' Muting discards the speaking synthesizer but leaves a fresh one in the field, so
            ' later Dispose calls never hit a disposed object.
            synth.Dispose()
            synth = New SpeechSynthesizer()
        Else
            ' The Selected event will not fire again for a page already shown, so unticking
            ' restarts its narration here from the beginning.
            Dim pageName As String = TabControl1.SelectedTab.Text
            If pageName = "Introduction" Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                ' The text is duplicated from the tab handler, so any edit to a narration must be
                ' made in both places to keep them matching.
                synth.SpeakAsync("One main objective of object orientation is to model the real world. You want to provide a toolkit of functions for your C Box class so that anyone can use it. This toolkit is a class interface. We'll list out what we might need to provide in our interface. We’ve already provided for a greater than operator. We’ll need to include more comparison operators. We already have a + operator that adds two boxes. We can also make a function that multiplies a C Box by an integer to return a new C Box that can hold that many C Boxes. Since you already have the overloads for the + and comparing, we’ll do the multiplying by an integer part.")
            ElseIf pageName = "Dividing boxes" Then
                synth.Dispose()
                synth = New SpeechSynthesizer()
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Now dividing essentially means how many boxes of the right hand side of the operator will fit in the box of the left hand side. While doing so, we’ll consider, for the sake of simplicity, two orientations – one where the lengths of the smaller boxes are stacked up against the length of the bigger box inside, and in the other case, the length of the smaller box is stacked up against the width of the bigger box. We'll then compare in which orientation we get more boxes to fit in, and that’s what we’ll return. In the next tab, we show you the code.")
            End If
        End If
    End Sub
End Class
