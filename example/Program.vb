' Creates a fresh SQLite database in the folder named by the first argument, then adds, reads
' back, changes and deletes Fatture rows through the typed dataset and its table adapter. The
' folder is set as DataDirectory before any adapter exists, so the adapter's connection can
' resolve it. Show prints the table after each step.
Imports System.IO
Imports Microsoft.Data.Sqlite
Imports test1
Imports test1.Dati_anelli1DataSetTableAdapters

' A host of the library: it points |DataDirectory| at the folder given as argument and creates the database
' there from anelli.sql; then it works on the Fatture table through the library alone.
Module Program

    Sub Main(args As String())
        Dim folder As String = Path.GetFullPath(args(0))
        Directory.CreateDirectory(folder)
        ' This must come before the adapter connects, because its connection resolves
        ' |DataDirectory| from this AppDomain data.
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Using db As New SqliteConnection("Data Source=" & Path.Combine(folder, "anelli.mdb"))
            db.Open()
            Using create As SqliteCommand = db.CreateCommand()
                ' The script is read from the application folder, not the data folder, and runs as
                ' one command.
                create.CommandText = File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "anelli.sql"))
                create.ExecuteNonQuery()
            End Using
        End Using

        Dim ds As New Dati_anelli1DataSet()
        Dim adapter As New FattureTableAdapter()
        For Each cliente As String In {"Rossi S.p.A.", "Bianchi S.r.l."}
            Dim fattura As Dati_anelli1DataSet.FattureRow = ds.Fatture.NewFattureRow()
            fattura.Fatt_Tipo = "FT"
            fattura.Fatt_data = Date.Today
            fattura.Fatt_clie_ragi = cliente
            ds.Fatture.AddFattureRow(fattura)
        Next
        ' Update sends the two Added rows as inserts and returns 2.
        Show("Added and saved " & adapter.Update(ds.Fatture) & " rows:", ds.Fatture)

        adapter.Fill(ds.Fatture)
        Show("Read back:", ds.Fatture)

        ds.Fatture(0).Fatt_nume = 1
        ds.Fatture(1).Delete()
        ' Update(ds) writes the change to the first row and the delete of the second.
        Show("Changed the first, deleted the second and saved " & adapter.Update(ds) & " rows:", ds.Fatture)
    End Sub

    Private Sub Show(title As String, fatture As Dati_anelli1DataSet.FattureDataTable)
        Console.WriteLine(title)
        For Each fattura As Dati_anelli1DataSet.FattureRow In fatture
            ' Fatt_nume can be null, and reading a null column through its typed property throws,
            ' so it is checked first.
            Console.WriteLine("  {0} {1} n. {2} of {3:d} to {4}", fattura.Fatt_codi, fattura.Fatt_Tipo,
                              If(fattura.IsFatt_numeNull(), "-", fattura.Fatt_nume.ToString()), fattura.Fatt_data, fattura.Fatt_clie_ragi)
        Next
    End Sub

End Module
