Imports System.Speech.Synthesis

''' <summary>
''' Keyboard input in the CLR: ReadLine and Read, converting text to numbers, and ReadKey.
''' Selecting a tab reads its text aloud.
''' </summary>
Public Class CLRInput

    Dim synth As New SpeechSynthesizer()

    Private Sub TabControl1_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        ' Each tab reads the text shown on it. The cases match the tab captions exactly, so renaming
        ' a tab in the designer silences it.
        Dim topic As String = ""
        Select Case TabControl1.SelectedTab.Text
            Case "Keyboard Input"
                topic = Label2.Text
            Case "Converting Input"
                topic = Label5.Text
            Case "Reading Key Presses"
                topic = Label8.Text
        End Select
        ' A disposed synthesizer cannot be reused, so the previous topic is stopped and a new
        ' instance speaks.
        synth.Dispose()
        synth = New SpeechSynthesizer()
        synth.SelectVoiceByHints(VoiceGender.Female)
        synth.SpeakAsync(topic)
    End Sub
    Private Sub CLRInput_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        synth.Dispose()
    End Sub
End Class
