'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Dati_anelli1DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAbbuoni As AbbuoniDataTable
    
    Private tableAgenti As AgentiDataTable
    
    Private tableArticoli As ArticoliDataTable
    
    Private tableARTICOLI_ANELLI_MAESTRO As ARTICOLI_ANELLI_MAESTRODataTable
    
    Private tableAuto As AutoDataTable
    
    Private tableAziende As AziendeDataTable
    
    Private tableBanche As BancheDataTable
    
    Private tableBlocchi As BlocchiDataTable
    
    Private tableCap As CapDataTable
    
    Private tableCategorie As CategorieDataTable
    
    Private tableCausali_Cont As Causali_ContDataTable
    
    Private tableCausali_Maga As Causali_MagaDataTable
    
    Private tableClienti As ClientiDataTable
    
    Private tableClienti_aa As Clienti_aaDataTable
    
    Private tableConfig As ConfigDataTable
    
    Private tableConVendita As ConVenditaDataTable
    
    Private tableCorr_Set As Corr_SetDataTable
    
    Private tableDay As DayDataTable
    
    Private tableDescrizioni As DescrizioniDataTable
    
    Private tableDestinazioni As DestinazioniDataTable
    
    Private tableDett_blocc As Dett_bloccDataTable
    
    Private tableDett_blocc1 As Dett_blocc1DataTable
    
    Private tableDistbase As DistbaseDataTable
    
    Private tableEffetti As EffettiDataTable
    
    Private tableFamiglie As FamiglieDataTable
    
    Private tableFatture As FattureDataTable
    
    Private tableFatture_Dett As Fatture_DettDataTable
    
    Private tableFoglio1 As Foglio1DataTable
    
    Private tableFornitori As FornitoriDataTable
    
    Private tableFornitori_aa As Fornitori_aaDataTable
    
    Private tableGiornalIva As GiornalIvaDataTable
    
    Private tableIva As IvaDataTable
    
    Private tableLinee As LineeDataTable
    
    Private tableLingue As LingueDataTable
    
    Private tableListini As ListiniDataTable
    
    Private tableListini_Dett As Listini_DettDataTable
    
    Private tableMagazzini As MagazziniDataTable
    
    Private tablemagazzino As magazzinoDataTable
    
    Private tablemagazzino_dett As magazzino_dettDataTable
    
    Private tableMagazzino_Dett_old As Magazzino_Dett_oldDataTable
    
    Private tableMagazzino_old As Magazzino_oldDataTable
    
    Private tableNazioni As NazioniDataTable
    
    Private tableOperai As OperaiDataTable
    
    Private tableOrdini_Cli As Ordini_CliDataTable
    
    Private tablePagamenti As PagamentiDataTable
    
    Private tablePagamenti_Auto As Pagamenti_AutoDataTable
    
    Private tablePiano_CEE As Piano_CEEDataTable
    
    Private tablepiano_conti As piano_contiDataTable
    
    Private tablePrima_Nota__Old As Prima_Nota__OldDataTable
    
    Private tablePrima_Nota As Prima_NotaDataTable
    
    Private tableProgr_Stp As Progr_StpDataTable
    
    Private tableRiferimenti_C As Riferimenti_CDataTable
    
    Private tableRiferimenti_F As Riferimenti_FDataTable
    
    Private tableSaldi As SaldiDataTable
    
    Private tableSettaggi As SettaggiDataTable
    
    Private tableSocieta As SocietaDataTable
    
    Private tableTipi_Documento As Tipi_DocumentoDataTable
    
    Private tableTipo_colli As Tipo_colliDataTable
    
    Private tableTipo_Lav As Tipo_LavDataTable
    
    Private tableTipo_pedane As Tipo_pedaneDataTable
    
    Private tableTipo_Stipendi As Tipo_StipendiDataTable
    
    Private tableTrasportatori As TrasportatoriDataTable
    
    Private tableUniMis As UniMisDataTable
    
    Private tableUtenti As UtentiDataTable
    
    Private tableValute As ValuteDataTable
    
    Private tablevuoto As vuotoDataTable
    
    Private _relation_3B216851_0D4F_49DD_B8A5_AFA19FC31466_ As Global.System.Data.DataRelation
    
    Private relationBlocchiDett_blocc As Global.System.Data.DataRelation
    
    Private _relation_1188CE16_639D_43CA_94ED_080795FFDD6B_ As Global.System.Data.DataRelation
    
    Private relationMagazzinoMagazzino_Dett As Global.System.Data.DataRelation
    
    Private _relation_A312A5A0_B4BA_48E2_B7A3_7C898C01E515_ As Global.System.Data.DataRelation
    
    Private _relation_D25484F7_6CC7_4991_843B_210957D52029_ As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Abbuoni() As AbbuoniDataTable
        Get
            Return Me.tableAbbuoni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Agenti() As AgentiDataTable
        Get
            Return Me.tableAgenti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Articoli() As ArticoliDataTable
        Get
            Return Me.tableArticoli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ARTICOLI_ANELLI_MAESTRO() As ARTICOLI_ANELLI_MAESTRODataTable
        Get
            Return Me.tableARTICOLI_ANELLI_MAESTRO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Auto() As AutoDataTable
        Get
            Return Me.tableAuto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Aziende() As AziendeDataTable
        Get
            Return Me.tableAziende
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Banche() As BancheDataTable
        Get
            Return Me.tableBanche
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Blocchi() As BlocchiDataTable
        Get
            Return Me.tableBlocchi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cap() As CapDataTable
        Get
            Return Me.tableCap
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Categorie() As CategorieDataTable
        Get
            Return Me.tableCategorie
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Causali_Cont() As Causali_ContDataTable
        Get
            Return Me.tableCausali_Cont
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Causali_Maga() As Causali_MagaDataTable
        Get
            Return Me.tableCausali_Maga
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Clienti() As ClientiDataTable
        Get
            Return Me.tableClienti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Clienti_aa() As Clienti_aaDataTable
        Get
            Return Me.tableClienti_aa
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config() As ConfigDataTable
        Get
            Return Me.tableConfig
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ConVendita() As ConVenditaDataTable
        Get
            Return Me.tableConVendita
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Corr_Set() As Corr_SetDataTable
        Get
            Return Me.tableCorr_Set
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Day() As DayDataTable
        Get
            Return Me.tableDay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Descrizioni() As DescrizioniDataTable
        Get
            Return Me.tableDescrizioni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Destinazioni() As DestinazioniDataTable
        Get
            Return Me.tableDestinazioni
        End Get
    End Property
    
End Class
