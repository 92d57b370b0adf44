' Reads a spoken narration aloud for whichever tab of TabControl1 is selected, and lets three
' buttons open separate example windows. All speech goes through the shared synth field. Each
' narration first disposes the old synthesizer and then speaks with a new one, so a new narration
' cuts off the previous one instead of overlapping it. CheckBox1 works as a mute: while it is
' checked, tab changes are silent. Unchecking it replays the current tab's narration from the
' start.
Imports System.Speech.Synthesis
Public Class Class_Templates

    ''' <summary>
    ''' The synthesizer is never reused once stopped. Each handler disposes it and
    ''' assigns a fresh one, so later calls always find an undisposed instance.
    ''' </summary>
    Dim synth As New SpeechSynthesizer

    ''' <summary>
    ''' Each click builds a new Ex_12 window and shows it modelessly, so repeated clicks open
    ''' separate windows and this form stays usable.
    ''' </summary>
    Private Sub ButtonX10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX10.Click
        Dim codeExample As New OO_CodeSamples.Ex_12
        codeExample.Show()
    End Sub

    ''' <summary>
    ''' Opens a new Ex_13 window on every click, in the same modeless way as ButtonX10.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Dim codeExample As New OO_CodeSamples.Ex_13
        codeExample.Show()
    End Sub

    ''' <summary>
    ''' Opens a new Ex_14 window on every click, in the same modeless way as ButtonX10.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Dim codeExample As New OO_CodeSamples.Ex_14
        codeExample.Show()
    End Sub

    ''' <summary>
    ''' Releases the shared synthesizer without creating a replacement, so nothing may speak through
    ''' synth after the form has closed.
    ''' </summary>
    Private Sub Class_Templates_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        synth.Dispose()
    End Sub

    Private Sub TabControl1_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        ' Tabs are matched by their caption text. Renaming a tab, or adding one with no matching
        ' case, leaves it silent, and any speech already running carries on.
        If CheckBox1.Checked = False Then
            Select Case TabControl1.SelectedTab.Text
                Case "Introduction"
                    ' SpeakAsync returns at once, so the previous narration may still be playing.
                    ' Disposing the old instance first stops two voices from talking at the same
                    ' time.
                    Call synth.Dispose()
                    synth = New SpeechSynthesizer
                    ' The voice hint applies only to this new instance, so it has to be set again
                    ' after every replacement.
                    Call synth.SelectVoiceByHints(VoiceGender.Female)
                    Call synth.SpeakAsync("This part should be pretty easy for you – now that you know function templates. Class templates are to classes as function templates are to functions. The concept is exactly the same. When you define the class template, you specify type parameters in angular brackets just as in function templates. Like in function templates, you can instantiate a template – it’s the process of creating a class from a template.")
                Case "Multiple Type Parameters"
                    Call synth.Dispose()
                    synth = New SpeechSynthesizer
                    Call synth.SelectVoiceByHints(VoiceGender.Female)
                    Call synth.SpeakAsync("A class template need not have only one type parameter. You can have class templates with multiple parameters. Further, not all of these need to be type parameters.You can have a mix of type parameters and parameters that require constants or literals to be substituted in the class definition. We’ll modify our earlier template to let the user choose the size.")
                Case "Templates for Function Objects"
                    Call synth.Dispose()
                    synth = New SpeechSynthesizer
                    Call synth.SelectVoiceByHints(VoiceGender.Female)
                    Call synth.SpeakAsync("A class that defines a function object is defined by a template for the simple reason that it allows functions to take parameters of many types.  Here's a template for the Area class. With this, you can define function objects to calculate areas of dimensions of any type. Shown is how you can define the printArea function and the function call.")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The narration texts here repeat those in TabControl1_Selected word for word, so any change
    ''' to one must be made in both places.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ' Checking the box silences the narration by discarding the busy synthesizer.
            Call synth.Dispose()
            ' The fresh instance has nothing queued, so it stays quiet until the box is unchecked
            ' or a tab is selected while it is unchecked.
            synth = New SpeechSynthesizer
        Else
            Select Case TabControl1.SelectedTab.Text
                Case "Introduction"
                    Call synth.Dispose()
                    synth = New SpeechSynthesizer
                    Call synth.SelectVoiceByHints(VoiceGender.Female)
                    Call synth.SpeakAsync("This part should be pretty easy for you – now that you know function templates. Class templates are to classes as function templates are to functions. The concept is exactly the same. When you define the class template, you specify type parameters in angular brackets just as in function templates. Like in function templates, you can instantiate a template – it’s the process of creating a class from a template.")
                Case "Multiple Type Parameters"
                    Call synth.Dispose()
                    synth = New SpeechSynthesizer
                    Call synth.SelectVoiceByHints(VoiceGender.Female)
                    Call synth.SpeakAsync("A class template need not have only one type parameter. You can have class templates with multiple parameters. Further, not all of these need to be type parameters.You can have a mix of type parameters and parameters that require constants or literals to be substituted in the class definition. We’ll modify our earlier template to let the user choose the size.")
                Case "Templates for Function Objects"
                    Call synth.Dispose()
                    synth = New SpeechSynthesizer
                    Call synth.SelectVoiceByHints(VoiceGender.Female)
                    Call synth.SpeakAsync("A class that defines a function object is defined by a template for the simple reason that it allows functions to take parameters of many types.  Here's a template for the Area class. With this, you can define function objects to calculate areas of dimensions of any type. Shown is how you can define the printArea function and the function call.")
            End Select
        End If
    End Sub
End Class
