Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NITEI_MSTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_SET_DAYNull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.N_SET_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_SET_DAYNull()
            Me(Me.tableNITEI_MST.N_SET_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_DAY_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.N_DAY_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_DAY_CLASSNull()
            Me(Me.tableNITEI_MST.N_DAY_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TORIHIKI_CODENull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.N_TORIHIKI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TORIHIKI_CODENull()
            Me(Me.tableNITEI_MST.N_TORIHIKI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_GENBA_CODENull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.N_GENBA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_GENBA_CODENull()
            Me(Me.tableNITEI_MST.N_GENBA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableNITEI_MST.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableNITEI_MST.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableNITEI_MST.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGE_DAYNull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.CHANGE_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGE_DAYNull()
            Me(Me.tableNITEI_MST.CHANGE_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_GENBA_JYUSYONull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.N_GENBA_JYUSYOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_GENBA_JYUSYONull()
            Me(Me.tableNITEI_MST.N_GENBA_JYUSYOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_SYUGOU_JYUSYONull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.N_SYUGOU_JYUSYOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_SYUGOU_JYUSYONull()
            Me(Me.tableNITEI_MST.N_SYUGOU_JYUSYOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_YOTEI_NINZU_CntNull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.N_YOTEI_NINZU_CntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_YOTEI_NINZU_CntNull()
            Me(Me.tableNITEI_MST.N_YOTEI_NINZU_CntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_YOTEI_CAR_CntNull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.N_YOTEI_CAR_CntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_YOTEI_CAR_CntNull()
            Me(Me.tableNITEI_MST.N_YOTEI_CAR_CntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_GENBA_BIKOUNull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.N_GENBA_BIKOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_GENBA_BIKOUNull()
            Me(Me.tableNITEI_MST.N_GENBA_BIKOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_END_FLGNull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.GENBA_END_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_END_FLGNull()
            Me(Me.tableNITEI_MST.GENBA_END_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTORIHIKI_END_FLGNull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.TORIHIKI_END_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTORIHIKI_END_FLGNull()
            Me(Me.tableNITEI_MST.TORIHIKI_END_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_END_FLGNull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.SYAIN_END_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_END_FLGNull()
            Me(Me.tableNITEI_MST.SYAIN_END_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNG_TANTOU_NAME1Null() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.NG_TANTOU_NAME1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNG_TANTOU_NAME1Null()
            Me(Me.tableNITEI_MST.NG_TANTOU_NAME1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNG_TANTOU_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.NG_TANTOU_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNG_TANTOU_NAME2Null()
            Me(Me.tableNITEI_MST.NG_TANTOU_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNG_TANTOU_NAME3Null() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.NG_TANTOU_NAME3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNG_TANTOU_NAME3Null()
            Me(Me.tableNITEI_MST.NG_TANTOU_NAME3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TIME_STARTNull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.N_TIME_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TIME_STARTNull()
            Me(Me.tableNITEI_MST.N_TIME_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TIME_ENDNull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.N_TIME_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TIME_ENDNull()
            Me(Me.tableNITEI_MST.N_TIME_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEIKYU_KOMENTONull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.SEIKYU_KOMENTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEIKYU_KOMENTONull()
            Me(Me.tableNITEI_MST.SEIKYU_KOMENTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEIKYU_KINGAKUNull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.SEIKYU_KINGAKUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEIKYU_KINGAKUNull()
            Me(Me.tableNITEI_MST.SEIKYU_KINGAKUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTORIHIKI_SEIKYU_FLGNull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.TORIHIKI_SEIKYU_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTORIHIKI_SEIKYU_FLGNull()
            Me(Me.tableNITEI_MST.TORIHIKI_SEIKYU_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_NAMENull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.GENBA_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_NAMENull()
            Me(Me.tableNITEI_MST.GENBA_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTORIHIKI_NAMENull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.TORIHIKI_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTORIHIKI_NAMENull()
            Me(Me.tableNITEI_MST.TORIHIKI_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEND_STATENull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.END_STATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEND_STATENull()
            Me(Me.tableNITEI_MST.END_STATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIHARAI_KINGAKUNull() As Boolean
            Return Me.IsNull(Me.tableNITEI_MST.SIHARAI_KINGAKUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIHARAI_KINGAKUNull()
            Me(Me.tableNITEI_MST.SIHARAI_KINGAKUColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VIEW_GENBA_TANTOURow
        Inherits Global.System.Data.DataRow
        
        Private tableVIEW_GENBA_TANTOU As VIEW_GENBA_TANTOUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVIEW_GENBA_TANTOU = CType(Me.Table,VIEW_GENBA_TANTOUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TORIHIKI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_TANTOU.TORIHIKI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_TANTOU' にある列 'TORIHIKI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_TANTOU.TORIHIKI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_TANTOU.GENBA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_TANTOU' にある列 'GENBA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_TANTOU.GENBA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_TANTOU.GENBA_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_TANTOU' にある列 'GENBA_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_TANTOU.GENBA_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_TANTOU_TANTOU_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_TANTOU_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_TANTOU' にある列 'T_TANTOU_TANTOU_NAME' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_TANTOU_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_TANTOU_TANTOU_FURI() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_TANTOU_FURIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_TANTOU' にある列 'T_TANTOU_TANTOU_FURI' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_TANTOU_FURIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_TANTOU_TANTOU_KEITAI() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_TANTOU_KEITAIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_TANTOU' にある列 'T_TANTOU_TANTOU_KEITAI' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_TANTOU_KEITAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_TANTOU_TANTOU_KEITAI_MAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_TANTOU_KEITAI_MAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_TANTOU' にある列 'T_TANTOU_TANTOU_KEITAI_MAIL' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_TANTOU_KEITAI_MAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_TANTOU_1_TANTOU_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_1_TANTOU_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_TANTOU' にある列 'T_TANTOU_1_TANTOU_NAME' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_1_TANTOU_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_TANTOU_1_TANTOU_FURI() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_1_TANTOU_FURIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_TANTOU' にある列 'T_TANTOU_1_TANTOU_FURI' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_1_TANTOU_FURIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_TANTOU_1_TANTOU_KEITAI() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_1_TANTOU_KEITAIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_TANTOU' にある列 'T_TANTOU_1_TANTOU_KEITAI' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_1_TANTOU_KEITAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_TANTOU_1_TANTOU_KEITAI_MAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_1_TANTOU_KEITAI_MAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_TANTOU' にある列 'T_TANTOU_1_TANTOU_KEITAI_MAIL' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_1_TANTOU_KEITAI_MAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_TANTOU_2_TANTOU_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_2_TANTOU_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_TANTOU' にある列 'T_TANTOU_2_TANTOU_NAME' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_2_TANTOU_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_TANTOU_2_TANTOU_FURI() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_2_TANTOU_FURIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_TANTOU' にある列 'T_TANTOU_2_TANTOU_FURI' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_2_TANTOU_FURIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_TANTOU_2_TANTOU_KEITAI() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_2_TANTOU_KEITAIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_TANTOU' にある列 'T_TANTOU_2_TANTOU_KEITAI' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_2_TANTOU_KEITAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_TANTOU_2_TANTOU_KEITAI_MAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_2_TANTOU_KEITAI_MAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_GENBA_TANTOU' にある列 'T_TANTOU_2_TANTOU_KEITAI_MAIL' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_2_TANTOU_KEITAI_MAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTORIHIKI_CODENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_TANTOU.TORIHIKI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTORIHIKI_CODENull()
            Me(Me.tableVIEW_GENBA_TANTOU.TORIHIKI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_CODENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_TANTOU.GENBA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_CODENull()
            Me(Me.tableVIEW_GENBA_TANTOU.GENBA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_NAMENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_TANTOU.GENBA_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_NAMENull()
            Me(Me.tableVIEW_GENBA_TANTOU.GENBA_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_TANTOU_TANTOU_NAMENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_TANTOU_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_TANTOU_TANTOU_NAMENull()
            Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_TANTOU_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_TANTOU_TANTOU_FURINull() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_TANTOU_FURIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_TANTOU_TANTOU_FURINull()
            Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_TANTOU_FURIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_TANTOU_TANTOU_KEITAINull() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_TANTOU_KEITAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_TANTOU_TANTOU_KEITAINull()
            Me(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_TANTOU_KEITAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_TANTOU_TANTOU_KEITAI_MAILNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_GENBA_TANTOU.T_TANTOU_TANTOU_KEITAI_MAILColumn)
        End Function
        
    End Class
    
End Class
