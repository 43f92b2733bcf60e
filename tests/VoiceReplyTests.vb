''' <summary>The voice reply dialog as Reply makes it; the phrases are the speech stand-in's input.</summary>
Public Class VoiceReplyTests
    Inherits ProgramTest

    ''' <summary>The dialog is answered once its progress reaches the value, or after five seconds.</summary>
    Private Shared Sub AnswerOnceHeard(dialogs As Dialogs, dialog As VoiceInputDialog, progress As Integer)
        Dim heard = Now.AddSeconds(5)
        dialogs.OnEachDialog = Sub()
                                   Do While dialog.pbSpeech.Value < progress AndAlso Now < heard
                                       Application.DoEvents()
                                   Loop
                               End Sub
    End Sub

    <Fact>
    Public Sub FivePhrasesFillTheReplyAndCloseIt()
        Console.SetIn(New StringReader(String.Join(vbLf, "we plan", "every week", "with the team", "for an hour", "on Mondays")))
        Using dialog As New VoiceInputDialog("How does that work?")
            Assert.Equal(DialogResult.OK, dialog.ShowDialog())
            Assert.Equal("How does that work?", dialog.lblPrompt.Text)
            Assert.Equal("we plan every week with the team for an hour on Mondays", dialog.CapturedSpeech)
            Assert.Equal(100, dialog.pbSpeech.Value)
        End Using
    End Sub

    <Fact>
    Public Sub SpeakDoneClosesWithThePhrasesSoFar()
        Console.SetIn(New StringReader(String.Join(vbLf, "we plan", "every week")))
        Using dialog As New VoiceInputDialog("How does that work?"), dialogs As New Dialogs("Speak Done")
            AnswerOnceHeard(dialogs, dialog, 40)
            Assert.Equal(DialogResult.OK, dialog.ShowDialog())
            Assert.Equal("we plan every week", dialog.CapturedSpeech)
            Assert.Equal(40, dialog.pbSpeech.Value)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingTheWindowStopsListeningSoTheNextReplyHearsThePhrase()
        Using first As New VoiceInputDialog("How does that work?")
            Using dialogs As New Dialogs() ' with no answer the dialog is closed, as by the window's close button
                Assert.Equal(DialogResult.Cancel, first.ShowDialog())
            End Using
            Console.SetIn(New StringReader("on Mondays"))
            Using second As New VoiceInputDialog("When do you do it?"), dialogs As New Dialogs("Speak Done")
                Threading.Thread.Sleep(500) ' the phrase is spoken before the next dialog opens
                Application.DoEvents()
                AnswerOnceHeard(dialogs, second, 20)
                Assert.Equal(DialogResult.OK, second.ShowDialog())
                Assert.Equal("on Mondays", second.CapturedSpeech)
            End Using
            Assert.Equal("", first.txtSpeech.Text)
        End Using
    End Sub
End Class
