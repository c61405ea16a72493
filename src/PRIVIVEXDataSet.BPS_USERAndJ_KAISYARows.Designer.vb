Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BPS_USERRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USER_BU() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.USER_BUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'USER_BU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.USER_BUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USER_KA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.USER_KAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'USER_KA' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.USER_KAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSER_SERIALNull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.USER_SERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSER_SERIALNull()
            Me(Me.tableBPS_USER.USER_SERIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVNull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.REVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVNull()
            Me(Me.tableBPS_USER.REVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableBPS_USER.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableBPS_USER.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRYDAYNull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.ENTRYDAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRYDAYNull()
            Me(Me.tableBPS_USER.ENTRYDAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWRITE_SERIALNull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.WRITE_SERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWRITE_SERIALNull()
            Me(Me.tableBPS_USER.WRITE_SERIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKAISYA_SERIALNull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.KAISYA_SERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKAISYA_SERIALNull()
            Me(Me.tableBPS_USER.KAISYA_SERIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYS_NAMENull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.SYS_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYS_NAMENull()
            Me(Me.tableBPS_USER.SYS_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSER_RANKNull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.USER_RANKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSER_RANKNull()
            Me(Me.tableBPS_USER.USER_RANKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUNTRYNull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.CUNTRYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUNTRYNull()
            Me(Me.tableBPS_USER.CUNTRYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSER_IDNull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.USER_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSER_IDNull()
            Me(Me.tableBPS_USER.USER_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPASSNull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.PASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPASSNull()
            Me(Me.tableBPS_USER.PASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSR_NAMENull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.USR_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSR_NAMENull()
            Me(Me.tableBPS_USER.USR_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMIYOJINull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.MIYOJIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMIYOJINull()
            Me(Me.tableBPS_USER.MIYOJIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMIYOJI_FURINull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.MIYOJI_FURIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMIYOJI_FURINull()
            Me(Me.tableBPS_USER.MIYOJI_FURIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMAENull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.NAMAEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMAENull()
            Me(Me.tableBPS_USER.NAMAEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMAE_FURINull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.NAMAE_FURIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMAE_FURINull()
            Me(Me.tableBPS_USER.NAMAE_FURIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIRST_NAMENull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.FIRST_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIRST_NAMENull()
            Me(Me.tableBPS_USER.FIRST_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSECAND_NAMENull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.SECAND_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSECAND_NAMENull()
            Me(Me.tableBPS_USER.SECAND_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOMENTONull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.KOMENTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOMENTONull()
            Me(Me.tableBPS_USER.KOMENTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMAIL1Null() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.MAIL1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMAIL1Null()
            Me(Me.tableBPS_USER.MAIL1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMAIL2Null() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.MAIL2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMAIL2Null()
            Me(Me.tableBPS_USER.MAIL2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsURL1Null() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.URL1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetURL1Null()
            Me(Me.tableBPS_USER.URL1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsURL2Null() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.URL2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetURL2Null()
            Me(Me.tableBPS_USER.URL2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEL1Null() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.TEL1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEL1Null()
            Me(Me.tableBPS_USER.TEL1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEL1_NAISENNull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.TEL1_NAISENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEL1_NAISENNull()
            Me(Me.tableBPS_USER.TEL1_NAISENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEL2Null() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.TEL2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEL2Null()
            Me(Me.tableBPS_USER.TEL2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEL2_NAISENNull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.TEL2_NAISENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEL2_NAISENNull()
            Me(Me.tableBPS_USER.TEL2_NAISENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEL_KEITAINull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.TEL_KEITAIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEL_KEITAINull()
            Me(Me.tableBPS_USER.TEL_KEITAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEL_KEITAI_MAILNull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.TEL_KEITAI_MAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEL_KEITAI_MAILNull()
            Me(Me.tableBPS_USER.TEL_KEITAI_MAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAXNull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAXNull()
            Me(Me.tableBPS_USER.FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYUBIN1Null() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.YUBIN1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYUBIN1Null()
            Me(Me.tableBPS_USER.YUBIN1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJYUSYO1_1Null() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.JYUSYO1_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJYUSYO1_1Null()
            Me(Me.tableBPS_USER.JYUSYO1_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJYUSYO1_2Null() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.JYUSYO1_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJYUSYO1_2Null()
            Me(Me.tableBPS_USER.JYUSYO1_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJYUSYO1_3Null() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.JYUSYO1_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJYUSYO1_3Null()
            Me(Me.tableBPS_USER.JYUSYO1_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYUBIN2Null() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.YUBIN2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYUBIN2Null()
            Me(Me.tableBPS_USER.YUBIN2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJYUSYO2_1Null() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.JYUSYO2_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJYUSYO2_1Null()
            Me(Me.tableBPS_USER.JYUSYO2_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJYUSYO2_2Null() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.JYUSYO2_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJYUSYO2_2Null()
            Me(Me.tableBPS_USER.JYUSYO2_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJYUSYO2_3Null() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.JYUSYO2_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJYUSYO2_3Null()
            Me(Me.tableBPS_USER.JYUSYO2_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKANRI_FLG1Null() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.KANRI_FLG1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKANRI_FLG1Null()
            Me(Me.tableBPS_USER.KANRI_FLG1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKANRI_FLG2Null() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.KANRI_FLG2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKANRI_FLG2Null()
            Me(Me.tableBPS_USER.KANRI_FLG2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKANRI_FLG3Null() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.KANRI_FLG3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKANRI_FLG3Null()
            Me(Me.tableBPS_USER.KANRI_FLG3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKANRI_FLG4Null() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.KANRI_FLG4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKANRI_FLG4Null()
            Me(Me.tableBPS_USER.KANRI_FLG4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKANRI_FLG5Null() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.KANRI_FLG5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKANRI_FLG5Null()
            Me(Me.tableBPS_USER.KANRI_FLG5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSER_KYOTENNull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.USER_KYOTENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSER_KYOTENNull()
            Me(Me.tableBPS_USER.USER_KYOTENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSER_BUNull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.USER_BUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSER_BUNull()
            Me(Me.tableBPS_USER.USER_BUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSER_KANull() As Boolean
            Return Me.IsNull(Me.tableBPS_USER.USER_KAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSER_KANull()
            Me(Me.tableBPS_USER.USER_KAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class J_KAISYARow
        Inherits Global.System.Data.DataRow
        
        Private tableJ_KAISYA As J_KAISYADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJ_KAISYA = CType(Me.Table,J_KAISYADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableJ_KAISYA.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableJ_KAISYA.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.JISYA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'JISYA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.JISYA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.JISYA_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'JISYA_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.JISYA_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGE_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.CHANGE_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'CHANGE_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.CHANGE_DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_ZIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.JISYA_ZIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'JISYA_ZIP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.JISYA_ZIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_JYUSYO1() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.JISYA_JYUSYO1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'JISYA_JYUSYO1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.JISYA_JYUSYO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_JYUSYO2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.JISYA_JYUSYO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'JISYA_JYUSYO2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.JISYA_JYUSYO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_JYUSYO3() As String
            Get
                Try 
                    Return CType(Me(Me.tableJ_KAISYA.JISYA_JYUSYO3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'J_KAISYA' にある列 'JISYA_JYUSYO3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJ_KAISYA.JISYA_JYUSYO3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
