Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class N_SEIKYURow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SEIKYU.GENBA_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SEIKYU' にある列 'GENBA_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SEIKYU.GENBA_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUNRUI() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SEIKYU.BUNRUIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SEIKYU' にある列 'BUNRUI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SEIKYU.BUNRUIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAGYO2() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SEIKYU.SAGYO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SEIKYU' にある列 'SAGYO2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SEIKYU.SAGYO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sort1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableN_SEIKYU.Sort1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SEIKYU' にある列 'Sort1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SEIKYU.Sort1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sort2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableN_SEIKYU.Sort2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SEIKYU' にある列 'Sort2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SEIKYU.Sort2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMAIN_KEYNull() As Boolean
            Return Me.IsNull(Me.tableN_SEIKYU.MAIN_KEYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMAIN_KEYNull()
            Me(Me.tableN_SEIKYU.MAIN_KEYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRENBANNull() As Boolean
            Return Me.IsNull(Me.tableN_SEIKYU.RENBANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRENBANNull()
            Me(Me.tableN_SEIKYU.RENBANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNITEI_CODENull() As Boolean
            Return Me.IsNull(Me.tableN_SEIKYU.NITEI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNITEI_CODENull()
            Me(Me.tableN_SEIKYU.NITEI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTORIHIKI_CODENull() As Boolean
            Return Me.IsNull(Me.tableN_SEIKYU.TORIHIKI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTORIHIKI_CODENull()
            Me(Me.tableN_SEIKYU.TORIHIKI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_CODENull() As Boolean
            Return Me.IsNull(Me.tableN_SEIKYU.GENBA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_CODENull()
            Me(Me.tableN_SEIKYU.GENBA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOTO_CODENull() As Boolean
            Return Me.IsNull(Me.tableN_SEIKYU.MOTO_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOTO_CODENull()
            Me(Me.tableN_SEIKYU.MOTO_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableN_SEIKYU.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableN_SEIKYU.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSET_DAYNull() As Boolean
            Return Me.IsNull(Me.tableN_SEIKYU.SET_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSET_DAYNull()
            Me(Me.tableN_SEIKYU.SET_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDAY_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableN_SEIKYU.DAY_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDAY_CLASSNull()
            Me(Me.tableN_SEIKYU.DAY_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIME_STARTNull() As Boolean
            Return Me.IsNull(Me.tableN_SEIKYU.TIME_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIME_STARTNull()
            Me(Me.tableN_SEIKYU.TIME_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIME_ENDNull() As Boolean
            Return Me.IsNull(Me.tableN_SEIKYU.TIME_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIME_ENDNull()
            Me(Me.tableN_SEIKYU.TIME_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHIN_NAMENull() As Boolean
            Return Me.IsNull(Me.tableN_SEIKYU.HIN_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHIN_NAMENull()
            Me(Me.tableN_SEIKYU.HIN_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAGYONull() As Boolean
            Return Me.IsNull(Me.tableN_SEIKYU.SAGYOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAGYONull()
            Me(Me.tableN_SEIKYU.SAGYOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTANKANull() As Boolean
            Return Me.IsNull(Me.tableN_SEIKYU.TANKAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTANKANull()
            Me(Me.tableN_SEIKYU.TANKAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOSUNull() As Boolean
            Return Me.IsNull(Me.tableN_SEIKYU.KOSUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOSUNull()
            Me(Me.tableN_SEIKYU.KOSUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGOUKEINull() As Boolean
            Return Me.IsNull(Me.tableN_SEIKYU.GOUKEIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGOUKEINull()
            Me(Me.tableN_SEIKYU.GOUKEIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTORIHIKI_NAMENull() As Boolean
            Return Me.IsNull(Me.tableN_SEIKYU.TORIHIKI_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTORIHIKI_NAMENull()
            Me(Me.tableN_SEIKYU.TORIHIKI_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_NAMENull() As Boolean
            Return Me.IsNull(Me.tableN_SEIKYU.GENBA_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_NAMENull()
            Me(Me.tableN_SEIKYU.GENBA_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUNRUINull() As Boolean
            Return Me.IsNull(Me.tableN_SEIKYU.BUNRUIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUNRUINull()
            Me(Me.tableN_SEIKYU.BUNRUIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAGYO2Null() As Boolean
            Return Me.IsNull(Me.tableN_SEIKYU.SAGYO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAGYO2Null()
            Me(Me.tableN_SEIKYU.SAGYO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSort1Null() As Boolean
            Return Me.IsNull(Me.tableN_SEIKYU.Sort1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSort1Null()
            Me(Me.tableN_SEIKYU.Sort1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSort2Null() As Boolean
            Return Me.IsNull(Me.tableN_SEIKYU.Sort2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSort2Null()
            Me(Me.tableN_SEIKYU.Sort2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''N_SYOHIN に対応する DataRow を表します。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class N_SYOHINRow
        Inherits Global.System.Data.DataRow
        
        Private tableN_SYOHIN As N_SYOHINDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableN_SYOHIN = CType(Me.Table,N_SYOHINDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableN_SYOHIN.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableN_SYOHIN.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NITEI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.NITEI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'NITEI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.NITEI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYOHIN_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.SYOHIN_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'SYOHIN_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.SYOHIN_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGE_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.CHANGE_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'CHANGE_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.CHANGE_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OYA() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.OYAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'OYA' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.OYAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAY_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.DAY_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'DAY_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.DAY_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIEW_ORDER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.VIEW_ORDERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'VIEW_ORDER' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.VIEW_ORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYOHIN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.SYOHIN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'SYOHIN_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.SYOHIN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAGYO_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.SAGYO_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'SAGYO_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.SAGYO_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOSU() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.KOSUColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'KOSU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.KOSUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NINZU() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.NINZUColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'NINZU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.NINZUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOMENTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.KOMENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'KOMENTO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.KOMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAGYO_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.SAGYO_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'SAGYO_NAME2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.SAGYO_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYASU() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.SYASUColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'SYASU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.SYASUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAR_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.CAR_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'CAR_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.CAR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAR_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.CAR_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'CAR_NO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.CAR_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_CODE_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.SYAIN_CODE_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'SYAIN_CODE_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.SYAIN_CODE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_NAME_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.SYAIN_NAME_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'SYAIN_NAME_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.SYAIN_NAME_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_CODE_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.SYAIN_CODE_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'SYAIN_CODE_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.SYAIN_CODE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_NAME_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.SYAIN_NAME_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'SYAIN_NAME_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.SYAIN_NAME_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_CODE_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.SYAIN_CODE_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'SYAIN_CODE_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.SYAIN_CODE_3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
