Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class magazzinoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "magazzinoDataTable"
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
    Partial Public Class magazzino_dettDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDMag_Codi As Global.System.Data.DataColumn
        
        Private columnDMag_codi_maga As Global.System.Data.DataColumn
        
        Private columnDMag_Arti As Global.System.Data.DataColumn
        
        Private columnDMag_Qta As Global.System.Data.DataColumn
        
        Private columnDMag_Prezzo As Global.System.Data.DataColumn
        
        Private columnDMag_Codi_Docu As Global.System.Data.DataColumn
        
        Private columnDMag_Prezart As Global.System.Data.DataColumn
        
        Private columnDMag_Valrig As Global.System.Data.DataColumn
        
        Private columnDMag_lotto As Global.System.Data.DataColumn
        
        Private columnDMag_Dest As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "magazzino_dett"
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
        Public ReadOnly Property DMag_CodiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMag_Codi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMag_codi_magaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMag_codi_maga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMag_ArtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMag_Arti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMag_QtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMag_Qta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMag_PrezzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMag_Prezzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMag_Codi_DocuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMag_Codi_Docu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMag_PrezartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMag_Prezart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMag_ValrigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMag_Valrig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMag_lottoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMag_lotto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMag_DestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMag_Dest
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As magazzino_dettRow
            Get
                Return CType(Me.Rows(index),magazzino_dettRow)
            End Get
        End Property
        
        Public Event magazzino_dettRowChanging As magazzino_dettRowChangeEventHandler
        
        Public Event magazzino_dettRowChanged As magazzino_dettRowChangeEventHandler
        
        Public Event magazzino_dettRowDeleting As magazzino_dettRowChangeEventHandler
        
        Public Event magazzino_dettRowDeleted As magazzino_dettRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addmagazzino_dettRow(ByVal row As magazzino_dettRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addmagazzino_dettRow(ByVal parentmagazzinoRowByMagazzinoMagazzino_Dett As magazzinoRow, ByVal DMag_Arti As String, ByVal DMag_Qta As Single, ByVal DMag_Prezzo As Single, ByVal DMag_Codi_Docu As Integer, ByVal DMag_Prezart As Single, ByVal DMag_Valrig As Single, ByVal DMag_lotto As String, ByVal DMag_Dest As String) As magazzino_dettRow
            Dim rowmagazzino_dettRow As magazzino_dettRow = CType(Me.NewRow,magazzino_dettRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, DMag_Arti, DMag_Qta, DMag_Prezzo, DMag_Codi_Docu, DMag_Prezart, DMag_Valrig, DMag_lotto, DMag_Dest}
            If (Not (parentmagazzinoRowByMagazzinoMagazzino_Dett) Is Nothing) Then
                columnValuesArray(1) = parentmagazzinoRowByMagazzinoMagazzino_Dett(0)
            End If
            rowmagazzino_dettRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowmagazzino_dettRow)
            Return rowmagazzino_dettRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDMag_Codi(ByVal DMag_Codi As Integer) As magazzino_dettRow
            Return CType(Me.Rows.Find(New Object() {DMag_Codi}),magazzino_dettRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As magazzino_dettDataTable = CType(MyBase.Clone,magazzino_dettDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New magazzino_dettDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDMag_Codi = MyBase.Columns("DMag_Codi")
            Me.columnDMag_codi_maga = MyBase.Columns("DMag_codi_maga")
            Me.columnDMag_Arti = MyBase.Columns("DMag_Arti")
            Me.columnDMag_Qta = MyBase.Columns("DMag_Qta")
            Me.columnDMag_Prezzo = MyBase.Columns("DMag_Prezzo")
            Me.columnDMag_Codi_Docu = MyBase.Columns("DMag_Codi_Docu")
            Me.columnDMag_Prezart = MyBase.Columns("DMag_Prezart")
            Me.columnDMag_Valrig = MyBase.Columns("DMag_Valrig")
            Me.columnDMag_lotto = MyBase.Columns("DMag_lotto")
            Me.columnDMag_Dest = MyBase.Columns("DMag_Dest")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDMag_Codi = New Global.System.Data.DataColumn("DMag_Codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDMag_Codi)
            Me.columnDMag_codi_maga = New Global.System.Data.DataColumn("DMag_codi_maga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDMag_codi_maga)
            Me.columnDMag_Arti = New Global.System.Data.DataColumn("DMag_Arti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDMag_Arti)
            Me.columnDMag_Qta = New Global.System.Data.DataColumn("DMag_Qta", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDMag_Qta)
            Me.columnDMag_Prezzo = New Global.System.Data.DataColumn("DMag_Prezzo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDMag_Prezzo)
            Me.columnDMag_Codi_Docu = New Global.System.Data.DataColumn("DMag_Codi_Docu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDMag_Codi_Docu)
            Me.columnDMag_Prezart = New Global.System.Data.DataColumn("DMag_Prezart", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDMag_Prezart)
            Me.columnDMag_Valrig = New Global.System.Data.DataColumn("DMag_Valrig", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDMag_Valrig)
            Me.columnDMag_lotto = New Global.System.Data.DataColumn("DMag_lotto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDMag_lotto)
            Me.columnDMag_Dest = New Global.System.Data.DataColumn("DMag_Dest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDMag_Dest)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDMag_Codi}, true))
            Me.columnDMag_Codi.AutoIncrement = true
            Me.columnDMag_Codi.AllowDBNull = false
            Me.columnDMag_Codi.Unique = true
            Me.columnDMag_Arti.MaxLength = 20
            Me.columnDMag_lotto.MaxLength = 100
            Me.columnDMag_Dest.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newmagazzino_dettRow() As magazzino_dettRow
            Return CType(Me.NewRow,magazzino_dettRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New magazzino_dettRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(magazzino_dettRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.magazzino_dettRowChangedEvent) Is Nothing) Then
                RaiseEvent magazzino_dettRowChanged(Me, New magazzino_dettRowChangeEvent(CType(e.Row,magazzino_dettRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.magazzino_dettRowChangingEvent) Is Nothing) Then
                RaiseEvent magazzino_dettRowChanging(Me, New magazzino_dettRowChangeEvent(CType(e.Row,magazzino_dettRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.magazzino_dettRowDeletedEvent) Is Nothing) Then
                RaiseEvent magazzino_dettRowDeleted(Me, New magazzino_dettRowChangeEvent(CType(e.Row,magazzino_dettRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.magazzino_dettRowDeletingEvent) Is Nothing) Then
                RaiseEvent magazzino_dettRowDeleting(Me, New magazzino_dettRowChangeEvent(CType(e.Row,magazzino_dettRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removemagazzino_dettRow(ByVal row As magazzino_dettRow)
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
            attribute2.FixedValue = "magazzino_dettDataTable"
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
    Partial Public Class Magazzino_Dett_oldDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDMag_Codi As Global.System.Data.DataColumn
        
        Private columnDMag_codi_maga As Global.System.Data.DataColumn
        
        Private columnDMag_Arti As Global.System.Data.DataColumn
        
        Private columnDMag_Qta As Global.System.Data.DataColumn
        
        Private columnDMag_Prezzo As Global.System.Data.DataColumn
        
        Private columnDMag_Codi_Docu As Global.System.Data.DataColumn
        
        Private columnDMag_Prezart As Global.System.Data.DataColumn
        
        Private columnDMag_Valrig As Global.System.Data.DataColumn
        
        Private columnDMag_lotto As Global.System.Data.DataColumn
        
        Private columnDMag_Dest As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Magazzino_Dett_old"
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
        Public ReadOnly Property DMag_CodiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMag_Codi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMag_codi_magaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMag_codi_maga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMag_ArtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMag_Arti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMag_QtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMag_Qta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMag_PrezzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMag_Prezzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMag_Codi_DocuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMag_Codi_Docu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMag_PrezartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMag_Prezart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMag_ValrigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMag_Valrig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMag_lottoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMag_lotto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMag_DestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMag_Dest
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Magazzino_Dett_oldRow
            Get
                Return CType(Me.Rows(index),Magazzino_Dett_oldRow)
            End Get
        End Property
        
        Public Event Magazzino_Dett_oldRowChanging As Magazzino_Dett_oldRowChangeEventHandler
        
        Public Event Magazzino_Dett_oldRowChanged As Magazzino_Dett_oldRowChangeEventHandler
        
        Public Event Magazzino_Dett_oldRowDeleting As Magazzino_Dett_oldRowChangeEventHandler
        
    End Class
    
End Class
