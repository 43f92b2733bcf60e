'''<summary>
''' Stand-in for System.Speech, which Mono does not have; the speaker and the microphone are devices.
''' The speaker is the program's standard output: Speak writes the text as one line and returns when
''' it is written. The default audio device is the program's standard input: each line is one
''' spoken phrase.
'''</summary>
Namespace Global.System.Speech.Recognition

    Public Enum RecognizeMode
        [Single]
        Multiple
    End Enum

    Public Class RecognitionResult
        Public ReadOnly Property Text As String

        Friend Sub New(text As String)
            Me.Text = text
        End Sub
    End Class

    Public Class RecognitionEventArgs
        Inherits EventArgs

        Public Property Result As RecognitionResult
    End Class

    Public Class SpeechRecognizedEventArgs
        Inherits RecognitionEventArgs
    End Class

    Public Class SpeechRecognitionRejectedEventArgs
        Inherits RecognitionEventArgs
    End Class

    Public Class DictationGrammar
    End Class

    Public Class SpeechRecognizer
        Public Property Enabled As Boolean
        Public Event SpeechRecognized As EventHandler(Of SpeechRecognizedEventArgs)
        Public Event SpeechRecognitionRejected As EventHandler(Of SpeechRecognitionRejectedEventArgs)

        Public Sub EmulateRecognizeAsync(inputText As String)
            RaiseEvent SpeechRecognized(Me, New SpeechRecognizedEventArgs With {.Result = New RecognitionResult(inputText)})
        End Sub
    End Class

    ''' <summary>
    ''' While RecognizeAsync runs, each line of standard input raises SpeechRecognized on the thread
    ''' that made the engine, until RecognizeAsyncStop. A line that no running engine has taken waits
    ''' for the next one.
    ''' </summary>
    Public Class SpeechRecognitionEngine
        Implements IDisposable

        Private Shared ReadOnly Phrases As New Concurrent.ConcurrentQueue(Of String)
        Private Shared Reader As Threading.Thread
        Private Shared Listening As SpeechRecognitionEngine
        Private ReadOnly Context As Threading.SynchronizationContext = Threading.SynchronizationContext.Current

        Public Event SpeechRecognized As EventHandler(Of SpeechRecognizedEventArgs)

        Public Sub New(culture As Globalization.CultureInfo)
        End Sub

        Public Sub LoadGrammar(grammar As DictationGrammar)
        End Sub

        Public Sub SetInputToDefaultAudioDevice()
            If Reader Is Nothing OrElse Not Reader.IsAlive Then
                Reader = New Threading.Thread(AddressOf ReadPhrases) With {.IsBackground = True}
                Reader.Start()
            End If
        End Sub

        Private Shared Sub ReadPhrases()
            Dim phrase As String = Console.In.ReadLine()
            Do While phrase IsNot Nothing
                Phrases.Enqueue(phrase)
                Dim engine As SpeechRecognitionEngine = Listening
                If engine IsNot Nothing Then engine.Context.Post(AddressOf engine.Recognize, Nothing)
                phrase = Console.In.ReadLine()
            Loop
        End Sub

        Public Sub RecognizeAsync(mode As RecognizeMode)
            Listening = Me
            Context.Post(AddressOf Recognize, Nothing)
        End Sub

        Private Sub Recognize(state As Object)
            Dim phrase As String = Nothing
            Do While Listening Is Me AndAlso Phrases.TryDequeue(phrase)
                RaiseEvent SpeechRecognized(Me, New SpeechRecognizedEventArgs With {.Result = New RecognitionResult(phrase)})
            Loop
        End Sub

        Public Sub RecognizeAsyncStop()
            If Listening Is Me Then Listening = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            RecognizeAsyncStop()
        End Sub
    End Class
End Namespace

Namespace Global.System.Speech.Synthesis

    Public Class SpeechSynthesizer
        Public Property Rate As Integer
        Public Property Volume As Integer

        Public Sub Speak(textToSpeak As String)
            Console.WriteLine(textToSpeak)
        End Sub
    End Class
End Namespace
