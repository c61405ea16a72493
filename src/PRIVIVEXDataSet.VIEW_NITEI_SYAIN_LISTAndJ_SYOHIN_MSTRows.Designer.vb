Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VIEW_NITEI_SYAIN_LISTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_MONEY_URI_ZanNull()
            Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_MONEY_URI_ZanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_MONEY_KAI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_SYAIN_LIST.SA_MONEY_KAI_CikokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_MONEY_KAI_CikokuNull()
            Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_MONEY_KAI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_MONEY_URI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_SYAIN_LIST.SA_MONEY_URI_CikokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_MONEY_URI_CikokuNull()
            Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_MONEY_URI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_JITU_KAINull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_SYAIN_LIST.SA_JITU_KAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_JITU_KAINull()
            Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_JITU_KAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_JITU_URINull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_SYAIN_LIST.SA_JITU_URIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_JITU_URINull()
            Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_JITU_URIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_JITU_KAI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_SYAIN_LIST.SA_JITU_KAI_ZanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_JITU_KAI_ZanNull()
            Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_JITU_KAI_ZanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_JITU_URI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_SYAIN_LIST.SA_JITU_URI_ZanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_JITU_URI_ZanNull()
            Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_JITU_URI_ZanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_JITU_KAI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_SYAIN_LIST.SA_JITU_KAI_CikokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_JITU_KAI_CikokuNull()
            Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_JITU_KAI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_JITU_URI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_SYAIN_LIST.SA_JITU_URI_CikokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_JITU_URI_CikokuNull()
            Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_JITU_URI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_JITU__Add_NAMENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_SYAIN_LIST.SA_JITU__Add_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_JITU__Add_NAMENull()
            Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_JITU__Add_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_JITU_KAI_AddNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_SYAIN_LIST.SA_JITU_KAI_AddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_JITU_KAI_AddNull()
            Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_JITU_KAI_AddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_JITU_URI_AddNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_SYAIN_LIST.SA_JITU_URI_AddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_JITU_URI_AddNull()
            Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_JITU_URI_AddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEND_STATENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_SYAIN_LIST.END_STATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEND_STATENull()
            Me(Me.tableVIEW_NITEI_SYAIN_LIST.END_STATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_SAGYO_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_SYAIN_LIST.SA_SAGYO_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_SAGYO_NAME2Null()
            Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_SAGYO_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOYANull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_SYAIN_LIST.OYAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOYANull()
            Me(Me.tableVIEW_NITEI_SYAIN_LIST.OYAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_SeikyuV_FLGNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_SYAIN_LIST.SA_SeikyuV_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_SeikyuV_FLGNull()
            Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_SeikyuV_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_MEISAI_FLGNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_SYAIN_LIST.SA_MEISAI_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_MEISAI_FLGNull()
            Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_MEISAI_FLGColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class J_SYOHIN_MSTRow
        Inherits Global.System.Data.DataRow
        
        Private tableJ_SYOHIN_MST As J_SYOHIN_MSTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJ_SYOHIN_MST = CType(Me.Table,J_SYOHIN_MSTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableJ_SYOHIN_MST.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.JISYA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'JISYA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.JISYA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYOHIN_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.SYOHIN_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'SYOHIN_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.SYOHIN_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGE_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.CHANGE_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'CHANGE_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.CHANGE_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OYA() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.OYAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'OYA' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.OYAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OYA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.OYA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'OYA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.OYA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAY_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.DAY_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'DAY_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.DAY_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYOHIN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.SYOHIN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'SYOHIN_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.SYOHIN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAGYO_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.SAGYO_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'SAGYO_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.SAGYO_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_KAI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.MONEY_KAIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'MONEY_KAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.MONEY_KAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_URI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.MONEY_URIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'MONEY_URI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.MONEY_URIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIEW_ORDER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.VIEW_ORDERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'VIEW_ORDER' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.VIEW_ORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_KAI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.MONEY_KAI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'MONEY_KAI_Zan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.MONEY_KAI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_URI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.MONEY_URI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'MONEY_URI_Zan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.MONEY_URI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_KAI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.MONEY_KAI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'MONEY_KAI_Cikoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.MONEY_KAI_CikokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_URI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.MONEY_URI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'MONEY_URI_Cikoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.MONEY_URI_CikokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEF_S_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.DEF_S_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'DEF_S_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.DEF_S_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEF_E_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.DEF_E_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'DEF_E_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.DEF_E_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEF_KOUSOKU_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.DEF_KOUSOKU_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'DEF_KOUSOKU_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.DEF_KOUSOKU_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYOHIN_Flg() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.SYOHIN_FlgColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'SYOHIN_Flg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.SYOHIN_FlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAGYO_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.SAGYO_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'SAGYO_NAME2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.SAGYO_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUAI_Flg() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.BUAI_FlgColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'BUAI_Flg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.BUAI_FlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEF_Yasumi_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.DEF_Yasumi_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'DEF_Yasumi_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.DEF_Yasumi_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_KAI_CyakuCyusi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.MONEY_KAI_CyakuCyusiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'MONEY_KAI_CyakuCyusi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.MONEY_KAI_CyakuCyusiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_URI_CyakuCyusi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.MONEY_URI_CyakuCyusiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'MONEY_URI_CyakuCyusi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.MONEY_URI_CyakuCyusiColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
