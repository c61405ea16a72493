' Stand-in for System.Data.OleDb.OleDbTransaction of the Jet OLEDB 4.0 provider, replaced by SQLite through
' Mono.Data.Sqlite. The SQLite transaction begins at the first statement that writes (see OleDbConnection).
Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbTransaction
        Inherits Global.System.Data.Common.DbTransaction

        Private _connection As OleDbConnection                              ' Nothing once completed
        Private ReadOnly _isolationLevel As Global.System.Data.IsolationLevel
        Friend Begun As Boolean                                             ' the SQLite transaction is running

        Friend Sub New(ByVal connection As OleDbConnection, ByVal isolationLevel As Global.System.Data.IsolationLevel)
            _connection = connection
            _isolationLevel = isolationLevel
        End Sub

        Public Shadows ReadOnly Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection() As Global.System.Data.Common.DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel() As Global.System.Data.IsolationLevel
            Get
                Return _isolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Finish("COMMIT")
        End Sub

        Public Overrides Sub Rollback()
            Finish("ROLLBACK")
        End Sub

        Private Sub Finish(ByVal sql As String)
            If _connection Is Nothing Then Throw New Global.System.InvalidOperationException("This OleDbTransaction has completed; it is no longer usable.")
            '-----------------
            If Begun Then _connection.RunSql(sql)
            Zombie()
        End Sub

        ' The transaction is over (ended here, or its connection was closed).
        Friend Sub Zombie()
            _connection.TransactionEnded()
            _connection = Nothing
            Begun = False
        End Sub

    End Class

End Namespace
