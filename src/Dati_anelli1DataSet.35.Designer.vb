Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OperaiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Op_TfrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOp_Tfr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Op_Data_AssColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOp_Data_Ass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Op_Data_LicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOp_Data_Lic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Op_LicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOp_Lic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Op_GiointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOp_Gioint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Op_OraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOp_Ora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Op_StraordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOp_Straord
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Gen_Op_NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGen_Op_Note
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As OperaiRow
            Get
                Return CType(Me.Rows(index),OperaiRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOperaiRow(ByVal row As OperaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOperaiRow( _
                    ByVal Op_Nome As String,  _
                    ByVal Op_Cogn As String,  _
                    ByVal Op_Sesso_M As Boolean,  _
                    ByVal Op_Indi As String,  _
                    ByVal Op_Cap As String,  _
                    ByVal Op_Loca As String,  _
                    ByVal Op_Prov As String,  _
                    ByVal Op_Fisc As String,  _
                    ByVal Op_Tel1 As String,  _
                    ByVal Op_Tel2 As String,  _
                    ByVal Op_Nasc As Date,  _
                    ByVal Op_Nasc_Com As String,  _
                    ByVal Op_Nasc_Prov As String,  _
                    ByVal Op_Ass_Data As Date,  _
                    ByVal Op_Note As String,  _
                    ByVal Op_Tipo As String,  _
                    ByVal Op_Coniuge As Byte,  _
                    ByVal Op_Figli As Short,  _
                    ByVal Op_Minori As Short,  _
                    ByVal Op_Handi As Short,  _
                    ByVal Op_Busta As Decimal,  _
                    ByVal Op_Busta_Net As Decimal,  _
                    ByVal Op_Assegni As Decimal,  _
                    ByVal Op_Tfr As Decimal,  _
                    ByVal Op_Data_Ass As Date,  _
                    ByVal Op_Data_Lic As Date,  _
                    ByVal Op_Lic As Byte,  _
                    ByVal Op_Gioint As Decimal,  _
                    ByVal Op_Ora As Decimal,  _
                    ByVal Op_Straord As Decimal,  _
                    ByVal Gen_Op_Note As Integer,  _
                    ByVal s_ColLineage() As Byte,  _
                    ByVal s_Generation As Integer,  _
                    ByVal s_GUID As Global.System.Guid,  _
                    ByVal s_Lineage() As Byte) As OperaiRow
            Dim rowOperaiRow As OperaiRow = CType(Me.NewRow,OperaiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Op_Nome, Op_Cogn, Op_Sesso_M, Op_Indi, Op_Cap, Op_Loca, Op_Prov, Op_Fisc, Op_Tel1, Op_Tel2, Op_Nasc, Op_Nasc_Com, Op_Nasc_Prov, Op_Ass_Data, Op_Note, Op_Tipo, Op_Coniuge, Op_Figli, Op_Minori, Op_Handi, Op_Busta, Op_Busta_Net, Op_Assegni, Op_Tfr, Op_Data_Ass, Op_Data_Lic, Op_Lic, Op_Gioint, Op_Ora, Op_Straord, Gen_Op_Note, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowOperaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOperaiRow)
            Return rowOperaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByOp_Cod(ByVal Op_Cod As Integer) As OperaiRow
            Return CType(Me.Rows.Find(New Object() {Op_Cod}),OperaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OperaiDataTable = CType(MyBase.Clone,OperaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OperaiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnOp_Cod = MyBase.Columns("Op_Cod")
            Me.columnOp_Nome = MyBase.Columns("Op_Nome")
            Me.columnOp_Cogn = MyBase.Columns("Op_Cogn")
            Me.columnOp_Sesso_M = MyBase.Columns("Op_Sesso_M")
            Me.columnOp_Indi = MyBase.Columns("Op_Indi")
            Me.columnOp_Cap = MyBase.Columns("Op_Cap")
            Me.columnOp_Loca = MyBase.Columns("Op_Loca")
            Me.columnOp_Prov = MyBase.Columns("Op_Prov")
            Me.columnOp_Fisc = MyBase.Columns("Op_Fisc")
            Me.columnOp_Tel1 = MyBase.Columns("Op_Tel1")
            Me.columnOp_Tel2 = MyBase.Columns("Op_Tel2")
            Me.columnOp_Nasc = MyBase.Columns("Op_Nasc")
            Me.columnOp_Nasc_Com = MyBase.Columns("Op_Nasc_Com")
            Me.columnOp_Nasc_Prov = MyBase.Columns("Op_Nasc_Prov")
            Me.columnOp_Ass_Data = MyBase.Columns("Op_Ass_Data")
            Me.columnOp_Note = MyBase.Columns("Op_Note")
            Me.columnOp_Tipo = MyBase.Columns("Op_Tipo")
            Me.columnOp_Coniuge = MyBase.Columns("Op_Coniuge")
            Me.columnOp_Figli = MyBase.Columns("Op_Figli")
            Me.columnOp_Minori = MyBase.Columns("Op_Minori")
            Me.columnOp_Handi = MyBase.Columns("Op_Handi")
            Me.columnOp_Busta = MyBase.Columns("Op_Busta")
            Me.columnOp_Busta_Net = MyBase.Columns("Op_Busta_Net")
            Me.columnOp_Assegni = MyBase.Columns("Op_Assegni")
            Me.columnOp_Tfr = MyBase.Columns("Op_Tfr")
            Me.columnOp_Data_Ass = MyBase.Columns("Op_Data_Ass")
            Me.columnOp_Data_Lic = MyBase.Columns("Op_Data_Lic")
            Me.columnOp_Lic = MyBase.Columns("Op_Lic")
            Me.columnOp_Gioint = MyBase.Columns("Op_Gioint")
            Me.columnOp_Ora = MyBase.Columns("Op_Ora")
            Me.columnOp_Straord = MyBase.Columns("Op_Straord")
            Me.columnGen_Op_Note = MyBase.Columns("Gen_Op_Note")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnOp_Cod = New Global.System.Data.DataColumn("Op_Cod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Cod)
            Me.columnOp_Nome = New Global.System.Data.DataColumn("Op_Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Nome)
            Me.columnOp_Cogn = New Global.System.Data.DataColumn("Op_Cogn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Cogn)
            Me.columnOp_Sesso_M = New Global.System.Data.DataColumn("Op_Sesso_M", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Sesso_M)
            Me.columnOp_Indi = New Global.System.Data.DataColumn("Op_Indi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Indi)
            Me.columnOp_Cap = New Global.System.Data.DataColumn("Op_Cap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Cap)
            Me.columnOp_Loca = New Global.System.Data.DataColumn("Op_Loca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Loca)
            Me.columnOp_Prov = New Global.System.Data.DataColumn("Op_Prov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Prov)
            Me.columnOp_Fisc = New Global.System.Data.DataColumn("Op_Fisc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Fisc)
            Me.columnOp_Tel1 = New Global.System.Data.DataColumn("Op_Tel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Tel1)
            Me.columnOp_Tel2 = New Global.System.Data.DataColumn("Op_Tel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Tel2)
            Me.columnOp_Nasc = New Global.System.Data.DataColumn("Op_Nasc", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Nasc)
            Me.columnOp_Nasc_Com = New Global.System.Data.DataColumn("Op_Nasc_Com", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Nasc_Com)
            Me.columnOp_Nasc_Prov = New Global.System.Data.DataColumn("Op_Nasc_Prov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Nasc_Prov)
            Me.columnOp_Ass_Data = New Global.System.Data.DataColumn("Op_Ass_Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Ass_Data)
            Me.columnOp_Note = New Global.System.Data.DataColumn("Op_Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Note)
            Me.columnOp_Tipo = New Global.System.Data.DataColumn("Op_Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Tipo)
            Me.columnOp_Coniuge = New Global.System.Data.DataColumn("Op_Coniuge", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Coniuge)
            Me.columnOp_Figli = New Global.System.Data.DataColumn("Op_Figli", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Figli)
            Me.columnOp_Minori = New Global.System.Data.DataColumn("Op_Minori", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Minori)
            Me.columnOp_Handi = New Global.System.Data.DataColumn("Op_Handi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Handi)
            Me.columnOp_Busta = New Global.System.Data.DataColumn("Op_Busta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Busta)
            Me.columnOp_Busta_Net = New Global.System.Data.DataColumn("Op_Busta_Net", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Busta_Net)
            Me.columnOp_Assegni = New Global.System.Data.DataColumn("Op_Assegni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Assegni)
            Me.columnOp_Tfr = New Global.System.Data.DataColumn("Op_Tfr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Tfr)
            Me.columnOp_Data_Ass = New Global.System.Data.DataColumn("Op_Data_Ass", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Data_Ass)
            Me.columnOp_Data_Lic = New Global.System.Data.DataColumn("Op_Data_Lic", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Data_Lic)
            Me.columnOp_Lic = New Global.System.Data.DataColumn("Op_Lic", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Lic)
            Me.columnOp_Gioint = New Global.System.Data.DataColumn("Op_Gioint", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Gioint)
            Me.columnOp_Ora = New Global.System.Data.DataColumn("Op_Ora", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Ora)
            Me.columnOp_Straord = New Global.System.Data.DataColumn("Op_Straord", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOp_Straord)
            Me.columnGen_Op_Note = New Global.System.Data.DataColumn("Gen_Op_Note", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGen_Op_Note)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOp_Cod}, true))
            Me.columnOp_Cod.AutoIncrement = true
            Me.columnOp_Cod.AllowDBNull = false
            Me.columnOp_Cod.Unique = true
            Me.columnOp_Nome.MaxLength = 50
            Me.columnOp_Cogn.MaxLength = 50
            Me.columnOp_Indi.MaxLength = 100
            Me.columnOp_Cap.MaxLength = 5
            Me.columnOp_Loca.MaxLength = 50
            Me.columnOp_Prov.MaxLength = 5
            Me.columnOp_Fisc.MaxLength = 16
            Me.columnOp_Tel1.MaxLength = 20
            Me.columnOp_Tel2.MaxLength = 20
            Me.columnOp_Nasc_Com.MaxLength = 50
            Me.columnOp_Nasc_Prov.MaxLength = 5
            Me.columnOp_Note.MaxLength = 536870910
            Me.columnOp_Tipo.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOperaiRow() As OperaiRow
            Return CType(Me.NewRow,OperaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OperaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OperaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OperaiRowChangedEvent) Is Nothing) Then
                RaiseEvent OperaiRowChanged(Me, New OperaiRowChangeEvent(CType(e.Row,OperaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OperaiRowChangingEvent) Is Nothing) Then
                RaiseEvent OperaiRowChanging(Me, New OperaiRowChangeEvent(CType(e.Row,OperaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OperaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent OperaiRowDeleted(Me, New OperaiRowChangeEvent(CType(e.Row,OperaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OperaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent OperaiRowDeleting(Me, New OperaiRowChangeEvent(CType(e.Row,OperaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOperaiRow(ByVal row As OperaiRow)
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
            attribute2.FixedValue = "OperaiDataTable"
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
    Partial Public Class Ordini_CliDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnOrd_Codi As Global.System.Data.DataColumn
        
        Private columnOrd_Data_Reg As Global.System.Data.DataColumn
        
        Private columnOrd_Num_Reg As Global.System.Data.DataColumn
        
        Private columnOrd_Codi_Cli As Global.System.Data.DataColumn
        
        Private columnOrd_arti As Global.System.Data.DataColumn
        
        Private columnOrd_desc As Global.System.Data.DataColumn
        
        Private columnOrd_Abb As Global.System.Data.DataColumn
        
        Private columnOrd_Base As Global.System.Data.DataColumn
        
        Private columnOrd_Tg_S As Global.System.Data.DataColumn
        
        Private columnOrd_Tg_M As Global.System.Data.DataColumn
        
        Private columnOrd_Tg_L As Global.System.Data.DataColumn
        
        Private columnOrd_Tg_XL As Global.System.Data.DataColumn
        
        Private columnOrd_qta As Global.System.Data.DataColumn
        
        Private columnOrd_Prezzo As Global.System.Data.DataColumn
        
        Private columns_ColLineage As Global.System.Data.DataColumn
        
        Private columns_Generation As Global.System.Data.DataColumn
        
        Private columns_GUID As Global.System.Data.DataColumn
        
        Private columns_Lineage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Ordini_Cli"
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
        Public ReadOnly Property Ord_CodiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrd_Codi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ord_Data_RegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrd_Data_Reg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ord_Num_RegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrd_Num_Reg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ord_Codi_CliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrd_Codi_Cli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ord_artiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrd_arti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ord_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrd_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ord_AbbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrd_Abb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ord_BaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrd_Base
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ord_Tg_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrd_Tg_S
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ord_Tg_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrd_Tg_M
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ord_Tg_LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrd_Tg_L
            End Get
        End Property
        
    End Class
    
End Class
