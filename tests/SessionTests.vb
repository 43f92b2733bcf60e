''' <summary>
''' The session jobs, through Main as the program makes it; the test answers the dialogs. The date of
''' birth is 10000 days ago, so the age is 27.
''' </summary>
Public Class SessionTests
    Inherits ProgramTest

    ''' <summary>
    ''' Invariant culture keeps the slashes whatever the machine's date separator is.
    ''' </summary>
    Private ReadOnly BirthDate As String = Today.AddDays(-10000).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
    ''' <summary>Answers that end a session from the reduce decision: No, No, then Finish's No, Yes and the age.</summary>
    Private Shared ReadOnly Ending As String() = {"No", "No", "No", "Yes", "27"}

    Private Function Lines(form As Main) As String()
        Return form.TextBox1.Lines
    End Function

    <Fact>
    Public Sub StartGreetsAsksNameAndDateOfBirthUntilValidAndIntroduces()
        Dim form = StartMain()
        Dim startEnabled As New List(Of Boolean)
        ' Answers: the name, an impossible date, OK on the format warning, a valid date, the first
        ' activity and Speak Done, followed by the ending answers.
        Using dialogs As New Dialogs({"Ann", "31/31/99", "OK", BirthDate, "budgets", "Speak Done"}.Concat(Ending).ToArray())
            ' Records Button1's state at each dialog, showing that Start stays disabled while the
            ' session runs.
            dialogs.OnEachDialog = Sub() startEnabled.Add(form.Button1.Enabled)
            form.Button1.PerformClick()
            ' A bad date brings the format warning, then the date question again.
            Assert.Equal("Information: Please use format MM/DD/YY", dialogs.Seen(2))
            Assert.Equal("Auditor Message: What is your date of birth? Please use the format MM/DD/YY.", dialogs.Seen(3))
        End Using
        Dim transcript = Lines(form)
        Assert.Equal({"Hello, I am the Synthetic Auditor.", "What is your name?", "Name : Ann"}, transcript.Take(3))
        Assert.Equal(27, Module1.RealAge)
        Dim intro = Array.IndexOf(transcript, "Ann is the name I will use. Thank you for taking part.")
        ' The six lines after the introduction are BasicD(5) to BasicD(10), in order.
        Assert.Equal(Enumerable.Range(5, 6).Select(Function(n) Module1.BasicD(n)), transcript.Skip(intro + 1).Take(6))
        Assert.DoesNotContain(True, startEnabled)
        Assert.True(form.Button1.Enabled)
    End Sub

    <Fact>
    Public Sub RoundsAskSpeakAndReplyAroundTheAnswer()
        Dim form = StartMain()
        Using dialogs As New Dialogs({"Ann", BirthDate, "budgets", "we plan every week", "Yes", "Speak Done", "No", "Yes", "invoices", "Speak Done"}.Concat(Ending).ToArray())
            form.Button1.PerformClick()
        End Using
        Dim transcript = Lines(form)
        ' Finds the first Content1 question; after it come the named answer, a Contact1 reply, a
        ' ContactString1 phrase around the activity, the typed reply and a ReduceString phrase.
        Dim first = Array.FindIndex(transcript, Function(l) Module1.Content1.Contains(l))
        Assert.Equal("Ann: budgets", transcript(first + 1))
        Assert.Contains(transcript(first + 2), Module1.Contact1)
        ' Part 1 of row k goes before the activity and part 2 after it; for k = 2 the line starts
        ' with "So your answer is budgets".
        Assert.Contains(transcript(first + 3), Enumerable.Range(1, 3).Select(Function(k) Module1.ContactString1(1, k) & " budgets " & Module1.ContactString1(2, k)))
        Assert.Equal("we plan every week", transcript(first + 4))
        Assert.Contains(transcript(first + 5), Enumerable.Range(1, 3).Select(Function(k) Module1.ReduceString(1, k) & " budgets " & Module1.ReduceString(2, k)))
        Assert.Contains(transcript(first + 6), Module1.Contact1)
        Dim later = Array.FindIndex(transcript, Function(l) Module1.Content2.Contains(l))
        ' The second round's question follows a ReduceQuest line, and its ContactString2 phrase
        ' comes two lines after the answer.
        Assert.Contains(transcript(later - 1), Module1.ReduceQuest)
        Assert.Equal("Ann: invoices", transcript(later + 1))
        Assert.Contains(transcript(later + 3), Enumerable.Range(1, 3).Select(Function(k) Module1.ContactString2(1, k) & " invoices " & Module1.ContactString2(2, k)))
    End Sub

    <Fact>
    Public Sub ThirdYesToReduceAsksTheSpecialCasesThenGoesOn()
        Dim form = StartMain()
        ' Three Yes answers to reducing, each after Speak Done, lead to the special cases; two No
        ' answers decline them before the next activity.
        Using dialogs As New Dialogs({"Ann", BirthDate, "budgets", "Speak Done", "Yes", "Speak Done", "Yes", "Speak Done", "Yes", "No", "No", "invoices", "Speak Done"}.Concat(Ending).ToArray())
            form.Button1.PerformClick()
            Assert.Equal("Auditor Message: Do you spend much of your week in meetings?", dialogs.Seen(9))
            Assert.Equal("Auditor Message: Do you write reports that nobody reads?", dialogs.Seen(10))
            ' Substring(17) drops the 17-character "Auditor Message: " prefix, leaving the
            ' question text.
            Assert.Contains(dialogs.Seen(11).Substring(17), Module1.Content2)
        End Using
        ' Declined cases leave every Count at zero.
        Assert.Equal(0, CInt(Query("SELECT SUM(Count) FROM SpecialCase")))
    End Sub

    <Fact>
    Public Sub ConfirmedSpecialCaseIsCountedAndAsksAFollowUpPerPersistenceColumn()
        Dim form = StartMain()
        ' High sets persistence code 7.
        form.HighToolStripMenuItem.PerformClick()
        Module1.SkipNumber = 2 ' as AnyMore leaves it for Special
        Dim followUp = {"an answer", "Speak Done", "No", "Yes"}
        ' One Yes confirms the first case, then four follow-ups each take a typed answer, Speak
        ' Done, No and Yes: 1 + 4 × 4 = 17 dialogs.
        Using dialogs As New Dialogs({"Yes"}.Concat(Enumerable.Repeat(followUp, 4).SelectMany(Function(a) a)).ToArray())
            form.Special()
            Assert.Equal(17, dialogs.Seen.Count)
            Dim row = form.SA5DataSet.SpecialCase.Rows(0)
            ' The follow-up questions are columns 4 to 7 of the first case, seen at dialogs 1, 5,
            ' 9 and 13, four apart.
            Assert.Equal(Enumerable.Range(4, 4).Select(Function(k) "Auditor Message: " & row(k).ToString), {1, 5, 9, 13}.Select(Function(i) dialogs.Seen(i)))
        End Using
        ' Only the confirmed case is counted.
        Assert.Equal(1, CInt(Query("SELECT Count FROM SpecialCase WHERE ID = 1")))
        Assert.Equal(0, CInt(Query("SELECT Count FROM SpecialCase WHERE ID = 2")))
        Assert.Equal(2, Module1.MyPointer)
    End Sub

    <Fact>
    Public Sub SpecialCaseFollowUpThatEndsTheRoundAsksFinishOnce()
        Dim form = StartMain()
        Module1.SkipNumber = 2 ' as AnyMore leaves it for Special
        ' The round ends after the first follow-up, so Finish asks only once: six dialogs are seen
        ' and one answer is left over.
        Using dialogs As New Dialogs("Yes", "an answer", "Speak Done", "No", "No", "Yes", "Yes")
            form.Special()
            Assert.Equal(6, dialogs.Seen.Count)
        End Using
        Assert.Equal(1, Module1.MyPointer)
    End Sub

    <Fact>
    Public Sub FinishStartsANewRoundOrChecksTheAgeUntilRightThenSaysFarewell()
        Dim form = StartMain()
        ' The module state that a session leaves before Finish.
        Module1.RealAge = 27
        Module1.YourName = "Ann"
        Module1.SkipNumber = 4 ' as AnyMore leaves it for Finish
        Using dialogs As New Dialogs("Yes")
            form.Finish()
        End Using
        ' Yes starts a new round: MyPointer goes back to 1 and BasicD(10) is the second transcript
        ' line.
        Assert.Equal(1, Module1.MyPointer)
        Assert.Equal(Module1.BasicD(10), Lines(form)(1))

        form.TextBox1.Clear()
        form.Button1.Enabled = False
        ' Fourteen answers for fourteen dialogs; the ages 20 and twenty are each echoed after
        ' BasicD(15) before 27 is given again.
        Using dialogs As New Dialogs("No", "No", "nothing else", "Speak Done", "Yes", "20", "27", "Speak Done", "Yes", "twenty", "27", "Speak Done", "Yes", "27")
            form.Finish()
            Assert.Equal(14, dialogs.Seen.Count)
        End Using
        ' Blank lines are dropped, so the last three lines are the closing ones.
        Dim transcript = Lines(form).Where(Function(l) l <> "").ToArray()
        Assert.Contains(Module1.BasicD(15) & " 20.", transcript)
        Assert.Contains(Module1.BasicD(15) & " twenty.", transcript)
        Dim hour = Now.Hour
        ' Farewell line by hour: before 6 gives BasicD(18), before 12 gives 19, before 18 gives
        ' 20, before 23 gives 21, and otherwise 22; at 14:00 it is BasicD(20).
        Dim farewell = If(hour < 6, 18, If(hour < 12, 19, If(hour < 18, 20, If(hour < 23, 21, 22))))
        Assert.Equal({Module1.BasicD(16), Module1.BasicD(17) & " Ann", Module1.BasicD(farewell)}, transcript.Skip(transcript.Length - 3))
        ' Finish leaves MyPointer at 5 and Start enabled again.
        Assert.Equal(5, Module1.MyPointer)
        Assert.True(form.Button1.Enabled)
    End Sub
End Class
