Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Causali_MagaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCausali_MagaRow(ByVal CaMa_cama As String, ByVal CaMa_desc As String, ByVal CaMa_Cari As String, ByVal CaMa_Posi As String, ByVal CaMa_Clie As String, ByVal s_ColLineage() As Byte, ByVal s_Generation As Integer, ByVal s_GUID As System.Guid, ByVal s_Lineage() As Byte) As Causali_MagaRow
            Dim rowCausali_MagaRow As Causali_MagaRow = CType(Me.NewRow,Causali_MagaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CaMa_cama, CaMa_desc, CaMa_Cari, CaMa_Posi, CaMa_Clie, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowCausali_MagaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCausali_MagaRow)
            Return rowCausali_MagaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCaMa_codi(ByVal CaMa_codi As Integer) As Causali_MagaRow
            Return CType(Me.Rows.Find(New Object() {CaMa_codi}),Causali_MagaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Causali_MagaDataTable = CType(MyBase.Clone,Causali_MagaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Causali_MagaDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCaMa_codi = MyBase.Columns("CaMa_codi")
            Me.columnCaMa_cama = MyBase.Columns("CaMa_cama")
            Me.columnCaMa_desc = MyBase.Columns("CaMa_desc")
            Me.columnCaMa_Cari = MyBase.Columns("CaMa_Cari")
            Me.columnCaMa_Posi = MyBase.Columns("CaMa_Posi")
            Me.columnCaMa_Clie = MyBase.Columns("CaMa_Clie")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCaMa_codi = New Global.System.Data.DataColumn("CaMa_codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaMa_codi)
            Me.columnCaMa_cama = New Global.System.Data.DataColumn("CaMa_cama", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaMa_cama)
            Me.columnCaMa_desc = New Global.System.Data.DataColumn("CaMa_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaMa_desc)
            Me.columnCaMa_Cari = New Global.System.Data.DataColumn("CaMa_Cari", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaMa_Cari)
            Me.columnCaMa_Posi = New Global.System.Data.DataColumn("CaMa_Posi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaMa_Posi)
            Me.columnCaMa_Clie = New Global.System.Data.DataColumn("CaMa_Clie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaMa_Clie)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCaMa_codi}, true))
            Me.columnCaMa_codi.AutoIncrement = true
            Me.columnCaMa_codi.AllowDBNull = false
            Me.columnCaMa_codi.Unique = true
            Me.columnCaMa_cama.MaxLength = 4
            Me.columnCaMa_desc.MaxLength = 50
            Me.columnCaMa_Cari.MaxLength = 1
            Me.columnCaMa_Posi.MaxLength = 1
            Me.columnCaMa_Clie.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCausali_MagaRow() As Causali_MagaRow
            Return CType(Me.NewRow,Causali_MagaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Causali_MagaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Causali_MagaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Causali_MagaRowChangedEvent) Is Nothing) Then
                RaiseEvent Causali_MagaRowChanged(Me, New Causali_MagaRowChangeEvent(CType(e.Row,Causali_MagaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Causali_MagaRowChangingEvent) Is Nothing) Then
                RaiseEvent Causali_MagaRowChanging(Me, New Causali_MagaRowChangeEvent(CType(e.Row,Causali_MagaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Causali_MagaRowDeletedEvent) Is Nothing) Then
                RaiseEvent Causali_MagaRowDeleted(Me, New Causali_MagaRowChangeEvent(CType(e.Row,Causali_MagaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Causali_MagaRowDeletingEvent) Is Nothing) Then
                RaiseEvent Causali_MagaRowDeleting(Me, New Causali_MagaRowChangeEvent(CType(e.Row,Causali_MagaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCausali_MagaRow(ByVal row As Causali_MagaRow)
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
            attribute2.FixedValue = "Causali_MagaDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ClientiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnA_codi As Global.System.Data.DataColumn
        
        Private columnA_ragi As Global.System.Data.DataColumn
        
        Private columnA_indi As Global.System.Data.DataColumn
        
        Private columnA_capp As Global.System.Data.DataColumn
        
        Private columnA_loca As Global.System.Data.DataColumn
        
        Private columnA_prov As Global.System.Data.DataColumn
        
        Private columnA_codi_nazi As Global.System.Data.DataColumn
        
        Private columnA_tele As Global.System.Data.DataColumn
        
        Private columnA_tel2 As Global.System.Data.DataColumn
        
        Private columnA_faxx As Global.System.Data.DataColumn
        
        Private columnA_fisc As Global.System.Data.DataColumn
        
        Private columnA_ivaa As Global.System.Data.DataColumn
        
        Private columnA_codi_ivaa As Global.System.Data.DataColumn
        
        Private columnA_codi_paga As Global.System.Data.DataColumn
        
        Private columnA_codi_valu As Global.System.Data.DataColumn
        
        Private columnA_codi_banc As Global.System.Data.DataColumn
        
        Private columnA_codi_vend As Global.System.Data.DataColumn
        
        Private columnA_cont As Global.System.Data.DataColumn
        
        Private columnA_codi_spek As Global.System.Data.DataColumn
        
        Private columnA_Fatt_sing As Global.System.Data.DataColumn
        
        Private columnA_Sconto As Global.System.Data.DataColumn
        
        Private columnA_Listino As Global.System.Data.DataColumn
        
        Private columnA_RitAcc As Global.System.Data.DataColumn
        
        Private columnA_Commiss As Global.System.Data.DataColumn
        
        Private columnA_Email As Global.System.Data.DataColumn
        
        Private columnA_nrcomu As Global.System.Data.DataColumn
        
        Private columnA_Datcomu As Global.System.Data.DataColumn
        
        Private columnA_Luospe As Global.System.Data.DataColumn
        
        Private columnA_codi_Age As Global.System.Data.DataColumn
        
        Private columnA_Impass As Global.System.Data.DataColumn
        
        Private columnA_Conto As Global.System.Data.DataColumn
        
        Private columnA_Mastro As Global.System.Data.DataColumn
        
        Private columnA_Tipo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Clienti"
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
        Public ReadOnly Property A_codiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_codi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_ragiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ragi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_indiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_indi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_cappColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_capp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_locaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_loca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_provColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_prov
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_codi_naziColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_codi_nazi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_teleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_tele
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_tel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_tel2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_faxxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_faxx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_fiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_fisc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_ivaaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ivaa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_codi_ivaaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_codi_ivaa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_codi_pagaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_codi_paga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_codi_valuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_codi_valu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_codi_bancColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_codi_banc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_codi_vendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_codi_vend
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_contColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_cont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_codi_spekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_codi_spek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Fatt_singColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Fatt_sing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_ScontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Sconto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_ListinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Listino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_RitAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_RitAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_CommissColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Commiss
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_nrcomuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_nrcomu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_DatcomuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Datcomu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_LuospeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Luospe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_codi_AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_codi_Age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_ImpassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Impass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_ContoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Conto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_MastroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Mastro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Tipo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClientiRow
            Get
                Return CType(Me.Rows(index),ClientiRow)
            End Get
        End Property
        
        Public Event ClientiRowChanging As ClientiRowChangeEventHandler
        
        Public Event ClientiRowChanged As ClientiRowChangeEventHandler
        
        Public Event ClientiRowDeleting As ClientiRowChangeEventHandler
        
        Public Event ClientiRowDeleted As ClientiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddClientiRow(ByVal row As ClientiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddClientiRow( _
                    ByVal A_ragi As String,  _
                    ByVal A_indi As String,  _
                    ByVal A_capp As String,  _
                    ByVal A_loca As String,  _
                    ByVal A_prov As String,  _
                    ByVal A_codi_nazi As String,  _
                    ByVal A_tele As String,  _
                    ByVal A_tel2 As String,  _
                    ByVal A_faxx As String,  _
                    ByVal A_fisc As String,  _
                    ByVal A_ivaa As String,  _
                    ByVal A_codi_ivaa As String,  _
                    ByVal A_codi_paga As Integer,  _
                    ByVal A_codi_valu As String,  _
                    ByVal A_codi_banc As Integer,  _
                    ByVal A_codi_vend As Integer,  _
                    ByVal A_cont As String,  _
                    ByVal A_codi_spek As Integer,  _
                    ByVal A_Fatt_sing As Integer,  _
                    ByVal A_Sconto As Single,  _
                    ByVal A_Listino As String,  _
                    ByVal A_RitAcc As Byte,  _
                    ByVal A_Commiss As Single,  _
                    ByVal A_Email As String,  _
                    ByVal A_nrcomu As String,  _
                    ByVal A_Datcomu As Date,  _
                    ByVal A_Luospe As String,  _
                    ByVal A_codi_Age As Integer,  _
                    ByVal A_Impass As Single,  _
                    ByVal A_Conto As String,  _
                    ByVal A_Mastro As String,  _
                    ByVal A_Tipo As String) As ClientiRow
            Dim rowClientiRow As ClientiRow = CType(Me.NewRow,ClientiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, A_ragi, A_indi, A_capp, A_loca, A_prov, A_codi_nazi, A_tele, A_tel2, A_faxx, A_fisc, A_ivaa, A_codi_ivaa, A_codi_paga, A_codi_valu, A_codi_banc, A_codi_vend, A_cont, A_codi_spek, A_Fatt_sing, A_Sconto, A_Listino, A_RitAcc, A_Commiss, A_Email, A_nrcomu, A_Datcomu, A_Luospe, A_codi_Age, A_Impass, A_Conto, A_Mastro, A_Tipo}
            rowClientiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClientiRow)
            Return rowClientiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByA_codi(ByVal A_codi As Integer) As ClientiRow
            Return CType(Me.Rows.Find(New Object() {A_codi}),ClientiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClientiDataTable = CType(MyBase.Clone,ClientiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClientiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnA_codi = MyBase.Columns("A_codi")
            Me.columnA_ragi = MyBase.Columns("A_ragi")
            Me.columnA_indi = MyBase.Columns("A_indi")
            Me.columnA_capp = MyBase.Columns("A_capp")
            Me.columnA_loca = MyBase.Columns("A_loca")
            Me.columnA_prov = MyBase.Columns("A_prov")
            Me.columnA_codi_nazi = MyBase.Columns("A_codi_nazi")
            Me.columnA_tele = MyBase.Columns("A_tele")
            Me.columnA_tel2 = MyBase.Columns("A_tel2")
            Me.columnA_faxx = MyBase.Columns("A_faxx")
            Me.columnA_fisc = MyBase.Columns("A_fisc")
            Me.columnA_ivaa = MyBase.Columns("A_ivaa")
            Me.columnA_codi_ivaa = MyBase.Columns("A_codi_ivaa")
            Me.columnA_codi_paga = MyBase.Columns("A_codi_paga")
            Me.columnA_codi_valu = MyBase.Columns("A_codi_valu")
            Me.columnA_codi_banc = MyBase.Columns("A_codi_banc")
            Me.columnA_codi_vend = MyBase.Columns("A_codi_vend")
            Me.columnA_cont = MyBase.Columns("A_cont")
            Me.columnA_codi_spek = MyBase.Columns("A_codi_spek")
            Me.columnA_Fatt_sing = MyBase.Columns("A_Fatt_sing")
            Me.columnA_Sconto = MyBase.Columns("A_Sconto")
            Me.columnA_Listino = MyBase.Columns("A_Listino")
            Me.columnA_RitAcc = MyBase.Columns("A_RitAcc")
            Me.columnA_Commiss = MyBase.Columns("A_Commiss")
            Me.columnA_Email = MyBase.Columns("A_Email")
            Me.columnA_nrcomu = MyBase.Columns("A_nrcomu")
            Me.columnA_Datcomu = MyBase.Columns("A_Datcomu")
            Me.columnA_Luospe = MyBase.Columns("A_Luospe")
            Me.columnA_codi_Age = MyBase.Columns("A_codi_Age")
            Me.columnA_Impass = MyBase.Columns("A_Impass")
            Me.columnA_Conto = MyBase.Columns("A_Conto")
            Me.columnA_Mastro = MyBase.Columns("A_Mastro")
            Me.columnA_Tipo = MyBase.Columns("A_Tipo")
        End Sub
        
    End Class
    
End Class
