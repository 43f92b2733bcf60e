''' <summary>
''' Provides an editing window over ten tables of one shared typed data set, SA5DataSet, each bound
''' through its own binding source. Loading the form fills every table from the database through
''' that table's adapter. Each table has a save handler and a delete handler. The save handler
''' commits pending edits, gathers modified and added rows from the whole data set, passes them to
''' that table's adapter and reloads the table. The delete handler removes the current row through
''' the table's grid and writes that table back at once. Database errors are shown in a message box
''' instead of thrown, except in the last SpecialCase handler.
''' </summary>
Public Class EditBox

    ''' <summary>
    ''' Runs when the form loads; each Fill reads one table of the shared data set, so the bound
    ''' grids hold rows before any save or delete handler runs. None of these calls is inside a Try,
    ''' so a failing query is not caught here.
    ''' </summary>
    Private Sub EditBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SpecialCaseTableAdapter.Fill(Me.SA5DataSet.SpecialCase)
        Me.ReduceStringTableAdapter.Fill(Me.SA5DataSet.ReduceString)
        Me.ReduceQuestTableAdapter.Fill(Me.SA5DataSet.ReduceQuest)
        Me.Content2TableAdapter.Fill(Me.SA5DataSet.Content2)
        Me.Content1TableAdapter.Fill(Me.SA5DataSet.Content1)
        Me.ContactString2TableAdapter.Fill(Me.SA5DataSet.ContactString2)
        Me.ContactString1TableAdapter.Fill(Me.SA5DataSet.ContactString1)
        Me.Contact2TableAdapter.Fill(Me.SA5DataSet.Contact2)
        Me.Contact1TableAdapter.Fill(Me.SA5DataSet.Contact1)
        Me.BasicInfoTableAdapter.Fill(Me.SA5DataSet.BasicInfo)


    End Sub

    ''' <summary>
    ''' Closes the form; rows left pending in the data set are not written by this handler.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves BasicInfo: it commits the on-screen edit, gathers changed rows, writes them, then
    ''' reloads the table.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim modifiedRecords As DataSet
        Dim addedRecords As DataSet

        ' Validate pushes the focused control's text into its binding, and EndEdit then commits
        ' the current row into the table; without both steps, an edit still open in a cell would
        ' be missing from the change sets below.
        Validate()
        BasicInfoBindingSource.EndEdit()
        ' GetChanges scans every table of SA5DataSet and returns Nothing when no row is in the
        ' asked state. For example, two edited rows and one new row give a modified set of two
        ' rows and an added set of one, while an untouched data set gives Nothing for both, so
        ' only the reload runs.
        modifiedRecords = SA5DataSet.GetChanges(DataRowState.Modified)
        addedRecords = SA5DataSet.GetChanges(DataRowState.Added)

        Try
            ' Modified rows are written before added ones; if this Update throws, the added rows
            ' and the reload are skipped, the rows keep their pending state, and pressing the
            ' button again retries them.
            If (Not modifiedRecords Is Nothing) Then

                Me.BasicInfoTableAdapter.Update(modifiedRecords)

            End If

            If (Not addedRecords Is Nothing) Then

                Me.BasicInfoTableAdapter.Update(addedRecords)
            End If
            ' Reloading the saved table ends its rows' pending state, so a later save does not write
            ' them again, and gives added rows their database IDs.
            Me.BasicInfoTableAdapter.Fill(Me.SA5DataSet.BasicInfo)

        Catch ex As Exception
            MessageBox.Show("Caught exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves Contact1 in the same order as the BasicInfo save: commit, gather modified and added
    ''' rows, write through the Contact1 adapter, reload.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim modifiedRecords As DataSet
        Dim addedRecords As DataSet

        Validate()
        ' EndEdit runs on Contact1's binding source only, so a row edit still open in another
        ' table's grid is not committed and is not among the changes gathered here.
        Contact1BindingSource.EndEdit()
        modifiedRecords = SA5DataSet.GetChanges(DataRowState.Modified)
        addedRecords = SA5DataSet.GetChanges(DataRowState.Added)

        Try
            If (Not modifiedRecords Is Nothing) Then

                Me.Contact1TableAdapter.Update(modifiedRecords)

            End If

            If (Not addedRecords Is Nothing) Then

                Me.Contact1TableAdapter.Update(addedRecords)
            End If
            ' The reload replaces the table's rows with what the database now holds, as in the
            ' BasicInfo save.
            Me.Contact1TableAdapter.Fill(Me.SA5DataSet.Contact1)

        Catch ex As Exception
            MessageBox.Show("Caught exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves Contact2 in the same sequence, through the Contact2 binding source and adapter.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim modifiedRecords As DataSet
        Dim addedRecords As DataSet

        Validate()
        Contact2BindingSource.EndEdit()
        modifiedRecords = SA5DataSet.GetChanges(DataRowState.Modified)
        addedRecords = SA5DataSet.GetChanges(DataRowState.Added)

        Try
            If (Not modifiedRecords Is Nothing) Then

                Me.Contact2TableAdapter.Update(modifiedRecords)

            End If

            If (Not addedRecords Is Nothing) Then

                Me.Contact2TableAdapter.Update(addedRecords)
            End If
            Me.Contact2TableAdapter.Fill(Me.SA5DataSet.Contact2)

        Catch ex As Exception
            MessageBox.Show("Caught exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves ContactString1 in the same sequence, through its binding source and adapter.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim modifiedRecords As DataSet
        Dim addedRecords As DataSet

        Validate()
        ContactString1BindingSource.EndEdit()
        modifiedRecords = SA5DataSet.GetChanges(DataRowState.Modified)
        addedRecords = SA5DataSet.GetChanges(DataRowState.Added)

        ' Both writes and the reload share one Try, so a failure in any of them stops the steps
        ' after it and only its message text reaches the user.
        Try
            If (Not modifiedRecords Is Nothing) Then

                Me.ContactString1TableAdapter.Update(modifiedRecords)

            End If

            If (Not addedRecords Is Nothing) Then

                Me.ContactString1TableAdapter.Update(addedRecords)
            End If
            Me.ContactString1TableAdapter.Fill(Me.SA5DataSet.ContactString1)

        Catch ex As Exception
            MessageBox.Show("Caught exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves ContactString2 in the same sequence, through its binding source and adapter.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim modifiedRecords As DataSet
        Dim addedRecords As DataSet

        Validate()
        ContactString2BindingSource.EndEdit()
        modifiedRecords = SA5DataSet.GetChanges(DataRowState.Modified)
        addedRecords = SA5DataSet.GetChanges(DataRowState.Added)

        Try
            If (Not modifiedRecords Is Nothing) Then

                Me.ContactString2TableAdapter.Update(modifiedRecords)

            End If

            If (Not addedRecords Is Nothing) Then

                Me.ContactString2TableAdapter.Update(addedRecords)
            End If
            Me.ContactString2TableAdapter.Fill(Me.SA5DataSet.ContactString2)

        Catch ex As Exception
            MessageBox.Show("Caught exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves Content1 in the same sequence, through its binding source and adapter.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim modifiedRecords As DataSet
        Dim addedRecords As DataSet

        Validate()
        Content1BindingSource.EndEdit()
        modifiedRecords = SA5DataSet.GetChanges(DataRowState.Modified)
        addedRecords = SA5DataSet.GetChanges(DataRowState.Added)

        Try
            If (Not modifiedRecords Is Nothing) Then

                Me.Content1TableAdapter.Update(modifiedRecords)

            End If

            If (Not addedRecords Is Nothing) Then

                Me.Content1TableAdapter.Update(addedRecords)
            End If
            Me.Content1TableAdapter.Fill(Me.SA5DataSet.Content1)

        Catch ex As Exception
            MessageBox.Show("Caught exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves Content2 in the same sequence, through its binding source and adapter.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim modifiedRecords As DataSet
        Dim addedRecords As DataSet

        Validate()
        Content2BindingSource.EndEdit()
        modifiedRecords = SA5DataSet.GetChanges(DataRowState.Modified)
        addedRecords = SA5DataSet.GetChanges(DataRowState.Added)

        Try
            If (Not modifiedRecords Is Nothing) Then

                Me.Content2TableAdapter.Update(modifiedRecords)

            End If

            If (Not addedRecords Is Nothing) Then

                Me.Content2TableAdapter.Update(addedRecords)
            End If
            Me.Content2TableAdapter.Fill(Me.SA5DataSet.Content2)

        Catch ex As Exception
            MessageBox.Show("Caught exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves ReduceQuest in the same sequence, through its binding source and adapter.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim modifiedRecords As DataSet
        Dim addedRecords As DataSet

        Validate()
        ReduceQuestBindingSource.EndEdit()
        modifiedRecords = SA5DataSet.GetChanges(DataRowState.Modified)
        addedRecords = SA5DataSet.GetChanges(DataRowState.Added)

        Try
            If (Not modifiedRecords Is Nothing) Then

                Me.ReduceQuestTableAdapter.Update(modifiedRecords)

            End If

            If (Not addedRecords Is Nothing) Then

                Me.ReduceQuestTableAdapter.Update(addedRecords)
            End If
            Me.ReduceQuestTableAdapter.Fill(Me.SA5DataSet.ReduceQuest)

        Catch ex As Exception
            MessageBox.Show("Caught exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves ReduceString in the same sequence, through its binding source and adapter.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim modifiedRecords As DataSet
        Dim addedRecords As DataSet

        Validate()
        ReduceStringBindingSource.EndEdit()
        modifiedRecords = SA5DataSet.GetChanges(DataRowState.Modified)
        addedRecords = SA5DataSet.GetChanges(DataRowState.Added)

        Try
            If (Not modifiedRecords Is Nothing) Then

                Me.ReduceStringTableAdapter.Update(modifiedRecords)

            End If

            If (Not addedRecords Is Nothing) Then

                Me.ReduceStringTableAdapter.Update(addedRecords)
            End If
            Me.ReduceStringTableAdapter.Fill(Me.SA5DataSet.ReduceString)

        Catch ex As Exception
            MessageBox.Show("Caught exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves SpecialCase in the same sequence, through its binding source and adapter; the handler
    ''' for Button20 saves the same table another way.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Dim modifiedRecords As DataSet
        Dim addedRecords As DataSet

        Validate()
        SpecialCaseBindingSource.EndEdit()
        modifiedRecords = SA5DataSet.GetChanges(DataRowState.Modified)
        addedRecords = SA5DataSet.GetChanges(DataRowState.Added)

        Try
            If (Not modifiedRecords Is Nothing) Then

                Me.SpecialCaseTableAdapter.Update(modifiedRecords)

            End If

            If (Not addedRecords Is Nothing) Then

                Me.SpecialCaseTableAdapter.Update(addedRecords)
            End If
            Me.SpecialCaseTableAdapter.Fill(Me.SA5DataSet.SpecialCase)

        Catch ex As Exception
            MessageBox.Show("Caught exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes a Contact1 row through its grid and writes the deletion straight away, with no
    ''' separate save step.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim deletedRecords As DataSet

        ' The grid's Delete runs first so the removed row is already marked Deleted in the bound
        ' table before GetChanges looks for Deleted rows.
        C1TrueDBGrid2.Delete()

        Validate()
        Contact1BindingSource.EndEdit()

        ' Deleted rows are sought across every table; the result only decides whether the Update
        ' runs and is never passed to it.
        deletedRecords = SA5DataSet.GetChanges(DataRowState.Deleted)

        Try
            If (Not deletedRecords Is Nothing) Then

                ' Update gets the whole Contact1 table rather than a change copy, so it writes
                ' every pending change in that table, including edits and additions, along with
                ' the deletion. On success the deleted row leaves the table without a reload.
                Me.Contact1TableAdapter.Update(SA5DataSet.Contact1)

            End If


        Catch ex As Exception
            MessageBox.Show("Caught exception: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes a Contact2 row through its grid and writes that table back at once, in the same
    ''' order as the Contact1 delete.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim deletedRecords As DataSet

        ' Grid deletion comes before Validate and EndEdit here, matching the Contact1 delete.
        C1TrueDBGrid3.Delete()
        Validate()
        Contact2BindingSource.EndEdit()

        deletedRecords = SA5DataSet.GetChanges(DataRowState.Deleted)

        Try
            If (Not deletedRecords Is Nothing) Then

                Me.Contact2TableAdapter.Update(SA5DataSet.Contact2)

            End If


        Catch ex As Exception
            MessageBox.Show("Caught exception: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes a ContactString1 row through its grid and writes that table back at once.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim deletedRecords As DataSet

        C1TrueDBGrid4.Delete()
        Validate()
        ContactString1BindingSource.EndEdit()

        deletedRecords = SA5DataSet.GetChanges(DataRowState.Deleted)

        Try
            If (Not deletedRecords Is Nothing) Then

                ' All pending ContactString1 changes are written here, not only the deletion,
                ' because the full table is passed.
                Me.ContactString1TableAdapter.Update(SA5DataSet.ContactString1)

            End If


        Catch ex As Exception
            MessageBox.Show("Caught exception: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes a ContactString2 row through its grid and writes that table back at once.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim deletedRecords As DataSet

        C1TrueDBGrid5.Delete()
        Validate()
        ContactString2BindingSource.EndEdit()

        ' A Deleted row pending in any other table also makes this check pass, and the Update then
        ' runs with whatever ContactString2 holds.
        deletedRecords = SA5DataSet.GetChanges(DataRowState.Deleted)

        Try
            If (Not deletedRecords Is Nothing) Then

                Me.ContactString2TableAdapter.Update(SA5DataSet.ContactString2)

            End If


        Catch ex As Exception
            MessageBox.Show("Caught exception: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes a Content1 row through its grid and writes that table back at once.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim deletedRecords As DataSet

        C1TrueDBGrid6.Delete()
        Validate()
        Content1BindingSource.EndEdit()

        deletedRecords = SA5DataSet.GetChanges(DataRowState.Deleted)

        Try
            If (Not deletedRecords Is Nothing) Then

                Me.Content1TableAdapter.Update(SA5DataSet.Content1)

            End If


        Catch ex As Exception
            MessageBox.Show("Caught exception: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes a Content2 row through its grid and writes that table back at once.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim deletedRecords As DataSet

        C1TrueDBGrid7.Delete()
        Validate()
        Content2BindingSource.EndEdit()

        deletedRecords = SA5DataSet.GetChanges(DataRowState.Deleted)

        Try
            If (Not deletedRecords Is Nothing) Then

                Me.Content2TableAdapter.Update(SA5DataSet.Content2)

            End If


        Catch ex As Exception
            MessageBox.Show("Caught exception: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes a ReduceQuest row through its grid and writes that table back at once.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim deletedRecords As DataSet

        C1TrueDBGrid8.Delete()
        Validate()
        ReduceQuestBindingSource.EndEdit()

        deletedRecords = SA5DataSet.GetChanges(DataRowState.Deleted)

        Try
            If (Not deletedRecords Is Nothing) Then

                ' If this Update throws, the row stays marked Deleted in the table, so a later
                ' Update of ReduceQuest sends the deletion again.
                Me.ReduceQuestTableAdapter.Update(SA5DataSet.ReduceQuest)

            End If


        Catch ex As Exception
            MessageBox.Show("Caught exception: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes a ReduceString row through its grid and writes that table back at once.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim deletedRecords As DataSet

        C1TrueDBGrid9.Delete()
        Validate()
        ReduceStringBindingSource.EndEdit()

        deletedRecords = SA5DataSet.GetChanges(DataRowState.Deleted)

        Try
            If (Not deletedRecords Is Nothing) Then

                Me.ReduceStringTableAdapter.Update(SA5DataSet.ReduceString)

            End If


        Catch ex As Exception
            MessageBox.Show("Caught exception: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes a SpecialCase row through its grid and writes that table back at once.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Dim deletedRecords As DataSet

        C1TrueDBGrid10.Delete()
        Validate()
        SpecialCaseBindingSource.EndEdit()

        deletedRecords = SA5DataSet.GetChanges(DataRowState.Deleted)

        Try
            If (Not deletedRecords Is Nothing) Then

                Me.SpecialCaseTableAdapter.Update(SA5DataSet.SpecialCase)

            End If


        Catch ex As Exception
            MessageBox.Show("Caught exception: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Writes all pending SpecialCase changes (modified, added and deleted) in one Update over the
    ''' whole table, then reloads it. There is no null check, because Update on a table with no
    ''' changes simply writes nothing. There is also no Try, so a database error leaves this handler
    ''' as an exception and the reload is skipped.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Validate()
        SpecialCaseBindingSource.EndEdit()
        Me.SpecialCaseTableAdapter.Update(Me.SA5DataSet.SpecialCase)
        Me.SpecialCaseTableAdapter.Fill(Me.SA5DataSet.SpecialCase)
    End Sub
End Class
