Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Fatture_DettDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFdes_codi As Global.System.Data.DataColumn
        
        Private columnFdes_codi_fatt As Global.System.Data.DataColumn
        
        Private columnFdes_posi As Global.System.Data.DataColumn
        
        Private columnFdes_arti As Global.System.Data.DataColumn
        
        Private columnFdes_desc As Global.System.Data.DataColumn
        
        Private columnFdes_um As Global.System.Data.DataColumn
        
        Private columnFdes_qta As Global.System.Data.DataColumn
        
        Private columnFdes_prezzo As Global.System.Data.DataColumn
        
        Private columnFdes_cod_iva As Global.System.Data.DataColumn
        
        Private columnFdes_sconto As Global.System.Data.DataColumn
        
        Private columnFdes_Conto As Global.System.Data.DataColumn
        
        Private columnFdes_ParUM As Global.System.Data.DataColumn
        
        Private columnFdes_Calcol As Global.System.Data.DataColumn
        
        Private columnFdes_peslord As Global.System.Data.DataColumn
        
        Private columnFdes_numped As Global.System.Data.DataColumn
        
        Private columnFdes_numcol As Global.System.Data.DataColumn
        
        Private columnFdes_colli_ped As Global.System.Data.DataColumn
        
        Private columnFdes_cod_colli As Global.System.Data.DataColumn
        
        Private columnFdes_cod_peda As Global.System.Data.DataColumn
        
        Private columnFdes_qualor As Global.System.Data.DataColumn
        
        Private columnFdes_marca As Global.System.Data.DataColumn
        
        Private columnFdes_lotto As Global.System.Data.DataColumn
        
        Private columnFdes_scar_mag As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Fatture_Dett"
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
        Public ReadOnly Property Fdes_codiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_codi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fdes_codi_fattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_codi_fatt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fdes_posiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_posi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fdes_artiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_arti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fdes_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fdes_umColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_um
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fdes_qtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_qta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fdes_prezzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_prezzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fdes_cod_ivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_cod_iva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fdes_scontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_sconto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fdes_ContoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_Conto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fdes_ParUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_ParUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fdes_CalcolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_Calcol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fdes_peslordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_peslord
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fdes_numpedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_numped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fdes_numcolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_numcol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fdes_colli_pedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_colli_ped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fdes_cod_colliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_cod_colli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fdes_cod_pedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_cod_peda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fdes_qualorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_qualor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fdes_marcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_marca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fdes_lottoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_lotto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fdes_scar_magColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFdes_scar_mag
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Fatture_DettRow
            Get
                Return CType(Me.Rows(index),Fatture_DettRow)
            End Get
        End Property
        
        Public Event Fatture_DettRowChanging As Fatture_DettRowChangeEventHandler
        
        Public Event Fatture_DettRowChanged As Fatture_DettRowChangeEventHandler
        
        Public Event Fatture_DettRowDeleting As Fatture_DettRowChangeEventHandler
        
        Public Event Fatture_DettRowDeleted As Fatture_DettRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFatture_DettRow(ByVal row As Fatture_DettRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFatture_DettRow(ByVal _parentFattureRowBy_1188CE16_639D_43CA_94ED_080795FFDD6B_ As FattureRow, ByVal Fdes_posi As Integer, ByVal Fdes_arti As String, ByVal Fdes_desc As String, ByVal Fdes_um As String, ByVal Fdes_qta As Single, ByVal Fdes_prezzo As Single, ByVal Fdes_cod_iva As String, ByVal Fdes_sconto As Single, ByVal Fdes_Conto As String, ByVal Fdes_ParUM As Single, ByVal Fdes_Calcol As String, ByVal Fdes_peslord As Single, ByVal Fdes_numped As Single, ByVal Fdes_numcol As Single, ByVal Fdes_colli_ped As Single, ByVal Fdes_cod_colli As Integer, ByVal Fdes_cod_peda As String, ByVal Fdes_qualor As Single, ByVal Fdes_marca As String, ByVal Fdes_lotto As String, ByVal Fdes_scar_mag As String) As Fatture_DettRow
            Dim rowFatture_DettRow As Fatture_DettRow = CType(Me.NewRow,Fatture_DettRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Fdes_posi, Fdes_arti, Fdes_desc, Fdes_um, Fdes_qta, Fdes_prezzo, Fdes_cod_iva, Fdes_sconto, Fdes_Conto, Fdes_ParUM, Fdes_Calcol, Fdes_peslord, Fdes_numped, Fdes_numcol, Fdes_colli_ped, Fdes_cod_colli, Fdes_cod_peda, Fdes_qualor, Fdes_marca, Fdes_lotto, Fdes_scar_mag}
            If (Not (_parentFattureRowBy_1188CE16_639D_43CA_94ED_080795FFDD6B_) Is Nothing) Then
                columnValuesArray(1) = _parentFattureRowBy_1188CE16_639D_43CA_94ED_080795FFDD6B_(0)
            End If
            rowFatture_DettRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFatture_DettRow)
            Return rowFatture_DettRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByFdes_codi(ByVal Fdes_codi As Integer) As Fatture_DettRow
            Return CType(Me.Rows.Find(New Object() {Fdes_codi}),Fatture_DettRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Fatture_DettDataTable = CType(MyBase.Clone,Fatture_DettDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Fatture_DettDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFdes_codi = MyBase.Columns("Fdes_codi")
            Me.columnFdes_codi_fatt = MyBase.Columns("Fdes_codi_fatt")
            Me.columnFdes_posi = MyBase.Columns("Fdes_posi")
            Me.columnFdes_arti = MyBase.Columns("Fdes_arti")
            Me.columnFdes_desc = MyBase.Columns("Fdes_desc")
            Me.columnFdes_um = MyBase.Columns("Fdes_um")
            Me.columnFdes_qta = MyBase.Columns("Fdes_qta")
            Me.columnFdes_prezzo = MyBase.Columns("Fdes_prezzo")
            Me.columnFdes_cod_iva = MyBase.Columns("Fdes_cod_iva")
            Me.columnFdes_sconto = MyBase.Columns("Fdes_sconto")
            Me.columnFdes_Conto = MyBase.Columns("Fdes_Conto")
            Me.columnFdes_ParUM = MyBase.Columns("Fdes_ParUM")
            Me.columnFdes_Calcol = MyBase.Columns("Fdes_Calcol")
            Me.columnFdes_peslord = MyBase.Columns("Fdes_peslord")
            Me.columnFdes_numped = MyBase.Columns("Fdes_numped")
            Me.columnFdes_numcol = MyBase.Columns("Fdes_numcol")
            Me.columnFdes_colli_ped = MyBase.Columns("Fdes_colli_ped")
            Me.columnFdes_cod_colli = MyBase.Columns("Fdes_cod_colli")
            Me.columnFdes_cod_peda = MyBase.Columns("Fdes_cod_peda")
            Me.columnFdes_qualor = MyBase.Columns("Fdes_qualor")
            Me.columnFdes_marca = MyBase.Columns("Fdes_marca")
            Me.columnFdes_lotto = MyBase.Columns("Fdes_lotto")
            Me.columnFdes_scar_mag = MyBase.Columns("Fdes_scar_mag")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFdes_codi = New Global.System.Data.DataColumn("Fdes_codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_codi)
            Me.columnFdes_codi_fatt = New Global.System.Data.DataColumn("Fdes_codi_fatt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_codi_fatt)
            Me.columnFdes_posi = New Global.System.Data.DataColumn("Fdes_posi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_posi)
            Me.columnFdes_arti = New Global.System.Data.DataColumn("Fdes_arti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_arti)
            Me.columnFdes_desc = New Global.System.Data.DataColumn("Fdes_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_desc)
            Me.columnFdes_um = New Global.System.Data.DataColumn("Fdes_um", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_um)
            Me.columnFdes_qta = New Global.System.Data.DataColumn("Fdes_qta", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_qta)
            Me.columnFdes_prezzo = New Global.System.Data.DataColumn("Fdes_prezzo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_prezzo)
            Me.columnFdes_cod_iva = New Global.System.Data.DataColumn("Fdes_cod_iva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_cod_iva)
            Me.columnFdes_sconto = New Global.System.Data.DataColumn("Fdes_sconto", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_sconto)
            Me.columnFdes_Conto = New Global.System.Data.DataColumn("Fdes_Conto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_Conto)
            Me.columnFdes_ParUM = New Global.System.Data.DataColumn("Fdes_ParUM", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_ParUM)
            Me.columnFdes_Calcol = New Global.System.Data.DataColumn("Fdes_Calcol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_Calcol)
            Me.columnFdes_peslord = New Global.System.Data.DataColumn("Fdes_peslord", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_peslord)
            Me.columnFdes_numped = New Global.System.Data.DataColumn("Fdes_numped", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_numped)
            Me.columnFdes_numcol = New Global.System.Data.DataColumn("Fdes_numcol", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_numcol)
            Me.columnFdes_colli_ped = New Global.System.Data.DataColumn("Fdes_colli_ped", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_colli_ped)
            Me.columnFdes_cod_colli = New Global.System.Data.DataColumn("Fdes_cod_colli", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_cod_colli)
            Me.columnFdes_cod_peda = New Global.System.Data.DataColumn("Fdes_cod_peda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_cod_peda)
            Me.columnFdes_qualor = New Global.System.Data.DataColumn("Fdes_qualor", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_qualor)
            Me.columnFdes_marca = New Global.System.Data.DataColumn("Fdes_marca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_marca)
            Me.columnFdes_lotto = New Global.System.Data.DataColumn("Fdes_lotto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_lotto)
            Me.columnFdes_scar_mag = New Global.System.Data.DataColumn("Fdes_scar_mag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFdes_scar_mag)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFdes_codi}, true))
            Me.columnFdes_codi.AutoIncrement = true
            Me.columnFdes_codi.AllowDBNull = false
            Me.columnFdes_codi.Unique = true
            Me.columnFdes_arti.MaxLength = 20
            Me.columnFdes_desc.MaxLength = 100
            Me.columnFdes_um.MaxLength = 5
            Me.columnFdes_cod_iva.MaxLength = 50
            Me.columnFdes_Conto.MaxLength = 9
            Me.columnFdes_Calcol.MaxLength = 1
            Me.columnFdes_cod_peda.MaxLength = 50
            Me.columnFdes_marca.MaxLength = 2
            Me.columnFdes_lotto.MaxLength = 10
            Me.columnFdes_scar_mag.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFatture_DettRow() As Fatture_DettRow
            Return CType(Me.NewRow,Fatture_DettRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Fatture_DettRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Fatture_DettRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Fatture_DettRowChangedEvent) Is Nothing) Then
                RaiseEvent Fatture_DettRowChanged(Me, New Fatture_DettRowChangeEvent(CType(e.Row,Fatture_DettRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Fatture_DettRowChangingEvent) Is Nothing) Then
                RaiseEvent Fatture_DettRowChanging(Me, New Fatture_DettRowChangeEvent(CType(e.Row,Fatture_DettRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Fatture_DettRowDeletedEvent) Is Nothing) Then
                RaiseEvent Fatture_DettRowDeleted(Me, New Fatture_DettRowChangeEvent(CType(e.Row,Fatture_DettRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Fatture_DettRowDeletingEvent) Is Nothing) Then
                RaiseEvent Fatture_DettRowDeleting(Me, New Fatture_DettRowChangeEvent(CType(e.Row,Fatture_DettRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFatture_DettRow(ByVal row As Fatture_DettRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Dati_anelli1DataSet = New Dati_anelli1DataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Fatture_DettDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Foglio1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnGRUPPO As Global.System.Data.DataColumn
        
        Private columnCODICE As Global.System.Data.DataColumn
        
        Private columnDESCRIZIONE As Global.System.Data.DataColumn
        
        Private columnPZX_CT As Global.System.Data.DataColumn
        
        Private columnPNETTO As Global.System.Data.DataColumn
        
        Private columnIVA As Global.System.Data.DataColumn
        
        Private columnPIVATO As Global.System.Data.DataColumn
        
        Private columnCampo9 As Global.System.Data.DataColumn
        
        Private columnORDINE As Global.System.Data.DataColumn
        
        Private columns_ColLineage As Global.System.Data.DataColumn
        
        Private columns_Generation As Global.System.Data.DataColumn
        
        Private columns_GUID As Global.System.Data.DataColumn
        
        Private columns_Lineage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Foglio1"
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
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GRUPPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRUPPO
            End Get
        End Property
        
        Public Event Foglio1RowChanging As Foglio1RowChangeEventHandler
        
        Public Event Foglio1RowChanged As Foglio1RowChangeEventHandler
        
        Public Event Foglio1RowDeleting As Foglio1RowChangeEventHandler
        
        Public Event Foglio1RowDeleted As Foglio1RowChangeEventHandler
        
    End Class
    
End Class
