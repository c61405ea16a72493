Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_CAR_YOTEIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU_TIME_END() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.JITU_TIME_ENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'JITU_TIME_END' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.JITU_TIME_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU_TIME_KYUKEI() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.JITU_TIME_KYUKEIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'JITU_TIME_KYUKEI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.JITU_TIME_KYUKEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHIKOKU_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.CHIKOKU_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'CHIKOKU_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.CHIKOKU_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZANGYO_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.ZANGYO_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'ZANGYO_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.ZANGYO_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TIME_START() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.N_TIME_STARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'N_TIME_START' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.N_TIME_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TIME_END() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.N_TIME_ENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'N_TIME_END' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.N_TIME_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property END_STATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.END_STATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'END_STATE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.END_STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAGYO_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.SAGYO_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'SAGYO_NAME2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.SAGYO_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SeikyuV_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.C_SeikyuV_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'C_SeikyuV_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.C_SeikyuV_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.JISYA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_CODENull()
            Me(Me.tableJ_CAR_YOTEI.JISYA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.CAR_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_CODENull()
            Me(Me.tableJ_CAR_YOTEI.CAR_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableJ_CAR_YOTEI.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableJ_CAR_YOTEI.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableJ_CAR_YOTEI.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGE_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.CHANGE_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGE_DAYNull()
            Me(Me.tableJ_CAR_YOTEI.CHANGE_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_TYPENull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.CAR_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_TYPENull()
            Me(Me.tableJ_CAR_YOTEI.CAR_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_NAMENull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.CAR_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_NAMENull()
            Me(Me.tableJ_CAR_YOTEI.CAR_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_NONull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.CAR_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_NONull()
            Me(Me.tableJ_CAR_YOTEI.CAR_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSET_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.SET_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSET_DAYNull()
            Me(Me.tableJ_CAR_YOTEI.SET_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSY_YOUBINull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.SY_YOUBIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSY_YOUBINull()
            Me(Me.tableJ_CAR_YOTEI.SY_YOUBIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSY_DAY_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.SY_DAY_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSY_DAY_CLASSNull()
            Me(Me.tableJ_CAR_YOTEI.SY_DAY_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSY_YOTEI_FLG1Null() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.SY_YOTEI_FLG1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSY_YOTEI_FLG1Null()
            Me(Me.tableJ_CAR_YOTEI.SY_YOTEI_FLG1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSY_DAY_BIKOUNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.SY_DAY_BIKOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSY_DAY_BIKOUNull()
            Me(Me.tableJ_CAR_YOTEI.SY_DAY_BIKOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNITEI_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.NITEI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNITEI_CODENull()
            Me(Me.tableJ_CAR_YOTEI.NITEI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TORIHIKI_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.N_TORIHIKI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TORIHIKI_CODENull()
            Me(Me.tableJ_CAR_YOTEI.N_TORIHIKI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_GENBA_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.N_GENBA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_GENBA_CODENull()
            Me(Me.tableJ_CAR_YOTEI.N_GENBA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_MONEY_KAINull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.C_MONEY_KAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_MONEY_KAINull()
            Me(Me.tableJ_CAR_YOTEI.C_MONEY_KAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_MONEY_URINull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.C_MONEY_URIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_MONEY_URINull()
            Me(Me.tableJ_CAR_YOTEI.C_MONEY_URIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_MONEY_KAI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.C_MONEY_KAI_ZanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_MONEY_KAI_ZanNull()
            Me(Me.tableJ_CAR_YOTEI.C_MONEY_KAI_ZanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_MONEY_URI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.C_MONEY_URI_ZanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_MONEY_URI_ZanNull()
            Me(Me.tableJ_CAR_YOTEI.C_MONEY_URI_ZanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_MONEY_KAI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.C_MONEY_KAI_CikokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_MONEY_KAI_CikokuNull()
            Me(Me.tableJ_CAR_YOTEI.C_MONEY_KAI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_MONEY_URI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.C_MONEY_URI_CikokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_MONEY_URI_CikokuNull()
            Me(Me.tableJ_CAR_YOTEI.C_MONEY_URI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_END_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.CAR_END_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_END_FLGNull()
            Me(Me.tableJ_CAR_YOTEI.CAR_END_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_SHIME_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.CAR_SHIME_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_SHIME_FLGNull()
            Me(Me.tableJ_CAR_YOTEI.CAR_SHIME_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_JITU_KAINull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.C_JITU_KAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_JITU_KAINull()
            Me(Me.tableJ_CAR_YOTEI.C_JITU_KAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_JITU_URINull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.C_JITU_URIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_JITU_URINull()
            Me(Me.tableJ_CAR_YOTEI.C_JITU_URIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_JITU_KAI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.C_JITU_KAI_ZanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_JITU_KAI_ZanNull()
            Me(Me.tableJ_CAR_YOTEI.C_JITU_KAI_ZanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_JITU_URI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.C_JITU_URI_ZanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_JITU_URI_ZanNull()
            Me(Me.tableJ_CAR_YOTEI.C_JITU_URI_ZanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_JITU_KAI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.C_JITU_KAI_CikokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_JITU_KAI_CikokuNull()
            Me(Me.tableJ_CAR_YOTEI.C_JITU_KAI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_JITU_URI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.C_JITU_URI_CikokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_JITU_URI_CikokuNull()
            Me(Me.tableJ_CAR_YOTEI.C_JITU_URI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_JITU__Add_NAMENull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.C_JITU__Add_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_JITU__Add_NAMENull()
            Me(Me.tableJ_CAR_YOTEI.C_JITU__Add_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_JITU_KAI_AddNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.C_JITU_KAI_AddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_JITU_KAI_AddNull()
            Me(Me.tableJ_CAR_YOTEI.C_JITU_KAI_AddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_JITU_URI_AddNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.C_JITU_URI_AddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_JITU_URI_AddNull()
            Me(Me.tableJ_CAR_YOTEI.C_JITU_URI_AddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU_TIME_STARTNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.JITU_TIME_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU_TIME_STARTNull()
            Me(Me.tableJ_CAR_YOTEI.JITU_TIME_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU_TIME_ENDNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.JITU_TIME_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU_TIME_ENDNull()
            Me(Me.tableJ_CAR_YOTEI.JITU_TIME_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU_TIME_KYUKEINull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.JITU_TIME_KYUKEIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU_TIME_KYUKEINull()
            Me(Me.tableJ_CAR_YOTEI.JITU_TIME_KYUKEIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHIKOKU_TIMENull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.CHIKOKU_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHIKOKU_TIMENull()
            Me(Me.tableJ_CAR_YOTEI.CHIKOKU_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZANGYO_TIMENull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.ZANGYO_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZANGYO_TIMENull()
            Me(Me.tableJ_CAR_YOTEI.ZANGYO_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TIME_STARTNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.N_TIME_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TIME_STARTNull()
            Me(Me.tableJ_CAR_YOTEI.N_TIME_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TIME_ENDNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.N_TIME_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TIME_ENDNull()
            Me(Me.tableJ_CAR_YOTEI.N_TIME_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEND_STATENull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.END_STATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEND_STATENull()
            Me(Me.tableJ_CAR_YOTEI.END_STATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAGYO_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.SAGYO_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAGYO_NAME2Null()
            Me(Me.tableJ_CAR_YOTEI.SAGYO_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SeikyuV_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR_YOTEI.C_SeikyuV_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SeikyuV_FLGNull()
            Me(Me.tableJ_CAR_YOTEI.C_SeikyuV_FLGColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VIEW_NITEI_SYAIN_LISTRow
        Inherits Global.System.Data.DataRow
        
        Private tableVIEW_NITEI_SYAIN_LIST As VIEW_NITEI_SYAIN_LISTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVIEW_NITEI_SYAIN_LIST = CType(Me.Table,VIEW_NITEI_SYAIN_LISTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
