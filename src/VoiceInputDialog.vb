' Collects dictated speech in a dialog. The constructor builds an en-US dictation engine on the
' default microphone, and Load wires the handler and starts continuous recognition. Each
' recognized phrase is appended to the text box and advances the progress bar. CloseDialog is the
' exit path: it stores the trimmed text in CapturedSpeech, detaches and disposes the engine, and
' returns OK. FormClosed repeats that teardown only when the result is not OK.
Imports System.Globalization
Imports System.Speech.Recognition

Public Class VoiceInputDialog

    Public Property CapturedSpeech As String

    Private engine As SpeechRecognitionEngine

    Public Sub New(prompt As String)
        InitializeComponent()
        lblPrompt.Text = prompt
        txtSpeech.Text = ""
        pbSpeech.Value = 0

        ' Continuous dictation setup
        engine = New SpeechRecognitionEngine(New CultureInfo("en-US"))
        engine.LoadGrammar(New DictationGrammar())
        engine.SetInputToDefaultAudioDevice()
    End Sub

    Private Sub Engine_SpeechRecognized(sender As Object, e As SpeechRecognizedEventArgs)
        ' Append recognized text
        txtSpeech.Text &= e.Result.Text & " "


        ' Fill progress with each recognized phrase
        If pbSpeech.Value < pbSpeech.Maximum Then
            ' Each phrase adds 20 and is clamped, e.g. 90 + 20 with Maximum 100 becomes 100, which
            ' then triggers CloseDialog below.
            pbSpeech.Value = Math.Min(pbSpeech.Value + 20, pbSpeech.Maximum)
        End If

        ' Close dialog automatically when progress full
        If pbSpeech.Value >= pbSpeech.Maximum Then
            CloseDialog()
        End If
    End Sub
    Private Sub VoiceInputDialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The handler must be the same method that the teardowns later pass to RemoveHandler.
        AddHandler engine.SpeechRecognized, AddressOf Engine_SpeechRecognized
        engine.RecognizeAsync(RecognizeMode.Multiple)
    End Sub

    Private Sub Recognizer_SpeechRecognized(sender As Object, e As SpeechRecognizedEventArgs)
        ' Append recognized text
        txtSpeech.Text &= e.Result.Text & " "

        ' Fill progress with each recognized phrase
        If pbSpeech.Value < pbSpeech.Maximum Then
            pbSpeech.Value = Math.Min(pbSpeech.Value + 10, pbSpeech.Maximum)
        End If

        ' If progress full, close dialog
        If pbSpeech.Value >= pbSpeech.Maximum Then
            CloseDialog()
        End If
    End Sub

    Private Sub btnSpeakDone_Click(sender As Object, e As EventArgs) Handles btnSpeakDone.Click
        CloseDialog()
    End Sub

    Private Sub CloseDialog()
        ' Trim drops the trailing space appended after each phrase.
        CapturedSpeech = txtSpeech.Text.Trim()


        'Disable speech engine cleanly
        RemoveHandler engine.SpeechRecognized, AddressOf Engine_SpeechRecognized
        engine.RecognizeAsyncStop()
        engine.Dispose()


        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub VoiceInputDialog_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Closed by the window's close button: the engine stops listening as in CloseDialog.
        If DialogResult <> DialogResult.OK Then
            ' The OK check keeps this from running after CloseDialog has already disposed the
            ' engine.
            RemoveHandler engine.SpeechRecognized, AddressOf Engine_SpeechRecognized
            engine.RecognizeAsyncStop()
            engine.Dispose()
        End If
    End Sub
End Class
