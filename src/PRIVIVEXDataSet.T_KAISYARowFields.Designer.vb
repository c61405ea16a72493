Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_KAISYARow
        Inherits Global.System.Data.DataRow
        
        Private tableT_KAISYA As T_KAISYADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TORIHIKI_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.TORIHIKI_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'TORIHIKI_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.TORIHIKI_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TORIHIKI_NAME_S() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.TORIHIKI_NAME_SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'TORIHIKI_NAME_S' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.TORIHIKI_NAME_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGE_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.CHANGE_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'CHANGE_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.CHANGE_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HONTEN_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.HONTEN_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'HONTEN_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.HONTEN_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HONTEN_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.HONTEN_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'HONTEN_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.HONTEN_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HONTEN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.HONTEN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'HONTEN_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.HONTEN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HONTEN_FURI() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.HONTEN_FURIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'HONTEN_FURI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.HONTEN_FURIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HONTEN_PFLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.HONTEN_PFLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'HONTEN_PFLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.HONTEN_PFLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHITEN_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.SHITEN_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'SHITEN_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.SHITEN_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHITEN_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.SHITEN_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'SHITEN_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.SHITEN_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHITEN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.SHITEN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'SHITEN_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.SHITEN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHITEN_FURI() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.SHITEN_FURIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'SHITEN_FURI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.SHITEN_FURIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHITEN_PFLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.SHITEN_PFLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'SHITEN_PFLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.SHITEN_PFLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUSYO1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.BUSYO1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'BUSYO1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.BUSYO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUSYO1_PFLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.BUSYO1_PFLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'BUSYO1_PFLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.BUSYO1_PFLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUSYO2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.BUSYO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'BUSYO2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.BUSYO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUSYO2_PFLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.BUSYO2_PFLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'BUSYO2_PFLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.BUSYO2_PFLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEIKYU_DAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.SEIKYU_DAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'SEIKYU_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.SEIKYU_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NYUKIN_DAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.NYUKIN_DAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'NYUKIN_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.NYUKIN_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KAISYA_YUBIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.KAISYA_YUBINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'KAISYA_YUBIN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.KAISYA_YUBINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KAISYA_JYUSYO1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.KAISYA_JYUSYO1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'KAISYA_JYUSYO1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.KAISYA_JYUSYO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KAISYA_JYUSYO2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.KAISYA_JYUSYO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'KAISYA_JYUSYO2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.KAISYA_JYUSYO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KAISYA_TEL1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.KAISYA_TEL1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'KAISYA_TEL1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.KAISYA_TEL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KAISYA_TEL2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.KAISYA_TEL2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'KAISYA_TEL2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.KAISYA_TEL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KAISYA_FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.KAISYA_FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'KAISYA_FAX' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.KAISYA_FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KAISYA_KEITAI() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.KAISYA_KEITAIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'KAISYA_KEITAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.KAISYA_KEITAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KAISYA_MAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.KAISYA_MAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'KAISYA_MAIL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.KAISYA_MAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KAISYA_URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.KAISYA_URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'KAISYA_URL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.KAISYA_URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KAISYA_MEMO1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.KAISYA_MEMO1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'KAISYA_MEMO1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.KAISYA_MEMO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KAISYA_MEMO2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.KAISYA_MEMO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'KAISYA_MEMO2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.KAISYA_MEMO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KAISYA_BIKOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.KAISYA_BIKOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'KAISYA_BIKOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.KAISYA_BIKOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TK_TANTOU_YAKU() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.TK_TANTOU_YAKUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'TK_TANTOU_YAKU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.TK_TANTOU_YAKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TK_TANTOU_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.TK_TANTOU_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'TK_TANTOU_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.TK_TANTOU_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TK_TANTOU_FURI() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.TK_TANTOU_FURIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'TK_TANTOU_FURI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.TK_TANTOU_FURIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TK_TANTOU_TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.TK_TANTOU_TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'TK_TANTOU_TEL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.TK_TANTOU_TELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TK_TANTOU_KEITAI() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.TK_TANTOU_KEITAIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'TK_TANTOU_KEITAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.TK_TANTOU_KEITAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TK_TANTOU_MAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.TK_TANTOU_MAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'TK_TANTOU_MAIL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.TK_TANTOU_MAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KEISYOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.KEISYOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'KEISYOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.KEISYOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIME_Gyoumu_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.SHIME_Gyoumu_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'SHIME_Gyoumu_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.SHIME_Gyoumu_1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
