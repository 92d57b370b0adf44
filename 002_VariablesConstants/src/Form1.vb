Imports System.Speech.Synthesis
''' <summary>
''' First page of "Getting Started with Variables": what a variable is and how to declare one.
''' </summary>
Public Class Form1
    Dim synth As New SpeechSynthesizer
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The text slides in on the first Next click; the second Next appears with it.
        Label2.Visible = False
        GlassButton2.Visible = False
    End Sub

    Private Sub GlassButton1_Click(sender As Object, e As EventArgs) Handles GlassButton1.Click
        Animator1.Show(Label2)
        synth.SelectVoiceByHints(VoiceGender.Female)
        synth.SpeakAsync("What is a Variable? A variable is a named place in the computer's memory that holds a value your program can use and change while it runs. Every variable has a data type, which decides what kind of value it can hold and how much memory it takes. To declare a variable, write its data type followed by its name, and end the statement with a semicolon. For example, int age. Several variables of the same type can be declared in one statement, separated by commas. The common data types are int for whole numbers, float and double for numbers with a fractional part, char for a single character, and bool for true or false. A variable must be declared before it is used.")
        GlassButton2.Visible = True
    End Sub

    Private Sub GlassButton2_Click(sender As Object, e As EventArgs) Handles GlassButton2.Click
        synth.Dispose()
        Me.Hide()
        ' A new Form4 each time: the default instance's synthesizer is disposed once it has been left.
        Dim f As New Form4
        f.Show()
    End Sub

    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        synth.Dispose()
    End Sub
End Class
