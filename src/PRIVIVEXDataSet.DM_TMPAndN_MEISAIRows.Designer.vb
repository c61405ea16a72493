Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DM_TMPRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALL_STR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDM_TMP.ALL_STRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DM_TMP' にある列 'ALL_STR' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDM_TMP.ALL_STRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KEISYOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableDM_TMP.KEISYOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DM_TMP' にある列 'KEISYOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDM_TMP.KEISYOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYUBINNull() As Boolean
            Return Me.IsNull(Me.tableDM_TMP.YUBINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYUBINNull()
            Me(Me.tableDM_TMP.YUBINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJYUSYO1Null() As Boolean
            Return Me.IsNull(Me.tableDM_TMP.JYUSYO1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJYUSYO1Null()
            Me(Me.tableDM_TMP.JYUSYO1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJYUSYO2Null() As Boolean
            Return Me.IsNull(Me.tableDM_TMP.JYUSYO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJYUSYO2Null()
            Me(Me.tableDM_TMP.JYUSYO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHONTEN_NAMENull() As Boolean
            Return Me.IsNull(Me.tableDM_TMP.HONTEN_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHONTEN_NAMENull()
            Me(Me.tableDM_TMP.HONTEN_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHITEN_NAMENull() As Boolean
            Return Me.IsNull(Me.tableDM_TMP.SHITEN_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHITEN_NAMENull()
            Me(Me.tableDM_TMP.SHITEN_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUSYO1Null() As Boolean
            Return Me.IsNull(Me.tableDM_TMP.BUSYO1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUSYO1Null()
            Me(Me.tableDM_TMP.BUSYO1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBUSYO2Null() As Boolean
            Return Me.IsNull(Me.tableDM_TMP.BUSYO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBUSYO2Null()
            Me(Me.tableDM_TMP.BUSYO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTK_DAIHYO_NAMENull() As Boolean
            Return Me.IsNull(Me.tableDM_TMP.TK_DAIHYO_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTK_DAIHYO_NAMENull()
            Me(Me.tableDM_TMP.TK_DAIHYO_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTK_TANTOU_NAMENull() As Boolean
            Return Me.IsNull(Me.tableDM_TMP.TK_TANTOU_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTK_TANTOU_NAMENull()
            Me(Me.tableDM_TMP.TK_TANTOU_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALL_STRNull() As Boolean
            Return Me.IsNull(Me.tableDM_TMP.ALL_STRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALL_STRNull()
            Me(Me.tableDM_TMP.ALL_STRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKEISYOUNull() As Boolean
            Return Me.IsNull(Me.tableDM_TMP.KEISYOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKEISYOUNull()
            Me(Me.tableDM_TMP.KEISYOUColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class N_MEISAIRow
        Inherits Global.System.Data.DataRow
        
        Private tableN_MEISAI As N_MEISAIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableN_MEISAI = CType(Me.Table,N_MEISAIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableN_MEISAI.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableN_MEISAI.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAIN_KEY() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.MAIN_KEYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'MAIN_KEY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.MAIN_KEYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RENBAN() As Short
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.RENBANColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'RENBAN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.RENBANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NITEI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.NITEI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'NITEI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.NITEI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TORIHIKI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.TORIHIKI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'TORIHIKI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.TORIHIKI_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.GENBA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'GENBA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.GENBA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOTO_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.MOTO_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'MOTO_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.MOTO_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TORIHIKI_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.TORIHIKI_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'TORIHIKI_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.TORIHIKI_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.GENBA_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'GENBA_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.GENBA_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SET_DAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.SET_DAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'SET_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.SET_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAY_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.DAY_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'DAY_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.DAY_CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIME_START() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.TIME_STARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'TIME_START' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.TIME_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIME_END() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.TIME_ENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'TIME_END' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.TIME_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BUNRUI() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.BUNRUIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'BUNRUI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.BUNRUIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HIN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.HIN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'HIN_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.HIN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAGYO() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.SAGYOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'SAGYO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.SAGYOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAGYO2() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.SAGYO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'SAGYO2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.SAGYO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONEY_KAI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.MONEY_KAIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'MONEY_KAI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.MONEY_KAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZANGYO_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.ZANGYO_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'ZANGYO_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.ZANGYO_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU_KAI_Zan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.JITU_KAI_ZanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'JITU_KAI_Zan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.JITU_KAI_ZanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHIKOKU_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.CHIKOKU_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'CHIKOKU_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.CHIKOKU_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU_KAI_Cikoku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.JITU_KAI_CikokuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'JITU_KAI_Cikoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.JITU_KAI_CikokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU__Add_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.JITU__Add_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'JITU__Add_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.JITU__Add_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JITU_KAI_Add() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.JITU_KAI_AddColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'JITU_KAI_Add' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.JITU_KAI_AddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GOUKEI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.GOUKEIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'GOUKEI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.GOUKEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYAIN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.SYAIN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'SYAIN_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.SYAIN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sort1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.Sort1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'Sort1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.Sort1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sort2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.Sort2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'Sort2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.Sort2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOSU() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableN_MEISAI.KOSUColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'N_MEISAI' にある列 'KOSU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableN_MEISAI.KOSUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMAIN_KEYNull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.MAIN_KEYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMAIN_KEYNull()
            Me(Me.tableN_MEISAI.MAIN_KEYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRENBANNull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.RENBANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRENBANNull()
            Me(Me.tableN_MEISAI.RENBANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNITEI_CODENull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.NITEI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNITEI_CODENull()
            Me(Me.tableN_MEISAI.NITEI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTORIHIKI_CODENull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.TORIHIKI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTORIHIKI_CODENull()
            Me(Me.tableN_MEISAI.TORIHIKI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_CODENull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.GENBA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_CODENull()
            Me(Me.tableN_MEISAI.GENBA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOTO_CODENull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.MOTO_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOTO_CODENull()
            Me(Me.tableN_MEISAI.MOTO_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTORIHIKI_NAMENull() As Boolean
            Return Me.IsNull(Me.tableN_MEISAI.TORIHIKI_NAMEColumn)
        End Function
        
    End Class
    
End Class
