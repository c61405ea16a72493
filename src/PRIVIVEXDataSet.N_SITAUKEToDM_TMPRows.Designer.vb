Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class N_SITAUKERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU_URI_CikokuNull()
            Me(Me.tableN_SITAUKE.JITU_URI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU__Add_NAMENull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.JITU__Add_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU__Add_NAMENull()
            Me(Me.tableN_SITAUKE.JITU__Add_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU_KAI_AddNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.JITU_KAI_AddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU_KAI_AddNull()
            Me(Me.tableN_SITAUKE.JITU_KAI_AddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU_URI_AddNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.JITU_URI_AddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU_URI_AddNull()
            Me(Me.tableN_SITAUKE.JITU_URI_AddColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class T_GENBA_SYOHINRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_GENBA_SYOHIN As T_GENBA_SYOHINDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_GENBA_SYOHIN = CType(Me.Table,T_GENBA_SYOHINDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableT_GENBA_SYOHIN.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableT_GENBA_SYOHIN.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TORIHIKI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_SYOHIN.TORIHIKI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_SYOHIN' にある列 'TORIHIKI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_SYOHIN.TORIHIKI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_SYOHIN.GENBA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_SYOHIN' にある列 'GENBA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_SYOHIN.GENBA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYOHIN_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_SYOHIN.SYOHIN_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_SYOHIN' にある列 'SYOHIN_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_SYOHIN.SYOHIN_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_SYOHIN.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_SYOHIN' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_SYOHIN.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_SYOHIN.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_SYOHIN' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_SYOHIN.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_SYOHIN.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_SYOHIN' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_SYOHIN.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGE_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_SYOHIN.CHANGE_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_SYOHIN' にある列 'CHANGE_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_SYOHIN.CHANGE_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OYA() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_SYOHIN.OYAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_SYOHIN' にある列 'OYA' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_SYOHIN.OYAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAY_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_SYOHIN.DAY_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_SYOHIN' にある列 'DAY_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_SYOHIN.DAY_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIEW_ORDER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_SYOHIN.VIEW_ORDERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_SYOHIN' にある列 'VIEW_ORDER' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_SYOHIN.VIEW_ORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYOHIN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_SYOHIN.SYOHIN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_SYOHIN' にある列 'SYOHIN_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_SYOHIN.SYOHIN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAGYO_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_SYOHIN.SAGYO_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_SYOHIN' にある列 'SAGYO_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_SYOHIN.SAGYO_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAGYO_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_SYOHIN.SAGYO_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_SYOHIN' にある列 'SAGYO_NAME2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_SYOHIN.SAGYO_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOSU() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_SYOHIN.KOSUColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_SYOHIN' にある列 'KOSU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_SYOHIN.KOSUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NINZU() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_SYOHIN.NINZUColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_SYOHIN' にある列 'NINZU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_SYOHIN.NINZUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOMENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_SYOHIN.KOMENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_SYOHIN' にある列 'KOMENTO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_SYOHIN.KOMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYASU() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_SYOHIN.SYASUColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_SYOHIN' にある列 'SYASU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_SYOHIN.SYASUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTORIHIKI_CODENull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_SYOHIN.TORIHIKI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTORIHIKI_CODENull()
            Me(Me.tableT_GENBA_SYOHIN.TORIHIKI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_CODENull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_SYOHIN.GENBA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_CODENull()
            Me(Me.tableT_GENBA_SYOHIN.GENBA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYOHIN_CODENull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_SYOHIN.SYOHIN_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYOHIN_CODENull()
            Me(Me.tableT_GENBA_SYOHIN.SYOHIN_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_SYOHIN.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableT_GENBA_SYOHIN.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_SYOHIN.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableT_GENBA_SYOHIN.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_SYOHIN.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableT_GENBA_SYOHIN.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGE_DAYNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_SYOHIN.CHANGE_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGE_DAYNull()
            Me(Me.tableT_GENBA_SYOHIN.CHANGE_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOYANull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_SYOHIN.OYAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOYANull()
            Me(Me.tableT_GENBA_SYOHIN.OYAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDAY_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_SYOHIN.DAY_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDAY_CLASSNull()
            Me(Me.tableT_GENBA_SYOHIN.DAY_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIEW_ORDERNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_SYOHIN.VIEW_ORDERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIEW_ORDERNull()
            Me(Me.tableT_GENBA_SYOHIN.VIEW_ORDERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYOHIN_NAMENull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_SYOHIN.SYOHIN_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYOHIN_NAMENull()
            Me(Me.tableT_GENBA_SYOHIN.SYOHIN_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAGYO_NAMENull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_SYOHIN.SAGYO_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAGYO_NAMENull()
            Me(Me.tableT_GENBA_SYOHIN.SAGYO_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAGYO_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_SYOHIN.SAGYO_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAGYO_NAME2Null()
            Me(Me.tableT_GENBA_SYOHIN.SAGYO_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOSUNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_SYOHIN.KOSUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOSUNull()
            Me(Me.tableT_GENBA_SYOHIN.KOSUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNINZUNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_SYOHIN.NINZUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNINZUNull()
            Me(Me.tableT_GENBA_SYOHIN.NINZUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOMENTONull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_SYOHIN.KOMENTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOMENTONull()
            Me(Me.tableT_GENBA_SYOHIN.KOMENTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYASUNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_SYOHIN.SYASUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYASUNull()
            Me(Me.tableT_GENBA_SYOHIN.SYASUColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DM_TMPRow
        Inherits Global.System.Data.DataRow
        
        Private tableDM_TMP As DM_TMPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDM_TMP = CType(Me.Table,DM_TMPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableDM_TMP.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableDM_TMP.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YUBIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDM_TMP.YUBINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DM_TMP' にある列 'YUBIN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDM_TMP.YUBINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JYUSYO1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDM_TMP.JYUSYO1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DM_TMP' にある列 'JYUSYO1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDM_TMP.JYUSYO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JYUSYO2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDM_TMP.JYUSYO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DM_TMP' にある列 'JYUSYO2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDM_TMP.JYUSYO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HONTEN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableDM_TMP.HONTEN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DM_TMP' にある列 'HONTEN_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDM_TMP.HONTEN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHITEN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableDM_TMP.SHITEN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DM_TMP' にある列 'SHITEN_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDM_TMP.SHITEN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUSYO1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDM_TMP.BUSYO1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DM_TMP' にある列 'BUSYO1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDM_TMP.BUSYO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUSYO2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDM_TMP.BUSYO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DM_TMP' にある列 'BUSYO2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDM_TMP.BUSYO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TK_DAIHYO_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableDM_TMP.TK_DAIHYO_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DM_TMP' にある列 'TK_DAIHYO_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDM_TMP.TK_DAIHYO_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TK_TANTOU_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableDM_TMP.TK_TANTOU_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DM_TMP' にある列 'TK_TANTOU_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDM_TMP.TK_TANTOU_NAMEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
