Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_SYAINRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_MAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_MAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_MAIL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_MAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_GAKUREKI_KUBUN() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_GAKUREKI_KUBUNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_GAKUREKI_KUBUN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_GAKUREKI_KUBUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_TUKIN_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_TUKIN_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_TUKIN_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_TUKIN_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_TUKIN_MIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_TUKIN_MINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_TUKIN_MIN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_TUKIN_MINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_MOYORI_LINE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_MOYORI_LINEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_MOYORI_LINE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_MOYORI_LINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_MOYORI_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_MOYORI_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_MOYORI_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_MOYORI_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_MOYORI_EKI() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_MOYORI_EKIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_MOYORI_EKI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_MOYORI_EKIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_ZAHYOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_ZAHYOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_ZAHYOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_ZAHYOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_PHOTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_PHOTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_PHOTO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_PHOTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.JISYA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_CODENull()
            Me(Me.tableJ_SYAIN.JISYA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_CODENull()
            Me(Me.tableJ_SYAIN.SYAIN_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableJ_SYAIN.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableJ_SYAIN.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableJ_SYAIN.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGE_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.CHANGE_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGE_DAYNull()
            Me(Me.tableJ_SYAIN.CHANGE_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_NAMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_NAMENull()
            Me(Me.tableJ_SYAIN.SYAIN_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_FURINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_FURIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_FURINull()
            Me(Me.tableJ_SYAIN.SYAIN_FURIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKEISYOUNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.KEISYOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKEISYOUNull()
            Me(Me.tableJ_SYAIN.KEISYOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_YUBINNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_YUBINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_YUBINNull()
            Me(Me.tableJ_SYAIN.SYAIN_YUBINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_JYUSYO1Null() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_JYUSYO1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_JYUSYO1Null()
            Me(Me.tableJ_SYAIN.SYAIN_JYUSYO1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_JYUSYO2Null() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_JYUSYO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_JYUSYO2Null()
            Me(Me.tableJ_SYAIN.SYAIN_JYUSYO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_JYUSYO_FURINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_JYUSYO_FURIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_JYUSYO_FURINull()
            Me(Me.tableJ_SYAIN.SYAIN_JYUSYO_FURIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_KEITAINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_KEITAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_KEITAINull()
            Me(Me.tableJ_SYAIN.SYAIN_KEITAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_TELNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_TELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_TELNull()
            Me(Me.tableJ_SYAIN.SYAIN_TELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_FAXNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_FAXNull()
            Me(Me.tableJ_SYAIN.SYAIN_FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_BIRTH_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_BIRTH_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_BIRTH_DAYNull()
            Me(Me.tableJ_SYAIN.SYAIN_BIRTH_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_NYUSYA_KUBUNNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_NYUSYA_KUBUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_NYUSYA_KUBUNNull()
            Me(Me.tableJ_SYAIN.SYAIN_NYUSYA_KUBUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_KIKAN_STARTNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_KIKAN_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_KIKAN_STARTNull()
            Me(Me.tableJ_SYAIN.SYAIN_KIKAN_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_KIKAN_ENDNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_KIKAN_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_KIKAN_ENDNull()
            Me(Me.tableJ_SYAIN.SYAIN_KIKAN_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYU_KANOU_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYU_KANOU_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYU_KANOU_DAYNull()
            Me(Me.tableJ_SYAIN.SYU_KANOU_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_STATUSNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_STATUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_STATUSNull()
            Me(Me.tableJ_SYAIN.SYAIN_STATUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_HONSEKINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_HONSEKIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_HONSEKINull()
            Me(Me.tableJ_SYAIN.SYAIN_HONSEKIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_GAKUREKINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_GAKUREKIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_GAKUREKINull()
            Me(Me.tableJ_SYAIN.SYAIN_GAKUREKIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_SYOKUREKINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_SYOKUREKIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_SYOKUREKINull()
            Me(Me.tableJ_SYAIN.SYAIN_SYOKUREKIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_BIKOUNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_BIKOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_BIKOUNull()
            Me(Me.tableJ_SYAIN.SYAIN_BIKOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSINCYOUNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SINCYOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSINCYOUNull()
            Me(Me.tableJ_SYAIN.SINCYOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAIJYUNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.TAIJYUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAIJYUNull()
            Me(Me.tableJ_SYAIN.TAIJYUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATU_LOWNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.ATU_LOWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATU_LOWNull()
            Me(Me.tableJ_SYAIN.ATU_LOWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATU_TOPNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.ATU_TOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATU_TOPNull()
            Me(Me.tableJ_SYAIN.ATU_TOPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPHNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.PHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPHNull()
            Me(Me.tableJ_SYAIN.PHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsABNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.ABColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetABNull()
            Me(Me.tableJ_SYAIN.ABColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEYE_RNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.EYE_RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEYE_RNull()
            Me(Me.tableJ_SYAIN.EYE_RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEYE_LNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.EYE_LColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEYE_LNull()
            Me(Me.tableJ_SYAIN.EYE_LColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_OYA_NAMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_OYA_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_OYA_NAMENull()
            Me(Me.tableJ_SYAIN.SYAIN_OYA_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_OYA_FURINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_OYA_FURIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_OYA_FURINull()
            Me(Me.tableJ_SYAIN.SYAIN_OYA_FURIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_OYA_KEITAINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_OYA_KEITAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_OYA_KEITAINull()
            Me(Me.tableJ_SYAIN.SYAIN_OYA_KEITAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_OYA_TELNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_OYA_TELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_OYA_TELNull()
            Me(Me.tableJ_SYAIN.SYAIN_OYA_TELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_OYA_YUBINNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_OYA_YUBINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_OYA_YUBINNull()
            Me(Me.tableJ_SYAIN.SYAIN_OYA_YUBINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_OYA_JYUSYO1Null() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_OYA_JYUSYO1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_OYA_JYUSYO1Null()
            Me(Me.tableJ_SYAIN.SYAIN_OYA_JYUSYO1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_OYA_JYUSYO2Null() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_OYA_JYUSYO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_OYA_JYUSYO2Null()
            Me(Me.tableJ_SYAIN.SYAIN_OYA_JYUSYO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_OYA_JYUSYO_FURINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_OYA_JYUSYO_FURIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_OYA_JYUSYO_FURINull()
            Me(Me.tableJ_SYAIN.SYAIN_OYA_JYUSYO_FURIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_KINKYU_NAMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_KINKYU_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_KINKYU_NAMENull()
            Me(Me.tableJ_SYAIN.SYAIN_KINKYU_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_KINKYU_FURINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_KINKYU_FURIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_KINKYU_FURINull()
            Me(Me.tableJ_SYAIN.SYAIN_KINKYU_FURIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_KINKYU_KEITAINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_KINKYU_KEITAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_KINKYU_KEITAINull()
            Me(Me.tableJ_SYAIN.SYAIN_KINKYU_KEITAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_KINKYU_TELNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_KINKYU_TELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_KINKYU_TELNull()
            Me(Me.tableJ_SYAIN.SYAIN_KINKYU_TELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_KINKYU_KANKEINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_KINKYU_KANKEIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_KINKYU_KANKEINull()
            Me(Me.tableJ_SYAIN.SYAIN_KINKYU_KANKEIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_KEITAI_MAILNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_KEITAI_MAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_KEITAI_MAILNull()
            Me(Me.tableJ_SYAIN.SYAIN_KEITAI_MAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_MAILNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_MAILColumn)
        End Function
        
    End Class
    
End Class
