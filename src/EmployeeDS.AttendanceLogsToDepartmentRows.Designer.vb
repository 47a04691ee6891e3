Option Strict Off
Option Explicit On

Partial Public Class EmployeeDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ATTENDANCELOGSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATN_MACHCODE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableATTENDANCELOGS.ATN_MACHCODEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATN_MACHCODE' in table 'ATTENDANCELOGS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATTENDANCELOGS.ATN_MACHCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATN_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableATTENDANCELOGS.ATN_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATN_DATE' in table 'ATTENDANCELOGS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATTENDANCELOGS.ATN_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATN_INTIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableATTENDANCELOGS.ATN_INTIMEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATN_INTIME' in table 'ATTENDANCELOGS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATTENDANCELOGS.ATN_INTIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATN_OUTTIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableATTENDANCELOGS.ATN_OUTTIMEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATN_OUTTIME' in table 'ATTENDANCELOGS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATTENDANCELOGS.ATN_OUTTIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATN_LATEBY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableATTENDANCELOGS.ATN_LATEBYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATN_LATEBY' in table 'ATTENDANCELOGS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATTENDANCELOGS.ATN_LATEBYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATN_EARLYBY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableATTENDANCELOGS.ATN_EARLYBYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATN_EARLYBY' in table 'ATTENDANCELOGS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATTENDANCELOGS.ATN_EARLYBYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATN_DELETE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableATTENDANCELOGS.ATN_DELETEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATN_DELETE' in table 'ATTENDANCELOGS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATTENDANCELOGS.ATN_DELETEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODIFIED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableATTENDANCELOGS.MODIFIED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MODIFIED_DATE' in table 'ATTENDANCELOGS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATTENDANCELOGS.MODIFIED_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREATED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableATTENDANCELOGS.CREATED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREATED_DATE' in table 'ATTENDANCELOGS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableATTENDANCELOGS.CREATED_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATN_BRANCHNull() As Boolean
            Return Me.IsNull(Me.tableATTENDANCELOGS.ATN_BRANCHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATN_BRANCHNull()
            Me(Me.tableATTENDANCELOGS.ATN_BRANCHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATN_MACHCODENull() As Boolean
            Return Me.IsNull(Me.tableATTENDANCELOGS.ATN_MACHCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATN_MACHCODENull()
            Me(Me.tableATTENDANCELOGS.ATN_MACHCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATN_DATENull() As Boolean
            Return Me.IsNull(Me.tableATTENDANCELOGS.ATN_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATN_DATENull()
            Me(Me.tableATTENDANCELOGS.ATN_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATN_INTIMENull() As Boolean
            Return Me.IsNull(Me.tableATTENDANCELOGS.ATN_INTIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATN_INTIMENull()
            Me(Me.tableATTENDANCELOGS.ATN_INTIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATN_OUTTIMENull() As Boolean
            Return Me.IsNull(Me.tableATTENDANCELOGS.ATN_OUTTIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATN_OUTTIMENull()
            Me(Me.tableATTENDANCELOGS.ATN_OUTTIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATN_LATEBYNull() As Boolean
            Return Me.IsNull(Me.tableATTENDANCELOGS.ATN_LATEBYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATN_LATEBYNull()
            Me(Me.tableATTENDANCELOGS.ATN_LATEBYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATN_EARLYBYNull() As Boolean
            Return Me.IsNull(Me.tableATTENDANCELOGS.ATN_EARLYBYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATN_EARLYBYNull()
            Me(Me.tableATTENDANCELOGS.ATN_EARLYBYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATN_DELETENull() As Boolean
            Return Me.IsNull(Me.tableATTENDANCELOGS.ATN_DELETEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATN_DELETENull()
            Me(Me.tableATTENDANCELOGS.ATN_DELETEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMODIFIED_DATENull() As Boolean
            Return Me.IsNull(Me.tableATTENDANCELOGS.MODIFIED_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMODIFIED_DATENull()
            Me(Me.tableATTENDANCELOGS.MODIFIED_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCREATED_DATENull() As Boolean
            Return Me.IsNull(Me.tableATTENDANCELOGS.CREATED_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCREATED_DATENull()
            Me(Me.tableATTENDANCELOGS.CREATED_DATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BRANCHRow
        Inherits Global.System.Data.DataRow
        
        Private tableBRANCH As BRANCHDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBRANCH = CType(Me.Table,BRANCHDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableBRANCH.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableBRANCH.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRN_BRANCHCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBRANCH.BRN_BRANCHCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRN_BRANCHCODE' in table 'BRANCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBRANCH.BRN_BRANCHCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRN_BRANCHNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableBRANCH.BRN_BRANCHNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRN_BRANCHNAME' in table 'BRANCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBRANCH.BRN_BRANCHNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRN_NOTES() As String
            Get
                Try 
                    Return CType(Me(Me.tableBRANCH.BRN_NOTESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRN_NOTES' in table 'BRANCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBRANCH.BRN_NOTESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMP1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBRANCH.TEMP1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMP1' in table 'BRANCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBRANCH.TEMP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMP2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBRANCH.TEMP2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMP2' in table 'BRANCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBRANCH.TEMP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMP3() As String
            Get
                Try 
                    Return CType(Me(Me.tableBRANCH.TEMP3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMP3' in table 'BRANCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBRANCH.TEMP3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRN_DELETE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBRANCH.BRN_DELETEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRN_DELETE' in table 'BRANCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBRANCH.BRN_DELETEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODIFIED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBRANCH.MODIFIED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MODIFIED_DATE' in table 'BRANCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBRANCH.MODIFIED_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREATED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBRANCH.CREATED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREATED_DATE' in table 'BRANCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBRANCH.CREATED_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRN_BRANCHCODENull() As Boolean
            Return Me.IsNull(Me.tableBRANCH.BRN_BRANCHCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRN_BRANCHCODENull()
            Me(Me.tableBRANCH.BRN_BRANCHCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRN_BRANCHNAMENull() As Boolean
            Return Me.IsNull(Me.tableBRANCH.BRN_BRANCHNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRN_BRANCHNAMENull()
            Me(Me.tableBRANCH.BRN_BRANCHNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRN_NOTESNull() As Boolean
            Return Me.IsNull(Me.tableBRANCH.BRN_NOTESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRN_NOTESNull()
            Me(Me.tableBRANCH.BRN_NOTESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEMP1Null() As Boolean
            Return Me.IsNull(Me.tableBRANCH.TEMP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEMP1Null()
            Me(Me.tableBRANCH.TEMP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEMP2Null() As Boolean
            Return Me.IsNull(Me.tableBRANCH.TEMP2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEMP2Null()
            Me(Me.tableBRANCH.TEMP2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEMP3Null() As Boolean
            Return Me.IsNull(Me.tableBRANCH.TEMP3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEMP3Null()
            Me(Me.tableBRANCH.TEMP3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRN_DELETENull() As Boolean
            Return Me.IsNull(Me.tableBRANCH.BRN_DELETEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRN_DELETENull()
            Me(Me.tableBRANCH.BRN_DELETEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMODIFIED_DATENull() As Boolean
            Return Me.IsNull(Me.tableBRANCH.MODIFIED_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMODIFIED_DATENull()
            Me(Me.tableBRANCH.MODIFIED_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCREATED_DATENull() As Boolean
            Return Me.IsNull(Me.tableBRANCH.CREATED_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCREATED_DATENull()
            Me(Me.tableBRANCH.CREATED_DATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DEPARTMENTRow
        Inherits Global.System.Data.DataRow
        
        Private tableDEPARTMENT As DEPARTMENTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDEPARTMENT = CType(Me.Table,DEPARTMENTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableDEPARTMENT.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableDEPARTMENT.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DPT_PARANTDEPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDEPARTMENT.DPT_PARANTDEPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DPT_PARANTDEPT' in table 'DEPARTMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDEPARTMENT.DPT_PARANTDEPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DPT_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDEPARTMENT.DPT_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DPT_CODE' in table 'DEPARTMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDEPARTMENT.DPT_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DPT_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableDEPARTMENT.DPT_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DPT_NAME' in table 'DEPARTMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDEPARTMENT.DPT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DPT_DESCRPTION() As String
            Get
                Try 
                    Return CType(Me(Me.tableDEPARTMENT.DPT_DESCRPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DPT_DESCRPTION' in table 'DEPARTMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDEPARTMENT.DPT_DESCRPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMP1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDEPARTMENT.TEMP1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMP1' in table 'DEPARTMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDEPARTMENT.TEMP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMP2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDEPARTMENT.TEMP2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMP2' in table 'DEPARTMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDEPARTMENT.TEMP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMP3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDEPARTMENT.TEMP3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMP3' in table 'DEPARTMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDEPARTMENT.TEMP3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DPT_DELETE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDEPARTMENT.DPT_DELETEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DPT_DELETE' in table 'DEPARTMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDEPARTMENT.DPT_DELETEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODIFIED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDEPARTMENT.MODIFIED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MODIFIED_DATE' in table 'DEPARTMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDEPARTMENT.MODIFIED_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREATED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDEPARTMENT.CREATED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREATED_DATE' in table 'DEPARTMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDEPARTMENT.CREATED_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDPT_PARANTDEPTNull() As Boolean
            Return Me.IsNull(Me.tableDEPARTMENT.DPT_PARANTDEPTColumn)
        End Function
        
    End Class
    
End Class
