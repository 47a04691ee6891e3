Imports System.IO
Imports Mono.Data.Sqlite
Imports Xunit

' Makes EmployeeData.mdb in a temporary folder from src/Data/EmployeeData.sql, points
' JET_DATA_SOURCE at it and opens the shared connection once, as the program does. The
' folder is deleted once the tests have run.
Public Class EmployeeDatabase
    Implements IDisposable

    ''' <summary>
    ''' A random name under the temp path gives each fixture its own folder, so Dispose can delete
    ''' that folder and everything in it.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        System.IO.Directory.CreateDirectory(folder)
        Dim file As String = Path.Combine(folder, "EmployeeData.mdb")
        Using sqlite As New SqliteConnection("Data Source=" & file)
            sqlite.Open()
            Using schema As New SqliteCommand(System.IO.File.ReadAllText("EmployeeData.sql"), sqlite)
                schema.ExecuteNonQuery()
            End Using
            ' Seeds the highest IDs: EMPLOYEES 4, BRANCH 9, DESIGNATION 1 and LOGIN 3, with
            ' DEPARTMENT left empty. The tests expect the highest plus one, so EMPLOYEES with 4
            ' gives EMP/5 and the empty DEPARTMENT gives DPT/1.
            For Each row In {Tuple.Create("EMPLOYEES", 2), Tuple.Create("EMPLOYEES", 4), Tuple.Create("BRANCH", 9),
                             Tuple.Create("DESIGNATION", 1), Tuple.Create("LOGIN", 3)}
                ' The table name is concatenated because SQL parameters bind only values, not
                ' identifiers, while the ID goes through @id.
                Using insert As New SqliteCommand("INSERT INTO " & row.Item1 & " (ID) VALUES (@id)", sqlite)
                    insert.Parameters.AddWithValue("@id", row.Item2)
                    insert.ExecuteNonQuery()
                End Using
            Next
        End Using
        ' Set before db_connection_open, because the OleDbConnection.Open shown reads
        ' JET_DATA_SOURCE ahead of the connection string's Data Source.
        Environment.SetEnvironmentVariable("JET_DATA_SOURCE", file)
        ' Opened once per fixture and shared by every test in DbConnectionTests through
        ' IClassFixture.
        db_connection_open()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        System.IO.Directory.Delete(folder, True)
    End Sub

End Class

Public Class DbConnectionTests
    Implements IClassFixture(Of EmployeeDatabase)

    <Fact>
    Public Sub NextCodeIsThePrefixAndTheHighestIDPlusOne()
        Assert.Equal("EMP/5", getLastInserId("EMPLOYEES"))
    End Sub

    <Fact>
    Public Sub EmptyTableStartsAtOne()
        Assert.Equal("DPT/1", getLastInserId("DEPARTMENT"))
    End Sub

    <Fact>
    Public Sub UnlistedTableGetsTheNumberAlone()
        ' LOGIN's highest ID is 3, so the expected code is the bare number 4 with no prefix.
        Assert.Equal("4", getLastInserId("LOGIN"))
    End Sub

    <Fact>
    Public Sub EachCallAnswersForItsOwnTable()
        ' Asking for several tables in a row checks that each answer depends only on its own
        ' argument, not on an earlier call.
        Assert.Equal("EMP/5", getLastInserId("EMPLOYEES"))
        Assert.Equal("DPT/1", getLastInserId("DEPARTMENT"))
        Assert.Equal("BRN/10", getLastInserId("BRANCH"))
        Assert.Equal("DSG/2", getLastInserId("DESIGNATION"))
    End Sub

End Class
