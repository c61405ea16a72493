Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class N_BUAIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableN_BUAI.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableN_BUAI.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableN_BUAI.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableN_BUAI.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableN_BUAI.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableN_BUAI.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGE_DAYNull() As Boolean
            Return Me.IsNull(Me.tableN_BUAI.CHANGE_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGE_DAYNull()
            Me(Me.tableN_BUAI.CHANGE_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUAI_NAME1Null() As Boolean
            Return Me.IsNull(Me.tableN_BUAI.BUAI_NAME1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUAI_NAME1Null()
            Me(Me.tableN_BUAI.BUAI_NAME1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUAI_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableN_BUAI.BUAI_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUAI_NAME2Null()
            Me(Me.tableN_BUAI.BUAI_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUAI_TANKANull() As Boolean
            Return Me.IsNull(Me.tableN_BUAI.BUAI_TANKAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUAI_TANKANull()
            Me(Me.tableN_BUAI.BUAI_TANKAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUAI_KOSUNull() As Boolean
            Return Me.IsNull(Me.tableN_BUAI.BUAI_KOSUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUAI_KOSUNull()
            Me(Me.tableN_BUAI.BUAI_KOSUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUAI_GOUKEINull() As Boolean
            Return Me.IsNull(Me.tableN_BUAI.BUAI_GOUKEIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUAI_GOUKEINull()
            Me(Me.tableN_BUAI.BUAI_GOUKEIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TORIHIKI_CODENull() As Boolean
            Return Me.IsNull(Me.tableN_BUAI.N_TORIHIKI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TORIHIKI_CODENull()
            Me(Me.tableN_BUAI.N_TORIHIKI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_GENBA_CODENull() As Boolean
            Return Me.IsNull(Me.tableN_BUAI.N_GENBA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_GENBA_CODENull()
            Me(Me.tableN_BUAI.N_GENBA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSET_DAYNull() As Boolean
            Return Me.IsNull(Me.tableN_BUAI.SET_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSET_DAYNull()
            Me(Me.tableN_BUAI.SET_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDAY_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableN_BUAI.DAY_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDAY_CLASSNull()
            Me(Me.tableN_BUAI.DAY_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIME_FLGNull() As Boolean
            Return Me.IsNull(Me.tableN_BUAI.SHIME_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIME_FLGNull()
            Me(Me.tableN_BUAI.SHIME_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_END_FLGNull() As Boolean
            Return Me.IsNull(Me.tableN_BUAI.GENBA_END_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_END_FLGNull()
            Me(Me.tableN_BUAI.GENBA_END_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBU_SeikyuV_FLGNull() As Boolean
            Return Me.IsNull(Me.tableN_BUAI.BU_SeikyuV_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBU_SeikyuV_FLGNull()
            Me(Me.tableN_BUAI.BU_SeikyuV_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEND_STATENull() As Boolean
            Return Me.IsNull(Me.tableN_BUAI.END_STATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEND_STATENull()
            Me(Me.tableN_BUAI.END_STATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUAI_TANKA_KAINull() As Boolean
            Return Me.IsNull(Me.tableN_BUAI.BUAI_TANKA_KAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUAI_TANKA_KAINull()
            Me(Me.tableN_BUAI.BUAI_TANKA_KAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUAI_GOUKEI_KAINull() As Boolean
            Return Me.IsNull(Me.tableN_BUAI.BUAI_GOUKEI_KAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUAI_GOUKEI_KAINull()
            Me(Me.tableN_BUAI.BUAI_GOUKEI_KAIColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class N_OTHERRow
        Inherits Global.System.Data.DataRow
        
        Private tableN_OTHER As N_OTHERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableN_OTHER = CType(Me.Table,N_OTHERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableN_OTHER.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableN_OTHER.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_OTHER.JISYA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_OTHER' にある列 'JISYA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_OTHER.JISYA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTHER_SERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_OTHER.NOTHER_SERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_OTHER' にある列 'NOTHER_SERIAL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_OTHER.NOTHER_SERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_OTHER.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_OTHER' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_OTHER.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_OTHER.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_OTHER' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_OTHER.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableN_OTHER.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_OTHER' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_OTHER.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGE_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableN_OTHER.CHANGE_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_OTHER' にある列 'CHANGE_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_OTHER.CHANGE_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTHER_NAME1() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_OTHER.NOTHER_NAME1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_OTHER' にある列 'NOTHER_NAME1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_OTHER.NOTHER_NAME1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTHER_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_OTHER.NOTHER_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_OTHER' にある列 'NOTHER_NAME2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_OTHER.NOTHER_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTHER_TANKA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableN_OTHER.NOTHER_TANKAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_OTHER' にある列 'NOTHER_TANKA' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_OTHER.NOTHER_TANKAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTHER_KOSU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableN_OTHER.NOTHER_KOSUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_OTHER' にある列 'NOTHER_KOSU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_OTHER.NOTHER_KOSUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTHER_GOUKEI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_OTHER.NOTHER_GOUKEIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_OTHER' にある列 'NOTHER_GOUKEI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_OTHER.NOTHER_GOUKEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTHER_BIKOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_OTHER.NOTHER_BIKOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_OTHER' にある列 'NOTHER_BIKOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_OTHER.NOTHER_BIKOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TORIHIKI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_OTHER.N_TORIHIKI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_OTHER' にある列 'N_TORIHIKI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_OTHER.N_TORIHIKI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_GENBA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_OTHER.N_GENBA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_OTHER' にある列 'N_GENBA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_OTHER.N_GENBA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SET_DAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_OTHER.SET_DAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_OTHER' にある列 'SET_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_OTHER.SET_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAY_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_OTHER.DAY_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_OTHER' にある列 'DAY_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_OTHER.DAY_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIME_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableN_OTHER.SHIME_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_OTHER' にある列 'SHIME_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_OTHER.SHIME_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_END_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableN_OTHER.GENBA_END_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_OTHER' にある列 'GENBA_END_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_OTHER.GENBA_END_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NO_SeikyuV_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableN_OTHER.NO_SeikyuV_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_OTHER' にある列 'NO_SeikyuV_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_OTHER.NO_SeikyuV_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property END_STATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_OTHER.END_STATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_OTHER' にある列 'END_STATE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_OTHER.END_STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTHER_TANKA_KAI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableN_OTHER.NOTHER_TANKA_KAIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_OTHER' にある列 'NOTHER_TANKA_KAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_OTHER.NOTHER_TANKA_KAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTHER_GOUKEI_KAI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_OTHER.NOTHER_GOUKEI_KAIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_OTHER' にある列 'NOTHER_GOUKEI_KAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_OTHER.NOTHER_GOUKEI_KAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_CODENull() As Boolean
            Return Me.IsNull(Me.tableN_OTHER.JISYA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_CODENull()
            Me(Me.tableN_OTHER.JISYA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOTHER_SERIALNull() As Boolean
            Return Me.IsNull(Me.tableN_OTHER.NOTHER_SERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOTHER_SERIALNull()
            Me(Me.tableN_OTHER.NOTHER_SERIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableN_OTHER.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableN_OTHER.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableN_OTHER.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableN_OTHER.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableN_OTHER.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableN_OTHER.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGE_DAYNull() As Boolean
            Return Me.IsNull(Me.tableN_OTHER.CHANGE_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGE_DAYNull()
            Me(Me.tableN_OTHER.CHANGE_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOTHER_NAME1Null() As Boolean
            Return Me.IsNull(Me.tableN_OTHER.NOTHER_NAME1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOTHER_NAME1Null()
            Me(Me.tableN_OTHER.NOTHER_NAME1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOTHER_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableN_OTHER.NOTHER_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOTHER_NAME2Null()
            Me(Me.tableN_OTHER.NOTHER_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOTHER_TANKANull() As Boolean
            Return Me.IsNull(Me.tableN_OTHER.NOTHER_TANKAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOTHER_TANKANull()
            Me(Me.tableN_OTHER.NOTHER_TANKAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOTHER_KOSUNull() As Boolean
            Return Me.IsNull(Me.tableN_OTHER.NOTHER_KOSUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOTHER_KOSUNull()
            Me(Me.tableN_OTHER.NOTHER_KOSUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOTHER_GOUKEINull() As Boolean
            Return Me.IsNull(Me.tableN_OTHER.NOTHER_GOUKEIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOTHER_GOUKEINull()
            Me(Me.tableN_OTHER.NOTHER_GOUKEIColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
