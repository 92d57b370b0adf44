Imports System.Speech.Synthesis
''' <summary>
''' Last page of "Getting Started with Variables": initializing a variable and reading one with cin.
''' </summary>
Public Class Form5
    Dim synth As New SpeechSynthesizer
    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The text slides in on the Next click.
        Label2.Visible = False
    End Sub

    Private Sub GlassButton1_Click(sender As Object, e As EventArgs) Handles GlassButton1.Click
        Animator1.Show(Label2)
        synth.SelectVoiceByHints(VoiceGender.Female)
        synth.SpeakAsync("Initializing Variables. Giving a variable a value when it is declared is called initializing it. Write an equals sign and the value after the variable's name, for example, int count equals 0. A local variable that is not initialized holds an unknown, garbage value, so always give it a value before you read it. A variable can also get its value from the keyboard. The input stream cin, from the header iostream, reads a value into a variable with the extraction operator. For example, cin age reads a whole number into age. Several values can be read in one statement.")
    End Sub

    Private Sub Form5_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        synth.Dispose()
    End Sub
End Class
