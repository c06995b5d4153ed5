Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class piano_contiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPC_ID = New Global.System.Data.DataColumn("PC_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_ID)
            Me.columnPC_GRUP = New Global.System.Data.DataColumn("PC_GRUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_GRUP)
            Me.columnPC_CONT = New Global.System.Data.DataColumn("PC_CONT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_CONT)
            Me.columnPC_SCON = New Global.System.Data.DataColumn("PC_SCON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_SCON)
            Me.columnPC_DESC = New Global.System.Data.DataColumn("PC_DESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_DESC)
            Me.columnPC_PATR = New Global.System.Data.DataColumn("PC_PATR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_PATR)
            Me.columnPC_IMPU = New Global.System.Data.DataColumn("PC_IMPU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_IMPU)
            Me.columnPC_CEE_SEZ = New Global.System.Data.DataColumn("PC_CEE_SEZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_CEE_SEZ)
            Me.columnPC_CEE_MAIUS = New Global.System.Data.DataColumn("PC_CEE_MAIUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_CEE_MAIUS)
            Me.columnPC_CEE_ROMAN = New Global.System.Data.DataColumn("PC_CEE_ROMAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_CEE_ROMAN)
            Me.columnPC_CEE_ARABO = New Global.System.Data.DataColumn("PC_CEE_ARABO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_CEE_ARABO)
            Me.columnPC_CEE_MINUS = New Global.System.Data.DataColumn("PC_CEE_MINUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC_CEE_MINUS)
            Me.columnPc_Tipo = New Global.System.Data.DataColumn("Pc_Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPc_Tipo)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPC_ID}, true))
            Me.columnPC_ID.AutoIncrement = true
            Me.columnPC_ID.AllowDBNull = false
            Me.columnPC_ID.Unique = true
            Me.columnPC_GRUP.MaxLength = 2
            Me.columnPC_CONT.MaxLength = 2
            Me.columnPC_SCON.MaxLength = 5
            Me.columnPC_DESC.MaxLength = 100
            Me.columnPC_PATR.MaxLength = 1
            Me.columnPC_IMPU.MaxLength = 1
            Me.columnPC_CEE_SEZ.MaxLength = 1
            Me.columnPC_CEE_MAIUS.MaxLength = 1
            Me.columnPC_CEE_ROMAN.MaxLength = 4
            Me.columnPC_CEE_ARABO.MaxLength = 2
            Me.columnPC_CEE_MINUS.MaxLength = 1
            Me.columnPc_Tipo.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newpiano_contiRow() As piano_contiRow
            Dim rowpiano_contiRow As piano_contiRow = CType(Me.NewRow,piano_contiRow)
            Return rowpiano_contiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New piano_contiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(piano_contiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.piano_contiRowChangedEvent) Is Nothing) Then
                RaiseEvent piano_contiRowChanged(Me, New piano_contiRowChangeEvent(CType(e.Row,piano_contiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.piano_contiRowChangingEvent) Is Nothing) Then
                RaiseEvent piano_contiRowChanging(Me, New piano_contiRowChangeEvent(CType(e.Row,piano_contiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.piano_contiRowDeletedEvent) Is Nothing) Then
                RaiseEvent piano_contiRowDeleted(Me, New piano_contiRowChangeEvent(CType(e.Row,piano_contiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.piano_contiRowDeletingEvent) Is Nothing) Then
                RaiseEvent piano_contiRowDeleting(Me, New piano_contiRowChangeEvent(CType(e.Row,piano_contiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removepiano_contiRow(ByVal row As piano_contiRow)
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
            attribute2.FixedValue = "piano_contiDataTable"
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
    Partial Public Class Prima_Nota__OldDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPn_Codi As Global.System.Data.DataColumn
        
        Private columnPn_Regi As Global.System.Data.DataColumn
        
        Private columnPn_Tipo As Global.System.Data.DataColumn
        
        Private columnPn_Data_Reg As Global.System.Data.DataColumn
        
        Private columnPn_Num_Reg As Global.System.Data.DataColumn
        
        Private columnPn_Giva As Global.System.Data.DataColumn
        
        Private columnPn_TipFatt As Global.System.Data.DataColumn
        
        Private columnPn_Data_Docu As Global.System.Data.DataColumn
        
        Private columnPn_Num_Docu As Global.System.Data.DataColumn
        
        Private columnPn_Causale As Global.System.Data.DataColumn
        
        Private columnPn_Paga As Global.System.Data.DataColumn
        
        Private columnPn_Ana As Global.System.Data.DataColumn
        
        Private columnPn_Riga As Global.System.Data.DataColumn
        
        Private columnPn_Conto As Global.System.Data.DataColumn
        
        Private columnPn_Dare As Global.System.Data.DataColumn
        
        Private columnPn_Avere As Global.System.Data.DataColumn
        
        Private columnPn_Desc As Global.System.Data.DataColumn
        
        Private columnPn_Cod_Iva As Global.System.Data.DataColumn
        
        Private columnPn_Tip_Rig As Global.System.Data.DataColumn
        
        Private columnPn_Rig_Col As Global.System.Data.DataColumn
        
        Private columnPn_Rig_Col_inde As Global.System.Data.DataColumn
        
        Private columnPn_Fatt_Colle As Global.System.Data.DataColumn
        
        Private columnPn_Flg_Iva As Global.System.Data.DataColumn
        
        Private columnPn_Flg_Gio As Global.System.Data.DataColumn
        
        Private columnPn_Prog_Gio As Global.System.Data.DataColumn
        
        Private columns_ColLineage As Global.System.Data.DataColumn
        
        Private columns_Generation As Global.System.Data.DataColumn
        
        Private columns_GUID As Global.System.Data.DataColumn
        
        Private columns_Lineage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Prima Nota _Old"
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
        Public ReadOnly Property Pn_CodiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Codi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_RegiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Regi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Tipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_Data_RegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Data_Reg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_Num_RegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Num_Reg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_GivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Giva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_TipFattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_TipFatt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_Data_DocuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Data_Docu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_Num_DocuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Num_Docu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_CausaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Causale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_PagaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Paga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_AnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Ana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_RigaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Riga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_ContoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Conto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_DareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Dare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_AvereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Avere
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_Cod_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Cod_Iva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_Tip_RigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Tip_Rig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_Rig_ColColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Rig_Col
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_Rig_Col_indeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Rig_Col_inde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_Fatt_ColleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Fatt_Colle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_Flg_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Flg_Iva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_Flg_GioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Flg_Gio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pn_Prog_GioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPn_Prog_Gio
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Prima_Nota__OldRow
            Get
                Return CType(Me.Rows(index),Prima_Nota__OldRow)
            End Get
        End Property
        
        Public Event Prima_Nota__OldRowChanging As Prima_Nota__OldRowChangeEventHandler
        
        Public Event Prima_Nota__OldRowChanged As Prima_Nota__OldRowChangeEventHandler
        
        Public Event Prima_Nota__OldRowDeleting As Prima_Nota__OldRowChangeEventHandler
        
        Public Event Prima_Nota__OldRowDeleted As Prima_Nota__OldRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPrima_Nota__OldRow(ByVal row As Prima_Nota__OldRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPrima_Nota__OldRow(ByVal Pn_Regi As Integer, ByVal Pn_Tipo As String, ByVal Pn_Data_Reg As Date, ByVal Pn_Num_Reg As Integer, ByVal Pn_Giva As String, ByVal Pn_TipFatt As String, ByVal Pn_Data_Docu As Date, ByVal Pn_Num_Docu As String, ByVal Pn_Causale As String, ByVal Pn_Paga As Integer, ByVal Pn_Ana As Integer, ByVal Pn_Riga As Integer, ByVal Pn_Conto As String, ByVal Pn_Dare As Decimal, ByVal Pn_Avere As Decimal, ByVal Pn_Desc As String, ByVal Pn_Cod_Iva As String, ByVal Pn_Tip_Rig As String, ByVal Pn_Rig_Col As Integer, ByVal Pn_Rig_Col_inde As Integer, ByVal Pn_Fatt_Colle As Integer, ByVal Pn_Flg_Iva As Byte, ByVal Pn_Flg_Gio As Byte, ByVal Pn_Prog_Gio As Integer, ByVal s_ColLineage() As Byte, ByVal s_Generation As Integer, ByVal s_GUID As Global.System.Guid, ByVal s_Lineage() As Byte) As Prima_Nota__OldRow
            Dim rowPrima_Nota__OldRow As Prima_Nota__OldRow = CType(Me.NewRow,Prima_Nota__OldRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Pn_Regi, Pn_Tipo, Pn_Data_Reg, Pn_Num_Reg, Pn_Giva, Pn_TipFatt, Pn_Data_Docu, Pn_Num_Docu, Pn_Causale, Pn_Paga, Pn_Ana, Pn_Riga, Pn_Conto, Pn_Dare, Pn_Avere, Pn_Desc, Pn_Cod_Iva, Pn_Tip_Rig, Pn_Rig_Col, Pn_Rig_Col_inde, Pn_Fatt_Colle, Pn_Flg_Iva, Pn_Flg_Gio, Pn_Prog_Gio, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowPrima_Nota__OldRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPrima_Nota__OldRow)
            Return rowPrima_Nota__OldRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPn_Codi(ByVal Pn_Codi As Integer) As Prima_Nota__OldRow
            Return CType(Me.Rows.Find(New Object() {Pn_Codi}),Prima_Nota__OldRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Prima_Nota__OldDataTable = CType(MyBase.Clone,Prima_Nota__OldDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Prima_Nota__OldDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPn_Codi = MyBase.Columns("Pn_Codi")
            Me.columnPn_Regi = MyBase.Columns("Pn_Regi")
            Me.columnPn_Tipo = MyBase.Columns("Pn_Tipo")
            Me.columnPn_Data_Reg = MyBase.Columns("Pn_Data_Reg")
            Me.columnPn_Num_Reg = MyBase.Columns("Pn_Num_Reg")
            Me.columnPn_Giva = MyBase.Columns("Pn_Giva")
            Me.columnPn_TipFatt = MyBase.Columns("Pn_TipFatt")
            Me.columnPn_Data_Docu = MyBase.Columns("Pn_Data_Docu")
            Me.columnPn_Num_Docu = MyBase.Columns("Pn_Num_Docu")
            Me.columnPn_Causale = MyBase.Columns("Pn_Causale")
            Me.columnPn_Paga = MyBase.Columns("Pn_Paga")
            Me.columnPn_Ana = MyBase.Columns("Pn_Ana")
            Me.columnPn_Riga = MyBase.Columns("Pn_Riga")
            Me.columnPn_Conto = MyBase.Columns("Pn_Conto")
            Me.columnPn_Dare = MyBase.Columns("Pn_Dare")
            Me.columnPn_Avere = MyBase.Columns("Pn_Avere")
            Me.columnPn_Desc = MyBase.Columns("Pn_Desc")
            Me.columnPn_Cod_Iva = MyBase.Columns("Pn_Cod_Iva")
            Me.columnPn_Tip_Rig = MyBase.Columns("Pn_Tip_Rig")
            Me.columnPn_Rig_Col = MyBase.Columns("Pn_Rig_Col")
            Me.columnPn_Rig_Col_inde = MyBase.Columns("Pn_Rig_Col_inde")
            Me.columnPn_Fatt_Colle = MyBase.Columns("Pn_Fatt_Colle")
            Me.columnPn_Flg_Iva = MyBase.Columns("Pn_Flg_Iva")
            Me.columnPn_Flg_Gio = MyBase.Columns("Pn_Flg_Gio")
            Me.columnPn_Prog_Gio = MyBase.Columns("Pn_Prog_Gio")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub
        
    End Class
    
End Class
