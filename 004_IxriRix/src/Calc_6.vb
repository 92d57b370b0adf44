' Reads a lesson on implicit type conversion aloud when the form loads, and stops the speech when
' the user moves on to Calc_7 or closes this form.
Imports System.Speech.Synthesis

Public Class Calc_6
    Dim synth As SpeechSynthesizer = New SpeechSynthesizer()
    Private Sub GlassButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton1.Click
        ' Dispose halts audio still playing from SpeakAsync.
        synth.Dispose()
        ' Hide keeps this form alive, so FormClosed does not fire here, which is why the
        ' synthesizer is disposed first.
        Me.Hide()
        ' Calc_7 is the Visual Basic default form instance, so one shared window is shown.
        Calc_7.Show()
    End Sub
    Private Sub Calc_6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs before SpeakAsync so the lesson is read in the selected voice.
        synth.SelectVoiceByHints(VoiceGender.Female)
        ' SpeakAsync returns immediately, so the form shows while the text is read.
        synth.SpeakAsync("Only variables of the same type can be added. By now, you might have done stuff like 12.48 over 4 in C++ and got the right answer. But here, 12.48 is a float variable, but 4 is a short int. Hence, the compiler automatically converts 4 to a float (as 4.0F) This is called implicit type conversion, where the compiler automatically converts the datatypes for you.")
    End Sub
    Private Sub Calc_6_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Covers closing the window directly, when the button handler never ran.
        synth.Dispose()
    End Sub
End Class
