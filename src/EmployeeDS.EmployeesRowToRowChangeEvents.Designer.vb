Option Strict Off
Option Explicit On

Partial Public Class EmployeeDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EMPLOYEESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_DOJOINNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_DOJOINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_DOJOINNull()
            Me(Me.tableEMPLOYEES.EMP_DOJOINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMB_BRANCHNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMB_BRANCHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMB_BRANCHNull()
            Me(Me.tableEMPLOYEES.EMB_BRANCHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMB_MAINDEPTNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMB_MAINDEPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMB_MAINDEPTNull()
            Me(Me.tableEMPLOYEES.EMB_MAINDEPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_DEPORTMENTNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_DEPORTMENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_DEPORTMENTNull()
            Me(Me.tableEMPLOYEES.EMP_DEPORTMENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_DESIGNATNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_DESIGNATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_DESIGNATNull()
            Me(Me.tableEMPLOYEES.EMP_DESIGNATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_EMPTYPENull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_EMPTYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_EMPTYPENull()
            Me(Me.tableEMPLOYEES.EMP_EMPTYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_SHIFTTYPENull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_SHIFTTYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_SHIFTTYPENull()
            Me(Me.tableEMPLOYEES.EMP_SHIFTTYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_SALARYNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_SALARYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_SALARYNull()
            Me(Me.tableEMPLOYEES.EMP_SALARYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_ESI_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_ESI_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_ESI_NUMBERNull()
            Me(Me.tableEMPLOYEES.EMP_ESI_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_PF_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_PF_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_PF_NUMBERNull()
            Me(Me.tableEMPLOYEES.EMP_PF_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_IMG_PATHNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_IMG_PATHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_IMG_PATHNull()
            Me(Me.tableEMPLOYEES.EMP_IMG_PATHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_LEFTNull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_LEFTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_LEFTNull()
            Me(Me.tableEMPLOYEES.EMP_LEFTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEMP1Null() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.TEMP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEMP1Null()
            Me(Me.tableEMPLOYEES.TEMP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEMP2Null() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.TEMP2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEMP2Null()
            Me(Me.tableEMPLOYEES.TEMP2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEMP3Null() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.TEMP3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEMP3Null()
            Me(Me.tableEMPLOYEES.TEMP3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMP_DELETENull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.EMP_DELETEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMP_DELETENull()
            Me(Me.tableEMPLOYEES.EMP_DELETEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMODIFIED_DATENull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.MODIFIED_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMODIFIED_DATENull()
            Me(Me.tableEMPLOYEES.MODIFIED_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCREATED_DATENull() As Boolean
            Return Me.IsNull(Me.tableEMPLOYEES.CREATED_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCREATED_DATENull()
            Me(Me.tableEMPLOYEES.CREATED_DATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LOGINRow
        Inherits Global.System.Data.DataRow
        
        Private tableLOGIN As LOGINDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLOGIN = CType(Me.Table,LOGINDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableLOGIN.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableLOGIN.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LGN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOGIN.LGN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LGN_NAME' in table 'LOGIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOGIN.LGN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LGN_USERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOGIN.LGN_USERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LGN_USERNAME' in table 'LOGIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOGIN.LGN_USERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LGN_PASSWORD() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOGIN.LGN_PASSWORDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LGN_PASSWORD' in table 'LOGIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOGIN.LGN_PASSWORDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMP1() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOGIN.TEMP1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMP1' in table 'LOGIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOGIN.TEMP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMP2() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOGIN.TEMP2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMP2' in table 'LOGIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOGIN.TEMP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMP3() As String
            Get
                Try 
                    Return CType(Me(Me.tableLOGIN.TEMP3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMP3' in table 'LOGIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOGIN.TEMP3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DELETE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLOGIN.DELETEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELETE' in table 'LOGIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOGIN.DELETEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODIFIED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLOGIN.MODIFIED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MODIFIED_DATE' in table 'LOGIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOGIN.MODIFIED_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREATED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLOGIN.CREATED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREATED_DATE' in table 'LOGIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLOGIN.CREATED_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLGN_NAMENull() As Boolean
            Return Me.IsNull(Me.tableLOGIN.LGN_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLGN_NAMENull()
            Me(Me.tableLOGIN.LGN_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLGN_USERNAMENull() As Boolean
            Return Me.IsNull(Me.tableLOGIN.LGN_USERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLGN_USERNAMENull()
            Me(Me.tableLOGIN.LGN_USERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLGN_PASSWORDNull() As Boolean
            Return Me.IsNull(Me.tableLOGIN.LGN_PASSWORDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLGN_PASSWORDNull()
            Me(Me.tableLOGIN.LGN_PASSWORDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEMP1Null() As Boolean
            Return Me.IsNull(Me.tableLOGIN.TEMP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEMP1Null()
            Me(Me.tableLOGIN.TEMP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEMP2Null() As Boolean
            Return Me.IsNull(Me.tableLOGIN.TEMP2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEMP2Null()
            Me(Me.tableLOGIN.TEMP2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEMP3Null() As Boolean
            Return Me.IsNull(Me.tableLOGIN.TEMP3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEMP3Null()
            Me(Me.tableLOGIN.TEMP3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDELETENull() As Boolean
            Return Me.IsNull(Me.tableLOGIN.DELETEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDELETENull()
            Me(Me.tableLOGIN.DELETEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMODIFIED_DATENull() As Boolean
            Return Me.IsNull(Me.tableLOGIN.MODIFIED_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMODIFIED_DATENull()
            Me(Me.tableLOGIN.MODIFIED_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCREATED_DATENull() As Boolean
            Return Me.IsNull(Me.tableLOGIN.CREATED_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCREATED_DATENull()
            Me(Me.tableLOGIN.CREATED_DATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SHIFTTIMERow
        Inherits Global.System.Data.DataRow
        
        Private tableSHIFTTIME As SHIFTTIMEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSHIFTTIME = CType(Me.Table,SHIFTTIMEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableSHIFTTIME.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableSHIFTTIME.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SFT_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHIFTTIME.SFT_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SFT_NAME' in table 'SHIFTTIME' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIFTTIME.SFT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SFT_STARTTIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSHIFTTIME.SFT_STARTTIMEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SFT_STARTTIME' in table 'SHIFTTIME' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIFTTIME.SFT_STARTTIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SFT_ENDTIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSHIFTTIME.SFT_ENDTIMEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SFT_ENDTIME' in table 'SHIFTTIME' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIFTTIME.SFT_ENDTIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SFT_DESCRIPTION() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHIFTTIME.SFT_DESCRIPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SFT_DESCRIPTION' in table 'SHIFTTIME' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIFTTIME.SFT_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMP1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHIFTTIME.TEMP1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMP1' in table 'SHIFTTIME' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIFTTIME.TEMP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMP2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHIFTTIME.TEMP2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMP2' in table 'SHIFTTIME' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIFTTIME.TEMP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMP3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHIFTTIME.TEMP3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEMP3' in table 'SHIFTTIME' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIFTTIME.TEMP3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SFT_DELETE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSHIFTTIME.SFT_DELETEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SFT_DELETE' in table 'SHIFTTIME' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIFTTIME.SFT_DELETEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODIFIED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSHIFTTIME.MODIFIED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MODIFIED_DATE' in table 'SHIFTTIME' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIFTTIME.MODIFIED_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREATED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSHIFTTIME.CREATED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREATED_DATE' in table 'SHIFTTIME' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHIFTTIME.CREATED_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSFT_NAMENull() As Boolean
            Return Me.IsNull(Me.tableSHIFTTIME.SFT_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSFT_NAMENull()
            Me(Me.tableSHIFTTIME.SFT_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSFT_STARTTIMENull() As Boolean
            Return Me.IsNull(Me.tableSHIFTTIME.SFT_STARTTIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSFT_STARTTIMENull()
            Me(Me.tableSHIFTTIME.SFT_STARTTIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSFT_ENDTIMENull() As Boolean
            Return Me.IsNull(Me.tableSHIFTTIME.SFT_ENDTIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSFT_ENDTIMENull()
            Me(Me.tableSHIFTTIME.SFT_ENDTIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSFT_DESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tableSHIFTTIME.SFT_DESCRIPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSFT_DESCRIPTIONNull()
            Me(Me.tableSHIFTTIME.SFT_DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEMP1Null() As Boolean
            Return Me.IsNull(Me.tableSHIFTTIME.TEMP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEMP1Null()
            Me(Me.tableSHIFTTIME.TEMP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEMP2Null() As Boolean
            Return Me.IsNull(Me.tableSHIFTTIME.TEMP2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEMP2Null()
            Me(Me.tableSHIFTTIME.TEMP2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEMP3Null() As Boolean
            Return Me.IsNull(Me.tableSHIFTTIME.TEMP3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEMP3Null()
            Me(Me.tableSHIFTTIME.TEMP3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSFT_DELETENull() As Boolean
            Return Me.IsNull(Me.tableSHIFTTIME.SFT_DELETEColumn)
        End Function
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ATTENDANCELOGSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ATTENDANCELOGSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ATTENDANCELOGSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ATTENDANCELOGSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BRANCHRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BRANCHRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As BRANCHRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As BRANCHRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DEPARTMENTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DEPARTMENTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DEPARTMENTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DEPARTMENTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DESIGNATIONRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DESIGNATIONRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DESIGNATIONRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DESIGNATIONRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EMPLOYEESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EMPLOYEESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EMPLOYEESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EMPLOYEESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LOGINRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LOGINRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LOGINRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LOGINRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SHIFTTIMERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SHIFTTIMERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SHIFTTIMERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SHIFTTIMERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
