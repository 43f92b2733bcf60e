''' <summary>
''' Checks how Main starts. Load fills the module's arrays, counts and persistence code from every
''' table of a fresh database copy. A missing file or an unregistered provider shows one database
''' error and loads nothing. The File menu's Exit ends a separately launched process.
''' </summary>
Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub LoadFillsModuleArraysFromEveryTable()
        Dim form = StartMain()

        ' The caption starts with a space, and the Exit test's window search pattern expects it.
        Assert.Equal(" Synthetic Auditor", form.Text)
        Assert.True(form.Button1.Enabled)
        Assert.Equal("Hello, I am the Synthetic Auditor.", Module1.BasicD(1))
        Assert.Equal("What is your name?", Module1.BasicD(2))
        Assert.Equal("Good night. Goodbye.", Module1.BasicD(22))
        ' Each phrase table has three seed rows, so each count is 3.
        Assert.Equal({3, 3, 3, 3, 3, 3, 3, 3}, {Module1.Contact1Count, Module1.Contact2Count, Module1.ContactString1Count, Module1.ContactString2Count, Module1.Content1Count, Module1.Content2Count, Module1.ReduceQuestCount, Module1.ReduceStringCount})
        Assert.Equal("I see.", Module1.Contact1(1))
        Assert.Equal("Let us go on.", Module1.Contact2(3))
        Assert.Equal("What did you work on yesterday?", Module1.Content1(3))
        ' The ContactString arrays are indexed (part, row): part 1 goes before the activity and
        ' part 2 after it.
        Assert.Equal("So your answer is", Module1.ContactString1(1, 2))
        Assert.Equal("- who else takes part in it?", Module1.ContactString2(2, 1))
        Assert.Equal("Could", Module1.ReduceString(1, 1))
        Assert.Equal("Shall we go on to the next activity?", Module1.ReduceQuest(3))
        Assert.Equal(2, form.SA5DataSet.SpecialCase.Rows.Count)
        ' 6 is the code that Medium sets, so the program starts at medium persistence.
        Assert.Equal(6, Module1.PersistCode)
    End Sub

    ''' <summary>The database file is missing, or the connection string names an engine that is not installed.</summary>
    <Theory>
    <InlineData("Microsoft.ACE.OLEDB.12.0", False, "SA5.accdb")>
    <InlineData("Microsoft.ACE.OLEDB.16.0", True, "'Microsoft.ACE.OLEDB.16.0' provider is not registered")>
    Public Sub MissingDatabaseOrEngineShowsTheMessageAndLoadsNothing(provider As String, fileThere As Boolean, details As String)
        ' Without the file, Open throws OleDbException naming it, which the details argument
        ' checks.
        If Not fileThere Then File.Delete(Database)
        Dim settings = Global.SpeechRecignition5.My.MySettings.Default
        Dim given = settings.SA5ConnectionString
        ' The setting is changed for this run only; Finally restores it so later tests get the
        ' 12.0 provider.
        settings("SA5ConnectionString") = given.Replace("Microsoft.ACE.OLEDB.12.0", provider)
        Dim form As Main
        Dim failures As New List(Of Exception)
        ' Exceptions that escape onto the UI thread are collected, so the test fails if Load lets
        ' one through instead of showing the message.
        Dim failed As Threading.ThreadExceptionEventHandler = Sub(sender, e) failures.Add(e.Exception)
        AddHandler Application.ThreadException, failed
        Try
            Using dialogs As New Dialogs("OK")
                form = StartMain()
                ' Exactly one dialog appears, the error, and it is answered with OK.
                Assert.Single(dialogs.Seen)
                Assert.StartsWith("Database Error: Synthetic Auditor cannot open the database.", dialogs.Seen(0))
                Assert.Contains(details, dialogs.Seen(0))
            End Using
        Finally
            RemoveHandler Application.ThreadException, failed
            settings("SA5ConnectionString") = given
        End Try
        Assert.Empty(failures)
        ' The dataset stays empty.
        Assert.Equal(0, form.SA5DataSet.BasicInfo.Rows.Count)
        ' Opening does not create a missing file.
        Assert.Equal(fileThere, File.Exists(Database))
    End Sub

    ''' <summary>Exit ends the process, so it runs as the README starts it: mono on a folder with the database.</summary>
    <Fact>
    Public Sub ExitClosesTheProgram()
        ' The executable sits next to the database, since without DataDirectory set the connection
        ' falls back to the program's folder.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SpeechRecignition5.exe"), Path.Combine(Folder, "SpeechRecignition5.exe"))
        ' Standard input is redirected, giving the program's phrase reader a pipe of its own.
        Using program = Process.Start(New ProcessStartInfo("mono", "SpeechRecignition5.exe") With {.WorkingDirectory = Folder, .UseShellExecute = False, .RedirectStandardInput = True})
            Dim window = ""
            Dim shown = Now.AddSeconds(30)
            ' Polls every 200 ms for up to 30 seconds until a visible window titled exactly "
            ' Synthetic Auditor" appears.
            Do While window = "" AndAlso Now < shown
                Threading.Thread.Sleep(200)
                window = Xdotool("search --onlyvisible --name ""^ Synthetic Auditor$""")
            Loop
            ' Alt+F opens the File menu, Up wraps to its last item, and Return chooses it.
            Xdotool("key --window " & window & " alt+f Up Return")
            ' The process must end within ten seconds.
            Assert.True(program.WaitForExit(10000))
        End Using
    End Sub

    ''' <summary>
    ''' Runs xdotool and returns its trimmed output, which is empty when a search finds no window.
    ''' </summary>
    Private Shared Function Xdotool(arguments As String) As String
        Using tool = Process.Start(New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim output = tool.StandardOutput.ReadToEnd()
            tool.WaitForExit()
            Return output.Trim()
        End Using
    End Function
End Class
