Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tipi_DocumentoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event Tipi_DocumentoRowChanging As Tipi_DocumentoRowChangeEventHandler
        
        Public Event Tipi_DocumentoRowChanged As Tipi_DocumentoRowChangeEventHandler
        
        Public Event Tipi_DocumentoRowDeleting As Tipi_DocumentoRowChangeEventHandler
        
        Public Event Tipi_DocumentoRowDeleted As Tipi_DocumentoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tido_Fatt_SingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTido_Fatt_Sing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tido_ContoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTido_Conto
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tipi_DocumentoRow
            Get
                Return CType(Me.Rows(index),Tipi_DocumentoRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTipi_DocumentoRow(ByVal row As Tipi_DocumentoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTipi_DocumentoRow( _
                    ByVal TiDo_tido As String,  _
                    ByVal TiDo_desc As String,  _
                    ByVal TiDo_caus As String,  _
                    ByVal TiDo_codi_maga As String,  _
                    ByVal TiDo_codi_cont As String,  _
                    ByVal TiDo_Num As String,  _
                    ByVal TiDo_Fatt As Byte,  _
                    ByVal Tido_Fatt_gene As String,  _
                    ByVal Tido_Fatt_Sing As Byte,  _
                    ByVal Tido_Conto As String,  _
                    ByVal s_ColLineage() As Byte,  _
                    ByVal s_Generation As Integer,  _
                    ByVal s_GUID As Global.System.Guid,  _
                    ByVal s_Lineage() As Byte) As Tipi_DocumentoRow
            Dim rowTipi_DocumentoRow As Tipi_DocumentoRow = CType(Me.NewRow,Tipi_DocumentoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TiDo_tido, TiDo_desc, TiDo_caus, TiDo_codi_maga, TiDo_codi_cont, TiDo_Num, TiDo_Fatt, Tido_Fatt_gene, Tido_Fatt_Sing, Tido_Conto, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowTipi_DocumentoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTipi_DocumentoRow)
            Return rowTipi_DocumentoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTiDo_codi(ByVal TiDo_codi As Integer) As Tipi_DocumentoRow
            Return CType(Me.Rows.Find(New Object() {TiDo_codi}),Tipi_DocumentoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tipi_DocumentoDataTable = CType(MyBase.Clone,Tipi_DocumentoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tipi_DocumentoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTiDo_codi = MyBase.Columns("TiDo_codi")
            Me.columnTiDo_tido = MyBase.Columns("TiDo_tido")
            Me.columnTiDo_desc = MyBase.Columns("TiDo_desc")
            Me.columnTiDo_caus = MyBase.Columns("TiDo_caus")
            Me.columnTiDo_codi_maga = MyBase.Columns("TiDo_codi_maga")
            Me.columnTiDo_codi_cont = MyBase.Columns("TiDo_codi_cont")
            Me.columnTiDo_Num = MyBase.Columns("TiDo_Num")
            Me.columnTiDo_Fatt = MyBase.Columns("TiDo_Fatt")
            Me.columnTido_Fatt_gene = MyBase.Columns("Tido_Fatt_gene")
            Me.columnTido_Fatt_Sing = MyBase.Columns("Tido_Fatt_Sing")
            Me.columnTido_Conto = MyBase.Columns("Tido_Conto")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTiDo_codi = New Global.System.Data.DataColumn("TiDo_codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiDo_codi)
            Me.columnTiDo_tido = New Global.System.Data.DataColumn("TiDo_tido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiDo_tido)
            Me.columnTiDo_desc = New Global.System.Data.DataColumn("TiDo_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiDo_desc)
            Me.columnTiDo_caus = New Global.System.Data.DataColumn("TiDo_caus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiDo_caus)
            Me.columnTiDo_codi_maga = New Global.System.Data.DataColumn("TiDo_codi_maga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiDo_codi_maga)
            Me.columnTiDo_codi_cont = New Global.System.Data.DataColumn("TiDo_codi_cont", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiDo_codi_cont)
            Me.columnTiDo_Num = New Global.System.Data.DataColumn("TiDo_Num", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiDo_Num)
            Me.columnTiDo_Fatt = New Global.System.Data.DataColumn("TiDo_Fatt", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiDo_Fatt)
            Me.columnTido_Fatt_gene = New Global.System.Data.DataColumn("Tido_Fatt_gene", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTido_Fatt_gene)
            Me.columnTido_Fatt_Sing = New Global.System.Data.DataColumn("Tido_Fatt_Sing", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTido_Fatt_Sing)
            Me.columnTido_Conto = New Global.System.Data.DataColumn("Tido_Conto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTido_Conto)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTiDo_codi}, true))
            Me.columnTiDo_codi.AutoIncrement = true
            Me.columnTiDo_codi.AllowDBNull = false
            Me.columnTiDo_codi.Unique = true
            Me.columnTiDo_tido.MaxLength = 4
            Me.columnTiDo_desc.MaxLength = 50
            Me.columnTiDo_caus.MaxLength = 50
            Me.columnTiDo_codi_maga.MaxLength = 4
            Me.columnTiDo_codi_cont.MaxLength = 4
            Me.columnTiDo_Num.MaxLength = 1
            Me.columnTido_Fatt_gene.MaxLength = 4
            Me.columnTido_Conto.MaxLength = 9
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTipi_DocumentoRow() As Tipi_DocumentoRow
            Return CType(Me.NewRow,Tipi_DocumentoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tipi_DocumentoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tipi_DocumentoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Tipi_DocumentoRowChanged(Me, New Tipi_DocumentoRowChangeEvent(CType(e.Row,Tipi_DocumentoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Tipi_DocumentoRowChanging(Me, New Tipi_DocumentoRowChangeEvent(CType(e.Row,Tipi_DocumentoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Tipi_DocumentoRowDeleted(Me, New Tipi_DocumentoRowChangeEvent(CType(e.Row,Tipi_DocumentoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Tipi_DocumentoRowDeleting(Me, New Tipi_DocumentoRowChangeEvent(CType(e.Row,Tipi_DocumentoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTipi_DocumentoRow(ByVal row As Tipi_DocumentoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Dati_anelli1DataSet = New Dati_anelli1DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Tipi_DocumentoDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Tipo_colliDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnColli_codi As Global.System.Data.DataColumn
        
        Private columnColli_desc As Global.System.Data.DataColumn
        
        Private columnColli_lordo As Global.System.Data.DataColumn
        
        Private columnColli_netto As Global.System.Data.DataColumn
        
        Private columnColli_Codart As Global.System.Data.DataColumn
        
        Private columns_ColLineage As Global.System.Data.DataColumn
        
        Private columns_Generation As Global.System.Data.DataColumn
        
        Private columns_GUID As Global.System.Data.DataColumn
        
        Private columns_Lineage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tipo_colli"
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
        Public ReadOnly Property Colli_codiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColli_codi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Colli_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColli_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Colli_lordoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColli_lordo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Colli_nettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColli_netto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Colli_CodartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColli_Codart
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tipo_colliRow
            Get
                Return CType(Me.Rows(index),Tipo_colliRow)
            End Get
        End Property
        
        Public Event Tipo_colliRowChanging As Tipo_colliRowChangeEventHandler
        
        Public Event Tipo_colliRowChanged As Tipo_colliRowChangeEventHandler
        
        Public Event Tipo_colliRowDeleting As Tipo_colliRowChangeEventHandler
        
        Public Event Tipo_colliRowDeleted As Tipo_colliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTipo_colliRow(ByVal row As Tipo_colliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTipo_colliRow( _
                    ByVal Colli_desc As String,  _
                    ByVal Colli_lordo As Single,  _
                    ByVal Colli_netto As Single,  _
                    ByVal Colli_Codart As String,  _
                    ByVal s_ColLineage() As Byte,  _
                    ByVal s_Generation As Integer,  _
                    ByVal s_GUID As Global.System.Guid,  _
                    ByVal s_Lineage() As Byte) As Tipo_colliRow
            Dim rowTipo_colliRow As Tipo_colliRow = CType(Me.NewRow,Tipo_colliRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Colli_desc, Colli_lordo, Colli_netto, Colli_Codart, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowTipo_colliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTipo_colliRow)
            Return rowTipo_colliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByColli_codi(ByVal Colli_codi As Integer) As Tipo_colliRow
            Return CType(Me.Rows.Find(New Object() {Colli_codi}),Tipo_colliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tipo_colliDataTable = CType(MyBase.Clone,Tipo_colliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tipo_colliDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnColli_codi = MyBase.Columns("Colli_codi")
            Me.columnColli_desc = MyBase.Columns("Colli_desc")
            Me.columnColli_lordo = MyBase.Columns("Colli_lordo")
            Me.columnColli_netto = MyBase.Columns("Colli_netto")
            Me.columnColli_Codart = MyBase.Columns("Colli_Codart")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnColli_codi = New Global.System.Data.DataColumn("Colli_codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColli_codi)
            Me.columnColli_desc = New Global.System.Data.DataColumn("Colli_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColli_desc)
            Me.columnColli_lordo = New Global.System.Data.DataColumn("Colli_lordo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColli_lordo)
            Me.columnColli_netto = New Global.System.Data.DataColumn("Colli_netto", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColli_netto)
            Me.columnColli_Codart = New Global.System.Data.DataColumn("Colli_Codart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColli_Codart)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnColli_codi}, true))
            Me.columnColli_codi.AutoIncrement = true
            Me.columnColli_codi.AllowDBNull = false
            Me.columnColli_codi.Unique = true
            Me.columnColli_desc.MaxLength = 50
            Me.columnColli_Codart.MaxLength = 10
        End Sub
        
    End Class
    
End Class
