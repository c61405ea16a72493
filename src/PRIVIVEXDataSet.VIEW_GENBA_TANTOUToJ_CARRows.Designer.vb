Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VIEW_GENBA_TANTOURow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_TANTOU_TANTOU_KEITAI_MAILNull()
            Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_TANTOU_KEITAI_MAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_TANTOU_1_TANTOU_NAMENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_1_TANTOU_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_TANTOU_1_TANTOU_NAMENull()
            Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_1_TANTOU_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_TANTOU_1_TANTOU_FURINull() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_1_TANTOU_FURIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_TANTOU_1_TANTOU_FURINull()
            Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_1_TANTOU_FURIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_TANTOU_1_TANTOU_KEITAINull() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_1_TANTOU_KEITAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_TANTOU_1_TANTOU_KEITAINull()
            Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_1_TANTOU_KEITAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_TANTOU_1_TANTOU_KEITAI_MAILNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_1_TANTOU_KEITAI_MAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_TANTOU_1_TANTOU_KEITAI_MAILNull()
            Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_1_TANTOU_KEITAI_MAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_TANTOU_2_TANTOU_NAMENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_2_TANTOU_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_TANTOU_2_TANTOU_NAMENull()
            Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_2_TANTOU_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_TANTOU_2_TANTOU_FURINull() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_2_TANTOU_FURIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_TANTOU_2_TANTOU_FURINull()
            Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_2_TANTOU_FURIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_TANTOU_2_TANTOU_KEITAINull() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_2_TANTOU_KEITAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_TANTOU_2_TANTOU_KEITAINull()
            Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_2_TANTOU_KEITAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_TANTOU_2_TANTOU_KEITAI_MAILNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_2_TANTOU_KEITAI_MAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_TANTOU_2_TANTOU_KEITAI_MAILNull()
            Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_2_TANTOU_KEITAI_MAILColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VIEW_NITEI_NAMERow
        Inherits Global.System.Data.DataRow
        
        Private tableVIEW_NITEI_NAME As VIEW_NITEI_NAMEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVIEW_NITEI_NAME = CType(Me.Table,VIEW_NITEI_NAMEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NITEI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_NAME.NITEI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_NAME' にある列 'NITEI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_NAME.NITEI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_SET_DAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_NAME.N_SET_DAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_NAME' にある列 'N_SET_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_NAME.N_SET_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_DAY_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_NAME.N_DAY_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_NAME' にある列 'N_DAY_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_NAME.N_DAY_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TIME_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_NAME.N_TIME_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_NAME' にある列 'N_TIME_START' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_NAME.N_TIME_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TIME_END() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_NAME.N_TIME_ENDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_NAME' にある列 'N_TIME_END' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_NAME.N_TIME_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TORIHIKI_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_NAME.TORIHIKI_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_NAME' にある列 'TORIHIKI_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_NAME.TORIHIKI_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TORIHIKI_NAME_S() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_NAME.TORIHIKI_NAME_SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_NAME' にある列 'TORIHIKI_NAME_S' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_NAME.TORIHIKI_NAME_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_NITEI_NAME.GENBA_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_NITEI_NAME' にある列 'GENBA_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_NITEI_NAME.GENBA_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNITEI_CODENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_NAME.NITEI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNITEI_CODENull()
            Me(Me.tableVIEW_NITEI_NAME.NITEI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_SET_DAYNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_NAME.N_SET_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_SET_DAYNull()
            Me(Me.tableVIEW_NITEI_NAME.N_SET_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_DAY_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_NAME.N_DAY_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_DAY_CLASSNull()
            Me(Me.tableVIEW_NITEI_NAME.N_DAY_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TIME_STARTNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_NAME.N_TIME_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TIME_STARTNull()
            Me(Me.tableVIEW_NITEI_NAME.N_TIME_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TIME_ENDNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_NAME.N_TIME_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TIME_ENDNull()
            Me(Me.tableVIEW_NITEI_NAME.N_TIME_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTORIHIKI_NAMENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_NAME.TORIHIKI_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTORIHIKI_NAMENull()
            Me(Me.tableVIEW_NITEI_NAME.TORIHIKI_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTORIHIKI_NAME_SNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_NAME.TORIHIKI_NAME_SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTORIHIKI_NAME_SNull()
            Me(Me.tableVIEW_NITEI_NAME.TORIHIKI_NAME_SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_NAMENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_NITEI_NAME.GENBA_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_NAMENull()
            Me(Me.tableVIEW_NITEI_NAME.GENBA_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class J_CARRow
        Inherits Global.System.Data.DataRow
        
        Private tableJ_CAR As J_CARDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJ_CAR = CType(Me.Table,J_CARDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableJ_CAR.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableJ_CAR.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR.JISYA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR' にある列 'JISYA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR.JISYA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAR_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR.CAR_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR' にある列 'CAR_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR.CAR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGE_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR.CHANGE_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR' にある列 'CHANGE_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR.CHANGE_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAR_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR.CAR_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR' にある列 'CAR_TYPE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR.CAR_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAR_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR.CAR_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR' にある列 'CAR_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR.CAR_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAR_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR.CAR_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR' にある列 'CAR_NO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR.CAR_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAR_BIKOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR.CAR_BIKOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR' にある列 'CAR_BIKOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR.CAR_BIKOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAR_TANKA1() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR.CAR_TANKA1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR' にある列 'CAR_TANKA1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR.CAR_TANKA1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAR_TANKA2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR.CAR_TANKA2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR' にある列 'CAR_TANKA2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR.CAR_TANKA2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAR_TANKA3() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR.CAR_TANKA3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR' にある列 'CAR_TANKA3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR.CAR_TANKA3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAR_PHOTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_CAR.CAR_PHOTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_CAR' にある列 'CAR_PHOTO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_CAR.CAR_PHOTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR.JISYA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_CODENull()
            Me(Me.tableJ_CAR.JISYA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_CODENull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR.CAR_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_CODENull()
            Me(Me.tableJ_CAR.CAR_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableJ_CAR.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableJ_CAR.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableJ_CAR.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGE_DAYNull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR.CHANGE_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGE_DAYNull()
            Me(Me.tableJ_CAR.CHANGE_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_TYPENull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR.CAR_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_TYPENull()
            Me(Me.tableJ_CAR.CAR_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_NAMENull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR.CAR_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_NAMENull()
            Me(Me.tableJ_CAR.CAR_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_NONull() As Boolean
            Return Me.IsNull(Me.tableJ_CAR.CAR_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_NONull()
            Me(Me.tableJ_CAR.CAR_NOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
