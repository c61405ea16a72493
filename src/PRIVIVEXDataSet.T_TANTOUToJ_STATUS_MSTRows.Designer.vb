Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_TANTOURow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTANTOU_YUBINNull() As Boolean
            Return Me.IsNull(Me.tableT_TANTOU.TANTOU_YUBINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTANTOU_YUBINNull()
            Me(Me.tableT_TANTOU.TANTOU_YUBINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTANTOU_JYUSYO1Null() As Boolean
            Return Me.IsNull(Me.tableT_TANTOU.TANTOU_JYUSYO1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTANTOU_JYUSYO1Null()
            Me(Me.tableT_TANTOU.TANTOU_JYUSYO1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTANTOU_JYUSYO2Null() As Boolean
            Return Me.IsNull(Me.tableT_TANTOU.TANTOU_JYUSYO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTANTOU_JYUSYO2Null()
            Me(Me.tableT_TANTOU.TANTOU_JYUSYO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTANTOU_KEITAINull() As Boolean
            Return Me.IsNull(Me.tableT_TANTOU.TANTOU_KEITAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTANTOU_KEITAINull()
            Me(Me.tableT_TANTOU.TANTOU_KEITAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTANTOU_TELNull() As Boolean
            Return Me.IsNull(Me.tableT_TANTOU.TANTOU_TELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTANTOU_TELNull()
            Me(Me.tableT_TANTOU.TANTOU_TELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTANTOU_FAXNull() As Boolean
            Return Me.IsNull(Me.tableT_TANTOU.TANTOU_FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTANTOU_FAXNull()
            Me(Me.tableT_TANTOU.TANTOU_FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTANTOU_BIRTH_DAYNull() As Boolean
            Return Me.IsNull(Me.tableT_TANTOU.TANTOU_BIRTH_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTANTOU_BIRTH_DAYNull()
            Me(Me.tableT_TANTOU.TANTOU_BIRTH_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTANTOU_BIKOUNull() As Boolean
            Return Me.IsNull(Me.tableT_TANTOU.TANTOU_BIKOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTANTOU_BIKOUNull()
            Me(Me.tableT_TANTOU.TANTOU_BIKOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTANTOU_KEITAI_MAILNull() As Boolean
            Return Me.IsNull(Me.tableT_TANTOU.TANTOU_KEITAI_MAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTANTOU_KEITAI_MAILNull()
            Me(Me.tableT_TANTOU.TANTOU_KEITAI_MAILColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class J_DAY_KUBUN_MSTRow
        Inherits Global.System.Data.DataRow
        
        Private tableJ_DAY_KUBUN_MST As J_DAY_KUBUN_MSTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJ_DAY_KUBUN_MST = CType(Me.Table,J_DAY_KUBUN_MSTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableJ_DAY_KUBUN_MST.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableJ_DAY_KUBUN_MST.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_DAY_KUBUN_MST.JISYA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_DAY_KUBUN_MST' にある列 'JISYA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_DAY_KUBUN_MST.JISYA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAY_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_DAY_KUBUN_MST.DAY_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_DAY_KUBUN_MST' にある列 'DAY_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_DAY_KUBUN_MST.DAY_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_DAY_KUBUN_MST.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_DAY_KUBUN_MST' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_DAY_KUBUN_MST.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_DAY_KUBUN_MST.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_DAY_KUBUN_MST' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_DAY_KUBUN_MST.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_DAY_KUBUN_MST.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_DAY_KUBUN_MST' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_DAY_KUBUN_MST.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGE_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_DAY_KUBUN_MST.CHANGE_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_DAY_KUBUN_MST' にある列 'CHANGE_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_DAY_KUBUN_MST.CHANGE_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAY_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_DAY_KUBUN_MST.DAY_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_DAY_KUBUN_MST' にある列 'DAY_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_DAY_KUBUN_MST.DAY_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAY_BIKOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_DAY_KUBUN_MST.DAY_BIKOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_DAY_KUBUN_MST' にある列 'DAY_BIKOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_DAY_KUBUN_MST.DAY_BIKOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIEW_ORDER() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_DAY_KUBUN_MST.VIEW_ORDERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_DAY_KUBUN_MST' にある列 'VIEW_ORDER' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_DAY_KUBUN_MST.VIEW_ORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_DAY_KUBUN_MST.JISYA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_CODENull()
            Me(Me.tableJ_DAY_KUBUN_MST.JISYA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDAY_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_DAY_KUBUN_MST.DAY_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDAY_CODENull()
            Me(Me.tableJ_DAY_KUBUN_MST.DAY_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_DAY_KUBUN_MST.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableJ_DAY_KUBUN_MST.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_DAY_KUBUN_MST.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableJ_DAY_KUBUN_MST.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_DAY_KUBUN_MST.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableJ_DAY_KUBUN_MST.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGE_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_DAY_KUBUN_MST.CHANGE_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGE_DAYNull()
            Me(Me.tableJ_DAY_KUBUN_MST.CHANGE_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDAY_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableJ_DAY_KUBUN_MST.DAY_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDAY_CLASSNull()
            Me(Me.tableJ_DAY_KUBUN_MST.DAY_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDAY_BIKOUNull() As Boolean
            Return Me.IsNull(Me.tableJ_DAY_KUBUN_MST.DAY_BIKOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDAY_BIKOUNull()
            Me(Me.tableJ_DAY_KUBUN_MST.DAY_BIKOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIEW_ORDERNull() As Boolean
            Return Me.IsNull(Me.tableJ_DAY_KUBUN_MST.VIEW_ORDERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIEW_ORDERNull()
            Me(Me.tableJ_DAY_KUBUN_MST.VIEW_ORDERColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class J_STATUS_MSTRow
        Inherits Global.System.Data.DataRow
        
        Private tableJ_STATUS_MST As J_STATUS_MSTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJ_STATUS_MST = CType(Me.Table,J_STATUS_MSTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableJ_STATUS_MST.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableJ_STATUS_MST.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ST_SERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_STATUS_MST.ST_SERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_STATUS_MST' にある列 'ST_SERIAL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_STATUS_MST.ST_SERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_STATUS_MST.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_STATUS_MST' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_STATUS_MST.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_STATUS_MST.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_STATUS_MST' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_STATUS_MST.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRYDAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_STATUS_MST.ENTRYDAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_STATUS_MST' にある列 'ENTRYDAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_STATUS_MST.ENTRYDAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Write_Serial() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_STATUS_MST.Write_SerialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_STATUS_MST' にある列 'Write_Serial' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_STATUS_MST.Write_SerialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLASS_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_STATUS_MST.CLASS_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_STATUS_MST' にある列 'CLASS_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_STATUS_MST.CLASS_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLASS_S() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_STATUS_MST.CLASS_SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_STATUS_MST' にある列 'CLASS_S' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_STATUS_MST.CLASS_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIEW_ORDER() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_STATUS_MST.VIEW_ORDERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_STATUS_MST' にある列 'VIEW_ORDER' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_STATUS_MST.VIEW_ORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIEW_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_STATUS_MST.VIEW_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_STATUS_MST' にある列 'VIEW_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_STATUS_MST.VIEW_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIEW_S() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_STATUS_MST.VIEW_SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_STATUS_MST' にある列 'VIEW_S' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_STATUS_MST.VIEW_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIME_START() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_STATUS_MST.TIME_STARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_STATUS_MST' にある列 'TIME_START' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_STATUS_MST.TIME_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIME_END() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_STATUS_MST.TIME_ENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_STATUS_MST' にある列 'TIME_END' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_STATUS_MST.TIME_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsST_SERIALNull() As Boolean
            Return Me.IsNull(Me.tableJ_STATUS_MST.ST_SERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetST_SERIALNull()
            Me(Me.tableJ_STATUS_MST.ST_SERIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_STATUS_MST.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableJ_STATUS_MST.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_STATUS_MST.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableJ_STATUS_MST.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRYDAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_STATUS_MST.ENTRYDAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRYDAYNull()
            Me(Me.tableJ_STATUS_MST.ENTRYDAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWrite_SerialNull() As Boolean
            Return Me.IsNull(Me.tableJ_STATUS_MST.Write_SerialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWrite_SerialNull()
            Me(Me.tableJ_STATUS_MST.Write_SerialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLASS_BNull() As Boolean
            Return Me.IsNull(Me.tableJ_STATUS_MST.CLASS_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLASS_BNull()
            Me(Me.tableJ_STATUS_MST.CLASS_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLASS_SNull() As Boolean
            Return Me.IsNull(Me.tableJ_STATUS_MST.CLASS_SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLASS_SNull()
            Me(Me.tableJ_STATUS_MST.CLASS_SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIEW_ORDERNull() As Boolean
            Return Me.IsNull(Me.tableJ_STATUS_MST.VIEW_ORDERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIEW_ORDERNull()
            Me(Me.tableJ_STATUS_MST.VIEW_ORDERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIEW_BNull() As Boolean
            Return Me.IsNull(Me.tableJ_STATUS_MST.VIEW_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIEW_BNull()
            Me(Me.tableJ_STATUS_MST.VIEW_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIEW_SNull() As Boolean
            Return Me.IsNull(Me.tableJ_STATUS_MST.VIEW_SColumn)
        End Function
        
    End Class
    
End Class
