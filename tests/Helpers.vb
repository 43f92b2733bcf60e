<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the program's modal dialogs as a user would. A Forms timer on the test's thread finds each
''' newly opened dialog, notes its text, and answers it with the next scripted answer: a button with
''' that caption is clicked; any other answer is typed into the dialog's box before its OK, Save or
''' Speak Done button is clicked. A dialog with no answer left is closed; past twenty of those the
''' program is looping, and the run ends.
''' </summary>
Friend Class Dialogs
    Implements IDisposable

    Public ReadOnly Seen As New List(Of String)
    Public OnEachDialog As Action = Sub()
                                    End Sub
    Private ReadOnly Answers As Queue(Of String)
    Private ReadOnly Timer As New Timer With {.Interval = 100}
    Private Current As Form
    Private Unanswered As Integer

    Public Sub New(ParamArray answers() As String)
        Me.Answers = New Queue(Of String)(answers)
        AddHandler Timer.Tick, AddressOf Answer
        Timer.Start()
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs)
        Try
            AnswerNewDialog()
        Catch ex As Exception
            EndRun("Answering a dialog failed: " & ex.ToString)
        End Try
    End Sub

    Private Sub AnswerNewDialog()
        Dim dialog = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If dialog Is Nothing OrElse dialog Is Current Then Return
        Current = dialog
        Dim controls = AllControls(dialog).ToList()
        Dim message = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Seen.Add(dialog.Text & ": " & If(message IsNot Nothing, message.GetValue(dialog), String.Join(" ", controls.OfType(Of Label).Select(Function(l) l.Text))))
        OnEachDialog()
        If Answers.Count = 0 Then
            Unanswered += 1
            If Unanswered > 20 Then EndRun("The program keeps opening dialogs: " & String.Join(" | ", Seen.Skip(Seen.Count - 5)))
            dialog.Close()
            Return
        End If
        Dim reply = Answers.Dequeue()
        Dim button = controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = reply)
        If button Is Nothing Then
            Dim box = controls.First(Function(c) TypeOf c Is TextBoxBase OrElse (c.GetType() Is GetType(ComboBox) AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown))
            box.Text = reply
            button = controls.OfType(Of Button).First(Function(b) {"OK", "Save", "Speak Done"}.Contains(b.Text.Replace("&", "")))
        End If
        button.PerformClick()
    End Sub

    ''' <summary>A test can't fail from inside the dialog's message loop, so the run ends with the reason.</summary>
    Private Shared Sub EndRun(reason As String)
        Console.Error.WriteLine(reason)
        Environment.Exit(3)
    End Sub

    Private Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Timer.Dispose()
    End Sub
End Class

''' <summary>
''' Each test runs on its own copy of the built database, which |DataDirectory| points at, with an
''' empty standard input for the speech stand-in.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Protected ReadOnly Database As String = Path.Combine(Folder, "SA5.accdb")

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SA5.accdb"), Database)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Console.SetIn(New StringReader(""))
    End Sub

    ''' <summary>Main, created and shown as the program's start does, which runs its Load.</summary>
    Protected Function StartMain() As Main
        Dim form As New Main()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Reads one value from the database file.</summary>
    Protected Function Query(sql As String) As Object
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Database)
            connection.Open()
            Return New Mono.Data.Sqlite.SqliteCommand(sql, connection).ExecuteScalar()
        End Using
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form).ToList()
            form.Dispose()
        Next
        Mono.Data.Sqlite.SqliteConnection.ClearAllPools()
        Directory.Delete(Folder, True)
    End Sub
End Class
