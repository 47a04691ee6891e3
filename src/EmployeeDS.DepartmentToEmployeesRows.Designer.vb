Option Strict Off
Option Explicit On

Partial Public Class EmployeeDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DEPARTMENTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDPT_PARANTDEPTNull()
            Me(Me.tableDEPARTMENT.DPT_PARANTDEPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDPT_CODENull() As Boolean
            Return Me.IsNull(Me.tableDEPARTMENT.DPT_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDPT_CODENull()
            Me(Me.tableDEPARTMENT.DPT_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDPT_NAMENull() As Boolean
            Return Me.IsNull(Me.tableDEPARTMENT.DPT_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDPT_NAMENull()
            Me(Me.tableDEPARTMENT.DPT_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDPT_DESCRPTIONNull() As Boolean
            Return Me.IsNull(Me.tableDEPARTMENT.DPT_DESCRPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDPT_DESCRPTIONNull()
            Me(Me.tableDEPARTMENT.DPT_DESCRPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEMP1Null() As Boolean
            Return Me.IsNull(Me.tableDEPARTMENT.TEMP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEMP1Null()
            Me(Me.tableDEPARTMENT.TEMP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEMP2Null() As Boolean
            Return Me.IsNull(Me.tableDEPARTMENT.TEMP2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEMP2Null()
            Me(Me.tableDEPARTMENT.TEMP2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEMP3Null() As Boolean
            Return Me.IsNull(Me.tableDEPARTMENT.TEMP3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEMP3Null()
            Me(Me.tableDEPARTMENT.TEMP3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDPT_DELETENull() As Boolean
            Return Me.IsNull(Me.tableDEPARTMENT.DPT_DELETEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDPT_DELETENull()
            Me(Me.tableDEPARTMENT.DPT_DELETEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMODIFIED_DATENull() As Boolean
            Return Me.IsNull(Me.tableDEPARTMENT.MODIFIED_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMODIFIED_DATENull()
            Me(Me.tableDEPARTMENT.MODIFIED_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCREATED_DATENull() As Boolean
            Return Me.IsNull(Me.tableDEPARTMENT.CREATED_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCREATED_DATENull()
            Me(Me.tableDEPARTMENT.CREATED_DATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DESIGNATIONRow
        Inherits Global.System.Data.DataRow
        
        Private tableDESIGNATION As DESIGNATIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDESIGNATION = CType(Me.Table,DESIGNATIONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableDESIGNATION.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableDESIGNATION.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSG_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESIGNATION.DSG_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSG_CODE' in table 'DESIGNATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESIGNATION.DSG_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSG_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESIGNATION.DSG_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSG_NAME' in table 'DESIGNATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESIGNATION.DSG_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSG_MAINDEPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESIGNATION.DSG_MAINDEPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSG_MAINDEPT' in table 'DESIGNATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESIGNATION.DSG_MAINDEPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSG_DEPARTMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESIGNATION.DSG_DEPARTMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSG_DEPARTMENT' in table 'DESIGNATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESIGNATION.DSG_DEPARTMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSG_DESIGDESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESIGNATION.DSG_DESIGDESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSG_DESIGDESC' in table 'DESIGNATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESIGNATION.DSG_DESIGDESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMP1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESIGNATION.TEMP1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMP1' in table 'DESIGNATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESIGNATION.TEMP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMP2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESIGNATION.TEMP2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMP2' in table 'DESIGNATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESIGNATION.TEMP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMP3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDESIGNATION.TEMP3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMP3' in table 'DESIGNATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESIGNATION.TEMP3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSG_DELETE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDESIGNATION.DSG_DELETEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DSG_DELETE' in table 'DESIGNATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESIGNATION.DSG_DELETEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODIFIED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDESIGNATION.MODIFIED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MODIFIED_DATE' in table 'DESIGNATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESIGNATION.MODIFIED_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREATED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDESIGNATION.CREATED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREATED_DATE' in table 'DESIGNATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDESIGNATION.CREATED_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSG_CODENull() As Boolean
            Return Me.IsNull(Me.tableDESIGNATION.DSG_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSG_CODENull()
            Me(Me.tableDESIGNATION.DSG_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSG_NAMENull() As Boolean
            Return Me.IsNull(Me.tableDESIGNATION.DSG_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSG_NAMENull()
            Me(Me.tableDESIGNATION.DSG_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSG_MAINDEPTNull() As Boolean
            Return Me.IsNull(Me.tableDESIGNATION.DSG_MAINDEPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSG_MAINDEPTNull()
            Me(Me.tableDESIGNATION.DSG_MAINDEPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSG_DEPARTMENTNull() As Boolean
            Return Me.IsNull(Me.tableDESIGNATION.DSG_DEPARTMENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSG_DEPARTMENTNull()
            Me(Me.tableDESIGNATION.DSG_DEPARTMENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSG_DESIGDESCNull() As Boolean
            Return Me.IsNull(Me.tableDESIGNATION.DSG_DESIGDESCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSG_DESIGDESCNull()
            Me(Me.tableDESIGNATION.DSG_DESIGDESCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEMP1Null() As Boolean
            Return Me.IsNull(Me.tableDESIGNATION.TEMP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEMP1Null()
            Me(Me.tableDESIGNATION.TEMP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEMP2Null() As Boolean
            Return Me.IsNull(Me.tableDESIGNATION.TEMP2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEMP2Null()
            Me(Me.tableDESIGNATION.TEMP2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEMP3Null() As Boolean
            Return Me.IsNull(Me.tableDESIGNATION.TEMP3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEMP3Null()
            Me(Me.tableDESIGNATION.TEMP3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSG_DELETENull() As Boolean
            Return Me.IsNull(Me.tableDESIGNATION.DSG_DELETEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSG_DELETENull()
            Me(Me.tableDESIGNATION.DSG_DELETEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMODIFIED_DATENull() As Boolean
            Return Me.IsNull(Me.tableDESIGNATION.MODIFIED_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMODIFIED_DATENull()
            Me(Me.tableDESIGNATION.MODIFIED_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCREATED_DATENull() As Boolean
            Return Me.IsNull(Me.tableDESIGNATION.CREATED_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCREATED_DATENull()
            Me(Me.tableDESIGNATION.CREATED_DATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EMPLOYEESRow
        Inherits Global.System.Data.DataRow
        
        Private tableEMPLOYEES As EMPLOYEESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEMPLOYEES = CType(Me.Table,EMPLOYEESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableEMPLOYEES.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableEMPLOYEES.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_CODE' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_MACHCODE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_MACHCODEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_MACHCODE' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_MACHCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_FIRST_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_FIRST_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_FIRST_NAME' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_FIRST_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_MIDLE_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_MIDLE_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_MIDLE_NAME' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_MIDLE_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_LAST_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_LAST_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_LAST_NAME' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_LAST_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_SEX() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_SEXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_SEX' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_SEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_DOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_DOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_DOB' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_DOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_AGE() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_AGEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_AGE' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_AGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_MOTHERTOUNGE() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_MOTHERTOUNGEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_MOTHERTOUNGE' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_MOTHERTOUNGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_LANGUAGEKNOW() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_LANGUAGEKNOWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_LANGUAGEKNOW' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_LANGUAGEKNOWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_MARITAL_STATES() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_MARITAL_STATESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_MARITAL_STATES' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_MARITAL_STATESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_PRESENT_ADDR() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_PRESENT_ADDRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_PRESENT_ADDR' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_PRESENT_ADDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_PERMNT_ADDR() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_PERMNT_ADDRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_PERMNT_ADDR' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_PERMNT_ADDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_LANDLINE() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_LANDLINEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_LANDLINE' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_LANDLINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_CELL() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_CELLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_CELL' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_CELLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_EMAIL' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_EMAILColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
