Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_SYOHIN_MSTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE_S() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_MST.TYPE_SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_MST' にある列 'TYPE_S' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_MST.TYPE_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.JISYA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_CODENull()
            Me(Me.tableJ_SYOHIN_MST.JISYA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYOHIN_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.SYOHIN_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYOHIN_CODENull()
            Me(Me.tableJ_SYOHIN_MST.SYOHIN_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableJ_SYOHIN_MST.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableJ_SYOHIN_MST.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableJ_SYOHIN_MST.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGE_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.CHANGE_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGE_DAYNull()
            Me(Me.tableJ_SYOHIN_MST.CHANGE_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOYANull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.OYAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOYANull()
            Me(Me.tableJ_SYOHIN_MST.OYAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOYA_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.OYA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOYA_CODENull()
            Me(Me.tableJ_SYOHIN_MST.OYA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDAY_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.DAY_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDAY_CLASSNull()
            Me(Me.tableJ_SYOHIN_MST.DAY_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYOHIN_NAMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.SYOHIN_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYOHIN_NAMENull()
            Me(Me.tableJ_SYOHIN_MST.SYOHIN_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAGYO_NAMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.SAGYO_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAGYO_NAMENull()
            Me(Me.tableJ_SYOHIN_MST.SAGYO_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_KAINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.MONEY_KAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_KAINull()
            Me(Me.tableJ_SYOHIN_MST.MONEY_KAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_URINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.MONEY_URIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_URINull()
            Me(Me.tableJ_SYOHIN_MST.MONEY_URIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIEW_ORDERNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.VIEW_ORDERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIEW_ORDERNull()
            Me(Me.tableJ_SYOHIN_MST.VIEW_ORDERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_KAI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.MONEY_KAI_ZanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_KAI_ZanNull()
            Me(Me.tableJ_SYOHIN_MST.MONEY_KAI_ZanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_URI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.MONEY_URI_ZanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_URI_ZanNull()
            Me(Me.tableJ_SYOHIN_MST.MONEY_URI_ZanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_KAI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.MONEY_KAI_CikokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_KAI_CikokuNull()
            Me(Me.tableJ_SYOHIN_MST.MONEY_KAI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_URI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.MONEY_URI_CikokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_URI_CikokuNull()
            Me(Me.tableJ_SYOHIN_MST.MONEY_URI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEF_S_TIMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.DEF_S_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEF_S_TIMENull()
            Me(Me.tableJ_SYOHIN_MST.DEF_S_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEF_E_TIMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.DEF_E_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEF_E_TIMENull()
            Me(Me.tableJ_SYOHIN_MST.DEF_E_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEF_KOUSOKU_TIMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.DEF_KOUSOKU_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEF_KOUSOKU_TIMENull()
            Me(Me.tableJ_SYOHIN_MST.DEF_KOUSOKU_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYOHIN_FlgNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.SYOHIN_FlgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYOHIN_FlgNull()
            Me(Me.tableJ_SYOHIN_MST.SYOHIN_FlgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAGYO_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.SAGYO_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAGYO_NAME2Null()
            Me(Me.tableJ_SYOHIN_MST.SAGYO_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUAI_FlgNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.BUAI_FlgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUAI_FlgNull()
            Me(Me.tableJ_SYOHIN_MST.BUAI_FlgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEF_Yasumi_TIMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.DEF_Yasumi_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEF_Yasumi_TIMENull()
            Me(Me.tableJ_SYOHIN_MST.DEF_Yasumi_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_KAI_CyakuCyusiNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.MONEY_KAI_CyakuCyusiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_KAI_CyakuCyusiNull()
            Me(Me.tableJ_SYOHIN_MST.MONEY_KAI_CyakuCyusiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_URI_CyakuCyusiNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.MONEY_URI_CyakuCyusiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_URI_CyakuCyusiNull()
            Me(Me.tableJ_SYOHIN_MST.MONEY_URI_CyakuCyusiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPE_SNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_MST.TYPE_SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPE_SNull()
            Me(Me.tableJ_SYOHIN_MST.TYPE_SColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class J_SYOHIN_USERow
        Inherits Global.System.Data.DataRow
        
        Private tableJ_SYOHIN_USE As J_SYOHIN_USEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJ_SYOHIN_USE = CType(Me.Table,J_SYOHIN_USEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableJ_SYOHIN_USE.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.JISYA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'JISYA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.JISYA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYOHIN_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.SYOHIN_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'SYOHIN_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.SYOHIN_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGE_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.CHANGE_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'CHANGE_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.CHANGE_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OYA() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.OYAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'OYA' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.OYAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OYA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.OYA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'OYA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.OYA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAY_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.DAY_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'DAY_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.DAY_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIEW_ORDER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.VIEW_ORDERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'VIEW_ORDER' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.VIEW_ORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYOHIN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.SYOHIN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'SYOHIN_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.SYOHIN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAGYO_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.SAGYO_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'SAGYO_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.SAGYO_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_KAI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.MONEY_KAIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'MONEY_KAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.MONEY_KAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_URI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.MONEY_URIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'MONEY_URI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.MONEY_URIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_KAI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.MONEY_KAI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'MONEY_KAI_Zan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.MONEY_KAI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_URI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.MONEY_URI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'MONEY_URI_Zan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.MONEY_URI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_KAI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.MONEY_KAI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'MONEY_KAI_Cikoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.MONEY_KAI_CikokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_URI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.MONEY_URI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'MONEY_URI_Cikoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.MONEY_URI_CikokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEF_S_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.DEF_S_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'DEF_S_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.DEF_S_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEF_E_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.DEF_E_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'DEF_E_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.DEF_E_TIMEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
