Option Strict Off
Option Explicit On

Partial Public Class EmployeeDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EMPLOYEESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_QUALIFICATION() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_QUALIFICATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_QUALIFICATION' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_QUALIFICATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_INSTITUTE_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_INSTITUTE_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_INSTITUTE_NAME' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_INSTITUTE_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_PASSOUT() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_PASSOUTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_PASSOUT' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_PASSOUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_EDU_DESCRP() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_EDU_DESCRPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_EDU_DESCRP' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_EDU_DESCRPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_EXPERIENCE() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_EXPERIENCEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_EXPERIENCE' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_EXPERIENCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_COMP_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_COMP_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_COMP_NAME' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_COMP_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_PRE_DESIGNAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_PRE_DESIGNATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_PRE_DESIGNAT' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_PRE_DESIGNATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_REFEREDBY() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_REFEREDBYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_REFEREDBY' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_REFEREDBYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_DOJOIN() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_DOJOINColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_DOJOIN' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_DOJOINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMB_BRANCH() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMB_BRANCHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMB_BRANCH' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMB_BRANCHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMB_MAINDEPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMB_MAINDEPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMB_MAINDEPT' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMB_MAINDEPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_DEPORTMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_DEPORTMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_DEPORTMENT' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_DEPORTMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_DESIGNAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_DESIGNATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_DESIGNAT' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_DESIGNATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_EMPTYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_EMPTYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_EMPTYPE' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_EMPTYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_SHIFTTYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_SHIFTTYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_SHIFTTYPE' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_SHIFTTYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_SALARY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_SALARYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_SALARY' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_SALARYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_ESI_NUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_ESI_NUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_ESI_NUMBER' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_ESI_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_PF_NUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_PF_NUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_PF_NUMBER' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_PF_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_IMG_PATH() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_IMG_PATHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_IMG_PATH' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_IMG_PATHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_LEFT() As Short
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_LEFTColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_LEFT' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_LEFTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMP1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.TEMP1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMP1' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.TEMP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMP2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.TEMP2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMP2' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.TEMP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMP3() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.TEMP3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMP3' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.TEMP3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMP_DELETE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.EMP_DELETEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMP_DELETE' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.EMP_DELETEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODIFIED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.MODIFIED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MODIFIED_DATE' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.MODIFIED_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREATED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEMPLOYEES.CREATED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREATED_DATE' in table 'EMPLOYEES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLOYEES.CREATED_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_CODENull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_CODENull()
            Me(Me.tableEMPLOYEES.EMP_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_MACHCODENull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_MACHCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_MACHCODENull()
            Me(Me.tableEMPLOYEES.EMP_MACHCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_FIRST_NAMENull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_FIRST_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_FIRST_NAMENull()
            Me(Me.tableEMPLOYEES.EMP_FIRST_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_MIDLE_NAMENull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_MIDLE_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_MIDLE_NAMENull()
            Me(Me.tableEMPLOYEES.EMP_MIDLE_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_LAST_NAMENull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_LAST_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_LAST_NAMENull()
            Me(Me.tableEMPLOYEES.EMP_LAST_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_SEXNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_SEXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_SEXNull()
            Me(Me.tableEMPLOYEES.EMP_SEXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_DOBNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_DOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_DOBNull()
            Me(Me.tableEMPLOYEES.EMP_DOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_AGENull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_AGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_AGENull()
            Me(Me.tableEMPLOYEES.EMP_AGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_MOTHERTOUNGENull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_MOTHERTOUNGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_MOTHERTOUNGENull()
            Me(Me.tableEMPLOYEES.EMP_MOTHERTOUNGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_LANGUAGEKNOWNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_LANGUAGEKNOWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_LANGUAGEKNOWNull()
            Me(Me.tableEMPLOYEES.EMP_LANGUAGEKNOWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_MARITAL_STATESNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_MARITAL_STATESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_MARITAL_STATESNull()
            Me(Me.tableEMPLOYEES.EMP_MARITAL_STATESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_PRESENT_ADDRNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_PRESENT_ADDRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_PRESENT_ADDRNull()
            Me(Me.tableEMPLOYEES.EMP_PRESENT_ADDRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_PERMNT_ADDRNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_PERMNT_ADDRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_PERMNT_ADDRNull()
            Me(Me.tableEMPLOYEES.EMP_PERMNT_ADDRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_LANDLINENull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_LANDLINEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_LANDLINENull()
            Me(Me.tableEMPLOYEES.EMP_LANDLINEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_CELLNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_CELLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_CELLNull()
            Me(Me.tableEMPLOYEES.EMP_CELLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_EMAILNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_EMAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_EMAILNull()
            Me(Me.tableEMPLOYEES.EMP_EMAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_QUALIFICATIONNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_QUALIFICATIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_QUALIFICATIONNull()
            Me(Me.tableEMPLOYEES.EMP_QUALIFICATIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_INSTITUTE_NAMENull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_INSTITUTE_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_INSTITUTE_NAMENull()
            Me(Me.tableEMPLOYEES.EMP_INSTITUTE_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_PASSOUTNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_PASSOUTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_PASSOUTNull()
            Me(Me.tableEMPLOYEES.EMP_PASSOUTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_EDU_DESCRPNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_EDU_DESCRPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_EDU_DESCRPNull()
            Me(Me.tableEMPLOYEES.EMP_EDU_DESCRPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_EXPERIENCENull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_EXPERIENCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_EXPERIENCENull()
            Me(Me.tableEMPLOYEES.EMP_EXPERIENCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_COMP_NAMENull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_COMP_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_COMP_NAMENull()
            Me(Me.tableEMPLOYEES.EMP_COMP_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_PRE_DESIGNATNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_PRE_DESIGNATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_PRE_DESIGNATNull()
            Me(Me.tableEMPLOYEES.EMP_PRE_DESIGNATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_REFEREDBYNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_REFEREDBYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_REFEREDBYNull()
            Me(Me.tableEMPLOYEES.EMP_REFEREDBYColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
