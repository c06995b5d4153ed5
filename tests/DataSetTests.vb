' Checks the typed dataset without a database. The tests cover its tables, columns, keys and
' relations, its typed rows and their null handling, its row events, and persistence through XML,
' XmlSerializer, Clone, Copy and the serialization constructor. FilledDataSet builds one small set
' of related rows. AssertHoldsFilledData checks that every restored copy still has those rows,
' their values and their parent-child link. XmlSerializerRoundTrip writes a dataset to text and
' reads it back.
Imports System.Data
Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization
Imports Xunit
Imports test1

Public Class DataSetTests

    ' J1: the 66 typed tables under their table names, their columns, keys and the 6 relations.
    <Fact>
    Public Sub NewDataSetHoldsTypedTablesColumnsAndRelations()
        Dim ds As New Dati_anelli1DataSet()
        Assert.Equal(66, ds.Tables.Count)
        Assert.Equal(6, ds.Relations.Count)
        ' Property names can differ from table names, as these three show. Looking each table up
        ' by its TableName proves the property returns the table held in Tables.
        Assert.Same(ds.ARTICOLI_ANELLI_MAESTRO, ds.Tables("ARTICOLI ANELLI MAESTRO"))
        Assert.Same(ds._Auto, ds.Tables("Auto"))
        Assert.Same(ds.Prima_Nota__Old, ds.Tables("Prima Nota _Old"))
        ' Reflection finds every public property typed as a DataTable or a subclass. Tables itself
        ' is a DataTableCollection and is not picked up.
        For Each p In GetType(Dati_anelli1DataSet).GetProperties()
            If GetType(DataTable).IsAssignableFrom(p.PropertyType) Then
                Dim table As DataTable = p.GetValue(ds)
                Assert.IsType(p.PropertyType, table)
                ' Each typed table must be registered under its own name; a property returning a
                ' detached table would fail here.
                Assert.Same(table, ds.Tables(table.TableName))
            End If
        Next

        Dim fatture = ds.Fatture
        Assert.Equal(59, fatture.Columns.Count)
        Assert.Equal(New DataColumn() {fatture.Fatt_codiColumn}, fatture.PrimaryKey)
        Assert.True(fatture.Fatt_codiColumn.AutoIncrement)
        Assert.Equal(5, fatture.Fatt_TipoColumn.MaxLength)
        Assert.Equal(536870910, fatture.Fatt_noteColumn.MaxLength)
        Assert.Equal(GetType(Single), fatture.Fatt_valu_valuColumn.DataType)

        Dim primaNota = ds.Prima_Nota
        Assert.Equal(29, primaNota.Columns.Count)
        Assert.Equal(New DataColumn() {primaNota.Pn_CodiColumn}, primaNota.PrimaryKey)
        Assert.Equal(100, primaNota.Pn_DescColumn.MaxLength)
        Assert.Equal(GetType(Decimal), primaNota.Pn_DareColumn.DataType)

        ' The relation is looked up by its stored name. It links each invoice key to the detail
        ' rows that refer to it.
        Dim relation = ds.Relations("{1188CE16-639D-43CA-94ED-080795FFDD6B}")
        Assert.Same(fatture.Fatt_codiColumn, relation.ParentColumns(0))
        Assert.Same(ds.Fatture_Dett.Fdes_codi_fattColumn, relation.ChildColumns(0))
    End Sub

    ' J2: typed rows, their properties, null handling, keys, find, remove, count, item and enumeration.
    <Fact>
    Public Sub TypedRowsAreAddedReadFoundAndRemoved()
        Dim ds As New Dati_anelli1DataSet()
        ' NewPrima_NotaRow only creates the row with the table's schema; nothing counts until
        ' AddPrima_NotaRow.
        Dim nota = ds.Prima_Nota.NewPrima_NotaRow()
        nota.Pn_Desc = "Incasso"
        nota.Pn_Dare = 12.5D
        nota.Pn_Data_Reg = #3/1/2024#
        nota.Pn_Flg_Iva = 1
        nota.s_GUID = Guid.NewGuid()
        nota.s_Lineage = New Byte() {1, 2}
        ds.Prima_Nota.AddPrima_NotaRow(nota)
        Dim other = ds.Prima_Nota.NewPrima_NotaRow()
        ds.Prima_Nota.AddPrima_NotaRow(other)

        Assert.Equal(2, ds.Prima_Nota.Count)
        Assert.Same(nota, ds.Prima_Nota(0))
        Assert.Same(nota, ds.Prima_Nota.FindByPn_Codi(nota.Pn_Codi))
        ' Pn_Codi is auto-incremented, so two added rows get distinct keys without setting them.
        Assert.NotEqual(nota.Pn_Codi, other.Pn_Codi)
        Assert.Equal("Incasso", nota.Pn_Desc)
        Assert.Equal(12.5D, nota.Pn_Dare)
        Assert.Equal(#3/1/2024#, nota.Pn_Data_Reg)
        ' The column holds a Byte, so the Integer literal set above is read back as CByte(1).
        Assert.Equal(CByte(1), nota.Pn_Flg_Iva)
        Assert.Equal(New Byte() {1, 2}, nota.s_Lineage)
        Assert.False(nota.IsPn_DareNull())
        Assert.True(nota.IsPn_ContoNull())
        nota.SetPn_DescNull()
        Assert.True(nota.IsPn_DescNull())
        ' Reading a null column through its typed property throws StrongTypingException, and the
        ' message names the column.
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() nota.Pn_Desc)
        Assert.Contains("'Pn_Desc'", ex.Message)
        ' A column never set on a new row is null too, so it throws the same way.
        Assert.Throws(Of StrongTypingException)(Function() other.Pn_Conto)

        Dim codes As New List(Of Integer)
        For Each row As Dati_anelli1DataSet.Prima_NotaRow In ds.Prima_Nota
            codes.Add(row.Pn_Codi)
        Next
        ' Enumeration yields rows in the order they were added.
        Assert.Equal({nota.Pn_Codi, other.Pn_Codi}, codes)

        ' This overload takes column values, creates the row and adds it in one call. The key is
        ' still generated, so FindByAge_codi finds it.
        Dim agente = ds.Agenti.AddAgentiRow("Rossi", Nothing, 3, Guid.NewGuid(), Nothing)
        Assert.Same(agente, ds.Agenti.FindByAge_codi(agente.Age_codi))
        Assert.Equal(3, agente.s_Generation)
        Assert.True(agente.Iss_ColLineageNull())

        Dim removed = other.Pn_Codi
        ' Removing takes the row out of the collection instead of marking it Deleted, so Count
        ' drops to 1 and Find returns Nothing.
        ds.Prima_Nota.RemovePrima_NotaRow(other)
        Assert.Equal(1, ds.Prima_Nota.Count)
        Assert.Null(ds.Prima_Nota.FindByPn_Codi(removed))
    End Sub

    <Fact>
    Public Sub SecondRowWithSamePrimaryKeyIsRefused()
        Dim ds As New Dati_anelli1DataSet()
        Dim first = ds.Prima_Nota.NewPrima_NotaRow()
        ds.Prima_Nota.AddPrima_NotaRow(first)
        Dim second = ds.Prima_Nota.NewPrima_NotaRow()
        second.Pn_Codi = first.Pn_Codi
        ' The primary key is unique, so adding a second row with a copied key throws
        ' ConstraintException.
        Assert.Throws(Of ConstraintException)(Sub() ds.Prima_Nota.AddPrima_NotaRow(second))
    End Sub

    ' J3: parent-row properties and child arrays of the relations.
    <Fact>
    Public Sub RelationsLinkParentAndChildRows()
        Dim ds As New Dati_anelli1DataSet()
        Dim fattura = ds.Fatture.NewFattureRow()
        ds.Fatture.AddFattureRow(fattura)
        Dim riga = ds.Fatture_Dett.NewFatture_DettRow()
        ' Setting the parent-row property copies the parent's key into the child's foreign-key
        ' column, as the next assertion checks.
        riga.FattureRow = fattura
        ds.Fatture_Dett.AddFatture_DettRow(riga)
        Assert.Equal(fattura.Fatt_codi, riga.Fdes_codi_fatt)
        Assert.Same(fattura, riga.FattureRow)
        Assert.Equal({riga}, fattura.GetFatture_DettRows())

        Dim cliente = ds.Clienti_aa.NewClienti_aaRow()
        ds.Clienti_aa.AddClienti_aaRow(cliente)
        Dim destinazione = ds.Destinazioni.NewDestinazioniRow()
        destinazione.Clienti_aaRow = cliente
        ds.Destinazioni.AddDestinazioniRow(destinazione)
        Dim riferimento = ds.Riferimenti_C.NewRiferimenti_CRow()
        riferimento.Clienti_aaRow = cliente
        ds.Riferimenti_C.AddRiferimenti_CRow(riferimento)
        Assert.Equal({destinazione}, cliente.GetDestinazioniRows())
        Assert.Equal({riferimento}, cliente.GetRiferimenti_CRows())
        Assert.Same(cliente, riferimento.Clienti_aaRow)

        Dim blocco = ds.Blocchi.NewBlocchiRow()
        ds.Blocchi.AddBlocchiRow(blocco)
        Dim dettaglio = ds.Dett_blocc.NewDett_bloccRow()
        dettaglio.BlocchiRow = blocco
        ds.Dett_blocc.AddDett_bloccRow(dettaglio)
        Assert.Equal({dettaglio}, blocco.GetDett_bloccRows())
        Dim vuoto = ds.Blocchi.NewBlocchiRow()
        ds.Blocchi.AddBlocchiRow(vuoto)
        ' A parent with no children returns an empty array, not Nothing.
        Assert.Empty(vuoto.GetDett_bloccRows())
    End Sub

    ' J4: the four row events reach a handler with the typed row and the action.
    <Fact>
    Public Sub RowEventsCarryTypedRowAndAction()
        Dim ds As New Dati_anelli1DataSet()
        Dim seen As New List(Of String)
        AddHandler ds.Fatture.FattureRowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString() & " " & e.Row.Fatt_nume)
        AddHandler ds.Fatture.FattureRowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString() & " " & e.Row.Fatt_nume)
        AddHandler ds.Fatture.FattureRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString() & " " & e.Row.Fatt_nume)
        ' This handler reads no column: a deleted row's current values can no longer be read.
        AddHandler ds.Fatture.FattureRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString())
        Dim fattura = ds.Fatture.NewFattureRow()
        fattura.Fatt_nume = 7
        ds.Fatture.AddFattureRow(fattura)
        ' Changing a row already in the table raises the Change pair with the new value, 8.
        fattura.Fatt_nume = 8
        fattura.Delete()
        Assert.Equal({"Changing Add 7", "Changed Add 7", "Changing Change 8", "Changed Change 8",
                      "Deleting Delete 8", "Deleted Delete"}, seen)

        Dim rows As New List(Of Object)
        AddHandler ds.Prima_Nota.Prima_NotaRowChanged, Sub(s, e) rows.Add(e.Row)
        AddHandler ds.Abbuoni.AbbuoniRowChanged, Sub(s, e) rows.Add(e.Row)
        AddHandler ds.Linee.LineeRowDeleting, Sub(s, e) rows.Add(e.Row)
        AddHandler ds.vuoto.vuotoRowChanging, Sub(s, e) rows.Add(e.Action)
        Dim nota = ds.Prima_Nota.NewPrima_NotaRow()
        ds.Prima_Nota.AddPrima_NotaRow(nota)
        Dim abbuono = ds.Abbuoni.NewAbbuoniRow()
        ds.Abbuoni.AddAbbuoniRow(abbuono)
        Dim linea = ds.Linee.NewLineeRow()
        ds.Linee.AddLineeRow(linea)
        ' Removing a row also raises the deleting event, which is why linea appears in the list.
        ds.Linee.RemoveLineeRow(linea)
        ds.vuoto.AddvuotoRow(ds.vuoto.NewvuotoRow())
        ' Each handler got the row it concerns. The vuoto Changing handler got DataRowAction.Add.
        Assert.Equal(New Object() {nota, abbuono, linea, DataRowAction.Add}, rows)
    End Sub

    ' J5: persist and restore through XML, XmlSerializer, Clone/Copy and the serialization constructor.
    <Fact>
    Public Sub DataSetIsWrittenAndRestored()
        Dim ds = FilledDataSet()

        Dim xml As New StringWriter()
        ' WriteSchema puts the schema in the output ahead of the data.
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim read As New Dati_anelli1DataSet()
        read.ReadXml(New StringReader(xml.ToString()))
        AssertHoldsFilledData(read)

        AssertHoldsFilledData(XmlSerializerRoundTrip(ds))

        ' Clone copies structure only: the clone is empty, and its typed column properties point
        ' at its own columns.
        Dim clone = CType(ds.Clone(), Dati_anelli1DataSet)
        Assert.Equal(0, clone.Fatture.Count)
        Assert.Same(clone.Fatture.Columns("Fatt_codi"), clone.Fatture.Fatt_codiColumn)
        AssertHoldsFilledData(CType(ds.Copy(), Dati_anelli1DataSet))

        ' With Xml remoting format, GetObjectData stores the data as XML in info. The (info,
        ' context) constructor is then looked up among the non-public instance constructors and
        ' rebuilds the dataset from it.
        ds.RemotingFormat = SerializationFormat.Xml
        Dim context As New StreamingContext(StreamingContextStates.All)
        Dim info As New SerializationInfo(GetType(Dati_anelli1DataSet), New FormatterConverter())
        ds.GetObjectData(info, context)
        Dim restored = CType(Activator.CreateInstance(GetType(Dati_anelli1DataSet), BindingFlags.Instance Or BindingFlags.NonPublic,
                                                      Nothing, New Object() {info, context}, Nothing), Dati_anelli1DataSet)
        AssertHoldsFilledData(restored)
    End Sub

    <Fact>
    Public Sub XmlSerializerWithoutSchemaReadsIntoTheTypedTables()
        Dim ds = FilledDataSet()
        ' ExcludeSchema leaves the schema out of the serialized form, so reading back depends on
        ' the typed tables the new dataset already has.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        AssertHoldsFilledData(XmlSerializerRoundTrip(ds))
    End Sub

    <Fact>
    Public Sub TypedSchemaIsAddedOnceToASchemaSet()
        Dim schemas As New Schema.XmlSchemaSet()
        Dati_anelli1DataSet.GetTypedDataSetSchema(schemas)
        Dati_anelli1DataSet.GetTypedDataSetSchema(schemas)
        ' The second call adds no duplicate, so one schema stays under the dataset's namespace.
        Assert.Equal(1, schemas.Schemas("http://tempuri.org/Dati_anelli1DataSet.xsd").Count)
    End Sub

    <Fact>
    Public Sub RemovingATableClearsItsTypedProperty()
        Dim ds As New Dati_anelli1DataSet()
        ds.Tables.Remove(ds.Valute)
        ' Removing the table clears only its own typed property; Iva is unaffected.
        Assert.Null(ds.Valute)
        Assert.NotNull(ds.Iva)
    End Sub

    ''' <summary>
    ''' Builds one invoice with one detail row linked to it, and one Prima_Nota row whose Pn_Avere
    ''' is left null.
    ''' </summary>
    Private Shared Function FilledDataSet() As Dati_anelli1DataSet
        Dim ds As New Dati_anelli1DataSet()
        Dim fattura = ds.Fatture.NewFattureRow()
        fattura.Fatt_clie_ragi = "Anelli S.r.l."
        fattura.Fatt_data = #5/2/2024#
        ds.Fatture.AddFattureRow(fattura)
        Dim riga = ds.Fatture_Dett.NewFatture_DettRow()
        riga.FattureRow = fattura
        ds.Fatture_Dett.AddFatture_DettRow(riga)
        Dim nota = ds.Prima_Nota.NewPrima_NotaRow()
        nota.Pn_Dare = 12.5D
        nota.s_Lineage = New Byte() {1, 2}
        ds.Prima_Nota.AddPrima_NotaRow(nota)
        Return ds
    End Function

    Private Shared Sub AssertHoldsFilledData(ds As Dati_anelli1DataSet)
        Assert.Equal(1, ds.Fatture.Count)
        Dim fattura = ds.Fatture(0)
        Assert.Equal("Anelli S.r.l.", fattura.Fatt_clie_ragi)
        Assert.Equal(#5/2/2024#, fattura.Fatt_data)
        Assert.Single(fattura.GetFatture_DettRows())
        Assert.Equal(12.5D, ds.Prima_Nota(0).Pn_Dare)
        Assert.Equal(New Byte() {1, 2}, ds.Prima_Nota(0).s_Lineage)
        ' The null must survive every round trip as null, not as a default value.
        Assert.True(ds.Prima_Nota(0).IsPn_AvereNull())
    End Sub

    Private Shared Function XmlSerializerRoundTrip(ds As Dati_anelli1DataSet) As Dati_anelli1DataSet
        Dim serializer As New XmlSerializer(GetType(Dati_anelli1DataSet))
        Dim text As New StringWriter()
        serializer.Serialize(text, ds)
        Return CType(serializer.Deserialize(New StringReader(text.ToString())), Dati_anelli1DataSet)
    End Function

End Class
