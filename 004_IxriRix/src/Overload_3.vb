' A Windows form that reads a spoken explanation aloud for whichever tab is selected, and whose
' buttons open other sample forms. The single synth field is shared by every handler: each
' narration disposes the current synthesizer, creates a new one, sets a female voice hint and
' starts asynchronous speech. CheckBox1 controls narration. While it is checked, tab changes stay
' silent. Checking it cuts off any speech in progress. Unchecking it replays the narration for the
' tab already on screen. Closing the form disposes whatever synthesizer is current.
Option Explicit On
Option Infer Off

Imports System.Speech.Synthesis
Public Class Overload_3
    ''' <summary>
    ''' The one live synthesizer. It is replaced on every narration and every check of CheckBox1, so
    ''' handlers must always reach it through this field rather than keeping their own reference.
    ''' </summary>
    Dim synth As New SpeechSynthesizer
    ''' <summary>
    ''' Disposing here stops any speech still playing or queued, so narration does not outlive the
    ''' form.
    ''' </summary>
    Private Sub Overload_3_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        synth.Dispose()
    End Sub

    ''' <summary>
    ''' Each click builds a new Ex_6 and shows it modelessly. Repeated clicks open separate windows,
    ''' and this form stays usable.
    ''' </summary>
    Private Sub ButtonX10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX10.Click
        Dim fc As New OO_CodeSamples.Ex_6
        fc.Show()
    End Sub

    ''' <summary>
    ''' Same pattern as ButtonX10, opening a new Ex_7 window on each click.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Dim fc As New OO_CodeSamples.Ex_7
        fc.Show()
    End Sub

    ''' <summary>
    ''' Same pattern again, opening a new Ex_8 window on each click.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Dim fc As New OO_CodeSamples.Ex_8
        fc.Show()
    End Sub
    ''' <summary>
    ''' Runs after the selected tab has changed. The caption is matched by exact, case-sensitive
    ''' string comparison. A tab whose Text matches none of the four captions falls through every
    ''' branch, so synth is not replaced and any earlier narration keeps playing.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        If CheckBox1.Checked = False Then
            Dim tab_to_select As String = TabControl1.SelectedTab.Text

            If tab_to_select = "Overloading the Addition Operator" Then
                ' SpeakAsync queues on the same synthesizer, so the old one is disposed
                ' and replaced to keep the new slide from playing over or waiting behind the
                ' previous one.
                synth.Dispose()
                synth = New SpeechSynthesizer
                ' The voice hint is set again on every new instance because it belongs to the
                ' synthesizer that was just disposed.
                synth.SelectVoiceByHints(VoiceGender.Female)
                ' SpeakAsync returns at once, so the tab switch and the UI are not held up while
                ' the long text is spoken.
                synth.SpeakAsync("We’ll now overload the addition operator for our C Box class. Here, by adding two boxes we mean creating a box that is big enough to contain the two boxes stacked on top of each other. Hence, the length and width of the new box will be the larger of the two, and the height will be the sum of the heights of the two boxes. Since you need to access the private members of the class for the addition operator, you’ll make this a member function. To avoid unnecessary copying of the right argument when the function is called, we take the parameter as a const reference (it does not modify the object). The function is also declared as const since it does not modify the object for which it is called.")
            ElseIf tab_to_select = "Increment/Decrement Operators" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Overloading the plus plus and minus minus operators is a little different in the sense that there are prefix and postfix versions. In native C++, the overloaded operator is different for both the versions of these operators. Here we've shown a simple Length class – a real one would be more sophisticated, but for an example, this is enough. Here we’ve shown overloaded functions for both the versions of the operators.")
            ElseIf tab_to_select = "Increment/Decrement Operators - Understanding the Code" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("In the prefix version, the operand is incremented or decreased before it’s used in an expression. Hence, we simply return a reference to the object after incrementing or decrementing. For the postfix version, the operand is incremented after it is used in an expression. Hence, we create an object which is a copy of the current object, increment the current object, and then return the copy.")
            ElseIf tab_to_select = "Overloading the Function Call Operator" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("The overload operator for the function call operator is operator brackets brackets. An object of a class that overloads this operator is called a function operator or a functor. We show a simple class that overloads the function call operator. Of course, you can pass a functor to another function just as you would with any other object. On the right we show how you could use this function.")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checking the box disposes and replaces the synthesizer without speaking, which silences
    ''' narration at once. Unchecking it narrates the tab currently shown, so the user does not have
    ''' to switch tabs to hear it.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            synth.Dispose()
            ' A fresh instance is created even though nothing is spoken, so later Dispose and
            ' SpeakAsync calls always act on a live object rather than the disposed one.
            synth = New SpeechSynthesizer
        Else
            Dim tab_to_select As String = TabControl1.SelectedTab.Text
            ' This caption-to-text chain repeats the one in TabControl1_Selected with identical
            ' captions and texts. Any edit to a caption or a narration must be made in both
            ' places, or selecting a tab and unchecking the box will speak different things.
            If tab_to_select = "Overloading the Addition Operator" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("We’ll now overload the addition operator for our C Box class. Here, by adding two boxes we mean creating a box that is big enough to contain the two boxes stacked on top of each other. Hence, the length and width of the new box will be the larger of the two, and the height will be the sum of the heights of the two boxes. Since you need to access the private members of the class for the addition operator, you’ll make this a member function. To avoid unnecessary copying of the right argument when the function is called, we take the parameter as a const reference (it does not modify the object). The function is also declared as const since it does not modify the object for which it is called.")
            ElseIf tab_to_select = "Increment/Decrement Operators" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Overloading the plus plus and minus minus operators is a little different in the sense that there are prefix and postfix versions. In native C++, the overloaded operator is different for both the versions of these operators. Here we've shown a simple Length class – a real one would be more sophisticated, but for an example, this is enough. Here we’ve shown overloaded functions for both the versions of the operators.")
            ElseIf tab_to_select = "Increment/Decrement Operators - Understanding the Code" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("In the prefix version, the operand is incremented or decreased before it’s used in an expression. Hence, we simply return a reference to the object after incrementing or decrementing. For the postfix version, the operand is incremented after it is used in an expression. Hence, we create an object which is a copy of the current object, increment the current object, and then return the copy.")
            ElseIf tab_to_select = "Overloading the Function Call Operator" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("The overload operator for the function call operator is operator brackets brackets. An object of a class that overloads this operator is called a function operator or a functor. We show a simple class that overloads the function call operator. Of course, you can pass a functor to another function just as you would with any other object. On the right we show how you could use this function.")
            End If
        End If
    End Sub
End Class
