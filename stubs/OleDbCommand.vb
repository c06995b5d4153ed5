' Stand-in for System.Data.OleDb.OleDbCommand: runs its text on the SQLite connection. OLE DB marks each
' parameter with a bare ?, which Microsoft.Data.Sqlite refuses, so the markers are numbered in order
' (@p1, @p2, ...) and the parameters are bound by position, as OLE DB binds them.
Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits Global.Microsoft.Data.Sqlite.SqliteCommand

        Public Overrides Function ExecuteReader(behavior As CommandBehavior) As Global.Microsoft.Data.Sqlite.SqliteDataReader
            Dim positional As New Global.Microsoft.Data.Sqlite.SqliteCommand(Numbered(Me.CommandText), Me.Connection, Me.Transaction)
            For i As Integer = 0 To Me.Parameters.Count - 1
                Dim value As Object = Me.Parameters(i).Value
                positional.Parameters.AddWithValue("@p" & (i + 1), If(value, DBNull.Value))
            Next
            Return positional.ExecuteReader(behavior)
        End Function

        ' Numbers the ? markers that stand outside quoted text and names.
        Private Shared Function Numbered(text As String) As String
            Dim result As New Global.System.Text.StringBuilder()
            Dim quote As Char = ControlChars.NullChar
            Dim count As Integer = 0
            For Each c As Char In text
                If quote <> ControlChars.NullChar Then
                    If c = quote Then quote = ControlChars.NullChar
                    result.Append(c)
                ElseIf c = "'"c OrElse c = """"c OrElse c = "`"c Then
                    quote = c
                    result.Append(c)
                ElseIf c = "?"c Then
                    count += 1
                    result.Append("@p").Append(count)
                Else
                    result.Append(c)
                End If
            Next
            Return result.ToString()
        End Function

    End Class

End Namespace
