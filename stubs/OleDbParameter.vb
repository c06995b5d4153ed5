' Stand-in for System.Data.OleDb.OleDbParameter: a Microsoft.Data.Sqlite parameter. SQLite types each value
' itself, so the OLE DB type, precision and scale are accepted and not kept.
Namespace Global.System.Data.OleDb

    Public Class OleDbParameter
        Inherits Global.Microsoft.Data.Sqlite.SqliteParameter

        Private _sourceVersion As DataRowVersion = DataRowVersion.Current

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            MyBase.New(name, value)
            Me.Size = size
            Me.Direction = direction
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
        End Sub

        ' DbParameter's own SourceVersion keeps nothing; the adapter reads the original values through it.
        Public Overrides Property SourceVersion() As DataRowVersion
            Get
                Return _sourceVersion
            End Get
            Set(value As DataRowVersion)
                _sourceVersion = value
            End Set
        End Property

    End Class

End Namespace
