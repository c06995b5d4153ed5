Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FamiglieDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFami_codi As Global.System.Data.DataColumn
        
        Private columnFami_codi_line As Global.System.Data.DataColumn
        
        Private columnFami_desc As Global.System.Data.DataColumn
        
        Private columnFami_Cod_int As Global.System.Data.DataColumn
        
        Private columns_ColLineage As Global.System.Data.DataColumn
        
        Private columns_Generation As Global.System.Data.DataColumn
        
        Private columns_GUID As Global.System.Data.DataColumn
        
        Private columns_Lineage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFami_codi = New Global.System.Data.DataColumn("Fami_codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFami_codi)
            Me.columnFami_codi_line = New Global.System.Data.DataColumn("Fami_codi_line", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFami_codi_line)
            Me.columnFami_desc = New Global.System.Data.DataColumn("Fami_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFami_desc)
            Me.columnFami_Cod_int = New Global.System.Data.DataColumn("Fami_Cod_int", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFami_Cod_int)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFami_codi}, true))
            Me.columnFami_codi.AutoIncrement = true
            Me.columnFami_codi.AllowDBNull = false
            Me.columnFami_codi.Unique = true
            Me.columnFami_desc.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFamiglieRow() As FamiglieRow
            Return CType(Me.NewRow,FamiglieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FamiglieRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FamiglieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FamiglieRowChangedEvent) Is Nothing) Then
                RaiseEvent FamiglieRowChanged(Me, New FamiglieRowChangeEvent(CType(e.Row,FamiglieRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FamiglieRowChangingEvent) Is Nothing) Then
                RaiseEvent FamiglieRowChanging(Me, New FamiglieRowChangeEvent(CType(e.Row,FamiglieRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FamiglieRowDeletedEvent) Is Nothing) Then
                RaiseEvent FamiglieRowDeleted(Me, New FamiglieRowChangeEvent(CType(e.Row,FamiglieRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FamiglieRowDeletingEvent) Is Nothing) Then
                RaiseEvent FamiglieRowDeleting(Me, New FamiglieRowChangeEvent(CType(e.Row,FamiglieRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFamiglieRow(ByVal row As FamiglieRow)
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
            attribute2.FixedValue = "FamiglieDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FattureDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFatt_codi As Global.System.Data.DataColumn
        
        Private columnFatt_Tipo As Global.System.Data.DataColumn
        
        Private columnFatt_nume As Global.System.Data.DataColumn
        
        Private columnFatt_data As Global.System.Data.DataColumn
        
        Private columnFatt_codi_clie As Global.System.Data.DataColumn
        
        Private columnFatt_clie_ragi As Global.System.Data.DataColumn
        
        Private columnFatt_clie_indi As Global.System.Data.DataColumn
        
        Private columnFatt_clie_calo As Global.System.Data.DataColumn
        
        Private columnFatt_clie_nazi As Global.System.Data.DataColumn
        
        Private columnFatt_dest_ragi As Global.System.Data.DataColumn
        
        Private columnFatt_dest_indi As Global.System.Data.DataColumn
        
        Private columnFatt_dest_calo As Global.System.Data.DataColumn
        
        Private columnFatt_dest_nazi As Global.System.Data.DataColumn
        
        Private columnFatt_codi_valu As Global.System.Data.DataColumn
        
        Private columnFatt_desc_valu As Global.System.Data.DataColumn
        
        Private columnFatt_valu_valu As Global.System.Data.DataColumn
        
        Private columnFatt_codi_paga As Global.System.Data.DataColumn
        
        Private columnFatt_desc_paga As Global.System.Data.DataColumn
        
        Private columnFatt_desc_vend As Global.System.Data.DataColumn
        
        Private columnFatt_tras As Global.System.Data.DataColumn
        
        Private columnFatt_codi_tras As Global.System.Data.DataColumn
        
        Private columnFatt_data_iniz As Global.System.Data.DataColumn
        
        Private columnFatt_aspe As Global.System.Data.DataColumn
        
        Private columnFatt_codi_Fatt As Global.System.Data.DataColumn
        
        Private columnFatt_coll As Global.System.Data.DataColumn
        
        Private columnFatt_codi_iva As Global.System.Data.DataColumn
        
        Private columnFatt_caus_tras As Global.System.Data.DataColumn
        
        Private columnFatt_clie_fisc As Global.System.Data.DataColumn
        
        Private columnFatt_Generata As Global.System.Data.DataColumn
        
        Private columnFatt_Magazzino As Global.System.Data.DataColumn
        
        Private columnFatt_ddt As Global.System.Data.DataColumn
        
        Private columnFatt_ddt_data As Global.System.Data.DataColumn
        
        Private columnFatt_cont_Mov As Global.System.Data.DataColumn
        
        Private columnFatt_Scocom As Global.System.Data.DataColumn
        
        Private columnFatt_perscocom As Global.System.Data.DataColumn
        
        Private columnFatt_Targa As Global.System.Data.DataColumn
        
        Private columnFatt_Nomve1 As Global.System.Data.DataColumn
        
        Private columnFatt_Nomve2 As Global.System.Data.DataColumn
        
        Private columnFatt_Nomve3 As Global.System.Data.DataColumn
        
        Private columnFatt_Container As Global.System.Data.DataColumn
        
        Private columnFatt_Sigillo As Global.System.Data.DataColumn
        
        Private columnFatt_Ryan As Global.System.Data.DataColumn
        
        Private columnFatt_Partenza As Global.System.Data.DataColumn
        
        Private columnFatt_Arrivo As Global.System.Data.DataColumn
        
        Private columnFatt_Libero As Global.System.Data.DataColumn
        
        Private columnFatt_Implib As Global.System.Data.DataColumn
        
        Private columnFatt_Liber1 As Global.System.Data.DataColumn
        
        Private columnFatt_Implib1 As Global.System.Data.DataColumn
        
        Private columnFatt_Liber2 As Global.System.Data.DataColumn
        
        Private columnFatt_Implib2 As Global.System.Data.DataColumn
        
        Private columnFatt_num_prof As Global.System.Data.DataColumn
        
        Private columnFatt_data_prof As Global.System.Data.DataColumn
        
        Private columnFatt_codi_Banc As Global.System.Data.DataColumn
        
        Private columnFatt_consegna As Global.System.Data.DataColumn
        
        Private columnFatt_porto As Global.System.Data.DataColumn
        
        Private columnFatt_note As Global.System.Data.DataColumn
        
        Private columnFatt_peso As Global.System.Data.DataColumn
        
        Private columnFatt_ora_iniz As Global.System.Data.DataColumn
        
        Private columnFatt_ped_dare As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Fatture"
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
        Public ReadOnly Property Fatt_codiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_codi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_Tipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_numeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_nume
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_data
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_codi_clieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_codi_clie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_clie_ragiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_clie_ragi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_clie_indiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_clie_indi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_clie_caloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_clie_calo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_clie_naziColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_clie_nazi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_dest_ragiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_dest_ragi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_dest_indiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_dest_indi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_dest_caloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_dest_calo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_dest_naziColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_dest_nazi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_codi_valuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_codi_valu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_desc_valuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_desc_valu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_valu_valuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_valu_valu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_codi_pagaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_codi_paga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_desc_pagaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_desc_paga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_desc_vendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_desc_vend
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_trasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_tras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_codi_trasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_codi_tras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_data_inizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_data_iniz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_aspeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_aspe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_codi_FattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_codi_Fatt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_collColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_coll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_codi_ivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_codi_iva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_caus_trasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_caus_tras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_clie_fiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_clie_fisc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_GenerataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_Generata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_MagazzinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_Magazzino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_ddtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_ddt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_ddt_dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_ddt_data
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_cont_MovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_cont_Mov
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_ScocomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_Scocom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_perscocomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_perscocom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_TargaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_Targa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_Nomve1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_Nomve1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_Nomve2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_Nomve2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_Nomve3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_Nomve3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_ContainerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_Container
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_SigilloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_Sigillo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_RyanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_Ryan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_PartenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_Partenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_ArrivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_Arrivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_LiberoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_Libero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_ImplibColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_Implib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_Liber1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_Liber1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_Implib1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_Implib1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_Liber2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_Liber2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_Implib2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_Implib2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_num_profColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_num_prof
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_data_profColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_data_prof
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_codi_BancColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_codi_Banc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_consegnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_consegna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_portoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_porto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_noteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_note
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_pesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_peso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_ora_inizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_ora_iniz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fatt_ped_dareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatt_ped_dare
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FattureRow
            Get
                Return CType(Me.Rows(index),FattureRow)
            End Get
        End Property
        
        Public Event FattureRowChanging As FattureRowChangeEventHandler
        
        Public Event FattureRowChanged As FattureRowChangeEventHandler
        
        Public Event FattureRowDeleting As FattureRowChangeEventHandler
        
        Public Event FattureRowDeleted As FattureRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFattureRow(ByVal row As FattureRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
