Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FornitoriDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            Me.columnA_cont = MyBase.Columns("A_cont")
            Me.columnA_codi_spek = MyBase.Columns("A_codi_spek")
            Me.columnA_RitAcc = MyBase.Columns("A_RitAcc")
            Me.columnA_Conto = MyBase.Columns("A_Conto")
            Me.columnA_Mastro = MyBase.Columns("A_Mastro")
            Me.columnA_Tipo = MyBase.Columns("A_Tipo")
            Me.columnA_codint = MyBase.Columns("A_codint")
        End Sub
        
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
            Me.columnA_cont = New Global.System.Data.DataColumn("A_cont", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_cont)
            Me.columnA_codi_spek = New Global.System.Data.DataColumn("A_codi_spek", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_codi_spek)
            Me.columnA_RitAcc = New Global.System.Data.DataColumn("A_RitAcc", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_RitAcc)
            Me.columnA_Conto = New Global.System.Data.DataColumn("A_Conto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Conto)
            Me.columnA_Mastro = New Global.System.Data.DataColumn("A_Mastro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Mastro)
            Me.columnA_Tipo = New Global.System.Data.DataColumn("A_Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Tipo)
            Me.columnA_codint = New Global.System.Data.DataColumn("A_codint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_codint)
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
            Me.columnA_Conto.MaxLength = 9
            Me.columnA_Mastro.MaxLength = 4
            Me.columnA_Tipo.MaxLength = 1
            Me.columnA_codint.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFornitoriRow() As FornitoriRow
            Dim rowFornitoriRow As FornitoriRow = CType(Me.NewRow,FornitoriRow)
            Return rowFornitoriRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FornitoriRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FornitoriRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FornitoriRowChangedEvent) Is Nothing) Then
                RaiseEvent FornitoriRowChanged(Me, New FornitoriRowChangeEvent(CType(e.Row,FornitoriRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FornitoriRowChangingEvent) Is Nothing) Then
                RaiseEvent FornitoriRowChanging(Me, New FornitoriRowChangeEvent(CType(e.Row,FornitoriRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FornitoriRowDeletedEvent) Is Nothing) Then
                RaiseEvent FornitoriRowDeleted(Me, New FornitoriRowChangeEvent(CType(e.Row,FornitoriRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FornitoriRowDeletingEvent) Is Nothing) Then
                RaiseEvent FornitoriRowDeleting(Me, New FornitoriRowChangeEvent(CType(e.Row,FornitoriRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFornitoriRow(ByVal row As FornitoriRow)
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
            attribute2.FixedValue = "FornitoriDataTable"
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
    Partial Public Class Fornitori_aaDataTable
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
        
        Private columnA_cont As Global.System.Data.DataColumn
        
        Private columnA_codi_spek As Global.System.Data.DataColumn
        
        Private columnA_RitAcc As Global.System.Data.DataColumn
        
        Private columnA_Conto As Global.System.Data.DataColumn
        
        Private columnA_Mastro As Global.System.Data.DataColumn
        
        Private columnA_Tipo As Global.System.Data.DataColumn
        
        Private columnA_Email As Global.System.Data.DataColumn
        
        Private columnA_Codint As Global.System.Data.DataColumn
        
        Private columns_ColLineage As Global.System.Data.DataColumn
        
        Private columns_Generation As Global.System.Data.DataColumn
        
        Private columns_GUID As Global.System.Data.DataColumn
        
        Private columns_Lineage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Fornitori_aa"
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
        Public ReadOnly Property A_RitAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_RitAcc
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
        Public ReadOnly Property A_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_CodintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Codint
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Fornitori_aaRow
            Get
                Return CType(Me.Rows(index),Fornitori_aaRow)
            End Get
        End Property
        
        Public Event Fornitori_aaRowChanging As Fornitori_aaRowChangeEventHandler
        
        Public Event Fornitori_aaRowChanged As Fornitori_aaRowChangeEventHandler
        
        Public Event Fornitori_aaRowDeleting As Fornitori_aaRowChangeEventHandler
        
        Public Event Fornitori_aaRowDeleted As Fornitori_aaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFornitori_aaRow(ByVal row As Fornitori_aaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFornitori_aaRow( _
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
                    ByVal A_cont As String,  _
                    ByVal A_codi_spek As Integer,  _
                    ByVal A_RitAcc As Byte,  _
                    ByVal A_Conto As String,  _
                    ByVal A_Mastro As String,  _
                    ByVal A_Tipo As String,  _
                    ByVal A_Email As String,  _
                    ByVal A_Codint As String,  _
                    ByVal s_ColLineage() As Byte,  _
                    ByVal s_Generation As Integer,  _
                    ByVal s_GUID As Global.System.Guid,  _
                    ByVal s_Lineage() As Byte) As Fornitori_aaRow
            Dim rowFornitori_aaRow As Fornitori_aaRow = CType(Me.NewRow,Fornitori_aaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, A_ragi, A_indi, A_capp, A_loca, A_prov, A_codi_nazi, A_tele, A_tel2, A_faxx, A_fisc, A_ivaa, A_codi_ivaa, A_codi_paga, A_codi_valu, A_codi_banc, A_cont, A_codi_spek, A_RitAcc, A_Conto, A_Mastro, A_Tipo, A_Email, A_Codint, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowFornitori_aaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFornitori_aaRow)
            Return rowFornitori_aaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByA_codi(ByVal A_codi As Integer) As Fornitori_aaRow
            Return CType(Me.Rows.Find(New Object() {A_codi}),Fornitori_aaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Fornitori_aaDataTable = CType(MyBase.Clone,Fornitori_aaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Fornitori_aaDataTable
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
            Me.columnA_cont = MyBase.Columns("A_cont")
            Me.columnA_codi_spek = MyBase.Columns("A_codi_spek")
            Me.columnA_RitAcc = MyBase.Columns("A_RitAcc")
            Me.columnA_Conto = MyBase.Columns("A_Conto")
            Me.columnA_Mastro = MyBase.Columns("A_Mastro")
            Me.columnA_Tipo = MyBase.Columns("A_Tipo")
            Me.columnA_Email = MyBase.Columns("A_Email")
            Me.columnA_Codint = MyBase.Columns("A_Codint")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub
        
    End Class
    
End Class
