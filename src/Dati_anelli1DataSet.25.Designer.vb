Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Foglio1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIZIONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIZIONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PZX_CTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPZX_CT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PNETTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNETTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PIVATOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIVATO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Campo9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampo9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ORDINEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDINE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Foglio1Row
            Get
                Return CType(Me.Rows(index),Foglio1Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFoglio1Row(ByVal row As Foglio1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFoglio1Row( _
                    ByVal Linea As Double,  _
                    ByVal GRUPPO As Double,  _
                    ByVal CODICE As Double,  _
                    ByVal DESCRIZIONE As String,  _
                    ByVal PZX_CT As Double,  _
                    ByVal PNETTO As Decimal,  _
                    ByVal IVA As Double,  _
                    ByVal PIVATO As Decimal,  _
                    ByVal Campo9 As Double,  _
                    ByVal ORDINE As String,  _
                    ByVal s_ColLineage() As Byte,  _
                    ByVal s_Generation As Integer,  _
                    ByVal s_GUID As Global.System.Guid,  _
                    ByVal s_Lineage() As Byte) As Foglio1Row
            Dim rowFoglio1Row As Foglio1Row = CType(Me.NewRow,Foglio1Row)
            Dim columnValuesArray() As Object = New Object() {Linea, GRUPPO, CODICE, DESCRIZIONE, PZX_CT, PNETTO, IVA, PIVATO, Campo9, ORDINE, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowFoglio1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowFoglio1Row)
            Return rowFoglio1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Foglio1DataTable = CType(MyBase.Clone,Foglio1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Foglio1DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnGRUPPO = MyBase.Columns("GRUPPO")
            Me.columnCODICE = MyBase.Columns("CODICE")
            Me.columnDESCRIZIONE = MyBase.Columns("DESCRIZIONE")
            Me.columnPZX_CT = MyBase.Columns("PZX CT")
            Me.columnPNETTO = MyBase.Columns("PNETTO")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnPIVATO = MyBase.Columns("PIVATO")
            Me.columnCampo9 = MyBase.Columns("Campo9")
            Me.columnORDINE = MyBase.Columns("ORDINE")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnGRUPPO = New Global.System.Data.DataColumn("GRUPPO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUPPO)
            Me.columnCODICE = New Global.System.Data.DataColumn("CODICE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODICE)
            Me.columnDESCRIZIONE = New Global.System.Data.DataColumn("DESCRIZIONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIZIONE)
            Me.columnPZX_CT = New Global.System.Data.DataColumn("PZX CT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPZX_CT)
            Me.columnPNETTO = New Global.System.Data.DataColumn("PNETTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNETTO)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnPIVATO = New Global.System.Data.DataColumn("PIVATO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIVATO)
            Me.columnCampo9 = New Global.System.Data.DataColumn("Campo9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampo9)
            Me.columnORDINE = New Global.System.Data.DataColumn("ORDINE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORDINE)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columns_GUID}, false))
            Me.columnDESCRIZIONE.MaxLength = 255
            Me.columnORDINE.MaxLength = 255
            Me.columns_GUID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFoglio1Row() As Foglio1Row
            Return CType(Me.NewRow,Foglio1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Foglio1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Foglio1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Foglio1RowChangedEvent) Is Nothing) Then
                RaiseEvent Foglio1RowChanged(Me, New Foglio1RowChangeEvent(CType(e.Row,Foglio1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Foglio1RowChangingEvent) Is Nothing) Then
                RaiseEvent Foglio1RowChanging(Me, New Foglio1RowChangeEvent(CType(e.Row,Foglio1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Foglio1RowDeletedEvent) Is Nothing) Then
                RaiseEvent Foglio1RowDeleted(Me, New Foglio1RowChangeEvent(CType(e.Row,Foglio1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Foglio1RowDeletingEvent) Is Nothing) Then
                RaiseEvent Foglio1RowDeleting(Me, New Foglio1RowChangeEvent(CType(e.Row,Foglio1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFoglio1Row(ByVal row As Foglio1Row)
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
            attribute2.FixedValue = "Foglio1DataTable"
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
    Partial Public Class FornitoriDataTable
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
        
        Private columnA_codint As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Fornitori"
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
        Public ReadOnly Property A_codintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_codint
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FornitoriRow
            Get
                Return CType(Me.Rows(index),FornitoriRow)
            End Get
        End Property
        
        Public Event FornitoriRowChanging As FornitoriRowChangeEventHandler
        
        Public Event FornitoriRowChanged As FornitoriRowChangeEventHandler
        
        Public Event FornitoriRowDeleting As FornitoriRowChangeEventHandler
        
        Public Event FornitoriRowDeleted As FornitoriRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFornitoriRow(ByVal row As FornitoriRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFornitoriRow( _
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
                    ByVal A_codint As String) As FornitoriRow
            Dim rowFornitoriRow As FornitoriRow = CType(Me.NewRow,FornitoriRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, A_ragi, A_indi, A_capp, A_loca, A_prov, A_codi_nazi, A_tele, A_tel2, A_faxx, A_fisc, A_ivaa, A_codi_ivaa, A_codi_paga, A_codi_valu, A_codi_banc, A_cont, A_codi_spek, A_RitAcc, A_Conto, A_Mastro, A_Tipo, A_codint}
            rowFornitoriRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFornitoriRow)
            Return rowFornitoriRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByA_codi(ByVal A_codi As Integer) As FornitoriRow
            Return CType(Me.Rows.Find(New Object() {A_codi}),FornitoriRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FornitoriDataTable = CType(MyBase.Clone,FornitoriDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FornitoriDataTable
        End Function
        
    End Class
    
End Class
