Option Strict Off
Option Explicit On

Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BPS_GROUPRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBPS_GROUP = CType(Me.Table,BPS_GROUPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableBPS_GROUP.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableBPS_GROUP.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USR_GROUP() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_GROUP.USR_GROUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_GROUP' にある列 'USR_GROUP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_GROUP.USR_GROUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RESBOSNAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_GROUP.RESBOSNAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_GROUP' にある列 'RESBOSNAME2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_GROUP.RESBOSNAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BOSNAME2_Flg() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_GROUP.BOSNAME2_FlgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_GROUP' にある列 'BOSNAME2_Flg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_GROUP.BOSNAME2_FlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BOSNAME1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_GROUP.BOSNAME1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_GROUP' にある列 'BOSNAME1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_GROUP.BOSNAME1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BOSNAME1_Flg() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_GROUP.BOSNAME1_FlgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_GROUP' にある列 'BOSNAME1_Flg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_GROUP.BOSNAME1_FlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RESNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_GROUP.RESNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_GROUP' にある列 'RESNAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_GROUP.RESNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USER_SERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_GROUP.USER_SERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_GROUP' にある列 'USER_SERIAL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_GROUP.USER_SERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USR_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_GROUP.USR_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_GROUP' にある列 'USR_ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_GROUP.USR_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property History_Flg() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_GROUP.History_FlgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_GROUP' にある列 'History_Flg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_GROUP.History_FlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Division_Flg() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_GROUP.Division_FlgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_GROUP' にある列 'Division_Flg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_GROUP.Division_FlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRYDAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBPS_GROUP.ENTRYDAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_GROUP' にある列 'ENTRYDAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_GROUP.ENTRYDAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WRITE_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_GROUP.WRITE_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_GROUP' にある列 'WRITE_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_GROUP.WRITE_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WRITE_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_GROUP.WRITE_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_GROUP' にある列 'WRITE_ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_GROUP.WRITE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSR_GROUPNull() As Boolean
            Return Me.IsNull(Me.tableBPS_GROUP.USR_GROUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSR_GROUPNull()
            Me(Me.tableBPS_GROUP.USR_GROUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRESBOSNAME2Null() As Boolean
            Return Me.IsNull(Me.tableBPS_GROUP.RESBOSNAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRESBOSNAME2Null()
            Me(Me.tableBPS_GROUP.RESBOSNAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBOSNAME2_FlgNull() As Boolean
            Return Me.IsNull(Me.tableBPS_GROUP.BOSNAME2_FlgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBOSNAME2_FlgNull()
            Me(Me.tableBPS_GROUP.BOSNAME2_FlgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBOSNAME1Null() As Boolean
            Return Me.IsNull(Me.tableBPS_GROUP.BOSNAME1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBOSNAME1Null()
            Me(Me.tableBPS_GROUP.BOSNAME1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBOSNAME1_FlgNull() As Boolean
            Return Me.IsNull(Me.tableBPS_GROUP.BOSNAME1_FlgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBOSNAME1_FlgNull()
            Me(Me.tableBPS_GROUP.BOSNAME1_FlgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRESNAMENull() As Boolean
            Return Me.IsNull(Me.tableBPS_GROUP.RESNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRESNAMENull()
            Me(Me.tableBPS_GROUP.RESNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSER_SERIALNull() As Boolean
            Return Me.IsNull(Me.tableBPS_GROUP.USER_SERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSER_SERIALNull()
            Me(Me.tableBPS_GROUP.USER_SERIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSR_IDNull() As Boolean
            Return Me.IsNull(Me.tableBPS_GROUP.USR_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSR_IDNull()
            Me(Me.tableBPS_GROUP.USR_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHistory_FlgNull() As Boolean
            Return Me.IsNull(Me.tableBPS_GROUP.History_FlgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHistory_FlgNull()
            Me(Me.tableBPS_GROUP.History_FlgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDivision_FlgNull() As Boolean
            Return Me.IsNull(Me.tableBPS_GROUP.Division_FlgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDivision_FlgNull()
            Me(Me.tableBPS_GROUP.Division_FlgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRYDAYNull() As Boolean
            Return Me.IsNull(Me.tableBPS_GROUP.ENTRYDAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRYDAYNull()
            Me(Me.tableBPS_GROUP.ENTRYDAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWRITE_NAMENull() As Boolean
            Return Me.IsNull(Me.tableBPS_GROUP.WRITE_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWRITE_NAMENull()
            Me(Me.tableBPS_GROUP.WRITE_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWRITE_IDNull() As Boolean
            Return Me.IsNull(Me.tableBPS_GROUP.WRITE_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWRITE_IDNull()
            Me(Me.tableBPS_GROUP.WRITE_IDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BPS_PURURow
        Inherits Global.System.Data.DataRow
        
        Private tableBPS_PURU As BPS_PURUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBPS_PURU = CType(Me.Table,BPS_PURUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableBPS_PURU.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableBPS_PURU.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_PURU.SERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_PURU' にある列 'SERIAL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_PURU.SERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REV() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_PURU.REVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_PURU' にある列 'REV' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_PURU.REVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_PURU.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_PURU' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_PURU.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_PURU.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_PURU' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_PURU.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRYDAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBPS_PURU.ENTRYDAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_PURU' にある列 'ENTRYDAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_PURU.ENTRYDAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Write_Serial() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_PURU.Write_SerialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_PURU' にある列 'Write_Serial' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_PURU.Write_SerialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYS_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_PURU.SYS_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_PURU' にある列 'SYS_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_PURU.SYS_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_PURU.CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_PURU' にある列 'CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_PURU.CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIEW_ORDER() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_PURU.VIEW_ORDERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_PURU' にある列 'VIEW_ORDER' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_PURU.VIEW_ORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIEW_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_PURU.VIEW_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_PURU' にある列 'VIEW_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_PURU.VIEW_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIEW_S() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_PURU.VIEW_SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_PURU' にある列 'VIEW_S' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_PURU.VIEW_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSERIALNull() As Boolean
            Return Me.IsNull(Me.tableBPS_PURU.SERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSERIALNull()
            Me(Me.tableBPS_PURU.SERIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVNull() As Boolean
            Return Me.IsNull(Me.tableBPS_PURU.REVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVNull()
            Me(Me.tableBPS_PURU.REVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableBPS_PURU.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableBPS_PURU.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableBPS_PURU.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableBPS_PURU.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRYDAYNull() As Boolean
            Return Me.IsNull(Me.tableBPS_PURU.ENTRYDAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRYDAYNull()
            Me(Me.tableBPS_PURU.ENTRYDAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWrite_SerialNull() As Boolean
            Return Me.IsNull(Me.tableBPS_PURU.Write_SerialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWrite_SerialNull()
            Me(Me.tableBPS_PURU.Write_SerialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYS_NAMENull() As Boolean
            Return Me.IsNull(Me.tableBPS_PURU.SYS_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYS_NAMENull()
            Me(Me.tableBPS_PURU.SYS_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableBPS_PURU.CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_CLASSNull()
            Me(Me.tableBPS_PURU.CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIEW_ORDERNull() As Boolean
            Return Me.IsNull(Me.tableBPS_PURU.VIEW_ORDERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIEW_ORDERNull()
            Me(Me.tableBPS_PURU.VIEW_ORDERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIEW_BNull() As Boolean
            Return Me.IsNull(Me.tableBPS_PURU.VIEW_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIEW_BNull()
            Me(Me.tableBPS_PURU.VIEW_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIEW_SNull() As Boolean
            Return Me.IsNull(Me.tableBPS_PURU.VIEW_SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIEW_SNull()
            Me(Me.tableBPS_PURU.VIEW_SColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BPS_USERRow
        Inherits Global.System.Data.DataRow
        
        Private tableBPS_USER As BPS_USERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBPS_USER = CType(Me.Table,BPS_USERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableBPS_USER.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableBPS_USER.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USER_SERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableBPS_USER.USER_SERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BPS_USER' にある列 'USER_SERIAL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBPS_USER.USER_SERIALColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
