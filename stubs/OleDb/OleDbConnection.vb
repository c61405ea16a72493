' Stand-in for System.Data.OleDb.OleDbConnection of the Jet OLEDB 4.0 provider (Access .mdb files), which
' Mono does not have. The .mdb file is a SQLite file of the same name, reached through Mono.Data.Sqlite.
'
' How Jet's behaviour that the program relies on is kept:
' - Each OleDbConnection has its own SQLite connection to the file named by "Data Source=" of the Jet
'   string (|DataDirectory| expanded, backslashes read as separators). The file keeps SQLite's rollback
'   journal (nothing here turns on WAL), so a plain copy of it holds every committed row and no -wal/-shm
'   files are left beside it.
' - A reader takes all its rows when it is executed (OleDbDataReader), so no SQLite statement or read
'   lock outlives ExecuteReader: a reader left open never stops another connection from committing.
' - BeginTransaction starts no SQLite transaction. It starts (BEGIN IMMEDIATE) at the first statement
'   that writes, and Commit/Rollback end it. Until then the connection's reads run in autocommit and so
'   see what the other connections committed, although the module's two connections always hold an open
'   OleDbTransaction (the "sub" one for the whole run).
' - While one connection holds uncommitted writes the others can still read (RESERVED lock); cache_spill
'   is off so that the writer takes no EXCLUSIVE lock before its commit. In the program each write on a
'   module connection is committed in the same routine before any other connection writes, so no write
'   has to wait for another; busy_timeout covers a short wait all the same.
' - After a Rollback (the module's error path) commands that still carry the completed transaction run in
'   autocommit, as Jet runs statements outside a transaction; Commit or Rollback of a completed
'   transaction throws InvalidOperationException, as the provider does.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits Global.System.Data.Common.DbConnection

        Private _connectionString As String = ""
        Private _sqlite As SqliteConnection
        Private _transaction As OleDbTransaction                            ' pending transaction, else Nothing

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                If value Is Nothing Then value = ""
                _connectionString = value
            End Set
        End Property

        Public Overrides ReadOnly Property State() As Global.System.Data.ConnectionState
            Get
                If _sqlite Is Nothing Then Return Global.System.Data.ConnectionState.Closed
                Return Global.System.Data.ConnectionState.Open
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Return FilePath()
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""                                                   ' a Jet file has no catalogs
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return Sqlite.ServerVersion
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New Global.System.NotSupportedException("A Jet file has no catalogs.")
        End Sub

        Public Overrides Sub Open()
            If _sqlite IsNot Nothing Then Throw New Global.System.InvalidOperationException("The connection is already open.")
            '-----------------
            Dim con As New SqliteConnection("Data Source=" & FilePath() & ";FailIfMissing=True")
            con.Open()
            Using cmd As SqliteCommand = con.CreateCommand()
                cmd.CommandText = "PRAGMA busy_timeout = 10000; PRAGMA cache_spill = OFF"
                cmd.ExecuteNonQuery()
            End Using
            _sqlite = con
        End Sub

        Public Overrides Sub Close()
            If _sqlite Is Nothing Then Exit Sub
            '-----------------
            If _transaction IsNot Nothing Then _transaction.Zombie()       ' SQLite rolls back what is uncommitted
            _sqlite.Dispose()
            _sqlite = Nothing
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return CType(BeginDbTransaction(Global.System.Data.IsolationLevel.ReadCommitted), OleDbTransaction)
        End Function

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As Global.System.Data.IsolationLevel) As Global.System.Data.Common.DbTransaction
            If _sqlite Is Nothing Then Throw New Global.System.InvalidOperationException("BeginTransaction requires an open and available Connection.")
            If _transaction IsNot Nothing Then Throw New Global.System.InvalidOperationException("OleDbConnection does not support parallel transactions.")
            '-----------------
            _transaction = New OleDbTransaction(Me, isolationLevel)
            Return _transaction
        End Function

        Protected Overrides Function CreateDbCommand() As Global.System.Data.Common.DbCommand
            Dim cmd As New OleDbCommand()
            cmd.Connection = Me
            Return cmd
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        '--------------------------------------------
        ' For OleDbCommand and OleDbTransaction
        '--------------------------------------------
        Friend ReadOnly Property Sqlite() As SqliteConnection
            Get
                If _sqlite Is Nothing Then Throw New Global.System.InvalidOperationException("The connection is not open.")
                Return _sqlite
            End Get
        End Property

        ' Called before a statement that writes: the pending transaction starts in SQLite now.
        Friend Sub BeforeWrite()
            If _transaction Is Nothing OrElse _transaction.Begun Then Exit Sub
            RunSql("BEGIN IMMEDIATE")
            _transaction.Begun = True
        End Sub

        Friend Sub TransactionEnded()
            _transaction = Nothing
        End Sub

        Friend Sub RunSql(ByVal sql As String)
            Using cmd As SqliteCommand = Sqlite.CreateCommand()
                cmd.CommandText = sql
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ' The file of "Data Source=": |DataDirectory| is the AppDomain's "DataDirectory", else the base folder.
        Private Function FilePath() As String
            Dim builder As New Global.System.Data.Common.DbConnectionStringBuilder()
            builder.ConnectionString = _connectionString
            Dim source As String = CStr(builder("Data Source")).Replace("\"c, Global.System.IO.Path.DirectorySeparatorChar)
            '-----------------
            Const macro As String = "|DataDirectory|"
            If source.StartsWith(macro, Global.System.StringComparison.OrdinalIgnoreCase) Then
                Dim dataDir As String = TryCast(Global.System.AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(dataDir) Then dataDir = Global.System.AppDomain.CurrentDomain.BaseDirectory
                source = Global.System.IO.Path.Combine(dataDir, source.Substring(macro.Length).TrimStart(Global.System.IO.Path.DirectorySeparatorChar))
            End If
            Return source
        End Function

    End Class

End Namespace
