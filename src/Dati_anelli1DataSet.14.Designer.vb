Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClientiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnA_codi = New Global.System.Data.DataColumn("A_codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_codi)
            Me.columnA_ragi = New Global.System.Data.DataColumn("A_ragi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ragi)
            Me.columnA_indi = New Global.System.Data.DataColumn("A_indi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_indi)
            Me.columnA_capp = New Global.System.Data.DataColumn("A_capp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_capp)
            Me.columnA_loca = New Global.System.Data.DataColumn("A_loca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_loca)
            Me.columnA_prov = New Global.System.Data.DataColumn("A_prov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_prov)
            Me.columnA_codi_nazi = New Global.System.Data.DataColumn("A_codi_nazi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_codi_nazi)
            Me.columnA_tele = New Global.System.Data.DataColumn("A_tele", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_tele)
            Me.columnA_tel2 = New Global.System.Data.DataColumn("A_tel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_tel2)
            Me.columnA_faxx = New Global.System.Data.DataColumn("A_faxx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_faxx)
            Me.columnA_fisc = New Global.System.Data.DataColumn("A_fisc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_fisc)
            Me.columnA_ivaa = New Global.System.Data.DataColumn("A_ivaa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ivaa)
            Me.columnA_codi_ivaa = New Global.System.Data.DataColumn("A_codi_ivaa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_codi_ivaa)
            Me.columnA_codi_paga = New Global.System.Data.DataColumn("A_codi_paga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_codi_paga)
            Me.columnA_codi_valu = New Global.System.Data.DataColumn("A_codi_valu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_codi_valu)
            Me.columnA_codi_banc = New Global.System.Data.DataColumn("A_codi_banc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_codi_banc)
            Me.columnA_codi_vend = New Global.System.Data.DataColumn("A_codi_vend", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_codi_vend)
            Me.columnA_cont = New Global.System.Data.DataColumn("A_cont", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_cont)
            Me.columnA_codi_spek = New Global.System.Data.DataColumn("A_codi_spek", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_codi_spek)
            Me.columnA_Fatt_sing = New Global.System.Data.DataColumn("A_Fatt_sing", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Fatt_sing)
            Me.columnA_Sconto = New Global.System.Data.DataColumn("A_Sconto", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Sconto)
            Me.columnA_Listino = New Global.System.Data.DataColumn("A_Listino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Listino)
            Me.columnA_RitAcc = New Global.System.Data.DataColumn("A_RitAcc", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_RitAcc)
            Me.columnA_Commiss = New Global.System.Data.DataColumn("A_Commiss", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Commiss)
            Me.columnA_Email = New Global.System.Data.DataColumn("A_Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Email)
            Me.columnA_nrcomu = New Global.System.Data.DataColumn("A_nrcomu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_nrcomu)
            Me.columnA_Datcomu = New Global.System.Data.DataColumn("A_Datcomu", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Datcomu)
            Me.columnA_Luospe = New Global.System.Data.DataColumn("A_Luospe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Luospe)
            Me.columnA_codi_Age = New Global.System.Data.DataColumn("A_codi_Age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_codi_Age)
            Me.columnA_Impass = New Global.System.Data.DataColumn("A_Impass", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Impass)
            Me.columnA_Conto = New Global.System.Data.DataColumn("A_Conto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Conto)
            Me.columnA_Mastro = New Global.System.Data.DataColumn("A_Mastro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Mastro)
            Me.columnA_Tipo = New Global.System.Data.DataColumn("A_Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Tipo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnA_codi}, true))
            Me.columnA_codi.AutoIncrement = true
            Me.columnA_codi.AllowDBNull = false
            Me.columnA_codi.Unique = true
            Me.columnA_ragi.MaxLength = 100
            Me.columnA_indi.MaxLength = 100
            Me.columnA_capp.MaxLength = 7
            Me.columnA_loca.MaxLength = 100
            Me.columnA_prov.MaxLength = 4
            Me.columnA_codi_nazi.MaxLength = 4
            Me.columnA_tele.MaxLength = 50
            Me.columnA_tel2.MaxLength = 50
            Me.columnA_faxx.MaxLength = 50
            Me.columnA_fisc.MaxLength = 20
            Me.columnA_ivaa.MaxLength = 12
            Me.columnA_codi_ivaa.MaxLength = 5
            Me.columnA_codi_valu.MaxLength = 5
            Me.columnA_cont.MaxLength = 50
            Me.columnA_Listino.MaxLength = 5
            Me.columnA_Email.MaxLength = 50
            Me.columnA_nrcomu.MaxLength = 10
            Me.columnA_Luospe.MaxLength = 50
            Me.columnA_Conto.MaxLength = 9
            Me.columnA_Mastro.MaxLength = 4
            Me.columnA_Tipo.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewClientiRow() As ClientiRow
            Dim rowClientiRow As ClientiRow = CType(Me.NewRow,ClientiRow)
            Return rowClientiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClientiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClientiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ClientiRowChangedEvent) Is Nothing) Then
                RaiseEvent ClientiRowChanged(Me, New ClientiRowChangeEvent(CType(e.Row,ClientiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ClientiRowChangingEvent) Is Nothing) Then
                RaiseEvent ClientiRowChanging(Me, New ClientiRowChangeEvent(CType(e.Row,ClientiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ClientiRowDeletedEvent) Is Nothing) Then
                RaiseEvent ClientiRowDeleted(Me, New ClientiRowChangeEvent(CType(e.Row,ClientiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ClientiRowDeletingEvent) Is Nothing) Then
                RaiseEvent ClientiRowDeleting(Me, New ClientiRowChangeEvent(CType(e.Row,ClientiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveClientiRow(ByVal row As ClientiRow)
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
            attribute2.FixedValue = "ClientiDataTable"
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
    Partial Public Class Clienti_aaDataTable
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
        
        Private columns_ColLineage As Global.System.Data.DataColumn
        
        Private columns_Generation As Global.System.Data.DataColumn
        
        Private columns_GUID As Global.System.Data.DataColumn
        
        Private columns_Lineage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Clienti_aa"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Clienti_aaRow
            Get
                Return CType(Me.Rows(index),Clienti_aaRow)
            End Get
        End Property
        
        Public Event Clienti_aaRowChanging As Clienti_aaRowChangeEventHandler
        
        Public Event Clienti_aaRowChanged As Clienti_aaRowChangeEventHandler
        
        Public Event Clienti_aaRowDeleting As Clienti_aaRowChangeEventHandler
        
        Public Event Clienti_aaRowDeleted As Clienti_aaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddClienti_aaRow(ByVal row As Clienti_aaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddClienti_aaRow(ByVal A_ragi As String, ByVal A_indi As String, ByVal A_capp As String, ByVal A_loca As String, ByVal A_prov As String, ByVal A_codi_nazi As String, ByVal A_tele As String, ByVal A_tel2 As String, ByVal A_faxx As String, ByVal A_fisc As String, ByVal A_ivaa As String, ByVal A_codi_ivaa As String, ByVal A_codi_paga As Integer, ByVal A_codi_valu As String, ByVal A_codi_banc As Integer, ByVal A_codi_vend As Integer, ByVal A_cont As String, ByVal A_codi_spek As Integer, ByVal A_Fatt_sing As Integer, ByVal A_Sconto As Single, ByVal A_Listino As String, ByVal A_RitAcc As Byte, ByVal A_Commiss As Single, ByVal A_Email As String, ByVal A_nrcomu As String, ByVal A_Datcomu As Date, ByVal A_Luospe As String, ByVal A_codi_Age As Integer, ByVal A_Impass As Single, ByVal A_Conto As String, ByVal A_Mastro As String, ByVal A_Tipo As String, ByVal s_ColLineage() As Byte, ByVal s_Generation As Integer, ByVal s_GUID As Global.System.Guid, ByVal s_Lineage() As Byte) As Clienti_aaRow
            Dim rowClienti_aaRow As Clienti_aaRow = CType(Me.NewRow,Clienti_aaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, A_ragi, A_indi, A_capp, A_loca, A_prov, A_codi_nazi, A_tele, A_tel2, A_faxx, A_fisc, A_ivaa, A_codi_ivaa, A_codi_paga, A_codi_valu, A_codi_banc, A_codi_vend, A_cont, A_codi_spek, A_Fatt_sing, A_Sconto, A_Listino, A_RitAcc, A_Commiss, A_Email, A_nrcomu, A_Datcomu, A_Luospe, A_codi_Age, A_Impass, A_Conto, A_Mastro, A_Tipo, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowClienti_aaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClienti_aaRow)
            Return rowClienti_aaRow
        End Function
        
    End Class
    
End Class
