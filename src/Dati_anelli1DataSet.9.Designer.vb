Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AziendeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event AziendeRowDeleted As AziendeRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAziendeRow(ByVal row As AziendeRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAziendeRow(ByVal Azi_Abbr As String, ByVal Azi_desc As String, ByVal Azi_File As String, ByVal s_ColLineage As Byte(), ByVal s_Generation As Integer, ByVal s_GUID As System.Guid, ByVal s_Lineage As Byte()) As AziendeRow
            Dim rowAziendeRow As AziendeRow = CType(Me.NewRow,AziendeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Azi_Abbr, Azi_desc, Azi_File, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowAziendeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAziendeRow)
            Return rowAziendeRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByAzi_Id(ByVal Azi_Id As Integer) As AziendeRow
            Return CType(Me.Rows.Find(New Object() {Azi_Id}),AziendeRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AziendeDataTable = CType(MyBase.Clone,AziendeDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AziendeDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub  InitVars() 
            Me.columnAzi_Id = MyBase.Columns("Azi_Id")
            Me.columnAzi_Abbr = MyBase.Columns("Azi_Abbr")
            Me.columnAzi_desc = MyBase.Columns("Azi_desc")
            Me.columnAzi_File = MyBase.Columns("Azi_File")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub  InitClass() 
            Me.columnAzi_Id = New Global.System.Data.DataColumn("Azi_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAzi_Id)
            Me.columnAzi_Abbr = New Global.System.Data.DataColumn("Azi_Abbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAzi_Abbr)
            Me.columnAzi_desc = New Global.System.Data.DataColumn("Azi_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAzi_desc)
            Me.columnAzi_File = New Global.System.Data.DataColumn("Azi_File", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAzi_File)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAzi_Id}, true))
            Me.columnAzi_Id.AutoIncrement = true
            Me.columnAzi_Id.AllowDBNull = false
            Me.columnAzi_Id.Unique = true
            Me.columnAzi_Abbr.MaxLength = 4
            Me.columnAzi_desc.MaxLength = 100
            Me.columnAzi_File.MaxLength = 100
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAziendeRow() As AziendeRow
            Return CType(Me.NewRow,AziendeRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AziendeRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AziendeRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AziendeRowChangedEvent) Is Nothing) Then
                RaiseEvent AziendeRowChanged(Me, New AziendeRowChangeEvent(CType(e.Row,AziendeRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AziendeRowChangingEvent) Is Nothing) Then
                RaiseEvent AziendeRowChanging(Me, New AziendeRowChangeEvent(CType(e.Row,AziendeRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AziendeRowDeletedEvent) Is Nothing) Then
                RaiseEvent AziendeRowDeleted(Me, New AziendeRowChangeEvent(CType(e.Row,AziendeRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AziendeRowDeletingEvent) Is Nothing) Then
                RaiseEvent AziendeRowDeleting(Me, New AziendeRowChangeEvent(CType(e.Row,AziendeRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAziendeRow(ByVal row As AziendeRow)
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
            attribute2.FixedValue = "AziendeDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BancheDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBanc_codi As Global.System.Data.DataColumn

        Private columnBanc_ragi As Global.System.Data.DataColumn

        Private columnBanc_indi As Global.System.Data.DataColumn

        Private columnBanc_capp As Global.System.Data.DataColumn

        Private columnBanc_loca As Global.System.Data.DataColumn

        Private columnBanc_prov As Global.System.Data.DataColumn

        Private columnBanc_abii As Global.System.Data.DataColumn

        Private columnBanc_cabb As Global.System.Data.DataColumn

        Private columnBanc_cont As Global.System.Data.DataColumn

        Private columnBanc_tele As Global.System.Data.DataColumn

        Private columnBanc_tel2 As Global.System.Data.DataColumn

        Private columnBanc_faxx As Global.System.Data.DataColumn

        Private columnBanc_Agenzi As Global.System.Data.DataColumn

        Private columnBanc_Swift As Global.System.Data.DataColumn

        Private columnBanc_cc As Global.System.Data.DataColumn

        Private columnBanc_Iban As Global.System.Data.DataColumn

        Private columns_ColLineage As Global.System.Data.DataColumn

        Private columns_Generation As Global.System.Data.DataColumn

        Private columns_GUID As Global.System.Data.DataColumn

        Private columns_Lineage As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Banche"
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
        Public ReadOnly Property Banc_codiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanc_codi
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Banc_ragiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanc_ragi
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Banc_indiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanc_indi
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Banc_cappColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanc_capp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Banc_locaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanc_loca
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Banc_provColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanc_prov
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Banc_abiiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanc_abii
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Banc_cabbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanc_cabb
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Banc_contColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanc_cont
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Banc_teleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanc_tele
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Banc_tel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanc_tel2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Banc_faxxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanc_faxx
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Banc_AgenziColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanc_Agenzi
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Banc_SwiftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanc_Swift
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Banc_ccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanc_cc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Banc_IbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanc_Iban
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BancheRow
            Get
                Return CType(Me.Rows(index),BancheRow)
            End Get
        End Property

        Public Event BancheRowChanging As BancheRowChangeEventHandler

        Public Event BancheRowChanged As BancheRowChangeEventHandler

        Public Event BancheRowDeleting As BancheRowChangeEventHandler

        Public Event BancheRowDeleted As BancheRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBancheRow(ByVal row As BancheRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBancheRow( _
                    ByVal Banc_ragi As String,  _
                    ByVal Banc_indi As String,  _
                    ByVal Banc_capp As String,  _
                    ByVal Banc_loca As String,  _
                    ByVal Banc_prov As String,  _
                    ByVal Banc_abii As String,  _
                    ByVal Banc_cabb As String,  _
                    ByVal Banc_cont As String,  _
                    ByVal Banc_tele As String,  _
                    ByVal Banc_tel2 As String,  _
                    ByVal Banc_faxx As String,  _
                    ByVal Banc_Agenzi As String,  _
                    ByVal Banc_Swift As String,  _
                    ByVal Banc_cc As String,  _
                    ByVal Banc_Iban As String,  _
                    ByVal s_ColLineage As Byte(),  _
                    ByVal s_Generation As Integer,  _
                    ByVal s_GUID As System.Guid,  _
                    ByVal s_Lineage As Byte()) As BancheRow
            Dim rowBancheRow As BancheRow = CType(Me.NewRow,BancheRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Banc_ragi, Banc_indi, Banc_capp, Banc_loca, Banc_prov, Banc_abii, Banc_cabb, Banc_cont, Banc_tele, Banc_tel2, Banc_faxx, Banc_Agenzi, Banc_Swift, Banc_cc, Banc_Iban, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowBancheRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBancheRow)
            Return rowBancheRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByBanc_codi(ByVal Banc_codi As Integer) As BancheRow
            Return CType(Me.Rows.Find(New Object() {Banc_codi}),BancheRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BancheDataTable = CType(MyBase.Clone,BancheDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BancheDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub  InitVars() 
            Me.columnBanc_codi = MyBase.Columns("Banc_codi")
            Me.columnBanc_ragi = MyBase.Columns("Banc_ragi")
            Me.columnBanc_indi = MyBase.Columns("Banc_indi")
            Me.columnBanc_capp = MyBase.Columns("Banc_capp")
            Me.columnBanc_loca = MyBase.Columns("Banc_loca")
            Me.columnBanc_prov = MyBase.Columns("Banc_prov")
            Me.columnBanc_abii = MyBase.Columns("Banc_abii")
            Me.columnBanc_cabb = MyBase.Columns("Banc_cabb")
            Me.columnBanc_cont = MyBase.Columns("Banc_cont")
            Me.columnBanc_tele = MyBase.Columns("Banc_tele")
            Me.columnBanc_tel2 = MyBase.Columns("Banc_tel2")
            Me.columnBanc_faxx = MyBase.Columns("Banc_faxx")
            Me.columnBanc_Agenzi = MyBase.Columns("Banc_Agenzi")
            Me.columnBanc_Swift = MyBase.Columns("Banc_Swift")
            Me.columnBanc_cc = MyBase.Columns("Banc_cc")
            Me.columnBanc_Iban = MyBase.Columns("Banc_Iban")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub  InitClass() 
            Me.columnBanc_codi = New Global.System.Data.DataColumn("Banc_codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanc_codi)
            Me.columnBanc_ragi = New Global.System.Data.DataColumn("Banc_ragi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanc_ragi)
            Me.columnBanc_indi = New Global.System.Data.DataColumn("Banc_indi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanc_indi)
            Me.columnBanc_capp = New Global.System.Data.DataColumn("Banc_capp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanc_capp)
            Me.columnBanc_loca = New Global.System.Data.DataColumn("Banc_loca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanc_loca)
            Me.columnBanc_prov = New Global.System.Data.DataColumn("Banc_prov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanc_prov)
            Me.columnBanc_abii = New Global.System.Data.DataColumn("Banc_abii", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanc_abii)
            Me.columnBanc_cabb = New Global.System.Data.DataColumn("Banc_cabb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanc_cabb)
            Me.columnBanc_cont = New Global.System.Data.DataColumn("Banc_cont", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanc_cont)
            Me.columnBanc_tele = New Global.System.Data.DataColumn("Banc_tele", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanc_tele)
            Me.columnBanc_tel2 = New Global.System.Data.DataColumn("Banc_tel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanc_tel2)
            Me.columnBanc_faxx = New Global.System.Data.DataColumn("Banc_faxx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanc_faxx)
            Me.columnBanc_Agenzi = New Global.System.Data.DataColumn("Banc_Agenzi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanc_Agenzi)
            Me.columnBanc_Swift = New Global.System.Data.DataColumn("Banc_Swift", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanc_Swift)
            Me.columnBanc_cc = New Global.System.Data.DataColumn("Banc_cc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanc_cc)
            Me.columnBanc_Iban = New Global.System.Data.DataColumn("Banc_Iban", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanc_Iban)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBanc_codi}, true))
            Me.columnBanc_codi.AutoIncrement = true
            Me.columnBanc_codi.AllowDBNull = false
            Me.columnBanc_codi.Unique = true
            Me.columnBanc_ragi.MaxLength = 100
            Me.columnBanc_indi.MaxLength = 100
            Me.columnBanc_capp.MaxLength = 7
            Me.columnBanc_loca.MaxLength = 100
            Me.columnBanc_prov.MaxLength = 4
            Me.columnBanc_abii.MaxLength = 10
            Me.columnBanc_cabb.MaxLength = 10
            Me.columnBanc_cont.MaxLength = 50
            Me.columnBanc_tele.MaxLength = 50
            Me.columnBanc_tel2.MaxLength = 50
            Me.columnBanc_faxx.MaxLength = 50
            Me.columnBanc_Agenzi.MaxLength = 100
            Me.columnBanc_Swift.MaxLength = 50
            Me.columnBanc_cc.MaxLength = 50
            Me.columnBanc_Iban.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBancheRow() As BancheRow
            Return CType(Me.NewRow,BancheRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BancheRow(builder)
        End Function

    End Class

End Class
