''' <summary>The Edit box as the Edit menu opens it, on a copy of the built database.</summary>
Public Class EditBoxTests
    Inherits ProgramTest

    ''' <summary>
    ''' Opens the box through Main's Edit menu; DoEvents lets the click show it, and Single fails if
    ''' none or several are open.
    ''' </summary>
    Private Function OpenEditBox() As EditBox
        StartMain().EditToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of EditBox).Single()
    End Function

    <Fact>
    Public Sub EachTabShowsItsTableAndUpdateSavesAnEditedCell()
        Dim box = OpenEditBox()
        Assert.Equal(10, box.TabControl1.TabPages.Count)
        Assert.Equal(22, box.C1TrueDBGrid1.Rows.Count)
        ' IsNewRow is left out because the grid may show an empty row for adding.
        Assert.Equal(2, box.C1TrueDBGrid10.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        box.TabControl1.SelectedTab = box.TabPage2
        box.C1TrueDBGrid2.Rows(0).Cells("String").Value = "Edited line."
        ' The cell value goes into the bound row; Button2 saves the second tab's table, and the
        ' query reads it back from the file.
        box.Button2.PerformClick()
        Assert.Equal("Edited line.", Query("SELECT [String] FROM Contact1 WHERE ID = 1"))
    End Sub

    <Fact>
    Public Sub AddedRowIsSavedOnceAndDeleteRowRemovesTheCurrentRow()
        Dim box = OpenEditBox()
        box.TabControl1.SelectedTab = box.TabPage2
        ' The row is added through the tab's CurrencyManager, as a click on the grid's new row
        ' does, not by typing into that row.
        Dim rows = CType(box.BindingContext(box.Contact1BindingSource), CurrencyManager)
        rows.AddNew()
        CType(rows.Current, DataRowView)("String") = "A new line."
        box.Button2.PerformClick()
        ' Makes the second seed row current, so Button3 deletes it.
        box.C1TrueDBGrid2.CurrentCell = box.C1TrueDBGrid2.Rows(1).Cells(0)
        box.Button3.PerformClick()
        ' The added row is saved only once, and the delete also reaches the file, leaving three
        ' rows in ID order.
        Assert.Equal("I see.|Let us look at that more closely.|A new line.", Query("SELECT group_concat([String], '|') FROM Contact1"))

        box.TabControl1.SelectedTab = box.TabPage10
        Dim cases = CType(box.BindingContext(box.SpecialCaseBindingSource), CurrencyManager)
        cases.AddNew()
        CType(cases.Current, DataRowView)("Primary Question (Y/N)") = "Do you travel for work?"
        box.Button19.PerformClick()
        ' Button19 saves the tenth tab; the added case is stored as ID 3 with Count 0.
        Assert.Equal(0, CInt(Query("SELECT Count FROM SpecialCase WHERE ID = 3"))) ' Special adds one to it
    End Sub

    <Fact>
    Public Sub SortSavesThePendingSpecialCaseEditAndReloads()
        Dim box = OpenEditBox()
        box.TabControl1.SelectedTab = box.TabPage10
        box.C1TrueDBGrid10.Rows(1).Cells("Description").Value = "Long reports"
        ' Count changes in the file behind the form, so the table shows 5 only if Button20 refills
        ' it from the file.
        Query("UPDATE SpecialCase SET Count = 5 WHERE ID = 1")
        box.Button20.PerformClick()
        ' This passes only if Button20 saves the pending edit before it reloads.
        Assert.Equal("Long reports", Query("SELECT Description FROM SpecialCase WHERE ID = 2"))
        Assert.Equal(5, CInt(box.SA5DataSet.SpecialCase.Rows(0)("Count")))
    End Sub
End Class
