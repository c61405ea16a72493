Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VIEW_NITEI_CAR_LISTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZANGYO_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_CAR_LIST.ZANGYO_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_CAR_LIST' にある列 'ZANGYO_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_CAR_LIST.ZANGYO_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_MONEY_KAI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_KAIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_CAR_LIST' にある列 'C_MONEY_KAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_KAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_MONEY_URI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_URIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_CAR_LIST' にある列 'C_MONEY_URI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_URIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_MONEY_KAI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_KAI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_CAR_LIST' にある列 'C_MONEY_KAI_Zan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_KAI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_MONEY_URI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_URI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_CAR_LIST' にある列 'C_MONEY_URI_Zan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_URI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_MONEY_KAI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_KAI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_CAR_LIST' にある列 'C_MONEY_KAI_Cikoku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_KAI_CikokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_MONEY_URI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_URI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_CAR_LIST' にある列 'C_MONEY_URI_Cikoku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_CAR_LIST.C_MONEY_URI_CikokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU_KAI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_KAIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_CAR_LIST' にある列 'C_JITU_KAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_KAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU_URI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_URIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_CAR_LIST' にある列 'C_JITU_URI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_URIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU_KAI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_KAI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_CAR_LIST' にある列 'C_JITU_KAI_Zan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_KAI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU_URI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_URI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_CAR_LIST' にある列 'C_JITU_URI_Zan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_URI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU_KAI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_KAI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_CAR_LIST' にある列 'C_JITU_KAI_Cikoku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_KAI_CikokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU_URI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_URI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_CAR_LIST' にある列 'C_JITU_URI_Cikoku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_URI_CikokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU__Add_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU__Add_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_CAR_LIST' にある列 'C_JITU__Add_NAME' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU__Add_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU_KAI_Add() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_KAI_AddColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_CAR_LIST' にある列 'C_JITU_KAI_Add' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_KAI_AddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU_URI_Add() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_URI_AddColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_CAR_LIST' にある列 'C_JITU_URI_Add' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_CAR_LIST.C_JITU_URI_AddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TORIHIKI_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_CAR_LIST.TORIHIKI_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_CAR_LIST' にある列 'TORIHIKI_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_CAR_LIST.TORIHIKI_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_CAR_LIST.GENBA_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_CAR_LIST' にある列 'GENBA_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_CAR_LIST.GENBA_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAGYO_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_CAR_LIST.SAGYO_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_CAR_LIST' にある列 'SAGYO_NAME2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_CAR_LIST.SAGYO_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property END_STATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_CAR_LIST.END_STATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_CAR_LIST' にある列 'END_STATE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_CAR_LIST.END_STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SeikyuV_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_CAR_LIST.C_SeikyuV_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_CAR_LIST' にある列 'C_SeikyuV_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_CAR_LIST.C_SeikyuV_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_CODENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.JISYA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_CODENull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.JISYA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_CODENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.CAR_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_CODENull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.CAR_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGE_DAYNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.CHANGE_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGE_DAYNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.CHANGE_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_TYPENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.CAR_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_TYPENull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.CAR_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_NAMENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.CAR_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_NAMENull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.CAR_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_NONull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.CAR_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_NONull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.CAR_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSET_DAYNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.SET_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSET_DAYNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.SET_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSY_YOUBINull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.SY_YOUBIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSY_YOUBINull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.SY_YOUBIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSY_DAY_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.SY_DAY_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSY_DAY_CLASSNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.SY_DAY_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSY_YOTEI_FLG1Null() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.SY_YOTEI_FLG1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSY_YOTEI_FLG1Null()
            Me(Me.tableVIEW_NITEI_CAR_LIST.SY_YOTEI_FLG1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSY_DAY_BIKOUNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.SY_DAY_BIKOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSY_DAY_BIKOUNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.SY_DAY_BIKOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNITEI_CODENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.NITEI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNITEI_CODENull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.NITEI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TORIHIKI_CODENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.N_TORIHIKI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TORIHIKI_CODENull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.N_TORIHIKI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_GENBA_CODENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.N_GENBA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_GENBA_CODENull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.N_GENBA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TIME_STARTNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.N_TIME_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TIME_STARTNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.N_TIME_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TIME_ENDNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.N_TIME_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TIME_ENDNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.N_TIME_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_END_FLGNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.CAR_END_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_END_FLGNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.CAR_END_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_SHIME_FLGNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.CAR_SHIME_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_SHIME_FLGNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.CAR_SHIME_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU_TIME_STARTNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.JITU_TIME_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU_TIME_STARTNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.JITU_TIME_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU_TIME_ENDNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.JITU_TIME_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU_TIME_ENDNull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.JITU_TIME_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU_TIME_KYUKEINull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.JITU_TIME_KYUKEIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU_TIME_KYUKEINull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.JITU_TIME_KYUKEIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHIKOKU_TIMENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.CHIKOKU_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHIKOKU_TIMENull()
            Me(Me.tableVIEW_NITEI_CAR_LIST.CHIKOKU_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZANGYO_TIMENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_CAR_LIST.ZANGYO_TIMEColumn)
        End Function
        
    End Class
    
End Class
