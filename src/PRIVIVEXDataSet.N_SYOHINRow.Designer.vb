Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class N_SYOHINRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_NAME_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.SYAIN_NAME_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'SYAIN_NAME_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.SYAIN_NAME_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_CODE_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.SYAIN_CODE_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'SYAIN_CODE_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.SYAIN_CODE_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_NAME_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.SYAIN_NAME_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'SYAIN_NAME_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.SYAIN_NAME_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_CODE_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.SYAIN_CODE_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'SYAIN_CODE_5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.SYAIN_CODE_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_NAME_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.SYAIN_NAME_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'SYAIN_NAME_5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.SYAIN_NAME_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIME_START() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.TIME_STARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'TIME_START' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.TIME_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIME_END() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.TIME_ENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'TIME_END' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.TIME_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UKE_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.UKE_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'UKE_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.UKE_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UKE_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.UKE_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'UKE_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.UKE_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_CODE_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.SYAIN_CODE_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'SYAIN_CODE_6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.SYAIN_CODE_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_NAME_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.SYAIN_NAME_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'SYAIN_NAME_6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.SYAIN_NAME_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_KAI_TAN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.MONEY_KAI_TANColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'MONEY_KAI_TAN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.MONEY_KAI_TANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_URI_TAN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.MONEY_URI_TANColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'MONEY_URI_TAN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.MONEY_URI_TANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_KAI_KIN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.MONEY_KAI_KINColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'MONEY_KAI_KIN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.MONEY_KAI_KINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_URI_KIN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.MONEY_URI_KINColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'MONEY_URI_KIN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.MONEY_URI_KINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_CODE_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.SYAIN_CODE_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'SYAIN_CODE_7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.SYAIN_CODE_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_NAME_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_SYOHIN.SYAIN_NAME_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_SYOHIN' にある列 'SYAIN_NAME_7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_SYOHIN.SYAIN_NAME_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNITEI_CODENull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.NITEI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNITEI_CODENull()
            Me(Me.tableN_SYOHIN.NITEI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYOHIN_CODENull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.SYOHIN_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYOHIN_CODENull()
            Me(Me.tableN_SYOHIN.SYOHIN_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableN_SYOHIN.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableN_SYOHIN.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableN_SYOHIN.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGE_DAYNull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.CHANGE_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGE_DAYNull()
            Me(Me.tableN_SYOHIN.CHANGE_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOYANull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.OYAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOYANull()
            Me(Me.tableN_SYOHIN.OYAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDAY_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.DAY_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDAY_CLASSNull()
            Me(Me.tableN_SYOHIN.DAY_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIEW_ORDERNull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.VIEW_ORDERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIEW_ORDERNull()
            Me(Me.tableN_SYOHIN.VIEW_ORDERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYOHIN_NAMENull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.SYOHIN_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYOHIN_NAMENull()
            Me(Me.tableN_SYOHIN.SYOHIN_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAGYO_NAMENull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.SAGYO_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAGYO_NAMENull()
            Me(Me.tableN_SYOHIN.SAGYO_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOSUNull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.KOSUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOSUNull()
            Me(Me.tableN_SYOHIN.KOSUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNINZUNull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.NINZUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNINZUNull()
            Me(Me.tableN_SYOHIN.NINZUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOMENTONull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.KOMENTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOMENTONull()
            Me(Me.tableN_SYOHIN.KOMENTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAGYO_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.SAGYO_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAGYO_NAME2Null()
            Me(Me.tableN_SYOHIN.SAGYO_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYASUNull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.SYASUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYASUNull()
            Me(Me.tableN_SYOHIN.SYASUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_CODENull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.CAR_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_CODENull()
            Me(Me.tableN_SYOHIN.CAR_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAR_NONull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.CAR_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAR_NONull()
            Me(Me.tableN_SYOHIN.CAR_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_CODE_1Null() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.SYAIN_CODE_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_CODE_1Null()
            Me(Me.tableN_SYOHIN.SYAIN_CODE_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_NAME_1Null() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.SYAIN_NAME_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_NAME_1Null()
            Me(Me.tableN_SYOHIN.SYAIN_NAME_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_CODE_2Null() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.SYAIN_CODE_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_CODE_2Null()
            Me(Me.tableN_SYOHIN.SYAIN_CODE_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_NAME_2Null() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.SYAIN_NAME_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_NAME_2Null()
            Me(Me.tableN_SYOHIN.SYAIN_NAME_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_CODE_3Null() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.SYAIN_CODE_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_CODE_3Null()
            Me(Me.tableN_SYOHIN.SYAIN_CODE_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_NAME_3Null() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.SYAIN_NAME_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_NAME_3Null()
            Me(Me.tableN_SYOHIN.SYAIN_NAME_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_CODE_4Null() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.SYAIN_CODE_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_CODE_4Null()
            Me(Me.tableN_SYOHIN.SYAIN_CODE_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_NAME_4Null() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.SYAIN_NAME_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_NAME_4Null()
            Me(Me.tableN_SYOHIN.SYAIN_NAME_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_CODE_5Null() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.SYAIN_CODE_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_CODE_5Null()
            Me(Me.tableN_SYOHIN.SYAIN_CODE_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_NAME_5Null() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.SYAIN_NAME_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_NAME_5Null()
            Me(Me.tableN_SYOHIN.SYAIN_NAME_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIME_STARTNull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.TIME_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIME_STARTNull()
            Me(Me.tableN_SYOHIN.TIME_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIME_ENDNull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.TIME_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIME_ENDNull()
            Me(Me.tableN_SYOHIN.TIME_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUKE_CODENull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.UKE_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUKE_CODENull()
            Me(Me.tableN_SYOHIN.UKE_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUKE_NAMENull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.UKE_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUKE_NAMENull()
            Me(Me.tableN_SYOHIN.UKE_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_CODE_6Null() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.SYAIN_CODE_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_CODE_6Null()
            Me(Me.tableN_SYOHIN.SYAIN_CODE_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_NAME_6Null() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.SYAIN_NAME_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_NAME_6Null()
            Me(Me.tableN_SYOHIN.SYAIN_NAME_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_KAI_TANNull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.MONEY_KAI_TANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_KAI_TANNull()
            Me(Me.tableN_SYOHIN.MONEY_KAI_TANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_URI_TANNull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.MONEY_URI_TANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_URI_TANNull()
            Me(Me.tableN_SYOHIN.MONEY_URI_TANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_KAI_KINNull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.MONEY_KAI_KINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_KAI_KINNull()
            Me(Me.tableN_SYOHIN.MONEY_KAI_KINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONEY_URI_KINNull() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.MONEY_URI_KINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONEY_URI_KINNull()
            Me(Me.tableN_SYOHIN.MONEY_URI_KINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYAIN_CODE_7Null() As Boolean
            Return Me.IsNull(Me.tableN_SYOHIN.SYAIN_CODE_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYAIN_CODE_7Null()
            Me(Me.tableN_SYOHIN.SYAIN_CODE_7Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
