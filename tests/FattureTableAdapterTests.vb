' Runs the Fatture table adapter against a real SQLite file. Each test's database is built from
' anelli.sql in a temporary folder, and that folder is published as DataDirectory before the
' adapter connects. Execute and Scalar reach the same file over a separate connection, so they
' stand for another user. Setup and checks never go through the adapter being tested. Dispose
' frees the pooled connections and then deletes the folder.
Imports System.Data
Imports System.IO
Imports Microsoft.Data.Sqlite
Imports Xunit
Imports test1
Imports test1.Dati_anelli1DataSetTableAdapters

' Each test works on a fresh database made from anelli.sql in its own folder, which |DataDirectory| names:
' the adapter reaches it through the connection string of My.MySettings, as a host would.
Public Class FattureTableAdapterTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test gets its own new folder and
    ''' database.
    ''' </summary>
    Private ReadOnly folder As String = Directory.CreateTempSubdirectory("anelli").FullName

    Public Sub New()
        ' DataDirectory is AppDomain-wide, so it is set before any adapter in the test opens its
        ' connection.
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Execute(File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "anelli.sql")))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Pooled connections keep the file open, so they are cleared before the folder is deleted.
        SqliteConnection.ClearAllPools()
        Directory.Delete(folder, True)
    End Sub

    ' J6: Fill and GetData return the rows of the database as typed rows.
    <Fact>
    Public Sub FillAndGetDataReadTheRowsOfTheDatabase()
        ' In a fresh database the auto-incremented keys are 1 and 2, which FindByFatt_codi relies
        ' on below.
        Execute("INSERT INTO Fatture (Fatt_Tipo, Fatt_nume, Fatt_data, Fatt_valu_valu, Fatt_Generata, Fatt_note) VALUES (@t, @n, @d, @v, @g, @note)",
                "FT", 12, #4/3/2024#, 1.5F, CByte(1), "consegna urgente")
        Execute("INSERT INTO Fatture (Fatt_Tipo) VALUES (@t)", "NC")
        Dim adapter As New FattureTableAdapter()

        Dim ds As New Dati_anelli1DataSet()
        Assert.Equal(2, adapter.Fill(ds.Fatture))
        Dim first = ds.Fatture.FindByFatt_codi(1)
        Assert.Equal("FT", first.Fatt_Tipo)
        Assert.Equal(12, first.Fatt_nume)
        Assert.Equal(#4/3/2024#, first.Fatt_data)
        Assert.Equal(1.5F, first.Fatt_valu_valu)
        Assert.Equal(CByte(1), first.Fatt_Generata)
        Assert.Equal("consegna urgente", first.Fatt_note)
        Dim second = ds.Fatture.FindByFatt_codi(2)
        Assert.True(second.IsFatt_numeNull())
        Assert.True(second.IsFatt_noteNull())

        Dim data = adapter.GetData()
        Assert.Equal({"FT", "NC"}, {data(0).Fatt_Tipo, data(1).Fatt_Tipo})

        ' With ClearBeforeFill off, the two database rows merge into the rows with the same keys,
        ' and the unsaved added row stays: 2 + 1 = 3. With it on, the table is emptied first and
        ' holds the 2 database rows.
        ds.Fatture.AddFattureRow(ds.Fatture.NewFattureRow())
        adapter.ClearBeforeFill = False
        adapter.Fill(ds.Fatture)
        Assert.Equal(3, ds.Fatture.Count)
        adapter.ClearBeforeFill = True
        adapter.Fill(ds.Fatture)
        Assert.Equal(2, ds.Fatture.Count)
    End Sub

    ' J7: Update with a table, a dataset, a row or an array of rows writes added, changed and deleted rows.
    <Fact>
    Public Sub UpdateWritesAddedChangedAndDeletedRows()
        Dim adapter As New FattureTableAdapter()
        Dim ds As New Dati_anelli1DataSet()
        For Each tipo In {"FT", "NC"}
            Dim row = ds.Fatture.NewFattureRow()
            row.Fatt_Tipo = tipo
            ds.Fatture.AddFattureRow(row)
        Next
        Assert.Equal(2, adapter.Update(ds.Fatture))
        ' SQLite returns integers as Int64, hence 2L.
        Assert.Equal(Of Object)(2L, Scalar("SELECT COUNT(*) FROM Fatture"))

        ' Fill reloads the rows, so the keys 1 and 2 found next are the ones in the database.
        adapter.Fill(ds.Fatture)
        Dim first = ds.Fatture.FindByFatt_codi(1)
        Dim second = ds.Fatture.FindByFatt_codi(2)
        first.Fatt_clie_ragi = "Anelli S.r.l."
        ' Only the one modified row is written, so the count is 1.
        Assert.Equal(1, adapter.Update(ds))
        Assert.Equal(Of Object)("Anelli S.r.l.", Scalar("SELECT Fatt_clie_ragi FROM Fatture WHERE Fatt_codi = 1"))

        second.Fatt_nume = 5
        Assert.Equal(1, adapter.Update(second))
        Assert.Equal(Of Object)(5L, Scalar("SELECT Fatt_nume FROM Fatture WHERE Fatt_codi = 2"))

        first.Delete()
        second.Fatt_nume = 6
        Assert.Equal(2, adapter.Update(New DataRow() {first, second}))
        Assert.Equal(Of Object)(1L, Scalar("SELECT COUNT(*) FROM Fatture"))
        Assert.Equal(Of Object)(6L, Scalar("SELECT Fatt_nume FROM Fatture WHERE Fatt_codi = 2"))
        ' A successful update accepts the row's changes, leaving it Unchanged.
        Assert.Equal(DataRowState.Unchanged, second.RowState)
    End Sub

    <Fact>
    Public Sub UpdateRefusesRowsChangedInTheDatabaseSinceTheyWereRead()
        Execute("INSERT INTO Fatture (Fatt_Tipo, Fatt_nume) VALUES (@t, @n)", "FT", 1)
        Execute("INSERT INTO Fatture (Fatt_Tipo, Fatt_nume) VALUES (@t, @n)", "FT", 2)
        Execute("INSERT INTO Fatture (Fatt_Tipo, Fatt_nume) VALUES (@t, @n)", "FT", 3)
        Dim adapter As New FattureTableAdapter()
        Dim table = adapter.GetData()
        ' These three changes happen after the adapter read its rows, so the values the adapter
        ' read are stale. Row 2 changes a column that was null when read.
        Execute("UPDATE Fatture SET Fatt_nume = @n WHERE Fatt_codi = 1", 10)
        Execute("UPDATE Fatture SET Fatt_clie_ragi = @r WHERE Fatt_codi = 2", "altro cliente")
        Execute("UPDATE Fatture SET Fatt_nume = @n WHERE Fatt_codi = 3", 30)

        table.FindByFatt_codi(1).Fatt_Tipo = "NC"
        ' The database row no longer matches the values read, so no row is affected and the
        ' adapter throws DBConcurrencyException. The delete of row 3 below fails the same way.
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(table.FindByFatt_codi(1)))
        table.FindByFatt_codi(2).Fatt_Tipo = "NC"
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(table.FindByFatt_codi(2)))
        Dim third = table.FindByFatt_codi(3)
        third.Delete()
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(third))
        ' None of the refused writes reached the database: all three rows still have FT.
        Assert.Equal(Of Object)(3L, Scalar("SELECT COUNT(*) FROM Fatture WHERE Fatt_Tipo = 'FT'"))
    End Sub

    ' J8: Insert(...) and Update(...) with new and original values return the rows affected.
    <Fact>
    Public Sub InsertAndUpdateWithValuesReturnTheRowsAffected()
        Dim adapter As New FattureTableAdapter()
        Assert.Equal(1, CallWith(adapter, "Insert", New Dictionary(Of String, Object) From {
            {"Fatt_Tipo", "FT"}, {"Fatt_nume", 7}, {"Fatt_data", #1/15/2024#}, {"Fatt_peso", 2.5F}, {"Fatt_note", "fragile"}}))
        Dim row = adapter.GetData()(0)
        Assert.Equal("FT", row.Fatt_Tipo)
        Assert.Equal(2.5F, row.Fatt_peso)
        Assert.True(row.IsFatt_clie_ragiNull())
        Assert.True(row.IsFatt_codi_clieNull())

        Dim changes As New Dictionary(Of String, Object) From {
            {"Fatt_Tipo", "NC"}, {"Fatt_nume", 7}, {"Fatt_data", #1/15/2024#}, {"Fatt_peso", 2.5F}, {"Fatt_note", "fragile"},
            {"Original_Fatt_codi", row.Fatt_codi}, {"Original_Fatt_Tipo", "FT"}, {"Original_Fatt_nume", 7},
            {"Original_Fatt_data", #1/15/2024#}, {"Original_Fatt_peso", 2.5F}}
        Assert.Equal(1, CallWith(adapter, "Update", changes))
        Assert.Equal(Of Object)("NC", Scalar("SELECT Fatt_Tipo FROM Fatture"))
        ' The stored Fatt_Tipo is now NC and no longer matches Original_Fatt_Tipo FT, so no row
        ' matches. A direct call returns 0 rather than throwing.
        Assert.Equal(0, CallWith(adapter, "Update", changes))
    End Sub

    ' Calls an overload of the adapter with the named arguments; the others are Nothing.
    Private Shared Function CallWith(adapter As FattureTableAdapter, name As String, values As Dictionary(Of String, Object)) As Integer
        ' Single demands exactly one overload with that name and more than four parameters.
        ' Arguments are then matched by parameter name.
        Dim method = GetType(FattureTableAdapter).GetMethods().Single(
            Function(m) m.Name = name AndAlso m.GetParameters().Length > 4)
        Dim args = method.GetParameters().Select(Function(p) If(values.ContainsKey(p.Name), values(p.Name), Nothing)).ToArray()
        Return CInt(method.Invoke(adapter, args))
    End Function

    Private Function Open() As SqliteConnection
        Dim db As New SqliteConnection("Data Source=" & Path.Combine(folder, "anelli.mdb"))
        db.Open()
        Return db
    End Function

    ' Runs SQL on the database as another user would; @-named parameters take the values in order.
    Private Sub Execute(sql As String, ParamArray values() As Object)
        Using db = Open(), command = db.CreateCommand()
            command.CommandText = sql
            ' Parameter names are taken from the SQL in order of appearance, and the i-th value is
            ' bound to the i-th name.
            Dim names = Text.RegularExpressions.Regex.Matches(sql, "@\w+")
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue(names(i).Value, values(i))
            Next
            command.ExecuteNonQuery()
        End Using
    End Sub

    Private Function Scalar(sql As String) As Object
        Using db = Open(), command = db.CreateCommand()
            command.CommandText = sql
            Return command.ExecuteScalar()
        End Using
    End Function

End Class
