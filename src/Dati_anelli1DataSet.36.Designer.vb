Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Ordini_CliDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Ord_Tg_XLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrd_Tg_XL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Ord_qtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrd_qta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Ord_PrezzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrd_Prezzo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property s_ColLineageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_ColLineage
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property s_GenerationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_Generation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property s_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_GUID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property s_LineageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_Lineage
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As Ordini_CliRow
            Get
                Return CType(Me.Rows(index), Ordini_CliRow)
            End Get
        End Property

        Public Event Ordini_CliRowChanging As Ordini_CliRowChangeEventHandler

        Public Event Ordini_CliRowChanged As Ordini_CliRowChangeEventHandler

        Public Event Ordini_CliRowDeleting As Ordini_CliRowChangeEventHandler

        Public Event Ordini_CliRowDeleted As Ordini_CliRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddOrdini_CliRow(ByVal row As Ordini_CliRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddOrdini_CliRow(ByVal Ord_Codi As Integer, ByVal Ord_Data_Reg As Date, ByVal Ord_Num_Reg As Integer, ByVal Ord_Codi_Cli As Integer, ByVal Ord_arti As String, ByVal Ord_desc As String, ByVal Ord_Abb As String, ByVal Ord_Base As String, ByVal Ord_Tg_S As Integer, ByVal Ord_Tg_M As Integer, ByVal Ord_Tg_L As Integer, ByVal Ord_Tg_XL As Integer, ByVal Ord_qta As Single, ByVal Ord_Prezzo As Single, ByVal s_ColLineage() As Byte, ByVal s_Generation As Integer, ByVal s_GUID As System.Guid, ByVal s_Lineage() As Byte) As Ordini_CliRow
            Dim rowOrdini_CliRow As Ordini_CliRow = CType(Me.NewRow, Ordini_CliRow)
            Dim columnValuesArray() As Object = New Object() {Ord_Codi, Ord_Data_Reg, Ord_Num_Reg, Ord_Codi_Cli, Ord_arti, Ord_desc, Ord_Abb, Ord_Base, Ord_Tg_S, Ord_Tg_M, Ord_Tg_L, Ord_Tg_XL, Ord_qta, Ord_Prezzo, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowOrdini_CliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOrdini_CliRow)
            Return rowOrdini_CliRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByOrd_Codi(ByVal Ord_Codi As Integer) As Ordini_CliRow
            Return CType(Me.Rows.Find(New Object() {Ord_Codi}), Ordini_CliRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Ordini_CliDataTable = CType(MyBase.Clone, Ordini_CliDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Ordini_CliDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnOrd_Codi = MyBase.Columns("Ord_Codi")
            Me.columnOrd_Data_Reg = MyBase.Columns("Ord_Data_Reg")
            Me.columnOrd_Num_Reg = MyBase.Columns("Ord_Num_Reg")
            Me.columnOrd_Codi_Cli = MyBase.Columns("Ord_Codi_Cli")
            Me.columnOrd_arti = MyBase.Columns("Ord_arti")
            Me.columnOrd_desc = MyBase.Columns("Ord_desc")
            Me.columnOrd_Abb = MyBase.Columns("Ord_Abb")
            Me.columnOrd_Base = MyBase.Columns("Ord_Base")
            Me.columnOrd_Tg_S = MyBase.Columns("Ord_Tg_S")
            Me.columnOrd_Tg_M = MyBase.Columns("Ord_Tg_M")
            Me.columnOrd_Tg_L = MyBase.Columns("Ord_Tg_L")
            Me.columnOrd_Tg_XL = MyBase.Columns("Ord_Tg_XL")
            Me.columnOrd_qta = MyBase.Columns("Ord_qta")
            Me.columnOrd_Prezzo = MyBase.Columns("Ord_Prezzo")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnOrd_Codi = New Global.System.Data.DataColumn("Ord_Codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrd_Codi)
            Me.columnOrd_Data_Reg = New Global.System.Data.DataColumn("Ord_Data_Reg", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrd_Data_Reg)
            Me.columnOrd_Num_Reg = New Global.System.Data.DataColumn("Ord_Num_Reg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrd_Num_Reg)
            Me.columnOrd_Codi_Cli = New Global.System.Data.DataColumn("Ord_Codi_Cli", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrd_Codi_Cli)
            Me.columnOrd_arti = New Global.System.Data.DataColumn("Ord_arti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrd_arti)
            Me.columnOrd_desc = New Global.System.Data.DataColumn("Ord_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrd_desc)
            Me.columnOrd_Abb = New Global.System.Data.DataColumn("Ord_Abb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrd_Abb)
            Me.columnOrd_Base = New Global.System.Data.DataColumn("Ord_Base", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrd_Base)
            Me.columnOrd_Tg_S = New Global.System.Data.DataColumn("Ord_Tg_S", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrd_Tg_S)
            Me.columnOrd_Tg_M = New Global.System.Data.DataColumn("Ord_Tg_M", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrd_Tg_M)
            Me.columnOrd_Tg_L = New Global.System.Data.DataColumn("Ord_Tg_L", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrd_Tg_L)
            Me.columnOrd_Tg_XL = New Global.System.Data.DataColumn("Ord_Tg_XL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrd_Tg_XL)
            Me.columnOrd_qta = New Global.System.Data.DataColumn("Ord_qta", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrd_qta)
            Me.columnOrd_Prezzo = New Global.System.Data.DataColumn("Ord_Prezzo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrd_Prezzo)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOrd_Codi}, True))
            Me.columnOrd_Codi.AllowDBNull = False
            Me.columnOrd_Codi.Unique = True
            Me.columnOrd_arti.MaxLength = 20
            Me.columnOrd_desc.MaxLength = 100
            Me.columnOrd_Abb.MaxLength = 20
            Me.columnOrd_Base.MaxLength = 20
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewOrdini_CliRow() As Ordini_CliRow
            Return CType(Me.NewRow, Ordini_CliRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Ordini_CliRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Ordini_CliRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Ordini_CliRowChangedEvent) Is Nothing) Then
                RaiseEvent Ordini_CliRowChanged(Me, New Ordini_CliRowChangeEvent(CType(e.Row, Ordini_CliRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Ordini_CliRowChangingEvent) Is Nothing) Then
                RaiseEvent Ordini_CliRowChanging(Me, New Ordini_CliRowChangeEvent(CType(e.Row, Ordini_CliRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Ordini_CliRowDeletedEvent) Is Nothing) Then
                RaiseEvent Ordini_CliRowDeleted(Me, New Ordini_CliRowChangeEvent(CType(e.Row, Ordini_CliRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Ordini_CliRowDeletingEvent) Is Nothing) Then
                RaiseEvent Ordini_CliRowDeleting(Me, New Ordini_CliRowChangeEvent(CType(e.Row, Ordini_CliRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveOrdini_CliRow(ByVal row As Ordini_CliRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "Ordini_CliDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class PagamentiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnPaga_codi As Global.System.Data.DataColumn

        Private columnPaga_desc As Global.System.Data.DataColumn

        Private columnPaga_Tipo As Global.System.Data.DataColumn

        Private columnPaga_Rate As Global.System.Data.DataColumn

        Private columnPaga_Pers As Global.System.Data.DataColumn

        Private columnPaga_FM As Global.System.Data.DataColumn

        Private columnPaga_Mesi As Global.System.Data.DataColumn

        Private columnPaga_1sca As Global.System.Data.DataColumn

        Private columnPaga_Inte As Global.System.Data.DataColumn

        Private columnPaga_Cassa As Global.System.Data.DataColumn

        Private columns_ColLineage As Global.System.Data.DataColumn

        Private columns_Generation As Global.System.Data.DataColumn

        Private columns_GUID As Global.System.Data.DataColumn

        Private columns_Lineage As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Pagamenti"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Paga_codiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaga_codi
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Paga_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaga_desc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Paga_TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaga_Tipo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Paga_RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaga_Rate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Paga_PersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaga_Pers
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Paga_FMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaga_FM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Paga_MesiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaga_Mesi
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Paga_1scaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaga_1sca
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Paga_InteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaga_Inte
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Paga_CassaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaga_Cassa
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property s_ColLineageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_ColLineage
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property s_GenerationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_Generation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property s_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_GUID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property s_LineageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_Lineage
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As PagamentiRow
            Get
                Return CType(Me.Rows(index), PagamentiRow)
            End Get
        End Property

        Public Event PagamentiRowChanging As PagamentiRowChangeEventHandler

        Public Event PagamentiRowChanged As PagamentiRowChangeEventHandler

        Public Event PagamentiRowDeleting As PagamentiRowChangeEventHandler

        Public Event PagamentiRowDeleted As PagamentiRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddPagamentiRow(ByVal row As PagamentiRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddPagamentiRow(ByVal Paga_codi As Integer, ByVal Paga_desc As String, ByVal Paga_Tipo As Short, ByVal Paga_Rate As Short, ByVal Paga_Pers As Byte, ByVal Paga_FM As Byte, ByVal Paga_Mesi As Byte, ByVal Paga_1sca As Short, ByVal Paga_Inte As Short, ByVal Paga_Cassa As String, ByVal s_ColLineage() As Byte, ByVal s_Generation As Integer, ByVal s_GUID As System.Guid, ByVal s_Lineage() As Byte) As PagamentiRow
            Dim rowPagamentiRow As PagamentiRow = CType(Me.NewRow, PagamentiRow)
            Dim columnValuesArray() As Object = New Object() {Paga_codi, Paga_desc, Paga_Tipo, Paga_Rate, Paga_Pers, Paga_FM, Paga_Mesi, Paga_1sca, Paga_Inte, Paga_Cassa, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowPagamentiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPagamentiRow)
            Return rowPagamentiRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByPaga_codi(ByVal Paga_codi As Integer) As PagamentiRow
            Return CType(Me.Rows.Find(New Object() {Paga_codi}), PagamentiRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PagamentiDataTable = CType(MyBase.Clone, PagamentiDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PagamentiDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnPaga_codi = MyBase.Columns("Paga_codi")
            Me.columnPaga_desc = MyBase.Columns("Paga_desc")
            Me.columnPaga_Tipo = MyBase.Columns("Paga_Tipo")
            Me.columnPaga_Rate = MyBase.Columns("Paga_Rate")
            Me.columnPaga_Pers = MyBase.Columns("Paga_Pers")
            Me.columnPaga_FM = MyBase.Columns("Paga_FM")
            Me.columnPaga_Mesi = MyBase.Columns("Paga_Mesi")
            Me.columnPaga_1sca = MyBase.Columns("Paga_1sca")
            Me.columnPaga_Inte = MyBase.Columns("Paga_Inte")
            Me.columnPaga_Cassa = MyBase.Columns("Paga_Cassa")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub

    End Class

End Class
