Option Strict Off
Option Explicit On

Partial Public Class EmployeeDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DESIGNATIONDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDSG_CODE = New Global.System.Data.DataColumn("DSG_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSG_CODE)
            Me.columnDSG_NAME = New Global.System.Data.DataColumn("DSG_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSG_NAME)
            Me.columnDSG_MAINDEPT = New Global.System.Data.DataColumn("DSG_MAINDEPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSG_MAINDEPT)
            Me.columnDSG_DEPARTMENT = New Global.System.Data.DataColumn("DSG_DEPARTMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSG_DEPARTMENT)
            Me.columnDSG_DESIGDESC = New Global.System.Data.DataColumn("DSG_DESIGDESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSG_DESIGDESC)
            Me.columnTEMP1 = New Global.System.Data.DataColumn("TEMP1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEMP1)
            Me.columnTEMP2 = New Global.System.Data.DataColumn("TEMP2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEMP2)
            Me.columnTEMP3 = New Global.System.Data.DataColumn("TEMP3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEMP3)
            Me.columnDSG_DELETE = New Global.System.Data.DataColumn("DSG_DELETE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSG_DELETE)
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
            Me.columnDSG_CODE.MaxLength = 255
            Me.columnDSG_NAME.MaxLength = 255
            Me.columnDSG_MAINDEPT.MaxLength = 255
            Me.columnDSG_DEPARTMENT.MaxLength = 255
            Me.columnDSG_DESIGDESC.MaxLength = 255
            Me.columnTEMP1.MaxLength = 255
            Me.columnTEMP2.MaxLength = 255
            Me.columnTEMP3.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDESIGNATIONRow() As DESIGNATIONRow
            Return CType(Me.NewRow,DESIGNATIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DESIGNATIONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DESIGNATIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DESIGNATIONRowChangedEvent) Is Nothing) Then
                RaiseEvent DESIGNATIONRowChanged(Me, New DESIGNATIONRowChangeEvent(CType(e.Row,DESIGNATIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DESIGNATIONRowChangingEvent) Is Nothing) Then
                RaiseEvent DESIGNATIONRowChanging(Me, New DESIGNATIONRowChangeEvent(CType(e.Row,DESIGNATIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DESIGNATIONRowDeletedEvent) Is Nothing) Then
                RaiseEvent DESIGNATIONRowDeleted(Me, New DESIGNATIONRowChangeEvent(CType(e.Row,DESIGNATIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DESIGNATIONRowDeletingEvent) Is Nothing) Then
                RaiseEvent DESIGNATIONRowDeleting(Me, New DESIGNATIONRowChangeEvent(CType(e.Row,DESIGNATIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDESIGNATIONRow(ByVal row As DESIGNATIONRow)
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
            attribute2.FixedValue = "DESIGNATIONDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EMPLOYEESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnEMP_CODE As Global.System.Data.DataColumn
        
        Private columnEMP_MACHCODE As Global.System.Data.DataColumn
        
        Private columnEMP_FIRST_NAME As Global.System.Data.DataColumn
        
        Private columnEMP_MIDLE_NAME As Global.System.Data.DataColumn
        
        Private columnEMP_LAST_NAME As Global.System.Data.DataColumn
        
        Private columnEMP_SEX As Global.System.Data.DataColumn
        
        Private columnEMP_DOB As Global.System.Data.DataColumn
        
        Private columnEMP_AGE As Global.System.Data.DataColumn
        
        Private columnEMP_MOTHERTOUNGE As Global.System.Data.DataColumn
        
        Private columnEMP_LANGUAGEKNOW As Global.System.Data.DataColumn
        
        Private columnEMP_MARITAL_STATES As Global.System.Data.DataColumn
        
        Private columnEMP_PRESENT_ADDR As Global.System.Data.DataColumn
        
        Private columnEMP_PERMNT_ADDR As Global.System.Data.DataColumn
        
        Private columnEMP_LANDLINE As Global.System.Data.DataColumn
        
        Private columnEMP_CELL As Global.System.Data.DataColumn
        
        Private columnEMP_EMAIL As Global.System.Data.DataColumn
        
        Private columnEMP_QUALIFICATION As Global.System.Data.DataColumn
        
        Private columnEMP_INSTITUTE_NAME As Global.System.Data.DataColumn
        
        Private columnEMP_PASSOUT As Global.System.Data.DataColumn
        
        Private columnEMP_EDU_DESCRP As Global.System.Data.DataColumn
        
        Private columnEMP_EXPERIENCE As Global.System.Data.DataColumn
        
        Private columnEMP_COMP_NAME As Global.System.Data.DataColumn
        
        Private columnEMP_PRE_DESIGNAT As Global.System.Data.DataColumn
        
        Private columnEMP_REFEREDBY As Global.System.Data.DataColumn
        
        Private columnEMP_DOJOIN As Global.System.Data.DataColumn
        
        Private columnEMB_BRANCH As Global.System.Data.DataColumn
        
        Private columnEMB_MAINDEPT As Global.System.Data.DataColumn
        
        Private columnEMP_DEPORTMENT As Global.System.Data.DataColumn
        
        Private columnEMP_DESIGNAT As Global.System.Data.DataColumn
        
        Private columnEMP_EMPTYPE As Global.System.Data.DataColumn
        
        Private columnEMP_SHIFTTYPE As Global.System.Data.DataColumn
        
        Private columnEMP_SALARY As Global.System.Data.DataColumn
        
        Private columnEMP_ESI_NUMBER As Global.System.Data.DataColumn
        
        Private columnEMP_PF_NUMBER As Global.System.Data.DataColumn
        
        Private columnEMP_IMG_PATH As Global.System.Data.DataColumn
        
        Private columnEMP_LEFT As Global.System.Data.DataColumn
        
        Private columnTEMP1 As Global.System.Data.DataColumn
        
        Private columnTEMP2 As Global.System.Data.DataColumn
        
        Private columnTEMP3 As Global.System.Data.DataColumn
        
        Private columnEMP_DELETE As Global.System.Data.DataColumn
        
        Private columnMODIFIED_DATE As Global.System.Data.DataColumn
        
        Private columnCREATED_DATE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EMPLOYEES"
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
        Public ReadOnly Property EMP_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_MACHCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_MACHCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_FIRST_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_FIRST_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_MIDLE_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_MIDLE_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_LAST_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_LAST_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_SEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_SEX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_DOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_DOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_AGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_AGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_MOTHERTOUNGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_MOTHERTOUNGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_LANGUAGEKNOWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_LANGUAGEKNOW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_MARITAL_STATESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_MARITAL_STATES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_PRESENT_ADDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_PRESENT_ADDR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_PERMNT_ADDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_PERMNT_ADDR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_LANDLINEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_LANDLINE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_CELLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_CELL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_EMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_QUALIFICATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_QUALIFICATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_INSTITUTE_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_INSTITUTE_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_PASSOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_PASSOUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_EDU_DESCRPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_EDU_DESCRP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_EXPERIENCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_EXPERIENCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_COMP_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_COMP_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_PRE_DESIGNATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_PRE_DESIGNAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_REFEREDBYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_REFEREDBY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_DOJOINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_DOJOIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMB_BRANCHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMB_BRANCH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMB_MAINDEPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMB_MAINDEPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_DEPORTMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_DEPORTMENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_DESIGNATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_DESIGNAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_EMPTYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_EMPTYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_SHIFTTYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_SHIFTTYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_SALARYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_SALARY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_ESI_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_ESI_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_PF_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_PF_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_IMG_PATHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_IMG_PATH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMP_LEFTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_LEFT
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
        Public ReadOnly Property EMP_DELETEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMP_DELETE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EMPLOYEESRow
            Get
                Return CType(Me.Rows(index),EMPLOYEESRow)
            End Get
        End Property
        
        Public Event EMPLOYEESRowChanging As EMPLOYEESRowChangeEventHandler
        
        Public Event EMPLOYEESRowChanged As EMPLOYEESRowChangeEventHandler
        
        Public Event EMPLOYEESRowDeleting As EMPLOYEESRowChangeEventHandler
        
        Public Event EMPLOYEESRowDeleted As EMPLOYEESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEMPLOYEESRow(ByVal row As EMPLOYEESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEMPLOYEESRow( _
                    ByVal EMP_CODE As String,  _
                    ByVal EMP_MACHCODE As Integer,  _
                    ByVal EMP_FIRST_NAME As String,  _
                    ByVal EMP_MIDLE_NAME As String,  _
                    ByVal EMP_LAST_NAME As String,  _
                    ByVal EMP_SEX As String,  _
                    ByVal EMP_DOB As Date,  _
                    ByVal EMP_AGE As String,  _
                    ByVal EMP_MOTHERTOUNGE As String,  _
                    ByVal EMP_LANGUAGEKNOW As String,  _
                    ByVal EMP_MARITAL_STATES As String,  _
                    ByVal EMP_PRESENT_ADDR As String,  _
                    ByVal EMP_PERMNT_ADDR As String,  _
                    ByVal EMP_LANDLINE As String,  _
                    ByVal EMP_CELL As String,  _
                    ByVal EMP_EMAIL As String,  _
                    ByVal EMP_QUALIFICATION As String,  _
                    ByVal EMP_INSTITUTE_NAME As String,  _
                    ByVal EMP_PASSOUT As String,  _
                    ByVal EMP_EDU_DESCRP As String,  _
                    ByVal EMP_EXPERIENCE As String,  _
                    ByVal EMP_COMP_NAME As String,  _
                    ByVal EMP_PRE_DESIGNAT As String,  _
                    ByVal EMP_REFEREDBY As String,  _
                    ByVal EMP_DOJOIN As Date,  _
                    ByVal EMB_BRANCH As String,  _
                    ByVal EMB_MAINDEPT As String,  _
                    ByVal EMP_DEPORTMENT As String,  _
                    ByVal EMP_DESIGNAT As String,  _
                    ByVal EMP_EMPTYPE As String,  _
                    ByVal EMP_SHIFTTYPE As String,  _
                    ByVal EMP_SALARY As Integer,  _
                    ByVal EMP_ESI_NUMBER As String,  _
                    ByVal EMP_PF_NUMBER As String,  _
                    ByVal EMP_IMG_PATH As String,  _
                    ByVal EMP_LEFT As Short,  _
                    ByVal TEMP1 As String,  _
                    ByVal TEMP2 As String,  _
                    ByVal TEMP3 As String,  _
                    ByVal EMP_DELETE As Short,  _
                    ByVal MODIFIED_DATE As Date,  _
                    ByVal CREATED_DATE As Date) As EMPLOYEESRow
            Dim rowEMPLOYEESRow As EMPLOYEESRow = CType(Me.NewRow,EMPLOYEESRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, EMP_CODE, EMP_MACHCODE, EMP_FIRST_NAME, EMP_MIDLE_NAME, EMP_LAST_NAME, EMP_SEX, EMP_DOB, EMP_AGE, EMP_MOTHERTOUNGE, EMP_LANGUAGEKNOW, EMP_MARITAL_STATES, EMP_PRESENT_ADDR, EMP_PERMNT_ADDR, EMP_LANDLINE, EMP_CELL, EMP_EMAIL, EMP_QUALIFICATION, EMP_INSTITUTE_NAME, EMP_PASSOUT, EMP_EDU_DESCRP, EMP_EXPERIENCE, EMP_COMP_NAME, EMP_PRE_DESIGNAT, EMP_REFEREDBY, EMP_DOJOIN, EMB_BRANCH, EMB_MAINDEPT, EMP_DEPORTMENT, EMP_DESIGNAT, EMP_EMPTYPE, EMP_SHIFTTYPE, EMP_SALARY, EMP_ESI_NUMBER, EMP_PF_NUMBER, EMP_IMG_PATH, EMP_LEFT, TEMP1, TEMP2, TEMP3, EMP_DELETE, MODIFIED_DATE, CREATED_DATE}
            rowEMPLOYEESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEMPLOYEESRow)
            Return rowEMPLOYEESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As EMPLOYEESRow
            Return CType(Me.Rows.Find(New Object() {ID}),EMPLOYEESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EMPLOYEESDataTable = CType(MyBase.Clone,EMPLOYEESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EMPLOYEESDataTable()
        End Function
        
    End Class
    
End Class
