Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Dati_anelli1DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Dati_anelli1DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAbbuoni = New AbbuoniDataTable()
        MyBase.Tables.Add(Me.tableAbbuoni)
        Me.tableAgenti = New AgentiDataTable()
        MyBase.Tables.Add(Me.tableAgenti)
        Me.tableArticoli = New ArticoliDataTable()
        MyBase.Tables.Add(Me.tableArticoli)
        Me.tableARTICOLI_ANELLI_MAESTRO = New ARTICOLI_ANELLI_MAESTRODataTable()
        MyBase.Tables.Add(Me.tableARTICOLI_ANELLI_MAESTRO)
        Me.tableAuto = New AutoDataTable()
        MyBase.Tables.Add(Me.tableAuto)
        Me.tableAziende = New AziendeDataTable()
        MyBase.Tables.Add(Me.tableAziende)
        Me.tableBanche = New BancheDataTable()
        MyBase.Tables.Add(Me.tableBanche)
        Me.tableBlocchi = New BlocchiDataTable()
        MyBase.Tables.Add(Me.tableBlocchi)
        Me.tableCap = New CapDataTable()
        MyBase.Tables.Add(Me.tableCap)
        Me.tableCategorie = New CategorieDataTable()
        MyBase.Tables.Add(Me.tableCategorie)
        Me.tableCausali_Cont = New Causali_ContDataTable()
        MyBase.Tables.Add(Me.tableCausali_Cont)
        Me.tableCausali_Maga = New Causali_MagaDataTable()
        MyBase.Tables.Add(Me.tableCausali_Maga)
        Me.tableClienti = New ClientiDataTable()
        MyBase.Tables.Add(Me.tableClienti)
        Me.tableClienti_aa = New Clienti_aaDataTable()
        MyBase.Tables.Add(Me.tableClienti_aa)
        Me.tableConfig = New ConfigDataTable()
        MyBase.Tables.Add(Me.tableConfig)
        Me.tableConVendita = New ConVenditaDataTable()
        MyBase.Tables.Add(Me.tableConVendita)
        Me.tableCorr_Set = New Corr_SetDataTable()
        MyBase.Tables.Add(Me.tableCorr_Set)
        Me.tableDay = New DayDataTable()
        MyBase.Tables.Add(Me.tableDay)
        Me.tableDescrizioni = New DescrizioniDataTable()
        MyBase.Tables.Add(Me.tableDescrizioni)
        Me.tableDestinazioni = New DestinazioniDataTable()
        MyBase.Tables.Add(Me.tableDestinazioni)
        Me.tableDett_blocc = New Dett_bloccDataTable()
        MyBase.Tables.Add(Me.tableDett_blocc)
        Me.tableDett_blocc1 = New Dett_blocc1DataTable()
        MyBase.Tables.Add(Me.tableDett_blocc1)
        Me.tableDistbase = New DistbaseDataTable()
        MyBase.Tables.Add(Me.tableDistbase)
        Me.tableEffetti = New EffettiDataTable()
        MyBase.Tables.Add(Me.tableEffetti)
        Me.tableFamiglie = New FamiglieDataTable()
        MyBase.Tables.Add(Me.tableFamiglie)
        Me.tableFatture = New FattureDataTable()
        MyBase.Tables.Add(Me.tableFatture)
        Me.tableFatture_Dett = New Fatture_DettDataTable()
        MyBase.Tables.Add(Me.tableFatture_Dett)
        Me.tableFoglio1 = New Foglio1DataTable()
        MyBase.Tables.Add(Me.tableFoglio1)
        Me.tableFornitori = New FornitoriDataTable()
        MyBase.Tables.Add(Me.tableFornitori)
        Me.tableFornitori_aa = New Fornitori_aaDataTable()
        MyBase.Tables.Add(Me.tableFornitori_aa)
        Me.tableGiornalIva = New GiornalIvaDataTable()
        MyBase.Tables.Add(Me.tableGiornalIva)
        Me.tableIva = New IvaDataTable()
        MyBase.Tables.Add(Me.tableIva)
        Me.tableLinee = New LineeDataTable()
        MyBase.Tables.Add(Me.tableLinee)
        Me.tableLingue = New LingueDataTable()
        MyBase.Tables.Add(Me.tableLingue)
        Me.tableListini = New ListiniDataTable()
        MyBase.Tables.Add(Me.tableListini)
        Me.tableListini_Dett = New Listini_DettDataTable()
        MyBase.Tables.Add(Me.tableListini_Dett)
        Me.tableMagazzini = New MagazziniDataTable()
        MyBase.Tables.Add(Me.tableMagazzini)
        Me.tablemagazzino = New magazzinoDataTable()
        MyBase.Tables.Add(Me.tablemagazzino)
        Me.tablemagazzino_dett = New magazzino_dettDataTable()
        MyBase.Tables.Add(Me.tablemagazzino_dett)
        Me.tableMagazzino_Dett_old = New Magazzino_Dett_oldDataTable()
        MyBase.Tables.Add(Me.tableMagazzino_Dett_old)
        Me.tableMagazzino_old = New Magazzino_oldDataTable()
        MyBase.Tables.Add(Me.tableMagazzino_old)
        Me.tableNazioni = New NazioniDataTable()
        MyBase.Tables.Add(Me.tableNazioni)
        Me.tableOperai = New OperaiDataTable()
        MyBase.Tables.Add(Me.tableOperai)
        Me.tableOrdini_Cli = New Ordini_CliDataTable()
        MyBase.Tables.Add(Me.tableOrdini_Cli)
        Me.tablePagamenti = New PagamentiDataTable()
        MyBase.Tables.Add(Me.tablePagamenti)
        Me.tablePagamenti_Auto = New Pagamenti_AutoDataTable()
        MyBase.Tables.Add(Me.tablePagamenti_Auto)
        Me.tablePiano_CEE = New Piano_CEEDataTable()
        MyBase.Tables.Add(Me.tablePiano_CEE)
        Me.tablepiano_conti = New piano_contiDataTable()
        MyBase.Tables.Add(Me.tablepiano_conti)
        Me.tablePrima_Nota__Old = New Prima_Nota__OldDataTable()
        MyBase.Tables.Add(Me.tablePrima_Nota__Old)
        Me.tablePrima_Nota = New Prima_NotaDataTable()
        MyBase.Tables.Add(Me.tablePrima_Nota)
        Me.tableProgr_Stp = New Progr_StpDataTable()
        MyBase.Tables.Add(Me.tableProgr_Stp)
        Me.tableRiferimenti_C = New Riferimenti_CDataTable()
        MyBase.Tables.Add(Me.tableRiferimenti_C)
        Me.tableRiferimenti_F = New Riferimenti_FDataTable()
        MyBase.Tables.Add(Me.tableRiferimenti_F)
        Me.tableSaldi = New SaldiDataTable()
        MyBase.Tables.Add(Me.tableSaldi)
        Me.tableSettaggi = New SettaggiDataTable()
        MyBase.Tables.Add(Me.tableSettaggi)
        Me.tableSocieta = New SocietaDataTable()
        MyBase.Tables.Add(Me.tableSocieta)
        Me.tableTipi_Documento = New Tipi_DocumentoDataTable()
        MyBase.Tables.Add(Me.tableTipi_Documento)
        Me.tableTipo_colli = New Tipo_colliDataTable()
        MyBase.Tables.Add(Me.tableTipo_colli)
        Me.tableTipo_Lav = New Tipo_LavDataTable()
        MyBase.Tables.Add(Me.tableTipo_Lav)
        Me.tableTipo_pedane = New Tipo_pedaneDataTable()
        MyBase.Tables.Add(Me.tableTipo_pedane)
        Me.tableTipo_Stipendi = New Tipo_StipendiDataTable()
        MyBase.Tables.Add(Me.tableTipo_Stipendi)
        Me.tableTrasportatori = New TrasportatoriDataTable()
        MyBase.Tables.Add(Me.tableTrasportatori)
        Me.tableUniMis = New UniMisDataTable()
        MyBase.Tables.Add(Me.tableUniMis)
        Me.tableUtenti = New UtentiDataTable()
        MyBase.Tables.Add(Me.tableUtenti)
        Me.tableValute = New ValuteDataTable()
        MyBase.Tables.Add(Me.tableValute)
        Me.tablevuoto = New vuotoDataTable()
        MyBase.Tables.Add(Me.tablevuoto)
        Me._relation_3B216851_0D4F_49DD_B8A5_AFA19FC31466_ = New Global.System.Data.DataRelation("{3B216851-0D4F-49DD-B8A5-AFA19FC31466}", New Global.System.Data.DataColumn() {Me.tableClienti_aa.A_codiColumn}, New Global.System.Data.DataColumn() {Me.tableDestinazioni.Dest_codi_clieColumn}, false)
        Me.Relations.Add(Me._relation_3B216851_0D4F_49DD_B8A5_AFA19FC31466_)
        Me.relationBlocchiDett_blocc = New Global.System.Data.DataRelation("BlocchiDett_blocc", New Global.System.Data.DataColumn() {Me.tableBlocchi.Bl_CodiColumn}, New Global.System.Data.DataColumn() {Me.tableDett_blocc.Db_CodblocColumn}, false)
        Me.Relations.Add(Me.relationBlocchiDett_blocc)
        Me._relation_1188CE16_639D_43CA_94ED_080795FFDD6B_ = New Global.System.Data.DataRelation("{1188CE16-639D-43CA-94ED-080795FFDD6B}", New Global.System.Data.DataColumn() {Me.tableFatture.Fatt_codiColumn}, New Global.System.Data.DataColumn() {Me.tableFatture_Dett.Fdes_codi_fattColumn}, false)
        Me.Relations.Add(Me._relation_1188CE16_639D_43CA_94ED_080795FFDD6B_)
        Me.relationMagazzinoMagazzino_Dett = New Global.System.Data.DataRelation("MagazzinoMagazzino_Dett", New Global.System.Data.DataColumn() {Me.tablemagazzino.Mov_CodiColumn}, New Global.System.Data.DataColumn() {Me.tablemagazzino_dett.DMag_codi_magaColumn}, false)
        Me.Relations.Add(Me.relationMagazzinoMagazzino_Dett)
        Me._relation_A312A5A0_B4BA_48E2_B7A3_7C898C01E515_ = New Global.System.Data.DataRelation("{A312A5A0-B4BA-48E2-B7A3-7C898C01E515}", New Global.System.Data.DataColumn() {Me.tableMagazzino_old.Mov_CodiColumn}, New Global.System.Data.DataColumn() {Me.tableMagazzino_Dett_old.DMag_codi_magaColumn}, false)
        Me.Relations.Add(Me._relation_A312A5A0_B4BA_48E2_B7A3_7C898C01E515_)
        Me._relation_D25484F7_6CC7_4991_843B_210957D52029_ = New Global.System.Data.DataRelation("{D25484F7-6CC7-4991-843B-210957D52029}", New Global.System.Data.DataColumn() {Me.tableClienti_aa.A_codiColumn}, New Global.System.Data.DataColumn() {Me.tableRiferimenti_C.Rife_codi_clieColumn}, false)
        Me.Relations.Add(Me._relation_D25484F7_6CC7_4991_843B_210957D52029_)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAbbuoni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAgenti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArticoli() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeARTICOLI_ANELLI_MAESTRO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_Auto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAziende() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBanche() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBlocchi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCap() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCategorie() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCausali_Cont() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCausali_Maga() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeClienti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeClienti_aa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeConfig() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeConVendita() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCorr_Set() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDay() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDescrizioni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDestinazioni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDett_blocc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDett_blocc1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDistbase() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEffetti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFamiglie() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFatture() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFatture_Dett() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFoglio1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFornitori() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFornitori_aa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGiornalIva() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIva() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLinee() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLingue() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeListini() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeListini_Dett() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMagazzini() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemagazzino() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemagazzino_dett() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMagazzino_Dett_old() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMagazzino_old() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNazioni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOperai() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrdini_Cli() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePagamenti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePagamenti_Auto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePiano_CEE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepiano_conti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePrima_Nota__Old() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePrima_Nota() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProgr_Stp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRiferimenti_C() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRiferimenti_F() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSaldi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSettaggi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSocieta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTipi_Documento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTipo_colli() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTipo_Lav() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTipo_pedane() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTipo_Stipendi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTrasportatori() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUniMis() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUtenti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeValute() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializevuoto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As Dati_anelli1DataSet = New Dati_anelli1DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub AbbuoniRowChangeEventHandler(ByVal sender As Object, ByVal e As AbbuoniRowChangeEvent)
    
    Public Delegate Sub AgentiRowChangeEventHandler(ByVal sender As Object, ByVal e As AgentiRowChangeEvent)
    
    Public Delegate Sub ArticoliRowChangeEventHandler(ByVal sender As Object, ByVal e As ArticoliRowChangeEvent)
    
    Public Delegate Sub ARTICOLI_ANELLI_MAESTRORowChangeEventHandler(ByVal sender As Object, ByVal e As ARTICOLI_ANELLI_MAESTRORowChangeEvent)
    
    Public Delegate Sub AutoRowChangeEventHandler(ByVal sender As Object, ByVal e As AutoRowChangeEvent)
    
    Public Delegate Sub AziendeRowChangeEventHandler(ByVal sender As Object, ByVal e As AziendeRowChangeEvent)
    
    Public Delegate Sub BancheRowChangeEventHandler(ByVal sender As Object, ByVal e As BancheRowChangeEvent)
    
    Public Delegate Sub BlocchiRowChangeEventHandler(ByVal sender As Object, ByVal e As BlocchiRowChangeEvent)
    
    Public Delegate Sub CapRowChangeEventHandler(ByVal sender As Object, ByVal e As CapRowChangeEvent)
    
    Public Delegate Sub CategorieRowChangeEventHandler(ByVal sender As Object, ByVal e As CategorieRowChangeEvent)
    
    Public Delegate Sub Causali_ContRowChangeEventHandler(ByVal sender As Object, ByVal e As Causali_ContRowChangeEvent)
    
    Public Delegate Sub Causali_MagaRowChangeEventHandler(ByVal sender As Object, ByVal e As Causali_MagaRowChangeEvent)
    
    Public Delegate Sub ClientiRowChangeEventHandler(ByVal sender As Object, ByVal e As ClientiRowChangeEvent)
    
    Public Delegate Sub Clienti_aaRowChangeEventHandler(ByVal sender As Object, ByVal e As Clienti_aaRowChangeEvent)
    
    Public Delegate Sub ConfigRowChangeEventHandler(ByVal sender As Object, ByVal e As ConfigRowChangeEvent)
    
    Public Delegate Sub ConVenditaRowChangeEventHandler(ByVal sender As Object, ByVal e As ConVenditaRowChangeEvent)
    
    Public Delegate Sub Corr_SetRowChangeEventHandler(ByVal sender As Object, ByVal e As Corr_SetRowChangeEvent)
    
    Public Delegate Sub DayRowChangeEventHandler(ByVal sender As Object, ByVal e As DayRowChangeEvent)
    
    Public Delegate Sub DescrizioniRowChangeEventHandler(ByVal sender As Object, ByVal e As DescrizioniRowChangeEvent)
    
    Public Delegate Sub DestinazioniRowChangeEventHandler(ByVal sender As Object, ByVal e As DestinazioniRowChangeEvent)
    
    Public Delegate Sub Dett_bloccRowChangeEventHandler(ByVal sender As Object, ByVal e As Dett_bloccRowChangeEvent)
    
    Public Delegate Sub Dett_blocc1RowChangeEventHandler(ByVal sender As Object, ByVal e As Dett_blocc1RowChangeEvent)
    
    Public Delegate Sub DistbaseRowChangeEventHandler(ByVal sender As Object, ByVal e As DistbaseRowChangeEvent)
    
    Public Delegate Sub EffettiRowChangeEventHandler(ByVal sender As Object, ByVal e As EffettiRowChangeEvent)
    
    Public Delegate Sub FamiglieRowChangeEventHandler(ByVal sender As Object, ByVal e As FamiglieRowChangeEvent)
    
    Public Delegate Sub FattureRowChangeEventHandler(ByVal sender As Object, ByVal e As FattureRowChangeEvent)
    
    Public Delegate Sub Fatture_DettRowChangeEventHandler(ByVal sender As Object, ByVal e As Fatture_DettRowChangeEvent)
    
    Public Delegate Sub Foglio1RowChangeEventHandler(ByVal sender As Object, ByVal e As Foglio1RowChangeEvent)
    
    Public Delegate Sub FornitoriRowChangeEventHandler(ByVal sender As Object, ByVal e As FornitoriRowChangeEvent)
    
    Public Delegate Sub Fornitori_aaRowChangeEventHandler(ByVal sender As Object, ByVal e As Fornitori_aaRowChangeEvent)
    
    Public Delegate Sub GiornalIvaRowChangeEventHandler(ByVal sender As Object, ByVal e As GiornalIvaRowChangeEvent)
    
    Public Delegate Sub IvaRowChangeEventHandler(ByVal sender As Object, ByVal e As IvaRowChangeEvent)
    
    Public Delegate Sub LineeRowChangeEventHandler(ByVal sender As Object, ByVal e As LineeRowChangeEvent)
    
    Public Delegate Sub LingueRowChangeEventHandler(ByVal sender As Object, ByVal e As LingueRowChangeEvent)
    
    Public Delegate Sub ListiniRowChangeEventHandler(ByVal sender As Object, ByVal e As ListiniRowChangeEvent)
    
    Public Delegate Sub Listini_DettRowChangeEventHandler(ByVal sender As Object, ByVal e As Listini_DettRowChangeEvent)
    
    Public Delegate Sub MagazziniRowChangeEventHandler(ByVal sender As Object, ByVal e As MagazziniRowChangeEvent)
    
    Public Delegate Sub magazzinoRowChangeEventHandler(ByVal sender As Object, ByVal e As magazzinoRowChangeEvent)
    
    Public Delegate Sub magazzino_dettRowChangeEventHandler(ByVal sender As Object, ByVal e As magazzino_dettRowChangeEvent)
    
    Public Delegate Sub Magazzino_Dett_oldRowChangeEventHandler(ByVal sender As Object, ByVal e As Magazzino_Dett_oldRowChangeEvent)
    
    Public Delegate Sub Magazzino_oldRowChangeEventHandler(ByVal sender As Object, ByVal e As Magazzino_oldRowChangeEvent)
    
    Public Delegate Sub NazioniRowChangeEventHandler(ByVal sender As Object, ByVal e As NazioniRowChangeEvent)
    
    Public Delegate Sub OperaiRowChangeEventHandler(ByVal sender As Object, ByVal e As OperaiRowChangeEvent)
    
    Public Delegate Sub Ordini_CliRowChangeEventHandler(ByVal sender As Object, ByVal e As Ordini_CliRowChangeEvent)
    
    Public Delegate Sub PagamentiRowChangeEventHandler(ByVal sender As Object, ByVal e As PagamentiRowChangeEvent)
    
    Public Delegate Sub Pagamenti_AutoRowChangeEventHandler(ByVal sender As Object, ByVal e As Pagamenti_AutoRowChangeEvent)
    
    Public Delegate Sub Piano_CEERowChangeEventHandler(ByVal sender As Object, ByVal e As Piano_CEERowChangeEvent)
    
    Public Delegate Sub piano_contiRowChangeEventHandler(ByVal sender As Object, ByVal e As piano_contiRowChangeEvent)
    
    Public Delegate Sub Prima_Nota__OldRowChangeEventHandler(ByVal sender As Object, ByVal e As Prima_Nota__OldRowChangeEvent)
    
    Public Delegate Sub Prima_NotaRowChangeEventHandler(ByVal sender As Object, ByVal e As Prima_NotaRowChangeEvent)
    
    Public Delegate Sub Progr_StpRowChangeEventHandler(ByVal sender As Object, ByVal e As Progr_StpRowChangeEvent)
    
    Public Delegate Sub Riferimenti_CRowChangeEventHandler(ByVal sender As Object, ByVal e As Riferimenti_CRowChangeEvent)
    
    Public Delegate Sub Riferimenti_FRowChangeEventHandler(ByVal sender As Object, ByVal e As Riferimenti_FRowChangeEvent)
    
    Public Delegate Sub SaldiRowChangeEventHandler(ByVal sender As Object, ByVal e As SaldiRowChangeEvent)
    
    Public Delegate Sub SettaggiRowChangeEventHandler(ByVal sender As Object, ByVal e As SettaggiRowChangeEvent)
    
    Public Delegate Sub SocietaRowChangeEventHandler(ByVal sender As Object, ByVal e As SocietaRowChangeEvent)
    
    Public Delegate Sub Tipi_DocumentoRowChangeEventHandler(ByVal sender As Object, ByVal e As Tipi_DocumentoRowChangeEvent)
    
    Public Delegate Sub Tipo_colliRowChangeEventHandler(ByVal sender As Object, ByVal e As Tipo_colliRowChangeEvent)
    
    Public Delegate Sub Tipo_LavRowChangeEventHandler(ByVal sender As Object, ByVal e As Tipo_LavRowChangeEvent)
    
    Public Delegate Sub Tipo_pedaneRowChangeEventHandler(ByVal sender As Object, ByVal e As Tipo_pedaneRowChangeEvent)
    
    Public Delegate Sub Tipo_StipendiRowChangeEventHandler(ByVal sender As Object, ByVal e As Tipo_StipendiRowChangeEvent)
    
    Public Delegate Sub TrasportatoriRowChangeEventHandler(ByVal sender As Object, ByVal e As TrasportatoriRowChangeEvent)
    
    Public Delegate Sub UniMisRowChangeEventHandler(ByVal sender As Object, ByVal e As UniMisRowChangeEvent)
    
    Public Delegate Sub UtentiRowChangeEventHandler(ByVal sender As Object, ByVal e As UtentiRowChangeEvent)
    
    Public Delegate Sub ValuteRowChangeEventHandler(ByVal sender As Object, ByVal e As ValuteRowChangeEvent)
    
    Public Delegate Sub vuotoRowChangeEventHandler(ByVal sender As Object, ByVal e As vuotoRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AbbuoniDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAbb_Att_Cli As Global.System.Data.DataColumn
        
        Private columnAbb_Att_For As Global.System.Data.DataColumn
        
        Private columnAbb_Pass_Cli As Global.System.Data.DataColumn
        
        Private columnAbb_Pass_For As Global.System.Data.DataColumn
        
        Private columnAbb_Spese As Global.System.Data.DataColumn
        
        Private columnAbb_Max As Global.System.Data.DataColumn
        
        Private columns_ColLineage As Global.System.Data.DataColumn
        
        Private columns_Generation As Global.System.Data.DataColumn
        
        Private columns_GUID As Global.System.Data.DataColumn
        
        Private columns_Lineage As Global.System.Data.DataColumn
        
        Public Event AbbuoniRowChanging As AbbuoniRowChangeEventHandler
        
        Public Event AbbuoniRowChanged As AbbuoniRowChangeEventHandler
        
        Public Event AbbuoniRowDeleting As AbbuoniRowChangeEventHandler
        
        Public Event AbbuoniRowDeleted As AbbuoniRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Abbuoni"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Abb_Att_CliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbb_Att_Cli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Abb_Att_ForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbb_Att_For
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Abb_Pass_CliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbb_Pass_Cli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Abb_Pass_ForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbb_Pass_For
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Abb_SpeseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbb_Spese
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Abb_MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbb_Max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property s_ColLineageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_ColLineage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property s_GenerationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_Generation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property s_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property s_LineageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_Lineage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AbbuoniRow
            Get
                Return CType(Me.Rows(index),AbbuoniRow)
            End Get
        End Property
        
    End Class
    
End Class
