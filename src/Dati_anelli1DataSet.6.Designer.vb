Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ArticoliDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPro_codi As Global.System.Data.DataColumn
        
        Private columnPro_arti As Global.System.Data.DataColumn
        
        Private columnPro_codi_umve As Global.System.Data.DataColumn
        
        Private columnPro_desc As Global.System.Data.DataColumn
        
        Private columnPro_codi_fami As Global.System.Data.DataColumn
        
        Private columnPro_codi_line As Global.System.Data.DataColumn
        
        Private columnPro_codi_maga As Global.System.Data.DataColumn
        
        Private columnPro_codi_ivaa As Global.System.Data.DataColumn
        
        Private columnPro_tipo_coll As Global.System.Data.DataColumn
        
        Private columnPro_list As Global.System.Data.DataColumn
        
        Private columnPro_scf1 As Global.System.Data.DataColumn
        
        Private columnPro_scf2 As Global.System.Data.DataColumn
        
        Private columnPro_vend As Global.System.Data.DataColumn
        
        Private columnPro_codi_forn As Global.System.Data.DataColumn
        
        Private columnPro_scor As Global.System.Data.DataColumn
        
        Private columnPro_Imag As Global.System.Data.DataColumn
        
        Private columnPro_Conto As Global.System.Data.DataColumn
        
        Private columnPro_Ubi As Global.System.Data.DataColumn
        
        Private columnPro_Codi_UM2 As Global.System.Data.DataColumn
        
        Private columnPro_Para_UM As Global.System.Data.DataColumn
        
        Private columnPro_Nomcomb As Global.System.Data.DataColumn
        
        Private columnPro_Rifer As Global.System.Data.DataColumn
        
        Private columnPro_Ean As Global.System.Data.DataColumn
        
        Private columnPro_numpez As Global.System.Data.DataColumn
        
        Private columnPro_nett As Global.System.Data.DataColumn
        
        Private columnPro_Codlot As Global.System.Data.DataColumn
        
        Private columns_ColLineage As Global.System.Data.DataColumn
        
        Private columns_Generation As Global.System.Data.DataColumn
        
        Private columns_GUID As Global.System.Data.DataColumn
        
        Private columns_Lineage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Articoli"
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
        Public ReadOnly Property Pro_codiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_codi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_artiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_arti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_codi_umveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_codi_umve
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_codi_famiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_codi_fami
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_codi_lineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_codi_line
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_codi_magaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_codi_maga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_codi_ivaaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_codi_ivaa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_tipo_collColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_tipo_coll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_listColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_list
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_scf1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_scf1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_scf2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_scf2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_vendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_vend
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_codi_fornColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_codi_forn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_scorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_scor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_ImagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_Imag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_ContoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_Conto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_UbiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_Ubi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_Codi_UM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_Codi_UM2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_Para_UMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_Para_UM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_NomcombColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_Nomcomb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_RiferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_Rifer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_EanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_Ean
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_numpezColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_numpez
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_nettColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_nett
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pro_CodlotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPro_Codlot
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArticoliRow
            Get
                Return CType(Me.Rows(index),ArticoliRow)
            End Get
        End Property
        
        Public Event ArticoliRowChanging As ArticoliRowChangeEventHandler
        
        Public Event ArticoliRowChanged As ArticoliRowChangeEventHandler
        
        Public Event ArticoliRowDeleting As ArticoliRowChangeEventHandler
        
        Public Event ArticoliRowDeleted As ArticoliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddArticoliRow(ByVal row As ArticoliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddArticoliRow( _
                    ByVal Pro_arti As String,  _
                    ByVal Pro_codi_umve As Integer,  _
                    ByVal Pro_desc As String,  _
                    ByVal Pro_codi_fami As Integer,  _
                    ByVal Pro_codi_line As Integer,  _
                    ByVal Pro_codi_maga As Integer,  _
                    ByVal Pro_codi_ivaa As String,  _
                    ByVal Pro_tipo_coll As Boolean,  _
                    ByVal Pro_list As Single,  _
                    ByVal Pro_scf1 As Single,  _
                    ByVal Pro_scf2 As Single,  _
                    ByVal Pro_vend As Single,  _
                    ByVal Pro_codi_forn As Integer,  _
                    ByVal Pro_scor As Single,  _
                    ByVal Pro_Imag As String,  _
                    ByVal Pro_Conto As String,  _
                    ByVal Pro_Ubi As String,  _
                    ByVal Pro_Codi_UM2 As Short,  _
                    ByVal Pro_Para_UM As Single,  _
                    ByVal Pro_Nomcomb As String,  _
                    ByVal Pro_Rifer As String,  _
                    ByVal Pro_Ean As String,  _
                    ByVal Pro_numpez As Integer,  _
                    ByVal Pro_nett As Single,  _
                    ByVal Pro_Codlot As String,  _
                    ByVal s_ColLineage() As Byte,  _
                    ByVal s_Generation As Integer,  _
                    ByVal s_GUID As Global.System.Guid,  _
                    ByVal s_Lineage() As Byte) As ArticoliRow
            Dim rowArticoliRow As ArticoliRow = CType(Me.NewRow,ArticoliRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Pro_arti, Pro_codi_umve, Pro_desc, Pro_codi_fami, Pro_codi_line, Pro_codi_maga, Pro_codi_ivaa, Pro_tipo_coll, Pro_list, Pro_scf1, Pro_scf2, Pro_vend, Pro_codi_forn, Pro_scor, Pro_Imag, Pro_Conto, Pro_Ubi, Pro_Codi_UM2, Pro_Para_UM, Pro_Nomcomb, Pro_Rifer, Pro_Ean, Pro_numpez, Pro_nett, Pro_Codlot, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowArticoliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArticoliRow)
            Return rowArticoliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPro_codi(ByVal Pro_codi As Integer) As ArticoliRow
            Return CType(Me.Rows.Find(New Object() {Pro_codi}),ArticoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArticoliDataTable = CType(MyBase.Clone,ArticoliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArticoliDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPro_codi = MyBase.Columns("Pro_codi")
            Me.columnPro_arti = MyBase.Columns("Pro_arti")
            Me.columnPro_codi_umve = MyBase.Columns("Pro_codi_umve")
            Me.columnPro_desc = MyBase.Columns("Pro_desc")
            Me.columnPro_codi_fami = MyBase.Columns("Pro_codi_fami")
            Me.columnPro_codi_line = MyBase.Columns("Pro_codi_line")
            Me.columnPro_codi_maga = MyBase.Columns("Pro_codi_maga")
            Me.columnPro_codi_ivaa = MyBase.Columns("Pro_codi_ivaa")
            Me.columnPro_tipo_coll = MyBase.Columns("Pro_tipo_coll")
            Me.columnPro_list = MyBase.Columns("Pro_list")
            Me.columnPro_scf1 = MyBase.Columns("Pro_scf1")
            Me.columnPro_scf2 = MyBase.Columns("Pro_scf2")
            Me.columnPro_vend = MyBase.Columns("Pro_vend")
            Me.columnPro_codi_forn = MyBase.Columns("Pro_codi_forn")
            Me.columnPro_scor = MyBase.Columns("Pro_scor")
            Me.columnPro_Imag = MyBase.Columns("Pro_Imag")
            Me.columnPro_Conto = MyBase.Columns("Pro_Conto")
            Me.columnPro_Ubi = MyBase.Columns("Pro_Ubi")
            Me.columnPro_Codi_UM2 = MyBase.Columns("Pro_Codi_UM2")
            Me.columnPro_Para_UM = MyBase.Columns("Pro_Para_UM")
            Me.columnPro_Nomcomb = MyBase.Columns("Pro_Nomcomb")
            Me.columnPro_Rifer = MyBase.Columns("Pro_Rifer")
            Me.columnPro_Ean = MyBase.Columns("Pro_Ean")
            Me.columnPro_numpez = MyBase.Columns("Pro_numpez")
            Me.columnPro_nett = MyBase.Columns("Pro_nett")
            Me.columnPro_Codlot = MyBase.Columns("Pro_Codlot")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPro_codi = New Global.System.Data.DataColumn("Pro_codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_codi)
            Me.columnPro_arti = New Global.System.Data.DataColumn("Pro_arti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_arti)
            Me.columnPro_codi_umve = New Global.System.Data.DataColumn("Pro_codi_umve", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_codi_umve)
            Me.columnPro_desc = New Global.System.Data.DataColumn("Pro_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_desc)
            Me.columnPro_codi_fami = New Global.System.Data.DataColumn("Pro_codi_fami", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_codi_fami)
            Me.columnPro_codi_line = New Global.System.Data.DataColumn("Pro_codi_line", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_codi_line)
            Me.columnPro_codi_maga = New Global.System.Data.DataColumn("Pro_codi_maga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_codi_maga)
            Me.columnPro_codi_ivaa = New Global.System.Data.DataColumn("Pro_codi_ivaa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_codi_ivaa)
            Me.columnPro_tipo_coll = New Global.System.Data.DataColumn("Pro_tipo_coll", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_tipo_coll)
            Me.columnPro_list = New Global.System.Data.DataColumn("Pro_list", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_list)
            Me.columnPro_scf1 = New Global.System.Data.DataColumn("Pro_scf1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_scf1)
            Me.columnPro_scf2 = New Global.System.Data.DataColumn("Pro_scf2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_scf2)
            Me.columnPro_vend = New Global.System.Data.DataColumn("Pro_vend", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_vend)
            Me.columnPro_codi_forn = New Global.System.Data.DataColumn("Pro_codi_forn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_codi_forn)
            Me.columnPro_scor = New Global.System.Data.DataColumn("Pro_scor", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_scor)
            Me.columnPro_Imag = New Global.System.Data.DataColumn("Pro_Imag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_Imag)
            Me.columnPro_Conto = New Global.System.Data.DataColumn("Pro_Conto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_Conto)
            Me.columnPro_Ubi = New Global.System.Data.DataColumn("Pro_Ubi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_Ubi)
            Me.columnPro_Codi_UM2 = New Global.System.Data.DataColumn("Pro_Codi_UM2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_Codi_UM2)
            Me.columnPro_Para_UM = New Global.System.Data.DataColumn("Pro_Para_UM", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_Para_UM)
            Me.columnPro_Nomcomb = New Global.System.Data.DataColumn("Pro_Nomcomb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_Nomcomb)
            Me.columnPro_Rifer = New Global.System.Data.DataColumn("Pro_Rifer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_Rifer)
            Me.columnPro_Ean = New Global.System.Data.DataColumn("Pro_Ean", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_Ean)
            Me.columnPro_numpez = New Global.System.Data.DataColumn("Pro_numpez", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_numpez)
            Me.columnPro_nett = New Global.System.Data.DataColumn("Pro_nett", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_nett)
            Me.columnPro_Codlot = New Global.System.Data.DataColumn("Pro_Codlot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPro_Codlot)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPro_codi}, true))
            Me.columnPro_codi.AutoIncrement = true
            Me.columnPro_codi.AllowDBNull = false
            Me.columnPro_codi.Unique = true
            Me.columnPro_arti.MaxLength = 20
            Me.columnPro_desc.MaxLength = 100
            Me.columnPro_codi_ivaa.MaxLength = 5
            Me.columnPro_Imag.MaxLength = 200
            Me.columnPro_Conto.MaxLength = 9
            Me.columnPro_Ubi.MaxLength = 8
            Me.columnPro_Nomcomb.MaxLength = 50
            Me.columnPro_Rifer.MaxLength = 30
            Me.columnPro_Ean.MaxLength = 20
            Me.columnPro_Codlot.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewArticoliRow() As ArticoliRow
            Return CType(Me.NewRow,ArticoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArticoliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArticoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ArticoliRowChangedEvent) Is Nothing) Then
                RaiseEvent ArticoliRowChanged(Me, New ArticoliRowChangeEvent(CType(e.Row,ArticoliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ArticoliRowChangingEvent) Is Nothing) Then
                RaiseEvent ArticoliRowChanging(Me, New ArticoliRowChangeEvent(CType(e.Row,ArticoliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ArticoliRowDeletedEvent) Is Nothing) Then
                RaiseEvent ArticoliRowDeleted(Me, New ArticoliRowChangeEvent(CType(e.Row,ArticoliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ArticoliRowDeletingEvent) Is Nothing) Then
                RaiseEvent ArticoliRowDeleting(Me, New ArticoliRowChangeEvent(CType(e.Row,ArticoliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveArticoliRow(ByVal row As ArticoliRow)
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
            attribute2.FixedValue = "ArticoliDataTable"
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
    
End Class
