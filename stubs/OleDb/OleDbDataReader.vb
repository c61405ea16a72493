' Stand-in for System.Data.OleDb.OleDbDataReader of the Jet OLEDB 4.0 provider, replaced by SQLite through
' Mono.Data.Sqlite. It takes all rows when the command runs, so it holds nothing open in SQLite and may be
' left open (as the program does) while other connections write and commit. Column names are found
' without regard to case, as Jet finds them. Values come typed by the declared column types (INT Int32,
' SMALLINT Int16, BIT Boolean, DATETIME Date, DOUBLE Double, CURRENCY/DECIMAL Decimal, TEXT String,
' INTEGER Int64); a whole number computed by the query (COUNT, MAX ...) comes as Int32, as Jet gives it.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbDataReader
        Inherits Global.System.Data.Common.DbDataReader

        Private ReadOnly _names() As String
        Private ReadOnly _types() As Global.System.Type
        Private ReadOnly _rows As New Global.System.Collections.Generic.List(Of Object())
        Private ReadOnly _recordsAffected As Integer
        Private _position As Integer = -1
        Private _closed As Boolean

        ' The result of a statement that writes: no columns, the count of changed rows.
        Friend Sub New(ByVal recordsAffected As Integer)
            _names = New String() {}
            _types = New Global.System.Type() {}
            _recordsAffected = recordsAffected
        End Sub

        ' The result of a query, taken whole.
        Friend Sub New(ByVal reader As SqliteDataReader)
            Dim n As Integer = reader.FieldCount
            ReDim _names(n - 1)
            ReDim _types(n - 1)
            Dim computed(n - 1) As Boolean
            For i As Integer = 0 To n - 1
                _names(i) = reader.GetName(i)
                _types(i) = reader.GetFieldType(i)
                computed(i) = String.IsNullOrEmpty(reader.GetDataTypeName(i))
            Next
            '-----------------
            Do While reader.Read()
                Dim row(n - 1) As Object
                For i As Integer = 0 To n - 1
                    Dim value As Object = reader.GetValue(i)
                    If computed(i) AndAlso TypeOf value Is Long AndAlso CLng(value) >= Integer.MinValue AndAlso CLng(value) <= Integer.MaxValue Then
                        value = CInt(value)
                    End If
                    row(i) = value
                Next
                _rows.Add(row)
            Loop
            '-----------------
            For i As Integer = 0 To n - 1                                   ' a computed column takes its values' type
                For Each row As Object() In _rows
                    If Not TypeOf row(i) Is Global.System.DBNull Then
                        If computed(i) Then _types(i) = row(i).GetType()
                        Exit For
                    End If
                Next
            Next
            _recordsAffected = -1
        End Sub

        Public Overrides Function Read() As Boolean
            If _closed Then Throw New Global.System.InvalidOperationException("Invalid attempt to call Read when reader is closed.")
            If _position < _rows.Count Then _position += 1
            Return _position < _rows.Count
        End Function

        Public Overrides Sub Close()
            _closed = True
        End Sub

        Public Overrides ReadOnly Property IsClosed() As Boolean
            Get
                Return _closed
            End Get
        End Property

        Public Overrides Function NextResult() As Boolean
            _position = _rows.Count
            Return False
        End Function

        Public Overrides ReadOnly Property FieldCount() As Integer
            Get
                Return _names.Length
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows() As Boolean
            Get
                Return _rows.Count > 0
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected() As Integer
            Get
                Return _recordsAffected
            End Get
        End Property

        Public Overrides ReadOnly Property Depth() As Integer
            Get
                Return 0
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            For i As Integer = 0 To _names.Length - 1
                If String.Equals(_names(i), name, Global.System.StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Throw New Global.System.IndexOutOfRangeException(name)
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return _names(ordinal)
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Global.System.Type
            Return _types(ordinal)
        End Function

        ''' <summary>
        ''' This stub gives the .NET type name, such as Int32 or String, where the provider gives
        ''' its OLE DB type name, such as DBTYPE_I4.
        ''' </summary>
        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return _types(ordinal).Name
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            If _closed OrElse _position < 0 OrElse _position >= _rows.Count Then Throw New Global.System.InvalidOperationException("No data exists for the row/column.")
            Return _rows(_position)(ordinal)
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Dim n As Integer = Global.System.Math.Min(values.Length, _names.Length)
            For i As Integer = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return TypeOf GetValue(ordinal) Is Global.System.DBNull
        End Function

        ''' <summary>
        ''' In this stub the typed getters convert with the VB conversion functions, so GetInt32 of
        ''' an Int64 or of numeric text succeeds. The provider's typed getters do not convert and
        ''' throw InvalidCastException when the value has another type.
        ''' </summary>
        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return CBool(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return CByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return CChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return CDate(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return CDec(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return CDbl(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return CSng(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Global.System.Guid
            Return CType(GetValue(ordinal), Global.System.Guid)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return CShort(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return CInt(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return CLng(GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return CStr(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Dim data() As Byte = CType(GetValue(ordinal), Byte())
            If buffer Is Nothing Then Return data.Length
            Dim n As Integer = CInt(Global.System.Math.Max(0, Global.System.Math.Min(length, data.Length - dataOffset)))
            Global.System.Array.Copy(data, dataOffset, buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Dim data() As Char = CStr(GetValue(ordinal)).ToCharArray()
            If buffer Is Nothing Then Return data.Length
            Dim n As Integer = CInt(Global.System.Math.Max(0, Global.System.Math.Min(length, data.Length - dataOffset)))
            Global.System.Array.Copy(data, dataOffset, buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetEnumerator() As Global.System.Collections.IEnumerator
            Return New Global.System.Data.Common.DbEnumerator(Me)
        End Function

    End Class

End Namespace
