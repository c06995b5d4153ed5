Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BancheDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BancheRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BancheRowChangedEvent) Is Nothing) Then
                RaiseEvent BancheRowChanged(Me, New BancheRowChangeEvent(CType(e.Row,BancheRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BancheRowChangingEvent) Is Nothing) Then
                RaiseEvent BancheRowChanging(Me, New BancheRowChangeEvent(CType(e.Row,BancheRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BancheRowDeletedEvent) Is Nothing) Then
                RaiseEvent BancheRowDeleted(Me, New BancheRowChangeEvent(CType(e.Row,BancheRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BancheRowDeletingEvent) Is Nothing) Then
                RaiseEvent BancheRowDeleting(Me, New BancheRowChangeEvent(CType(e.Row,BancheRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBancheRow(ByVal row As BancheRow)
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
            attribute2.FixedValue = "BancheDataTable"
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
    Partial Public Class BlocchiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBl_Codi As Global.System.Data.DataColumn
        
        Private columnBl_num As Global.System.Data.DataColumn
        
        Private columnBl_Data As Global.System.Data.DataColumn
        
        Private columnBl_Codfor As Global.System.Data.DataColumn
        
        Private columnbl_Partita As Global.System.Data.DataColumn
        
        Private columnBl_Codart As Global.System.Data.DataColumn
        
        Private columnBl_Prezz_Blocc As Global.System.Data.DataColumn
        
        Private columnBl_Qta_Pres As Global.System.Data.DataColumn
        
        Private columnBl_Totspe As Global.System.Data.DataColumn
        
        Private columnBl_Part_Chiu As Global.System.Data.DataColumn
        
        Private columnBl_Numfat As Global.System.Data.DataColumn
        
        Private columnBl_Datfat As Global.System.Data.DataColumn
        
        Private columnBl_codreg As Global.System.Data.DataColumn
        
        Private columnBl_notaspe As Global.System.Data.DataColumn
        
        Private columnBl_ceppi As Global.System.Data.DataColumn
        
        Private columns_ColLineage As Global.System.Data.DataColumn
        
        Private columns_Generation As Global.System.Data.DataColumn
        
        Private columns_GUID As Global.System.Data.DataColumn
        
        Private columns_Lineage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Blocchi"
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
        Public ReadOnly Property Bl_CodiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBl_Codi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bl_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBl_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bl_DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBl_Data
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bl_CodforColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBl_Codfor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bl_PartitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbl_Partita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bl_CodartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBl_Codart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bl_Prezz_BloccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBl_Prezz_Blocc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bl_Qta_PresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBl_Qta_Pres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bl_TotspeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBl_Totspe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bl_Part_ChiuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBl_Part_Chiu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bl_NumfatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBl_Numfat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bl_DatfatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBl_Datfat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bl_codregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBl_codreg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bl_notaspeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBl_notaspe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bl_ceppiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBl_ceppi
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BlocchiRow
            Get
                Return CType(Me.Rows(index),BlocchiRow)
            End Get
        End Property
        
        Public Event BlocchiRowChanging As BlocchiRowChangeEventHandler
        
        Public Event BlocchiRowChanged As BlocchiRowChangeEventHandler
        
        Public Event BlocchiRowDeleting As BlocchiRowChangeEventHandler
        
        Public Event BlocchiRowDeleted As BlocchiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBlocchiRow(ByVal row As BlocchiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBlocchiRow( _
                    ByVal Bl_num As Integer,  _
                    ByVal Bl_Data As Date,  _
                    ByVal Bl_Codfor As Integer,  _
                    ByVal bl_Partita As String,  _
                    ByVal Bl_Codart As String,  _
                    ByVal Bl_Prezz_Blocc As Single,  _
                    ByVal Bl_Qta_Pres As Single,  _
                    ByVal Bl_Totspe As Single,  _
                    ByVal Bl_Part_Chiu As String,  _
                    ByVal Bl_Numfat As String,  _
                    ByVal Bl_Datfat As Date,  _
                    ByVal Bl_codreg As Integer,  _
                    ByVal Bl_notaspe As String,  _
                    ByVal Bl_ceppi As String,  _
                    ByVal s_ColLineage() As Byte,  _
                    ByVal s_Generation As Integer,  _
                    ByVal s_GUID As System.Guid,  _
                    ByVal s_Lineage() As Byte) As BlocchiRow
            Dim rowBlocchiRow As BlocchiRow = CType(Me.NewRow,BlocchiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Bl_num, Bl_Data, Bl_Codfor, bl_Partita, Bl_Codart, Bl_Prezz_Blocc, Bl_Qta_Pres, Bl_Totspe, Bl_Part_Chiu, Bl_Numfat, Bl_Datfat, Bl_codreg, Bl_notaspe, Bl_ceppi, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowBlocchiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBlocchiRow)
            Return rowBlocchiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByBl_Codi(ByVal Bl_Codi As Integer) As BlocchiRow
            Return CType(Me.Rows.Find(New Object() {Bl_Codi}),BlocchiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BlocchiDataTable = CType(MyBase.Clone,BlocchiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BlocchiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBl_Codi = MyBase.Columns("Bl_Codi")
            Me.columnBl_num = MyBase.Columns("Bl_num")
            Me.columnBl_Data = MyBase.Columns("Bl_Data")
            Me.columnBl_Codfor = MyBase.Columns("Bl_Codfor")
            Me.columnbl_Partita = MyBase.Columns("bl_Partita")
            Me.columnBl_Codart = MyBase.Columns("Bl_Codart")
            Me.columnBl_Prezz_Blocc = MyBase.Columns("Bl_Prezz_Blocc")
            Me.columnBl_Qta_Pres = MyBase.Columns("Bl_Qta_Pres")
            Me.columnBl_Totspe = MyBase.Columns("Bl_Totspe")
            Me.columnBl_Part_Chiu = MyBase.Columns("Bl_Part_Chiu")
            Me.columnBl_Numfat = MyBase.Columns("Bl_Numfat")
            Me.columnBl_Datfat = MyBase.Columns("Bl_Datfat")
            Me.columnBl_codreg = MyBase.Columns("Bl_codreg")
            Me.columnBl_notaspe = MyBase.Columns("Bl_notaspe")
            Me.columnBl_ceppi = MyBase.Columns("Bl_ceppi")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBl_Codi = New Global.System.Data.DataColumn("Bl_Codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBl_Codi)
            Me.columnBl_num = New Global.System.Data.DataColumn("Bl_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBl_num)
            Me.columnBl_Data = New Global.System.Data.DataColumn("Bl_Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBl_Data)
            Me.columnBl_Codfor = New Global.System.Data.DataColumn("Bl_Codfor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBl_Codfor)
            Me.columnbl_Partita = New Global.System.Data.DataColumn("bl_Partita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbl_Partita)
            Me.columnBl_Codart = New Global.System.Data.DataColumn("Bl_Codart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBl_Codart)
            Me.columnBl_Prezz_Blocc = New Global.System.Data.DataColumn("Bl_Prezz_Blocc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBl_Prezz_Blocc)
            Me.columnBl_Qta_Pres = New Global.System.Data.DataColumn("Bl_Qta_Pres", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBl_Qta_Pres)
            Me.columnBl_Totspe = New Global.System.Data.DataColumn("Bl_Totspe", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBl_Totspe)
            Me.columnBl_Part_Chiu = New Global.System.Data.DataColumn("Bl_Part_Chiu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBl_Part_Chiu)
            Me.columnBl_Numfat = New Global.System.Data.DataColumn("Bl_Numfat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBl_Numfat)
            Me.columnBl_Datfat = New Global.System.Data.DataColumn("Bl_Datfat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBl_Datfat)
            Me.columnBl_codreg = New Global.System.Data.DataColumn("Bl_codreg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBl_codreg)
            Me.columnBl_notaspe = New Global.System.Data.DataColumn("Bl_notaspe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBl_notaspe)
            Me.columnBl_ceppi = New Global.System.Data.DataColumn("Bl_ceppi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBl_ceppi)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBl_Codi}, true))
            Me.columnBl_Codi.AutoIncrement = true
            Me.columnBl_Codi.AllowDBNull = false
            Me.columnBl_Codi.Unique = true
            Me.columnbl_Partita.MaxLength = 200
            Me.columnBl_Codart.MaxLength = 50
            Me.columnBl_Part_Chiu.MaxLength = 1
            Me.columnBl_Numfat.MaxLength = 50
            Me.columnBl_notaspe.MaxLength = 200
            Me.columnBl_ceppi.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBlocchiRow() As BlocchiRow
            Return CType(Me.NewRow,BlocchiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BlocchiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BlocchiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BlocchiRowChangedEvent) Is Nothing) Then
                RaiseEvent BlocchiRowChanged(Me, New BlocchiRowChangeEvent(CType(e.Row,BlocchiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BlocchiRowChangingEvent) Is Nothing) Then
                RaiseEvent BlocchiRowChanging(Me, New BlocchiRowChangeEvent(CType(e.Row,BlocchiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BlocchiRowDeletedEvent) Is Nothing) Then
                RaiseEvent BlocchiRowDeleted(Me, New BlocchiRowChangeEvent(CType(e.Row,BlocchiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BlocchiRowDeletingEvent) Is Nothing) Then
                RaiseEvent BlocchiRowDeleting(Me, New BlocchiRowChangeEvent(CType(e.Row,BlocchiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBlocchiRow(ByVal row As BlocchiRow)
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
            attribute2.FixedValue = "BlocchiDataTable"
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
    
End Class
