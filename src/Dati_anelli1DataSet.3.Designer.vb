Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Abbuoni")) Is Nothing) Then
                MyBase.Tables.Add(New AbbuoniDataTable(ds.Tables("Abbuoni")))
            End If
            If (Not (ds.Tables("Agenti")) Is Nothing) Then
                MyBase.Tables.Add(New AgentiDataTable(ds.Tables("Agenti")))
            End If
            If (Not (ds.Tables("Articoli")) Is Nothing) Then
                MyBase.Tables.Add(New ArticoliDataTable(ds.Tables("Articoli")))
            End If
            If (Not (ds.Tables("ARTICOLI ANELLI MAESTRO")) Is Nothing) Then
                MyBase.Tables.Add(New ARTICOLI_ANELLI_MAESTRODataTable(ds.Tables("ARTICOLI ANELLI MAESTRO")))
            End If
            If (Not (ds.Tables("Auto")) Is Nothing) Then
                MyBase.Tables.Add(New AutoDataTable(ds.Tables("Auto")))
            End If
            If (Not (ds.Tables("Aziende")) Is Nothing) Then
                MyBase.Tables.Add(New AziendeDataTable(ds.Tables("Aziende")))
            End If
            If (Not (ds.Tables("Banche")) Is Nothing) Then
                MyBase.Tables.Add(New BancheDataTable(ds.Tables("Banche")))
            End If
            If (Not (ds.Tables("Blocchi")) Is Nothing) Then
                MyBase.Tables.Add(New BlocchiDataTable(ds.Tables("Blocchi")))
            End If
            If (Not (ds.Tables("Cap")) Is Nothing) Then
                MyBase.Tables.Add(New CapDataTable(ds.Tables("Cap")))
            End If
            If (Not (ds.Tables("Categorie")) Is Nothing) Then
                MyBase.Tables.Add(New CategorieDataTable(ds.Tables("Categorie")))
            End If
            If (Not (ds.Tables("Causali_Cont")) Is Nothing) Then
                MyBase.Tables.Add(New Causali_ContDataTable(ds.Tables("Causali_Cont")))
            End If
            If (Not (ds.Tables("Causali_Maga")) Is Nothing) Then
                MyBase.Tables.Add(New Causali_MagaDataTable(ds.Tables("Causali_Maga")))
            End If
            If (Not (ds.Tables("Clienti")) Is Nothing) Then
                MyBase.Tables.Add(New ClientiDataTable(ds.Tables("Clienti")))
            End If
            If (Not (ds.Tables("Clienti_aa")) Is Nothing) Then
                MyBase.Tables.Add(New Clienti_aaDataTable(ds.Tables("Clienti_aa")))
            End If
            If (Not (ds.Tables("Config")) Is Nothing) Then
                MyBase.Tables.Add(New ConfigDataTable(ds.Tables("Config")))
            End If
            If (Not (ds.Tables("ConVendita")) Is Nothing) Then
                MyBase.Tables.Add(New ConVenditaDataTable(ds.Tables("ConVendita")))
            End If
            If (Not (ds.Tables("Corr_Set")) Is Nothing) Then
                MyBase.Tables.Add(New Corr_SetDataTable(ds.Tables("Corr_Set")))
            End If
            If (Not (ds.Tables("Day")) Is Nothing) Then
                MyBase.Tables.Add(New DayDataTable(ds.Tables("Day")))
            End If
            If (Not (ds.Tables("Descrizioni")) Is Nothing) Then
                MyBase.Tables.Add(New DescrizioniDataTable(ds.Tables("Descrizioni")))
            End If
            If (Not (ds.Tables("Destinazioni")) Is Nothing) Then
                MyBase.Tables.Add(New DestinazioniDataTable(ds.Tables("Destinazioni")))
            End If
            If (Not (ds.Tables("Dett_blocc")) Is Nothing) Then
                MyBase.Tables.Add(New Dett_bloccDataTable(ds.Tables("Dett_blocc")))
            End If
            If (Not (ds.Tables("Dett_blocc1")) Is Nothing) Then
                MyBase.Tables.Add(New Dett_blocc1DataTable(ds.Tables("Dett_blocc1")))
            End If
            If (Not (ds.Tables("Distbase")) Is Nothing) Then
                MyBase.Tables.Add(New DistbaseDataTable(ds.Tables("Distbase")))
            End If
            If (Not (ds.Tables("Effetti")) Is Nothing) Then
                MyBase.Tables.Add(New EffettiDataTable(ds.Tables("Effetti")))
            End If
            If (Not (ds.Tables("Famiglie")) Is Nothing) Then
                MyBase.Tables.Add(New FamiglieDataTable(ds.Tables("Famiglie")))
            End If
            If (Not (ds.Tables("Fatture")) Is Nothing) Then
                MyBase.Tables.Add(New FattureDataTable(ds.Tables("Fatture")))
            End If
            If (Not (ds.Tables("Fatture_Dett")) Is Nothing) Then
                MyBase.Tables.Add(New Fatture_DettDataTable(ds.Tables("Fatture_Dett")))
            End If
            If (Not (ds.Tables("Foglio1")) Is Nothing) Then
                MyBase.Tables.Add(New Foglio1DataTable(ds.Tables("Foglio1")))
            End If
            If (Not (ds.Tables("Fornitori")) Is Nothing) Then
                MyBase.Tables.Add(New FornitoriDataTable(ds.Tables("Fornitori")))
            End If
            If (Not (ds.Tables("Fornitori_aa")) Is Nothing) Then
                MyBase.Tables.Add(New Fornitori_aaDataTable(ds.Tables("Fornitori_aa")))
            End If
            If (Not (ds.Tables("GiornalIva")) Is Nothing) Then
                MyBase.Tables.Add(New GiornalIvaDataTable(ds.Tables("GiornalIva")))
            End If
            If (Not (ds.Tables("Iva")) Is Nothing) Then
                MyBase.Tables.Add(New IvaDataTable(ds.Tables("Iva")))
            End If
            If (Not (ds.Tables("Linee")) Is Nothing) Then
                MyBase.Tables.Add(New LineeDataTable(ds.Tables("Linee")))
            End If
            If (Not (ds.Tables("Lingue")) Is Nothing) Then
                MyBase.Tables.Add(New LingueDataTable(ds.Tables("Lingue")))
            End If
            If (Not (ds.Tables("Listini")) Is Nothing) Then
                MyBase.Tables.Add(New ListiniDataTable(ds.Tables("Listini")))
            End If
            If (Not (ds.Tables("Listini_Dett")) Is Nothing) Then
                MyBase.Tables.Add(New Listini_DettDataTable(ds.Tables("Listini_Dett")))
            End If
            If (Not (ds.Tables("Magazzini")) Is Nothing) Then
                MyBase.Tables.Add(New MagazziniDataTable(ds.Tables("Magazzini")))
            End If
            If (Not (ds.Tables("magazzino")) Is Nothing) Then
                MyBase.Tables.Add(New magazzinoDataTable(ds.Tables("magazzino")))
            End If
            If (Not (ds.Tables("magazzino_dett")) Is Nothing) Then
                MyBase.Tables.Add(New magazzino_dettDataTable(ds.Tables("magazzino_dett")))
            End If
            If (Not (ds.Tables("Magazzino_Dett_old")) Is Nothing) Then
                MyBase.Tables.Add(New Magazzino_Dett_oldDataTable(ds.Tables("Magazzino_Dett_old")))
            End If
            If (Not (ds.Tables("Magazzino_old")) Is Nothing) Then
                MyBase.Tables.Add(New Magazzino_oldDataTable(ds.Tables("Magazzino_old")))
            End If
            If (Not (ds.Tables("Nazioni")) Is Nothing) Then
                MyBase.Tables.Add(New NazioniDataTable(ds.Tables("Nazioni")))
            End If
            If (Not (ds.Tables("Operai")) Is Nothing) Then
                MyBase.Tables.Add(New OperaiDataTable(ds.Tables("Operai")))
            End If
            If (Not (ds.Tables("Ordini_Cli")) Is Nothing) Then
                MyBase.Tables.Add(New Ordini_CliDataTable(ds.Tables("Ordini_Cli")))
            End If
            If (Not (ds.Tables("Pagamenti")) Is Nothing) Then
                MyBase.Tables.Add(New PagamentiDataTable(ds.Tables("Pagamenti")))
            End If
            If (Not (ds.Tables("Pagamenti_Auto")) Is Nothing) Then
                MyBase.Tables.Add(New Pagamenti_AutoDataTable(ds.Tables("Pagamenti_Auto")))
            End If
            If (Not (ds.Tables("Piano_CEE")) Is Nothing) Then
                MyBase.Tables.Add(New Piano_CEEDataTable(ds.Tables("Piano_CEE")))
            End If
            If (Not (ds.Tables("piano_conti")) Is Nothing) Then
                MyBase.Tables.Add(New piano_contiDataTable(ds.Tables("piano_conti")))
            End If
            If (Not (ds.Tables("Prima Nota _Old")) Is Nothing) Then
                MyBase.Tables.Add(New Prima_Nota__OldDataTable(ds.Tables("Prima Nota _Old")))
            End If
            If (Not (ds.Tables("Prima_Nota")) Is Nothing) Then
                MyBase.Tables.Add(New Prima_NotaDataTable(ds.Tables("Prima_Nota")))
            End If
            If (Not (ds.Tables("Progr_Stp")) Is Nothing) Then
                MyBase.Tables.Add(New Progr_StpDataTable(ds.Tables("Progr_Stp")))
            End If
            If (Not (ds.Tables("Riferimenti_C")) Is Nothing) Then
                MyBase.Tables.Add(New Riferimenti_CDataTable(ds.Tables("Riferimenti_C")))
            End If
            If (Not (ds.Tables("Riferimenti_F")) Is Nothing) Then
                MyBase.Tables.Add(New Riferimenti_FDataTable(ds.Tables("Riferimenti_F")))
            End If
            If (Not (ds.Tables("Saldi")) Is Nothing) Then
                MyBase.Tables.Add(New SaldiDataTable(ds.Tables("Saldi")))
            End If
            If (Not (ds.Tables("Settaggi")) Is Nothing) Then
                MyBase.Tables.Add(New SettaggiDataTable(ds.Tables("Settaggi")))
            End If
            If (Not (ds.Tables("Societa")) Is Nothing) Then
                MyBase.Tables.Add(New SocietaDataTable(ds.Tables("Societa")))
            End If
            If (Not (ds.Tables("Tipi_Documento")) Is Nothing) Then
                MyBase.Tables.Add(New Tipi_DocumentoDataTable(ds.Tables("Tipi_Documento")))
            End If
            If (Not (ds.Tables("Tipo_colli")) Is Nothing) Then
                MyBase.Tables.Add(New Tipo_colliDataTable(ds.Tables("Tipo_colli")))
            End If
            If (Not (ds.Tables("Tipo_Lav")) Is Nothing) Then
                MyBase.Tables.Add(New Tipo_LavDataTable(ds.Tables("Tipo_Lav")))
            End If
            If (Not (ds.Tables("Tipo_pedane")) Is Nothing) Then
                MyBase.Tables.Add(New Tipo_pedaneDataTable(ds.Tables("Tipo_pedane")))
            End If
            If (Not (ds.Tables("Tipo_Stipendi")) Is Nothing) Then
                MyBase.Tables.Add(New Tipo_StipendiDataTable(ds.Tables("Tipo_Stipendi")))
            End If
            If (Not (ds.Tables("Trasportatori")) Is Nothing) Then
                MyBase.Tables.Add(New TrasportatoriDataTable(ds.Tables("Trasportatori")))
            End If
            If (Not (ds.Tables("UniMis")) Is Nothing) Then
                MyBase.Tables.Add(New UniMisDataTable(ds.Tables("UniMis")))
            End If
            If (Not (ds.Tables("Utenti")) Is Nothing) Then
                MyBase.Tables.Add(New UtentiDataTable(ds.Tables("Utenti")))
            End If
            If (Not (ds.Tables("Valute")) Is Nothing) Then
                MyBase.Tables.Add(New ValuteDataTable(ds.Tables("Valute")))
            End If
            If (Not (ds.Tables("vuoto")) Is Nothing) Then
                MyBase.Tables.Add(New vuotoDataTable(ds.Tables("vuoto")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAbbuoni = CType(MyBase.Tables("Abbuoni"),AbbuoniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAbbuoni) Is Nothing) Then
                Me.tableAbbuoni.InitVars
            End If
        End If
        Me.tableAgenti = CType(MyBase.Tables("Agenti"),AgentiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAgenti) Is Nothing) Then
                Me.tableAgenti.InitVars
            End If
        End If
        Me.tableArticoli = CType(MyBase.Tables("Articoli"),ArticoliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticoli) Is Nothing) Then
                Me.tableArticoli.InitVars
            End If
        End If
        Me.tableARTICOLI_ANELLI_MAESTRO = CType(MyBase.Tables("ARTICOLI ANELLI MAESTRO"),ARTICOLI_ANELLI_MAESTRODataTable)
        If (initTable = true) Then
            If (Not (Me.tableARTICOLI_ANELLI_MAESTRO) Is Nothing) Then
                Me.tableARTICOLI_ANELLI_MAESTRO.InitVars
            End If
        End If
        Me.tableAuto = CType(MyBase.Tables("Auto"),AutoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAuto) Is Nothing) Then
                Me.tableAuto.InitVars
            End If
        End If
        Me.tableAziende = CType(MyBase.Tables("Aziende"),AziendeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAziende) Is Nothing) Then
                Me.tableAziende.InitVars
            End If
        End If
        Me.tableBanche = CType(MyBase.Tables("Banche"),BancheDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBanche) Is Nothing) Then
                Me.tableBanche.InitVars
            End If
        End If
        Me.tableBlocchi = CType(MyBase.Tables("Blocchi"),BlocchiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBlocchi) Is Nothing) Then
                Me.tableBlocchi.InitVars
            End If
        End If
        Me.tableCap = CType(MyBase.Tables("Cap"),CapDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCap) Is Nothing) Then
                Me.tableCap.InitVars
            End If
        End If
        Me.tableCategorie = CType(MyBase.Tables("Categorie"),CategorieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCategorie) Is Nothing) Then
                Me.tableCategorie.InitVars
            End If
        End If
        Me.tableCausali_Cont = CType(MyBase.Tables("Causali_Cont"),Causali_ContDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCausali_Cont) Is Nothing) Then
                Me.tableCausali_Cont.InitVars
            End If
        End If
        Me.tableCausali_Maga = CType(MyBase.Tables("Causali_Maga"),Causali_MagaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCausali_Maga) Is Nothing) Then
                Me.tableCausali_Maga.InitVars
            End If
        End If
        Me.tableClienti = CType(MyBase.Tables("Clienti"),ClientiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClienti) Is Nothing) Then
                Me.tableClienti.InitVars
            End If
        End If
        Me.tableClienti_aa = CType(MyBase.Tables("Clienti_aa"),Clienti_aaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClienti_aa) Is Nothing) Then
                Me.tableClienti_aa.InitVars
            End If
        End If
        Me.tableConfig = CType(MyBase.Tables("Config"),ConfigDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig) Is Nothing) Then
                Me.tableConfig.InitVars
            End If
        End If
        Me.tableConVendita = CType(MyBase.Tables("ConVendita"),ConVenditaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConVendita) Is Nothing) Then
                Me.tableConVendita.InitVars
            End If
        End If
        Me.tableCorr_Set = CType(MyBase.Tables("Corr_Set"),Corr_SetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCorr_Set) Is Nothing) Then
                Me.tableCorr_Set.InitVars
            End If
        End If
        Me.tableDay = CType(MyBase.Tables("Day"),DayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDay) Is Nothing) Then
                Me.tableDay.InitVars
            End If
        End If
        Me.tableDescrizioni = CType(MyBase.Tables("Descrizioni"),DescrizioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDescrizioni) Is Nothing) Then
                Me.tableDescrizioni.InitVars
            End If
        End If
        Me.tableDestinazioni = CType(MyBase.Tables("Destinazioni"),DestinazioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDestinazioni) Is Nothing) Then
                Me.tableDestinazioni.InitVars
            End If
        End If
        Me.tableDett_blocc = CType(MyBase.Tables("Dett_blocc"),Dett_bloccDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDett_blocc) Is Nothing) Then
                Me.tableDett_blocc.InitVars
            End If
        End If
        Me.tableDett_blocc1 = CType(MyBase.Tables("Dett_blocc1"),Dett_blocc1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDett_blocc1) Is Nothing) Then
                Me.tableDett_blocc1.InitVars
            End If
        End If
        Me.tableDistbase = CType(MyBase.Tables("Distbase"),DistbaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDistbase) Is Nothing) Then
                Me.tableDistbase.InitVars
            End If
        End If
        Me.tableEffetti = CType(MyBase.Tables("Effetti"),EffettiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEffetti) Is Nothing) Then
                Me.tableEffetti.InitVars
            End If
        End If
        Me.tableFamiglie = CType(MyBase.Tables("Famiglie"),FamiglieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFamiglie) Is Nothing) Then
                Me.tableFamiglie.InitVars
            End If
        End If
        Me.tableFatture = CType(MyBase.Tables("Fatture"),FattureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFatture) Is Nothing) Then
                Me.tableFatture.InitVars
            End If
        End If
        Me.tableFatture_Dett = CType(MyBase.Tables("Fatture_Dett"),Fatture_DettDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFatture_Dett) Is Nothing) Then
                Me.tableFatture_Dett.InitVars
            End If
        End If
        Me.tableFoglio1 = CType(MyBase.Tables("Foglio1"),Foglio1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoglio1) Is Nothing) Then
                Me.tableFoglio1.InitVars
            End If
        End If
        Me.tableFornitori = CType(MyBase.Tables("Fornitori"),FornitoriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFornitori) Is Nothing) Then
                Me.tableFornitori.InitVars
            End If
        End If
        Me.tableFornitori_aa = CType(MyBase.Tables("Fornitori_aa"),Fornitori_aaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFornitori_aa) Is Nothing) Then
                Me.tableFornitori_aa.InitVars
            End If
        End If
        Me.tableGiornalIva = CType(MyBase.Tables("GiornalIva"),GiornalIvaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGiornalIva) Is Nothing) Then
                Me.tableGiornalIva.InitVars
            End If
        End If
        Me.tableIva = CType(MyBase.Tables("Iva"),IvaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIva) Is Nothing) Then
                Me.tableIva.InitVars
            End If
        End If
        Me.tableLinee = CType(MyBase.Tables("Linee"),LineeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLinee) Is Nothing) Then
                Me.tableLinee.InitVars
            End If
        End If
        Me.tableLingue = CType(MyBase.Tables("Lingue"),LingueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLingue) Is Nothing) Then
                Me.tableLingue.InitVars
            End If
        End If
        Me.tableListini = CType(MyBase.Tables("Listini"),ListiniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListini) Is Nothing) Then
                Me.tableListini.InitVars
            End If
        End If
        Me.tableListini_Dett = CType(MyBase.Tables("Listini_Dett"),Listini_DettDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListini_Dett) Is Nothing) Then
                Me.tableListini_Dett.InitVars
            End If
        End If
        Me.tableMagazzini = CType(MyBase.Tables("Magazzini"),MagazziniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMagazzini) Is Nothing) Then
                Me.tableMagazzini.InitVars
            End If
        End If
        Me.tablemagazzino = CType(MyBase.Tables("magazzino"),magazzinoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemagazzino) Is Nothing) Then
                Me.tablemagazzino.InitVars
            End If
        End If
        Me.tablemagazzino_dett = CType(MyBase.Tables("magazzino_dett"),magazzino_dettDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemagazzino_dett) Is Nothing) Then
                Me.tablemagazzino_dett.InitVars
            End If
        End If
        Me.tableMagazzino_Dett_old = CType(MyBase.Tables("Magazzino_Dett_old"),Magazzino_Dett_oldDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMagazzino_Dett_old) Is Nothing) Then
                Me.tableMagazzino_Dett_old.InitVars
            End If
        End If
        Me.tableMagazzino_old = CType(MyBase.Tables("Magazzino_old"),Magazzino_oldDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMagazzino_old) Is Nothing) Then
                Me.tableMagazzino_old.InitVars
            End If
        End If
        Me.tableNazioni = CType(MyBase.Tables("Nazioni"),NazioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNazioni) Is Nothing) Then
                Me.tableNazioni.InitVars
            End If
        End If
        Me.tableOperai = CType(MyBase.Tables("Operai"),OperaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOperai) Is Nothing) Then
                Me.tableOperai.InitVars
            End If
        End If
        Me.tableOrdini_Cli = CType(MyBase.Tables("Ordini_Cli"),Ordini_CliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdini_Cli) Is Nothing) Then
                Me.tableOrdini_Cli.InitVars
            End If
        End If
        Me.tablePagamenti = CType(MyBase.Tables("Pagamenti"),PagamentiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePagamenti) Is Nothing) Then
                Me.tablePagamenti.InitVars
            End If
        End If
        Me.tablePagamenti_Auto = CType(MyBase.Tables("Pagamenti_Auto"),Pagamenti_AutoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePagamenti_Auto) Is Nothing) Then
                Me.tablePagamenti_Auto.InitVars
            End If
        End If
        Me.tablePiano_CEE = CType(MyBase.Tables("Piano_CEE"),Piano_CEEDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePiano_CEE) Is Nothing) Then
                Me.tablePiano_CEE.InitVars
            End If
        End If
        Me.tablepiano_conti = CType(MyBase.Tables("piano_conti"),piano_contiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepiano_conti) Is Nothing) Then
                Me.tablepiano_conti.InitVars
            End If
        End If
        Me.tablePrima_Nota__Old = CType(MyBase.Tables("Prima Nota _Old"),Prima_Nota__OldDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrima_Nota__Old) Is Nothing) Then
                Me.tablePrima_Nota__Old.InitVars
            End If
        End If
        Me.tablePrima_Nota = CType(MyBase.Tables("Prima_Nota"),Prima_NotaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrima_Nota) Is Nothing) Then
                Me.tablePrima_Nota.InitVars
            End If
        End If
        Me.tableProgr_Stp = CType(MyBase.Tables("Progr_Stp"),Progr_StpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProgr_Stp) Is Nothing) Then
                Me.tableProgr_Stp.InitVars
            End If
        End If
        Me.tableRiferimenti_C = CType(MyBase.Tables("Riferimenti_C"),Riferimenti_CDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRiferimenti_C) Is Nothing) Then
                Me.tableRiferimenti_C.InitVars
            End If
        End If
        Me.tableRiferimenti_F = CType(MyBase.Tables("Riferimenti_F"),Riferimenti_FDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRiferimenti_F) Is Nothing) Then
                Me.tableRiferimenti_F.InitVars
            End If
        End If
        Me.tableSaldi = CType(MyBase.Tables("Saldi"),SaldiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSaldi) Is Nothing) Then
                Me.tableSaldi.InitVars
            End If
        End If
        Me.tableSettaggi = CType(MyBase.Tables("Settaggi"),SettaggiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSettaggi) Is Nothing) Then
                Me.tableSettaggi.InitVars
            End If
        End If
        Me.tableSocieta = CType(MyBase.Tables("Societa"),SocietaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSocieta) Is Nothing) Then
                Me.tableSocieta.InitVars
            End If
        End If
        Me.tableTipi_Documento = CType(MyBase.Tables("Tipi_Documento"),Tipi_DocumentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipi_Documento) Is Nothing) Then
                Me.tableTipi_Documento.InitVars
            End If
        End If
        Me.tableTipo_colli = CType(MyBase.Tables("Tipo_colli"),Tipo_colliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipo_colli) Is Nothing) Then
                Me.tableTipo_colli.InitVars
            End If
        End If
        Me.tableTipo_Lav = CType(MyBase.Tables("Tipo_Lav"),Tipo_LavDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipo_Lav) Is Nothing) Then
                Me.tableTipo_Lav.InitVars
            End If
        End If
        Me.tableTipo_pedane = CType(MyBase.Tables("Tipo_pedane"),Tipo_pedaneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipo_pedane) Is Nothing) Then
                Me.tableTipo_pedane.InitVars
            End If
        End If
        Me.tableTipo_Stipendi = CType(MyBase.Tables("Tipo_Stipendi"),Tipo_StipendiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipo_Stipendi) Is Nothing) Then
                Me.tableTipo_Stipendi.InitVars
            End If
        End If
        Me.tableTrasportatori = CType(MyBase.Tables("Trasportatori"),TrasportatoriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrasportatori) Is Nothing) Then
                Me.tableTrasportatori.InitVars
            End If
        End If
        Me.tableUniMis = CType(MyBase.Tables("UniMis"),UniMisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUniMis) Is Nothing) Then
                Me.tableUniMis.InitVars
            End If
        End If
        Me.tableUtenti = CType(MyBase.Tables("Utenti"),UtentiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUtenti) Is Nothing) Then
                Me.tableUtenti.InitVars
            End If
        End If
        Me.tableValute = CType(MyBase.Tables("Valute"),ValuteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableValute) Is Nothing) Then
                Me.tableValute.InitVars
            End If
        End If
        Me.tablevuoto = CType(MyBase.Tables("vuoto"),vuotoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevuoto) Is Nothing) Then
                Me.tablevuoto.InitVars
            End If
        End If
        Me._relation_3B216851_0D4F_49DD_B8A5_AFA19FC31466_ = Me.Relations("{3B216851-0D4F-49DD-B8A5-AFA19FC31466}")
        Me.relationBlocchiDett_blocc = Me.Relations("BlocchiDett_blocc")
        Me._relation_1188CE16_639D_43CA_94ED_080795FFDD6B_ = Me.Relations("{1188CE16-639D-43CA-94ED-080795FFDD6B}")
        Me.relationMagazzinoMagazzino_Dett = Me.Relations("MagazzinoMagazzino_Dett")
        Me._relation_A312A5A0_B4BA_48E2_B7A3_7C898C01E515_ = Me.Relations("{A312A5A0-B4BA-48E2-B7A3-7C898C01E515}")
        Me._relation_D25484F7_6CC7_4991_843B_210957D52029_ = Me.Relations("{D25484F7-6CC7-4991-843B-210957D52029}")
    End Sub
    
End Class
