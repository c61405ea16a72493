Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_CARRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_BIKOUNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR.CAR_BIKOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_BIKOUNull()
            Me(Me.tableJ_CAR.CAR_BIKOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_TANKA1Null() As Boolean
            Return Me.IsNull(Me.tableJ_CAR.CAR_TANKA1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_TANKA1Null()
            Me(Me.tableJ_CAR.CAR_TANKA1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_TANKA2Null() As Boolean
            Return Me.IsNull(Me.tableJ_CAR.CAR_TANKA2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_TANKA2Null()
            Me(Me.tableJ_CAR.CAR_TANKA2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_TANKA3Null() As Boolean
            Return Me.IsNull(Me.tableJ_CAR.CAR_TANKA3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_TANKA3Null()
            Me(Me.tableJ_CAR.CAR_TANKA3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_PHOTONull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR.CAR_PHOTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_PHOTONull()
            Me(Me.tableJ_CAR.CAR_PHOTOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class J_CAR_YOTEIRow
        Inherits Global.System.Data.DataRow
        
        Private tableJ_CAR_YOTEI As J_CAR_YOTEIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJ_CAR_YOTEI = CType(Me.Table,J_CAR_YOTEIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableJ_CAR_YOTEI.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.JISYA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'JISYA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.JISYA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAR_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.CAR_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'CAR_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.CAR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGE_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.CHANGE_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'CHANGE_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.CHANGE_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAR_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.CAR_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'CAR_TYPE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.CAR_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAR_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.CAR_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'CAR_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.CAR_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAR_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.CAR_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'CAR_NO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.CAR_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SET_DAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.SET_DAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'SET_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.SET_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SY_YOUBI() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.SY_YOUBIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'SY_YOUBI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.SY_YOUBIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SY_DAY_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.SY_DAY_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'SY_DAY_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.SY_DAY_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SY_YOTEI_FLG1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.SY_YOTEI_FLG1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'SY_YOTEI_FLG1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.SY_YOTEI_FLG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SY_DAY_BIKOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.SY_DAY_BIKOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'SY_DAY_BIKOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.SY_DAY_BIKOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NITEI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.NITEI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'NITEI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.NITEI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TORIHIKI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.N_TORIHIKI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'N_TORIHIKI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.N_TORIHIKI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_GENBA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.N_GENBA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'N_GENBA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.N_GENBA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_MONEY_KAI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.C_MONEY_KAIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'C_MONEY_KAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.C_MONEY_KAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_MONEY_URI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.C_MONEY_URIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'C_MONEY_URI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.C_MONEY_URIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_MONEY_KAI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.C_MONEY_KAI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'C_MONEY_KAI_Zan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.C_MONEY_KAI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_MONEY_URI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.C_MONEY_URI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'C_MONEY_URI_Zan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.C_MONEY_URI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_MONEY_KAI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.C_MONEY_KAI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'C_MONEY_KAI_Cikoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.C_MONEY_KAI_CikokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_MONEY_URI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.C_MONEY_URI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'C_MONEY_URI_Cikoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.C_MONEY_URI_CikokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAR_END_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.CAR_END_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'CAR_END_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.CAR_END_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAR_SHIME_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.CAR_SHIME_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'CAR_SHIME_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.CAR_SHIME_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU_KAI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.C_JITU_KAIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'C_JITU_KAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.C_JITU_KAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU_URI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.C_JITU_URIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'C_JITU_URI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.C_JITU_URIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU_KAI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.C_JITU_KAI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'C_JITU_KAI_Zan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.C_JITU_KAI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU_URI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.C_JITU_URI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'C_JITU_URI_Zan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.C_JITU_URI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU_KAI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.C_JITU_KAI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'C_JITU_KAI_Cikoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.C_JITU_KAI_CikokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU_URI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.C_JITU_URI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'C_JITU_URI_Cikoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.C_JITU_URI_CikokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU__Add_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.C_JITU__Add_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'C_JITU__Add_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.C_JITU__Add_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU_KAI_Add() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.C_JITU_KAI_AddColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'C_JITU_KAI_Add' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.C_JITU_KAI_AddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_JITU_URI_Add() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.C_JITU_URI_AddColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'C_JITU_URI_Add' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.C_JITU_URI_AddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU_TIME_START() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR_YOTEI.JITU_TIME_STARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR_YOTEI' にある列 'JITU_TIME_START' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR_YOTEI.JITU_TIME_STARTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
