Imports System.Speech.Synthesis

''' <summary>
''' The function templates lesson. Selecting a tab reads its text aloud unless Mute is checked.
''' </summary>
Public Class Functions_4

    Dim synth As New SpeechSynthesizer()

    Private Sub TabControl1_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        ' While muted, changing tabs neither starts nor stops speech.
        If CheckBox1.Checked = True Then
            Exit Sub
        End If

        ' Each tab reads the text shown on it. The cases match the tab captions exactly, so renaming
        ' a tab in the designer silences it.
        Dim topic As String = ""
        Select Case TabControl1.SelectedTab.Text
            Case "Introduction"
                topic = Label2.Text
            Case "Defining a Function Template"
                topic = Label4.Text
            Case "Using a Function Template"
                topic = Label7.Text
            Case "decltype with Templates"
                topic = Label10.Text
        End Select
        ' A disposed synthesizer cannot be reused, so the previous topic is stopped and a new
        ' instance speaks.
        synth.Dispose()
        synth = New SpeechSynthesizer()
        synth.SelectVoiceByHints(VoiceGender.Female)
        synth.SpeakAsync(topic)
    End Sub

    ''' <summary>
    ''' Checking stops the speech; unchecking reads the current tab again from its start.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            synth.Dispose()
            synth = New SpeechSynthesizer()
        Else
            TabControl1_Selected(TabControl1, Nothing)
        End If
    End Sub

    Private Sub Functions_4_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' This stops speech so it doesn't go on after the lesson window has closed.
        synth.Dispose()
    End Sub
End Class
