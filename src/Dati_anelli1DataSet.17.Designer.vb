Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Corr_SetDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCassa = MyBase.Columns("Cassa")
            Me.columnCorrispettivo = MyBase.Columns("Corrispettivo")
            Me.columnI0 = MyBase.Columns("I0")
            Me.columnI1 = MyBase.Columns("I1")
            Me.columnI2 = MyBase.Columns("I2")
            Me.columnI3 = MyBase.Columns("I3")
            Me.columnI4 = MyBase.Columns("I4")
            Me.columnI5 = MyBase.Columns("I5")
            Me.columnI6 = MyBase.Columns("I6")
            Me.columnI7 = MyBase.Columns("I7")
            Me.columnGiva = MyBase.Columns("Giva")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCassa = New Global.System.Data.DataColumn("Cassa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCassa)
            Me.columnCorrispettivo = New Global.System.Data.DataColumn("Corrispettivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorrispettivo)
            Me.columnI0 = New Global.System.Data.DataColumn("I0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI0)
            Me.columnI1 = New Global.System.Data.DataColumn("I1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI1)
            Me.columnI2 = New Global.System.Data.DataColumn("I2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI2)
            Me.columnI3 = New Global.System.Data.DataColumn("I3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI3)
            Me.columnI4 = New Global.System.Data.DataColumn("I4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI4)
            Me.columnI5 = New Global.System.Data.DataColumn("I5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI5)
            Me.columnI6 = New Global.System.Data.DataColumn("I6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI6)
            Me.columnI7 = New Global.System.Data.DataColumn("I7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI7)
            Me.columnGiva = New Global.System.Data.DataColumn("Giva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiva)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columns_GUID}, false))
            Me.columnCassa.MaxLength = 10
            Me.columnCorrispettivo.MaxLength = 10
            Me.columnI0.MaxLength = 10
            Me.columnI1.MaxLength = 10
            Me.columnI2.MaxLength = 10
            Me.columnI3.MaxLength = 10
            Me.columnI4.MaxLength = 10
            Me.columnI5.MaxLength = 10
            Me.columnI6.MaxLength = 10
            Me.columnI7.MaxLength = 10
            Me.columnGiva.MaxLength = 50
            Me.columns_GUID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCorr_SetRow() As Corr_SetRow
            Return CType(Me.NewRow,Corr_SetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Corr_SetRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Corr_SetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Corr_SetRowChangedEvent) Is Nothing) Then
                RaiseEvent Corr_SetRowChanged(Me, New Corr_SetRowChangeEvent(CType(e.Row,Corr_SetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Corr_SetRowChangingEvent) Is Nothing) Then
                RaiseEvent Corr_SetRowChanging(Me, New Corr_SetRowChangeEvent(CType(e.Row,Corr_SetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Corr_SetRowDeletedEvent) Is Nothing) Then
                RaiseEvent Corr_SetRowDeleted(Me, New Corr_SetRowChangeEvent(CType(e.Row,Corr_SetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Corr_SetRowDeletingEvent) Is Nothing) Then
                RaiseEvent Corr_SetRowDeleting(Me, New Corr_SetRowChangeEvent(CType(e.Row,Corr_SetRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCorr_SetRow(ByVal row As Corr_SetRow)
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
            attribute2.FixedValue = "Corr_SetDataTable"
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
    Partial Public Class DayDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDay_Codi As Global.System.Data.DataColumn
        
        Private columnDay_Data As Global.System.Data.DataColumn
        
        Private columnDay_Ope As Global.System.Data.DataColumn
        
        Private columnDay_Nome As Global.System.Data.DataColumn
        
        Private columnDay_Cogn As Global.System.Data.DataColumn
        
        Private columnDay_In1 As Global.System.Data.DataColumn
        
        Private columnDay_Out1 As Global.System.Data.DataColumn
        
        Private columnDay_In2 As Global.System.Data.DataColumn
        
        Private columnDay_Out2 As Global.System.Data.DataColumn
        
        Private columnDay_Target As Global.System.Data.DataColumn
        
        Private columnDay_Desc_Perm As Global.System.Data.DataColumn
        
        Private columnDay_Assenza As Global.System.Data.DataColumn
        
        Private columnDay_Tipo_Ass As Global.System.Data.DataColumn
        
        Private columnDay_Desc_Ass As Global.System.Data.DataColumn
        
        Private columnDay_Acconto As Global.System.Data.DataColumn
        
        Private columnDay_ore_Lav As Global.System.Data.DataColumn
        
        Private columnDay_ore_str As Global.System.Data.DataColumn
        
        Private columnDay_ore_per As Global.System.Data.DataColumn
        
        Private columns_ColLineage As Global.System.Data.DataColumn
        
        Private columns_Generation As Global.System.Data.DataColumn
        
        Private columns_GUID As Global.System.Data.DataColumn
        
        Private columns_Lineage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Day"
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
        Public ReadOnly Property Day_CodiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDay_Codi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Day_DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDay_Data
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Day_OpeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDay_Ope
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Day_NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDay_Nome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Day_CognColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDay_Cogn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Day_In1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDay_In1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Day_Out1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDay_Out1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Day_In2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDay_In2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Day_Out2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDay_Out2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Day_TargetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDay_Target
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Day_Desc_PermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDay_Desc_Perm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Day_AssenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDay_Assenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Day_Tipo_AssColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDay_Tipo_Ass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Day_Desc_AssColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDay_Desc_Ass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Day_AccontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDay_Acconto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Day_ore_LavColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDay_ore_Lav
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Day_ore_strColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDay_ore_str
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Day_ore_perColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDay_ore_per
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DayRow
            Get
                Return CType(Me.Rows(index),DayRow)
            End Get
        End Property
        
        Public Event DayRowChanging As DayRowChangeEventHandler
        
        Public Event DayRowChanged As DayRowChangeEventHandler
        
        Public Event DayRowDeleting As DayRowChangeEventHandler
        
        Public Event DayRowDeleted As DayRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDayRow(ByVal row As DayRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDayRow(ByVal Day_Data As Date, ByVal Day_Ope As Integer, ByVal Day_Nome As String, ByVal Day_Cogn As String, ByVal Day_In1 As Date, ByVal Day_Out1 As Date, ByVal Day_In2 As Date, ByVal Day_Out2 As Date, ByVal Day_Target As Date, ByVal Day_Desc_Perm As String, ByVal Day_Assenza As Byte, ByVal Day_Tipo_Ass As Short, ByVal Day_Desc_Ass As String, ByVal Day_Acconto As Decimal, ByVal Day_ore_Lav As Date, ByVal Day_ore_str As Date, ByVal Day_ore_per As Date, ByVal s_ColLineage() As Byte, ByVal s_Generation As Integer, ByVal s_GUID As Global.System.Guid, ByVal s_Lineage() As Byte) As DayRow
            Dim rowDayRow As DayRow = CType(Me.NewRow,DayRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Day_Data, Day_Ope, Day_Nome, Day_Cogn, Day_In1, Day_Out1, Day_In2, Day_Out2, Day_Target, Day_Desc_Perm, Day_Assenza, Day_Tipo_Ass, Day_Desc_Ass, Day_Acconto, Day_ore_Lav, Day_ore_str, Day_ore_per, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowDayRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDayRow)
            Return rowDayRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDay_Codi(ByVal Day_Codi As Integer) As DayRow
            Return CType(Me.Rows.Find(New Object() {Day_Codi}),DayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DayDataTable = CType(MyBase.Clone,DayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DayDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDay_Codi = MyBase.Columns("Day_Codi")
            Me.columnDay_Data = MyBase.Columns("Day_Data")
            Me.columnDay_Ope = MyBase.Columns("Day_Ope")
            Me.columnDay_Nome = MyBase.Columns("Day_Nome")
            Me.columnDay_Cogn = MyBase.Columns("Day_Cogn")
            Me.columnDay_In1 = MyBase.Columns("Day_In1")
            Me.columnDay_Out1 = MyBase.Columns("Day_Out1")
            Me.columnDay_In2 = MyBase.Columns("Day_In2")
            Me.columnDay_Out2 = MyBase.Columns("Day_Out2")
            Me.columnDay_Target = MyBase.Columns("Day_Target")
            Me.columnDay_Desc_Perm = MyBase.Columns("Day_Desc_Perm")
            Me.columnDay_Assenza = MyBase.Columns("Day_Assenza")
            Me.columnDay_Tipo_Ass = MyBase.Columns("Day_Tipo_Ass")
            Me.columnDay_Desc_Ass = MyBase.Columns("Day_Desc_Ass")
            Me.columnDay_Acconto = MyBase.Columns("Day_Acconto")
            Me.columnDay_ore_Lav = MyBase.Columns("Day_ore_Lav")
            Me.columnDay_ore_str = MyBase.Columns("Day_ore_str")
            Me.columnDay_ore_per = MyBase.Columns("Day_ore_per")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDay_Codi = New Global.System.Data.DataColumn("Day_Codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay_Codi)
            Me.columnDay_Data = New Global.System.Data.DataColumn("Day_Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay_Data)
            Me.columnDay_Ope = New Global.System.Data.DataColumn("Day_Ope", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay_Ope)
            Me.columnDay_Nome = New Global.System.Data.DataColumn("Day_Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay_Nome)
            Me.columnDay_Cogn = New Global.System.Data.DataColumn("Day_Cogn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay_Cogn)
            Me.columnDay_In1 = New Global.System.Data.DataColumn("Day_In1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay_In1)
            Me.columnDay_Out1 = New Global.System.Data.DataColumn("Day_Out1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay_Out1)
            Me.columnDay_In2 = New Global.System.Data.DataColumn("Day_In2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay_In2)
            Me.columnDay_Out2 = New Global.System.Data.DataColumn("Day_Out2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay_Out2)
            Me.columnDay_Target = New Global.System.Data.DataColumn("Day_Target", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay_Target)
            Me.columnDay_Desc_Perm = New Global.System.Data.DataColumn("Day_Desc_Perm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay_Desc_Perm)
            Me.columnDay_Assenza = New Global.System.Data.DataColumn("Day_Assenza", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay_Assenza)
            Me.columnDay_Tipo_Ass = New Global.System.Data.DataColumn("Day_Tipo_Ass", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay_Tipo_Ass)
            Me.columnDay_Desc_Ass = New Global.System.Data.DataColumn("Day_Desc_Ass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay_Desc_Ass)
            Me.columnDay_Acconto = New Global.System.Data.DataColumn("Day_Acconto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay_Acconto)
            Me.columnDay_ore_Lav = New Global.System.Data.DataColumn("Day_ore_Lav", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay_ore_Lav)
            Me.columnDay_ore_str = New Global.System.Data.DataColumn("Day_ore_str", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay_ore_str)
            Me.columnDay_ore_per = New Global.System.Data.DataColumn("Day_ore_per", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay_ore_per)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDay_Codi}, true))
            Me.columnDay_Codi.AutoIncrement = true
            Me.columnDay_Codi.AllowDBNull = false
            Me.columnDay_Codi.Unique = true
            Me.columnDay_Nome.MaxLength = 50
            Me.columnDay_Cogn.MaxLength = 50
            Me.columnDay_Desc_Perm.MaxLength = 50
            Me.columnDay_Desc_Ass.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDayRow() As DayRow
            Return CType(Me.NewRow,DayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DayRow)
        End Function
        
    End Class
    
End Class
