Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_KAISYARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIME_Seikyu_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.SHIME_Seikyu_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'SHIME_Seikyu_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.SHIME_Seikyu_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIME_Nyukin_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.SHIME_Nyukin_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'SHIME_Nyukin_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.SHIME_Nyukin_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIME_Gyoumu_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.SHIME_Gyoumu_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'SHIME_Gyoumu_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.SHIME_Gyoumu_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIME_Seikyu_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.SHIME_Seikyu_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'SHIME_Seikyu_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.SHIME_Seikyu_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIME_Nyukin_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.SHIME_Nyukin_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'SHIME_Nyukin_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.SHIME_Nyukin_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIME_Gyoumu_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.SHIME_Gyoumu_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'SHIME_Gyoumu_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.SHIME_Gyoumu_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIME_Seikyu_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.SHIME_Seikyu_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'SHIME_Seikyu_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.SHIME_Seikyu_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIME_Nyukin_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.SHIME_Nyukin_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'SHIME_Nyukin_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.SHIME_Nyukin_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KAISYA_JYUSYO_FURI() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.KAISYA_JYUSYO_FURIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'KAISYA_JYUSYO_FURI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.KAISYA_JYUSYO_FURIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TK_DAIHYO_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.TK_DAIHYO_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'TK_DAIHYO_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.TK_DAIHYO_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TK_DAIHYO_FURI() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.TK_DAIHYO_FURIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'TK_DAIHYO_FURI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.TK_DAIHYO_FURIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TK_DAIHYO_PFLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.TK_DAIHYO_PFLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'TK_DAIHYO_PFLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.TK_DAIHYO_PFLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TK_TANTOU_PFLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.TK_TANTOU_PFLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'TK_TANTOU_PFLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.TK_TANTOU_PFLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KAISYA_ZAHYOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.KAISYA_ZAHYOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'KAISYA_ZAHYOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.KAISYA_ZAHYOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOTO_UKE_Flg() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.MOTO_UKE_FlgColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'MOTO_UKE_Flg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.MOTO_UKE_FlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SITA_UKE_Flg() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.SITA_UKE_FlgColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'SITA_UKE_Flg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.SITA_UKE_FlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE_S() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.TYPE_SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'TYPE_S' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.TYPE_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_CODENull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.JISYA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_CODENull()
            Me(Me.tableT_KAISYA.JISYA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTORIHIKI_CODENull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.TORIHIKI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTORIHIKI_CODENull()
            Me(Me.tableT_KAISYA.TORIHIKI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTORIHIKI_NAMENull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.TORIHIKI_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTORIHIKI_NAMENull()
            Me(Me.tableT_KAISYA.TORIHIKI_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTORIHIKI_NAME_SNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.TORIHIKI_NAME_SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTORIHIKI_NAME_SNull()
            Me(Me.tableT_KAISYA.TORIHIKI_NAME_SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableT_KAISYA.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableT_KAISYA.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableT_KAISYA.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGE_DAYNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.CHANGE_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGE_DAYNull()
            Me(Me.tableT_KAISYA.CHANGE_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHONTEN_FLGNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.HONTEN_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHONTEN_FLGNull()
            Me(Me.tableT_KAISYA.HONTEN_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHONTEN_CODENull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.HONTEN_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHONTEN_CODENull()
            Me(Me.tableT_KAISYA.HONTEN_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHONTEN_NAMENull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.HONTEN_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHONTEN_NAMENull()
            Me(Me.tableT_KAISYA.HONTEN_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHONTEN_FURINull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.HONTEN_FURIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHONTEN_FURINull()
            Me(Me.tableT_KAISYA.HONTEN_FURIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHONTEN_PFLGNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.HONTEN_PFLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHONTEN_PFLGNull()
            Me(Me.tableT_KAISYA.HONTEN_PFLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHITEN_FLGNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.SHITEN_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHITEN_FLGNull()
            Me(Me.tableT_KAISYA.SHITEN_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHITEN_CODENull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.SHITEN_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHITEN_CODENull()
            Me(Me.tableT_KAISYA.SHITEN_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHITEN_NAMENull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.SHITEN_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHITEN_NAMENull()
            Me(Me.tableT_KAISYA.SHITEN_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHITEN_FURINull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.SHITEN_FURIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHITEN_FURINull()
            Me(Me.tableT_KAISYA.SHITEN_FURIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHITEN_PFLGNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.SHITEN_PFLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHITEN_PFLGNull()
            Me(Me.tableT_KAISYA.SHITEN_PFLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUSYO1Null() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.BUSYO1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUSYO1Null()
            Me(Me.tableT_KAISYA.BUSYO1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUSYO1_PFLGNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.BUSYO1_PFLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUSYO1_PFLGNull()
            Me(Me.tableT_KAISYA.BUSYO1_PFLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUSYO2Null() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.BUSYO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUSYO2Null()
            Me(Me.tableT_KAISYA.BUSYO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUSYO2_PFLGNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.BUSYO2_PFLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUSYO2_PFLGNull()
            Me(Me.tableT_KAISYA.BUSYO2_PFLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEIKYU_DAYNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.SEIKYU_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEIKYU_DAYNull()
            Me(Me.tableT_KAISYA.SEIKYU_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNYUKIN_DAYNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.NYUKIN_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNYUKIN_DAYNull()
            Me(Me.tableT_KAISYA.NYUKIN_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKAISYA_YUBINNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.KAISYA_YUBINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKAISYA_YUBINNull()
            Me(Me.tableT_KAISYA.KAISYA_YUBINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKAISYA_JYUSYO1Null() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.KAISYA_JYUSYO1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKAISYA_JYUSYO1Null()
            Me(Me.tableT_KAISYA.KAISYA_JYUSYO1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKAISYA_JYUSYO2Null() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.KAISYA_JYUSYO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKAISYA_JYUSYO2Null()
            Me(Me.tableT_KAISYA.KAISYA_JYUSYO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKAISYA_TEL1Null() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.KAISYA_TEL1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKAISYA_TEL1Null()
            Me(Me.tableT_KAISYA.KAISYA_TEL1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKAISYA_TEL2Null() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.KAISYA_TEL2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKAISYA_TEL2Null()
            Me(Me.tableT_KAISYA.KAISYA_TEL2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKAISYA_FAXNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.KAISYA_FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKAISYA_FAXNull()
            Me(Me.tableT_KAISYA.KAISYA_FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKAISYA_KEITAINull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.KAISYA_KEITAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKAISYA_KEITAINull()
            Me(Me.tableT_KAISYA.KAISYA_KEITAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKAISYA_MAILNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.KAISYA_MAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKAISYA_MAILNull()
            Me(Me.tableT_KAISYA.KAISYA_MAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKAISYA_URLNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.KAISYA_URLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKAISYA_URLNull()
            Me(Me.tableT_KAISYA.KAISYA_URLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKAISYA_MEMO1Null() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.KAISYA_MEMO1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKAISYA_MEMO1Null()
            Me(Me.tableT_KAISYA.KAISYA_MEMO1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKAISYA_MEMO2Null() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.KAISYA_MEMO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKAISYA_MEMO2Null()
            Me(Me.tableT_KAISYA.KAISYA_MEMO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKAISYA_BIKOUNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.KAISYA_BIKOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKAISYA_BIKOUNull()
            Me(Me.tableT_KAISYA.KAISYA_BIKOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTK_TANTOU_YAKUNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.TK_TANTOU_YAKUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTK_TANTOU_YAKUNull()
            Me(Me.tableT_KAISYA.TK_TANTOU_YAKUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTK_TANTOU_NAMENull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.TK_TANTOU_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTK_TANTOU_NAMENull()
            Me(Me.tableT_KAISYA.TK_TANTOU_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
