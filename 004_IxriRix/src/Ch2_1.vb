Imports System.Speech.Synthesis

''' <summary>
''' The CLR version of the first program: creating a CLR console project and its Hello World.
''' Selecting a tab reads its text aloud.
''' </summary>
Public Class Ch2_1

    Dim synth As New SpeechSynthesizer()

    Private Sub TabControl1_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        ' Each tab reads the text shown on it. The cases match the tab captions exactly, so renaming
        ' a tab in the designer silences it.
        Dim topic As String = ""
        Select Case TabControl1.SelectedTab.Text
            Case "Introduction"
                topic = Label2.Text
            Case "Creating the Project"
                topic = Label4.Text
            Case "Hello World"
                topic = Label6.Text
        End Select
        ' A disposed synthesizer cannot be reused, so the previous topic is stopped and a new
        ' instance speaks.
        synth.Dispose()
        synth = New SpeechSynthesizer()
        synth.SelectVoiceByHints(VoiceGender.Female)
        synth.SpeakAsync(topic)
    End Sub
    Private Sub Ch2_1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        synth.Dispose()
    End Sub
End Class
