Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_SYAIN_YOTEIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_SYOHIN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SA_SYOHIN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SA_SYOHIN_NAME' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SA_SYOHIN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_SAGYO_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SA_SAGYO_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SA_SAGYO_NAME' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SA_SAGYO_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_JITU_KAI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_KAIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SA_JITU_KAI' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_KAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_JITU_URI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_URIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SA_JITU_URI' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_URIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_JITU_KAI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_KAI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SA_JITU_KAI_Zan' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_KAI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_JITU_URI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_URI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SA_JITU_URI_Zan' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_URI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_JITU_KAI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_KAI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SA_JITU_KAI_Cikoku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_KAI_CikokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_JITU_URI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_URI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SA_JITU_URI_Cikoku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_URI_CikokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_JITU__Add_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SA_JITU__Add_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SA_JITU__Add_NAME' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SA_JITU__Add_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_JITU_KAI_Add() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_KAI_AddColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SA_JITU_KAI_Add' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_KAI_AddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_JITU_URI_Add() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_URI_AddColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SA_JITU_URI_Add' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_URI_AddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU_TIME_KYUKEI() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.JITU_TIME_KYUKEIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'JITU_TIME_KYUKEI' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.JITU_TIME_KYUKEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property END_STATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.END_STATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'END_STATE' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.END_STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_SAGYO_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SA_SAGYO_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SA_SAGYO_NAME2' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SA_SAGYO_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_SeikyuV_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SA_SeikyuV_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SA_SeikyuV_FLG' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SA_SeikyuV_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OYA() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.OYAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'OYA' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.OYAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_MEISAI_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SA_MEISAI_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SA_MEISAI_FLG' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SA_MEISAI_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.JISYA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_CODENull()
            Me(Me.tableJ_SYAIN_YOTEI.JISYA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SYAIN_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_CODENull()
            Me(Me.tableJ_SYAIN_YOTEI.SYAIN_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableJ_SYAIN_YOTEI.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableJ_SYAIN_YOTEI.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableJ_SYAIN_YOTEI.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGE_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.CHANGE_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGE_DAYNull()
            Me(Me.tableJ_SYAIN_YOTEI.CHANGE_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSET_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SET_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSET_DAYNull()
            Me(Me.tableJ_SYAIN_YOTEI.SET_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS_YOTEI_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.S_YOTEI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS_YOTEI_CODENull()
            Me(Me.tableJ_SYAIN_YOTEI.S_YOTEI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSY_YOUBINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SY_YOUBIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSY_YOUBINull()
            Me(Me.tableJ_SYAIN_YOTEI.SY_YOUBIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSY_DAY_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SY_DAY_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSY_DAY_CLASSNull()
            Me(Me.tableJ_SYAIN_YOTEI.SY_DAY_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSY_YOTEI_FLG1Null() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SY_YOTEI_FLG1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSY_YOTEI_FLG1Null()
            Me(Me.tableJ_SYAIN_YOTEI.SY_YOTEI_FLG1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSY_YOTEI_FLG2Null() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SY_YOTEI_FLG2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSY_YOTEI_FLG2Null()
            Me(Me.tableJ_SYAIN_YOTEI.SY_YOTEI_FLG2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSY_DAY_BIKOUNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SY_DAY_BIKOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSY_DAY_BIKOUNull()
            Me(Me.tableJ_SYAIN_YOTEI.SY_DAY_BIKOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNITEI_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.NITEI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNITEI_CODENull()
            Me(Me.tableJ_SYAIN_YOTEI.NITEI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TIME_STARTNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.N_TIME_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TIME_STARTNull()
            Me(Me.tableJ_SYAIN_YOTEI.N_TIME_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TIME_ENDNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.N_TIME_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TIME_ENDNull()
            Me(Me.tableJ_SYAIN_YOTEI.N_TIME_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TORIHIKI_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.N_TORIHIKI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TORIHIKI_CODENull()
            Me(Me.tableJ_SYAIN_YOTEI.N_TORIHIKI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_GENBA_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.N_GENBA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_GENBA_CODENull()
            Me(Me.tableJ_SYAIN_YOTEI.N_GENBA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_END_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SYAIN_END_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_END_FLGNull()
            Me(Me.tableJ_SYAIN_YOTEI.SYAIN_END_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_SHIME_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SYAIN_SHIME_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_SHIME_FLGNull()
            Me(Me.tableJ_SYAIN_YOTEI.SYAIN_SHIME_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU_TIME_STARTNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.JITU_TIME_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU_TIME_STARTNull()
            Me(Me.tableJ_SYAIN_YOTEI.JITU_TIME_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU_TIME_ENDNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.JITU_TIME_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU_TIME_ENDNull()
            Me(Me.tableJ_SYAIN_YOTEI.JITU_TIME_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHIKOKU_TIMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.CHIKOKU_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHIKOKU_TIMENull()
            Me(Me.tableJ_SYAIN_YOTEI.CHIKOKU_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZANGYO_TIMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.ZANGYO_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZANGYO_TIMENull()
            Me(Me.tableJ_SYAIN_YOTEI.ZANGYO_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_NAMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SYAIN_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_NAMENull()
            Me(Me.tableJ_SYAIN_YOTEI.SYAIN_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_FURINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SYAIN_FURIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_FURINull()
            Me(Me.tableJ_SYAIN_YOTEI.SYAIN_FURIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_MONEY_KAINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SA_MONEY_KAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_MONEY_KAINull()
            Me(Me.tableJ_SYAIN_YOTEI.SA_MONEY_KAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_MONEY_URINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SA_MONEY_URIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_MONEY_URINull()
            Me(Me.tableJ_SYAIN_YOTEI.SA_MONEY_URIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_MONEY_KAI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SA_MONEY_KAI_ZanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_MONEY_KAI_ZanNull()
            Me(Me.tableJ_SYAIN_YOTEI.SA_MONEY_KAI_ZanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_MONEY_URI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SA_MONEY_URI_ZanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_MONEY_URI_ZanNull()
            Me(Me.tableJ_SYAIN_YOTEI.SA_MONEY_URI_ZanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_MONEY_KAI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SA_MONEY_KAI_CikokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_MONEY_KAI_CikokuNull()
            Me(Me.tableJ_SYAIN_YOTEI.SA_MONEY_KAI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_MONEY_URI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SA_MONEY_URI_CikokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_MONEY_URI_CikokuNull()
            Me(Me.tableJ_SYAIN_YOTEI.SA_MONEY_URI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_SYOHIN_NAMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SA_SYOHIN_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_SYOHIN_NAMENull()
            Me(Me.tableJ_SYAIN_YOTEI.SA_SYOHIN_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_SAGYO_NAMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SA_SAGYO_NAMEColumn)
        End Function
        
    End Class
    
End Class
