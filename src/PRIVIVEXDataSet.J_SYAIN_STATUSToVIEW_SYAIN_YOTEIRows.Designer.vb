Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_STATUS_MSTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIEW_SNull()
            Me(Me.tableJ_STATUS_MST.VIEW_SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIME_STARTNull() As Boolean
            Return Me.IsNull(Me.tableJ_STATUS_MST.TIME_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIME_STARTNull()
            Me(Me.tableJ_STATUS_MST.TIME_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIME_ENDNull() As Boolean
            Return Me.IsNull(Me.tableJ_STATUS_MST.TIME_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIME_ENDNull()
            Me(Me.tableJ_STATUS_MST.TIME_ENDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class J_SYAIN_STATUSRow
        Inherits Global.System.Data.DataRow
        
        Private tableJ_SYAIN_STATUS As J_SYAIN_STATUSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJ_SYAIN_STATUS = CType(Me.Table,J_SYAIN_STATUSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableJ_SYAIN_STATUS.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableJ_SYAIN_STATUS.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_STATUS.SYAIN_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_STATUS' にある列 'SYAIN_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_STATUS.SYAIN_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ST_SERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_STATUS.ST_SERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_STATUS' にある列 'ST_SERIAL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_STATUS.ST_SERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRYDAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_STATUS.ENTRYDAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_STATUS' にある列 'ENTRYDAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_STATUS.ENTRYDAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Write_Serial() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_STATUS.Write_SerialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_STATUS' にある列 'Write_Serial' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_STATUS.Write_SerialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_STATUS.S_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_STATUS' にある列 'S_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_STATUS.S_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_STATUS.SYAIN_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_CODENull()
            Me(Me.tableJ_SYAIN_STATUS.SYAIN_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsST_SERIALNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_STATUS.ST_SERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetST_SERIALNull()
            Me(Me.tableJ_SYAIN_STATUS.ST_SERIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRYDAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_STATUS.ENTRYDAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRYDAYNull()
            Me(Me.tableJ_SYAIN_STATUS.ENTRYDAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWrite_SerialNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_STATUS.Write_SerialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWrite_SerialNull()
            Me(Me.tableJ_SYAIN_STATUS.Write_SerialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_STATUS.S_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS_FLGNull()
            Me(Me.tableJ_SYAIN_STATUS.S_FLGColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VIEW_SYAIN_STRow
        Inherits Global.System.Data.DataRow
        
        Private tableVIEW_SYAIN_ST As VIEW_SYAIN_STDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVIEW_SYAIN_ST = CType(Me.Table,VIEW_SYAIN_STDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_SYAIN_ST.SYAIN_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_SYAIN_ST' にある列 'SYAIN_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_SYAIN_ST.SYAIN_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_SYAIN_ST.SYAIN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_SYAIN_ST' にある列 'SYAIN_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_SYAIN_ST.SYAIN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ST_SERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_SYAIN_ST.ST_SERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_SYAIN_ST' にある列 'ST_SERIAL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_SYAIN_ST.ST_SERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_SYAIN_ST.S_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_SYAIN_ST' にある列 'S_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_SYAIN_ST.S_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_CODENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_SYAIN_ST.SYAIN_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_CODENull()
            Me(Me.tableVIEW_SYAIN_ST.SYAIN_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_NAMENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_SYAIN_ST.SYAIN_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_NAMENull()
            Me(Me.tableVIEW_SYAIN_ST.SYAIN_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsST_SERIALNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_SYAIN_ST.ST_SERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetST_SERIALNull()
            Me(Me.tableVIEW_SYAIN_ST.ST_SERIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS_FLGNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_SYAIN_ST.S_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS_FLGNull()
            Me(Me.tableVIEW_SYAIN_ST.S_FLGColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VIEW_GENBA_YOTEIRow
        Inherits Global.System.Data.DataRow
        
        Private tableVIEW_GENBA_YOTEI As VIEW_GENBA_YOTEIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVIEW_GENBA_YOTEI = CType(Me.Table,VIEW_GENBA_YOTEIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIEW_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_YOTEI.VIEW_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_YOTEI' にある列 'VIEW_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_YOTEI.VIEW_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIEW_S() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_YOTEI.VIEW_SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_YOTEI' にある列 'VIEW_S' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_YOTEI.VIEW_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAY_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_YOTEI.DAY_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_YOTEI' にある列 'DAY_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_YOTEI.DAY_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_YOTEI.GENBA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_YOTEI' にある列 'GENBA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_YOTEI.GENBA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GY_YOTEI_FLG1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_YOTEI.GY_YOTEI_FLG1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_YOTEI' にある列 'GY_YOTEI_FLG1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_YOTEI.GY_YOTEI_FLG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GY_NINZU() As Short
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_YOTEI.GY_NINZUColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_YOTEI' にある列 'GY_NINZU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_YOTEI.GY_NINZUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G_YOTEI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_YOTEI.G_YOTEI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_YOTEI' にある列 'G_YOTEI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_YOTEI.G_YOTEI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GY_YOTEI_FLG2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_YOTEI.GY_YOTEI_FLG2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_YOTEI' にある列 'GY_YOTEI_FLG2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_YOTEI.GY_YOTEI_FLG2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GY_DAY_BIKOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_YOTEI.GY_DAY_BIKOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_YOTEI' にある列 'GY_DAY_BIKOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_YOTEI.GY_DAY_BIKOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIEW_BNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_YOTEI.VIEW_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIEW_BNull()
            Me(Me.tableVIEW_GENBA_YOTEI.VIEW_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIEW_SNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_YOTEI.VIEW_SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIEW_SNull()
            Me(Me.tableVIEW_GENBA_YOTEI.VIEW_SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDAY_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_YOTEI.DAY_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDAY_CLASSNull()
            Me(Me.tableVIEW_GENBA_YOTEI.DAY_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_CODENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_YOTEI.GENBA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_CODENull()
            Me(Me.tableVIEW_GENBA_YOTEI.GENBA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGY_YOTEI_FLG1Null() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_YOTEI.GY_YOTEI_FLG1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGY_YOTEI_FLG1Null()
            Me(Me.tableVIEW_GENBA_YOTEI.GY_YOTEI_FLG1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGY_NINZUNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_YOTEI.GY_NINZUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGY_NINZUNull()
            Me(Me.tableVIEW_GENBA_YOTEI.GY_NINZUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG_YOTEI_CODENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_YOTEI.G_YOTEI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG_YOTEI_CODENull()
            Me(Me.tableVIEW_GENBA_YOTEI.G_YOTEI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGY_YOTEI_FLG2Null() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_YOTEI.GY_YOTEI_FLG2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGY_YOTEI_FLG2Null()
            Me(Me.tableVIEW_GENBA_YOTEI.GY_YOTEI_FLG2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGY_DAY_BIKOUNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_YOTEI.GY_DAY_BIKOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGY_DAY_BIKOUNull()
            Me(Me.tableVIEW_GENBA_YOTEI.GY_DAY_BIKOUColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VIEW_SYAIN_YOTEIRow
        Inherits Global.System.Data.DataRow
        
        Private tableVIEW_SYAIN_YOTEI As VIEW_SYAIN_YOTEIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVIEW_SYAIN_YOTEI = CType(Me.Table,VIEW_SYAIN_YOTEIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SET_DAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_SYAIN_YOTEI.SET_DAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_SYAIN_YOTEI' にある列 'SET_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_SYAIN_YOTEI.SET_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIEW_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_SYAIN_YOTEI.VIEW_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_SYAIN_YOTEI' にある列 'VIEW_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_SYAIN_YOTEI.VIEW_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIEW_S() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_SYAIN_YOTEI.VIEW_SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_SYAIN_YOTEI' にある列 'VIEW_S' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_SYAIN_YOTEI.VIEW_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAY_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_SYAIN_YOTEI.DAY_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_SYAIN_YOTEI' にある列 'DAY_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_SYAIN_YOTEI.DAY_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_SYAIN_YOTEI.SYAIN_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_SYAIN_YOTEI' にある列 'SYAIN_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_SYAIN_YOTEI.SYAIN_CODEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
