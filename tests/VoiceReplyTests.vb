''' <summary>The voice reply dialog as Reply makes it; the phrases are the speech stand-in's input.</summary>
Public Class VoiceReplyTests
    Inherits ProgramTest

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
            Dim heardBoth = Now.AddSeconds(5)
            dialogs.OnEachDialog = Sub()
                                       Do While dialog.pbSpeech.Value < 40 AndAlso Now < heardBoth
                                           Application.DoEvents()
                                       Loop
                                   End Sub
            Assert.Equal(DialogResult.OK, dialog.ShowDialog())
            Assert.Equal("we plan every week", dialog.CapturedSpeech)
            Assert.Equal(40, dialog.pbSpeech.Value)
        End Using
    End Sub
End Class
