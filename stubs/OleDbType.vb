' Stand-in for System.Data.OleDb.OleDbType: the names FattureTableAdapter gives its parameters.
Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Date]
        [Integer]
        LongVarWChar
        [Single]
        UnsignedTinyInt
        WChar
    End Enum

End Namespace
