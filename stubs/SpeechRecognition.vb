' Stand-in for System.Speech.Recognition (there is no microphone here): each line of standard input is a
' heard phrase. SpeechRecognized is raised when it is one of the loaded grammars' choices, and
' SpeechRecognitionRejected otherwise, on the thread whose SynchronizationContext was current when
' recognition started.
Namespace System.Speech.Recognition
    Public Enum RecognizeMode
        Multiple
    End Enum

    Public Class Choices
        Friend ReadOnly Phrases As New List(Of String)

        Public Sub New(ParamArray phrases As String())
            Me.Phrases.AddRange(phrases)
        End Sub
    End Class

    Public Class GrammarBuilder
        Friend ReadOnly Phrases As New List(Of String)

        Public Sub New(alternateChoices As Choices)
            Phrases.AddRange(alternateChoices.Phrases)
        End Sub
    End Class

    Public Class Grammar
        Friend ReadOnly Phrases As New List(Of String)

        Public Sub New(builder As GrammarBuilder)
            Phrases.AddRange(builder.Phrases)
        End Sub
    End Class

    Public Class RecognitionResult
        Public ReadOnly Property Text As String

        Friend Sub New(text As String)
            Me.Text = text
        End Sub
    End Class

    Public Class RecognitionEventArgs
        Inherits EventArgs

        Public ReadOnly Property Result As RecognitionResult

        Friend Sub New(result As RecognitionResult)
            Me.Result = result
        End Sub
    End Class

    Public Class SpeechRecognizedEventArgs
        Inherits RecognitionEventArgs

        Friend Sub New(result As RecognitionResult)
            MyBase.New(result)
        End Sub
    End Class

    Public Class SpeechRecognitionRejectedEventArgs
        Inherits RecognitionEventArgs

        Friend Sub New(result As RecognitionResult)
            MyBase.New(result)
        End Sub
    End Class

    Public Class SpeechRecognitionEngine
        Implements IDisposable

        Private ReadOnly _grammars As New List(Of Grammar)
        Private _input As IO.TextReader

        Public Event SpeechRecognized As EventHandler(Of SpeechRecognizedEventArgs)
        Public Event SpeechRecognitionRejected As EventHandler(Of SpeechRecognitionRejectedEventArgs)

        Public Sub LoadGrammar(grammar As Grammar)
            _grammars.Add(grammar)
        End Sub

        Public Sub SetInputToDefaultAudioDevice()
            _input = Console.In
        End Sub

        ''' <summary>
        ''' Unlike the real engine, this stub ignores the mode, and each call starts one more reader
        ''' thread; the real engine rejects a second call while recognition is running.
        ''' </summary>
        Public Sub RecognizeAsync(mode As RecognizeMode)
            Dim context = If(Threading.SynchronizationContext.Current, New Threading.SynchronizationContext())
            Dim listener As New Threading.Thread(
                Sub()
                    Do
                        Dim line = _input.ReadLine()
                        If line Is Nothing Then Exit Do
                        Dim phrase = line.Trim()
                        context.Post(Sub(state) Recognize(phrase), Nothing)
                    Loop
                End Sub)
            listener.IsBackground = True
            listener.Start()
        End Sub

        Private Sub Recognize(phrase As String)
            Dim result As New RecognitionResult(phrase)
            If _grammars.Exists(Function(g) g.Phrases.Contains(phrase)) Then
                RaiseEvent SpeechRecognized(Me, New SpeechRecognizedEventArgs(result))
            Else
                RaiseEvent SpeechRecognitionRejected(Me, New SpeechRecognitionRejectedEventArgs(result))
            End If
        End Sub

        ''' <summary>
        ''' This is empty here, so reader threads keep running after disposal; the real engine stops
        ''' recognition and frees its resources.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
