Imports System.Speech.Synthesis
Partial Public Class Form1
    ''' <summary>
    ''' Created with the form, so every lesson page shares one synthesizer.
    ''' </summary>
    Dim synth As New SpeechSynthesizer()

    ''' <summary>
    ''' Designer controls exist only after InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
