Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class N_OTHERRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOTHER_BIKOUNull() As Boolean
            Return Me.IsNull(Me.tableN_OTHER.NOTHER_BIKOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOTHER_BIKOUNull()
            Me(Me.tableN_OTHER.NOTHER_BIKOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TORIHIKI_CODENull() As Boolean
            Return Me.IsNull(Me.tableN_OTHER.N_TORIHIKI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TORIHIKI_CODENull()
            Me(Me.tableN_OTHER.N_TORIHIKI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_GENBA_CODENull() As Boolean
            Return Me.IsNull(Me.tableN_OTHER.N_GENBA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_GENBA_CODENull()
            Me(Me.tableN_OTHER.N_GENBA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSET_DAYNull() As Boolean
            Return Me.IsNull(Me.tableN_OTHER.SET_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSET_DAYNull()
            Me(Me.tableN_OTHER.SET_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDAY_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableN_OTHER.DAY_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDAY_CLASSNull()
            Me(Me.tableN_OTHER.DAY_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIME_FLGNull() As Boolean
            Return Me.IsNull(Me.tableN_OTHER.SHIME_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIME_FLGNull()
            Me(Me.tableN_OTHER.SHIME_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_END_FLGNull() As Boolean
            Return Me.IsNull(Me.tableN_OTHER.GENBA_END_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_END_FLGNull()
            Me(Me.tableN_OTHER.GENBA_END_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNO_SeikyuV_FLGNull() As Boolean
            Return Me.IsNull(Me.tableN_OTHER.NO_SeikyuV_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNO_SeikyuV_FLGNull()
            Me(Me.tableN_OTHER.NO_SeikyuV_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEND_STATENull() As Boolean
            Return Me.IsNull(Me.tableN_OTHER.END_STATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEND_STATENull()
            Me(Me.tableN_OTHER.END_STATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOTHER_TANKA_KAINull() As Boolean
            Return Me.IsNull(Me.tableN_OTHER.NOTHER_TANKA_KAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOTHER_TANKA_KAINull()
            Me(Me.tableN_OTHER.NOTHER_TANKA_KAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOTHER_GOUKEI_KAINull() As Boolean
            Return Me.IsNull(Me.tableN_OTHER.NOTHER_GOUKEI_KAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOTHER_GOUKEI_KAINull()
            Me(Me.tableN_OTHER.NOTHER_GOUKEI_KAIColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VIEW_NITEI_ALL_LISTRow
        Inherits Global.System.Data.DataRow
        
        Private tableVIEW_NITEI_ALL_LIST As VIEW_NITEI_ALL_LISTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVIEW_NITEI_ALL_LIST = CType(Me.Table,VIEW_NITEI_ALL_LISTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NITEI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.NITEI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'NITEI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.NITEI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_SET_DAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.N_SET_DAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'N_SET_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.N_SET_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_DAY_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.N_DAY_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'N_DAY_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.N_DAY_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TIME_START() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.N_TIME_STARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'N_TIME_START' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.N_TIME_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TIME_END() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.N_TIME_ENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'N_TIME_END' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.N_TIME_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TORIHIKI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.N_TORIHIKI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'N_TORIHIKI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.N_TORIHIKI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_GENBA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.N_GENBA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'N_GENBA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.N_GENBA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGE_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.CHANGE_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'CHANGE_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.CHANGE_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_GENBA_JYUSYO() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.N_GENBA_JYUSYOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'N_GENBA_JYUSYO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.N_GENBA_JYUSYOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_SYUGOU_JYUSYO() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.N_SYUGOU_JYUSYOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'N_SYUGOU_JYUSYO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.N_SYUGOU_JYUSYOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NG_TANTOU_NAME1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.NG_TANTOU_NAME1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'NG_TANTOU_NAME1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.NG_TANTOU_NAME1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NG_TANTOU_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.NG_TANTOU_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'NG_TANTOU_NAME2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.NG_TANTOU_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NG_TANTOU_NAME3() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.NG_TANTOU_NAME3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'NG_TANTOU_NAME3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.NG_TANTOU_NAME3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_YOTEI_NINZU_Cnt() As Short
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.N_YOTEI_NINZU_CntColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'N_YOTEI_NINZU_Cnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.N_YOTEI_NINZU_CntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_YOTEI_CAR_Cnt() As Short
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.N_YOTEI_CAR_CntColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'N_YOTEI_CAR_Cnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.N_YOTEI_CAR_CntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_GENBA_BIKOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.N_GENBA_BIKOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'N_GENBA_BIKOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.N_GENBA_BIKOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_END_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.GENBA_END_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'GENBA_END_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.GENBA_END_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TORIHIKI_END_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.TORIHIKI_END_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'TORIHIKI_END_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.TORIHIKI_END_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_END_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.SYAIN_END_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'SYAIN_END_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.SYAIN_END_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEIKYU_KOMENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.SEIKYU_KOMENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'SEIKYU_KOMENTO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.SEIKYU_KOMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEIKYU_KINGAKU() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.SEIKYU_KINGAKUColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'SEIKYU_KINGAKU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.SEIKYU_KINGAKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.GENBA_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'GENBA_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.GENBA_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TORIHIKI_SEIKYU_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.TORIHIKI_SEIKYU_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'TORIHIKI_SEIKYU_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.TORIHIKI_SEIKYU_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G_GENBA_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.G_GENBA_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'G_GENBA_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.G_GENBA_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NITEI_MST_TORIHIKI_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.NITEI_MST_TORIHIKI_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'NITEI_MST_TORIHIKI_NAME' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.NITEI_MST_TORIHIKI_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property END_STATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.END_STATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'END_STATE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.END_STATEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
