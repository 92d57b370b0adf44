' Narrates lesson text for a tabbed form on destructors, using one shared speech synthesizer that
' reads the text for whichever tab is selected. Tab changes and the checkbox both stop current
' speech by disposing the synthesizer and creating a new one, then start the matching passage
' asynchronously. When the checkbox is checked, narration is muted. Two buttons open separate
' code-sample windows, and closing the form disposes the synthesizer.
Imports System.Speech.Synthesis

Public Class Destructors

    ''' <summary>
    ''' Every handler works on this one instance, and it is replaced rather than reused, so code
    ''' that keeps a reference to an older instance would hold a disposed object.
    ''' </summary>
    Dim synth As New SpeechSynthesizer

    Private Sub Destructors_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing here ends any narration still in progress when the window closes.
        synth.Dispose()
    End Sub

    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected

        ' A checked box means mute, so tab changes make no sound and the synthesizer is left as it
        ' is.
        If CheckBox1.Checked = False Then
            ' Matching is on the tab's visible caption. A tab whose caption is not listed falls
            ' through, so any speech already playing keeps going.
            Select Case TabControl1.SelectedTab.Text

                Case "Introduction"
                    ' The old synthesizer is disposed, and a fresh one is created, so
                    ' switching tabs cuts off the previous topic instead of queuing behind it.
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    ' Each new instance starts with the default voice, so the female hint has to
                    ' be applied again after every replacement.
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    ' SpeakAsync returns at once, which keeps the UI responsive while the passage
                    ' is read.
                    synth.SpeakAsync("A destructor is a function that releases the resources used by an object once it goes out of scope or is no longer used. A destructor is a member function with the same name as the class preceded by a tilda sign. The destructor takes no arguments and doesn’t return any value, so you should not specify either. When you don’t specify a destructor explicitly, the default destructor is called. However, the default destructor doesn’t delete objects which are created using the new keyword. For such objects, you need to define your own destructor and use the delete keyword.")
                Case "Destructors for Dynamically Allocated Objects"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("When you want to dynamically allocate memory for an object, you can use the new keyword to do so. When you do so, it’s your responsibility to release the resources used by the object, by defining a destructor. We show an example, using a class where each object is a message. To be more memory-efficient, we allocate memory for the message when the object is created rather than having a char array big enough to hold the maximum string length as a data member.")
            End Select
        End If

    End Sub


    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Checking the box silences narration right away by throwing away the speaking instance.
        ' No voice is set on the new one until the next passage is spoken.
        If CheckBox1.Checked Then
            synth.Dispose()
            synth = New SpeechSynthesizer
        Else
            ' Unchecking the box reads the current tab's passage straight away, so the user does
            ' not need to switch tabs to hear it.
            Select Case TabControl1.SelectedTab.Text

                Case "Introduction"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("A destructor is a function that releases the resources used by an object once it goes out of scope or is no longer used. A destructor is a member function with the same name as the class preceded by a tilda sign. The destructor takes no arguments and doesn’t return any value, so you should not specify either. When you don’t specify a destructor explicitly, the default destructor is called. However, the default destructor doesn’t delete objects which are created using the new keyword. For such objects, you need to define your own destructor and use the delete keyword.")
                Case "Destructors for Dynamically Allocated Objects"
                    synth.Dispose()
                    synth = New SpeechSynthesizer
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("When you want to dynamically allocate memory for an object, you can use the new keyword to do so. When you do so, it’s your responsibility to release the resources used by the object, by defining a destructor. We show an example, using a class where each object is a message. To be more memory-efficient, we allocate memory for the message when the object is created rather than having a char array big enough to hold the maximum string length as a data member.")
            End Select
        End If
    End Sub


    ''' <summary>
    ''' This button opens Ex_1, and ButtonX1 below opens Ex_2.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' A new sample window opens on every click, as with ButtonX1 and Ex_2.
        Dim x1 As New OO_CodeSamples.Ex_1
        x1.Show()


    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' No reference is kept, so each sample window lives independently of this form's handlers.
        Dim x2 As New OO_CodeSamples.Ex_2
        x2.Show()
    End Sub

End Class
