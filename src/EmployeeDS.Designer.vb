Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("EmployeeDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class EmployeeDS
    Inherits Global.System.Data.DataSet
    
    Private tableATTENDANCELOGS As ATTENDANCELOGSDataTable
    
    Private tableBRANCH As BRANCHDataTable
    
    Private tableDEPARTMENT As DEPARTMENTDataTable
    
    Private tableDESIGNATION As DESIGNATIONDataTable
    
    Private tableEMPLOYEES As EMPLOYEESDataTable
    
    Private tableLOGIN As LOGINDataTable
    
    Private tableSHIFTTIME As SHIFTTIMEDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("ATTENDANCELOGS")) Is Nothing) Then
                MyBase.Tables.Add(New ATTENDANCELOGSDataTable(ds.Tables("ATTENDANCELOGS")))
            End If
            If (Not (ds.Tables("BRANCH")) Is Nothing) Then
                MyBase.Tables.Add(New BRANCHDataTable(ds.Tables("BRANCH")))
            End If
            If (Not (ds.Tables("DEPARTMENT")) Is Nothing) Then
                MyBase.Tables.Add(New DEPARTMENTDataTable(ds.Tables("DEPARTMENT")))
            End If
            If (Not (ds.Tables("DESIGNATION")) Is Nothing) Then
                MyBase.Tables.Add(New DESIGNATIONDataTable(ds.Tables("DESIGNATION")))
            End If
            If (Not (ds.Tables("EMPLOYEES")) Is Nothing) Then
                MyBase.Tables.Add(New EMPLOYEESDataTable(ds.Tables("EMPLOYEES")))
            End If
            If (Not (ds.Tables("LOGIN")) Is Nothing) Then
                MyBase.Tables.Add(New LOGINDataTable(ds.Tables("LOGIN")))
            End If
            If (Not (ds.Tables("SHIFTTIME")) Is Nothing) Then
                MyBase.Tables.Add(New SHIFTTIMEDataTable(ds.Tables("SHIFTTIME")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ATTENDANCELOGS() As ATTENDANCELOGSDataTable
        Get 
            Return Me.tableATTENDANCELOGS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BRANCH() As BRANCHDataTable
        Get 
            Return Me.tableBRANCH
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DEPARTMENT() As DEPARTMENTDataTable
        Get 
            Return Me.tableDEPARTMENT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DESIGNATION() As DESIGNATIONDataTable
        Get 
            Return Me.tableDESIGNATION
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EMPLOYEES() As EMPLOYEESDataTable
        Get 
            Return Me.tableEMPLOYEES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LOGIN() As LOGINDataTable
        Get 
            Return Me.tableLOGIN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SHIFTTIME() As SHIFTTIMEDataTable
        Get 
            Return Me.tableSHIFTTIME
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get 
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get 
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get 
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As EmployeeDS = CType(MyBase.Clone,EmployeeDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("ATTENDANCELOGS")) Is Nothing) Then
                MyBase.Tables.Add(New ATTENDANCELOGSDataTable(ds.Tables("ATTENDANCELOGS")))
            End If
            If (Not (ds.Tables("BRANCH")) Is Nothing) Then
                MyBase.Tables.Add(New BRANCHDataTable(ds.Tables("BRANCH")))
            End If
            If (Not (ds.Tables("DEPARTMENT")) Is Nothing) Then
                MyBase.Tables.Add(New DEPARTMENTDataTable(ds.Tables("DEPARTMENT")))
            End If
            If (Not (ds.Tables("DESIGNATION")) Is Nothing) Then
                MyBase.Tables.Add(New DESIGNATIONDataTable(ds.Tables("DESIGNATION")))
            End If
            If (Not (ds.Tables("EMPLOYEES")) Is Nothing) Then
                MyBase.Tables.Add(New EMPLOYEESDataTable(ds.Tables("EMPLOYEES")))
            End If
            If (Not (ds.Tables("LOGIN")) Is Nothing) Then
                MyBase.Tables.Add(New LOGINDataTable(ds.Tables("LOGIN")))
            End If
            If (Not (ds.Tables("SHIFTTIME")) Is Nothing) Then
                MyBase.Tables.Add(New SHIFTTIMEDataTable(ds.Tables("SHIFTTIME")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableATTENDANCELOGS = CType(MyBase.Tables("ATTENDANCELOGS"),ATTENDANCELOGSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableATTENDANCELOGS) Is Nothing) Then
                Me.tableATTENDANCELOGS.InitVars
            End If
        End If
        Me.tableBRANCH = CType(MyBase.Tables("BRANCH"),BRANCHDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBRANCH) Is Nothing) Then
                Me.tableBRANCH.InitVars
            End If
        End If
        Me.tableDEPARTMENT = CType(MyBase.Tables("DEPARTMENT"),DEPARTMENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDEPARTMENT) Is Nothing) Then
                Me.tableDEPARTMENT.InitVars
            End If
        End If
        Me.tableDESIGNATION = CType(MyBase.Tables("DESIGNATION"),DESIGNATIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDESIGNATION) Is Nothing) Then
                Me.tableDESIGNATION.InitVars
            End If
        End If
        Me.tableEMPLOYEES = CType(MyBase.Tables("EMPLOYEES"),EMPLOYEESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEMPLOYEES) Is Nothing) Then
                Me.tableEMPLOYEES.InitVars
            End If
        End If
        Me.tableLOGIN = CType(MyBase.Tables("LOGIN"),LOGINDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLOGIN) Is Nothing) Then
                Me.tableLOGIN.InitVars
            End If
        End If
        Me.tableSHIFTTIME = CType(MyBase.Tables("SHIFTTIME"),SHIFTTIMEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSHIFTTIME) Is Nothing) Then
                Me.tableSHIFTTIME.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "EmployeeDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/EmployeeDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableATTENDANCELOGS = New ATTENDANCELOGSDataTable()
        MyBase.Tables.Add(Me.tableATTENDANCELOGS)
        Me.tableBRANCH = New BRANCHDataTable()
        MyBase.Tables.Add(Me.tableBRANCH)
        Me.tableDEPARTMENT = New DEPARTMENTDataTable()
        MyBase.Tables.Add(Me.tableDEPARTMENT)
        Me.tableDESIGNATION = New DESIGNATIONDataTable()
        MyBase.Tables.Add(Me.tableDESIGNATION)
        Me.tableEMPLOYEES = New EMPLOYEESDataTable()
        MyBase.Tables.Add(Me.tableEMPLOYEES)
        Me.tableLOGIN = New LOGINDataTable()
        MyBase.Tables.Add(Me.tableLOGIN)
        Me.tableSHIFTTIME = New SHIFTTIMEDataTable()
        MyBase.Tables.Add(Me.tableSHIFTTIME)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeATTENDANCELOGS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBRANCH() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDEPARTMENT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDESIGNATION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEMPLOYEES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLOGIN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSHIFTTIME() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As EmployeeDS = New EmployeeDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    Public Delegate Sub ATTENDANCELOGSRowChangeEventHandler(ByVal sender As Object, ByVal e As ATTENDANCELOGSRowChangeEvent)
    
    Public Delegate Sub BRANCHRowChangeEventHandler(ByVal sender As Object, ByVal e As BRANCHRowChangeEvent)
    
    Public Delegate Sub DEPARTMENTRowChangeEventHandler(ByVal sender As Object, ByVal e As DEPARTMENTRowChangeEvent)
    
    Public Delegate Sub DESIGNATIONRowChangeEventHandler(ByVal sender As Object, ByVal e As DESIGNATIONRowChangeEvent)
    
    Public Delegate Sub EMPLOYEESRowChangeEventHandler(ByVal sender As Object, ByVal e As EMPLOYEESRowChangeEvent)
    
    Public Delegate Sub LOGINRowChangeEventHandler(ByVal sender As Object, ByVal e As LOGINRowChangeEvent)
    
    Public Delegate Sub SHIFTTIMERowChangeEventHandler(ByVal sender As Object, ByVal e As SHIFTTIMERowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ATTENDANCELOGSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnATN_BRANCH As Global.System.Data.DataColumn
        
        Private columnATN_MACHCODE As Global.System.Data.DataColumn
        
        Private columnATN_DATE As Global.System.Data.DataColumn
        
        Private columnATN_INTIME As Global.System.Data.DataColumn
        
        Private columnATN_OUTTIME As Global.System.Data.DataColumn
        
        Private columnATN_LATEBY As Global.System.Data.DataColumn
        
        Private columnATN_EARLYBY As Global.System.Data.DataColumn
        
        Private columnATN_DELETE As Global.System.Data.DataColumn
        
        Private columnMODIFIED_DATE As Global.System.Data.DataColumn
        
        Private columnCREATED_DATE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ATTENDANCELOGS"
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
        Public ReadOnly Property ATN_BRANCHColumn() As Global.System.Data.DataColumn
            Get 
                Return Me.columnATN_BRANCH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATN_MACHCODEColumn() As Global.System.Data.DataColumn
            Get 
                Return Me.columnATN_MACHCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATN_DATEColumn() As Global.System.Data.DataColumn
            Get 
                Return Me.columnATN_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATN_INTIMEColumn() As Global.System.Data.DataColumn
            Get 
                Return Me.columnATN_INTIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATN_OUTTIMEColumn() As Global.System.Data.DataColumn
            Get 
                Return Me.columnATN_OUTTIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATN_LATEBYColumn() As Global.System.Data.DataColumn
            Get 
                Return Me.columnATN_LATEBY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATN_EARLYBYColumn() As Global.System.Data.DataColumn
            Get 
                Return Me.columnATN_EARLYBY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATN_DELETEColumn() As Global.System.Data.DataColumn
            Get 
                Return Me.columnATN_DELETE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ATTENDANCELOGSRow
            Get 
                Return CType(Me.Rows(index),ATTENDANCELOGSRow)
            End Get
        End Property
        
        Public Event ATTENDANCELOGSRowChanging As ATTENDANCELOGSRowChangeEventHandler
        
        Public Event ATTENDANCELOGSRowChanged As ATTENDANCELOGSRowChangeEventHandler
        
        Public Event ATTENDANCELOGSRowDeleting As ATTENDANCELOGSRowChangeEventHandler
        
        Public Event ATTENDANCELOGSRowDeleted As ATTENDANCELOGSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddATTENDANCELOGSRow(ByVal row As ATTENDANCELOGSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddATTENDANCELOGSRow(ByVal ATN_BRANCH As String, ByVal ATN_MACHCODE As Integer, ByVal ATN_DATE As Date, ByVal ATN_INTIME As Date, ByVal ATN_OUTTIME As Date, ByVal ATN_LATEBY As Integer, ByVal ATN_EARLYBY As Integer, ByVal ATN_DELETE As Short, ByVal MODIFIED_DATE As Date, ByVal CREATED_DATE As Date) As ATTENDANCELOGSRow
            Dim rowATTENDANCELOGSRow As ATTENDANCELOGSRow = CType(Me.NewRow,ATTENDANCELOGSRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ATN_BRANCH, ATN_MACHCODE, ATN_DATE, ATN_INTIME, ATN_OUTTIME, ATN_LATEBY, ATN_EARLYBY, ATN_DELETE, MODIFIED_DATE, CREATED_DATE}
            rowATTENDANCELOGSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowATTENDANCELOGSRow)
            Return rowATTENDANCELOGSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As ATTENDANCELOGSRow
            Return CType(Me.Rows.Find(New Object() {ID}),ATTENDANCELOGSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ATTENDANCELOGSDataTable = CType(MyBase.Clone,ATTENDANCELOGSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ATTENDANCELOGSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnATN_BRANCH = MyBase.Columns("ATN_BRANCH")
            Me.columnATN_MACHCODE = MyBase.Columns("ATN_MACHCODE")
            Me.columnATN_DATE = MyBase.Columns("ATN_DATE")
            Me.columnATN_INTIME = MyBase.Columns("ATN_INTIME")
            Me.columnATN_OUTTIME = MyBase.Columns("ATN_OUTTIME")
            Me.columnATN_LATEBY = MyBase.Columns("ATN_LATEBY")
            Me.columnATN_EARLYBY = MyBase.Columns("ATN_EARLYBY")
            Me.columnATN_DELETE = MyBase.Columns("ATN_DELETE")
            Me.columnMODIFIED_DATE = MyBase.Columns("MODIFIED_DATE")
            Me.columnCREATED_DATE = MyBase.Columns("CREATED_DATE")
        End Sub
        
    End Class
    
End Class
