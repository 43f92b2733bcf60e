''' <summary>
''' Drives Main's menus. Each persistence item sets the module's persistence code and leaves only
''' itself checked. Save Session writes the transcript, or shows an error, through dialogs that the
''' helper answers. About shows the program's name and version until OK disposes it.
''' </summary>
Public Class MenuTests
    Inherits ProgramTest

    <Fact>
    Public Sub PersistenceSetsItsCodeAndChecksOnlyThatItem()
        Dim form = StartMain()
        Dim items = {form.HighToolStripMenuItem, form.MediumToolStripMenuItem, form.LowToolStripMenuItem}
        ' High, Low and Medium map to codes 7, 4 and 6; this order shows that each click unchecks
        ' the item chosen before it.
        For Each choice In {(form.HighToolStripMenuItem, 7), (form.LowToolStripMenuItem, 4), (form.MediumToolStripMenuItem, 6)}
            choice.Item1.PerformClick()
            Assert.Equal(choice.Item2, Module1.PersistCode)
            Assert.Equal({choice.Item1}, items.Where(Function(item) item.Checked))
        Next
    End Sub

    <Fact>
    Public Sub SaveSessionWritesTheTranscriptOrReportsTheError()
        Dim form = StartMain()
        form.TextBox1.Text = "Hello" & vbCrLf & "Ann: budgets"
        Dim saved = Path.Combine(Folder, "session.txt")
        ' Answers in order: the file name, OK on the saved message, a path under /proc that cannot
        ' be written, and OK on the error.
        Using dialogs As New Dialogs(saved, "OK", "/proc/session.txt", "OK")
            form.mnuSaveSessionText.PerformClick()
            form.mnuSaveSessionText.PerformClick()
            Assert.Equal("Saved: Session text saved.", dialogs.Seen(1))
            Assert.StartsWith("Error: Error saving session text: ", dialogs.Seen(3))
        End Using
        ' The first save wrote the box's text unchanged, line break included.
        Assert.Equal(form.TextBox1.Text, File.ReadAllText(saved))
    End Sub

    <Fact>
    Public Sub AboutShowsNameAndVersionAndOkCloses()
        Dim form = StartMain()
        form.AboutToolStripMenuItem.PerformClick()
        Dim about = Application.OpenForms.OfType(Of AboutBox1).Single()
        Assert.Equal("Synthetic Auditor", about.LabelProductName.Text)
        Assert.Equal("Version " & GetType(Main).Assembly.GetName().Version.ToString, about.LabelVersion.Text)
        about.OKButton.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub
End Class
