Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_SYAIN_YOTEIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_SAGYO_NAMENull()
            Me(Me.tableJ_SYAIN_YOTEI.SA_SAGYO_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_JITU_KAINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SA_JITU_KAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_JITU_KAINull()
            Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_KAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_JITU_URINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SA_JITU_URIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_JITU_URINull()
            Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_URIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_JITU_KAI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SA_JITU_KAI_ZanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_JITU_KAI_ZanNull()
            Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_KAI_ZanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_JITU_URI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SA_JITU_URI_ZanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_JITU_URI_ZanNull()
            Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_URI_ZanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_JITU_KAI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SA_JITU_KAI_CikokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_JITU_KAI_CikokuNull()
            Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_KAI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_JITU_URI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SA_JITU_URI_CikokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_JITU_URI_CikokuNull()
            Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_URI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_JITU__Add_NAMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SA_JITU__Add_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_JITU__Add_NAMENull()
            Me(Me.tableJ_SYAIN_YOTEI.SA_JITU__Add_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_JITU_KAI_AddNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SA_JITU_KAI_AddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_JITU_KAI_AddNull()
            Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_KAI_AddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_JITU_URI_AddNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SA_JITU_URI_AddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_JITU_URI_AddNull()
            Me(Me.tableJ_SYAIN_YOTEI.SA_JITU_URI_AddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU_TIME_KYUKEINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.JITU_TIME_KYUKEIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU_TIME_KYUKEINull()
            Me(Me.tableJ_SYAIN_YOTEI.JITU_TIME_KYUKEIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEND_STATENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.END_STATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEND_STATENull()
            Me(Me.tableJ_SYAIN_YOTEI.END_STATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_SAGYO_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SA_SAGYO_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_SAGYO_NAME2Null()
            Me(Me.tableJ_SYAIN_YOTEI.SA_SAGYO_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_SeikyuV_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SA_SeikyuV_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_SeikyuV_FLGNull()
            Me(Me.tableJ_SYAIN_YOTEI.SA_SeikyuV_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOYANull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.OYAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOYANull()
            Me(Me.tableJ_SYAIN_YOTEI.OYAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSA_MEISAI_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN_YOTEI.SA_MEISAI_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSA_MEISAI_FLGNull()
            Me(Me.tableJ_SYAIN_YOTEI.SA_MEISAI_FLGColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class T_GENBARow
        Inherits Global.System.Data.DataRow
        
        Private tableT_GENBA As T_GENBADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_GENBA = CType(Me.Table,T_GENBADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableT_GENBA.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableT_GENBA.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.JISYA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'JISYA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.JISYA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TORIHIKI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.TORIHIKI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'TORIHIKI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.TORIHIKI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.GENBA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'GENBA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.GENBA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGE_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.CHANGE_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'CHANGE_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.CHANGE_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_STATUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.GENBA_STATUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'GENBA_STATUS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.GENBA_STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.GENBA_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'GENBA_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.GENBA_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_JYUSYO() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.GENBA_JYUSYOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'GENBA_JYUSYO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.GENBA_JYUSYOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_BIKOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.GENBA_BIKOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'GENBA_BIKOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.GENBA_BIKOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYUGOU_JYUSYO() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.SYUGOU_JYUSYOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'SYUGOU_JYUSYO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.SYUGOU_JYUSYOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JIMUSYO_JYUSYO() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.JIMUSYO_JYUSYOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'JIMUSYO_JYUSYO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.JIMUSYO_JYUSYOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_KADO_KUBUN() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.GENBA_KADO_KUBUNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'GENBA_KADO_KUBUN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.GENBA_KADO_KUBUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JIMUSYO_TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.JIMUSYO_TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'JIMUSYO_TEL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.JIMUSYO_TELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JIMUSYO_FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.JIMUSYO_FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'JIMUSYO_FAX' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.JIMUSYO_FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_SHIME_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.GENBA_SHIME_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'GENBA_SHIME_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.GENBA_SHIME_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIME_Gyoumu_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.SHIME_Gyoumu_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'SHIME_Gyoumu_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.SHIME_Gyoumu_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIME_Seikyu_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.SHIME_Seikyu_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'SHIME_Seikyu_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.SHIME_Seikyu_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIME_Nyukin_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.SHIME_Nyukin_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'SHIME_Nyukin_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.SHIME_Nyukin_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIME_Gyoumu_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.SHIME_Gyoumu_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'SHIME_Gyoumu_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.SHIME_Gyoumu_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIME_Seikyu_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.SHIME_Seikyu_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'SHIME_Seikyu_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.SHIME_Seikyu_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIME_Nyukin_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.SHIME_Nyukin_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'SHIME_Nyukin_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.SHIME_Nyukin_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIME_Gyoumu_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.SHIME_Gyoumu_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'SHIME_Gyoumu_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.SHIME_Gyoumu_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIME_Seikyu_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.SHIME_Seikyu_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'SHIME_Seikyu_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.SHIME_Seikyu_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIME_Nyukin_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.SHIME_Nyukin_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'SHIME_Nyukin_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.SHIME_Nyukin_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_TANKA_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.GENBA_TANKA_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'GENBA_TANKA_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.GENBA_TANKA_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_FURI() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.GENBA_FURIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'GENBA_FURI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.GENBA_FURIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KADOU_BI_SITEI1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.KADOU_BI_SITEI1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'KADOU_BI_SITEI1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.KADOU_BI_SITEI1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
