Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_KAISYARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTK_TANTOU_FURINull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.TK_TANTOU_FURIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTK_TANTOU_FURINull()
            Me(Me.tableT_KAISYA.TK_TANTOU_FURIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTK_TANTOU_TELNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.TK_TANTOU_TELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTK_TANTOU_TELNull()
            Me(Me.tableT_KAISYA.TK_TANTOU_TELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTK_TANTOU_KEITAINull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.TK_TANTOU_KEITAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTK_TANTOU_KEITAINull()
            Me(Me.tableT_KAISYA.TK_TANTOU_KEITAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTK_TANTOU_MAILNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.TK_TANTOU_MAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTK_TANTOU_MAILNull()
            Me(Me.tableT_KAISYA.TK_TANTOU_MAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKEISYOUNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.KEISYOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKEISYOUNull()
            Me(Me.tableT_KAISYA.KEISYOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIME_Gyoumu_1Null() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.SHIME_Gyoumu_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIME_Gyoumu_1Null()
            Me(Me.tableT_KAISYA.SHIME_Gyoumu_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIME_Seikyu_1Null() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.SHIME_Seikyu_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIME_Seikyu_1Null()
            Me(Me.tableT_KAISYA.SHIME_Seikyu_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIME_Nyukin_1Null() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.SHIME_Nyukin_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIME_Nyukin_1Null()
            Me(Me.tableT_KAISYA.SHIME_Nyukin_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIME_Gyoumu_2Null() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.SHIME_Gyoumu_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIME_Gyoumu_2Null()
            Me(Me.tableT_KAISYA.SHIME_Gyoumu_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIME_Seikyu_2Null() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.SHIME_Seikyu_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIME_Seikyu_2Null()
            Me(Me.tableT_KAISYA.SHIME_Seikyu_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIME_Nyukin_2Null() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.SHIME_Nyukin_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIME_Nyukin_2Null()
            Me(Me.tableT_KAISYA.SHIME_Nyukin_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIME_Gyoumu_3Null() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.SHIME_Gyoumu_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIME_Gyoumu_3Null()
            Me(Me.tableT_KAISYA.SHIME_Gyoumu_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIME_Seikyu_3Null() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.SHIME_Seikyu_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIME_Seikyu_3Null()
            Me(Me.tableT_KAISYA.SHIME_Seikyu_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIME_Nyukin_3Null() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.SHIME_Nyukin_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIME_Nyukin_3Null()
            Me(Me.tableT_KAISYA.SHIME_Nyukin_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKAISYA_JYUSYO_FURINull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.KAISYA_JYUSYO_FURIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKAISYA_JYUSYO_FURINull()
            Me(Me.tableT_KAISYA.KAISYA_JYUSYO_FURIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTK_DAIHYO_NAMENull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.TK_DAIHYO_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTK_DAIHYO_NAMENull()
            Me(Me.tableT_KAISYA.TK_DAIHYO_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTK_DAIHYO_FURINull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.TK_DAIHYO_FURIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTK_DAIHYO_FURINull()
            Me(Me.tableT_KAISYA.TK_DAIHYO_FURIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTK_DAIHYO_PFLGNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.TK_DAIHYO_PFLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTK_DAIHYO_PFLGNull()
            Me(Me.tableT_KAISYA.TK_DAIHYO_PFLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTK_TANTOU_PFLGNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.TK_TANTOU_PFLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTK_TANTOU_PFLGNull()
            Me(Me.tableT_KAISYA.TK_TANTOU_PFLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKAISYA_ZAHYOUNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.KAISYA_ZAHYOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKAISYA_ZAHYOUNull()
            Me(Me.tableT_KAISYA.KAISYA_ZAHYOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOTO_UKE_FlgNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.MOTO_UKE_FlgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOTO_UKE_FlgNull()
            Me(Me.tableT_KAISYA.MOTO_UKE_FlgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSITA_UKE_FlgNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.SITA_UKE_FlgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSITA_UKE_FlgNull()
            Me(Me.tableT_KAISYA.SITA_UKE_FlgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPE_SNull() As Boolean
            Return Me.IsNull(Me.tableT_KAISYA.TYPE_SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPE_SNull()
            Me(Me.tableT_KAISYA.TYPE_SColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class T_TANTOURow
        Inherits Global.System.Data.DataRow
        
        Private tableT_TANTOU As T_TANTOUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_TANTOU = CType(Me.Table,T_TANTOUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableT_TANTOU.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableT_TANTOU.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TANTOU.JISYA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_TANTOU' にある列 'JISYA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TANTOU.JISYA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TORIHIKI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TANTOU.TORIHIKI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_TANTOU' にある列 'TORIHIKI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TANTOU.TORIHIKI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TANTOU_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TANTOU.TANTOU_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_TANTOU' にある列 'TANTOU_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TANTOU.TANTOU_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TANTOU.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_TANTOU' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TANTOU.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TANTOU.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_TANTOU' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TANTOU.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_TANTOU.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_TANTOU' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TANTOU.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGE_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_TANTOU.CHANGE_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_TANTOU' にある列 'CHANGE_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TANTOU.CHANGE_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TANTOU_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TANTOU.TANTOU_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_TANTOU' にある列 'TANTOU_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TANTOU.TANTOU_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TANTOU_FURI() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TANTOU.TANTOU_FURIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_TANTOU' にある列 'TANTOU_FURI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TANTOU.TANTOU_FURIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KEISYOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TANTOU.KEISYOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_TANTOU' にある列 'KEISYOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TANTOU.KEISYOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TANTOU_YUBIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TANTOU.TANTOU_YUBINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_TANTOU' にある列 'TANTOU_YUBIN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TANTOU.TANTOU_YUBINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TANTOU_JYUSYO1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TANTOU.TANTOU_JYUSYO1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_TANTOU' にある列 'TANTOU_JYUSYO1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TANTOU.TANTOU_JYUSYO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TANTOU_JYUSYO2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TANTOU.TANTOU_JYUSYO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_TANTOU' にある列 'TANTOU_JYUSYO2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TANTOU.TANTOU_JYUSYO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TANTOU_KEITAI() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TANTOU.TANTOU_KEITAIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_TANTOU' にある列 'TANTOU_KEITAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TANTOU.TANTOU_KEITAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TANTOU_TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TANTOU.TANTOU_TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_TANTOU' にある列 'TANTOU_TEL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TANTOU.TANTOU_TELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TANTOU_FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TANTOU.TANTOU_FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_TANTOU' にある列 'TANTOU_FAX' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TANTOU.TANTOU_FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TANTOU_BIRTH_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_TANTOU.TANTOU_BIRTH_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_TANTOU' にある列 'TANTOU_BIRTH_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TANTOU.TANTOU_BIRTH_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TANTOU_BIKOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TANTOU.TANTOU_BIKOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_TANTOU' にある列 'TANTOU_BIKOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TANTOU.TANTOU_BIKOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TANTOU_KEITAI_MAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_TANTOU.TANTOU_KEITAI_MAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_TANTOU' にある列 'TANTOU_KEITAI_MAIL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_TANTOU.TANTOU_KEITAI_MAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_CODENull() As Boolean
            Return Me.IsNull(Me.tableT_TANTOU.JISYA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_CODENull()
            Me(Me.tableT_TANTOU.JISYA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTORIHIKI_CODENull() As Boolean
            Return Me.IsNull(Me.tableT_TANTOU.TORIHIKI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTORIHIKI_CODENull()
            Me(Me.tableT_TANTOU.TORIHIKI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTANTOU_CODENull() As Boolean
            Return Me.IsNull(Me.tableT_TANTOU.TANTOU_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTANTOU_CODENull()
            Me(Me.tableT_TANTOU.TANTOU_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableT_TANTOU.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableT_TANTOU.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableT_TANTOU.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableT_TANTOU.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableT_TANTOU.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableT_TANTOU.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGE_DAYNull() As Boolean
            Return Me.IsNull(Me.tableT_TANTOU.CHANGE_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGE_DAYNull()
            Me(Me.tableT_TANTOU.CHANGE_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTANTOU_NAMENull() As Boolean
            Return Me.IsNull(Me.tableT_TANTOU.TANTOU_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTANTOU_NAMENull()
            Me(Me.tableT_TANTOU.TANTOU_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTANTOU_FURINull() As Boolean
            Return Me.IsNull(Me.tableT_TANTOU.TANTOU_FURIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTANTOU_FURINull()
            Me(Me.tableT_TANTOU.TANTOU_FURIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKEISYOUNull() As Boolean
            Return Me.IsNull(Me.tableT_TANTOU.KEISYOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKEISYOUNull()
            Me(Me.tableT_TANTOU.KEISYOUColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
