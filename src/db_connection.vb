' Keeps one shared OLE DB connection to an Access database, along with module-wide SQL, dataset
' and adapter state, and builds the next prefixed ID for a table. db_connection_open must run
' before getLastInserId, because the query uses the shared connection.
Imports System
Imports System.Data
Imports System.Data.OleDb

Module db_connection
    Public con As New OleDbConnection()
    Public dbProvider As String
    Public dbSource As String
    Public Sql As String
    Public sqlId As String
    Public ds As New DataSet
    Public dsId As New DataSet
    Public da As OleDbDataAdapter
    Public daId As OleDbDataAdapter
    Public inc As Integer
    Public MaxRows As Integer
    Public DBNAME As String
    Public imgUserId As String

    Public Sub db_connection_open()
        Try
            dbProvider = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
            dbSource = "Data Source = D:\AttLogs\Data\EmployeeData.mdb"
            DBNAME = "EmployeeData"
            con.ConnectionString = dbProvider & dbSource
            con.Open()
        Catch ex As Exception
            ' Errors are only shown in a message box, so the caller gets no signal and con may
            ' stay closed.
            MsgBox(ex.Message)
        End Try
    End Sub

    Function getLastInserId(ByVal tblName As String)
        ' Reset clears earlier results so that Tables(DBNAME) holds only this query.
        dsId.Reset()
        ' Doubling "]" keeps the table name inside its brackets.
        sqlId = "SELECT ID FROM [" + Replace(tblName, "]", "]]") + "] ORDER BY ID DESC"
        daId = New OleDbDataAdapter(sqlId, con)
        daId.Fill(dsId, DBNAME)

        Dim Ch As String = ""
        If tblName = "DEPARTMENT" Then
            Ch = "DPT/"
        ElseIf tblName = "DESIGNATION" Then
            Ch = "DSG/"
        ElseIf tblName = "EMPLOYEES" Then
            Ch = "EMP/"
        ElseIf tblName = "BRANCH" Then
            Ch = "BRN/"
        End If

        Dim ID As Object
        ' An empty table gives "1" plus the prefix, for example "DPT/1". Unlisted table names get
        ' no prefix.
        If dsId.Tables(DBNAME).Rows.Count() = 0 Then
            ID = Ch & "1"
        Else
            ' + binds tighter than &, so the top ID is incremented before the prefix is joined: 7
            ' for "DEPARTMENT" gives "DPT/8".
            ID = Ch & dsId.Tables(DBNAME).Rows(0).Item(0) + 1
        End If

        Return ID
    End Function

End Module
