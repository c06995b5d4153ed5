Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Piano_CEEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CEE_SEZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCEE_SEZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CEE_MAIUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCEE_MAIUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CEE_ROMANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCEE_ROMAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CEE_ARABOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCEE_ARABO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CEE_MINUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCEE_MINUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CEE_DESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCEE_DESC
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Piano_CEERow
            Get
                Return CType(Me.Rows(index),Piano_CEERow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPiano_CEERow(ByVal row As Piano_CEERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPiano_CEERow(ByVal CEE_SEZ As String, ByVal CEE_MAIUS As String, ByVal CEE_ROMAN As String, ByVal CEE_ARABO As String, ByVal CEE_MINUS As String, ByVal CEE_DESC As String, ByVal s_ColLineage() As Byte, ByVal s_Generation As Integer, ByVal s_GUID As Global.System.Guid, ByVal s_Lineage() As Byte) As Piano_CEERow
            Dim rowPiano_CEERow As Piano_CEERow = CType(Me.NewRow,Piano_CEERow)
            Dim columnValuesArray() As Object = New Object() {CEE_SEZ, CEE_MAIUS, CEE_ROMAN, CEE_ARABO, CEE_MINUS, CEE_DESC, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowPiano_CEERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPiano_CEERow)
            Return rowPiano_CEERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Piano_CEEDataTable = CType(MyBase.Clone,Piano_CEEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Piano_CEEDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCEE_SEZ = MyBase.Columns("CEE_SEZ")
            Me.columnCEE_MAIUS = MyBase.Columns("CEE_MAIUS")
            Me.columnCEE_ROMAN = MyBase.Columns("CEE_ROMAN")
            Me.columnCEE_ARABO = MyBase.Columns("CEE_ARABO")
            Me.columnCEE_MINUS = MyBase.Columns("CEE_MINUS")
            Me.columnCEE_DESC = MyBase.Columns("CEE_DESC")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCEE_SEZ = New Global.System.Data.DataColumn("CEE_SEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCEE_SEZ)
            Me.columnCEE_MAIUS = New Global.System.Data.DataColumn("CEE_MAIUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCEE_MAIUS)
            Me.columnCEE_ROMAN = New Global.System.Data.DataColumn("CEE_ROMAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCEE_ROMAN)
            Me.columnCEE_ARABO = New Global.System.Data.DataColumn("CEE_ARABO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCEE_ARABO)
            Me.columnCEE_MINUS = New Global.System.Data.DataColumn("CEE_MINUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCEE_MINUS)
            Me.columnCEE_DESC = New Global.System.Data.DataColumn("CEE_DESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCEE_DESC)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columns_GUID}, false))
            Me.columnCEE_SEZ.MaxLength = 1
            Me.columnCEE_MAIUS.MaxLength = 1
            Me.columnCEE_ROMAN.MaxLength = 5
            Me.columnCEE_ARABO.MaxLength = 2
            Me.columnCEE_MINUS.MaxLength = 1
            Me.columnCEE_DESC.MaxLength = 100
            Me.columns_GUID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPiano_CEERow() As Piano_CEERow
            Return CType(Me.NewRow,Piano_CEERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Piano_CEERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Piano_CEERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Piano_CEERowChangedEvent) Is Nothing) Then
                RaiseEvent Piano_CEERowChanged(Me, New Piano_CEERowChangeEvent(CType(e.Row,Piano_CEERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Piano_CEERowChangingEvent) Is Nothing) Then
                RaiseEvent Piano_CEERowChanging(Me, New Piano_CEERowChangeEvent(CType(e.Row,Piano_CEERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Piano_CEERowDeletedEvent) Is Nothing) Then
                RaiseEvent Piano_CEERowDeleted(Me, New Piano_CEERowChangeEvent(CType(e.Row,Piano_CEERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Piano_CEERowDeletingEvent) Is Nothing) Then
                RaiseEvent Piano_CEERowDeleting(Me, New Piano_CEERowChangeEvent(CType(e.Row,Piano_CEERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePiano_CEERow(ByVal row As Piano_CEERow)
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
            attribute2.FixedValue = "Piano_CEEDataTable"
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
    Partial Public Class piano_contiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPC_ID As Global.System.Data.DataColumn
        
        Private columnPC_GRUP As Global.System.Data.DataColumn
        
        Private columnPC_CONT As Global.System.Data.DataColumn
        
        Private columnPC_SCON As Global.System.Data.DataColumn
        
        Private columnPC_DESC As Global.System.Data.DataColumn
        
        Private columnPC_PATR As Global.System.Data.DataColumn
        
        Private columnPC_IMPU As Global.System.Data.DataColumn
        
        Private columnPC_CEE_SEZ As Global.System.Data.DataColumn
        
        Private columnPC_CEE_MAIUS As Global.System.Data.DataColumn
        
        Private columnPC_CEE_ROMAN As Global.System.Data.DataColumn
        
        Private columnPC_CEE_ARABO As Global.System.Data.DataColumn
        
        Private columnPC_CEE_MINUS As Global.System.Data.DataColumn
        
        Private columnPc_Tipo As Global.System.Data.DataColumn
        
        Private columns_ColLineage As Global.System.Data.DataColumn
        
        Private columns_Generation As Global.System.Data.DataColumn
        
        Private columns_GUID As Global.System.Data.DataColumn
        
        Private columns_Lineage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "piano_conti"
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
        Public ReadOnly Property PC_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_GRUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_GRUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_CONTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_CONT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_SCONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_SCON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_DESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_DESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_PATRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_PATR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_IMPUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_IMPU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_CEE_SEZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_CEE_SEZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_CEE_MAIUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_CEE_MAIUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_CEE_ROMANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_CEE_ROMAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_CEE_ARABOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_CEE_ARABO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PC_CEE_MINUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC_CEE_MINUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pc_TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPc_Tipo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As piano_contiRow
            Get
                Return CType(Me.Rows(index),piano_contiRow)
            End Get
        End Property
        
        Public Event piano_contiRowChanging As piano_contiRowChangeEventHandler
        
        Public Event piano_contiRowChanged As piano_contiRowChangeEventHandler
        
        Public Event piano_contiRowDeleting As piano_contiRowChangeEventHandler
        
        Public Event piano_contiRowDeleted As piano_contiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addpiano_contiRow(ByVal row As piano_contiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addpiano_contiRow(ByVal PC_GRUP As String, ByVal PC_CONT As String, ByVal PC_SCON As String, ByVal PC_DESC As String, ByVal PC_PATR As String, ByVal PC_IMPU As String, ByVal PC_CEE_SEZ As String, ByVal PC_CEE_MAIUS As String, ByVal PC_CEE_ROMAN As String, ByVal PC_CEE_ARABO As String, ByVal PC_CEE_MINUS As String, ByVal Pc_Tipo As String, ByVal s_ColLineage() As Byte, ByVal s_Generation As Integer, ByVal s_GUID As Global.System.Guid, ByVal s_Lineage() As Byte) As piano_contiRow
            Dim rowpiano_contiRow As piano_contiRow = CType(Me.NewRow,piano_contiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PC_GRUP, PC_CONT, PC_SCON, PC_DESC, PC_PATR, PC_IMPU, PC_CEE_SEZ, PC_CEE_MAIUS, PC_CEE_ROMAN, PC_CEE_ARABO, PC_CEE_MINUS, Pc_Tipo, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowpiano_contiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpiano_contiRow)
            Return rowpiano_contiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPC_ID(ByVal PC_ID As Integer) As piano_contiRow
            Return CType(Me.Rows.Find(New Object() {PC_ID}),piano_contiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As piano_contiDataTable = CType(MyBase.Clone,piano_contiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New piano_contiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPC_ID = MyBase.Columns("PC_ID")
            Me.columnPC_GRUP = MyBase.Columns("PC_GRUP")
            Me.columnPC_CONT = MyBase.Columns("PC_CONT")
            Me.columnPC_SCON = MyBase.Columns("PC_SCON")
            Me.columnPC_DESC = MyBase.Columns("PC_DESC")
            Me.columnPC_PATR = MyBase.Columns("PC_PATR")
            Me.columnPC_IMPU = MyBase.Columns("PC_IMPU")
            Me.columnPC_CEE_SEZ = MyBase.Columns("PC_CEE_SEZ")
            Me.columnPC_CEE_MAIUS = MyBase.Columns("PC_CEE_MAIUS")
            Me.columnPC_CEE_ROMAN = MyBase.Columns("PC_CEE_ROMAN")
            Me.columnPC_CEE_ARABO = MyBase.Columns("PC_CEE_ARABO")
            Me.columnPC_CEE_MINUS = MyBase.Columns("PC_CEE_MINUS")
            Me.columnPc_Tipo = MyBase.Columns("Pc_Tipo")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub
        
    End Class
    
End Class
