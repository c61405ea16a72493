Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class VIEW_NITEI_CAR_LISTRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetZANGYO_TIMENull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.ZANGYO_TIMEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsC_MONEY_KAINull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_KAIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetC_MONEY_KAINull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_KAIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsC_MONEY_URINull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_URIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetC_MONEY_URINull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_URIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsC_MONEY_KAI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_KAI_ZanColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetC_MONEY_KAI_ZanNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_KAI_ZanColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsC_MONEY_URI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_URI_ZanColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetC_MONEY_URI_ZanNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_URI_ZanColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsC_MONEY_KAI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_KAI_CikokuColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetC_MONEY_KAI_CikokuNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_KAI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsC_MONEY_URI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_URI_CikokuColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetC_MONEY_URI_CikokuNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_URI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsC_JITU_KAINull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_KAIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetC_JITU_KAINull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_KAIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsC_JITU_URINull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_URIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetC_JITU_URINull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_URIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsC_JITU_KAI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_KAI_ZanColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetC_JITU_KAI_ZanNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_KAI_ZanColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsC_JITU_URI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_URI_ZanColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetC_JITU_URI_ZanNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_URI_ZanColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsC_JITU_KAI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_KAI_CikokuColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetC_JITU_KAI_CikokuNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_KAI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsC_JITU_URI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_URI_CikokuColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetC_JITU_URI_CikokuNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_URI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsC_JITU__Add_NAMENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.C_JITU__Add_NAMEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetC_JITU__Add_NAMENull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU__Add_NAMEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsC_JITU_KAI_AddNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_KAI_AddColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetC_JITU_KAI_AddNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_KAI_AddColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsC_JITU_URI_AddNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_URI_AddColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetC_JITU_URI_AddNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_URI_AddColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTORIHIKI_NAMENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.TORIHIKI_NAMEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTORIHIKI_NAMENull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.TORIHIKI_NAMEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGENBA_NAMENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.GENBA_NAMEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGENBA_NAMENull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.GENBA_NAMEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSAGYO_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.SAGYO_NAME2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSAGYO_NAME2Null()
            Me(Me.tableVIEW_NITEI_CAR_LIST.SAGYO_NAME2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEND_STATENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.END_STATEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEND_STATENull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.END_STATEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsC_SeikyuV_FLGNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.C_SeikyuV_FLGColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetC_SeikyuV_FLGNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.C_SeikyuV_FLGColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class N_SITAUKERow
        Inherits Global.System.Data.DataRow

        Private tableN_SITAUKE As N_SITAUKEDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableN_SITAUKE = CType(Me.Table, N_SITAUKEDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableN_SITAUKE.IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableN_SITAUKE.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SET_DAY() As String
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.SET_DAYColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'SET_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableN_SITAUKE.SET_DAYColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DAY_CLASS() As String
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.DAY_CLASSColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'DAY_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableN_SITAUKE.DAY_CLASSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property HISTORY_FLG() As String
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.HISTORY_FLGColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableN_SITAUKE.HISTORY_FLGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DIVISION_FLG() As String
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.DIVISION_FLGColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableN_SITAUKE.DIVISION_FLGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ENTRY_DAY() As Date
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.ENTRY_DAYColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableN_SITAUKE.ENTRY_DAYColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TORIHIKI_CODE() As String
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.TORIHIKI_CODEColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'TORIHIKI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableN_SITAUKE.TORIHIKI_CODEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TORIHIKI_NAME() As String
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.TORIHIKI_NAMEColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'TORIHIKI_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableN_SITAUKE.TORIHIKI_NAMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property GENBA_END_FLG() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.GENBA_END_FLGColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'GENBA_END_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableN_SITAUKE.GENBA_END_FLGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property END_STATE() As String
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.END_STATEColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'END_STATE' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableN_SITAUKE.END_STATEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SHIME_FLG() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.SHIME_FLGColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'SHIME_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableN_SITAUKE.SHIME_FLGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NITEI_CODE() As String
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.NITEI_CODEColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'NITEI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableN_SITAUKE.NITEI_CODEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property GENBA_CODE() As String
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.GENBA_CODEColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'GENBA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableN_SITAUKE.GENBA_CODEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property GENBA_NAME() As String
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.GENBA_NAMEColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'GENBA_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableN_SITAUKE.GENBA_NAMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TIME_START() As String
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.TIME_STARTColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'TIME_START' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableN_SITAUKE.TIME_STARTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TIME_END() As String
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.TIME_ENDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'TIME_END' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableN_SITAUKE.TIME_ENDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TIME_KYUKEI() As String
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.TIME_KYUKEIColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'TIME_KYUKEI' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableN_SITAUKE.TIME_KYUKEIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TIME_CHIKOKU() As String
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.TIME_CHIKOKUColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'TIME_CHIKOKU' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableN_SITAUKE.TIME_CHIKOKUColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TIME_ZANGYO() As String
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.TIME_ZANGYOColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'TIME_ZANGYO' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableN_SITAUKE.TIME_ZANGYOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UKE_CODE() As String
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.UKE_CODEColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'UKE_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableN_SITAUKE.UKE_CODEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UKE_NAME() As String
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.UKE_NAMEColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'UKE_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableN_SITAUKE.UKE_NAMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UKE_BIKOU() As String
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.UKE_BIKOUColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'UKE_BIKOU' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableN_SITAUKE.UKE_BIKOUColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OYA() As String
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.OYAColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'OYA' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableN_SITAUKE.OYAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SYOHIN_NAME() As String
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.SYOHIN_NAMEColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'SYOHIN_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableN_SITAUKE.SYOHIN_NAMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SAGYO_NAME() As String
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.SAGYO_NAMEColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'SAGYO_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableN_SITAUKE.SAGYO_NAMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SAGYO_NAME2() As String
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.SAGYO_NAME2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'SAGYO_NAME2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableN_SITAUKE.SAGYO_NAME2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SYASU() As Integer
            Get
                Try
                    Return CType(Me(Me.tableN_SITAUKE.SYASUColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'SYASU' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableN_SITAUKE.SYASUColumn) = value
            End Set
        End Property

    End Class

End Class
