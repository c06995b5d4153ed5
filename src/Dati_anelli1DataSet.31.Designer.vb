Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MagazziniDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event MagazziniRowChanged As MagazziniRowChangeEventHandler
        
        Public Event MagazziniRowDeleting As MagazziniRowChangeEventHandler
        
        Public Event MagazziniRowDeleted As MagazziniRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMagazziniRow(ByVal row As MagazziniRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMagazziniRow(ByVal Mag_desc As String, ByVal s_ColLineage() As Byte, ByVal s_Generation As Integer, ByVal s_GUID As System.Guid, ByVal s_Lineage() As Byte) As MagazziniRow
            Dim rowMagazziniRow As MagazziniRow = CType(Me.NewRow,MagazziniRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Mag_desc, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowMagazziniRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMagazziniRow)
            Return rowMagazziniRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMag_codi(ByVal Mag_codi As Integer) As MagazziniRow
            Return CType(Me.Rows.Find(New Object() {Mag_codi}),MagazziniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MagazziniDataTable = CType(MyBase.Clone,MagazziniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MagazziniDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMag_codi = MyBase.Columns("Mag_codi")
            Me.columnMag_desc = MyBase.Columns("Mag_desc")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMag_codi = New Global.System.Data.DataColumn("Mag_codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMag_codi)
            Me.columnMag_desc = New Global.System.Data.DataColumn("Mag_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMag_desc)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMag_codi}, true))
            Me.columnMag_codi.AutoIncrement = true
            Me.columnMag_codi.AllowDBNull = false
            Me.columnMag_codi.Unique = true
            Me.columnMag_desc.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMagazziniRow() As MagazziniRow
            Return CType(Me.NewRow,MagazziniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MagazziniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MagazziniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MagazziniRowChangedEvent) Is Nothing) Then
                RaiseEvent MagazziniRowChanged(Me, New MagazziniRowChangeEvent(CType(e.Row,MagazziniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MagazziniRowChangingEvent) Is Nothing) Then
                RaiseEvent MagazziniRowChanging(Me, New MagazziniRowChangeEvent(CType(e.Row,MagazziniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MagazziniRowDeletedEvent) Is Nothing) Then
                RaiseEvent MagazziniRowDeleted(Me, New MagazziniRowChangeEvent(CType(e.Row,MagazziniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MagazziniRowDeletingEvent) Is Nothing) Then
                RaiseEvent MagazziniRowDeleting(Me, New MagazziniRowChangeEvent(CType(e.Row,MagazziniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMagazziniRow(ByVal row As MagazziniRow)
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
            attribute2.FixedValue = "MagazziniDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class magazzinoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMov_Codi As Global.System.Data.DataColumn
        
        Private columnMov_Caus As Global.System.Data.DataColumn
        
        Private columnMov_Nume As Global.System.Data.DataColumn
        
        Private columnMov_Data As Global.System.Data.DataColumn
        
        Private columnMov_Doc_codi As Global.System.Data.DataColumn
        
        Private columnMov_Doc_Data As Global.System.Data.DataColumn
        
        Private columnMov_Doc_Nume As Global.System.Data.DataColumn
        
        Private columnMov_Maga As Global.System.Data.DataColumn
        
        Private columnMov_Azio As Global.System.Data.DataColumn
        
        Private columnMov_Cod_Azio As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "magazzino"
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
        Public ReadOnly Property Mov_CodiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMov_Codi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mov_CausColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMov_Caus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mov_NumeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMov_Nume
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mov_DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMov_Data
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mov_Doc_codiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMov_Doc_codi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mov_Doc_DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMov_Doc_Data
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mov_Doc_NumeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMov_Doc_Nume
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mov_MagaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMov_Maga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mov_AzioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMov_Azio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mov_Cod_AzioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMov_Cod_Azio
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As magazzinoRow
            Get
                Return CType(Me.Rows(index),magazzinoRow)
            End Get
        End Property
        
        Public Event magazzinoRowChanging As magazzinoRowChangeEventHandler
        
        Public Event magazzinoRowChanged As magazzinoRowChangeEventHandler
        
        Public Event magazzinoRowDeleting As magazzinoRowChangeEventHandler
        
        Public Event magazzinoRowDeleted As magazzinoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddmagazzinoRow(ByVal row As magazzinoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddmagazzinoRow(ByVal Mov_Caus As String, ByVal Mov_Nume As Integer, ByVal Mov_Data As Date, ByVal Mov_Doc_codi As Integer, ByVal Mov_Doc_Data As Date, ByVal Mov_Doc_Nume As String, ByVal Mov_Maga As Integer, ByVal Mov_Azio As String, ByVal Mov_Cod_Azio As Integer) As magazzinoRow
            Dim rowmagazzinoRow As magazzinoRow = CType(Me.NewRow,magazzinoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Mov_Caus, Mov_Nume, Mov_Data, Mov_Doc_codi, Mov_Doc_Data, Mov_Doc_Nume, Mov_Maga, Mov_Azio, Mov_Cod_Azio}
            rowmagazzinoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowmagazzinoRow)
            Return rowmagazzinoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMov_Codi(ByVal Mov_Codi As Integer) As magazzinoRow
            Return CType(Me.Rows.Find(New Object() {Mov_Codi}),magazzinoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As magazzinoDataTable = CType(MyBase.Clone,magazzinoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New magazzinoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMov_Codi = MyBase.Columns("Mov_Codi")
            Me.columnMov_Caus = MyBase.Columns("Mov_Caus")
            Me.columnMov_Nume = MyBase.Columns("Mov_Nume")
            Me.columnMov_Data = MyBase.Columns("Mov_Data")
            Me.columnMov_Doc_codi = MyBase.Columns("Mov_Doc_codi")
            Me.columnMov_Doc_Data = MyBase.Columns("Mov_Doc_Data")
            Me.columnMov_Doc_Nume = MyBase.Columns("Mov_Doc_Nume")
            Me.columnMov_Maga = MyBase.Columns("Mov_Maga")
            Me.columnMov_Azio = MyBase.Columns("Mov_Azio")
            Me.columnMov_Cod_Azio = MyBase.Columns("Mov_Cod_Azio")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMov_Codi = New Global.System.Data.DataColumn("Mov_Codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMov_Codi)
            Me.columnMov_Caus = New Global.System.Data.DataColumn("Mov_Caus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMov_Caus)
            Me.columnMov_Nume = New Global.System.Data.DataColumn("Mov_Nume", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMov_Nume)
            Me.columnMov_Data = New Global.System.Data.DataColumn("Mov_Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMov_Data)
            Me.columnMov_Doc_codi = New Global.System.Data.DataColumn("Mov_Doc_codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMov_Doc_codi)
            Me.columnMov_Doc_Data = New Global.System.Data.DataColumn("Mov_Doc_Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMov_Doc_Data)
            Me.columnMov_Doc_Nume = New Global.System.Data.DataColumn("Mov_Doc_Nume", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMov_Doc_Nume)
            Me.columnMov_Maga = New Global.System.Data.DataColumn("Mov_Maga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMov_Maga)
            Me.columnMov_Azio = New Global.System.Data.DataColumn("Mov_Azio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMov_Azio)
            Me.columnMov_Cod_Azio = New Global.System.Data.DataColumn("Mov_Cod_Azio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMov_Cod_Azio)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMov_Codi}, true))
            Me.columnMov_Codi.AutoIncrement = true
            Me.columnMov_Codi.AllowDBNull = false
            Me.columnMov_Codi.Unique = true
            Me.columnMov_Caus.MaxLength = 4
            Me.columnMov_Doc_Nume.MaxLength = 50
            Me.columnMov_Azio.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewmagazzinoRow() As magazzinoRow
            Return CType(Me.NewRow,magazzinoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New magazzinoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(magazzinoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.magazzinoRowChangedEvent) Is Nothing) Then
                RaiseEvent magazzinoRowChanged(Me, New magazzinoRowChangeEvent(CType(e.Row,magazzinoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.magazzinoRowChangingEvent) Is Nothing) Then
                RaiseEvent magazzinoRowChanging(Me, New magazzinoRowChangeEvent(CType(e.Row,magazzinoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.magazzinoRowDeletedEvent) Is Nothing) Then
                RaiseEvent magazzinoRowDeleted(Me, New magazzinoRowChangeEvent(CType(e.Row,magazzinoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.magazzinoRowDeletingEvent) Is Nothing) Then
                RaiseEvent magazzinoRowDeleting(Me, New magazzinoRowChangeEvent(CType(e.Row,magazzinoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovemagazzinoRow(ByVal row As magazzinoRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
