Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Magazzino_Dett_oldDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event Magazzino_Dett_oldRowDeleted As Magazzino_Dett_oldRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMagazzino_Dett_oldRow(ByVal row As Magazzino_Dett_oldRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMagazzino_Dett_oldRow( _
                    ByVal _parentMagazzino_oldRowBy_A312A5A0_B4BA_48E2_B7A3_7C898C01E515_ As Magazzino_oldRow,  _
                    ByVal DMag_Arti As String,  _
                    ByVal DMag_Qta As Single,  _
                    ByVal DMag_Prezzo As Single,  _
                    ByVal DMag_Codi_Docu As Integer,  _
                    ByVal DMag_Prezart As Single,  _
                    ByVal DMag_Valrig As Single,  _
                    ByVal DMag_lotto As String,  _
                    ByVal DMag_Dest As String) As Magazzino_Dett_oldRow
            Dim rowMagazzino_Dett_oldRow As Magazzino_Dett_oldRow = CType(Me.NewRow,Magazzino_Dett_oldRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, DMag_Arti, DMag_Qta, DMag_Prezzo, DMag_Codi_Docu, DMag_Prezart, DMag_Valrig, DMag_lotto, DMag_Dest}
            If (Not (_parentMagazzino_oldRowBy_A312A5A0_B4BA_48E2_B7A3_7C898C01E515_) Is Nothing) Then
                columnValuesArray(1) = _parentMagazzino_oldRowBy_A312A5A0_B4BA_48E2_B7A3_7C898C01E515_(0)
            End If
            rowMagazzino_Dett_oldRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMagazzino_Dett_oldRow)
            Return rowMagazzino_Dett_oldRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDMag_Codi(ByVal DMag_Codi As Integer) As Magazzino_Dett_oldRow
            Return CType(Me.Rows.Find(New Object() {DMag_Codi}),Magazzino_Dett_oldRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Magazzino_Dett_oldDataTable = CType(MyBase.Clone,Magazzino_Dett_oldDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Magazzino_Dett_oldDataTable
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
        Public Function NewMagazzino_Dett_oldRow() As Magazzino_Dett_oldRow
            Return CType(Me.NewRow,Magazzino_Dett_oldRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Magazzino_Dett_oldRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Magazzino_Dett_oldRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Magazzino_Dett_oldRowChangedEvent) Is Nothing) Then
                RaiseEvent Magazzino_Dett_oldRowChanged(Me, New Magazzino_Dett_oldRowChangeEvent(CType(e.Row,Magazzino_Dett_oldRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Magazzino_Dett_oldRowChangingEvent) Is Nothing) Then
                RaiseEvent Magazzino_Dett_oldRowChanging(Me, New Magazzino_Dett_oldRowChangeEvent(CType(e.Row,Magazzino_Dett_oldRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Magazzino_Dett_oldRowDeletedEvent) Is Nothing) Then
                RaiseEvent Magazzino_Dett_oldRowDeleted(Me, New Magazzino_Dett_oldRowChangeEvent(CType(e.Row,Magazzino_Dett_oldRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Magazzino_Dett_oldRowDeletingEvent) Is Nothing) Then
                RaiseEvent Magazzino_Dett_oldRowDeleting(Me, New Magazzino_Dett_oldRowChangeEvent(CType(e.Row,Magazzino_Dett_oldRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMagazzino_Dett_oldRow(ByVal row As Magazzino_Dett_oldRow)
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
            attribute2.FixedValue = "Magazzino_Dett_oldDataTable"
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
    Partial Public Class Magazzino_oldDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMov_Codi As Global.System.Data.DataColumn
        
        Private columnMov_Caus As Global.System.Data.DataColumn
        
        Private columnMov_Nume As Global.System.Data.DataColumn
        
        Private columnMov_Data As Global.System.Data.DataColumn
        
        Private columnMov_Doc_codi As Global.System.Data.DataColumn
        
        Private columnMov_Doc_Data As Global.System.Data.DataColumn
        
        Private columnMov_Doc_Nume As Global.System.Data.DataColumn
        
        Private columnMov_Maga As Global.System.Data.DataColumn
        
        Private columnMov_Azio As Global.System.Data.DataColumn
        
        Private columnMov_Cod_Azio As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Magazzino_old"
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
        Public ReadOnly Property Mov_CodiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMov_Codi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mov_CausColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMov_Caus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mov_NumeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMov_Nume
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mov_DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMov_Data
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mov_Doc_codiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMov_Doc_codi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mov_Doc_DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMov_Doc_Data
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mov_Doc_NumeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMov_Doc_Nume
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mov_MagaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMov_Maga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mov_AzioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMov_Azio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mov_Cod_AzioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMov_Cod_Azio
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Magazzino_oldRow
            Get
                Return CType(Me.Rows(index),Magazzino_oldRow)
            End Get
        End Property
        
        Public Event Magazzino_oldRowChanging As Magazzino_oldRowChangeEventHandler
        
        Public Event Magazzino_oldRowChanged As Magazzino_oldRowChangeEventHandler
        
        Public Event Magazzino_oldRowDeleting As Magazzino_oldRowChangeEventHandler
        
        Public Event Magazzino_oldRowDeleted As Magazzino_oldRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMagazzino_oldRow(ByVal row As Magazzino_oldRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMagazzino_oldRow( _
                    ByVal Mov_Caus As String,  _
                    ByVal Mov_Nume As Integer,  _
                    ByVal Mov_Data As Date,  _
                    ByVal Mov_Doc_codi As Integer,  _
                    ByVal Mov_Doc_Data As Date,  _
                    ByVal Mov_Doc_Nume As String,  _
                    ByVal Mov_Maga As Integer,  _
                    ByVal Mov_Azio As String,  _
                    ByVal Mov_Cod_Azio As Integer) As Magazzino_oldRow
            Dim rowMagazzino_oldRow As Magazzino_oldRow = CType(Me.NewRow,Magazzino_oldRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Mov_Caus, Mov_Nume, Mov_Data, Mov_Doc_codi, Mov_Doc_Data, Mov_Doc_Nume, Mov_Maga, Mov_Azio, Mov_Cod_Azio}
            rowMagazzino_oldRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMagazzino_oldRow)
            Return rowMagazzino_oldRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMov_Codi(ByVal Mov_Codi As Integer) As Magazzino_oldRow
            Return CType(Me.Rows.Find(New Object() {Mov_Codi}),Magazzino_oldRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Magazzino_oldDataTable = CType(MyBase.Clone,Magazzino_oldDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Magazzino_oldDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMov_Codi = MyBase.Columns("Mov_Codi")
            Me.columnMov_Caus = MyBase.Columns("Mov_Caus")
            Me.columnMov_Nume = MyBase.Columns("Mov_Nume")
            Me.columnMov_Data = MyBase.Columns("Mov_Data")
            Me.columnMov_Doc_codi = MyBase.Columns("Mov_Doc_codi")
            Me.columnMov_Doc_Data = MyBase.Columns("Mov_Doc_Data")
            Me.columnMov_Doc_Nume = MyBase.Columns("Mov_Doc_Nume")
            Me.columnMov_Maga = MyBase.Columns("Mov_Maga")
            Me.columnMov_Azio = MyBase.Columns("Mov_Azio")
            Me.columnMov_Cod_Azio = MyBase.Columns("Mov_Cod_Azio")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMov_Codi = New Global.System.Data.DataColumn("Mov_Codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMov_Codi)
            Me.columnMov_Caus = New Global.System.Data.DataColumn("Mov_Caus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMov_Caus)
            Me.columnMov_Nume = New Global.System.Data.DataColumn("Mov_Nume", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMov_Nume)
            Me.columnMov_Data = New Global.System.Data.DataColumn("Mov_Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMov_Data)
            Me.columnMov_Doc_codi = New Global.System.Data.DataColumn("Mov_Doc_codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMov_Doc_codi)
            Me.columnMov_Doc_Data = New Global.System.Data.DataColumn("Mov_Doc_Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMov_Doc_Data)
            Me.columnMov_Doc_Nume = New Global.System.Data.DataColumn("Mov_Doc_Nume", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMov_Doc_Nume)
            Me.columnMov_Maga = New Global.System.Data.DataColumn("Mov_Maga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMov_Maga)
            Me.columnMov_Azio = New Global.System.Data.DataColumn("Mov_Azio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMov_Azio)
            Me.columnMov_Cod_Azio = New Global.System.Data.DataColumn("Mov_Cod_Azio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMov_Cod_Azio)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMov_Codi}, true))
            Me.columnMov_Codi.AutoIncrement = true
            Me.columnMov_Codi.AllowDBNull = false
            Me.columnMov_Codi.Unique = true
            Me.columnMov_Caus.MaxLength = 4
            Me.columnMov_Doc_Nume.MaxLength = 50
            Me.columnMov_Azio.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMagazzino_oldRow() As Magazzino_oldRow
            Return CType(Me.NewRow,Magazzino_oldRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Magazzino_oldRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Magazzino_oldRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Magazzino_oldRowChangedEvent) Is Nothing) Then
                RaiseEvent Magazzino_oldRowChanged(Me, New Magazzino_oldRowChangeEvent(CType(e.Row,Magazzino_oldRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Magazzino_oldRowChangingEvent) Is Nothing) Then
                RaiseEvent Magazzino_oldRowChanging(Me, New Magazzino_oldRowChangeEvent(CType(e.Row,Magazzino_oldRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Magazzino_oldRowDeletedEvent) Is Nothing) Then
                RaiseEvent Magazzino_oldRowDeleted(Me, New Magazzino_oldRowChangeEvent(CType(e.Row,Magazzino_oldRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Magazzino_oldRowDeletingEvent) Is Nothing) Then
                RaiseEvent Magazzino_oldRowDeleting(Me, New Magazzino_oldRowChangeEvent(CType(e.Row,Magazzino_oldRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMagazzino_oldRow(ByVal row As Magazzino_oldRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
