' Stand-in for System.Data.OleDb.OleDbConnection, whose OLE DB providers (Jet among them) do not run here:
' a Microsoft.Data.Sqlite connection to the SQLite file that the connection string names as Data Source.
' |DataDirectory| is resolved as OLE DB does, backslashes are taken as path separators, other keys are ignored.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits Global.Microsoft.Data.Sqlite.SqliteConnection

        Public Overrides Property ConnectionString() As String
            Get
                Return MyBase.ConnectionString
            End Get
            Set(value As String)
                Dim keys As New Global.System.Data.Common.DbConnectionStringBuilder()
                keys.ConnectionString = value
                Dim sqlite As New Global.Microsoft.Data.Sqlite.SqliteConnectionStringBuilder()
                Dim source As Object = Nothing
                If keys.TryGetValue("Data Source", source) Then
                    Dim path As String = source
                    If path.Contains("|DataDirectory|") Then
                        Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                        If String.IsNullOrEmpty(folder) Then
                            folder = AppDomain.CurrentDomain.BaseDirectory
                        End If
                        path = path.Replace("|DataDirectory|", folder.TrimEnd("\"c, "/"c))
                    End If
                    sqlite.DataSource = path.Replace("\"c, Global.System.IO.Path.DirectorySeparatorChar)
                End If
                MyBase.ConnectionString = sqlite.ToString()
            End Set
        End Property

    End Class

End Namespace
