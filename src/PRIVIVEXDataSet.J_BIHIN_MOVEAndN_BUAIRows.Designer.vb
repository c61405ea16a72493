Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_BIHIN_MOVERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGE_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.CHANGE_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGE_DAYNull()
            Me(Me.tableJ_BIHIN_MOVE.CHANGE_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIHIN_TYPENull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.BIHIN_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIHIN_TYPENull()
            Me(Me.tableJ_BIHIN_MOVE.BIHIN_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIHIN_NAMENull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.BIHIN_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIHIN_NAMENull()
            Me(Me.tableJ_BIHIN_MOVE.BIHIN_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIHIN_NONull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.BIHIN_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIHIN_NONull()
            Me(Me.tableJ_BIHIN_MOVE.BIHIN_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSET_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.SET_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSET_DAYNull()
            Me(Me.tableJ_BIHIN_MOVE.SET_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDAY_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.DAY_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDAY_CLASSNull()
            Me(Me.tableJ_BIHIN_MOVE.DAY_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIKOUNull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.BIKOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIKOUNull()
            Me(Me.tableJ_BIHIN_MOVE.BIKOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSER_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.USER_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSER_CODENull()
            Me(Me.tableJ_BIHIN_MOVE.USER_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TIME_STARTNull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.N_TIME_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TIME_STARTNull()
            Me(Me.tableJ_BIHIN_MOVE.N_TIME_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TIME_ENDNull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.N_TIME_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TIME_ENDNull()
            Me(Me.tableJ_BIHIN_MOVE.N_TIME_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIHIN_END_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.BIHIN_END_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIHIN_END_FLGNull()
            Me(Me.tableJ_BIHIN_MOVE.BIHIN_END_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIHIN_SHIME_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.BIHIN_SHIME_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIHIN_SHIME_FLGNull()
            Me(Me.tableJ_BIHIN_MOVE.BIHIN_SHIME_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU_TIME_STARTNull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.JITU_TIME_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU_TIME_STARTNull()
            Me(Me.tableJ_BIHIN_MOVE.JITU_TIME_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU_TIME_ENDNull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.JITU_TIME_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU_TIME_ENDNull()
            Me(Me.tableJ_BIHIN_MOVE.JITU_TIME_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB_MONEY_KAINull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.B_MONEY_KAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB_MONEY_KAINull()
            Me(Me.tableJ_BIHIN_MOVE.B_MONEY_KAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB_MONEY_URINull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.B_MONEY_URIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB_MONEY_URINull()
            Me(Me.tableJ_BIHIN_MOVE.B_MONEY_URIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_JITU_KAINull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.C_JITU_KAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_JITU_KAINull()
            Me(Me.tableJ_BIHIN_MOVE.C_JITU_KAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_JITU_URINull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.C_JITU_URIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_JITU_URINull()
            Me(Me.tableJ_BIHIN_MOVE.C_JITU_URIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_JITU__Add_NAMENull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.C_JITU__Add_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_JITU__Add_NAMENull()
            Me(Me.tableJ_BIHIN_MOVE.C_JITU__Add_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_JITU_KAI_AddNull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.C_JITU_KAI_AddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_JITU_KAI_AddNull()
            Me(Me.tableJ_BIHIN_MOVE.C_JITU_KAI_AddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_JITU_URI_AddNull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.C_JITU_URI_AddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_JITU_URI_AddNull()
            Me(Me.tableJ_BIHIN_MOVE.C_JITU_URI_AddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRETURN_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.RETURN_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRETURN_FLGNull()
            Me(Me.tableJ_BIHIN_MOVE.RETURN_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRET_PLACENull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.RET_PLACEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRET_PLACENull()
            Me(Me.tableJ_BIHIN_MOVE.RET_PLACEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNITEI_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.NITEI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNITEI_CODENull()
            Me(Me.tableJ_BIHIN_MOVE.NITEI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TORIHIKI_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.N_TORIHIKI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TORIHIKI_CODENull()
            Me(Me.tableJ_BIHIN_MOVE.N_TORIHIKI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_GENBA_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.N_GENBA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_GENBA_CODENull()
            Me(Me.tableJ_BIHIN_MOVE.N_GENBA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEND_STATENull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.END_STATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEND_STATENull()
            Me(Me.tableJ_BIHIN_MOVE.END_STATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB_SeikyuV_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.B_SeikyuV_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB_SeikyuV_FLGNull()
            Me(Me.tableJ_BIHIN_MOVE.B_SeikyuV_FLGColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class N_BUAIRow
        Inherits Global.System.Data.DataRow
        
        Private tableN_BUAI As N_BUAIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableN_BUAI = CType(Me.Table,N_BUAIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableN_BUAI.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableN_BUAI.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_BUAI.JISYA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_BUAI' にある列 'JISYA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_BUAI.JISYA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUAI_SERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_BUAI.BUAI_SERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_BUAI' にある列 'BUAI_SERIAL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_BUAI.BUAI_SERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_BUAI.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_BUAI' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_BUAI.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_BUAI.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_BUAI' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_BUAI.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableN_BUAI.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_BUAI' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_BUAI.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGE_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableN_BUAI.CHANGE_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_BUAI' にある列 'CHANGE_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_BUAI.CHANGE_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUAI_NAME1() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_BUAI.BUAI_NAME1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_BUAI' にある列 'BUAI_NAME1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_BUAI.BUAI_NAME1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUAI_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_BUAI.BUAI_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_BUAI' にある列 'BUAI_NAME2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_BUAI.BUAI_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUAI_TANKA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableN_BUAI.BUAI_TANKAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_BUAI' にある列 'BUAI_TANKA' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_BUAI.BUAI_TANKAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUAI_KOSU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableN_BUAI.BUAI_KOSUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_BUAI' にある列 'BUAI_KOSU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_BUAI.BUAI_KOSUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUAI_GOUKEI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_BUAI.BUAI_GOUKEIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_BUAI' にある列 'BUAI_GOUKEI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_BUAI.BUAI_GOUKEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TORIHIKI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_BUAI.N_TORIHIKI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_BUAI' にある列 'N_TORIHIKI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_BUAI.N_TORIHIKI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_GENBA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_BUAI.N_GENBA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_BUAI' にある列 'N_GENBA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_BUAI.N_GENBA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SET_DAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_BUAI.SET_DAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_BUAI' にある列 'SET_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_BUAI.SET_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAY_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_BUAI.DAY_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_BUAI' にある列 'DAY_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_BUAI.DAY_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIME_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableN_BUAI.SHIME_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_BUAI' にある列 'SHIME_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_BUAI.SHIME_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_END_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableN_BUAI.GENBA_END_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_BUAI' にある列 'GENBA_END_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_BUAI.GENBA_END_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BU_SeikyuV_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableN_BUAI.BU_SeikyuV_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_BUAI' にある列 'BU_SeikyuV_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_BUAI.BU_SeikyuV_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property END_STATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_BUAI.END_STATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_BUAI' にある列 'END_STATE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_BUAI.END_STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUAI_TANKA_KAI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableN_BUAI.BUAI_TANKA_KAIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_BUAI' にある列 'BUAI_TANKA_KAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_BUAI.BUAI_TANKA_KAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUAI_GOUKEI_KAI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_BUAI.BUAI_GOUKEI_KAIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_BUAI' にある列 'BUAI_GOUKEI_KAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_BUAI.BUAI_GOUKEI_KAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_CODENull() As Boolean
            Return Me.IsNull(Me.tableN_BUAI.JISYA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_CODENull()
            Me(Me.tableN_BUAI.JISYA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUAI_SERIALNull() As Boolean
            Return Me.IsNull(Me.tableN_BUAI.BUAI_SERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUAI_SERIALNull()
            Me(Me.tableN_BUAI.BUAI_SERIALColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
