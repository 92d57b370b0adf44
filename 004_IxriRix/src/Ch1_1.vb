Imports System.Speech.Synthesis

''' <summary>
''' First lesson of THE BASICS OF C++: the Visual Studio IDE, a Win32 console project and Hello
''' World. Selecting a tab reads its text aloud.
''' </summary>
Public Class Ch1_1

    Dim synth As New SpeechSynthesizer()

    Private Sub TabControl1_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        ' Each tab reads the text shown on it. The cases match the tab captions exactly, so renaming
        ' a tab in the designer silences it.
        Dim topic As String = ""
        Select Case TabControl1.SelectedTab.Text
            Case "Introduction"
                topic = Label2.Text
            Case "Creating a Project"
                topic = Label4.Text
            Case "Hello World"
                topic = Label6.Text
            Case "Build and Run"
                topic = Label9.Text
        End Select
        ' A disposed synthesizer cannot be reused, so the previous topic is stopped and a new
        ' instance speaks.
        synth.Dispose()
        synth = New SpeechSynthesizer()
        synth.SelectVoiceByHints(VoiceGender.Female)
        synth.SpeakAsync(topic)
    End Sub
    Private Sub Ch1_1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        synth.Dispose()
    End Sub
End Class
