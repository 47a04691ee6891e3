' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0), which exists only on Windows
' and which Mono's System.Data.OleDb does not implement. It holds only the members that
' db_connection.vb calls and hands the work on to SQLite through Mono.Data.Sqlite: Open opens the
' connection string's Data Source as an SQLite database file, or the file that the environment
' variable JET_DATA_SOURCE names where it is set, and fails when that file is missing; Fill runs
' the given SQL. src/AttLogs.vbproj compiles it only off Windows.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Class OleDbConnection

        Friend ReadOnly Connection As New SqliteConnection()

        Public Property ConnectionString As String

        Public Sub Open()
            Dim given As New Global.System.Data.Common.DbConnectionStringBuilder()
            given.ConnectionString = ConnectionString
            Dim file As New SqliteConnectionStringBuilder()
            file.DataSource = Environment.GetEnvironmentVariable("JET_DATA_SOURCE")
            If String.IsNullOrEmpty(file.DataSource) Then file.DataSource = CStr(given("Data Source"))
            file.FailIfMissing = True
            Connection.ConnectionString = file.ConnectionString
            Connection.Open()
        End Sub

    End Class

    Friend Class OleDbDataAdapter

        Private ReadOnly adapter As SqliteDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            adapter = New SqliteDataAdapter(selectCommandText, selectConnection.Connection)
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return adapter.Fill(dataSet, srcTable)
        End Function

    End Class

End Namespace
