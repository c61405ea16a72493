Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class N_SITAUKERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NINZU() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SITAUKE.NINZUColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'NINZU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SITAUKE.NINZUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOSU() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SITAUKE.KOSUColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'KOSU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SITAUKE.KOSUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_KAI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SITAUKE.MONEY_KAIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'MONEY_KAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SITAUKE.MONEY_KAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_URI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SITAUKE.MONEY_URIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'MONEY_URI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SITAUKE.MONEY_URIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_KAI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SITAUKE.MONEY_KAI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'MONEY_KAI_Zan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SITAUKE.MONEY_KAI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_URI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SITAUKE.MONEY_URI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'MONEY_URI_Zan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SITAUKE.MONEY_URI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_KAI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SITAUKE.MONEY_KAI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'MONEY_KAI_Cikoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SITAUKE.MONEY_KAI_CikokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_URI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SITAUKE.MONEY_URI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'MONEY_URI_Cikoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SITAUKE.MONEY_URI_CikokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU_KAI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SITAUKE.JITU_KAIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'JITU_KAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SITAUKE.JITU_KAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU_URI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SITAUKE.JITU_URIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'JITU_URI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SITAUKE.JITU_URIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU_KAI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SITAUKE.JITU_KAI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'JITU_KAI_Zan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SITAUKE.JITU_KAI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU_URI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SITAUKE.JITU_URI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'JITU_URI_Zan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SITAUKE.JITU_URI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU_KAI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SITAUKE.JITU_KAI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'JITU_KAI_Cikoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SITAUKE.JITU_KAI_CikokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU_URI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SITAUKE.JITU_URI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'JITU_URI_Cikoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SITAUKE.JITU_URI_CikokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU__Add_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SITAUKE.JITU__Add_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'JITU__Add_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SITAUKE.JITU__Add_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU_KAI_Add() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SITAUKE.JITU_KAI_AddColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'JITU_KAI_Add' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SITAUKE.JITU_KAI_AddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU_URI_Add() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SITAUKE.JITU_URI_AddColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SITAUKE' にある列 'JITU_URI_Add' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SITAUKE.JITU_URI_AddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSET_DAYNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.SET_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSET_DAYNull()
            Me(Me.tableN_SITAUKE.SET_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDAY_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.DAY_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDAY_CLASSNull()
            Me(Me.tableN_SITAUKE.DAY_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableN_SITAUKE.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableN_SITAUKE.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableN_SITAUKE.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTORIHIKI_CODENull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.TORIHIKI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTORIHIKI_CODENull()
            Me(Me.tableN_SITAUKE.TORIHIKI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTORIHIKI_NAMENull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.TORIHIKI_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTORIHIKI_NAMENull()
            Me(Me.tableN_SITAUKE.TORIHIKI_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_END_FLGNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.GENBA_END_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_END_FLGNull()
            Me(Me.tableN_SITAUKE.GENBA_END_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEND_STATENull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.END_STATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEND_STATENull()
            Me(Me.tableN_SITAUKE.END_STATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIME_FLGNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.SHIME_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIME_FLGNull()
            Me(Me.tableN_SITAUKE.SHIME_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNITEI_CODENull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.NITEI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNITEI_CODENull()
            Me(Me.tableN_SITAUKE.NITEI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_CODENull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.GENBA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_CODENull()
            Me(Me.tableN_SITAUKE.GENBA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_NAMENull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.GENBA_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_NAMENull()
            Me(Me.tableN_SITAUKE.GENBA_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIME_STARTNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.TIME_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIME_STARTNull()
            Me(Me.tableN_SITAUKE.TIME_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIME_ENDNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.TIME_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIME_ENDNull()
            Me(Me.tableN_SITAUKE.TIME_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIME_KYUKEINull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.TIME_KYUKEIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIME_KYUKEINull()
            Me(Me.tableN_SITAUKE.TIME_KYUKEIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIME_CHIKOKUNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.TIME_CHIKOKUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIME_CHIKOKUNull()
            Me(Me.tableN_SITAUKE.TIME_CHIKOKUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIME_ZANGYONull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.TIME_ZANGYOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIME_ZANGYONull()
            Me(Me.tableN_SITAUKE.TIME_ZANGYOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUKE_CODENull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.UKE_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUKE_CODENull()
            Me(Me.tableN_SITAUKE.UKE_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUKE_NAMENull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.UKE_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUKE_NAMENull()
            Me(Me.tableN_SITAUKE.UKE_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUKE_BIKOUNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.UKE_BIKOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUKE_BIKOUNull()
            Me(Me.tableN_SITAUKE.UKE_BIKOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOYANull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.OYAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOYANull()
            Me(Me.tableN_SITAUKE.OYAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYOHIN_NAMENull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.SYOHIN_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYOHIN_NAMENull()
            Me(Me.tableN_SITAUKE.SYOHIN_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAGYO_NAMENull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.SAGYO_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAGYO_NAMENull()
            Me(Me.tableN_SITAUKE.SAGYO_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAGYO_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.SAGYO_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAGYO_NAME2Null()
            Me(Me.tableN_SITAUKE.SAGYO_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYASUNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.SYASUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYASUNull()
            Me(Me.tableN_SITAUKE.SYASUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNINZUNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.NINZUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNINZUNull()
            Me(Me.tableN_SITAUKE.NINZUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOSUNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.KOSUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOSUNull()
            Me(Me.tableN_SITAUKE.KOSUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_KAINull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.MONEY_KAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_KAINull()
            Me(Me.tableN_SITAUKE.MONEY_KAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_URINull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.MONEY_URIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_URINull()
            Me(Me.tableN_SITAUKE.MONEY_URIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_KAI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.MONEY_KAI_ZanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_KAI_ZanNull()
            Me(Me.tableN_SITAUKE.MONEY_KAI_ZanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_URI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.MONEY_URI_ZanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_URI_ZanNull()
            Me(Me.tableN_SITAUKE.MONEY_URI_ZanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_KAI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.MONEY_KAI_CikokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_KAI_CikokuNull()
            Me(Me.tableN_SITAUKE.MONEY_KAI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_URI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.MONEY_URI_CikokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_URI_CikokuNull()
            Me(Me.tableN_SITAUKE.MONEY_URI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU_KAINull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.JITU_KAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU_KAINull()
            Me(Me.tableN_SITAUKE.JITU_KAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU_URINull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.JITU_URIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU_URINull()
            Me(Me.tableN_SITAUKE.JITU_URIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU_KAI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.JITU_KAI_ZanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU_KAI_ZanNull()
            Me(Me.tableN_SITAUKE.JITU_KAI_ZanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU_URI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.JITU_URI_ZanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU_URI_ZanNull()
            Me(Me.tableN_SITAUKE.JITU_URI_ZanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU_KAI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.JITU_KAI_CikokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU_KAI_CikokuNull()
            Me(Me.tableN_SITAUKE.JITU_KAI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU_URI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableN_SITAUKE.JITU_URI_CikokuColumn)
        End Function
        
    End Class
    
End Class
