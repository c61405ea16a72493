Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_BIHINRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIHIN_TYPENull()
            Me(Me.tableJ_BIHIN.BIHIN_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIHIN_NAMENull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN.BIHIN_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIHIN_NAMENull()
            Me(Me.tableJ_BIHIN.BIHIN_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIHIN_NONull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN.BIHIN_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIHIN_NONull()
            Me(Me.tableJ_BIHIN.BIHIN_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIHIN_BIKOUNull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN.BIHIN_BIKOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIHIN_BIKOUNull()
            Me(Me.tableJ_BIHIN.BIHIN_BIKOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_PHOTONull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN.CAR_PHOTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_PHOTONull()
            Me(Me.tableJ_BIHIN.CAR_PHOTOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''J_BIHIN_MOVE テーブルのための DataRow 
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Partial Class J_BIHIN_MOVERow
        Inherits Global.System.Data.DataRow
        
        Private tableJ_BIHIN_MOVE As J_BIHIN_MOVEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJ_BIHIN_MOVE = CType(Me.Table,J_BIHIN_MOVEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableJ_BIHIN_MOVE.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.JISYA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'JISYA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.JISYA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIHIN_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.BIHIN_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'BIHIN_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.BIHIN_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGE_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.CHANGE_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'CHANGE_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.CHANGE_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIHIN_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.BIHIN_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'BIHIN_TYPE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.BIHIN_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIHIN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.BIHIN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'BIHIN_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.BIHIN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIHIN_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.BIHIN_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'BIHIN_NO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.BIHIN_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [SET_DAY]() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.SET_DAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'SET_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.SET_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAY_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.DAY_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'DAY_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.DAY_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIKOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.BIKOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'BIKOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.BIKOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USER_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.USER_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'USER_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.USER_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TIME_START() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.N_TIME_STARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'N_TIME_START' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.N_TIME_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TIME_END() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.N_TIME_ENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'N_TIME_END' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.N_TIME_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIHIN_END_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.BIHIN_END_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'BIHIN_END_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.BIHIN_END_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIHIN_SHIME_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.BIHIN_SHIME_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'BIHIN_SHIME_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.BIHIN_SHIME_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU_TIME_START() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.JITU_TIME_STARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'JITU_TIME_START' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.JITU_TIME_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU_TIME_END() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.JITU_TIME_ENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'JITU_TIME_END' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.JITU_TIME_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B_MONEY_KAI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.B_MONEY_KAIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'B_MONEY_KAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.B_MONEY_KAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B_MONEY_URI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.B_MONEY_URIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'B_MONEY_URI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.B_MONEY_URIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU_KAI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.C_JITU_KAIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'C_JITU_KAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.C_JITU_KAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU_URI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.C_JITU_URIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'C_JITU_URI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.C_JITU_URIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU__Add_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.C_JITU__Add_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'C_JITU__Add_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.C_JITU__Add_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU_KAI_Add() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.C_JITU_KAI_AddColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'C_JITU_KAI_Add' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.C_JITU_KAI_AddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU_URI_Add() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.C_JITU_URI_AddColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'C_JITU_URI_Add' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.C_JITU_URI_AddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RETURN_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.RETURN_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'RETURN_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.RETURN_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RET_PLACE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.RET_PLACEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'RET_PLACE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.RET_PLACEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NITEI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.NITEI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'NITEI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.NITEI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TORIHIKI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.N_TORIHIKI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'N_TORIHIKI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.N_TORIHIKI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_GENBA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.N_GENBA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'N_GENBA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.N_GENBA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property END_STATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.END_STATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'END_STATE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.END_STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B_SeikyuV_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJ_BIHIN_MOVE.B_SeikyuV_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_BIHIN_MOVE' にある列 'B_SeikyuV_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_BIHIN_MOVE.B_SeikyuV_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.JISYA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_CODENull()
            Me(Me.tableJ_BIHIN_MOVE.JISYA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIHIN_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.BIHIN_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIHIN_CODENull()
            Me(Me.tableJ_BIHIN_MOVE.BIHIN_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableJ_BIHIN_MOVE.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableJ_BIHIN_MOVE.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_BIHIN_MOVE.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableJ_BIHIN_MOVE.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
