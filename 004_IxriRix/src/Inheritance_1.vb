' Reads a spoken explanation aloud for whichever tab of TabControl1 is on screen, unless CheckBox1
' is checked, and opens code-sample forms from two buttons. All speech goes through the shared
' synth field. Each narration disposes the stored synthesizer, stores a new one, picks a female
' voice and starts SpeakAsync, so only the latest text plays. The same five captions and texts
' appear in both the tab and checkbox handlers and must be kept in step. Closing the form disposes
' whatever synthesizer is stored at that moment.
Imports System.Speech.Synthesis

Public Class Inheritance_1
    ''' <summary>
    ''' Shared by every handler below. Each narration swaps in a new instance, so code that keeps a
    ''' reference to an older one will find it disposed.
    ''' </summary>
    Private synth As SpeechSynthesizer = New SpeechSynthesizer
#Region " Custom Method "

    ''' <summary>
    ''' Releases the last stored synthesizer when the window closes. It runs no matter how the
    ''' checkbox is set.
    ''' </summary>
    Private Sub Inheritance_1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        synth.Dispose()
    End Sub

#End Region

    ''' <summary>
    ''' Fires each time a tab becomes selected, including by code. A checked CheckBox1 suppresses
    ''' narration here entirely, so switching tabs then leaves the idle synthesizer untouched.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        If CheckBox1.Checked = False Then   'read is checkbox is unchecked.
            ' Matching is on the visible tab caption, so renaming a tab in the designer silently
            ' removes its narration. A tab whose caption matches no case falls through without
            ' disposing anything, so text from the previous tab keeps playing.
            Select Case TabControl1.SelectedTab.Text
                Case "Object Orientation Concept"
                    ' Disposing and recreating the synthesizer keeps the new tab's text from
                    ' queuing behind the previous tab's unfinished text on the same instance.
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    ' The voice choice belongs to the instance, so it has to be set again on every
                    ' freshly created synthesizer before speaking.
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    ' SpeakAsync returns at once, so the form stays responsive and the user can
                    ' switch tabs mid-sentence; the next switch then replaces this instance. The
                    ' string uses typographic dashes and apostrophes, which are spoken as written.
                    synth.SpeakAsync("Object orientation is about modelling the real world. Your objects need to represent something – that’s what makes it interesting. " +
                                     "For example, look at our CBox class. This can be used to represent boxes in real life. Now, there can be many uses of boxes – " +
                                     "packing candies, packing electronics, etc. But all of them are still basically boxes. They have the same basic features – of being boxes. " +
                                     "Also, some objects may be obtained by combining two kinds of objects – for example a box of candy. " +
                                     "C++ provides you with a way to approximate classes that are interrelated. " +
                                     "A candy box would have all the characteristics of a normal box, but a few of its own, too.")
                Case "Introduction"
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("What we’ve described is inheritance. " +
                                     "The candy box could be what is called a derived class. " +
                                     "A derived class contains all the data members of the class that you inherit from, " +
                                     "and with some restrictions, the function members as well. The normal box would be what is called the base class. " +
                                     "It is the class from which other classes are derived. " +
                                     "The constructor, destructor and overloaded assignment operators are not inherited by the derived class. " +
                                     "These member functions are not members of a derived class object – they are still members of a base class object.")


                ' The spoken text refers to "the next tab", which assumes the tabs are ordered
                ' with "The CCandyBox Class" right after this one.
                Case "Deriving from a Base Class"
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("We’ll now derive a class called C Candy Box which holds candies. " +
                                     "These will have one extra data member – a pointer to a character to hold the contents of the box. " +
                                     "In the next tab we show how you would define this derived class.")
                ' Uses the same dispose, recreate and voice steps as the other cases.
                Case "The CCandyBox Class"
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Add this header file to your project. You need to include Box dot H since you use the C Box class. " +
                                     "In the string copy underscore S function, there are three arguments – the destination for the copy, " +
                                     "the length of the destination buffer and the source. We'll now show you a code sample to use this.")
                ' This last case is matched by caption like the others, so its position in the tab
                ' strip does not matter for narration.
                Case "Access Control"
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Although private members of a base class also belong to the derived class, " +
                                     "but they still remain private to the base class, " +
                                     "so member functions added to the derived class cannot access them. " +
                                     "You need to access them through functions in the base class that are not in the private section. " +
                                     "We'll now show you a code sample to demonstrate this.")
            End Select
        End If  'from If CheckBox1.Checked = False Then
    End Sub

    ''' <summary>
    ''' Checking the box stops the current speech by disposing the synthesizer. Unchecking it
    ''' immediately narrates the tab already on screen, so the user does not have to switch tabs to
    ''' hear it.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ' Disposing here is what cuts off any SpeakAsync still playing from the Selected
            ' handler.
            synth.Dispose()
            ' A fresh, idle synthesizer is created rather than leaving the disposed one in the
            ' field. FormClosed and the next unmute call Dispose on whatever is stored
            ' here.
            synth = New SpeechSynthesizer()
        Else
            ' Mirrors the Selected handler case for case. An edit to a caption or a spoken text
            ' must be repeated there, or the two paths will say different things for the same tab.
            Select Case TabControl1.SelectedTab.Text
                Case "Object Orientation Concept"
                    ' Replacing the instance from the checked branch above ensures this Dispose
                    ' call acts on an undisposed synthesizer.
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Object orientation is about modelling the real world. Your objects need to represent something – that’s what makes it interesting. " +
                                     "For example, look at our CBox class. This can be used to represent boxes in real life. Now, there can be many uses of boxes – " +
                                     "packing candies, packing electronics, etc. But all of them are still basically boxes. They have the same basic features – of being boxes. " +
                                     "Also, some objects may be obtained by combining two kinds of objects – for example a box of candy. " +
                                     "C++ provides you with a way to approximate classes that are interrelated. " +
                                     "A candy box would have all the characteristics of a normal box, but a few of its own, too.")
                Case "Introduction"
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("What we’ve described is inheritance. " +
                                     "The candy box could be what is called a derived class. " +
                                     "A derived class contains all the data members of the class that you inherit from, " +
                                     "and with some restrictions, the function members as well. The normal box would be what is called the base class. " +
                                     "It is the class from which other classes are derived. " +
                                     "The constructor, destructor and overloaded assignment operators are not inherited by the derived class. " +
                                     "These member functions are not members of a derived class object – they are still members of a base class object.")


                ' Like the other cases here, this one keeps the same order as the Selected
                ' handler: dispose, recreate, choose voice, then speak.
                Case "Deriving from a Base Class"
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("We’ll now derive a class called C Candy Box which holds candies. " +
                                     "These will have one extra data member – a pointer to a character to hold the contents of the box. " +
                                     "In the next tab we show how you would define this derived class.")
                Case "The CCandyBox Class"
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Add this header file to your project. You need to include Box dot H since you use the C Box class. " +
                                     "In the string copy underscore S function, there are three arguments – the destination for the copy, " +
                                     "the length of the destination buffer and the source. We'll now show you a code sample to use this.")
                ' A caption not listed here leaves the fresh idle synthesizer from the checked
                ' branch silent.
                Case "Access Control"
                    synth.Dispose()
                    synth = New SpeechSynthesizer()
                    synth.SelectVoiceByHints(VoiceGender.Female)
                    synth.SpeakAsync("Although private members of a base class also belong to the derived class, " +
                                     "but they still remain private to the base class, " +
                                     "so member functions added to the derived class cannot access them. " +
                                     "You need to access them through functions in the base class that are not in the private section. " +
                                     "We'll now show you a code sample to demonstrate this.")
            End Select
        End If  'from If CheckBox1.Checked = True Then
    End Sub

    ''' <summary>
    ''' Each click builds a new Ex_16 window and shows it modelessly, so repeated clicks open
    ''' several independent copies. Closing this form does not close them.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim sampleForm As New OO_CodeSamples.Ex_16()
        sampleForm.Show()
    End Sub

    ''' <summary>
    ''' Works the same way as Button1, but opens a new Ex_17 window on each click.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim sampleForm As New OO_CodeSamples.Ex_17()
        sampleForm.Show()
    End Sub

End Class
