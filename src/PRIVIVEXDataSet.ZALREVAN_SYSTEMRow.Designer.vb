Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class N_SYOHINRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_NAME_7Null() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.SYAIN_NAME_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_NAME_7Null()
            Me(Me.tableN_SYOHIN.SYAIN_NAME_7Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ZALREVAN_SYSTEMRow
        Inherits Global.System.Data.DataRow
        
        Private tableZALREVAN_SYSTEM As ZALREVAN_SYSTEMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZALREVAN_SYSTEM = CType(Me.Table,ZALREVAN_SYSTEMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableZALREVAN_SYSTEM.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.JISYA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'JISYA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.JISYA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGE_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.CHANGE_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'CHANGE_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.CHANGE_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_FLG_CAR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.USE_FLG_CARColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'USE_FLG_CAR' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.USE_FLG_CARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_FLG_SYAIN() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.USE_FLG_SYAINColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'USE_FLG_SYAIN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.USE_FLG_SYAINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_FLG_BIHIN() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.USE_FLG_BIHINColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'USE_FLG_BIHIN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.USE_FLG_BIHINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_FLG_OTHER() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.USE_FLG_OTHERColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'USE_FLG_OTHER' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.USE_FLG_OTHERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_FLG_BUAI() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.USE_FLG_BUAIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'USE_FLG_BUAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.USE_FLG_BUAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEF_FLG_CAR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.DEF_FLG_CARColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'DEF_FLG_CAR' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.DEF_FLG_CARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEF_FLG_SYAIN() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.DEF_FLG_SYAINColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'DEF_FLG_SYAIN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.DEF_FLG_SYAINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEF_FLG_BIHIN() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.DEF_FLG_BIHINColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'DEF_FLG_BIHIN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.DEF_FLG_BIHINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEF_FLG_OTHER() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.DEF_FLG_OTHERColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'DEF_FLG_OTHER' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.DEF_FLG_OTHERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEF_FLG_BUAI() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.DEF_FLG_BUAIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'DEF_FLG_BUAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.DEF_FLG_BUAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_FLG_SITAUKE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.USE_FLG_SITAUKEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'USE_FLG_SITAUKE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.USE_FLG_SITAUKEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEF_FLG_SITAUKE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.DEF_FLG_SITAUKEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'DEF_FLG_SITAUKE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.DEF_FLG_SITAUKEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_FLG_DEBAG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.USE_FLG_DEBAGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'USE_FLG_DEBAG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.USE_FLG_DEBAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIRST_URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.FIRST_URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'FIRST_URL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.FIRST_URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syohi_Zei() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.Syohi_ZeiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'Syohi_Zei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.Syohi_ZeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USE_FLG_SKILL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.USE_FLG_SKILLColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'USE_FLG_SKILL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.USE_FLG_SKILLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEF_FLG_SKILL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.DEF_FLG_SKILLColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'DEF_FLG_SKILL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.DEF_FLG_SKILLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BAN_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.BAN_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'BAN_ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.BAN_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BAN_Pass() As String
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.BAN_PassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'BAN_Pass' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.BAN_PassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DB_Ver() As String
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.DB_VerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'DB_Ver' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.DB_VerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAP_URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.MAP_URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'MAP_URL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.MAP_URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRAIN_URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.TRAIN_URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'TRAIN_URL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.TRAIN_URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOGIN_Pass() As String
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.LOGIN_PassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'LOGIN_Pass' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.LOGIN_PassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BAN_INS_DAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.BAN_INS_DAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'BAN_INS_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.BAN_INS_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DB_BAK_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableZALREVAN_SYSTEM.DB_BAK_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZALREVAN_SYSTEM' にある列 'DB_BAK_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZALREVAN_SYSTEM.DB_BAK_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_CODENull() As Boolean
            Return Me.IsNull(Me.tableZALREVAN_SYSTEM.JISYA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_CODENull()
            Me(Me.tableZALREVAN_SYSTEM.JISYA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableZALREVAN_SYSTEM.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableZALREVAN_SYSTEM.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableZALREVAN_SYSTEM.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableZALREVAN_SYSTEM.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableZALREVAN_SYSTEM.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableZALREVAN_SYSTEM.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGE_DAYNull() As Boolean
            Return Me.IsNull(Me.tableZALREVAN_SYSTEM.CHANGE_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGE_DAYNull()
            Me(Me.tableZALREVAN_SYSTEM.CHANGE_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_FLG_CARNull() As Boolean
            Return Me.IsNull(Me.tableZALREVAN_SYSTEM.USE_FLG_CARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_FLG_CARNull()
            Me(Me.tableZALREVAN_SYSTEM.USE_FLG_CARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_FLG_SYAINNull() As Boolean
            Return Me.IsNull(Me.tableZALREVAN_SYSTEM.USE_FLG_SYAINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_FLG_SYAINNull()
            Me(Me.tableZALREVAN_SYSTEM.USE_FLG_SYAINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_FLG_BIHINNull() As Boolean
            Return Me.IsNull(Me.tableZALREVAN_SYSTEM.USE_FLG_BIHINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_FLG_BIHINNull()
            Me(Me.tableZALREVAN_SYSTEM.USE_FLG_BIHINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_FLG_OTHERNull() As Boolean
            Return Me.IsNull(Me.tableZALREVAN_SYSTEM.USE_FLG_OTHERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_FLG_OTHERNull()
            Me(Me.tableZALREVAN_SYSTEM.USE_FLG_OTHERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSE_FLG_BUAINull() As Boolean
            Return Me.IsNull(Me.tableZALREVAN_SYSTEM.USE_FLG_BUAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSE_FLG_BUAINull()
            Me(Me.tableZALREVAN_SYSTEM.USE_FLG_BUAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEF_FLG_CARNull() As Boolean
            Return Me.IsNull(Me.tableZALREVAN_SYSTEM.DEF_FLG_CARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEF_FLG_CARNull()
            Me(Me.tableZALREVAN_SYSTEM.DEF_FLG_CARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEF_FLG_SYAINNull() As Boolean
            Return Me.IsNull(Me.tableZALREVAN_SYSTEM.DEF_FLG_SYAINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEF_FLG_SYAINNull()
            Me(Me.tableZALREVAN_SYSTEM.DEF_FLG_SYAINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEF_FLG_BIHINNull() As Boolean
            Return Me.IsNull(Me.tableZALREVAN_SYSTEM.DEF_FLG_BIHINColumn)
        End Function
        
    End Class
    
End Class
