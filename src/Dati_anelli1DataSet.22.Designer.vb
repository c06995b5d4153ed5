Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EffettiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EffettiRow
            Get
                Return CType(Me.Rows(index),EffettiRow)
            End Get
        End Property
        
        Public Event EffettiRowChanging As EffettiRowChangeEventHandler
        
        Public Event EffettiRowChanged As EffettiRowChangeEventHandler
        
        Public Event EffettiRowDeleting As EffettiRowChangeEventHandler
        
        Public Event EffettiRowDeleted As EffettiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEffettiRow(ByVal row As EffettiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEffettiRow( _
                    ByVal Eff_Tipo As Short,  _
                    ByVal Eff_Cod_PAg As Integer,  _
                    ByVal Eff_Num As Integer,  _
                    ByVal Eff_Data_Reg As Date,  _
                    ByVal Eff_Data_Sca As Date,  _
                    ByVal Eff_Cod_Fatt As Integer,  _
                    ByVal Eff_Tip_Fatt As String,  _
                    ByVal Eff_Num_Fatt As String,  _
                    ByVal Eff_Data_Fatt As Date,  _
                    ByVal Eff_Tot_Fatt As Single,  _
                    ByVal Eff_Num_Rate As Short,  _
                    ByVal Eff_Rata As Short,  _
                    ByVal Eff_Impo As Decimal,  _
                    ByVal Eff_CF As String,  _
                    ByVal Eff_Ana As Integer,  _
                    ByVal Eff_Paga As Decimal,  _
                    ByVal Eff_Caco As String,  _
                    ByVal Eff_Num_Dis As Integer,  _
                    ByVal Eff_Data_Dis As Date,  _
                    ByVal Eff_Ban_Pre As Integer,  _
                    ByVal s_ColLineage() As Byte,  _
                    ByVal s_Generation As Integer,  _
                    ByVal s_GUID As System.Guid,  _
                    ByVal s_Lineage() As Byte) As EffettiRow
            Dim rowEffettiRow As EffettiRow = CType(Me.NewRow,EffettiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Eff_Tipo, Eff_Cod_PAg, Eff_Num, Eff_Data_Reg, Eff_Data_Sca, Eff_Cod_Fatt, Eff_Tip_Fatt, Eff_Num_Fatt, Eff_Data_Fatt, Eff_Tot_Fatt, Eff_Num_Rate, Eff_Rata, Eff_Impo, Eff_CF, Eff_Ana, Eff_Paga, Eff_Caco, Eff_Num_Dis, Eff_Data_Dis, Eff_Ban_Pre, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowEffettiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEffettiRow)
            Return rowEffettiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByEff_Cod(ByVal Eff_Cod As Integer) As EffettiRow
            Return CType(Me.Rows.Find(New Object() {Eff_Cod}),EffettiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EffettiDataTable = CType(MyBase.Clone,EffettiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EffettiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEff_Cod = MyBase.Columns("Eff_Cod")
            Me.columnEff_Tipo = MyBase.Columns("Eff_Tipo")
            Me.columnEff_Cod_PAg = MyBase.Columns("Eff_Cod_PAg")
            Me.columnEff_Num = MyBase.Columns("Eff_Num")
            Me.columnEff_Data_Reg = MyBase.Columns("Eff_Data_Reg")
            Me.columnEff_Data_Sca = MyBase.Columns("Eff_Data_Sca")
            Me.columnEff_Cod_Fatt = MyBase.Columns("Eff_Cod_Fatt")
            Me.columnEff_Tip_Fatt = MyBase.Columns("Eff_Tip_Fatt")
            Me.columnEff_Num_Fatt = MyBase.Columns("Eff_Num_Fatt")
            Me.columnEff_Data_Fatt = MyBase.Columns("Eff_Data_Fatt")
            Me.columnEff_Tot_Fatt = MyBase.Columns("Eff_Tot_Fatt")
            Me.columnEff_Num_Rate = MyBase.Columns("Eff_Num_Rate")
            Me.columnEff_Rata = MyBase.Columns("Eff_Rata")
            Me.columnEff_Impo = MyBase.Columns("Eff_Impo")
            Me.columnEff_CF = MyBase.Columns("Eff_CF")
            Me.columnEff_Ana = MyBase.Columns("Eff_Ana")
            Me.columnEff_Paga = MyBase.Columns("Eff_Paga")
            Me.columnEff_Caco = MyBase.Columns("Eff_Caco")
            Me.columnEff_Num_Dis = MyBase.Columns("Eff_Num_Dis")
            Me.columnEff_Data_Dis = MyBase.Columns("Eff_Data_Dis")
            Me.columnEff_Ban_Pre = MyBase.Columns("Eff_Ban_Pre")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEff_Cod = New Global.System.Data.DataColumn("Eff_Cod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEff_Cod)
            Me.columnEff_Tipo = New Global.System.Data.DataColumn("Eff_Tipo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEff_Tipo)
            Me.columnEff_Cod_PAg = New Global.System.Data.DataColumn("Eff_Cod_PAg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEff_Cod_PAg)
            Me.columnEff_Num = New Global.System.Data.DataColumn("Eff_Num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEff_Num)
            Me.columnEff_Data_Reg = New Global.System.Data.DataColumn("Eff_Data_Reg", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEff_Data_Reg)
            Me.columnEff_Data_Sca = New Global.System.Data.DataColumn("Eff_Data_Sca", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEff_Data_Sca)
            Me.columnEff_Cod_Fatt = New Global.System.Data.DataColumn("Eff_Cod_Fatt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEff_Cod_Fatt)
            Me.columnEff_Tip_Fatt = New Global.System.Data.DataColumn("Eff_Tip_Fatt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEff_Tip_Fatt)
            Me.columnEff_Num_Fatt = New Global.System.Data.DataColumn("Eff_Num_Fatt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEff_Num_Fatt)
            Me.columnEff_Data_Fatt = New Global.System.Data.DataColumn("Eff_Data_Fatt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEff_Data_Fatt)
            Me.columnEff_Tot_Fatt = New Global.System.Data.DataColumn("Eff_Tot_Fatt", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEff_Tot_Fatt)
            Me.columnEff_Num_Rate = New Global.System.Data.DataColumn("Eff_Num_Rate", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEff_Num_Rate)
            Me.columnEff_Rata = New Global.System.Data.DataColumn("Eff_Rata", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEff_Rata)
            Me.columnEff_Impo = New Global.System.Data.DataColumn("Eff_Impo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEff_Impo)
            Me.columnEff_CF = New Global.System.Data.DataColumn("Eff_CF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEff_CF)
            Me.columnEff_Ana = New Global.System.Data.DataColumn("Eff_Ana", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEff_Ana)
            Me.columnEff_Paga = New Global.System.Data.DataColumn("Eff_Paga", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEff_Paga)
            Me.columnEff_Caco = New Global.System.Data.DataColumn("Eff_Caco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEff_Caco)
            Me.columnEff_Num_Dis = New Global.System.Data.DataColumn("Eff_Num_Dis", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEff_Num_Dis)
            Me.columnEff_Data_Dis = New Global.System.Data.DataColumn("Eff_Data_Dis", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEff_Data_Dis)
            Me.columnEff_Ban_Pre = New Global.System.Data.DataColumn("Eff_Ban_Pre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEff_Ban_Pre)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEff_Cod}, true))
            Me.columnEff_Cod.AutoIncrement = true
            Me.columnEff_Cod.AllowDBNull = false
            Me.columnEff_Cod.Unique = true
            Me.columnEff_Tip_Fatt.MaxLength = 1
            Me.columnEff_Num_Fatt.MaxLength = 20
            Me.columnEff_CF.MaxLength = 1
            Me.columnEff_Caco.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEffettiRow() As EffettiRow
            Return CType(Me.NewRow,EffettiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EffettiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EffettiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EffettiRowChangedEvent) Is Nothing) Then
                RaiseEvent EffettiRowChanged(Me, New EffettiRowChangeEvent(CType(e.Row,EffettiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EffettiRowChangingEvent) Is Nothing) Then
                RaiseEvent EffettiRowChanging(Me, New EffettiRowChangeEvent(CType(e.Row,EffettiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EffettiRowDeletedEvent) Is Nothing) Then
                RaiseEvent EffettiRowDeleted(Me, New EffettiRowChangeEvent(CType(e.Row,EffettiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EffettiRowDeletingEvent) Is Nothing) Then
                RaiseEvent EffettiRowDeleting(Me, New EffettiRowChangeEvent(CType(e.Row,EffettiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEffettiRow(ByVal row As EffettiRow)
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
            attribute2.FixedValue = "EffettiDataTable"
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
    Partial Public Class FamiglieDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Famiglie"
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
        Public ReadOnly Property Fami_codiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFami_codi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fami_codi_lineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFami_codi_line
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fami_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFami_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fami_Cod_intColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFami_Cod_int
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FamiglieRow
            Get
                Return CType(Me.Rows(index),FamiglieRow)
            End Get
        End Property
        
        Public Event FamiglieRowChanging As FamiglieRowChangeEventHandler
        
        Public Event FamiglieRowChanged As FamiglieRowChangeEventHandler
        
        Public Event FamiglieRowDeleting As FamiglieRowChangeEventHandler
        
        Public Event FamiglieRowDeleted As FamiglieRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFamiglieRow(ByVal row As FamiglieRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFamiglieRow( _
                    ByVal Fami_codi_line As Integer,  _
                    ByVal Fami_desc As String,  _
                    ByVal Fami_Cod_int As Integer,  _
                    ByVal s_ColLineage() As Byte,  _
                    ByVal s_Generation As Integer,  _
                    ByVal s_GUID As System.Guid,  _
                    ByVal s_Lineage() As Byte) As FamiglieRow
            Dim rowFamiglieRow As FamiglieRow = CType(Me.NewRow,FamiglieRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Fami_codi_line, Fami_desc, Fami_Cod_int, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowFamiglieRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFamiglieRow)
            Return rowFamiglieRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByFami_codi(ByVal Fami_codi As Integer) As FamiglieRow
            Return CType(Me.Rows.Find(New Object() {Fami_codi}),FamiglieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FamiglieDataTable = CType(MyBase.Clone,FamiglieDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FamiglieDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFami_codi = MyBase.Columns("Fami_codi")
            Me.columnFami_codi_line = MyBase.Columns("Fami_codi_line")
            Me.columnFami_desc = MyBase.Columns("Fami_desc")
            Me.columnFami_Cod_int = MyBase.Columns("Fami_Cod_int")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub
        
    End Class
    
End Class
