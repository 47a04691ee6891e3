Option Strict Off
Option Explicit On

Partial Public Class EmployeeDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DEPARTMENTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DPT_PARANTDEPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDPT_PARANTDEPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DPT_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDPT_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DPT_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDPT_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DPT_DESCRPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDPT_DESCRPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEMP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEMP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEMP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEMP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEMP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEMP3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DPT_DELETEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDPT_DELETE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MODIFIED_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMODIFIED_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CREATED_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREATED_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DEPARTMENTRow
            Get
                Return CType(Me.Rows(index),DEPARTMENTRow)
            End Get
        End Property
        
        Public Event DEPARTMENTRowChanging As DEPARTMENTRowChangeEventHandler
        
        Public Event DEPARTMENTRowChanged As DEPARTMENTRowChangeEventHandler
        
        Public Event DEPARTMENTRowDeleting As DEPARTMENTRowChangeEventHandler
        
        Public Event DEPARTMENTRowDeleted As DEPARTMENTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDEPARTMENTRow(ByVal row As DEPARTMENTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDEPARTMENTRow(ByVal DPT_PARANTDEPT As String, ByVal DPT_CODE As String, ByVal DPT_NAME As String, ByVal DPT_DESCRPTION As String, ByVal TEMP1 As String, ByVal TEMP2 As String, ByVal TEMP3 As String, ByVal DPT_DELETE As Integer, ByVal MODIFIED_DATE As Date, ByVal CREATED_DATE As Date) As DEPARTMENTRow
            Dim rowDEPARTMENTRow As DEPARTMENTRow = CType(Me.NewRow,DEPARTMENTRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DPT_PARANTDEPT, DPT_CODE, DPT_NAME, DPT_DESCRPTION, TEMP1, TEMP2, TEMP3, DPT_DELETE, MODIFIED_DATE, CREATED_DATE}
            rowDEPARTMENTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDEPARTMENTRow)
            Return rowDEPARTMENTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As DEPARTMENTRow
            Return CType(Me.Rows.Find(New Object() {ID}),DEPARTMENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DEPARTMENTDataTable = CType(MyBase.Clone,DEPARTMENTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DEPARTMENTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDPT_PARANTDEPT = MyBase.Columns("DPT_PARANTDEPT")
            Me.columnDPT_CODE = MyBase.Columns("DPT_CODE")
            Me.columnDPT_NAME = MyBase.Columns("DPT_NAME")
            Me.columnDPT_DESCRPTION = MyBase.Columns("DPT_DESCRPTION")
            Me.columnTEMP1 = MyBase.Columns("TEMP1")
            Me.columnTEMP2 = MyBase.Columns("TEMP2")
            Me.columnTEMP3 = MyBase.Columns("TEMP3")
            Me.columnDPT_DELETE = MyBase.Columns("DPT_DELETE")
            Me.columnMODIFIED_DATE = MyBase.Columns("MODIFIED_DATE")
            Me.columnCREATED_DATE = MyBase.Columns("CREATED_DATE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDPT_PARANTDEPT = New Global.System.Data.DataColumn("DPT_PARANTDEPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDPT_PARANTDEPT)
            Me.columnDPT_CODE = New Global.System.Data.DataColumn("DPT_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDPT_CODE)
            Me.columnDPT_NAME = New Global.System.Data.DataColumn("DPT_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDPT_NAME)
            Me.columnDPT_DESCRPTION = New Global.System.Data.DataColumn("DPT_DESCRPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDPT_DESCRPTION)
            Me.columnTEMP1 = New Global.System.Data.DataColumn("TEMP1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEMP1)
            Me.columnTEMP2 = New Global.System.Data.DataColumn("TEMP2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEMP2)
            Me.columnTEMP3 = New Global.System.Data.DataColumn("TEMP3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEMP3)
            Me.columnDPT_DELETE = New Global.System.Data.DataColumn("DPT_DELETE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDPT_DELETE)
            Me.columnMODIFIED_DATE = New Global.System.Data.DataColumn("MODIFIED_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMODIFIED_DATE)
            Me.columnCREATED_DATE = New Global.System.Data.DataColumn("CREATED_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREATED_DATE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnDPT_PARANTDEPT.MaxLength = 255
            Me.columnDPT_CODE.MaxLength = 255
            Me.columnDPT_NAME.MaxLength = 255
            Me.columnDPT_DESCRPTION.MaxLength = 255
            Me.columnTEMP1.MaxLength = 255
            Me.columnTEMP2.MaxLength = 255
            Me.columnTEMP3.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDEPARTMENTRow() As DEPARTMENTRow
            Return CType(Me.NewRow,DEPARTMENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DEPARTMENTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DEPARTMENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DEPARTMENTRowChangedEvent) Is Nothing) Then
                RaiseEvent DEPARTMENTRowChanged(Me, New DEPARTMENTRowChangeEvent(CType(e.Row,DEPARTMENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DEPARTMENTRowChangingEvent) Is Nothing) Then
                RaiseEvent DEPARTMENTRowChanging(Me, New DEPARTMENTRowChangeEvent(CType(e.Row,DEPARTMENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DEPARTMENTRowDeletedEvent) Is Nothing) Then
                RaiseEvent DEPARTMENTRowDeleted(Me, New DEPARTMENTRowChangeEvent(CType(e.Row,DEPARTMENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DEPARTMENTRowDeletingEvent) Is Nothing) Then
                RaiseEvent DEPARTMENTRowDeleting(Me, New DEPARTMENTRowChangeEvent(CType(e.Row,DEPARTMENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDEPARTMENTRow(ByVal row As DEPARTMENTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EmployeeDS = New EmployeeDS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DEPARTMENTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DESIGNATIONDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDSG_CODE As Global.System.Data.DataColumn
        
        Private columnDSG_NAME As Global.System.Data.DataColumn
        
        Private columnDSG_MAINDEPT As Global.System.Data.DataColumn
        
        Private columnDSG_DEPARTMENT As Global.System.Data.DataColumn
        
        Private columnDSG_DESIGDESC As Global.System.Data.DataColumn
        
        Private columnTEMP1 As Global.System.Data.DataColumn
        
        Private columnTEMP2 As Global.System.Data.DataColumn
        
        Private columnTEMP3 As Global.System.Data.DataColumn
        
        Private columnDSG_DELETE As Global.System.Data.DataColumn
        
        Private columnMODIFIED_DATE As Global.System.Data.DataColumn
        
        Private columnCREATED_DATE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DESIGNATION"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSG_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSG_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSG_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSG_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSG_MAINDEPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSG_MAINDEPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSG_DEPARTMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSG_DEPARTMENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSG_DESIGDESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSG_DESIGDESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEMP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEMP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEMP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEMP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEMP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEMP3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSG_DELETEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSG_DELETE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MODIFIED_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMODIFIED_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CREATED_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREATED_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DESIGNATIONRow
            Get
                Return CType(Me.Rows(index),DESIGNATIONRow)
            End Get
        End Property
        
        Public Event DESIGNATIONRowChanging As DESIGNATIONRowChangeEventHandler
        
        Public Event DESIGNATIONRowChanged As DESIGNATIONRowChangeEventHandler
        
        Public Event DESIGNATIONRowDeleting As DESIGNATIONRowChangeEventHandler
        
        Public Event DESIGNATIONRowDeleted As DESIGNATIONRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDESIGNATIONRow(ByVal row As DESIGNATIONRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDESIGNATIONRow(ByVal DSG_CODE As String, ByVal DSG_NAME As String, ByVal DSG_MAINDEPT As String, ByVal DSG_DEPARTMENT As String, ByVal DSG_DESIGDESC As String, ByVal TEMP1 As String, ByVal TEMP2 As String, ByVal TEMP3 As String, ByVal DSG_DELETE As Short, ByVal MODIFIED_DATE As Date, ByVal CREATED_DATE As Date) As DESIGNATIONRow
            Dim rowDESIGNATIONRow As DESIGNATIONRow = CType(Me.NewRow,DESIGNATIONRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DSG_CODE, DSG_NAME, DSG_MAINDEPT, DSG_DEPARTMENT, DSG_DESIGDESC, TEMP1, TEMP2, TEMP3, DSG_DELETE, MODIFIED_DATE, CREATED_DATE}
            rowDESIGNATIONRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDESIGNATIONRow)
            Return rowDESIGNATIONRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As DESIGNATIONRow
            Return CType(Me.Rows.Find(New Object() {ID}),DESIGNATIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DESIGNATIONDataTable = CType(MyBase.Clone,DESIGNATIONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DESIGNATIONDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDSG_CODE = MyBase.Columns("DSG_CODE")
            Me.columnDSG_NAME = MyBase.Columns("DSG_NAME")
            Me.columnDSG_MAINDEPT = MyBase.Columns("DSG_MAINDEPT")
            Me.columnDSG_DEPARTMENT = MyBase.Columns("DSG_DEPARTMENT")
            Me.columnDSG_DESIGDESC = MyBase.Columns("DSG_DESIGDESC")
            Me.columnTEMP1 = MyBase.Columns("TEMP1")
            Me.columnTEMP2 = MyBase.Columns("TEMP2")
            Me.columnTEMP3 = MyBase.Columns("TEMP3")
            Me.columnDSG_DELETE = MyBase.Columns("DSG_DELETE")
            Me.columnMODIFIED_DATE = MyBase.Columns("MODIFIED_DATE")
            Me.columnCREATED_DATE = MyBase.Columns("CREATED_DATE")
        End Sub
        
    End Class
    
End Class
