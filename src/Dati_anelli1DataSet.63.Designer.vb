Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DayRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Day_Target() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDay.Day_TargetColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Day_Target' nella tabella 'Day' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDay.Day_TargetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Day_Desc_Perm() As String
            Get
                Try 
                    Return CType(Me(Me.tableDay.Day_Desc_PermColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Day_Desc_Perm' nella tabella 'Day' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDay.Day_Desc_PermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Day_Assenza() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDay.Day_AssenzaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Day_Assenza' nella tabella 'Day' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDay.Day_AssenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Day_Tipo_Ass() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDay.Day_Tipo_AssColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Day_Tipo_Ass' nella tabella 'Day' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDay.Day_Tipo_AssColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Day_Desc_Ass() As String
            Get
                Try 
                    Return CType(Me(Me.tableDay.Day_Desc_AssColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Day_Desc_Ass' nella tabella 'Day' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDay.Day_Desc_AssColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Day_Acconto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDay.Day_AccontoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Day_Acconto' nella tabella 'Day' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDay.Day_AccontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Day_ore_Lav() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDay.Day_ore_LavColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Day_ore_Lav' nella tabella 'Day' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDay.Day_ore_LavColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Day_ore_str() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDay.Day_ore_strColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Day_ore_str' nella tabella 'Day' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDay.Day_ore_strColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Day_ore_per() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDay.Day_ore_perColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Day_ore_per' nella tabella 'Day' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDay.Day_ore_perColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDay.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Day' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDay.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDay.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Day' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDay.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDay.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Day' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDay.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDay.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Day' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDay.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDay_DataNull() As Boolean
            Return Me.IsNull(Me.tableDay.Day_DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDay_DataNull()
            Me(Me.tableDay.Day_DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDay_OpeNull() As Boolean
            Return Me.IsNull(Me.tableDay.Day_OpeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDay_OpeNull()
            Me(Me.tableDay.Day_OpeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDay_NomeNull() As Boolean
            Return Me.IsNull(Me.tableDay.Day_NomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDay_NomeNull()
            Me(Me.tableDay.Day_NomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDay_CognNull() As Boolean
            Return Me.IsNull(Me.tableDay.Day_CognColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDay_CognNull()
            Me(Me.tableDay.Day_CognColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDay_In1Null() As Boolean
            Return Me.IsNull(Me.tableDay.Day_In1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDay_In1Null()
            Me(Me.tableDay.Day_In1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDay_Out1Null() As Boolean
            Return Me.IsNull(Me.tableDay.Day_Out1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDay_Out1Null()
            Me(Me.tableDay.Day_Out1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDay_In2Null() As Boolean
            Return Me.IsNull(Me.tableDay.Day_In2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDay_In2Null()
            Me(Me.tableDay.Day_In2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDay_Out2Null() As Boolean
            Return Me.IsNull(Me.tableDay.Day_Out2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDay_Out2Null()
            Me(Me.tableDay.Day_Out2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDay_TargetNull() As Boolean
            Return Me.IsNull(Me.tableDay.Day_TargetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDay_TargetNull()
            Me(Me.tableDay.Day_TargetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDay_Desc_PermNull() As Boolean
            Return Me.IsNull(Me.tableDay.Day_Desc_PermColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDay_Desc_PermNull()
            Me(Me.tableDay.Day_Desc_PermColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDay_AssenzaNull() As Boolean
            Return Me.IsNull(Me.tableDay.Day_AssenzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDay_AssenzaNull()
            Me(Me.tableDay.Day_AssenzaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDay_Tipo_AssNull() As Boolean
            Return Me.IsNull(Me.tableDay.Day_Tipo_AssColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDay_Tipo_AssNull()
            Me(Me.tableDay.Day_Tipo_AssColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDay_Desc_AssNull() As Boolean
            Return Me.IsNull(Me.tableDay.Day_Desc_AssColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDay_Desc_AssNull()
            Me(Me.tableDay.Day_Desc_AssColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDay_AccontoNull() As Boolean
            Return Me.IsNull(Me.tableDay.Day_AccontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDay_AccontoNull()
            Me(Me.tableDay.Day_AccontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDay_ore_LavNull() As Boolean
            Return Me.IsNull(Me.tableDay.Day_ore_LavColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDay_ore_LavNull()
            Me(Me.tableDay.Day_ore_LavColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDay_ore_strNull() As Boolean
            Return Me.IsNull(Me.tableDay.Day_ore_strColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDay_ore_strNull()
            Me(Me.tableDay.Day_ore_strColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDay_ore_perNull() As Boolean
            Return Me.IsNull(Me.tableDay.Day_ore_perColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDay_ore_perNull()
            Me(Me.tableDay.Day_ore_perColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableDay.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableDay.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableDay.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableDay.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableDay.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableDay.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableDay.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableDay.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DescrizioniRow
        Inherits Global.System.Data.DataRow
        
        Private tableDescrizioni As DescrizioniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDescrizioni = CType(Me.Table,DescrizioniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desc_codi() As Integer
            Get
                Return CType(Me(Me.tableDescrizioni.Desc_codiColumn),Integer)
            End Get
            Set
                Me(Me.tableDescrizioni.Desc_codiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desc_codi_prod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDescrizioni.Desc_codi_prodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Desc_codi_prod' nella tabella 'Descrizioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDescrizioni.Desc_codi_prodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desc_codi_nazi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDescrizioni.Desc_codi_naziColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Desc_codi_nazi' nella tabella 'Descrizioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDescrizioni.Desc_codi_naziColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desc_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDescrizioni.Desc_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Desc_desc' nella tabella 'Descrizioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDescrizioni.Desc_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDescrizioni.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Descrizioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDescrizioni.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDescrizioni.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Descrizioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDescrizioni.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDescrizioni.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Descrizioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDescrizioni.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDescrizioni.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Descrizioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDescrizioni.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesc_codi_prodNull() As Boolean
            Return Me.IsNull(Me.tableDescrizioni.Desc_codi_prodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesc_codi_prodNull()
            Me(Me.tableDescrizioni.Desc_codi_prodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesc_codi_naziNull() As Boolean
            Return Me.IsNull(Me.tableDescrizioni.Desc_codi_naziColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesc_codi_naziNull()
            Me(Me.tableDescrizioni.Desc_codi_naziColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesc_descNull() As Boolean
            Return Me.IsNull(Me.tableDescrizioni.Desc_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesc_descNull()
            Me(Me.tableDescrizioni.Desc_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableDescrizioni.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableDescrizioni.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableDescrizioni.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableDescrizioni.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableDescrizioni.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableDescrizioni.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableDescrizioni.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableDescrizioni.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DestinazioniRow
        Inherits Global.System.Data.DataRow
        
        Private tableDestinazioni As DestinazioniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDestinazioni = CType(Me.Table,DestinazioniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dest_codi() As Integer
            Get
                Return CType(Me(Me.tableDestinazioni.Dest_codiColumn),Integer)
            End Get
            Set
                Me(Me.tableDestinazioni.Dest_codiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dest_codi_clie() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDestinazioni.Dest_codi_clieColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Dest_codi_clie' nella tabella 'Destinazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinazioni.Dest_codi_clieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dest_ragi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinazioni.Dest_ragiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Dest_ragi' nella tabella 'Destinazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinazioni.Dest_ragiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dest_indi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinazioni.Dest_indiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Dest_indi' nella tabella 'Destinazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinazioni.Dest_indiColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
