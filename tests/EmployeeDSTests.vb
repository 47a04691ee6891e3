Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports Xunit

Public Class EmployeeDSTests

    ''' <summary>
    ''' Builds one BRANCH row and one EMPLOYEES row, then calls AcceptChanges so both rows are
    ''' Unchanged. EMP_LAST_NAME is left unset and stays DBNull, which the null checks rely on.
    ''' </summary>
    Private Shared Function Filled() As EmployeeDS
        Dim ds As New EmployeeDS()
        ' The tests expect this first added row to get ID -1, and the next one -2, from the
        ' table's ID column.
        ds.BRANCH.AddBRANCHRow("BRN/1", "Head office", "", "", "", "", 0, #1/2/2026#, #1/1/2026#)
        Dim emp As EmployeeDS.EMPLOYEESRow = ds.EMPLOYEES.NewEMPLOYEESRow()
        emp.EMP_CODE = "EMP/1"
        emp.EMP_FIRST_NAME = "Ayse"
        emp.EMP_DOJOIN = #3/4/2025#
        ds.EMPLOYEES.AddEMPLOYEESRow(emp)
        ds.AcceptChanges()
        Return ds
    End Function

    ''' <summary>
    ''' Shared checks for the three round-trip tests: a string, dates, a null that must stay null,
    ''' and all 7 tables present.
    ''' </summary>
    Private Shared Sub AssertSameRows(ByVal ds As EmployeeDS)
        Assert.Equal("Head office", ds.BRANCH.FindByID(-1).BRN_BRANCHNAME)
        Assert.Equal(#1/2/2026#, ds.BRANCH.FindByID(-1).MODIFIED_DATE)
        Dim emp As EmployeeDS.EMPLOYEESRow = ds.EMPLOYEES.FindByID(-1)
        Assert.Equal("Ayse", emp.EMP_FIRST_NAME)
        Assert.Equal(#3/4/2025#, emp.EMP_DOJOIN)
        Assert.True(emp.IsEMP_LAST_NAMENull())
        Assert.Equal(7, ds.Tables.Count)
    End Sub

    <Fact>
    Public Sub TypedRowsAreAddedFoundByIDAndRemoved()
        Dim ds As EmployeeDS = Filled()
        Dim second As EmployeeDS.BRANCHRow = ds.BRANCH.AddBRANCHRow("BRN/2", "Depot", "", "", "", "", 0, #1/2/2026#, #1/1/2026#)

        ' A second added branch is expected to get the next ID in the sequence, -2.
        Assert.Equal(-2, second.ID)
        Assert.Same(second, ds.BRANCH.FindByID(-2))
        Assert.Equal("BRN/1", ds.BRANCH.FindByID(-1).BRN_BRANCHCODE)
        Assert.Equal("EMP/1", ds.EMPLOYEES.FindByID(-1).EMP_CODE)
        ' RemoveBRANCHRow takes the row out entirely, so FindByID returns Nothing and Count drops
        ' back to 1.
        ds.BRANCH.RemoveBRANCHRow(second)
        Assert.Null(ds.BRANCH.FindByID(-2))
        Assert.Equal(1, ds.BRANCH.Count)
    End Sub

    <Fact>
    Public Sub ReadingDBNullThrowsStrongTypingException()
        Dim row As EmployeeDS.EMPLOYEESRow = Filled().EMPLOYEES(0)

        Assert.True(row.IsEMP_LAST_NAMENull())
        ' A typed getter on a DBNull column throws StrongTypingException rather than returning
        ' Nothing, so callers must check Is...Null first.
        Assert.Throws(Of StrongTypingException)(Function() row.EMP_LAST_NAME)
        Assert.False(row.IsEMP_DOJOINNull())
        ' SetEMP_DOJOINNull replaces a set date with DBNull, after which the getter throws as
        ' well.
        row.SetEMP_DOJOINNull()
        Assert.True(row.IsEMP_DOJOINNull())
        Assert.Throws(Of StrongTypingException)(Function() row.EMP_DOJOIN)
    End Sub

    <Fact>
    Public Sub SecondRowWithTheSameIDIsRefused()
        Dim ds As New EmployeeDS()
        Dim first As EmployeeDS.DEPARTMENTRow = ds.DEPARTMENT.NewDEPARTMENTRow()
        first.ID = 7
        ds.DEPARTMENT.AddDEPARTMENTRow(first)
        Dim second As EmployeeDS.DEPARTMENTRow = ds.DEPARTMENT.NewDEPARTMENTRow()
        ' Both rows carry ID 7, so the test expects the ID key to refuse the second add with
        ' ConstraintException and leave one row.
        second.ID = 7

        Assert.Throws(Of ConstraintException)(Sub() ds.DEPARTMENT.AddDEPARTMENTRow(second))
        Assert.Equal(1, ds.DEPARTMENT.Count)
    End Sub

    <Fact>
    Public Sub RowChangedHandlerGetsTheTypedRowAndAdd()
        Dim ds As New EmployeeDS()
        Dim seen As EmployeeDS.BRANCHRowChangeEvent = Nothing
        ' The typed event hands over a BRANCHRowChangeEvent whose Row is the typed row itself.
        AddHandler ds.BRANCH.BRANCHRowChanged, Sub(sender, e) seen = e

        Dim row As EmployeeDS.BRANCHRow = ds.BRANCH.AddBRANCHRow("BRN/1", "Head office", "", "", "", "", 0, #1/2/2026#, #1/1/2026#)

        Assert.Same(row, seen.Row)
        Assert.Equal(DataRowAction.Add, seen.Action)
    End Sub

    <Fact>
    Public Sub RowDeletingHandlerGetsTheTypedRowAndDelete()
        Dim ds As EmployeeDS = Filled()
        Dim row As EmployeeDS.EMPLOYEESRow = ds.EMPLOYEES(0)
        Dim seen As EmployeeDS.EMPLOYEESRowChangeEvent = Nothing
        AddHandler ds.EMPLOYEES.EMPLOYEESRowDeleting, Sub(sender, e) seen = e

        ' The row is Unchanged after AcceptChanges, so Delete raises EMPLOYEESRowDeleting with the
        ' Delete action.
        row.Delete()

        Assert.Same(row, seen.Row)
        Assert.Equal(DataRowAction.Delete, seen.Action)
    End Sub

    <Fact>
    Public Sub XmlWithSchemaIsReadBackAsTypedTables()
        Dim stream As New MemoryStream()
        ' WriteSchema embeds the schema in the XML. The position is reset to 0 so ReadXml starts
        ' at the beginning.
        Filled().WriteXml(stream, XmlWriteMode.WriteSchema)
        stream.Position = 0
        Dim copy As New EmployeeDS()

        copy.ReadXml(stream)

        AssertSameRows(copy)
    End Sub

    <Fact>
    Public Sub XmlSerializerUsesTheSchemaProviderAndReadsTypedTables()
        Dim serializer As New XmlSerializer(GetType(EmployeeDS))
        Dim stream As New MemoryStream()
        serializer.Serialize(stream, Filled())
        stream.Position = 0

        ' The copy must come back as EmployeeDS with its typed tables filled, not as a plain
        ' DataSet.
        Dim copy As EmployeeDS = CType(serializer.Deserialize(stream), EmployeeDS)

        AssertSameRows(copy)
    End Sub

    <Fact>
    Public Sub BinarySerializationKeepsTypedTablesAndRows()
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, Filled())
        stream.Position = 0

        AssertSameRows(CType(formatter.Deserialize(stream), EmployeeDS))
    End Sub

    <Fact>
    Public Sub CloneKeepsTheTypedTablesEmpty()
        Dim ds As EmployeeDS = Filled()
        ' ExcludeSchema is set before Clone to check that the mode carries over. Clone copies the
        ' structure but no rows.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema

        Dim cln As EmployeeDS = CType(ds.Clone(), EmployeeDS)

        Assert.Equal(0, cln.EMPLOYEES.Count)
        Assert.Same(cln.Tables("BRANCH"), cln.BRANCH)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, cln.SchemaSerializationMode)
        ' The typed column property must be the same object as the column looked up by name.
        Assert.Same(cln.BRANCH.IDColumn, cln.BRANCH.Columns("ID"))
    End Sub

    <Fact>
    Public Sub SchemaProvidersAddTheDataSetSchemaOnce()
        Dim xs As New XmlSchemaSet()

        ' Calls the table provider both before and after the data set provider on one
        ' XmlSchemaSet. A count of 1 under the namespace shows the data set schema is added only
        ' once.
        EmployeeDS.SHIFTTIMEDataTable.GetTypedTableSchema(xs)
        EmployeeDS.GetTypedDataSetSchema(xs)
        Dim type As XmlSchemaComplexType = EmployeeDS.SHIFTTIMEDataTable.GetTypedTableSchema(xs)

        Assert.Equal(1, xs.Schemas("http://tempuri.org/EmployeeDS.xsd").Count)
        Assert.Equal("SHIFTTIMEDataTable", CType(type.Attributes(1), XmlSchemaAttribute).FixedValue)
    End Sub

End Class
