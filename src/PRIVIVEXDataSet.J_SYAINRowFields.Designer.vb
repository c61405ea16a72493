Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_SYAINRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KEISYOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.KEISYOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'KEISYOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.KEISYOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_YUBIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_YUBINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_YUBIN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_YUBINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_JYUSYO1() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_JYUSYO1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_JYUSYO1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_JYUSYO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_JYUSYO2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_JYUSYO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_JYUSYO2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_JYUSYO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_JYUSYO_FURI() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_JYUSYO_FURIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_JYUSYO_FURI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_JYUSYO_FURIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_KEITAI() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_KEITAIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_KEITAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_KEITAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_TEL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_TELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_FAX' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_BIRTH_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_BIRTH_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_BIRTH_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_BIRTH_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_NYUSYA_KUBUN() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_NYUSYA_KUBUNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_NYUSYA_KUBUN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_NYUSYA_KUBUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_KIKAN_START() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_KIKAN_STARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_KIKAN_START' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_KIKAN_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_KIKAN_END() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_KIKAN_ENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_KIKAN_END' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_KIKAN_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYU_KANOU_DAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYU_KANOU_DAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYU_KANOU_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYU_KANOU_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_STATUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_STATUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_STATUS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_HONSEKI() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_HONSEKIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_HONSEKI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_HONSEKIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_GAKUREKI() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_GAKUREKIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_GAKUREKI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_GAKUREKIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_SYOKUREKI() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_SYOKUREKIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_SYOKUREKI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_SYOKUREKIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_BIKOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_BIKOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_BIKOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_BIKOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SINCYOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SINCYOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SINCYOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SINCYOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAIJYU() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.TAIJYUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'TAIJYU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.TAIJYUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATU_LOW() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.ATU_LOWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'ATU_LOW' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.ATU_LOWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATU_TOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.ATU_TOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'ATU_TOP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.ATU_TOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PH() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.PHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'PH' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.PHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AB() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.ABColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'AB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.ABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EYE_R() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.EYE_RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'EYE_R' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.EYE_RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EYE_L() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.EYE_LColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'EYE_L' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.EYE_LColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_OYA_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_OYA_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_OYA_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_OYA_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_OYA_FURI() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_OYA_FURIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_OYA_FURI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_OYA_FURIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_OYA_KEITAI() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_OYA_KEITAIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_OYA_KEITAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_OYA_KEITAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_OYA_TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_OYA_TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_OYA_TEL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_OYA_TELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_OYA_YUBIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_OYA_YUBINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_OYA_YUBIN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_OYA_YUBINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_OYA_JYUSYO1() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_OYA_JYUSYO1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_OYA_JYUSYO1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_OYA_JYUSYO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_OYA_JYUSYO2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_OYA_JYUSYO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_OYA_JYUSYO2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_OYA_JYUSYO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_OYA_JYUSYO_FURI() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_OYA_JYUSYO_FURIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_OYA_JYUSYO_FURI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_OYA_JYUSYO_FURIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_KINKYU_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_KINKYU_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_KINKYU_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_KINKYU_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_KINKYU_FURI() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_KINKYU_FURIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_KINKYU_FURI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_KINKYU_FURIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_KINKYU_KEITAI() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_KINKYU_KEITAIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_KINKYU_KEITAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_KINKYU_KEITAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_KINKYU_TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_KINKYU_TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_KINKYU_TEL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_KINKYU_TELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_KINKYU_KANKEI() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_KINKYU_KANKEIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_KINKYU_KANKEI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_KINKYU_KANKEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_KEITAI_MAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_KEITAI_MAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_KEITAI_MAIL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_KEITAI_MAILColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
