Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Prima_Nota__OldDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPn_Codi = New Global.System.Data.DataColumn("Pn_Codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Codi)
            Me.columnPn_Regi = New Global.System.Data.DataColumn("Pn_Regi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Regi)
            Me.columnPn_Tipo = New Global.System.Data.DataColumn("Pn_Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Tipo)
            Me.columnPn_Data_Reg = New Global.System.Data.DataColumn("Pn_Data_Reg", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Data_Reg)
            Me.columnPn_Num_Reg = New Global.System.Data.DataColumn("Pn_Num_Reg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Num_Reg)
            Me.columnPn_Giva = New Global.System.Data.DataColumn("Pn_Giva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Giva)
            Me.columnPn_TipFatt = New Global.System.Data.DataColumn("Pn_TipFatt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_TipFatt)
            Me.columnPn_Data_Docu = New Global.System.Data.DataColumn("Pn_Data_Docu", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Data_Docu)
            Me.columnPn_Num_Docu = New Global.System.Data.DataColumn("Pn_Num_Docu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Num_Docu)
            Me.columnPn_Causale = New Global.System.Data.DataColumn("Pn_Causale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Causale)
            Me.columnPn_Paga = New Global.System.Data.DataColumn("Pn_Paga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Paga)
            Me.columnPn_Ana = New Global.System.Data.DataColumn("Pn_Ana", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Ana)
            Me.columnPn_Riga = New Global.System.Data.DataColumn("Pn_Riga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Riga)
            Me.columnPn_Conto = New Global.System.Data.DataColumn("Pn_Conto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Conto)
            Me.columnPn_Dare = New Global.System.Data.DataColumn("Pn_Dare", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Dare)
            Me.columnPn_Avere = New Global.System.Data.DataColumn("Pn_Avere", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Avere)
            Me.columnPn_Desc = New Global.System.Data.DataColumn("Pn_Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Desc)
            Me.columnPn_Cod_Iva = New Global.System.Data.DataColumn("Pn_Cod_Iva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Cod_Iva)
            Me.columnPn_Tip_Rig = New Global.System.Data.DataColumn("Pn_Tip_Rig", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Tip_Rig)
            Me.columnPn_Rig_Col = New Global.System.Data.DataColumn("Pn_Rig_Col", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Rig_Col)
            Me.columnPn_Rig_Col_inde = New Global.System.Data.DataColumn("Pn_Rig_Col_inde", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Rig_Col_inde)
            Me.columnPn_Fatt_Colle = New Global.System.Data.DataColumn("Pn_Fatt_Colle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Fatt_Colle)
            Me.columnPn_Flg_Iva = New Global.System.Data.DataColumn("Pn_Flg_Iva", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Flg_Iva)
            Me.columnPn_Flg_Gio = New Global.System.Data.DataColumn("Pn_Flg_Gio", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Flg_Gio)
            Me.columnPn_Prog_Gio = New Global.System.Data.DataColumn("Pn_Prog_Gio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPn_Prog_Gio)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPn_Codi}, true))
            Me.columnPn_Codi.AutoIncrement = true
            Me.columnPn_Codi.AllowDBNull = false
            Me.columnPn_Codi.Unique = true
            Me.columnPn_Tipo.MaxLength = 1
            Me.columnPn_Giva.MaxLength = 5
            Me.columnPn_TipFatt.MaxLength = 1
            Me.columnPn_Num_Docu.MaxLength = 10
            Me.columnPn_Causale.MaxLength = 4
            Me.columnPn_Conto.MaxLength = 9
            Me.columnPn_Desc.MaxLength = 100
            Me.columnPn_Cod_Iva.MaxLength = 5
            Me.columnPn_Tip_Rig.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPrima_Nota__OldRow() As Prima_Nota__OldRow
            Return CType(Me.NewRow,Prima_Nota__OldRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Prima_Nota__OldRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Prima_Nota__OldRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Prima_Nota__OldRowChangedEvent) Is Nothing) Then
                RaiseEvent Prima_Nota__OldRowChanged(Me, New Prima_Nota__OldRowChangeEvent(CType(e.Row,Prima_Nota__OldRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Prima_Nota__OldRowChangingEvent) Is Nothing) Then
                RaiseEvent Prima_Nota__OldRowChanging(Me, New Prima_Nota__OldRowChangeEvent(CType(e.Row,Prima_Nota__OldRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Prima_Nota__OldRowDeletedEvent) Is Nothing) Then
                RaiseEvent Prima_Nota__OldRowDeleted(Me, New Prima_Nota__OldRowChangeEvent(CType(e.Row,Prima_Nota__OldRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Prima_Nota__OldRowDeletingEvent) Is Nothing) Then
                RaiseEvent Prima_Nota__OldRowDeleting(Me, New Prima_Nota__OldRowChangeEvent(CType(e.Row,Prima_Nota__OldRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePrima_Nota__OldRow(ByVal row As Prima_Nota__OldRow)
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
            attribute2.FixedValue = "Prima_Nota__OldDataTable"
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
    Partial Public Class Prima_NotaDataTable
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
            Me.TableName = "Prima_Nota"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Prima_NotaRow
            Get
                Return CType(Me.Rows(index),Prima_NotaRow)
            End Get
        End Property
        
        Public Event Prima_NotaRowChanging As Prima_NotaRowChangeEventHandler
        
        Public Event Prima_NotaRowChanged As Prima_NotaRowChangeEventHandler
        
        Public Event Prima_NotaRowDeleting As Prima_NotaRowChangeEventHandler
        
        Public Event Prima_NotaRowDeleted As Prima_NotaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPrima_NotaRow(ByVal row As Prima_NotaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPrima_NotaRow( _
                    ByVal Pn_Regi As Integer,  _
                    ByVal Pn_Tipo As String,  _
                    ByVal Pn_Data_Reg As Date,  _
                    ByVal Pn_Num_Reg As Integer,  _
                    ByVal Pn_Giva As String,  _
                    ByVal Pn_TipFatt As String,  _
                    ByVal Pn_Data_Docu As Date,  _
                    ByVal Pn_Num_Docu As String,  _
                    ByVal Pn_Causale As String,  _
                    ByVal Pn_Paga As Integer,  _
                    ByVal Pn_Ana As Integer,  _
                    ByVal Pn_Riga As Integer,  _
                    ByVal Pn_Conto As String,  _
                    ByVal Pn_Dare As Decimal,  _
                    ByVal Pn_Avere As Decimal,  _
                    ByVal Pn_Desc As String,  _
                    ByVal Pn_Cod_Iva As String,  _
                    ByVal Pn_Tip_Rig As String,  _
                    ByVal Pn_Rig_Col As Integer,  _
                    ByVal Pn_Rig_Col_inde As Integer,  _
                    ByVal Pn_Fatt_Colle As Integer,  _
                    ByVal Pn_Flg_Iva As Byte,  _
                    ByVal Pn_Flg_Gio As Byte,  _
                    ByVal Pn_Prog_Gio As Integer,  _
                    ByVal s_ColLineage() As Byte,  _
                    ByVal s_Generation As Integer,  _
                    ByVal s_GUID As Global.System.Guid,  _
                    ByVal s_Lineage() As Byte) As Prima_NotaRow
            Dim rowPrima_NotaRow As Prima_NotaRow = CType(Me.NewRow,Prima_NotaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Pn_Regi, Pn_Tipo, Pn_Data_Reg, Pn_Num_Reg, Pn_Giva, Pn_TipFatt, Pn_Data_Docu, Pn_Num_Docu, Pn_Causale, Pn_Paga, Pn_Ana, Pn_Riga, Pn_Conto, Pn_Dare, Pn_Avere, Pn_Desc, Pn_Cod_Iva, Pn_Tip_Rig, Pn_Rig_Col, Pn_Rig_Col_inde, Pn_Fatt_Colle, Pn_Flg_Iva, Pn_Flg_Gio, Pn_Prog_Gio, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowPrima_NotaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPrima_NotaRow)
            Return rowPrima_NotaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPn_Codi(ByVal Pn_Codi As Integer) As Prima_NotaRow
            Return CType(Me.Rows.Find(New Object() {Pn_Codi}),Prima_NotaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Prima_NotaDataTable = CType(MyBase.Clone,Prima_NotaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Prima_NotaDataTable()
        End Function
        
    End Class
    
End Class
