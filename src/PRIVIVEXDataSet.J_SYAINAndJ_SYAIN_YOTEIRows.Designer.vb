Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class J_SYAINRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_MAILNull()
            Me(Me.tableJ_SYAIN.SYAIN_MAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_GAKUREKI_KUBUNNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_GAKUREKI_KUBUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_GAKUREKI_KUBUNNull()
            Me(Me.tableJ_SYAIN.SYAIN_GAKUREKI_KUBUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_TUKIN_TIMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_TUKIN_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_TUKIN_TIMENull()
            Me(Me.tableJ_SYAIN.SYAIN_TUKIN_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_TUKIN_MINNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_TUKIN_MINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_TUKIN_MINNull()
            Me(Me.tableJ_SYAIN.SYAIN_TUKIN_MINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_MOYORI_LINENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_MOYORI_LINEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_MOYORI_LINENull()
            Me(Me.tableJ_SYAIN.SYAIN_MOYORI_LINEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_MOYORI_TIMENull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_MOYORI_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_MOYORI_TIMENull()
            Me(Me.tableJ_SYAIN.SYAIN_MOYORI_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_MOYORI_EKINull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_MOYORI_EKIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_MOYORI_EKINull()
            Me(Me.tableJ_SYAIN.SYAIN_MOYORI_EKIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_ZAHYOUNull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_ZAHYOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_ZAHYOUNull()
            Me(Me.tableJ_SYAIN.SYAIN_ZAHYOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_PHOTONull() As Boolean
            Return Me.IsNull(Me.tableJ_SYAIN.SYAIN_PHOTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_PHOTONull()
            Me(Me.tableJ_SYAIN.SYAIN_PHOTOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class J_SYAIN_YOTEIRow
        Inherits Global.System.Data.DataRow
        
        Private tableJ_SYAIN_YOTEI As J_SYAIN_YOTEIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJ_SYAIN_YOTEI = CType(Me.Table,J_SYAIN_YOTEIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableJ_SYAIN_YOTEI.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.JISYA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'JISYA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.JISYA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SYAIN_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SYAIN_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SYAIN_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGE_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.CHANGE_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'CHANGE_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.CHANGE_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SET_DAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SET_DAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SET_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SET_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S_YOTEI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.S_YOTEI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'S_YOTEI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.S_YOTEI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SY_YOUBI() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SY_YOUBIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SY_YOUBI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SY_YOUBIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SY_DAY_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SY_DAY_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SY_DAY_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SY_DAY_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SY_YOTEI_FLG1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SY_YOTEI_FLG1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SY_YOTEI_FLG1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SY_YOTEI_FLG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SY_YOTEI_FLG2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SY_YOTEI_FLG2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SY_YOTEI_FLG2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SY_YOTEI_FLG2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SY_DAY_BIKOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SY_DAY_BIKOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SY_DAY_BIKOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SY_DAY_BIKOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NITEI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.NITEI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'NITEI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.NITEI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TIME_START() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.N_TIME_STARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'N_TIME_START' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.N_TIME_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TIME_END() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.N_TIME_ENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'N_TIME_END' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.N_TIME_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_TORIHIKI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.N_TORIHIKI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'N_TORIHIKI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.N_TORIHIKI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_GENBA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.N_GENBA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'N_GENBA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.N_GENBA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_END_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SYAIN_END_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SYAIN_END_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SYAIN_END_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_SHIME_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SYAIN_SHIME_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SYAIN_SHIME_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SYAIN_SHIME_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU_TIME_START() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.JITU_TIME_STARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'JITU_TIME_START' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.JITU_TIME_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU_TIME_END() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.JITU_TIME_ENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'JITU_TIME_END' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.JITU_TIME_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHIKOKU_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.CHIKOKU_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'CHIKOKU_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.CHIKOKU_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZANGYO_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.ZANGYO_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'ZANGYO_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.ZANGYO_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SYAIN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SYAIN_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SYAIN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_FURI() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SYAIN_FURIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SYAIN_FURI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SYAIN_FURIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_MONEY_KAI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SA_MONEY_KAIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SA_MONEY_KAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SA_MONEY_KAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_MONEY_URI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SA_MONEY_URIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SA_MONEY_URI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SA_MONEY_URIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_MONEY_KAI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SA_MONEY_KAI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SA_MONEY_KAI_Zan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SA_MONEY_KAI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_MONEY_URI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SA_MONEY_URI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SA_MONEY_URI_Zan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SA_MONEY_URI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_MONEY_KAI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SA_MONEY_KAI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SA_MONEY_KAI_Cikoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SA_MONEY_KAI_CikokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SA_MONEY_URI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJ_SYAIN_YOTEI.SA_MONEY_URI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_SYAIN_YOTEI' にある列 'SA_MONEY_URI_Cikoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_SYAIN_YOTEI.SA_MONEY_URI_CikokuColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
