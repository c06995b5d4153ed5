Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DestinazioniDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event DestinazioniRowChanged As DestinazioniRowChangeEventHandler
        
        Public Event DestinazioniRowDeleting As DestinazioniRowChangeEventHandler
        
        Public Event DestinazioniRowDeleted As DestinazioniRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddDestinazioniRow(ByVal row As DestinazioniRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddDestinazioniRow( _
                    ByVal _parentClienti_aaRowBy_3B216851_0D4F_49DD_B8A5_AFA19FC31466_ As Clienti_aaRow, _
                    ByVal Dest_ragi As String, _
                    ByVal Dest_indi As String, _
                    ByVal Dest_capp As String, _
                    ByVal Dest_loca As String, _
                    ByVal Dest_prov As String, _
                    ByVal Dest_codi_nazi As String, _
                    ByVal Dest_tele As String, _
                    ByVal Dest_faxx As String, _
                    ByVal s_ColLineage() As Byte, _
                    ByVal s_Generation As Integer, _
                    ByVal s_GUID As System.Guid, _
                    ByVal s_Lineage() As Byte) As DestinazioniRow
            Dim rowDestinazioniRow As DestinazioniRow = CType(Me.NewRow,DestinazioniRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Dest_ragi, Dest_indi, Dest_capp, Dest_loca, Dest_prov, Dest_codi_nazi, Dest_tele, Dest_faxx, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            If (Not (_parentClienti_aaRowBy_3B216851_0D4F_49DD_B8A5_AFA19FC31466_) Is Nothing) Then
                columnValuesArray(1) = _parentClienti_aaRowBy_3B216851_0D4F_49DD_B8A5_AFA19FC31466_(0)
            End If
            rowDestinazioniRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDestinazioniRow)
            Return rowDestinazioniRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByDest_codi(ByVal Dest_codi As Integer) As DestinazioniRow
            Return CType(Me.Rows.Find(New Object() {Dest_codi}),DestinazioniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DestinazioniDataTable = CType(MyBase.Clone,DestinazioniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DestinazioniDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnDest_codi = MyBase.Columns("Dest_codi")
            Me.columnDest_codi_clie = MyBase.Columns("Dest_codi_clie")
            Me.columnDest_ragi = MyBase.Columns("Dest_ragi")
            Me.columnDest_indi = MyBase.Columns("Dest_indi")
            Me.columnDest_capp = MyBase.Columns("Dest_capp")
            Me.columnDest_loca = MyBase.Columns("Dest_loca")
            Me.columnDest_prov = MyBase.Columns("Dest_prov")
            Me.columnDest_codi_nazi = MyBase.Columns("Dest_codi_nazi")
            Me.columnDest_tele = MyBase.Columns("Dest_tele")
            Me.columnDest_faxx = MyBase.Columns("Dest_faxx")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnDest_codi = New Global.System.Data.DataColumn("Dest_codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDest_codi)
            Me.columnDest_codi_clie = New Global.System.Data.DataColumn("Dest_codi_clie", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDest_codi_clie)
            Me.columnDest_ragi = New Global.System.Data.DataColumn("Dest_ragi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDest_ragi)
            Me.columnDest_indi = New Global.System.Data.DataColumn("Dest_indi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDest_indi)
            Me.columnDest_capp = New Global.System.Data.DataColumn("Dest_capp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDest_capp)
            Me.columnDest_loca = New Global.System.Data.DataColumn("Dest_loca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDest_loca)
            Me.columnDest_prov = New Global.System.Data.DataColumn("Dest_prov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDest_prov)
            Me.columnDest_codi_nazi = New Global.System.Data.DataColumn("Dest_codi_nazi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDest_codi_nazi)
            Me.columnDest_tele = New Global.System.Data.DataColumn("Dest_tele", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDest_tele)
            Me.columnDest_faxx = New Global.System.Data.DataColumn("Dest_faxx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDest_faxx)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDest_codi}, true))
            Me.columnDest_codi.AutoIncrement = true
            Me.columnDest_codi.AllowDBNull = false
            Me.columnDest_codi.Unique = true
            Me.columnDest_ragi.MaxLength = 100
            Me.columnDest_indi.MaxLength = 100
            Me.columnDest_capp.MaxLength = 7
            Me.columnDest_loca.MaxLength = 100
            Me.columnDest_prov.MaxLength = 4
            Me.columnDest_codi_nazi.MaxLength = 4
            Me.columnDest_tele.MaxLength = 50
            Me.columnDest_faxx.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewDestinazioniRow() As DestinazioniRow
            Return CType(Me.NewRow,DestinazioniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DestinazioniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DestinazioniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DestinazioniRowChangedEvent) Is Nothing) Then
                RaiseEvent DestinazioniRowChanged(Me, New DestinazioniRowChangeEvent(CType(e.Row,DestinazioniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DestinazioniRowChangingEvent) Is Nothing) Then
                RaiseEvent DestinazioniRowChanging(Me, New DestinazioniRowChangeEvent(CType(e.Row,DestinazioniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DestinazioniRowDeletedEvent) Is Nothing) Then
                RaiseEvent DestinazioniRowDeleted(Me, New DestinazioniRowChangeEvent(CType(e.Row,DestinazioniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DestinazioniRowDeletingEvent) Is Nothing) Then
                RaiseEvent DestinazioniRowDeleting(Me, New DestinazioniRowChangeEvent(CType(e.Row,DestinazioniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveDestinazioniRow(ByVal row As DestinazioniRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "DestinazioniDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Dett_bloccDataTable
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "Dett_blocc"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Db_CodiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDb_Codi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Db_CodblocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDb_Codbloc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Db_DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDb_Data
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Db_DocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDb_Doc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Db_PeslorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDb_Peslor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Db_TaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDb_Tara
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Db_LottoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDb_Lotto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Db_MagaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDb_Maga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property db_cassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndb_cass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property db_pedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndb_peda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property db_muleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndb_mule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property db_tipcolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndb_tipcol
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
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Dett_bloccRow
            Get
                Return CType(Me.Rows(index),Dett_bloccRow)
            End Get
        End Property
        
        Public Event Dett_bloccRowChanging As Dett_bloccRowChangeEventHandler
        
        Public Event Dett_bloccRowChanged As Dett_bloccRowChangeEventHandler
        
        Public Event Dett_bloccRowDeleting As Dett_bloccRowChangeEventHandler
        
        Public Event Dett_bloccRowDeleted As Dett_bloccRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddDett_bloccRow(ByVal row As Dett_bloccRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddDett_bloccRow( _
                    ByVal parentBlocchiRowByBlocchiDett_blocc As BlocchiRow, _
                    ByVal Db_Data As Date, _
                    ByVal Db_Doc As String, _
                    ByVal Db_Peslor As Single, _
                    ByVal Db_Tara As Single, _
                    ByVal Db_Lotto As String, _
                    ByVal Db_Maga As Integer, _
                    ByVal db_cass As Integer, _
                    ByVal db_peda As Integer, _
                    ByVal db_mule As Integer, _
                    ByVal db_tipcol As String, _
                    ByVal s_ColLineage() As Byte, _
                    ByVal s_Generation As Integer, _
                    ByVal s_GUID As System.Guid, _
                    ByVal s_Lineage() As Byte) As Dett_bloccRow
            Dim rowDett_bloccRow As Dett_bloccRow = CType(Me.NewRow,Dett_bloccRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Db_Data, Db_Doc, Db_Peslor, Db_Tara, Db_Lotto, Db_Maga, db_cass, db_peda, db_mule, db_tipcol, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            If (Not (parentBlocchiRowByBlocchiDett_blocc) Is Nothing) Then
                columnValuesArray(1) = parentBlocchiRowByBlocchiDett_blocc(0)
            End If
            rowDett_bloccRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDett_bloccRow)
            Return rowDett_bloccRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByDb_Codi(ByVal Db_Codi As Integer) As Dett_bloccRow
            Return CType(Me.Rows.Find(New Object() {Db_Codi}),Dett_bloccRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Dett_bloccDataTable = CType(MyBase.Clone,Dett_bloccDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Dett_bloccDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        
    End Class
    
End Class
