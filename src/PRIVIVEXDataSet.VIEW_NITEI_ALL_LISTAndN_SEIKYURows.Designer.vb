Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VIEW_NITEI_ALL_LISTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIHARAI_KINGAKU() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_ALL_LIST.SIHARAI_KINGAKUColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_ALL_LIST' にある列 'SIHARAI_KINGAKU' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_ALL_LIST.SIHARAI_KINGAKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNITEI_CODENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.NITEI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNITEI_CODENull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.NITEI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_SET_DAYNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.N_SET_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_SET_DAYNull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.N_SET_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_DAY_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.N_DAY_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_DAY_CLASSNull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.N_DAY_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TIME_STARTNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.N_TIME_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TIME_STARTNull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.N_TIME_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TIME_ENDNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.N_TIME_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TIME_ENDNull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.N_TIME_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TORIHIKI_CODENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.N_TORIHIKI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TORIHIKI_CODENull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.N_TORIHIKI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_GENBA_CODENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.N_GENBA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_GENBA_CODENull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.N_GENBA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGE_DAYNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.CHANGE_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGE_DAYNull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.CHANGE_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_GENBA_JYUSYONull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.N_GENBA_JYUSYOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_GENBA_JYUSYONull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.N_GENBA_JYUSYOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_SYUGOU_JYUSYONull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.N_SYUGOU_JYUSYOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_SYUGOU_JYUSYONull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.N_SYUGOU_JYUSYOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNG_TANTOU_NAME1Null() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.NG_TANTOU_NAME1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNG_TANTOU_NAME1Null()
            Me(Me.tableVIEW_NITEI_ALL_LIST.NG_TANTOU_NAME1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNG_TANTOU_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.NG_TANTOU_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNG_TANTOU_NAME2Null()
            Me(Me.tableVIEW_NITEI_ALL_LIST.NG_TANTOU_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNG_TANTOU_NAME3Null() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.NG_TANTOU_NAME3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNG_TANTOU_NAME3Null()
            Me(Me.tableVIEW_NITEI_ALL_LIST.NG_TANTOU_NAME3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_YOTEI_NINZU_CntNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.N_YOTEI_NINZU_CntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_YOTEI_NINZU_CntNull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.N_YOTEI_NINZU_CntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_YOTEI_CAR_CntNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.N_YOTEI_CAR_CntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_YOTEI_CAR_CntNull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.N_YOTEI_CAR_CntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_GENBA_BIKOUNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.N_GENBA_BIKOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_GENBA_BIKOUNull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.N_GENBA_BIKOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_END_FLGNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.GENBA_END_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_END_FLGNull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.GENBA_END_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTORIHIKI_END_FLGNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.TORIHIKI_END_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTORIHIKI_END_FLGNull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.TORIHIKI_END_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_END_FLGNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.SYAIN_END_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_END_FLGNull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.SYAIN_END_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEIKYU_KOMENTONull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.SEIKYU_KOMENTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEIKYU_KOMENTONull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.SEIKYU_KOMENTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEIKYU_KINGAKUNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.SEIKYU_KINGAKUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEIKYU_KINGAKUNull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.SEIKYU_KINGAKUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_NAMENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.GENBA_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_NAMENull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.GENBA_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTORIHIKI_SEIKYU_FLGNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.TORIHIKI_SEIKYU_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTORIHIKI_SEIKYU_FLGNull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.TORIHIKI_SEIKYU_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG_GENBA_NAMENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.G_GENBA_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG_GENBA_NAMENull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.G_GENBA_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNITEI_MST_TORIHIKI_NAMENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.NITEI_MST_TORIHIKI_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNITEI_MST_TORIHIKI_NAMENull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.NITEI_MST_TORIHIKI_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEND_STATENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.END_STATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEND_STATENull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.END_STATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIHARAI_KINGAKUNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_ALL_LIST.SIHARAI_KINGAKUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIHARAI_KINGAKUNull()
            Me(Me.tableVIEW_NITEI_ALL_LIST.SIHARAI_KINGAKUColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class N_SEIKYURow
        Inherits Global.System.Data.DataRow
        
        Private tableN_SEIKYU As N_SEIKYUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableN_SEIKYU = CType(Me.Table,N_SEIKYUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableN_SEIKYU.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableN_SEIKYU.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAIN_KEY() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SEIKYU.MAIN_KEYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SEIKYU' にある列 'MAIN_KEY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SEIKYU.MAIN_KEYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RENBAN() As Short
            Get
                Try 
                    Return CType(Me(Me.tableN_SEIKYU.RENBANColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SEIKYU' にある列 'RENBAN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SEIKYU.RENBANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NITEI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SEIKYU.NITEI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SEIKYU' にある列 'NITEI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SEIKYU.NITEI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TORIHIKI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SEIKYU.TORIHIKI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SEIKYU' にある列 'TORIHIKI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SEIKYU.TORIHIKI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SEIKYU.GENBA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SEIKYU' にある列 'GENBA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SEIKYU.GENBA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOTO_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SEIKYU.MOTO_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SEIKYU' にある列 'MOTO_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SEIKYU.MOTO_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableN_SEIKYU.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SEIKYU' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SEIKYU.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SET_DAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SEIKYU.SET_DAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SEIKYU' にある列 'SET_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SEIKYU.SET_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAY_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SEIKYU.DAY_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SEIKYU' にある列 'DAY_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SEIKYU.DAY_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIME_START() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SEIKYU.TIME_STARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SEIKYU' にある列 'TIME_START' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SEIKYU.TIME_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIME_END() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SEIKYU.TIME_ENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SEIKYU' にある列 'TIME_END' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SEIKYU.TIME_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HIN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SEIKYU.HIN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SEIKYU' にある列 'HIN_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SEIKYU.HIN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAGYO() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SEIKYU.SAGYOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SEIKYU' にある列 'SAGYO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SEIKYU.SAGYOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TANKA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SEIKYU.TANKAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SEIKYU' にある列 'TANKA' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SEIKYU.TANKAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOSU() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SEIKYU.KOSUColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SEIKYU' にある列 'KOSU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SEIKYU.KOSUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GOUKEI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SEIKYU.GOUKEIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SEIKYU' にある列 'GOUKEI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SEIKYU.GOUKEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TORIHIKI_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SEIKYU.TORIHIKI_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SEIKYU' にある列 'TORIHIKI_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SEIKYU.TORIHIKI_NAMEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
