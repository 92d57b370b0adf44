' Reads a spoken explanation aloud for whichever lesson tab is shown, and opens the CodeSamples
' form at a chosen sample page. One synthesizer field is shared by every handler. Each time a
' topic is spoken, the current instance is disposed and a fresh one is created, given a female
' voice and started asynchronously, so a new topic replaces any speech still playing. CheckBox1
' works as a mute switch: while it is checked, tab changes stay silent, and clearing it speaks the
' topic of the tab now shown. Closing the form disposes the synthesizer so speech ends with the
' form.
Imports System.Speech

Public Class Functions_3

    'Speech variable
    Dim synth As New Speech.Synthesis.SpeechSynthesizer

    'Speech Functions to play on tab change
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected

        ' While muted, leave before touching synth, so no new speech starts and speech already
        ' stopped by checking the box stays stopped.
        If CheckBox1.Checked = True Then
            Exit Sub
        End If

        ' Matching uses the tab's visible caption text, so a tab page renamed without editing
        ' these strings goes silent. For an unmatched caption no case runs, the old synthesizer is
        ' not disposed, and whatever was speaking keeps going.
        Select Case TabControl1.SelectedTab.Text

            Case "Introduction"

                ' Disposing the old synthesizer stops the previous tab's speech, so
                ' two topics never overlap. A disposed synthesizer can't speak again, so a new one
                ' is created next.
                synth.Dispose()

                synth = New Speech.Synthesis.SpeechSynthesizer
                ' The voice chosen depends on which installed voices match the female hint on the
                ' machine running the program.
                synth.SelectVoiceByHints(Synthesis.VoiceGender.Female)
                ' SpeakAsync returns at once, so the form stays responsive, and a later tab change
                ' can cut this text off partway through.
                synth.SpeakAsync("Till now you’ve been using if clauses to deal with errors that might arise in your program. C++ provides another, more general way of dealing with errors – using exception handling, in case something goes wrong. It should be noted that exceptions should not be used as an alternative to checking for valid inputs. They are only used in case of catastrophic cases which cannot be predicted during programming. For example, a fail in reading from the disk should be handled using an exception, but an invalid input for a variable should be checked using if. The exception handling mechanism provides three keywords – try (identifies the block of code in which an exception can occur), throw and catch.")

            ' Same dispose, recreate, voice and speak steps as the Introduction case, with this
            ' topic's text.
            Case "Throwing Exceptions"

                synth.Dispose()

                synth = New Speech.Synthesis.SpeechSynthesizer
                synth.SelectVoiceByHints(Synthesis.VoiceGender.Female)
                synth.SpeakAsync("Exceptions are thrown in a try block, and what you throw as an exception decides the datatype of the exception. In the example, we threw a string, hence the type was const char array. Exceptions can also be called from a try block and caught by a catch statement following of try block. The catch block catches any exception of the type specified. You must specify a catch block for a try block, and they must immediately follow the try block. If you want to specify that a catch block can catch any type of expression, you write an ellipsis in the brackets enclosing the declaration.")

            Case "Exception Handling in the MFC"

                synth.Dispose()

                synth = New Speech.Synthesis.SpeechSynthesizer
                synth.SelectVoiceByHints(Synthesis.VoiceGender.Female)
                synth.SpeakAsync("In the MFC, you have TRY, THROW and CATCH macros for handling exceptions. However, these are obsolete and should not be used. To handle exceptions in the MFC, you use try, throw and catch as you do in native C++. However, the MFC functions throw exceptions of class types instead of normal datatypes you use till now. We’ll discuss class types later. In the MFC, you need to catch the exception as a pointer to the type of the exception, not as the type itself. For example, if the exception is of type C Memory Exception, in the catch block, you specify C Memory Exception asterik as the parameter.")

            ' Shortest topic; like the others it plays in full unless the tab changes, the box is
            ' checked or the form closes first.
            Case "Handling Memory Allocation Errors"

                synth.Dispose()

                synth = New Speech.Synthesis.SpeechSynthesizer
                synth.SelectVoiceByHints(Synthesis.VoiceGender.Female)
                synth.SpeakAsync("There is a possibility that memory is not allocated when you use the new keyword. When that happens, an exception is thrown causing the program to crash. Usually, not handling this exception is fine as you can usually do nothing about this. But you can handle it when you want to do something like report a problem. We show this with an example.")

        End Select

    End Sub

    'Checkbox Changed Event (Stop/Play)
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        ' Checking the box mutes by disposing the synthesizer, which ends current speech at once.
        ' The field keeps the disposed instance until a case below creates a replacement, so
        ' nothing may call Speak on it in the meantime.
        If CheckBox1.Checked = True Then
            synth.Dispose()
            Exit Sub
        End If

        ' Unchecking replays the current tab's topic from the start. These texts mirror those in
        ' TabControl1_Selected, so an edit to one topic must be made in both handlers to keep
        ' muted and unmuted playback consistent.
        Select Case TabControl1.SelectedTab.Text

            Case "Introduction"

                synth.Dispose()

                synth = New Speech.Synthesis.SpeechSynthesizer
                synth.SelectVoiceByHints(Synthesis.VoiceGender.Female)
                synth.SpeakAsync("Till now you’ve been using if clauses to deal with errors that might arise in your program. C++ provides another, more general way of dealing with errors – using exception handling, in case something goes wrong. It should be noted that exceptions should not be used as an alternative to checking for valid inputs. They are only used in case of catastrophic cases which cannot be predicted during programming. For example, a fail in reading from the disk should be handled using an exception, but an invalid input for a variable should be checked using if. The exception handling mechanism provides three keywords – try (identifies the block of code in which an exception can occur), throw and catch.")

            Case "Throwing Exceptions"

                synth.Dispose()

                synth = New Speech.Synthesis.SpeechSynthesizer
                synth.SelectVoiceByHints(Synthesis.VoiceGender.Female)
                synth.SpeakAsync("Exceptions are thrown in a try block, and what you throw as an exception decides the datatype of the exception. In the example, we threw a string, hence the type was const char array. Exceptions can also be called from a try block and caught by a catch statement following of try block. The catch block catches any exception of the type specified. You must specify a catch block for a try block, and they must immediately follow the try block. If you want to specify that a catch block can catch any type of expression, you write an ellipsis in the brackets enclosing the declaration.")

            Case "Exception Handling in the MFC"

                synth.Dispose()

                synth = New Speech.Synthesis.SpeechSynthesizer
                synth.SelectVoiceByHints(Synthesis.VoiceGender.Female)
                synth.SpeakAsync("In the MFC, you have TRY, THROW and CATCH macros for handling exceptions. However, these are obsolete and should not be used. To handle exceptions in the MFC, you use try, throw and catch as you do in native C++. However, the MFC functions throw exceptions of class types instead of normal datatypes you use till now. We’ll discuss class types later. In the MFC, you need to catch the exception as a pointer to the type of the exception, not as the type itself. For example, if the exception is of type C Memory Exception, in the catch block, you specify C Memory Exception asterik as the parameter.")

            Case "Handling Memory Allocation Errors"

                synth.Dispose()

                synth = New Speech.Synthesis.SpeechSynthesizer
                synth.SelectVoiceByHints(Synthesis.VoiceGender.Female)
                synth.SpeakAsync("There is a possibility that memory is not allocated when you use the new keyword. When that happens, an exception is thrown causing the program to crash. Usually, not handling this exception is fine as you can usually do nothing about this. But you can handle it when you want to do something like report a problem. We show this with an example.")

        End Select

    End Sub

    'Function to stop synth on form close
    Private Sub Functions_3_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the synthesizer when the form closes, so its asynchronous speech ends with the
        ' form.
        synth.Dispose()
    End Sub

    'Button Clicks
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' Each button shows the CodeSamples form, then switches its TabControl2 to tbpFunctions
        ' and its TabControl4 to this button's sample page. Only the TabControl4 page differs
        ' between the three buttons: TabPage28, TabPage29 or TabPage30.
        CodeSamples.Show()
        CodeSamples.TabControl2.SelectedTab = CodeSamples.tbpFunctions
        CodeSamples.TabControl4.SelectedTab = CodeSamples.TabPage28
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' Same steps as ButtonX1, selecting TabPage29 instead.
        CodeSamples.Show()
        CodeSamples.TabControl2.SelectedTab = CodeSamples.tbpFunctions
        CodeSamples.TabControl4.SelectedTab = CodeSamples.TabPage29
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        ' Same steps as ButtonX1, selecting TabPage30 instead.
        CodeSamples.Show()
        CodeSamples.TabControl2.SelectedTab = CodeSamples.tbpFunctions
        CodeSamples.TabControl4.SelectedTab = CodeSamples.TabPage30
    End Sub

End Class
