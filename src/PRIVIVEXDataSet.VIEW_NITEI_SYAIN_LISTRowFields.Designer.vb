Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VIEW_NITEI_SYAIN_LISTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.JISYA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'JISYA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.JISYA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.SYAIN_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'SYAIN_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.SYAIN_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S_YOTEI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.S_YOTEI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'S_YOTEI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.S_YOTEI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.SYAIN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'SYAIN_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.SYAIN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_FURI() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.SYAIN_FURIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'SYAIN_FURI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.SYAIN_FURIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGE_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.CHANGE_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'CHANGE_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.CHANGE_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SET_DAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.SET_DAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'SET_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.SET_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SY_YOUBI() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.SY_YOUBIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'SY_YOUBI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.SY_YOUBIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SY_DAY_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.SY_DAY_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'SY_DAY_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.SY_DAY_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SY_YOTEI_FLG1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.SY_YOTEI_FLG1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'SY_YOTEI_FLG1' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.SY_YOTEI_FLG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SY_YOTEI_FLG2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.SY_YOTEI_FLG2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'SY_YOTEI_FLG2' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.SY_YOTEI_FLG2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SY_DAY_BIKOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.SY_DAY_BIKOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'SY_DAY_BIKOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.SY_DAY_BIKOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NITEI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.NITEI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'NITEI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.NITEI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TIME_START() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.N_TIME_STARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'N_TIME_START' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.N_TIME_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TIME_END() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.N_TIME_ENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'N_TIME_END' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.N_TIME_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TORIHIKI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.N_TORIHIKI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'N_TORIHIKI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.N_TORIHIKI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_GENBA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.N_GENBA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'N_GENBA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.N_GENBA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_END_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.SYAIN_END_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'SYAIN_END_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.SYAIN_END_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_SHIME_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.SYAIN_SHIME_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'SYAIN_SHIME_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.SYAIN_SHIME_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU_TIME_START() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.JITU_TIME_STARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'JITU_TIME_START' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.JITU_TIME_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU_TIME_END() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.JITU_TIME_ENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'JITU_TIME_END' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.JITU_TIME_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHIKOKU_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.CHIKOKU_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'CHIKOKU_TIME' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.CHIKOKU_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZANGYO_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.ZANGYO_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'ZANGYO_TIME' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.ZANGYO_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TORIHIKI_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.TORIHIKI_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'TORIHIKI_NAME' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.TORIHIKI_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.GENBA_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'GENBA_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.GENBA_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU_TIME_KYUKEI() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.JITU_TIME_KYUKEIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'JITU_TIME_KYUKEI' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.JITU_TIME_KYUKEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_SYOHIN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_SYOHIN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'SA_SYOHIN_NAME' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_SYOHIN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_SAGYO_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_SAGYO_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'SA_SAGYO_NAME' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_SAGYO_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_MONEY_KAI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_MONEY_KAIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'SA_MONEY_KAI' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_MONEY_KAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_MONEY_URI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_MONEY_URIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'SA_MONEY_URI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_MONEY_URIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_MONEY_KAI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_MONEY_KAI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'SA_MONEY_KAI_Zan' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_MONEY_KAI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_MONEY_URI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_MONEY_URI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'SA_MONEY_URI_Zan' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_MONEY_URI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_MONEY_KAI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_MONEY_KAI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'SA_MONEY_KAI_Cikoku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_MONEY_KAI_CikokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_MONEY_URI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_MONEY_URI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_SYAIN_LIST' にある列 'SA_MONEY_URI_Cikoku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_SYAIN_LIST.SA_MONEY_URI_CikokuColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
