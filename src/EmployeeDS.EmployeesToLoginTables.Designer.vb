Option Strict Off
Option Explicit On

Partial Public Class EmployeeDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EMPLOYEESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnEMP_CODE = MyBase.Columns("EMP_CODE")
            Me.columnEMP_MACHCODE = MyBase.Columns("EMP_MACHCODE")
            Me.columnEMP_FIRST_NAME = MyBase.Columns("EMP_FIRST_NAME")
            Me.columnEMP_MIDLE_NAME = MyBase.Columns("EMP_MIDLE_NAME")
            Me.columnEMP_LAST_NAME = MyBase.Columns("EMP_LAST_NAME")
            Me.columnEMP_SEX = MyBase.Columns("EMP_SEX")
            Me.columnEMP_DOB = MyBase.Columns("EMP_DOB")
            Me.columnEMP_AGE = MyBase.Columns("EMP_AGE")
            Me.columnEMP_MOTHERTOUNGE = MyBase.Columns("EMP_MOTHERTOUNGE")
            Me.columnEMP_LANGUAGEKNOW = MyBase.Columns("EMP_LANGUAGEKNOW")
            Me.columnEMP_MARITAL_STATES = MyBase.Columns("EMP_MARITAL_STATES")
            Me.columnEMP_PRESENT_ADDR = MyBase.Columns("EMP_PRESENT_ADDR")
            Me.columnEMP_PERMNT_ADDR = MyBase.Columns("EMP_PERMNT_ADDR")
            Me.columnEMP_LANDLINE = MyBase.Columns("EMP_LANDLINE")
            Me.columnEMP_CELL = MyBase.Columns("EMP_CELL")
            Me.columnEMP_EMAIL = MyBase.Columns("EMP_EMAIL")
            Me.columnEMP_QUALIFICATION = MyBase.Columns("EMP_QUALIFICATION")
            Me.columnEMP_INSTITUTE_NAME = MyBase.Columns("EMP_INSTITUTE_NAME")
            Me.columnEMP_PASSOUT = MyBase.Columns("EMP_PASSOUT")
            Me.columnEMP_EDU_DESCRP = MyBase.Columns("EMP_EDU_DESCRP")
            Me.columnEMP_EXPERIENCE = MyBase.Columns("EMP_EXPERIENCE")
            Me.columnEMP_COMP_NAME = MyBase.Columns("EMP_COMP_NAME")
            Me.columnEMP_PRE_DESIGNAT = MyBase.Columns("EMP_PRE_DESIGNAT")
            Me.columnEMP_REFEREDBY = MyBase.Columns("EMP_REFEREDBY")
            Me.columnEMP_DOJOIN = MyBase.Columns("EMP_DOJOIN")
            Me.columnEMB_BRANCH = MyBase.Columns("EMB_BRANCH")
            Me.columnEMB_MAINDEPT = MyBase.Columns("EMB_MAINDEPT")
            Me.columnEMP_DEPORTMENT = MyBase.Columns("EMP_DEPORTMENT")
            Me.columnEMP_DESIGNAT = MyBase.Columns("EMP_DESIGNAT")
            Me.columnEMP_EMPTYPE = MyBase.Columns("EMP_EMPTYPE")
            Me.columnEMP_SHIFTTYPE = MyBase.Columns("EMP_SHIFTTYPE")
            Me.columnEMP_SALARY = MyBase.Columns("EMP_SALARY")
            Me.columnEMP_ESI_NUMBER = MyBase.Columns("EMP_ESI_NUMBER")
            Me.columnEMP_PF_NUMBER = MyBase.Columns("EMP_PF_NUMBER")
            Me.columnEMP_IMG_PATH = MyBase.Columns("EMP_IMG_PATH")
            Me.columnEMP_LEFT = MyBase.Columns("EMP_LEFT")
            Me.columnTEMP1 = MyBase.Columns("TEMP1")
            Me.columnTEMP2 = MyBase.Columns("TEMP2")
            Me.columnTEMP3 = MyBase.Columns("TEMP3")
            Me.columnEMP_DELETE = MyBase.Columns("EMP_DELETE")
            Me.columnMODIFIED_DATE = MyBase.Columns("MODIFIED_DATE")
            Me.columnCREATED_DATE = MyBase.Columns("CREATED_DATE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnEMP_CODE = New Global.System.Data.DataColumn("EMP_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_CODE)
            Me.columnEMP_MACHCODE = New Global.System.Data.DataColumn("EMP_MACHCODE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_MACHCODE)
            Me.columnEMP_FIRST_NAME = New Global.System.Data.DataColumn("EMP_FIRST_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_FIRST_NAME)
            Me.columnEMP_MIDLE_NAME = New Global.System.Data.DataColumn("EMP_MIDLE_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_MIDLE_NAME)
            Me.columnEMP_LAST_NAME = New Global.System.Data.DataColumn("EMP_LAST_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_LAST_NAME)
            Me.columnEMP_SEX = New Global.System.Data.DataColumn("EMP_SEX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_SEX)
            Me.columnEMP_DOB = New Global.System.Data.DataColumn("EMP_DOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_DOB)
            Me.columnEMP_AGE = New Global.System.Data.DataColumn("EMP_AGE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_AGE)
            Me.columnEMP_MOTHERTOUNGE = New Global.System.Data.DataColumn("EMP_MOTHERTOUNGE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_MOTHERTOUNGE)
            Me.columnEMP_LANGUAGEKNOW = New Global.System.Data.DataColumn("EMP_LANGUAGEKNOW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_LANGUAGEKNOW)
            Me.columnEMP_MARITAL_STATES = New Global.System.Data.DataColumn("EMP_MARITAL_STATES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_MARITAL_STATES)
            Me.columnEMP_PRESENT_ADDR = New Global.System.Data.DataColumn("EMP_PRESENT_ADDR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_PRESENT_ADDR)
            Me.columnEMP_PERMNT_ADDR = New Global.System.Data.DataColumn("EMP_PERMNT_ADDR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_PERMNT_ADDR)
            Me.columnEMP_LANDLINE = New Global.System.Data.DataColumn("EMP_LANDLINE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_LANDLINE)
            Me.columnEMP_CELL = New Global.System.Data.DataColumn("EMP_CELL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_CELL)
            Me.columnEMP_EMAIL = New Global.System.Data.DataColumn("EMP_EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_EMAIL)
            Me.columnEMP_QUALIFICATION = New Global.System.Data.DataColumn("EMP_QUALIFICATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_QUALIFICATION)
            Me.columnEMP_INSTITUTE_NAME = New Global.System.Data.DataColumn("EMP_INSTITUTE_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_INSTITUTE_NAME)
            Me.columnEMP_PASSOUT = New Global.System.Data.DataColumn("EMP_PASSOUT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_PASSOUT)
            Me.columnEMP_EDU_DESCRP = New Global.System.Data.DataColumn("EMP_EDU_DESCRP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_EDU_DESCRP)
            Me.columnEMP_EXPERIENCE = New Global.System.Data.DataColumn("EMP_EXPERIENCE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_EXPERIENCE)
            Me.columnEMP_COMP_NAME = New Global.System.Data.DataColumn("EMP_COMP_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_COMP_NAME)
            Me.columnEMP_PRE_DESIGNAT = New Global.System.Data.DataColumn("EMP_PRE_DESIGNAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_PRE_DESIGNAT)
            Me.columnEMP_REFEREDBY = New Global.System.Data.DataColumn("EMP_REFEREDBY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_REFEREDBY)
            Me.columnEMP_DOJOIN = New Global.System.Data.DataColumn("EMP_DOJOIN", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_DOJOIN)
            Me.columnEMB_BRANCH = New Global.System.Data.DataColumn("EMB_BRANCH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMB_BRANCH)
            Me.columnEMB_MAINDEPT = New Global.System.Data.DataColumn("EMB_MAINDEPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMB_MAINDEPT)
            Me.columnEMP_DEPORTMENT = New Global.System.Data.DataColumn("EMP_DEPORTMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_DEPORTMENT)
            Me.columnEMP_DESIGNAT = New Global.System.Data.DataColumn("EMP_DESIGNAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_DESIGNAT)
            Me.columnEMP_EMPTYPE = New Global.System.Data.DataColumn("EMP_EMPTYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_EMPTYPE)
            Me.columnEMP_SHIFTTYPE = New Global.System.Data.DataColumn("EMP_SHIFTTYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_SHIFTTYPE)
            Me.columnEMP_SALARY = New Global.System.Data.DataColumn("EMP_SALARY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_SALARY)
            Me.columnEMP_ESI_NUMBER = New Global.System.Data.DataColumn("EMP_ESI_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_ESI_NUMBER)
            Me.columnEMP_PF_NUMBER = New Global.System.Data.DataColumn("EMP_PF_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_PF_NUMBER)
            Me.columnEMP_IMG_PATH = New Global.System.Data.DataColumn("EMP_IMG_PATH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_IMG_PATH)
            Me.columnEMP_LEFT = New Global.System.Data.DataColumn("EMP_LEFT", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_LEFT)
            Me.columnTEMP1 = New Global.System.Data.DataColumn("TEMP1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEMP1)
            Me.columnTEMP2 = New Global.System.Data.DataColumn("TEMP2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEMP2)
            Me.columnTEMP3 = New Global.System.Data.DataColumn("TEMP3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEMP3)
            Me.columnEMP_DELETE = New Global.System.Data.DataColumn("EMP_DELETE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_DELETE)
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
            Me.columnEMP_CODE.MaxLength = 255
            Me.columnEMP_FIRST_NAME.MaxLength = 255
            Me.columnEMP_MIDLE_NAME.MaxLength = 255
            Me.columnEMP_LAST_NAME.MaxLength = 255
            Me.columnEMP_SEX.MaxLength = 255
            Me.columnEMP_AGE.MaxLength = 255
            Me.columnEMP_MOTHERTOUNGE.MaxLength = 255
            Me.columnEMP_LANGUAGEKNOW.MaxLength = 255
            Me.columnEMP_MARITAL_STATES.MaxLength = 255
            Me.columnEMP_PRESENT_ADDR.MaxLength = 255
            Me.columnEMP_PERMNT_ADDR.MaxLength = 255
            Me.columnEMP_LANDLINE.MaxLength = 255
            Me.columnEMP_CELL.MaxLength = 255
            Me.columnEMP_EMAIL.MaxLength = 255
            Me.columnEMP_QUALIFICATION.MaxLength = 255
            Me.columnEMP_INSTITUTE_NAME.MaxLength = 255
            Me.columnEMP_PASSOUT.MaxLength = 255
            Me.columnEMP_EDU_DESCRP.MaxLength = 255
            Me.columnEMP_EXPERIENCE.MaxLength = 255
            Me.columnEMP_COMP_NAME.MaxLength = 255
            Me.columnEMP_PRE_DESIGNAT.MaxLength = 255
            Me.columnEMP_REFEREDBY.MaxLength = 255
            Me.columnEMB_BRANCH.MaxLength = 255
            Me.columnEMB_MAINDEPT.MaxLength = 255
            Me.columnEMP_DEPORTMENT.MaxLength = 255
            Me.columnEMP_DESIGNAT.MaxLength = 255
            Me.columnEMP_EMPTYPE.MaxLength = 255
            Me.columnEMP_SHIFTTYPE.MaxLength = 255
            Me.columnEMP_ESI_NUMBER.MaxLength = 255
            Me.columnEMP_PF_NUMBER.MaxLength = 255
            Me.columnEMP_IMG_PATH.MaxLength = 50
            Me.columnTEMP1.MaxLength = 255
            Me.columnTEMP2.MaxLength = 255
            Me.columnTEMP3.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEMPLOYEESRow() As EMPLOYEESRow
            Return CType(Me.NewRow,EMPLOYEESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EMPLOYEESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EMPLOYEESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EMPLOYEESRowChangedEvent) Is Nothing) Then
                RaiseEvent EMPLOYEESRowChanged(Me, New EMPLOYEESRowChangeEvent(CType(e.Row,EMPLOYEESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EMPLOYEESRowChangingEvent) Is Nothing) Then
                RaiseEvent EMPLOYEESRowChanging(Me, New EMPLOYEESRowChangeEvent(CType(e.Row,EMPLOYEESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EMPLOYEESRowDeletedEvent) Is Nothing) Then
                RaiseEvent EMPLOYEESRowDeleted(Me, New EMPLOYEESRowChangeEvent(CType(e.Row,EMPLOYEESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EMPLOYEESRowDeletingEvent) Is Nothing) Then
                RaiseEvent EMPLOYEESRowDeleting(Me, New EMPLOYEESRowChangeEvent(CType(e.Row,EMPLOYEESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEMPLOYEESRow(ByVal row As EMPLOYEESRow)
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
            attribute2.FixedValue = "EMPLOYEESDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LOGINDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnLGN_NAME As Global.System.Data.DataColumn
        
        Private columnLGN_USERNAME As Global.System.Data.DataColumn
        
        Private columnLGN_PASSWORD As Global.System.Data.DataColumn
        
        Private columnTEMP1 As Global.System.Data.DataColumn
        
        Private columnTEMP2 As Global.System.Data.DataColumn
        
        Private columnTEMP3 As Global.System.Data.DataColumn
        
        Private columnDELETE As Global.System.Data.DataColumn
        
        Private columnMODIFIED_DATE As Global.System.Data.DataColumn
        
        Private columnCREATED_DATE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LOGIN"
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
        Public ReadOnly Property LGN_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLGN_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LGN_USERNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLGN_USERNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LGN_PASSWORDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLGN_PASSWORD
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
        Public ReadOnly Property DELETEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELETE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LOGINRow
            Get
                Return CType(Me.Rows(index),LOGINRow)
            End Get
        End Property
        
        Public Event LOGINRowChanging As LOGINRowChangeEventHandler
        
        Public Event LOGINRowChanged As LOGINRowChangeEventHandler
        
        Public Event LOGINRowDeleting As LOGINRowChangeEventHandler
        
        Public Event LOGINRowDeleted As LOGINRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLOGINRow(ByVal row As LOGINRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLOGINRow(ByVal LGN_NAME As String, ByVal LGN_USERNAME As String, ByVal LGN_PASSWORD As String, ByVal TEMP1 As String, ByVal TEMP2 As String, ByVal TEMP3 As String, ByVal DELETE As Integer, ByVal MODIFIED_DATE As Date, ByVal CREATED_DATE As Date) As LOGINRow
            Dim rowLOGINRow As LOGINRow = CType(Me.NewRow,LOGINRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, LGN_NAME, LGN_USERNAME, LGN_PASSWORD, TEMP1, TEMP2, TEMP3, DELETE, MODIFIED_DATE, CREATED_DATE}
            rowLOGINRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLOGINRow)
            Return rowLOGINRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As LOGINRow
            Return CType(Me.Rows.Find(New Object() {ID}),LOGINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LOGINDataTable = CType(MyBase.Clone,LOGINDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LOGINDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnLGN_NAME = MyBase.Columns("LGN_NAME")
            Me.columnLGN_USERNAME = MyBase.Columns("LGN_USERNAME")
            Me.columnLGN_PASSWORD = MyBase.Columns("LGN_PASSWORD")
            Me.columnTEMP1 = MyBase.Columns("TEMP1")
            Me.columnTEMP2 = MyBase.Columns("TEMP2")
            Me.columnTEMP3 = MyBase.Columns("TEMP3")
            Me.columnDELETE = MyBase.Columns("DELETE")
            Me.columnMODIFIED_DATE = MyBase.Columns("MODIFIED_DATE")
            Me.columnCREATED_DATE = MyBase.Columns("CREATED_DATE")
        End Sub
        
    End Class
    
End Class
