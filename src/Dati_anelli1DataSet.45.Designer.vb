Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SocietaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ds_per_ContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDs_per_Cont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ds_Prot_IceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDs_Prot_Ice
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SocietaRow
            Get
                Return CType(Me.Rows(index),SocietaRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSocietaRow(ByVal row As SocietaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSocietaRow( _
                    ByVal DS_Ragi As String,  _
                    ByVal DS_Indi As String,  _
                    ByVal DS_Loca As String,  _
                    ByVal DS_Prov As String,  _
                    ByVal DS_Cap As String,  _
                    ByVal DS_Iva As String,  _
                    ByVal Ds_Fisc As String,  _
                    ByVal DS_Mastro_Cli As String,  _
                    ByVal DS_Mastro_For As String,  _
                    ByVal DS_IVA_Acq As String,  _
                    ByVal DS_IVA_Ven As String,  _
                    ByVal DS_IVA_Corr As String,  _
                    ByVal DS_Intra_Acq As String,  _
                    ByVal DS_Intra_Ven As String,  _
                    ByVal DS_Bila_Ape As String,  _
                    ByVal DS_Bila_Chiu As String,  _
                    ByVal DS_Prof_Per As String,  _
                    ByVal DS_Utile As String,  _
                    ByVal DS_Perdita As String,  _
                    ByVal DS_RitAcconto As String,  _
                    ByVal DS_ArrAtt As String,  _
                    ByVal DS_ArrPas As String,  _
                    ByVal DS_Tipo_Iva As Integer,  _
                    ByVal Ds_Inte_Iva As Single,  _
                    ByVal Ds_Cred_Iva As Single,  _
                    ByVal Ds_Acc_Iva As Single,  _
                    ByVal Ds_per_Iva As Date,  _
                    ByVal Ds_Pr_dare As Single,  _
                    ByVal Ds_Pr_avere As Single,  _
                    ByVal Ds_Num_Gior As Integer,  _
                    ByVal Ds_per_Cont As Date,  _
                    ByVal Ds_Prot_Ice As String,  _
                    ByVal s_ColLineage() As Byte,  _
                    ByVal s_Generation As Integer,  _
                    ByVal s_GUID As System.Guid,  _
                    ByVal s_Lineage() As Byte) As SocietaRow
            Dim rowSocietaRow As SocietaRow = CType(Me.NewRow,SocietaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DS_Ragi, DS_Indi, DS_Loca, DS_Prov, DS_Cap, DS_Iva, Ds_Fisc, DS_Mastro_Cli, DS_Mastro_For, DS_IVA_Acq, DS_IVA_Ven, DS_IVA_Corr, DS_Intra_Acq, DS_Intra_Ven, DS_Bila_Ape, DS_Bila_Chiu, DS_Prof_Per, DS_Utile, DS_Perdita, DS_RitAcconto, DS_ArrAtt, DS_ArrPas, DS_Tipo_Iva, Ds_Inte_Iva, Ds_Cred_Iva, Ds_Acc_Iva, Ds_per_Iva, Ds_Pr_dare, Ds_Pr_avere, Ds_Num_Gior, Ds_per_Cont, Ds_Prot_Ice, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowSocietaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSocietaRow)
            Return rowSocietaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDS_Codi(ByVal DS_Codi As Integer) As SocietaRow
            Return CType(Me.Rows.Find(New Object() {DS_Codi}),SocietaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SocietaDataTable = CType(MyBase.Clone,SocietaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SocietaDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDS_Codi = MyBase.Columns("DS_Codi")
            Me.columnDS_Ragi = MyBase.Columns("DS_Ragi")
            Me.columnDS_Indi = MyBase.Columns("DS_Indi")
            Me.columnDS_Loca = MyBase.Columns("DS_Loca")
            Me.columnDS_Prov = MyBase.Columns("DS_Prov")
            Me.columnDS_Cap = MyBase.Columns("DS_Cap")
            Me.columnDS_Iva = MyBase.Columns("DS_Iva")
            Me.columnDs_Fisc = MyBase.Columns("Ds_Fisc")
            Me.columnDS_Mastro_Cli = MyBase.Columns("DS_Mastro_Cli")
            Me.columnDS_Mastro_For = MyBase.Columns("DS_Mastro_For")
            Me.columnDS_IVA_Acq = MyBase.Columns("DS_IVA_Acq")
            Me.columnDS_IVA_Ven = MyBase.Columns("DS_IVA_Ven")
            Me.columnDS_IVA_Corr = MyBase.Columns("DS_IVA_Corr")
            Me.columnDS_Intra_Acq = MyBase.Columns("DS_Intra_Acq")
            Me.columnDS_Intra_Ven = MyBase.Columns("DS_Intra_Ven")
            Me.columnDS_Bila_Ape = MyBase.Columns("DS_Bila_Ape")
            Me.columnDS_Bila_Chiu = MyBase.Columns("DS_Bila_Chiu")
            Me.columnDS_Prof_Per = MyBase.Columns("DS_Prof_Per")
            Me.columnDS_Utile = MyBase.Columns("DS_Utile")
            Me.columnDS_Perdita = MyBase.Columns("DS_Perdita")
            Me.columnDS_RitAcconto = MyBase.Columns("DS_RitAcconto")
            Me.columnDS_ArrAtt = MyBase.Columns("DS_ArrAtt")
            Me.columnDS_ArrPas = MyBase.Columns("DS_ArrPas")
            Me.columnDS_Tipo_Iva = MyBase.Columns("DS_Tipo_Iva")
            Me.columnDs_Inte_Iva = MyBase.Columns("Ds_Inte_Iva")
            Me.columnDs_Cred_Iva = MyBase.Columns("Ds_Cred_Iva")
            Me.columnDs_Acc_Iva = MyBase.Columns("Ds_Acc_Iva")
            Me.columnDs_per_Iva = MyBase.Columns("Ds_per_Iva")
            Me.columnDs_Pr_dare = MyBase.Columns("Ds_Pr_dare")
            Me.columnDs_Pr_avere = MyBase.Columns("Ds_Pr_avere")
            Me.columnDs_Num_Gior = MyBase.Columns("Ds_Num_Gior")
            Me.columnDs_per_Cont = MyBase.Columns("Ds_per_Cont")
            Me.columnDs_Prot_Ice = MyBase.Columns("Ds_Prot_Ice")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDS_Codi = New Global.System.Data.DataColumn("DS_Codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_Codi)
            Me.columnDS_Ragi = New Global.System.Data.DataColumn("DS_Ragi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_Ragi)
            Me.columnDS_Indi = New Global.System.Data.DataColumn("DS_Indi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_Indi)
            Me.columnDS_Loca = New Global.System.Data.DataColumn("DS_Loca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_Loca)
            Me.columnDS_Prov = New Global.System.Data.DataColumn("DS_Prov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_Prov)
            Me.columnDS_Cap = New Global.System.Data.DataColumn("DS_Cap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_Cap)
            Me.columnDS_Iva = New Global.System.Data.DataColumn("DS_Iva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_Iva)
            Me.columnDs_Fisc = New Global.System.Data.DataColumn("Ds_Fisc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDs_Fisc)
            Me.columnDS_Mastro_Cli = New Global.System.Data.DataColumn("DS_Mastro_Cli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_Mastro_Cli)
            Me.columnDS_Mastro_For = New Global.System.Data.DataColumn("DS_Mastro_For", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_Mastro_For)
            Me.columnDS_IVA_Acq = New Global.System.Data.DataColumn("DS_IVA_Acq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_IVA_Acq)
            Me.columnDS_IVA_Ven = New Global.System.Data.DataColumn("DS_IVA_Ven", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_IVA_Ven)
            Me.columnDS_IVA_Corr = New Global.System.Data.DataColumn("DS_IVA_Corr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_IVA_Corr)
            Me.columnDS_Intra_Acq = New Global.System.Data.DataColumn("DS_Intra_Acq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_Intra_Acq)
            Me.columnDS_Intra_Ven = New Global.System.Data.DataColumn("DS_Intra_Ven", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_Intra_Ven)
            Me.columnDS_Bila_Ape = New Global.System.Data.DataColumn("DS_Bila_Ape", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_Bila_Ape)
            Me.columnDS_Bila_Chiu = New Global.System.Data.DataColumn("DS_Bila_Chiu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_Bila_Chiu)
            Me.columnDS_Prof_Per = New Global.System.Data.DataColumn("DS_Prof_Per", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_Prof_Per)
            Me.columnDS_Utile = New Global.System.Data.DataColumn("DS_Utile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_Utile)
            Me.columnDS_Perdita = New Global.System.Data.DataColumn("DS_Perdita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_Perdita)
            Me.columnDS_RitAcconto = New Global.System.Data.DataColumn("DS_RitAcconto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_RitAcconto)
            Me.columnDS_ArrAtt = New Global.System.Data.DataColumn("DS_ArrAtt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_ArrAtt)
            Me.columnDS_ArrPas = New Global.System.Data.DataColumn("DS_ArrPas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_ArrPas)
            Me.columnDS_Tipo_Iva = New Global.System.Data.DataColumn("DS_Tipo_Iva", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_Tipo_Iva)
            Me.columnDs_Inte_Iva = New Global.System.Data.DataColumn("Ds_Inte_Iva", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDs_Inte_Iva)
            Me.columnDs_Cred_Iva = New Global.System.Data.DataColumn("Ds_Cred_Iva", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDs_Cred_Iva)
            Me.columnDs_Acc_Iva = New Global.System.Data.DataColumn("Ds_Acc_Iva", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDs_Acc_Iva)
            Me.columnDs_per_Iva = New Global.System.Data.DataColumn("Ds_per_Iva", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDs_per_Iva)
            Me.columnDs_Pr_dare = New Global.System.Data.DataColumn("Ds_Pr_dare", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDs_Pr_dare)
            Me.columnDs_Pr_avere = New Global.System.Data.DataColumn("Ds_Pr_avere", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDs_Pr_avere)
            Me.columnDs_Num_Gior = New Global.System.Data.DataColumn("Ds_Num_Gior", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDs_Num_Gior)
            Me.columnDs_per_Cont = New Global.System.Data.DataColumn("Ds_per_Cont", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDs_per_Cont)
            Me.columnDs_Prot_Ice = New Global.System.Data.DataColumn("Ds_Prot_Ice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDs_Prot_Ice)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDS_Codi}, true))
            Me.columnDS_Codi.AutoIncrement = true
            Me.columnDS_Codi.AllowDBNull = false
            Me.columnDS_Codi.Unique = true
            Me.columnDS_Ragi.MaxLength = 100
            Me.columnDS_Indi.MaxLength = 100
            Me.columnDS_Loca.MaxLength = 100
            Me.columnDS_Prov.MaxLength = 4
            Me.columnDS_Cap.MaxLength = 7
            Me.columnDS_Iva.MaxLength = 12
            Me.columnDs_Fisc.MaxLength = 20
            Me.columnDS_Mastro_Cli.MaxLength = 4
            Me.columnDS_Mastro_For.MaxLength = 4
            Me.columnDS_IVA_Acq.MaxLength = 9
            Me.columnDS_IVA_Ven.MaxLength = 9
            Me.columnDS_IVA_Corr.MaxLength = 9
            Me.columnDS_Intra_Acq.MaxLength = 9
            Me.columnDS_Intra_Ven.MaxLength = 9
            Me.columnDS_Bila_Ape.MaxLength = 9
            Me.columnDS_Bila_Chiu.MaxLength = 9
            Me.columnDS_Prof_Per.MaxLength = 9
            Me.columnDS_Utile.MaxLength = 9
            Me.columnDS_Perdita.MaxLength = 9
            Me.columnDS_RitAcconto.MaxLength = 9
            Me.columnDS_ArrAtt.MaxLength = 9
            Me.columnDS_ArrPas.MaxLength = 9
            Me.columnDs_Prot_Ice.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSocietaRow() As SocietaRow
            Return CType(Me.NewRow,SocietaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SocietaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SocietaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SocietaRowChangedEvent) Is Nothing) Then
                RaiseEvent SocietaRowChanged(Me, New SocietaRowChangeEvent(CType(e.Row,SocietaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SocietaRowChangingEvent) Is Nothing) Then
                RaiseEvent SocietaRowChanging(Me, New SocietaRowChangeEvent(CType(e.Row,SocietaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SocietaRowDeletedEvent) Is Nothing) Then
                RaiseEvent SocietaRowDeleted(Me, New SocietaRowChangeEvent(CType(e.Row,SocietaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SocietaRowDeletingEvent) Is Nothing) Then
                RaiseEvent SocietaRowDeleting(Me, New SocietaRowChangeEvent(CType(e.Row,SocietaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSocietaRow(ByVal row As SocietaRow)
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
            attribute2.FixedValue = "SocietaDataTable"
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
    Partial Public Class Tipi_DocumentoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTiDo_codi As Global.System.Data.DataColumn
        
        Private columnTiDo_tido As Global.System.Data.DataColumn
        
        Private columnTiDo_desc As Global.System.Data.DataColumn
        
        Private columnTiDo_caus As Global.System.Data.DataColumn
        
        Private columnTiDo_codi_maga As Global.System.Data.DataColumn
        
        Private columnTiDo_codi_cont As Global.System.Data.DataColumn
        
        Private columnTiDo_Num As Global.System.Data.DataColumn
        
        Private columnTiDo_Fatt As Global.System.Data.DataColumn
        
        Private columnTido_Fatt_gene As Global.System.Data.DataColumn
        
        Private columnTido_Fatt_Sing As Global.System.Data.DataColumn
        
        Private columnTido_Conto As Global.System.Data.DataColumn
        
        Private columns_ColLineage As Global.System.Data.DataColumn
        
        Private columns_Generation As Global.System.Data.DataColumn
        
        Private columns_GUID As Global.System.Data.DataColumn
        
        Private columns_Lineage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tipi_Documento"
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
        Public ReadOnly Property TiDo_codiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiDo_codi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TiDo_tidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiDo_tido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TiDo_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiDo_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TiDo_causColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiDo_caus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TiDo_codi_magaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiDo_codi_maga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TiDo_codi_contColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiDo_codi_cont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TiDo_NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiDo_Num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TiDo_FattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiDo_Fatt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tido_Fatt_geneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTido_Fatt_gene
            End Get
        End Property
        
    End Class
    
End Class
