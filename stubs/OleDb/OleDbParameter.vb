' Stand-in for System.Data.OleDb.OleDbParameter of the Jet OLEDB 4.0 provider, replaced by SQLite through
' Mono.Data.Sqlite. It carries what the TableAdapters give it; OleDbCommand binds the Value by position
' (the ? of the SQL), so the name and OleDbType only travel along.
Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Holds each setting in its own field and returns it unchanged, with no checks and no type
    ''' inference; the constructor taking isNullable passes False for SourceColumnNullMapping.
    ''' </summary>
    Public NotInheritable Class OleDbParameter
        Inherits Global.System.Data.Common.DbParameter

        Private _parameterName As String = ""
        Private _oleDbType As OleDbType = OleDbType.VarWChar
        Private _dbType As Global.System.Data.DbType = Global.System.Data.DbType.String
        Private _size As Integer
        Private _direction As Global.System.Data.ParameterDirection = Global.System.Data.ParameterDirection.Input
        Private _isNullable As Boolean
        Private _precision As Byte
        Private _scale As Byte
        Private _sourceColumn As String = ""
        Private _sourceVersion As Global.System.Data.DataRowVersion = Global.System.Data.DataRowVersion.Current
        Private _sourceColumnNullMapping As Boolean
        Private _value As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As Global.System.Data.ParameterDirection, _
                       ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As Global.System.Data.DataRowVersion, _
                       ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.ParameterName = name
            Me.OleDbType = dataType
            Me.Size = size
            Me.Direction = direction
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As Global.System.Data.ParameterDirection, _
                       ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, _
                       ByVal srcVersion As Global.System.Data.DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, direction, precision, scale, srcColumn, srcVersion, False, value)
            Me.IsNullable = isNullable
        End Sub

        Public Overrides Property ParameterName() As String
            Get
                Return _parameterName
            End Get
            Set(ByVal value As String)
                If value Is Nothing Then value = ""
                _parameterName = value
            End Set
        End Property

        Public Property OleDbType() As OleDbType
            Get
                Return _oleDbType
            End Get
            Set(ByVal value As OleDbType)
                ' Setting OleDbType leaves DbType as it was, unlike the framework's
                ' OleDbParameter, where each follows the other.
                _oleDbType = value
            End Set
        End Property

        Public Overrides Property DbType() As Global.System.Data.DbType
            Get
                Return _dbType
            End Get
            Set(ByVal value As Global.System.Data.DbType)
                _dbType = value
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            ' This stub always resets to String, unlike the framework, which lets the type be
            ' inferred again from Value.
            _dbType = Global.System.Data.DbType.String
        End Sub

        Public Overrides Property Size() As Integer
            Get
                Return _size
            End Get
            Set(ByVal value As Integer)
                _size = value
            End Set
        End Property

        Public Overrides Property Direction() As Global.System.Data.ParameterDirection
            Get
                Return _direction
            End Get
            Set(ByVal value As Global.System.Data.ParameterDirection)
                _direction = value
            End Set
        End Property

        Public Overrides Property IsNullable() As Boolean
            Get
                Return _isNullable
            End Get
            Set(ByVal value As Boolean)
                _isNullable = value
            End Set
        End Property

        Public Overrides Property Precision() As Byte
            Get
                Return _precision
            End Get
            Set(ByVal value As Byte)
                _precision = value
            End Set
        End Property

        Public Overrides Property Scale() As Byte
            Get
                Return _scale
            End Get
            Set(ByVal value As Byte)
                _scale = value
            End Set
        End Property

        Public Overrides Property SourceColumn() As String
            Get
                Return _sourceColumn
            End Get
            Set(ByVal value As String)
                If value Is Nothing Then value = ""
                _sourceColumn = value
            End Set
        End Property

        Public Overrides Property SourceVersion() As Global.System.Data.DataRowVersion
            Get
                Return _sourceVersion
            End Get
            Set(ByVal value As Global.System.Data.DataRowVersion)
                _sourceVersion = value
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping() As Boolean
            Get
                Return _sourceColumnNullMapping
            End Get
            Set(ByVal value As Boolean)
                _sourceColumnNullMapping = value
            End Set
        End Property

        Public Overrides Property Value() As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                ' No type is inferred from the value here, unlike the framework, which derives
                ' OleDbType and DbType from Value when none was set.
                _value = value
            End Set
        End Property

    End Class

End Namespace
