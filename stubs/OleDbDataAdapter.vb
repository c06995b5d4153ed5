' Stand-in for System.Data.OleDb.OleDbDataAdapter: ADO.NET's own DbDataAdapter fills and updates (row states,
' source versions, null mappings, concurrency) through the OleDbCommand stand-ins.
Namespace Global.System.Data.OleDb

    Public Class OleDbDataAdapter
        Inherits Global.System.Data.Common.DbDataAdapter
    End Class

End Namespace
