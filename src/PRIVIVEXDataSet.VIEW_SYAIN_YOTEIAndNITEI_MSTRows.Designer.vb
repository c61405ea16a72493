Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VIEW_SYAIN_YOTEIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S_YOTEI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_SYAIN_YOTEI.S_YOTEI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_SYAIN_YOTEI' にある列 'S_YOTEI_CODE' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_SYAIN_YOTEI.S_YOTEI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SY_YOTEI_FLG1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_SYAIN_YOTEI.SY_YOTEI_FLG1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_SYAIN_YOTEI' にある列 'SY_YOTEI_FLG1' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_SYAIN_YOTEI.SY_YOTEI_FLG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SY_YOTEI_FLG2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_SYAIN_YOTEI.SY_YOTEI_FLG2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_SYAIN_YOTEI' にある列 'SY_YOTEI_FLG2' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_SYAIN_YOTEI.SY_YOTEI_FLG2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SY_DAY_BIKOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_SYAIN_YOTEI.SY_DAY_BIKOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_SYAIN_YOTEI' にある列 'SY_DAY_BIKOU' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_SYAIN_YOTEI.SY_DAY_BIKOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSET_DAYNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_SYAIN_YOTEI.SET_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSET_DAYNull()
            Me(Me.tableVIEW_SYAIN_YOTEI.SET_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIEW_BNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_SYAIN_YOTEI.VIEW_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIEW_BNull()
            Me(Me.tableVIEW_SYAIN_YOTEI.VIEW_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIEW_SNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_SYAIN_YOTEI.VIEW_SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIEW_SNull()
            Me(Me.tableVIEW_SYAIN_YOTEI.VIEW_SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDAY_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_SYAIN_YOTEI.DAY_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDAY_CLASSNull()
            Me(Me.tableVIEW_SYAIN_YOTEI.DAY_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_CODENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_SYAIN_YOTEI.SYAIN_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_CODENull()
            Me(Me.tableVIEW_SYAIN_YOTEI.SYAIN_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS_YOTEI_CODENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_SYAIN_YOTEI.S_YOTEI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS_YOTEI_CODENull()
            Me(Me.tableVIEW_SYAIN_YOTEI.S_YOTEI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSY_YOTEI_FLG1Null() As Boolean
            Return Me.IsNull(Me.tableVIEW_SYAIN_YOTEI.SY_YOTEI_FLG1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSY_YOTEI_FLG1Null()
            Me(Me.tableVIEW_SYAIN_YOTEI.SY_YOTEI_FLG1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSY_YOTEI_FLG2Null() As Boolean
            Return Me.IsNull(Me.tableVIEW_SYAIN_YOTEI.SY_YOTEI_FLG2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSY_YOTEI_FLG2Null()
            Me(Me.tableVIEW_SYAIN_YOTEI.SY_YOTEI_FLG2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSY_DAY_BIKOUNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_SYAIN_YOTEI.SY_DAY_BIKOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSY_DAY_BIKOUNull()
            Me(Me.tableVIEW_SYAIN_YOTEI.SY_DAY_BIKOUColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class NITEI_MSTRow
        Inherits Global.System.Data.DataRow
        
        Private tableNITEI_MST As NITEI_MSTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNITEI_MST = CType(Me.Table,NITEI_MSTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableNITEI_MST.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableNITEI_MST.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NITEI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.NITEI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'NITEI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.NITEI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_SET_DAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.N_SET_DAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'N_SET_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.N_SET_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_DAY_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.N_DAY_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'N_DAY_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.N_DAY_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TORIHIKI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.N_TORIHIKI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'N_TORIHIKI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.N_TORIHIKI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_GENBA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.N_GENBA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'N_GENBA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.N_GENBA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGE_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.CHANGE_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'CHANGE_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.CHANGE_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_GENBA_JYUSYO() As String
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.N_GENBA_JYUSYOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'N_GENBA_JYUSYO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.N_GENBA_JYUSYOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_SYUGOU_JYUSYO() As String
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.N_SYUGOU_JYUSYOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'N_SYUGOU_JYUSYO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.N_SYUGOU_JYUSYOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_YOTEI_NINZU_Cnt() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.N_YOTEI_NINZU_CntColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'N_YOTEI_NINZU_Cnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.N_YOTEI_NINZU_CntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_YOTEI_CAR_Cnt() As Short
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.N_YOTEI_CAR_CntColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'N_YOTEI_CAR_Cnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.N_YOTEI_CAR_CntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_GENBA_BIKOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.N_GENBA_BIKOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'N_GENBA_BIKOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.N_GENBA_BIKOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_END_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.GENBA_END_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'GENBA_END_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.GENBA_END_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TORIHIKI_END_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.TORIHIKI_END_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'TORIHIKI_END_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.TORIHIKI_END_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_END_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.SYAIN_END_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'SYAIN_END_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.SYAIN_END_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NG_TANTOU_NAME1() As String
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.NG_TANTOU_NAME1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'NG_TANTOU_NAME1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.NG_TANTOU_NAME1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NG_TANTOU_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.NG_TANTOU_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'NG_TANTOU_NAME2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.NG_TANTOU_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NG_TANTOU_NAME3() As String
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.NG_TANTOU_NAME3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'NG_TANTOU_NAME3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.NG_TANTOU_NAME3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TIME_START() As String
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.N_TIME_STARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'N_TIME_START' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.N_TIME_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TIME_END() As String
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.N_TIME_ENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'N_TIME_END' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.N_TIME_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEIKYU_KOMENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.SEIKYU_KOMENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'SEIKYU_KOMENTO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.SEIKYU_KOMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEIKYU_KINGAKU() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.SEIKYU_KINGAKUColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'SEIKYU_KINGAKU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.SEIKYU_KINGAKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TORIHIKI_SEIKYU_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.TORIHIKI_SEIKYU_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'TORIHIKI_SEIKYU_FLG' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.TORIHIKI_SEIKYU_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.GENBA_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'GENBA_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.GENBA_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TORIHIKI_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.TORIHIKI_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'TORIHIKI_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.TORIHIKI_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property END_STATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.END_STATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'END_STATE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.END_STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIHARAI_KINGAKU() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNITEI_MST.SIHARAI_KINGAKUColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NITEI_MST' にある列 'SIHARAI_KINGAKU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNITEI_MST.SIHARAI_KINGAKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNITEI_CODENull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.NITEI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNITEI_CODENull()
            Me(Me.tableNITEI_MST.NITEI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
