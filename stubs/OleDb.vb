'''<summary>
''' Stand-in for the System.Data.OleDb classes that the program calls, which Mono does not implement,
''' and for the Access engine (Microsoft.ACE.OLEDB.12.0) that its connection string names, which is
''' Windows-only. The SQL is handed on to SQLite through Mono.Data.Sqlite, on the file that the
''' connection string's Data Source names.
'''</summary>
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Connection As Mono.Data.Sqlite.SqliteConnection
        Private ReadOnly FileName As String
        Private ReadOnly Provider As String

        ''' <summary>
        ''' |DataDirectory| stands for the AppDomain's "DataDirectory" data when it is set, else the
        ''' program's folder.
        ''' </summary>
        Public Sub New(connectionString As String)
            Dim parts As New Common.DbConnectionStringBuilder With {.ConnectionString = connectionString}
            Provider = parts("Provider").ToString
            Dim dataDirectory As String = If(AppDomain.CurrentDomain.GetData("DataDirectory"), AppDomain.CurrentDomain.BaseDirectory)
            FileName = IO.Path.Combine(dataDirectory, parts("Data Source").ToString.Replace("|DataDirectory|", "").TrimStart("\"c).Replace("\"c, IO.Path.DirectorySeparatorChar))
            Connection = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & FileName & ";FailIfMissing=True")
        End Sub

        ''' <summary>
        ''' The Access engine is the one provider installed here: another provider throws
        ''' InvalidOperationException, as OLE DB does for a provider that is not registered. Like the
        ''' Access engine, opening a file that is not there throws OleDbException.
        ''' </summary>
        Public Sub Open()
            If Provider <> "Microsoft.ACE.OLEDB.12.0" Then Throw New InvalidOperationException("The '" & Provider & "' provider is not registered on the local machine.")
            If Not IO.File.Exists(FileName) Then Throw New OleDbException("Could not find file '" & FileName & "'.")
            Connection.Open()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Connection.Dispose()
        End Sub
    End Class

    Public Class OleDbException
        Inherits Common.DbException

        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Adapter As Mono.Data.Sqlite.SqliteDataAdapter

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            Adapter = New Mono.Data.Sqlite.SqliteDataAdapter(selectCommandText, selectConnection.Connection)
        End Sub

        Public Function Fill(dataTable As DataTable) As Integer
            Return Adapter.Fill(dataTable)
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            Return Adapter.Update(dataTable)
        End Function
    End Class

    Public Class OleDbCommandBuilder
        Private ReadOnly Builder As Mono.Data.Sqlite.SqliteCommandBuilder

        Public Sub New(adapter As OleDbDataAdapter)
            Builder = New Mono.Data.Sqlite.SqliteCommandBuilder(adapter.Adapter)
        End Sub

        Public Property ConflictOption As ConflictOption
            Get
                Return Builder.ConflictOption
            End Get
            Set(value As ConflictOption)
                Builder.ConflictOption = value
            End Set
        End Property
    End Class
End Namespace
