' Stand-in for System.Speech.Synthesis (there is no audio device here): SpeakAsync writes
' "speech: <text>" as a line to standard output; the other members do nothing more.
Namespace System.Speech.Synthesis
    Public Enum VoiceGender
        Female
    End Enum

    Public Class SpeechSynthesizer
        Implements IDisposable

        Public Sub SelectVoiceByHints(gender As VoiceGender)
        End Sub

        Public Sub SpeakAsync(textToSpeak As String)
            Console.Out.WriteLine("speech: " & textToSpeak)
            Console.Out.Flush()
        End Sub

        Public Sub Pause()
        End Sub

        Public Sub SpeakAsyncCancelAll()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
