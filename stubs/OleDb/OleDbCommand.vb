' Stand-in for System.Data.OleDb.OleDbCommand of the Jet OLEDB 4.0 provider, replaced by SQLite through
' Mono.Data.Sqlite. The Access SQL is rewritten by JetSql, the ? parameters are bound by position, and a
' statement that writes first starts the connection's pending transaction in SQLite (see OleDbConnection).
' ExecuteReader takes every row at once, so nothing stays open in SQLite; ExecuteNonQuery gives the number
' of rows changed (-1 for a SELECT), which the TableAdapters' optimistic-concurrency updates rely on.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits Global.System.Data.Common.DbCommand

        Private _commandText As String = ""
        Private _commandTimeout As Integer = 30
        Private _commandType As Global.System.Data.CommandType = Global.System.Data.CommandType.Text
        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()
        Private _updatedRowSource As Global.System.Data.UpdateRowSource = Global.System.Data.UpdateRowSource.Both
        Private _designTimeVisible As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Me.CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText() As String
            Get
                Return _commandText
            End Get
            Set(ByVal value As String)
                If value Is Nothing Then value = ""
                _commandText = value
            End Set
        End Property

        Public Overrides Property CommandTimeout() As Integer
            Get
                Return _commandTimeout
            End Get
            Set(ByVal value As Integer)
                _commandTimeout = value
            End Set
        End Property

        ''' <summary>
        ''' The command type is stored, but Execute never reads it. In this stub, StoredProcedure or
        ''' TableDirect text therefore runs as plain SQL, unlike the provider, which runs the named
        ''' query or reads the whole named table.
        ''' </summary>
        Public Overrides Property CommandType() As Global.System.Data.CommandType
            Get
                Return _commandType
            End Get
            Set(ByVal value As Global.System.Data.CommandType)
                _commandType = value
            End Set
        End Property

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As Global.System.Data.Common.DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As Global.System.Data.Common.DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction() As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction() As Global.System.Data.Common.DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As Global.System.Data.Common.DbTransaction)
                _transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As Global.System.Data.Common.DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Overrides Property UpdatedRowSource() As Global.System.Data.UpdateRowSource
            Get
                Return _updatedRowSource
            End Get
            Set(ByVal value As Global.System.Data.UpdateRowSource)
                _updatedRowSource = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible() As Boolean
            Get
                Return _designTimeVisible
            End Get
            Set(ByVal value As Boolean)
                _designTimeVisible = value
            End Set
        End Property

        Public Overrides Sub Cancel()
            ' Nothing to cancel: a statement has run to its end when Execute returns.
        End Sub

        Public Overrides Sub Prepare()
            ' SQLite prepares each statement when it runs.
        End Sub

        Protected Overrides Function CreateDbParameter() As Global.System.Data.Common.DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Execute().RecordsAffected
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return Execute()
        End Function

        ''' <summary>
        ''' This stub ignores the behavior argument, so CommandBehavior.CloseConnection leaves the
        ''' connection open when the reader is closed, unlike the provider, which closes it then.
        ''' </summary>
        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As Global.System.Data.CommandBehavior) As Global.System.Data.Common.DbDataReader
            Return Execute()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Dim reader As OleDbDataReader = Execute()
            If reader.FieldCount = 0 OrElse Not reader.Read() Then Return Nothing
            Return reader.GetValue(0)
        End Function

        '--------------------------------------------
        ' Runs the statement in SQLite and takes its result whole.
        '--------------------------------------------
        Private Function Execute() As OleDbDataReader
            ' The provider throws InvalidOperationException when the connection has a pending
            ' transaction and the command's Transaction is not set to it. This stub never reads
            ' _transaction, so a command without one still joins the connection's pending
            ' transaction.
            If _connection Is Nothing Then Throw New Global.System.InvalidOperationException("The command's Connection property has not been initialized.")
            Dim sql As String = JetSql.Translate(_commandText)
            Dim writes As Boolean = JetSql.IsWrite(sql)
            '-----------------
            If writes Then _connection.BeforeWrite()
            Using cmd As SqliteCommand = _connection.Sqlite.CreateCommand()
                cmd.CommandText = sql
                For Each p As OleDbParameter In _parameters
                    cmd.Parameters.Add(New SqliteParameter() With {.Value = SqliteValue(Sized(p))})
                Next
                If writes Then Return New OleDbDataReader(cmd.ExecuteNonQuery())
                Using reader As SqliteDataReader = cmd.ExecuteReader()
                    Return New OleDbDataReader(reader)
                End Using
            End Using
        End Function

        ' A text value longer than the parameter's Size is cut to it, as the provider sends it.
        Private Shared Function Sized(ByVal p As OleDbParameter) As Object
            Dim text As String = TryCast(p.Value, String)
            If text IsNot Nothing AndAlso p.Size > 0 AndAlso text.Length > p.Size Then Return text.Substring(0, p.Size)
            Return p.Value
        End Function

        ' A parameter value in the form in which SQLite stores it: dates as the text of JetSql.DateText,
        ' Yes/No as 1/0, whole numbers as Int64, Decimal (Currency) and Single as Double.
        Private Shared Function SqliteValue(ByVal value As Object) As Object
            If value Is Nothing OrElse TypeOf value Is Global.System.DBNull Then Return Global.System.DBNull.Value
            Select Case Global.System.Type.GetTypeCode(value.GetType())
                Case Global.System.TypeCode.DateTime
                    Return JetSql.DateText(CDate(value))
                Case Global.System.TypeCode.Boolean
                    Return If(CBool(value), 1L, 0L)
                Case Global.System.TypeCode.Byte, Global.System.TypeCode.SByte, Global.System.TypeCode.Int16, Global.System.TypeCode.UInt16, _
                     Global.System.TypeCode.Int32, Global.System.TypeCode.UInt32, Global.System.TypeCode.Int64
                    Return CLng(value)
                Case Global.System.TypeCode.Decimal
                    Return CDbl(value)
                Case Global.System.TypeCode.Single
                    Return CDbl(CDec(value))                                ' 0.1F as 0.1, as its text reads
                Case Else
                    Return value
            End Select
        End Function

    End Class

End Namespace
