' Gives typed, per-column read and write access to rows of three DataTables held in
' PRIVIVEXDataSet: T_GENBA, T_GENBA_YOTEI_S and T_KAISYA. Each row class reads and writes through
' the base DataRow indexer, using column objects from its owning table, which the constructor
' caches once by casting Me.Table. Getters cast the stored object to the column's .NET type; for
' most columns they turn the cast failure caused by DBNull into StrongTypingException. Callers
' should therefore test the matching IsXxxNull function before reading a column that can be empty.
' SetXxxNull stores DBNull, and IsXxxNull then reports True until a value is written again.
Option Strict Off
Option Explicit On
Partial Public Class PRIVIVEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_GENBARow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Clears G_TIME_END on a T_GENBA row by storing DBNull; the write goes through the
        ''' ordinary DataRow indexer, so column-change events and row versioning apply as for any
        ''' edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG_TIME_ENDNull()
            ' Convert.DBNull is the DBNull.Value singleton, which is exactly what DataRow.IsNull
            ' tests for, so the matching null check reports True after this line.
            Me(Me.tableT_GENBA.G_TIME_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before a typed read of G_YOTEI_NINZU_Cnt, because the typed getters here turn
        ''' DBNull into an exception instead of returning a default such as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG_YOTEI_NINZU_CntNull() As Boolean
            ' IsNull takes the cached column object, so no lookup by name happens. It returns True
            ' only for DBNull, so a stored count of 0 is not reported as null.
            Return Me.IsNull(Me.tableT_GENBA.G_YOTEI_NINZU_CntColumn)
        End Function
        
        ''' <summary>
        ''' Pairs with IsG_YOTEI_NINZU_CntNull: after this call, that check returns True until a new
        ''' value is assigned to the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG_YOTEI_NINZU_CntNull()
            Me(Me.tableT_GENBA.G_YOTEI_NINZU_CntColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each column has its own Is/Set pair. Checking G_YOTEI_CAR_Cnt says nothing about
        ''' G_YOTEI_NINZU_Cnt or any other column of the same row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG_YOTEI_CAR_CntNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.G_YOTEI_CAR_CntColumn)
        End Function
        
        ''' <summary>
        ''' Clears G_YOTEI_CAR_Cnt with DBNull. If the row is Unchanged and attached to its table,
        ''' this edit changes its RowState to Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG_YOTEI_CAR_CntNull()
            Me(Me.tableT_GENBA.G_YOTEI_CAR_CntColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards reads of GENBA_ZAHYOU, for callers that need to tell a DBNull column apart from
        ''' one holding a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_ZAHYOUNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.GENBA_ZAHYOUColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in GENBA_ZAHYOU. This is the only way shown here to mark that column
        ''' empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_ZAHYOUNull()
            Me(Me.tableT_GENBA.GENBA_ZAHYOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks TORIHIKI_NAME for DBNull. This check concerns only T_GENBA; it is unrelated to
        ''' any column of the T_KAISYA table further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTORIHIKI_NAMENull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.TORIHIKI_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTORIHIKI_NAMENull()
            Me(Me.tableT_GENBA.TORIHIKI_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for TYPE_S; like the others, it returns True only for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPE_SNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA.TYPE_SColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in TYPE_S. This is the last of the T_GENBA null helpers in this part of
        ''' the class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPE_SNull()
            Me(Me.tableT_GENBA.TYPE_SColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class T_GENBA_YOTEI_SRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor. Every property and
        ''' null helper reads its column objects from it, so it must refer to the table this row
        ''' belongs to.
        ''' </summary>
        Private tableT_GENBA_YOTEI_S As T_GENBA_YOTEI_SDataTable
        
        ''' <summary>
        ''' Friend, so only code in this assembly can create rows. The DataRowBuilder comes from the
        ''' DataTable when it creates a row, so other code gets rows from the table instead of
        ''' calling New.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to its table and record through the builder.
            ' Me.Table is usable only after this call, which is why the cast comes second.
            MyBase.New(rb)
            ' CType raises InvalidCastException if the row's table is not a
            ' T_GENBA_YOTEI_SDataTable, so this row class and its table type must always match.
            Me.tableT_GENBA_YOTEI_S = CType(Me.Table,T_GENBA_YOTEI_SDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the other properties of this class, ID has no Try block. A DBNull here surfaces
        ''' as a plain InvalidCastException, not as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                ' CType from Object uses Visual Basic runtime conversion, so a boxed value of
                ' another numeric type is converted, while DBNull fails.
                Return CType(Me(Me.tableT_GENBA_YOTEI_S.IDColumn),Integer)
            End Get
            Set
                ' The DataRow indexer checks and converts the value against the column's DataType;
                ' a value it cannot convert raises an exception and is not stored.
                Me(Me.tableT_GENBA_YOTEI_S.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read pattern shared by the String, Date and Short properties below: the cached column
        ''' object indexes the row, CType converts the value, and a DBNull value becomes
        ''' StrongTypingException. Check IsJISYA_CODENull first to avoid the exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_CODE() As String
            Get
                Try 
                    ' Casting DBNull to String throws instead of yielding Nothing, and that is
                    ' what sends empty columns into the Catch below.
                    Return CType(Me(Me.tableT_GENBA_YOTEI_S.JISYA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The caught InvalidCastException is passed as InnerException, so the original
                    ' cause stays reachable. The message names the table and the column.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_YOTEI_S' にある列 'JISYA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writing any value replaces a DBNull, after which IsJISYA_CODENull returns False.
                Me(Me.tableT_GENBA_YOTEI_S.JISYA_CODEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Catch handles only InvalidCastException. Other failures, such as reading a deleted
        ''' row, pass through unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENBA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_YOTEI_S.GENBA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_YOTEI_S' にある列 'GENBA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_YOTEI_S.GENBA_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G_YOTEI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_YOTEI_S.G_YOTEI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_YOTEI_S' にある列 'G_YOTEI_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_YOTEI_S.G_YOTEI_CODEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HISTORY_FLG, like DIVISION_FLG below, is typed as String rather than Boolean, so
        ''' comparing flag values is a string comparison left to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HISTORY_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_YOTEI_S.HISTORY_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_YOTEI_S' にある列 'HISTORY_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_YOTEI_S.HISTORY_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVISION_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_YOTEI_S.DIVISION_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_YOTEI_S' にある列 'DIVISION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_YOTEI_S.DIVISION_FLGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ENTRY_DAY returns Date, a value type that cannot hold DBNull. An empty column therefore
        ''' always ends in StrongTypingException, and IsENTRY_DAYNull is the only safe pre-check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DAY() As Date
            Get
                Try 
                    ' For example, a row holding a DateTime returns it unchanged, while a row
                    ' whose ENTRY_DAY is DBNull reaches the Catch.
                    Return CType(Me(Me.tableT_GENBA_YOTEI_S.ENTRY_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_YOTEI_S' にある列 'ENTRY_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_YOTEI_S.ENTRY_DAYColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CHANGE_DAY behaves like ENTRY_DAY: it returns a Date, and DBNull surfaces as
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHANGE_DAY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_YOTEI_S.CHANGE_DAYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_YOTEI_S' にある列 'CHANGE_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_YOTEI_S.CHANGE_DAYColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GY_YOUBI is stored and returned as String, with no conversion or validation beyond the
        ''' cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GY_YOUBI() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_YOTEI_S.GY_YOUBIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_YOTEI_S' にある列 'GY_YOUBI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_YOTEI_S.GY_YOUBIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GY_DAY_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_YOTEI_S.GY_DAY_CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_YOTEI_S' にある列 'GY_DAY_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_YOTEI_S.GY_DAY_CLASSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GY_YOTEI_FLG1 and GY_YOTEI_FLG2 are independent String columns, each with its own null
        ''' check and clear method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GY_YOTEI_FLG1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_YOTEI_S.GY_YOTEI_FLG1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_YOTEI_S' にある列 'GY_YOTEI_FLG1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_YOTEI_S.GY_YOTEI_FLG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GY_YOTEI_FLG2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_YOTEI_S.GY_YOTEI_FLG2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_YOTEI_S' にある列 'GY_YOTEI_FLG2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_YOTEI_S.GY_YOTEI_FLG2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GY_DAY_BIKOU() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_YOTEI_S.GY_DAY_BIKOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_YOTEI_S' にある列 'GY_DAY_BIKOU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_YOTEI_S.GY_DAY_BIKOUColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GY_NINZU returns Short. Only InvalidCastException is rewrapped, so any other conversion
        ''' failure, such as OverflowException from CType, propagates as is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GY_NINZU() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_YOTEI_S.GY_NINZUColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_YOTEI_S' にある列 'GY_NINZU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_YOTEI_S.GY_NINZUColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' VIEW_ORDER1 and VIEW_ORDER2 are separate Integer columns. Unlike ID, they rewrap DBNull
        ''' into StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIEW_ORDER1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_YOTEI_S.VIEW_ORDER1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_YOTEI_S' にある列 'VIEW_ORDER1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_YOTEI_S.VIEW_ORDER1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIEW_ORDER2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_YOTEI_S.VIEW_ORDER2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_YOTEI_S' にある列 'VIEW_ORDER2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_YOTEI_S.VIEW_ORDER2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GY_TIME_START and GY_TIME_END hold their values as String, so no time parsing or
        ''' start-before-end check happens here; callers handle format and order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GY_TIME_START() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_YOTEI_S.GY_TIME_STARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_YOTEI_S' にある列 'GY_TIME_START' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_YOTEI_S.GY_TIME_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GY_TIME_END() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_YOTEI_S.GY_TIME_ENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_YOTEI_S' にある列 'GY_TIME_END' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_YOTEI_S.GY_TIME_ENDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The exception message for GY_YOTEI_NINZU_Cnt is joined across two source lines with
        ''' &amp; _, but it forms a single string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GY_YOTEI_NINZU_Cnt() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_YOTEI_S.GY_YOTEI_NINZU_CntColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_YOTEI_S' にある列 'GY_YOTEI_NINZU_Cnt' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_YOTEI_S.GY_YOTEI_NINZU_CntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GY_YOTEI_CAR_Cnt is a Short column with the same DBNull handling as GY_YOTEI_NINZU_Cnt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GY_YOTEI_CAR_Cnt() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_GENBA_YOTEI_S.GY_YOTEI_CAR_CntColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_GENBA_YOTEI_S' にある列 'GY_YOTEI_CAR_Cnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_GENBA_YOTEI_S.GY_YOTEI_CAR_CntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null checks from here on pair one-to-one with the properties above. Each is the guard to
        ''' call before that property's typed read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJISYA_CODENull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_YOTEI_S.JISYA_CODEColumn)
        End Function
        
        ''' <summary>
        ''' After this call, the JISYA_CODE getter throws StrongTypingException until a new value is
        ''' assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJISYA_CODENull()
            ' Like any indexer write, this marks an Unchanged row as Modified when the row is
            ' attached to its table.
            Me(Me.tableT_GENBA_YOTEI_S.JISYA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENBA_CODENull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_YOTEI_S.GENBA_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENBA_CODENull()
            Me(Me.tableT_GENBA_YOTEI_S.GENBA_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG_YOTEI_CODENull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_YOTEI_S.G_YOTEI_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG_YOTEI_CODENull()
            Me(Me.tableT_GENBA_YOTEI_S.G_YOTEI_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHISTORY_FLGNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_YOTEI_S.HISTORY_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHISTORY_FLGNull()
            Me(Me.tableT_GENBA_YOTEI_S.HISTORY_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIVISION_FLGNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_YOTEI_S.DIVISION_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIVISION_FLGNull()
            Me(Me.tableT_GENBA_YOTEI_S.DIVISION_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For the Date columns, DBNull is the only way to hold no value, because the Date type
        ''' itself cannot represent it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DAYNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_YOTEI_S.ENTRY_DAYColumn)
        End Function
        
        ''' <summary>
        ''' Clears ENTRY_DAY. Reading the property afterwards throws, so pair this call with
        ''' IsENTRY_DAYNull wherever the column is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DAYNull()
            Me(Me.tableT_GENBA_YOTEI_S.ENTRY_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHANGE_DAYNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_YOTEI_S.CHANGE_DAYColumn)
        End Function
        
        ''' <summary>
        ''' Clears CHANGE_DAY with DBNull, following the same rule as ENTRY_DAY.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHANGE_DAYNull()
            Me(Me.tableT_GENBA_YOTEI_S.CHANGE_DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGY_YOUBINull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_YOTEI_S.GY_YOUBIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGY_YOUBINull()
            Me(Me.tableT_GENBA_YOTEI_S.GY_YOUBIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGY_DAY_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_YOTEI_S.GY_DAY_CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGY_DAY_CLASSNull()
            Me(Me.tableT_GENBA_YOTEI_S.GY_DAY_CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGY_YOTEI_FLG1Null() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_YOTEI_S.GY_YOTEI_FLG1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGY_YOTEI_FLG1Null()
            Me(Me.tableT_GENBA_YOTEI_S.GY_YOTEI_FLG1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGY_YOTEI_FLG2Null() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_YOTEI_S.GY_YOTEI_FLG2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGY_YOTEI_FLG2Null()
            Me(Me.tableT_GENBA_YOTEI_S.GY_YOTEI_FLG2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGY_DAY_BIKOUNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_YOTEI_S.GY_DAY_BIKOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGY_DAY_BIKOUNull()
            Me(Me.tableT_GENBA_YOTEI_S.GY_DAY_BIKOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A count of 0 and DBNull are different states: this returns True only for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGY_NINZUNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_YOTEI_S.GY_NINZUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGY_NINZUNull()
            Me(Me.tableT_GENBA_YOTEI_S.GY_NINZUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIEW_ORDER1Null() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_YOTEI_S.VIEW_ORDER1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIEW_ORDER1Null()
            Me(Me.tableT_GENBA_YOTEI_S.VIEW_ORDER1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIEW_ORDER2Null() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_YOTEI_S.VIEW_ORDER2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIEW_ORDER2Null()
            Me(Me.tableT_GENBA_YOTEI_S.VIEW_ORDER2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For the String time columns, an empty column (DBNull) and a stored string are different
        ''' states; only DBNull counts as null here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGY_TIME_STARTNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_YOTEI_S.GY_TIME_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGY_TIME_STARTNull()
            Me(Me.tableT_GENBA_YOTEI_S.GY_TIME_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGY_TIME_ENDNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_YOTEI_S.GY_TIME_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGY_TIME_ENDNull()
            Me(Me.tableT_GENBA_YOTEI_S.GY_TIME_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGY_YOTEI_NINZU_CntNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_YOTEI_S.GY_YOTEI_NINZU_CntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGY_YOTEI_NINZU_CntNull()
            Me(Me.tableT_GENBA_YOTEI_S.GY_YOTEI_NINZU_CntColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Last null check of this class; the Short count columns are the ones whose getters would
        ''' otherwise throw on empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGY_YOTEI_CAR_CntNull() As Boolean
            Return Me.IsNull(Me.tableT_GENBA_YOTEI_S.GY_YOTEI_CAR_CntColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in GY_YOTEI_CAR_Cnt, which sets the state that IsGY_YOTEI_CAR_CntNull
        ''' detects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGY_YOTEI_CAR_CntNull()
            Me(Me.tableT_GENBA_YOTEI_S.GY_YOTEI_CAR_CntColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class T_KAISYARow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Follows the same construction as T_GENBA_YOTEI_SRow: call the base constructor first,
        ''' then cache the typed table for the accessors below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Construction fails with InvalidCastException if the row's table is not a
            ' T_KAISYADataTable.
            Me.tableT_KAISYA = CType(Me.Table,T_KAISYADataTable)
        End Sub
        
        ''' <summary>
        ''' As with the other ID property, there is no Try block, so DBNull raises
        ''' InvalidCastException directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableT_KAISYA.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableT_KAISYA.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This JISYA_CODE reads T_KAISYA's own column object. It shares a name with the
        ''' T_GENBA_YOTEI_S property but is a different table and column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JISYA_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.JISYA_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'JISYA_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_KAISYA.JISYA_CODEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TORIHIKI_CODE is a String column whose DBNull is rewrapped as StrongTypingException. Its
        ''' message literal spans two source lines but forms one string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TORIHIKI_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_KAISYA.TORIHIKI_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_KAISYA' にある列 'TORIHIKI_CODE' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                ' Writing a value replaces DBNull; a value the indexer cannot convert to the
                ' column's type raises an exception.
                Me(Me.tableT_KAISYA.TORIHIKI_CODEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
