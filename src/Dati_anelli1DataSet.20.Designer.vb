Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Dett_bloccDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDb_Codi = New Global.System.Data.DataColumn("Db_Codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDb_Codi)
            Me.columnDb_Codbloc = New Global.System.Data.DataColumn("Db_Codbloc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDb_Codbloc)
            Me.columnDb_Data = New Global.System.Data.DataColumn("Db_Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDb_Data)
            Me.columnDb_Doc = New Global.System.Data.DataColumn("Db_Doc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDb_Doc)
            Me.columnDb_Peslor = New Global.System.Data.DataColumn("Db_Peslor", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDb_Peslor)
            Me.columnDb_Tara = New Global.System.Data.DataColumn("Db_Tara", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDb_Tara)
            Me.columnDb_Lotto = New Global.System.Data.DataColumn("Db_Lotto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDb_Lotto)
            Me.columnDb_Maga = New Global.System.Data.DataColumn("Db_Maga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDb_Maga)
            Me.columndb_cass = New Global.System.Data.DataColumn("db_cass", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_cass)
            Me.columndb_peda = New Global.System.Data.DataColumn("db_peda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_peda)
            Me.columndb_mule = New Global.System.Data.DataColumn("db_mule", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_mule)
            Me.columndb_tipcol = New Global.System.Data.DataColumn("db_tipcol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_tipcol)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDb_Codi}, true))
            Me.columnDb_Codi.AutoIncrement = true
            Me.columnDb_Codi.AllowDBNull = false
            Me.columnDb_Codi.Unique = true
            Me.columnDb_Doc.MaxLength = 50
            Me.columnDb_Lotto.MaxLength = 50
            Me.columndb_tipcol.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDett_bloccRow() As Dett_bloccRow
            Dim rowDett_bloccRow As Dett_bloccRow = CType(Me.NewRow,Dett_bloccRow)
            Return rowDett_bloccRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Dett_bloccRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Dett_bloccRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Dett_bloccRowChangedEvent) Is Nothing) Then
                RaiseEvent Dett_bloccRowChanged(Me, New Dett_bloccRowChangeEvent(CType(e.Row,Dett_bloccRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Dett_bloccRowChangingEvent) Is Nothing) Then
                RaiseEvent Dett_bloccRowChanging(Me, New Dett_bloccRowChangeEvent(CType(e.Row,Dett_bloccRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Dett_bloccRowDeletedEvent) Is Nothing) Then
                RaiseEvent Dett_bloccRowDeleted(Me, New Dett_bloccRowChangeEvent(CType(e.Row,Dett_bloccRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Dett_bloccRowDeletingEvent) Is Nothing) Then
                RaiseEvent Dett_bloccRowDeleting(Me, New Dett_bloccRowChangeEvent(CType(e.Row,Dett_bloccRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDett_bloccRow(ByVal row As Dett_bloccRow)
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
            attribute2.FixedValue = "Dett_bloccDataTable"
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
    Partial Public Class Dett_blocc1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDb_Codi As Global.System.Data.DataColumn
        
        Private columnDb_Codbloc As Global.System.Data.DataColumn
        
        Private columnDb_Data As Global.System.Data.DataColumn
        
        Private columnDb_Doc As Global.System.Data.DataColumn
        
        Private columnDb_Peslor As Global.System.Data.DataColumn
        
        Private columnDb_Tara As Global.System.Data.DataColumn
        
        Private columnDb_Lotto As Global.System.Data.DataColumn
        
        Private columnDb_Maga As Global.System.Data.DataColumn
        
        Private columndb_cass As Global.System.Data.DataColumn
        
        Private columndb_peda As Global.System.Data.DataColumn
        
        Private columndb_mule As Global.System.Data.DataColumn
        
        Private columndb_tipcol As Global.System.Data.DataColumn
        
        Private columns_ColLineage As Global.System.Data.DataColumn
        
        Private columns_Generation As Global.System.Data.DataColumn
        
        Private columns_GUID As Global.System.Data.DataColumn
        
        Private columns_Lineage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Dett_blocc1"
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
        Public ReadOnly Property Db_CodiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDb_Codi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Db_CodblocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDb_Codbloc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Db_DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDb_Data
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Db_DocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDb_Doc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Db_PeslorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDb_Peslor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Db_TaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDb_Tara
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Db_LottoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDb_Lotto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Db_MagaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDb_Maga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property db_cassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndb_cass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property db_pedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndb_peda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property db_muleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndb_mule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property db_tipcolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndb_tipcol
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Dett_blocc1Row
            Get
                Return CType(Me.Rows(index),Dett_blocc1Row)
            End Get
        End Property
        
        Public Event Dett_blocc1RowChanging As Dett_blocc1RowChangeEventHandler
        
        Public Event Dett_blocc1RowChanged As Dett_blocc1RowChangeEventHandler
        
        Public Event Dett_blocc1RowDeleting As Dett_blocc1RowChangeEventHandler
        
        Public Event Dett_blocc1RowDeleted As Dett_blocc1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDett_blocc1Row(ByVal row As Dett_blocc1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDett_blocc1Row(ByVal Db_Codbloc As Integer, ByVal Db_Data As Date, ByVal Db_Doc As String, ByVal Db_Peslor As Single, ByVal Db_Tara As Single, ByVal Db_Lotto As String, ByVal Db_Maga As Integer, ByVal db_cass As Integer, ByVal db_peda As Integer, ByVal db_mule As Integer, ByVal db_tipcol As String, ByVal s_ColLineage() As Byte, ByVal s_Generation As Integer, ByVal s_GUID As Global.System.Guid, ByVal s_Lineage() As Byte) As Dett_blocc1Row
            Dim rowDett_blocc1Row As Dett_blocc1Row = CType(Me.NewRow,Dett_blocc1Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Db_Codbloc, Db_Data, Db_Doc, Db_Peslor, Db_Tara, Db_Lotto, Db_Maga, db_cass, db_peda, db_mule, db_tipcol, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowDett_blocc1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDett_blocc1Row)
            Return rowDett_blocc1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDb_Codi(ByVal Db_Codi As Integer) As Dett_blocc1Row
            Return CType(Me.Rows.Find(New Object() {Db_Codi}),Dett_blocc1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Dett_blocc1DataTable = CType(MyBase.Clone,Dett_blocc1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Dett_blocc1DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDb_Codi = MyBase.Columns("Db_Codi")
            Me.columnDb_Codbloc = MyBase.Columns("Db_Codbloc")
            Me.columnDb_Data = MyBase.Columns("Db_Data")
            Me.columnDb_Doc = MyBase.Columns("Db_Doc")
            Me.columnDb_Peslor = MyBase.Columns("Db_Peslor")
            Me.columnDb_Tara = MyBase.Columns("Db_Tara")
            Me.columnDb_Lotto = MyBase.Columns("Db_Lotto")
            Me.columnDb_Maga = MyBase.Columns("Db_Maga")
            Me.columndb_cass = MyBase.Columns("db_cass")
            Me.columndb_peda = MyBase.Columns("db_peda")
            Me.columndb_mule = MyBase.Columns("db_mule")
            Me.columndb_tipcol = MyBase.Columns("db_tipcol")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDb_Codi = New Global.System.Data.DataColumn("Db_Codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDb_Codi)
            Me.columnDb_Codbloc = New Global.System.Data.DataColumn("Db_Codbloc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDb_Codbloc)
            Me.columnDb_Data = New Global.System.Data.DataColumn("Db_Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDb_Data)
            Me.columnDb_Doc = New Global.System.Data.DataColumn("Db_Doc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDb_Doc)
            Me.columnDb_Peslor = New Global.System.Data.DataColumn("Db_Peslor", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDb_Peslor)
            Me.columnDb_Tara = New Global.System.Data.DataColumn("Db_Tara", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDb_Tara)
            Me.columnDb_Lotto = New Global.System.Data.DataColumn("Db_Lotto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDb_Lotto)
            Me.columnDb_Maga = New Global.System.Data.DataColumn("Db_Maga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDb_Maga)
            Me.columndb_cass = New Global.System.Data.DataColumn("db_cass", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_cass)
            Me.columndb_peda = New Global.System.Data.DataColumn("db_peda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_peda)
            Me.columndb_mule = New Global.System.Data.DataColumn("db_mule", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_mule)
            Me.columndb_tipcol = New Global.System.Data.DataColumn("db_tipcol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_tipcol)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDb_Codi}, true))
            Me.columnDb_Codi.AutoIncrement = true
            Me.columnDb_Codi.AllowDBNull = false
            Me.columnDb_Codi.Unique = true
            Me.columnDb_Doc.MaxLength = 50
            Me.columnDb_Lotto.MaxLength = 50
            Me.columndb_tipcol.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDett_blocc1Row() As Dett_blocc1Row
            Return CType(Me.NewRow,Dett_blocc1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Dett_blocc1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Dett_blocc1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Dett_blocc1RowChangedEvent) Is Nothing) Then
                RaiseEvent Dett_blocc1RowChanged(Me, New Dett_blocc1RowChangeEvent(CType(e.Row,Dett_blocc1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Dett_blocc1RowChangingEvent) Is Nothing) Then
                RaiseEvent Dett_blocc1RowChanging(Me, New Dett_blocc1RowChangeEvent(CType(e.Row,Dett_blocc1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Dett_blocc1RowDeletedEvent) Is Nothing) Then
                RaiseEvent Dett_blocc1RowDeleted(Me, New Dett_blocc1RowChangeEvent(CType(e.Row,Dett_blocc1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Dett_blocc1RowDeletingEvent) Is Nothing) Then
                RaiseEvent Dett_blocc1RowDeleting(Me, New Dett_blocc1RowChangeEvent(CType(e.Row,Dett_blocc1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDett_blocc1Row(ByVal row As Dett_blocc1Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
