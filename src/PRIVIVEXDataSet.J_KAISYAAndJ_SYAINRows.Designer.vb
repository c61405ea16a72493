Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_KAISYARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISTA_ATESAKI() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.JISTA_ATESAKIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'JISTA_ATESAKI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.JISTA_ATESAKIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIKOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.BIKOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'BIKOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.BIKOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'TEL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.TELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'FAX' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYOHI_ZEI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.SYOHI_ZEIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'SYOHI_ZEI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.SYOHI_ZEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FURIKOMI_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.FURIKOMI_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'FURIKOMI_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.FURIKOMI_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FURIKOMI_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.FURIKOMI_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'FURIKOMI_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.FURIKOMI_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FURIKOMI_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.FURIKOMI_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'FURIKOMI_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.FURIKOMI_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FURIKOMI_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.FURIKOMI_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'FURIKOMI_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.FURIKOMI_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FURIKOMI_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.FURIKOMI_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'FURIKOMI_5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.FURIKOMI_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FURIKOMI_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.FURIKOMI_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'FURIKOMI_6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.FURIKOMI_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KAISYA_MAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.KAISYA_MAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'KAISYA_MAIL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.KAISYA_MAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KAISYA_URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.KAISYA_URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'KAISYA_URL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.KAISYA_URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_SIME_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.SYAIN_SIME_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'SYAIN_SIME_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.SYAIN_SIME_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_SIME_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.SYAIN_SIME_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'SYAIN_SIME_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.SYAIN_SIME_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_SIME_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.SYAIN_SIME_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'SYAIN_SIME_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.SYAIN_SIME_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.JISYA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_CODENull()
            Me(Me.tableJ_KAISYA.JISYA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_NAMENull() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.JISYA_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_NAMENull()
            Me(Me.tableJ_KAISYA.JISYA_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableJ_KAISYA.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableJ_KAISYA.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableJ_KAISYA.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGE_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.CHANGE_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGE_DAYNull()
            Me(Me.tableJ_KAISYA.CHANGE_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_ZIPNull() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.JISYA_ZIPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_ZIPNull()
            Me(Me.tableJ_KAISYA.JISYA_ZIPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_JYUSYO1Null() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.JISYA_JYUSYO1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_JYUSYO1Null()
            Me(Me.tableJ_KAISYA.JISYA_JYUSYO1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_JYUSYO2Null() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.JISYA_JYUSYO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_JYUSYO2Null()
            Me(Me.tableJ_KAISYA.JISYA_JYUSYO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_JYUSYO3Null() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.JISYA_JYUSYO3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_JYUSYO3Null()
            Me(Me.tableJ_KAISYA.JISYA_JYUSYO3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISTA_ATESAKINull() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.JISTA_ATESAKIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISTA_ATESAKINull()
            Me(Me.tableJ_KAISYA.JISTA_ATESAKIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIKOUNull() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.BIKOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIKOUNull()
            Me(Me.tableJ_KAISYA.BIKOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTELNull() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.TELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTELNull()
            Me(Me.tableJ_KAISYA.TELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAXNull() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAXNull()
            Me(Me.tableJ_KAISYA.FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYOHI_ZEINull() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.SYOHI_ZEIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYOHI_ZEINull()
            Me(Me.tableJ_KAISYA.SYOHI_ZEIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFURIKOMI_1Null() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.FURIKOMI_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFURIKOMI_1Null()
            Me(Me.tableJ_KAISYA.FURIKOMI_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFURIKOMI_2Null() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.FURIKOMI_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFURIKOMI_2Null()
            Me(Me.tableJ_KAISYA.FURIKOMI_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFURIKOMI_3Null() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.FURIKOMI_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFURIKOMI_3Null()
            Me(Me.tableJ_KAISYA.FURIKOMI_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFURIKOMI_4Null() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.FURIKOMI_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFURIKOMI_4Null()
            Me(Me.tableJ_KAISYA.FURIKOMI_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFURIKOMI_5Null() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.FURIKOMI_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFURIKOMI_5Null()
            Me(Me.tableJ_KAISYA.FURIKOMI_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFURIKOMI_6Null() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.FURIKOMI_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFURIKOMI_6Null()
            Me(Me.tableJ_KAISYA.FURIKOMI_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKAISYA_MAILNull() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.KAISYA_MAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKAISYA_MAILNull()
            Me(Me.tableJ_KAISYA.KAISYA_MAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKAISYA_URLNull() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.KAISYA_URLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKAISYA_URLNull()
            Me(Me.tableJ_KAISYA.KAISYA_URLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_SIME_1Null() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.SYAIN_SIME_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_SIME_1Null()
            Me(Me.tableJ_KAISYA.SYAIN_SIME_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_SIME_2Null() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.SYAIN_SIME_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_SIME_2Null()
            Me(Me.tableJ_KAISYA.SYAIN_SIME_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_SIME_3Null() As Boolean
            Return Me.IsNull(Me.tableJ_KAISYA.SYAIN_SIME_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_SIME_3Null()
            Me(Me.tableJ_KAISYA.SYAIN_SIME_3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class J_SYAINRow
        Inherits Global.System.Data.DataRow
        
        Private tableJ_SYAIN As J_SYAINDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJ_SYAIN = CType(Me.Table,J_SYAINDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableJ_SYAIN.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableJ_SYAIN.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.JISYA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'JISYA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.JISYA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGE_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.CHANGE_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'CHANGE_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.CHANGE_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_FURI() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN.SYAIN_FURIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN' にある列 'SYAIN_FURI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN.SYAIN_FURIColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
