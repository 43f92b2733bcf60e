Imports SpeechRecignition5.SA5DataSetTableAdapters

''' <summary>The table adapters on a copy of the built database.</summary>
Public Class DataLayerTests
    Inherits ProgramTest

    <Fact>
    Public Sub EachAdapterFillsItsTableWithTheSeedRows()
        Dim data As New SA5DataSet()
        ' The loop pairs each adapter with the table at the same index, so this order must follow
        ' the order of SA5DataSet's tables; Fill is called late-bound on Object.
        Dim adapters As Object() = {New BasicInfoTableAdapter(), New Contact1TableAdapter(), New Contact2TableAdapter(), New ContactString1TableAdapter(), New ContactString2TableAdapter(),
            New Content1TableAdapter(), New Content2TableAdapter(), New ReduceQuestTableAdapter(), New ReduceStringTableAdapter(), New SpecialCaseTableAdapter()}
        For index = 0 To 9
            adapters(index).Fill(data.Tables(index))
        Next
        ' Seed row counts in table order: 22 BasicInfo lines, three rows in each phrase table, and
        ' two special cases.
        Assert.Equal({22, 3, 3, 3, 3, 3, 3, 3, 3, 2}, data.Tables.Cast(Of DataTable).Select(Function(t) t.Rows.Count))
        Assert.Equal({"1", "Greeting", "Hello, I am the Synthetic Auditor."}, data.BasicInfo.Rows(0).ItemArray.Select(Function(v) v.ToString))
        Assert.Equal({"Thank you. About", "- how often does it happen?", "3"}, data.ContactString2.Rows(2).ItemArray.Select(Function(v) v.ToString))
        Assert.Equal("What would you put in their place?", data.SpecialCase.Rows(1)(7))
        ' Count is typed Short in the dataset schema.
        Assert.Equal(GetType(Short), data.SpecialCase.CountColumn.DataType)
    End Sub

    <Fact>
    Public Sub UpdateWritesEditedAddedAndDeletedRows()
        Dim data As New SA5DataSet()
        Dim adapter As New ContactString1TableAdapter()
        adapter.Fill(data.ContactString1)
        data.ContactString1.Rows(0)("String #2") = "- tell me more."
        data.ContactString1.Rows.Add("Also", "- anything else?")
        ' One edit, one insert and one delete, so Update has to issue all three kinds of command
        ' in a single call.
        data.ContactString1.Rows(1).Delete()
        adapter.Update(data.ContactString1)

        Dim reread As New SA5DataSet()
        Call New ContactString1TableAdapter().Fill(reread.ContactString1)
        ' Seed row 2 is gone, row 1 keeps ID 1 with its new text, and the added row takes the next
        ' ID, 4, after seed rows 1 to 3.
        Assert.Equal({"You said|- tell me more.|1", "About|- what takes the most time?|3", "Also|- anything else?|4"},
                     reread.ContactString1.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
    End Sub
End Class
