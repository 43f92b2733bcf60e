' Runs a spoken, scripted interview: on load it checks that the OleDb database can be opened,
' fills the SA5DataSet tables and copies their text into 1-based arrays, and Button1 then starts
' the conversation loop. That loop is a state machine on MyPointer: FirstLine, NextLine, GoAgain
' and Special each produce prompts, and AnyMore picks the next state from the user's yes/no
' answers, calling Finish to wrap up. Prompts pass through the shared OutputS string and are
' written to TextBox1 and spoken by Question (typed answer into InputS), Reply (voice dialog or
' message box depending on SkipNumber, with the button kept in ResponseNumber) and SpeakText
' (followed by a timed Pause). SkipNumber selects the array that GetControlData and GetDoubleData
' draw a random entry from, so callers set it right before each call. Menu items set how many
' follow-up columns Special asks, save the transcript and open other forms.
Imports System.Data.OleDb
Imports System.Speech
Imports System.Speech.Recognition
Imports System.Speech.Synthesis

Public Class Main
    ''' <summary>
    ''' Set up and enabled in LoadSessionData, which routes its recognized and rejected events to
    ''' Recevent and Recfailevent.
    ''' </summary>
    Dim recog As New System.Speech.Recognition.SpeechRecognizer
    ''' <summary>
    ''' Speak is synchronous, so each prompt finishes playing before the next dialog opens; Rate and
    ''' Volume are set in LoadSessionData.
    ''' </summary>
    Dim speaker As New System.Speech.Synthesis.SpeechSynthesizer
    Dim reString As String = ""
    Dim spString As String = ""
    Public ReadOnly Property Result As System.Speech.Recognition.RecognitionResult
    Public Event SpeechRecognized As EventHandler(Of Speech.Recognition.SpeechRecognizedEventArgs)
    Public Event SpeechRecognitionRejected As EventHandler(Of Speech.Recognition.SpeechRecognitionRejectedEventArgs)

    ''' <summary>
    ''' Handlers attached in LoadSessionData for recognized and rejected speech; both bodies are
    ''' empty, so the recognizer's events have no effect on the conversation.
    ''' </summary>
    Public Sub Recevent(ByVal sender As Object, ByVal e As System.Speech.Recognition.RecognitionEventArgs)
    End Sub
    Public Sub Recfailevent(ByVal sender As Object, ByVal e As System.Speech.Recognition.RecognitionEventArgs)
    End Sub

    ' If the database cannot be opened, the app should not start.
    ' Rather than let the user hit "Start" and hope speech/db features work.

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Application.Exit returns to this method, so the Return is what keeps LoadSessionData
        ' from calling Fill on a database that just failed to open.
        If Not CanOpenDatabase() Then
            Application.Exit()
            Return
        End If
        LoadSessionData(sender, e)
    End Sub

    Private Function CanOpenDatabase() As Boolean
        Try
            ' The connection is only opened to test it, and Using closes it again. A provider that
            ' is not installed throws InvalidOperationException; a file that can't be opened throws
            ' OleDbException.
            Using conn As New OleDbConnection(My.Settings.SA5ConnectionString)
                conn.Open()
            End Using
            Return True
        Catch ex As Exception When TypeOf ex Is OleDbException OrElse TypeOf ex Is InvalidOperationException
            MessageBox.Show(
            "Synthetic Auditor cannot open the database." & vbCrLf &
            "This usually means the Microsoft Access Database Engine (32-bit) is missing." & vbCrLf & vbCrLf &
            "Technical details:" & vbCrLf &
            ex.Message,
            "Database Error",
            MessageBoxButtons.OK,
            MessageBoxIcon.Error)

            Return False
        End Try
    End Function
    ''' <summary>
    ''' Sets up speech, fills every table, then copies rows into 1-based arrays where row J lands at
    ''' index J+1, which is why GetControlData and GetDoubleData add one to their random index. It
    ''' has to run before Button1 starts a session, since every prompt comes from these arrays.
    ''' </summary>
    Private Sub LoadSessionData(sender As Object, e As EventArgs)
        recog.EmulateRecognizeAsync(1)
        AddHandler recog.SpeechRecognized, AddressOf Recevent
        AddHandler recog.SpeechRecognitionRejected, AddressOf Recfailevent
        recog.Enabled = True
        ' Rate 1 is slightly faster than the default 0 on the synthesizer's -10 to 10 scale;
        ' Volume 100 is the top of its 0 to 100 range.
        speaker.Rate = 1
        speaker.Volume = 100

        ' The counts and arrays below read these tables, so every Fill has to come first.
        Me.BasicInfoTableAdapter1.Fill(Me.SA5DataSet.BasicInfo)
        Me.Contact1TableAdapter1.Fill(Me.SA5DataSet.Contact1)
        Me.Contact2TableAdapter1.Fill(Me.SA5DataSet.Contact2)
        Me.ContactString1TableAdapter1.Fill(Me.SA5DataSet.ContactString1)
        Me.ContactString2TableAdapter1.Fill(Me.SA5DataSet.ContactString2)
        Me.Content1TableAdapter1.Fill(Me.SA5DataSet.Content1)
        Me.Content2TableAdapter1.Fill(Me.SA5DataSet.Content2)
        Me.ReduceQuestTableAdapter1.Fill(Me.SA5DataSet.ReduceQuest)
        Me.ReduceStringTableAdapter1.Fill(Me.SA5DataSet.ReduceString)
        Me.SpecialCaseTableAdapter.Fill(Me.SA5DataSet.SpecialCase)


        '---------------------------------------------------------------------------------------------Get Counts for arrays
        Dim BasicCount As Integer = Me.SA5DataSet.Tables(0).Rows.Count  'Could have acessed the datasets directly here
        ' Tables(n) is positional and must match the dataset's table order; Special reads
        ' SpecialCase as Tables(9).
        Contact1Count = Me.SA5DataSet.Tables(1).Rows.Count
        Contact2Count = Me.SA5DataSet.Tables(2).Rows.Count
        ContactString1Count = Me.SA5DataSet.Tables(3).Rows.Count
        ContactString2Count = Me.SA5DataSet.Tables(4).Rows.Count
        Content1Count = Me.SA5DataSet.Tables(5).Rows.Count
        Content2Count = Me.SA5DataSet.Tables(6).Rows.Count
        ReduceQuestCount = Me.SA5DataSet.Tables(7).Rows.Count
        ReduceStringCount = Me.SA5DataSet.Tables(8).Rows.Count

        '-------------------------------------------------------------------------------------------set array values
        Dim J As Integer

        ' BasicD holds the scripted lines from column 2 of BasicInfo, and the conversation reads
        ' fixed indexes BasicD(1) to BasicD(22), so row order in that table decides what each step
        ' says. Example: the third row (J = 2) becomes BasicD(3), the birth-date prompt.
        For J = 0 To BasicCount - 1
            BasicD(J + 1) = Me.SA5DataSet.Tables(0).Rows(J).ItemArray(2).ToString
        Next J

        For J = 0 To Contact1Count - 1
            Contact1(J + 1) = Me.SA5DataSet.Tables(1).Rows(J).ItemArray(0).ToString
        Next J

        For J = 0 To Contact2Count - 1
            Contact2(J + 1) = Me.SA5DataSet.Tables(2).Rows(J).ItemArray(0).ToString
        Next J

        ' Pair tables keep column 0 in the first dimension and column 1 in the second under the
        ' same index, so GetDoubleData reads a matched opening and closing phrase from one row.
        For J = 0 To ContactString1Count - 1
            ContactString1(1, J + 1) = Me.SA5DataSet.Tables(3).Rows(J).ItemArray(0).ToString
            ContactString1(2, J + 1) = Me.SA5DataSet.Tables(3).Rows(J).ItemArray(1).ToString
        Next J

        For J = 0 To ContactString2Count - 1
            ContactString2(1, J + 1) = Me.SA5DataSet.Tables(4).Rows(J).ItemArray(0).ToString
            ContactString2(2, J + 1) = Me.SA5DataSet.Tables(4).Rows(J).ItemArray(1).ToString
        Next J

        For J = 0 To Content1Count - 1
            Content1(J + 1) = Me.SA5DataSet.Tables(5).Rows(J).ItemArray(0).ToString
        Next J

        For J = 0 To Content2Count - 1
            Content2(J + 1) = Me.SA5DataSet.Tables(6).Rows(J).ItemArray(0).ToString
        Next J

        For J = 0 To ReduceQuestCount - 1
            ReduceQuest(J + 1) = Me.SA5DataSet.Tables(7).Rows(J).ItemArray(0).ToString
        Next J

        For J = 0 To ReduceStringCount - 1
            ReduceString(1, J + 1) = Me.SA5DataSet.Tables(8).Rows(J).ItemArray(0).ToString
            ReduceString(2, J + 1) = Me.SA5DataSet.Tables(8).Rows(J).ItemArray(1).ToString
        Next J
        ' These defaults match the Medium menu item: PersistCode 6 makes Special ask columns 4 to
        ' 6 of a confirmed special case.
        PersistCode = 6
        Persist = "M"
        ' Placeholder until Button1_Click asks for the user's name.
        YourName = "Name "

    End Sub

    ''' <summary>
    ''' All three checks are cleared first so exactly one stays checked for H, M or L; any other
    ''' Persist value leaves none checked.
    ''' </summary>
    Sub PersistCheck()
        HighToolStripMenuItem.Checked = False
        MediumToolStripMenuItem.Checked = False
        LowToolStripMenuItem.Checked = False

        Select Case Persist
            Case "H"
                HighToolStripMenuItem.Checked = True
            Case "M"
                MediumToolStripMenuItem.Checked = True
            Case "L"
                LowToolStripMenuItem.Checked = True
        End Select


    End Sub
    ''' <summary>
    ''' Asks each SpecialCase row's column 2 question in turn until the user answers Yes. That row's
    ''' count is then raised and saved, and columns 4 up to PersistCode are asked as follow-ups,
    ''' each repeated through GoAgain and AnyMore. Only the first confirmed row is handled per call,
    ''' because Exit For leaves the J loop.
    ''' </summary>
    Sub Special()

        Dim J, K, EndPoint As Integer

        '-------------- Check for Special  cases  --------------
        EndPoint = Me.SA5DataSet.Tables(9).Rows.Count

        '-------------- Loop through special cases kicking off at least one of their questions --------------

        For J = 1 To EndPoint
            ' Reply shows a message box here because AnyMore left SkipNumber at 2 before setting
            ' MyPointer to 4, so ResponseNumber is set.
            OutputS = Me.SA5DataSet.Tables(9).Rows(J - 1).ItemArray(2).ToString
            BoxType = MsgBoxStyle.YesNo  '---------------------------------------------ask question of special case
            Reply()
            If ResponseNumber = MsgBoxResult.Yes Then  ' user says yes
                Me.SA5DataSet.Tables(9).Rows(J - 1).Item(3) += 1 '-------------- update the count in the dataset
                Me.Validate() '-------------- this is required to get the information to the underlying dataset
                SpecialCaseBindingSource.EndEdit() '-------------- for the change to take 
                ' The count is saved right away, before the follow-ups, so it is kept even if the
                ' session ends inside them.
                SpecialCaseTableAdapter.Update(Me.SA5DataSet.SpecialCase) '-------------- push the data back to the database ----
                ' Example: Low (PersistCode 4) asks only column 4; High (7) asks columns 4, 5, 6
                ' and 7 in order.
                For K = 4 To PersistCode
                    AgainFlag = 0
                    OutputS = Me.SA5DataSet.Tables(9).Rows(J - 1).ItemArray(K).ToString  '-------------- get the special case question    
                    Question()   '---------------------------------------------ask question of special case
                    ' The first GoAgain after Question uses the Contact1 set because Question
                    ' cleared AgainFlag; repeats while MyPointer is 3 switch to the Contact2 set.
                    Do
                        GoAgain()     '---------------------------------------------------------------repete the special case question
                        AnyMore()  '-------------- ask if anymore have come up AnyMore runs itself so does go-again
                        Select Case MyPointer
                            ' AnyMore's third counted Yes sets 4; Exit For ends the follow-ups,
                            ' and the Exit For after Next K then leaves the J loop with J in
                            ' range, so MyPointer stays 4 and Button1_Click calls Special again.
                            Case 4
                                Exit For
                            Case 1, 5 ' AnyMore's No path has already run Finish()
                                Return
                            Case 2
                                Exit Do
                            ' MyPointer 3 falls out of the Select, and the loop repeats GoAgain
                            ' and AnyMore for the same follow-up question.
                            Case 3

                            Case Else
                                Exit Do
                        End Select  '-------------- when MyPointer is reset to 1 (reduce complete) SubEnd(Finish()).  Note that both MyPointer = 4 and End(Finish()) are triggered from within AnyMore() NOT from Facilitate()
                    Loop
                Next K
                ' Reached after every follow-up ends with Exit Do; MyPointer keeps the value
                ' AnyMore last set.
                Exit For
            End If
        Next J
        ' Example: with three special cases all answered No, the loop ends with J = 4 > 3; with an
        ' empty table J = 1 > 0, so that case also moves on to NextLine.
        If J > EndPoint Then MyPointer = 2 ' no case confirmed: go on with the next line, not Special again
        Return
    End Sub

    Private Sub CalculateAge()
        ' DateDiff counts whole days from the birth date, and Int drops the fraction of 365-day
        ' years. Example: 10,000 days gives 27.39, so RealAge is 27.
        RealAge = Int(DateDiff("d", RawAge, Now) / 365)
    End Sub

    ''' <summary>
    ''' Wraps up a round. Yes to BasicD(11) restarts at FirstLine through MyPointer 1. No enters a
    ''' loop whose only exit is a typed age equal to RealAge, which speaks the farewell, re-enables
    ''' Button1 and sets MyPointer 5 so that both Special and Button1_Click's loop stop.
    ''' </summary>
    Public Sub Finish()
        '--------------- Ask if there are any other activities to add-------------------------    
        BoxType = MsgBoxStyle.YesNo
        OutputS = BasicD(11)
        ' This Reply uses a message box because AnyMore, the caller, left SkipNumber at 4.
        Reply()
        If ResponseNumber = MsgBoxResult.Yes Then
            OutputS = BasicD(10)
            SpeakText()
            MyPointer = 1
        Else
            Do    '--------------------- Reduce complete ----------------------

                '--------------- Ask how many reducing activities added if any                       
                OutputS = BasicD(12) '--------------------- Reduce complete ----------------------
                BoxType = MsgBoxStyle.YesNo
                SkipNumber = 2 ' GoAgain at the end of the loop leaves SkipNumber below 2; keep Reply on the message box
                Reply()
                If ResponseNumber = MsgBoxResult.Yes Then '--------------------- Yes i want to change something ----------------------
                    OutputS = BasicD(13) '--------------------- Reduce complete ----------------------
                    Question()
                    ' Empty or non-numeric input is not the age, so it is asked again.
                    Dim MyInputAge As Integer
                    ' Example: with RealAge 27, the input "27" passes; "27 years" or an empty
                    ' string from Cancel fails TryParse and takes the retry branch.
                    If Integer.TryParse(InputS, MyInputAge) AndAlso RealAge = MyInputAge Then
                        '---------------- Age Confirmed so give normal wrap up and exit sub not reset pointer
                        OutputS = BasicD(16) '--------------------- Reduce complete ----------------------
                        SpeakText()
                        OutputS = BasicD(17) & " " & YourName '--------------------- Reduce complete ----------------------
                        SpeakText()
                        ' The hour ranges cover 0 to 23 with no gap: 0–5, 6–11, 12–17, 18–22 and
                        ' 23 each pick one of BasicD(18) to BasicD(22). Example: at 14:30 Hour is
                        ' 14, so BasicD(20) is spoken.
                        Select Case Now.Hour
                            Case Is < 6
                                OutputS = BasicD(18) '--------------------- Reduce complete ----------------------
                                SpeakText()
                            Case 6 To 11
                                OutputS = BasicD(19) '--------------------- Reduce complete ----------------------
                                SpeakText()
                            Case 12 To 17
                                OutputS = BasicD(20) '--------------------- Reduce complete ----------------------
                                SpeakText()
                            Case 18 To 22
                                OutputS = BasicD(21) '--------------------- Reduce complete ----------------------
                                SpeakText()
                            Case Is > 22
                                OutputS = BasicD(22) '--------------------- Reduce complete ----------------------
                                SpeakText()
                        End Select
                        Button1.Enabled = True '----------------enable start button to accept re-start
                        MyPointer = 5 ' -------------------- next point only comes in if button enabled and start clicked
                        Exit Do
                    Else
                        '---------------- Age not confirmed so give another chance to change
                        OutputS = BasicD(15) & " " & InputS & "." '--------------------- Reduce complete ----------------------
                        Question()
                        GoAgain()

                    End If

                Else
                    '---------------- Reduction is complete so end
                    OutputS = BasicD(14) '------------------------------ Reduce complete -----------------
                    ' This branch also loops, so BasicD(12) is asked again until an age is
                    ' confirmed.
                    Question()
                    GoAgain()       '--------------- following code handles iteration
                End If

            Loop
            '--------------- Reduction is confirmed as complete so end
            Return
        End If
    End Sub

    ''' <summary>
    ''' Opening exchange of a round. A random Content1 question fills InputS and a Contact1 line is
    ''' spoken. A ContactString1 pair is then wrapped around the answer, and Reply opens the voice
    ''' dialog because SkipNumber is 0.
    ''' </summary>
    Public Sub FirstLine()
        SkipNumber = 2
        GetControlData()
        Question()
        SkipNumber = 0
        GetControlData()
        SpeakText()
        SkipNumber = 0
        GetDoubleData()
        OutputS = StringOne & " " & InputS & " " & StringTwo
        BoxType = MsgBoxStyle.OkOnly
        Reply()
    End Sub

    ''' <summary>
    ''' Copies one random line into OutputS from the array chosen by SkipNumber (0 Contact1, 1
    ''' Contact2, 2 Content1, 3 Content2, 4 ReduceQuest); any other value leaves OutputS unchanged.
    ''' Example: with Content1Count 5 and Rnd() 0.73, Int(3.65) is 3, so Content1(4) is used.
    ''' </summary>
    Public Sub GetControlData()
        Dim RandomIndex As Integer
        ' Randomize reseeds from the system timer on every call.
        Randomize()
        Select Case SkipNumber
            Case 0
                RandomIndex = Int(Rnd() * Contact1Count)
                OutputS = Contact1(RandomIndex + 1)
            Case 1
                RandomIndex = Int(Rnd() * Contact2Count)
                OutputS = Contact2(RandomIndex + 1)
            Case 2
                RandomIndex = Int(Rnd() * Content1Count)
                OutputS = Content1(RandomIndex + 1)
            Case 3
                RandomIndex = Int(Rnd() * Content2Count)
                OutputS = Content2(RandomIndex + 1)
            Case 4
                RandomIndex = Int(Rnd() * ReduceQuestCount)
                OutputS = ReduceQuest(RandomIndex + 1)
        End Select
    End Sub

    ''' <summary>
    ''' Same random choice for phrase pairs (0 ContactString1, 1 ContactString2, 2 ReduceString).
    ''' StringOne and StringTwo come from one index, so both halves come from the same row; other
    ''' SkipNumber values keep the previous pair.
    ''' </summary>
    Public Sub GetDoubleData()
        Dim RandomIndex As Integer
        Randomize()
        Select Case SkipNumber
            Case 0
                RandomIndex = Int(Rnd() * ContactString1Count)
                StringOne = ContactString1(1, RandomIndex + 1)
                StringTwo = ContactString1(2, RandomIndex + 1)
            Case 1
                RandomIndex = Int(Rnd() * ContactString2Count)
                StringOne = ContactString2(1, RandomIndex + 1)
                StringTwo = ContactString2(2, RandomIndex + 1)
            Case 2
                RandomIndex = Int(Rnd() * ReduceStringCount)
                StringOne = ReduceString(1, RandomIndex + 1)
                StringTwo = ReduceString(2, RandomIndex + 1)
        End Select
    End Sub

    ''' <summary>
    ''' Decides the next state after each exchange. Each Yes to the wrapped answer raises RCounter:
    ''' past 2 it sets MyPointer 4 for Special and resets the counter, and otherwise it sets 3 to
    ''' repeat GoAgain. No asks a ReduceQuest line, where Yes sets 2 for NextLine and No sets 1 and
    ''' runs Finish, which may change MyPointer to 5.
    ''' </summary>
    Public Sub AnyMore()
        ' SkipNumber 2 selects ReduceString and also keeps Reply on the message box, so
        ' ResponseNumber is set.
        SkipNumber = 2
        GetDoubleData()
        OutputS = StringOne & " " & InputS & " " & StringTwo
        BoxType = MsgBoxStyle.YesNo
        Reply()
        If ResponseNumber = MsgBoxResult.Yes Then
            RCounter += 1
            If RCounter > 2 Then
                MyPointer = 4
                RCounter = 0
            Else
                MyPointer = 3
            End If
        Else
            ' SkipNumber 4 picks a ReduceQuest line and keeps Reply on the message box.
            SkipNumber = 4
            GetControlData()
            BoxType = MsgBoxStyle.YesNo
            Reply()
            If ResponseNumber = MsgBoxResult.Yes Then
                MyPointer = 2
                RCounter = 0
            Else
                MyPointer = 1
                Finish()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Like FirstLine, but the question comes from Content2 and the wrapping pair from
    ''' ContactString2; SkipNumber 1 at Reply opens the voice dialog.
    ''' </summary>
    Public Sub NextLine()
        SkipNumber = 3
        GetControlData()
        Question()
        SkipNumber = 0
        GetControlData()
        SpeakText()
        SkipNumber = 1
        GetDoubleData()
        OutputS = StringOne & " " & InputS & " " & StringTwo
        BoxType = MsgBoxStyle.OkOnly
        Reply()
    End Sub

    ''' <summary>
    ''' Waits PauseTime ticks of Timer1 while DoEvents keeps the form handling messages, including
    ''' the Tick that raises MyTimer. MyTimer is reset afterwards so the next Pause starts from
    ''' zero; with PauseTime 0 the loop body never runs.
    ''' </summary>
    Public Sub Pause()
        Dim StartTime As Integer = MyTimer
        Timer1.Enabled = True
        Do While MyTimer < StartTime + PauseTime
            Application.DoEvents()
        Loop
        Timer1.Enabled = False
        MyTimer = 0
    End Sub

    ''' <summary>
    ''' Repeats the exchange with a spoken Contact line and a phrase pair around the last InputS.
    ''' The first call after a Question uses set 0 (Contact1, ContactString1), and AgainFlag then
    ''' becomes 1, so later calls use set 1 (Contact2, ContactString2) until a Question clears it.
    ''' SkipNumber stays below 2, so Reply opens the voice dialog.
    ''' </summary>
    Public Sub GoAgain()
        If AgainFlag = 0 Then
            SkipNumber = 0
        Else
            SkipNumber = 1
        End If
        AgainFlag = 1
        GetControlData()
        SpeakText()
        GetDoubleData()
        OutputS = StringOne & " " & InputS & " " & StringTwo
        BoxType = MsgBoxStyle.OkOnly
        Reply()
    End Sub

    ''' <summary>
    ''' Runs a whole session. Button1 is disabled during it, name and birth date are asked, and
    ''' BasicD(4) to BasicD(10) are spoken before the MyPointer loop starts. Cases 1 to 3 are
    ''' followed by AnyMore, which sets the next pointer; case 4 skips it because Special calls
    ''' AnyMore itself; case 5, set by Finish after the age is confirmed, ends the session.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Button1.Enabled = False
        MyFlag = "ENDLESS"
        MyPointer = 1
        OutputS = BasicD(1)
        SpeakText()
        OutputS = BasicD(2)
        Question()
        YourName = InputS
        Dim J As Integer
        Do
            OutputS = BasicD(3)
            Question()
            RawAge = InputS
            ' Whether a typed text counts as a date follows the current culture's format, so the
            ' prompt repeats until IsDate accepts it.
            If IsDate(RawAge) Then
                CalculateAge()
                Exit Do
            End If
            MsgBox("Please use format MM/DD/YY", MsgBoxStyle.Information, "Information")
        Loop
        OutputS = YourName & " " & BasicD(4)
        SpeakText()
        For J = 5 To 10
            OutputS = BasicD(J)
            SpeakText()
        Next J
        Do While MyFlag = "ENDLESS"
            Select Case MyPointer
                Case 1
                    FirstLine()
                Case 2
                    NextLine()
                Case 3
                    GoAgain()
                Case 4
                    Special()
                    Continue Do
                Case 5
                    Exit Sub
            End Select
            AnyMore()
        Loop
    End Sub

    ''' <summary>
    ''' Shows and speaks OutputS, then takes a typed answer into InputS; InputBox returns an empty
    ''' string on Cancel. Clearing AgainFlag makes the next GoAgain start with the Contact1 set.
    ''' </summary>
    Private Sub Question()
        TextBox1.AppendText(OutputS)
        TextBox1.AppendText(vbCrLf)
        speaker.Speak(OutputS)
        InputS = InputBox(OutputS, "Auditor Message")
        TextBox1.AppendText(YourName & ": " & InputS)
        TextBox1.AppendText(vbCrLf)
        AgainFlag = 0
    End Sub

    ''' <summary>
    ''' Shows and speaks OutputS, then takes a response. With SkipNumber below 2 it opens the voice
    ''' dialog and only logs the captured text; with 2 or more it shows a message box with BoxType
    ''' buttons and stores the button pressed in ResponseNumber. Callers that test ResponseNumber
    ''' set SkipNumber to 2 or more first, because the voice path leaves the previous value in
    ''' place.
    ''' </summary>
    Private Sub Reply()
        TextBox1.AppendText(OutputS)
        TextBox1.AppendText(vbCrLf)
        speaker.Speak(OutputS)
        If SkipNumber < 2 Then
            Dim Spoken As String
            Using VoiceDialog As New VoiceInputDialog(OutputS)
                If VoiceDialog.ShowDialog() = DialogResult.OK Then
                    Spoken = VoiceDialog.CapturedSpeech
                Else
                    ' A cancelled dialog logs an empty line.
                    Spoken = ""
                End If
            End Using
            TextBox1.AppendText(Spoken)
            TextBox1.AppendText(vbCrLf)
        Else
            ResponseNumber = MsgBox(OutputS, BoxType, "Auditor Message")
        End If
    End Sub

    Private Sub SpeakText()
        TextBox1.AppendText(OutputS)
        TextBox1.AppendText(vbCrLf)
        speaker.Speak(OutputS)
        ' Example: a 47-character line gives 4.7, which CInt rounds to 5 ticks; lines of up to 5
        ' characters give 0 (CInt rounds 0.5 to the even value 0), so there is no pause.
        PauseTime = CInt(Len(OutputS) / 10)
        Pause()
    End Sub

    Private Sub EditToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditToolStripMenuItem.Click
        My.Forms.EditBox.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        My.Forms.AboutBox1.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' End terminates the application right after Close, including a session loop still running
        ' in Button1_Click.
        Me.Close()
        End
    End Sub

    Private Sub HighToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HighToolStripMenuItem.Click
        ' PersistCode is the last SpecialCase column that Special asks: High 7 gives four
        ' follow-ups (columns 4 to 7), Medium 6 gives three, Low 4 gives one.
        PersistCode = 7
        Persist = "H"
        PersistCheck()
    End Sub

    Private Sub LowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LowToolStripMenuItem.Click
        PersistCode = 4
        Persist = "L"
        PersistCheck()
    End Sub

    Private Sub MediumToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MediumToolStripMenuItem.Click
        PersistCode = 6
        Persist = "M"
        PersistCheck()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' MyTimer is the tick count Pause waits on; iSecond advances by 10 on each tick.
        MyTimer += 1
        iSecond = iSecond + 10
    End Sub

    Private Sub mnuSaveSessionText_Click(sender As Object, e As EventArgs) Handles mnuSaveSessionText.Click
        Try
            Using sfd As New SaveFileDialog()
                sfd.Title = "Save Session Text"
                sfd.Filter = "Text Files (*.txt)|*.txt"
                sfd.DefaultExt = "txt"
                sfd.AddExtension = True
                ' The default name embeds the current date and time in yyyyMMdd_HHmmss form, so
                ' successive saves get different names.
                sfd.FileName = "Session_" & DateTime.Now.ToString("yyyyMMdd_HHmmss") & ".txt"
                If sfd.ShowDialog() = DialogResult.OK Then
                    ' The whole transcript in TextBox1 is written, replacing any file of that
                    ' name; failures are reported by the Catch below.
                    System.IO.File.WriteAllText(sfd.FileName, TextBox1.Text)
                    MessageBox.Show("Session text saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End Using
        Catch ex As Exception
            MessageBox.Show("Error saving session text: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Function AceInstalled() As Boolean
        Try
            ' GetFactory throws when the invariant name is not registered, so any exception counts
            ' as not installed.
            System.Data.Common.DbProviderFactories.GetFactory("Microsoft.ACE.OLEDB.12.0")
            Return True ' Provider found
        Catch
            Return False ' Provider not found
        End Try
    End Function
    Private Function AceBitnessMismatch() As Boolean
        Try
            System.Data.Common.DbProviderFactories.GetFactory("Microsoft.ACE.OLEDB.12.0")
            Return False ' Provider found and correct bitness
        Catch ex As Exception
            ' The two cases are told apart only by the exception text: True needs the message to
            ' contain this exact, case-sensitive phrase, and any other failure gives False.
            If ex.Message.Contains("provider is not registered") Then
                Return True ' Provider exists but bitness mismatch
            Else
                Return False ' Provider not installed at all
            End If
        End Try
    End Function

End Class
