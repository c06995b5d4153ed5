Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Prima_NotaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public Function NewPrima_NotaRow() As Prima_NotaRow
            Dim rowPrima_NotaRow As Prima_NotaRow = CType(Me.NewRow,Prima_NotaRow)
            Return rowPrima_NotaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Prima_NotaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Prima_NotaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Prima_NotaRowChangedEvent) Is Nothing) Then
                RaiseEvent Prima_NotaRowChanged(Me, New Prima_NotaRowChangeEvent(CType(e.Row,Prima_NotaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Prima_NotaRowChangingEvent) Is Nothing) Then
                RaiseEvent Prima_NotaRowChanging(Me, New Prima_NotaRowChangeEvent(CType(e.Row,Prima_NotaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Prima_NotaRowDeletedEvent) Is Nothing) Then
                RaiseEvent Prima_NotaRowDeleted(Me, New Prima_NotaRowChangeEvent(CType(e.Row,Prima_NotaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Prima_NotaRowDeletingEvent) Is Nothing) Then
                RaiseEvent Prima_NotaRowDeleting(Me, New Prima_NotaRowChangeEvent(CType(e.Row,Prima_NotaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePrima_NotaRow(ByVal row As Prima_NotaRow)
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
            attribute2.FixedValue = "Prima_NotaDataTable"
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
    Partial Public Class Progr_StpDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPr_Anno As Global.System.Data.DataColumn
        
        Private columnPr_Giva As Global.System.Data.DataColumn
        
        Private columnPr_Ultimo As Global.System.Data.DataColumn
        
        Private columns_ColLineage As Global.System.Data.DataColumn
        
        Private columns_Generation As Global.System.Data.DataColumn
        
        Private columns_GUID As Global.System.Data.DataColumn
        
        Private columns_Lineage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Progr_Stp"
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
        Public ReadOnly Property Pr_AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPr_Anno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pr_GivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPr_Giva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pr_UltimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPr_Ultimo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Progr_StpRow
            Get
                Return CType(Me.Rows(index),Progr_StpRow)
            End Get
        End Property
        
        Public Event Progr_StpRowChanging As Progr_StpRowChangeEventHandler
        
        Public Event Progr_StpRowChanged As Progr_StpRowChangeEventHandler
        
        Public Event Progr_StpRowDeleting As Progr_StpRowChangeEventHandler
        
        Public Event Progr_StpRowDeleted As Progr_StpRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProgr_StpRow(ByVal row As Progr_StpRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddProgr_StpRow(ByVal Pr_Anno As String, ByVal Pr_Giva As String, ByVal Pr_Ultimo As Integer, ByVal s_ColLineage() As Byte, ByVal s_Generation As Integer, ByVal s_GUID As Global.System.Guid, ByVal s_Lineage() As Byte) As Progr_StpRow
            Dim rowProgr_StpRow As Progr_StpRow = CType(Me.NewRow,Progr_StpRow)
            Dim columnValuesArray() As Object = New Object() {Pr_Anno, Pr_Giva, Pr_Ultimo, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowProgr_StpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProgr_StpRow)
            Return rowProgr_StpRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPr_AnnoPr_Giva(ByVal Pr_Anno As String, ByVal Pr_Giva As String) As Progr_StpRow
            Return CType(Me.Rows.Find(New Object() {Pr_Anno, Pr_Giva}),Progr_StpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Progr_StpDataTable = CType(MyBase.Clone,Progr_StpDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Progr_StpDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPr_Anno = MyBase.Columns("Pr_Anno")
            Me.columnPr_Giva = MyBase.Columns("Pr_Giva")
            Me.columnPr_Ultimo = MyBase.Columns("Pr_Ultimo")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPr_Anno = New Global.System.Data.DataColumn("Pr_Anno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPr_Anno)
            Me.columnPr_Giva = New Global.System.Data.DataColumn("Pr_Giva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPr_Giva)
            Me.columnPr_Ultimo = New Global.System.Data.DataColumn("Pr_Ultimo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPr_Ultimo)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPr_Anno, Me.columnPr_Giva}, true))
            Me.columnPr_Anno.AllowDBNull = false
            Me.columnPr_Anno.MaxLength = 4
            Me.columnPr_Giva.AllowDBNull = false
            Me.columnPr_Giva.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewProgr_StpRow() As Progr_StpRow
            Dim rowProgr_StpRow As Progr_StpRow = CType(Me.NewRow,Progr_StpRow)
            Return rowProgr_StpRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Progr_StpRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Progr_StpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Progr_StpRowChangedEvent) Is Nothing) Then
                RaiseEvent Progr_StpRowChanged(Me, New Progr_StpRowChangeEvent(CType(e.Row,Progr_StpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Progr_StpRowChangingEvent) Is Nothing) Then
                RaiseEvent Progr_StpRowChanging(Me, New Progr_StpRowChangeEvent(CType(e.Row,Progr_StpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Progr_StpRowDeletedEvent) Is Nothing) Then
                RaiseEvent Progr_StpRowDeleted(Me, New Progr_StpRowChangeEvent(CType(e.Row,Progr_StpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Progr_StpRowDeletingEvent) Is Nothing) Then
                RaiseEvent Progr_StpRowDeleting(Me, New Progr_StpRowChangeEvent(CType(e.Row,Progr_StpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveProgr_StpRow(ByVal row As Progr_StpRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
