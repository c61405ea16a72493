' Stand-in for System.Data.OleDb.OleDbType of the Jet OLEDB 4.0 provider, replaced by SQLite through
' Mono.Data.Sqlite: the types that the TableAdapters' parameters name (values as OLE DB's DBTYPE codes).
Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        Currency = 6
        [Date] = 7
        [Boolean] = 11
        [Decimal] = 14
        UnsignedTinyInt = 17
        WChar = 130
        Numeric = 131
        VarWChar = 202
        LongVarWChar = 203
    End Enum

End Namespace
