Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_GENBARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KADOU_BI_SITEI2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.KADOU_BI_SITEI2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'KADOU_BI_SITEI2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.KADOU_BI_SITEI2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KADOU_BI_SITEI3() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.KADOU_BI_SITEI3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'KADOU_BI_SITEI3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.KADOU_BI_SITEI3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KADOU_BI_SITEI4() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.KADOU_BI_SITEI4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'KADOU_BI_SITEI4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.KADOU_BI_SITEI4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KADOU_BI_SITEI5() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.KADOU_BI_SITEI5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'KADOU_BI_SITEI5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.KADOU_BI_SITEI5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KADOU_BI_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.KADOU_BI_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'KADOU_BI_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.KADOU_BI_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KADOU_SYUU_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.KADOU_SYUU_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'KADOU_SYUU_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.KADOU_SYUU_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TANTOU_NAME1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.TANTOU_NAME1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'TANTOU_NAME1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.TANTOU_NAME1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TANTOU_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.TANTOU_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'TANTOU_NAME2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.TANTOU_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TANTOU_NAME3() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.TANTOU_NAME3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'TANTOU_NAME3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.TANTOU_NAME3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G_TIME_START() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.G_TIME_STARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'G_TIME_START' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.G_TIME_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G_TIME_END() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.G_TIME_ENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'G_TIME_END' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.G_TIME_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G_YOTEI_NINZU_Cnt() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.G_YOTEI_NINZU_CntColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'G_YOTEI_NINZU_Cnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.G_YOTEI_NINZU_CntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G_YOTEI_CAR_Cnt() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.G_YOTEI_CAR_CntColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'G_YOTEI_CAR_Cnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.G_YOTEI_CAR_CntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_ZAHYOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.GENBA_ZAHYOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'GENBA_ZAHYOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.GENBA_ZAHYOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TORIHIKI_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.TORIHIKI_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'TORIHIKI_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.TORIHIKI_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE_S() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA.TYPE_SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA' にある列 'TYPE_S' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA.TYPE_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_CODENull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.JISYA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_CODENull()
            Me(Me.tableT_GENBA.JISYA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTORIHIKI_CODENull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.TORIHIKI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTORIHIKI_CODENull()
            Me(Me.tableT_GENBA.TORIHIKI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_CODENull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.GENBA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_CODENull()
            Me(Me.tableT_GENBA.GENBA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableT_GENBA.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableT_GENBA.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.ENTRY_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableT_GENBA.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGE_DAYNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.CHANGE_DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGE_DAYNull()
            Me(Me.tableT_GENBA.CHANGE_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_STATUSNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.GENBA_STATUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_STATUSNull()
            Me(Me.tableT_GENBA.GENBA_STATUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_NAMENull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.GENBA_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_NAMENull()
            Me(Me.tableT_GENBA.GENBA_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_JYUSYONull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.GENBA_JYUSYOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_JYUSYONull()
            Me(Me.tableT_GENBA.GENBA_JYUSYOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_BIKOUNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.GENBA_BIKOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_BIKOUNull()
            Me(Me.tableT_GENBA.GENBA_BIKOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYUGOU_JYUSYONull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.SYUGOU_JYUSYOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYUGOU_JYUSYONull()
            Me(Me.tableT_GENBA.SYUGOU_JYUSYOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJIMUSYO_JYUSYONull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.JIMUSYO_JYUSYOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJIMUSYO_JYUSYONull()
            Me(Me.tableT_GENBA.JIMUSYO_JYUSYOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_KADO_KUBUNNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.GENBA_KADO_KUBUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_KADO_KUBUNNull()
            Me(Me.tableT_GENBA.GENBA_KADO_KUBUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJIMUSYO_TELNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.JIMUSYO_TELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJIMUSYO_TELNull()
            Me(Me.tableT_GENBA.JIMUSYO_TELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJIMUSYO_FAXNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.JIMUSYO_FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJIMUSYO_FAXNull()
            Me(Me.tableT_GENBA.JIMUSYO_FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_SHIME_FLGNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.GENBA_SHIME_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_SHIME_FLGNull()
            Me(Me.tableT_GENBA.GENBA_SHIME_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIME_Gyoumu_1Null() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.SHIME_Gyoumu_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIME_Gyoumu_1Null()
            Me(Me.tableT_GENBA.SHIME_Gyoumu_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIME_Seikyu_1Null() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.SHIME_Seikyu_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIME_Seikyu_1Null()
            Me(Me.tableT_GENBA.SHIME_Seikyu_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIME_Nyukin_1Null() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.SHIME_Nyukin_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIME_Nyukin_1Null()
            Me(Me.tableT_GENBA.SHIME_Nyukin_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIME_Gyoumu_2Null() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.SHIME_Gyoumu_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIME_Gyoumu_2Null()
            Me(Me.tableT_GENBA.SHIME_Gyoumu_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIME_Seikyu_2Null() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.SHIME_Seikyu_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIME_Seikyu_2Null()
            Me(Me.tableT_GENBA.SHIME_Seikyu_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIME_Nyukin_2Null() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.SHIME_Nyukin_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIME_Nyukin_2Null()
            Me(Me.tableT_GENBA.SHIME_Nyukin_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIME_Gyoumu_3Null() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.SHIME_Gyoumu_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIME_Gyoumu_3Null()
            Me(Me.tableT_GENBA.SHIME_Gyoumu_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIME_Seikyu_3Null() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.SHIME_Seikyu_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIME_Seikyu_3Null()
            Me(Me.tableT_GENBA.SHIME_Seikyu_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIME_Nyukin_3Null() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.SHIME_Nyukin_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIME_Nyukin_3Null()
            Me(Me.tableT_GENBA.SHIME_Nyukin_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_TANKA_FLGNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.GENBA_TANKA_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_TANKA_FLGNull()
            Me(Me.tableT_GENBA.GENBA_TANKA_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_FURINull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.GENBA_FURIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_FURINull()
            Me(Me.tableT_GENBA.GENBA_FURIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKADOU_BI_SITEI1Null() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.KADOU_BI_SITEI1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKADOU_BI_SITEI1Null()
            Me(Me.tableT_GENBA.KADOU_BI_SITEI1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKADOU_BI_SITEI2Null() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.KADOU_BI_SITEI2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKADOU_BI_SITEI2Null()
            Me(Me.tableT_GENBA.KADOU_BI_SITEI2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKADOU_BI_SITEI3Null() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.KADOU_BI_SITEI3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKADOU_BI_SITEI3Null()
            Me(Me.tableT_GENBA.KADOU_BI_SITEI3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKADOU_BI_SITEI4Null() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.KADOU_BI_SITEI4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKADOU_BI_SITEI4Null()
            Me(Me.tableT_GENBA.KADOU_BI_SITEI4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKADOU_BI_SITEI5Null() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.KADOU_BI_SITEI5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKADOU_BI_SITEI5Null()
            Me(Me.tableT_GENBA.KADOU_BI_SITEI5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKADOU_BI_FLGNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.KADOU_BI_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKADOU_BI_FLGNull()
            Me(Me.tableT_GENBA.KADOU_BI_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKADOU_SYUU_FLGNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.KADOU_SYUU_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKADOU_SYUU_FLGNull()
            Me(Me.tableT_GENBA.KADOU_SYUU_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTANTOU_NAME1Null() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.TANTOU_NAME1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTANTOU_NAME1Null()
            Me(Me.tableT_GENBA.TANTOU_NAME1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTANTOU_NAME2Null() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.TANTOU_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTANTOU_NAME2Null()
            Me(Me.tableT_GENBA.TANTOU_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTANTOU_NAME3Null() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.TANTOU_NAME3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTANTOU_NAME3Null()
            Me(Me.tableT_GENBA.TANTOU_NAME3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG_TIME_STARTNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.G_TIME_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG_TIME_STARTNull()
            Me(Me.tableT_GENBA.G_TIME_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG_TIME_ENDNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.G_TIME_ENDColumn)
        End Function
        
    End Class
    
End Class
