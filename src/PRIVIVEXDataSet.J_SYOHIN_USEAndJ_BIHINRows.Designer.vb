Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_SYOHIN_USERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEF_KOUSOKU_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.DEF_KOUSOKU_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'DEF_KOUSOKU_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.DEF_KOUSOKU_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAGYO_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.SAGYO_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'SAGYO_NAME2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.SAGYO_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUAI_Flg() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.BUAI_FlgColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'BUAI_Flg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.BUAI_FlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEF_Yasumi_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.DEF_Yasumi_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'DEF_Yasumi_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.DEF_Yasumi_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_KAI_CyakuCyusi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.MONEY_KAI_CyakuCyusiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'MONEY_KAI_CyakuCyusi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.MONEY_KAI_CyakuCyusiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_URI_CyakuCyusi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.MONEY_URI_CyakuCyusiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'MONEY_URI_CyakuCyusi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.MONEY_URI_CyakuCyusiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE_S() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYOHIN_USE.TYPE_SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYOHIN_USE' にある列 'TYPE_S' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYOHIN_USE.TYPE_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.JISYA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_CODENull()
            Me(Me.tableJ_SYOHIN_USE.JISYA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYOHIN_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.SYOHIN_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYOHIN_CODENull()
            Me(Me.tableJ_SYOHIN_USE.SYOHIN_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableJ_SYOHIN_USE.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableJ_SYOHIN_USE.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableJ_SYOHIN_USE.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGE_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.CHANGE_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGE_DAYNull()
            Me(Me.tableJ_SYOHIN_USE.CHANGE_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOYANull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.OYAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOYANull()
            Me(Me.tableJ_SYOHIN_USE.OYAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOYA_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.OYA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOYA_CODENull()
            Me(Me.tableJ_SYOHIN_USE.OYA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDAY_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.DAY_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDAY_CLASSNull()
            Me(Me.tableJ_SYOHIN_USE.DAY_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIEW_ORDERNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.VIEW_ORDERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIEW_ORDERNull()
            Me(Me.tableJ_SYOHIN_USE.VIEW_ORDERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYOHIN_NAMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.SYOHIN_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYOHIN_NAMENull()
            Me(Me.tableJ_SYOHIN_USE.SYOHIN_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAGYO_NAMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.SAGYO_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAGYO_NAMENull()
            Me(Me.tableJ_SYOHIN_USE.SAGYO_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_KAINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.MONEY_KAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_KAINull()
            Me(Me.tableJ_SYOHIN_USE.MONEY_KAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_URINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.MONEY_URIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_URINull()
            Me(Me.tableJ_SYOHIN_USE.MONEY_URIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_KAI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.MONEY_KAI_ZanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_KAI_ZanNull()
            Me(Me.tableJ_SYOHIN_USE.MONEY_KAI_ZanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_URI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.MONEY_URI_ZanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_URI_ZanNull()
            Me(Me.tableJ_SYOHIN_USE.MONEY_URI_ZanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_KAI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.MONEY_KAI_CikokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_KAI_CikokuNull()
            Me(Me.tableJ_SYOHIN_USE.MONEY_KAI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_URI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.MONEY_URI_CikokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_URI_CikokuNull()
            Me(Me.tableJ_SYOHIN_USE.MONEY_URI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEF_S_TIMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.DEF_S_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEF_S_TIMENull()
            Me(Me.tableJ_SYOHIN_USE.DEF_S_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEF_E_TIMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.DEF_E_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEF_E_TIMENull()
            Me(Me.tableJ_SYOHIN_USE.DEF_E_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEF_KOUSOKU_TIMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.DEF_KOUSOKU_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEF_KOUSOKU_TIMENull()
            Me(Me.tableJ_SYOHIN_USE.DEF_KOUSOKU_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAGYO_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.SAGYO_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAGYO_NAME2Null()
            Me(Me.tableJ_SYOHIN_USE.SAGYO_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUAI_FlgNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.BUAI_FlgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUAI_FlgNull()
            Me(Me.tableJ_SYOHIN_USE.BUAI_FlgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEF_Yasumi_TIMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.DEF_Yasumi_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEF_Yasumi_TIMENull()
            Me(Me.tableJ_SYOHIN_USE.DEF_Yasumi_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_KAI_CyakuCyusiNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.MONEY_KAI_CyakuCyusiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_KAI_CyakuCyusiNull()
            Me(Me.tableJ_SYOHIN_USE.MONEY_KAI_CyakuCyusiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_URI_CyakuCyusiNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.MONEY_URI_CyakuCyusiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_URI_CyakuCyusiNull()
            Me(Me.tableJ_SYOHIN_USE.MONEY_URI_CyakuCyusiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPE_SNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYOHIN_USE.TYPE_SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPE_SNull()
            Me(Me.tableJ_SYOHIN_USE.TYPE_SColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class J_BIHINRow
        Inherits Global.System.Data.DataRow
        
        Private tableJ_BIHIN As J_BIHINDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJ_BIHIN = CType(Me.Table,J_BIHINDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableJ_BIHIN.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableJ_BIHIN.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN.JISYA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN' にある列 'JISYA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN.JISYA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIHIN_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN.BIHIN_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN' にある列 'BIHIN_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN.BIHIN_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGE_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN.CHANGE_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN' にある列 'CHANGE_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN.CHANGE_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIHIN_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN.BIHIN_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN' にある列 'BIHIN_TYPE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN.BIHIN_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIHIN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN.BIHIN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN' にある列 'BIHIN_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN.BIHIN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIHIN_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN.BIHIN_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN' にある列 'BIHIN_NO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN.BIHIN_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIHIN_BIKOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN.BIHIN_BIKOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN' にある列 'BIHIN_BIKOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN.BIHIN_BIKOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAR_PHOTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN.CAR_PHOTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN' にある列 'CAR_PHOTO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN.CAR_PHOTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN.JISYA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_CODENull()
            Me(Me.tableJ_BIHIN.JISYA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIHIN_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN.BIHIN_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIHIN_CODENull()
            Me(Me.tableJ_BIHIN.BIHIN_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableJ_BIHIN.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableJ_BIHIN.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableJ_BIHIN.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGE_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN.CHANGE_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGE_DAYNull()
            Me(Me.tableJ_BIHIN.CHANGE_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIHIN_TYPENull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN.BIHIN_TYPEColumn)
        End Function
        
    End Class
    
End Class
