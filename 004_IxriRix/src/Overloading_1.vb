' A Windows Forms lesson page on operator overloading that reads each tab's explanation aloud
' through text-to-speech and opens two example forms from buttons. All handlers share the single
' synthesizer field. Selecting a tab throws away the current synthesizer and creates a fresh one
' before speaking, so at most one narration plays at a time. The Mute checkbox stops narration
' from starting. Unchecking it calls the tab handler directly to narrate the current tab again.
' Closing the form disposes the synthesizer.
Imports System.Speech
Imports System.Speech.Synthesis
Imports OO_CodeSamples
Public Class Overloading_1

    ''' <summary>
    ''' Show opens the form without blocking, and each click makes a new instance, so repeated
    ''' clicks open several windows.
    ''' </summary>
    Private Sub ButtonX10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX10.Click
        Dim frm As New Ex_3
        frm.Show()
    End Sub

    ''' <summary>
    ''' Like ButtonX10, every click opens another independent, non-modal window.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Dim frm As New Ex_4
        frm.Show()
    End Sub

    Private Sub Overloading_1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Disposal halts audio output when the window closes mid-narration.
        synth.Dispose()
    End Sub

    ''' <summary>
    ''' Speech is stopped by disposing this object, so it is replaced rather than reused. Any
    ''' dispose must be followed by a new instance before the next Speak call, or that call would
    ''' hit a disposed object.
    ''' </summary>
    Dim synth As New SpeechSynthesizer
    ''' <summary>
    ''' Tabs are matched by caption text, so renaming a tab in the designer silences its narration.
    ''' Tabs with no matching caption leave any narration already under way running.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        ' While Mute is checked, switching tabs neither starts nor stops anything. Since muting
        ' already disposed the synthesizer, nothing is playing at that point.
        If CheckBox1.Checked = False Then
            Dim tabName As String = TabControl1.SelectedTab.Text
            If tabName = "Introduction" Then
                ' Disposing first cuts off narration still playing from the previous tab. The
                ' fresh instance below is required because a disposed synthesizer cannot speak
                ' again.
                synth.Dispose()
                synth = New SpeechSynthesizer
                ' The hint picks an installed female voice if one exists; otherwise the
                ' synthesizer falls back to another available voice.
                synth.SelectVoiceByHints(VoiceGender.Female)
                ' SpeakAsync returns at once, so the UI stays responsive and the user can change
                ' tabs mid-sentence.
                synth.SpeakAsync("Operator overloading is a very important part of C++ that lets you make standard operators work with objects of your own types. Using operator overloading you can write a function that redefines a particular operator so that it does a specific action when used with objects of a class. Operator overloading does not let you define new operators or change the precedence of operators. There are some operators you cannot overload.")

            ElseIf tabName = "Overloading an Operator" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("To overload an operator, you write a special function. Here’s a declaration to overload the greater than operator for the class C Box. Here, operator is a keyword. Combined with an operator, it defines an operator function. The function name here is operator greater than. You can write an operator function with or without the space between the keyword operator and the operator itself, as long as there is no ambiguity.")

            ElseIf tabName = "Ambiguity in Function Names" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("The ambiguity arises with operators with names rather than symbols, for example new or delete. If you were to write operator new or operator delete without a space, they are legal names for functions; so for operator functions with these names, you must leave a space between the keyword operator and the operator itself. You can also write operator brackets brakcets. Here, we are overloading the operator brackets. Note that you declare the operator greater than function as const because it does not modify data members of the class. With the operator greater than function, the right operand will be defined by the function parameter.We show the definition for the operator greater than function in the next tab.")

            ElseIf tabName = "Extending the Overloading" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("Our current definition for the function does not let us compare objects with numerical values. To support this, you would need to write another version of the operator greater than function as an overloaded function. Of course, we could implement an operator less than function and then rewriting the above statement. But in object orientation, we want that the use of objects should be natural.")

            ElseIf tabName = "Full Support for Comparison" Then
                synth.Dispose()
                synth = New SpeechSynthesizer
                synth.SelectVoiceByHints(VoiceGender.Female)
                synth.SpeakAsync("A member function always provides the left argument as the pointer this. Because the left operator in this case is double, you can’t implement it as a member function. This leaves you with two options – a normal function or a friend function. Since you don’t need to access the private members of the class, you don’t need to use a friend function. Hence we make an ordinary function and place it outside the class definition.")

            End If
        End If
    End Sub

    ''' <summary>
    ''' Checking Mute stops the narration; unchecking reads the current tab's text again.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The synthesizer is replaced here too, not just disposed. That keeps the field usable
        ' when a later tab selection or unmute speaks again.
        If CheckBox1.Checked Then
            synth.Dispose()
            synth = New SpeechSynthesizer
        Else
            ' Passing Nothing for the event args is harmless because the handler reads
            ' TabControl1.SelectedTab instead of e. A tab without a matching caption stays silent.
            TabControl1_Selected(TabControl1, Nothing)
        End If
    End Sub
End Class
