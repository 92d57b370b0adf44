Imports System.Speech.Synthesis

''' <summary>
''' Lesson "Arrays and Pointers".
''' One tab per slide, each with a heading, the lesson text and, where the slide has one, an
''' example. The narration of a tab is the lesson text shown on it, chosen by the tab's caption.
''' </summary>
Public Class Pointers_4
    ''' <summary>
    ''' Replaced, never reused, whenever narration stops or restarts, so it always holds a live
    ''' instance for the Dispose calls below.
    ''' </summary>
    Dim synth As New SpeechSynthesizer

    Private Sub TabControl1_Selected(sender As Object, e As TabControlEventArgs) Handles TabControl1.Selected
        ' While muted, switching tabs neither stops nor starts narration.
        If CheckBox1.Checked = False Then
            Narrate()
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ' A fresh idle synthesizer replaces the stopped one, because Narrate and FormClosed
            ' still call Dispose on this field.
            synth.Dispose()
            synth = New SpeechSynthesizer()
        Else
            ' Unticking replays the current tab's text from its beginning.
            Narrate()
        End If
    End Sub

    ''' <summary>
    ''' Each Case must equal a TabPage's Text in the designer exactly; a renamed tab stays silent.
    ''' </summary>
    Private Sub Narrate()
        Dim text As String = Nothing
        Select Case TabControl1.SelectedTab.Text
            Case "Array Names as Pointers"
                text = Label2.Text
            Case "Pointer Arithmetic"
                text = Label5.Text
            Case "Pointer Notation"
                text = Label8.Text
            Case "Pointers and Multidimensional Arrays"
                text = Label11.Text
        End Select
        If text IsNot Nothing Then
            ' SpeakAsync would queue behind the previous tab's speech, so a new synthesizer
            ' replaces the old one; the voice hint belongs to the instance and is set again.
            synth.Dispose()
            synth = New SpeechSynthesizer()
            synth.SelectVoiceByHints(VoiceGender.Female)
            synth.SpeakAsync(text)
        End If
    End Sub

    Private Sub Pointers_4_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Stops any narration still playing when the window closes.
        synth.Dispose()
    End Sub
End Class
