Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class N_MEISAIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTORIHIKI_NAMENull()
            Me(Me.tableN_MEISAI.TORIHIKI_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_NAMENull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.GENBA_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_NAMENull()
            Me(Me.tableN_MEISAI.GENBA_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableN_MEISAI.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSET_DAYNull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.SET_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSET_DAYNull()
            Me(Me.tableN_MEISAI.SET_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDAY_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.DAY_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDAY_CLASSNull()
            Me(Me.tableN_MEISAI.DAY_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIME_STARTNull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.TIME_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIME_STARTNull()
            Me(Me.tableN_MEISAI.TIME_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIME_ENDNull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.TIME_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIME_ENDNull()
            Me(Me.tableN_MEISAI.TIME_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUNRUINull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.BUNRUIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUNRUINull()
            Me(Me.tableN_MEISAI.BUNRUIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHIN_NAMENull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.HIN_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHIN_NAMENull()
            Me(Me.tableN_MEISAI.HIN_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAGYONull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.SAGYOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAGYONull()
            Me(Me.tableN_MEISAI.SAGYOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAGYO2Null() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.SAGYO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAGYO2Null()
            Me(Me.tableN_MEISAI.SAGYO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_KAINull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.MONEY_KAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_KAINull()
            Me(Me.tableN_MEISAI.MONEY_KAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZANGYO_TIMENull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.ZANGYO_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZANGYO_TIMENull()
            Me(Me.tableN_MEISAI.ZANGYO_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU_KAI_ZanNull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.JITU_KAI_ZanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU_KAI_ZanNull()
            Me(Me.tableN_MEISAI.JITU_KAI_ZanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHIKOKU_TIMENull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.CHIKOKU_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHIKOKU_TIMENull()
            Me(Me.tableN_MEISAI.CHIKOKU_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU_KAI_CikokuNull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.JITU_KAI_CikokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU_KAI_CikokuNull()
            Me(Me.tableN_MEISAI.JITU_KAI_CikokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU__Add_NAMENull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.JITU__Add_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU__Add_NAMENull()
            Me(Me.tableN_MEISAI.JITU__Add_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJITU_KAI_AddNull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.JITU_KAI_AddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJITU_KAI_AddNull()
            Me(Me.tableN_MEISAI.JITU_KAI_AddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGOUKEINull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.GOUKEIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGOUKEINull()
            Me(Me.tableN_MEISAI.GOUKEIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_NAMENull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.SYAIN_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_NAMENull()
            Me(Me.tableN_MEISAI.SYAIN_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSort1Null() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.Sort1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSort1Null()
            Me(Me.tableN_MEISAI.Sort1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSort2Null() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.Sort2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSort2Null()
            Me(Me.tableN_MEISAI.Sort2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOSUNull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.KOSUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOSUNull()
            Me(Me.tableN_MEISAI.KOSUColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row class for table VIEW_CAR_GENBA_LIST.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VIEW_CAR_GENBA_LISTRow
        Inherits Global.System.Data.DataRow
        
        Private tableVIEW_CAR_GENBA_LIST As VIEW_CAR_GENBA_LISTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVIEW_CAR_GENBA_LIST = CType(Me.Table,VIEW_CAR_GENBA_LISTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAR_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_CAR_GENBA_LIST.CAR_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_CAR_GENBA_LIST' にある列 'CAR_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_CAR_GENBA_LIST.CAR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAR_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_CAR_GENBA_LIST.CAR_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_CAR_GENBA_LIST' にある列 'CAR_TYPE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_CAR_GENBA_LIST.CAR_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAR_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_CAR_GENBA_LIST.CAR_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_CAR_GENBA_LIST' にある列 'CAR_NO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_CAR_GENBA_LIST.CAR_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SET_DAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_CAR_GENBA_LIST.SET_DAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_CAR_GENBA_LIST' にある列 'SET_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_CAR_GENBA_LIST.SET_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SY_DAY_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_CAR_GENBA_LIST.SY_DAY_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_CAR_GENBA_LIST' にある列 'SY_DAY_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_CAR_GENBA_LIST.SY_DAY_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TIME_START() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_CAR_GENBA_LIST.N_TIME_STARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_CAR_GENBA_LIST' にある列 'N_TIME_START' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_CAR_GENBA_LIST.N_TIME_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TIME_END() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_CAR_GENBA_LIST.N_TIME_ENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_CAR_GENBA_LIST' にある列 'N_TIME_END' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_CAR_GENBA_LIST.N_TIME_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TORIHIKI_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_CAR_GENBA_LIST.TORIHIKI_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_CAR_GENBA_LIST' にある列 'TORIHIKI_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_CAR_GENBA_LIST.TORIHIKI_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_CAR_GENBA_LIST.GENBA_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_CAR_GENBA_LIST' にある列 'GENBA_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_CAR_GENBA_LIST.GENBA_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SY_YOTEI_FLG1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_CAR_GENBA_LIST.SY_YOTEI_FLG1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_CAR_GENBA_LIST' にある列 'SY_YOTEI_FLG1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_CAR_GENBA_LIST.SY_YOTEI_FLG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_CODENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_CAR_GENBA_LIST.CAR_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_CODENull()
            Me(Me.tableVIEW_CAR_GENBA_LIST.CAR_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_TYPENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_CAR_GENBA_LIST.CAR_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_TYPENull()
            Me(Me.tableVIEW_CAR_GENBA_LIST.CAR_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_NONull() As Boolean
            Return Me.IsNull(Me.tableVIEW_CAR_GENBA_LIST.CAR_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_NONull()
            Me(Me.tableVIEW_CAR_GENBA_LIST.CAR_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSET_DAYNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_CAR_GENBA_LIST.SET_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSET_DAYNull()
            Me(Me.tableVIEW_CAR_GENBA_LIST.SET_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSY_DAY_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_CAR_GENBA_LIST.SY_DAY_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSY_DAY_CLASSNull()
            Me(Me.tableVIEW_CAR_GENBA_LIST.SY_DAY_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TIME_STARTNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_CAR_GENBA_LIST.N_TIME_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TIME_STARTNull()
            Me(Me.tableVIEW_CAR_GENBA_LIST.N_TIME_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_TIME_ENDNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_CAR_GENBA_LIST.N_TIME_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_TIME_ENDNull()
            Me(Me.tableVIEW_CAR_GENBA_LIST.N_TIME_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTORIHIKI_NAMENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_CAR_GENBA_LIST.TORIHIKI_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTORIHIKI_NAMENull()
            Me(Me.tableVIEW_CAR_GENBA_LIST.TORIHIKI_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_NAMENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_CAR_GENBA_LIST.GENBA_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_NAMENull()
            Me(Me.tableVIEW_CAR_GENBA_LIST.GENBA_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSY_YOTEI_FLG1Null() As Boolean
            Return Me.IsNull(Me.tableVIEW_CAR_GENBA_LIST.SY_YOTEI_FLG1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSY_YOTEI_FLG1Null()
            Me(Me.tableVIEW_CAR_GENBA_LIST.SY_YOTEI_FLG1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row class for table VIEW_SYAIN_GENBA_LIST.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VIEW_SYAIN_GENBA_LISTRow
        Inherits Global.System.Data.DataRow
        
        Private tableVIEW_SYAIN_GENBA_LIST As VIEW_SYAIN_GENBA_LISTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVIEW_SYAIN_GENBA_LIST = CType(Me.Table,VIEW_SYAIN_GENBA_LISTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_SYAIN_GENBA_LIST.SYAIN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_SYAIN_GENBA_LIST' にある列 'SYAIN_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_SYAIN_GENBA_LIST.SYAIN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_SYAIN_GENBA_LIST.SYAIN_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_SYAIN_GENBA_LIST' にある列 'SYAIN_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_SYAIN_GENBA_LIST.SYAIN_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SET_DAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_SYAIN_GENBA_LIST.SET_DAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_SYAIN_GENBA_LIST' にある列 'SET_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_SYAIN_GENBA_LIST.SET_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SY_DAY_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_SYAIN_GENBA_LIST.SY_DAY_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_SYAIN_GENBA_LIST' にある列 'SY_DAY_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_SYAIN_GENBA_LIST.SY_DAY_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SY_YOTEI_FLG1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_SYAIN_GENBA_LIST.SY_YOTEI_FLG1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_SYAIN_GENBA_LIST' にある列 'SY_YOTEI_FLG1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_SYAIN_GENBA_LIST.SY_YOTEI_FLG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TIME_START() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_SYAIN_GENBA_LIST.N_TIME_STARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_SYAIN_GENBA_LIST' にある列 'N_TIME_START' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_SYAIN_GENBA_LIST.N_TIME_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TIME_END() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW_SYAIN_GENBA_LIST.N_TIME_ENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'VIEW_SYAIN_GENBA_LIST' にある列 'N_TIME_END' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW_SYAIN_GENBA_LIST.N_TIME_ENDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
