Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Dett_bloccRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdb_tipcolNull()
            Me(Me.tableDett_blocc.db_tipcolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableDett_blocc.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableDett_blocc.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableDett_blocc.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableDett_blocc.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Dett_blocc1Row
        Inherits Global.System.Data.DataRow
        
        Private tableDett_blocc1 As Dett_blocc1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDett_blocc1 = CType(Me.Table,Dett_blocc1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Db_Codi() As Integer
            Get
                Return CType(Me(Me.tableDett_blocc1.Db_CodiColumn),Integer)
            End Get
            Set
                Me(Me.tableDett_blocc1.Db_CodiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Db_Codbloc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc1.Db_CodblocColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Db_Codbloc' nella tabella 'Dett_blocc1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc1.Db_CodblocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Db_Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc1.Db_DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Db_Data' nella tabella 'Dett_blocc1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc1.Db_DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Db_Doc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc1.Db_DocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Db_Doc' nella tabella 'Dett_blocc1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc1.Db_DocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Db_Peslor() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc1.Db_PeslorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Db_Peslor' nella tabella 'Dett_blocc1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc1.Db_PeslorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Db_Tara() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc1.Db_TaraColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Db_Tara' nella tabella 'Dett_blocc1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc1.Db_TaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Db_Lotto() As String
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc1.Db_LottoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Db_Lotto' nella tabella 'Dett_blocc1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc1.Db_LottoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Db_Maga() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc1.Db_MagaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Db_Maga' nella tabella 'Dett_blocc1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc1.Db_MagaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property db_cass() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc1.db_cassColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'db_cass' nella tabella 'Dett_blocc1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc1.db_cassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property db_peda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc1.db_pedaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'db_peda' nella tabella 'Dett_blocc1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc1.db_pedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property db_mule() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc1.db_muleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'db_mule' nella tabella 'Dett_blocc1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc1.db_muleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property db_tipcol() As String
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc1.db_tipcolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'db_tipcol' nella tabella 'Dett_blocc1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc1.db_tipcolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc1.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Dett_blocc1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc1.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc1.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Dett_blocc1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc1.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc1.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Dett_blocc1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc1.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc1.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Dett_blocc1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc1.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDb_CodblocNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc1.Db_CodblocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDb_CodblocNull()
            Me(Me.tableDett_blocc1.Db_CodblocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDb_DataNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc1.Db_DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDb_DataNull()
            Me(Me.tableDett_blocc1.Db_DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDb_DocNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc1.Db_DocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDb_DocNull()
            Me(Me.tableDett_blocc1.Db_DocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDb_PeslorNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc1.Db_PeslorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDb_PeslorNull()
            Me(Me.tableDett_blocc1.Db_PeslorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDb_TaraNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc1.Db_TaraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDb_TaraNull()
            Me(Me.tableDett_blocc1.Db_TaraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDb_LottoNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc1.Db_LottoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDb_LottoNull()
            Me(Me.tableDett_blocc1.Db_LottoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDb_MagaNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc1.Db_MagaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDb_MagaNull()
            Me(Me.tableDett_blocc1.Db_MagaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdb_cassNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc1.db_cassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdb_cassNull()
            Me(Me.tableDett_blocc1.db_cassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdb_pedaNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc1.db_pedaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdb_pedaNull()
            Me(Me.tableDett_blocc1.db_pedaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdb_muleNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc1.db_muleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdb_muleNull()
            Me(Me.tableDett_blocc1.db_muleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdb_tipcolNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc1.db_tipcolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdb_tipcolNull()
            Me(Me.tableDett_blocc1.db_tipcolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc1.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableDett_blocc1.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc1.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableDett_blocc1.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc1.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableDett_blocc1.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc1.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableDett_blocc1.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DistbaseRow
        Inherits Global.System.Data.DataRow
        
        Private tableDistbase As DistbaseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDistbase = CType(Me.Table,DistbaseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dis_codart() As String
            Get
                Try 
                    Return CType(Me(Me.tableDistbase.dis_codartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'dis_codart' nella tabella 'Distbase' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistbase.dis_codartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dis_artsec() As String
            Get
                Try 
                    Return CType(Me(Me.tableDistbase.dis_artsecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'dis_artsec' nella tabella 'Distbase' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistbase.dis_artsecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dis_qta() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDistbase.dis_qtaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'dis_qta' nella tabella 'Distbase' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistbase.dis_qtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dis_costo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDistbase.dis_costoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'dis_costo' nella tabella 'Distbase' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistbase.dis_costoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dis_desart() As String
            Get
                Try 
                    Return CType(Me(Me.tableDistbase.dis_desartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'dis_desart' nella tabella 'Distbase' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistbase.dis_desartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dis_valore() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDistbase.dis_valoreColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'dis_valore' nella tabella 'Distbase' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistbase.dis_valoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDistbase.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ID' nella tabella 'Distbase' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistbase.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDistbase.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Distbase' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistbase.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDistbase.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Distbase' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistbase.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDistbase.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Distbase' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistbase.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDistbase.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Distbase' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistbase.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdis_codartNull() As Boolean
            Return Me.IsNull(Me.tableDistbase.dis_codartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdis_codartNull()
            Me(Me.tableDistbase.dis_codartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdis_artsecNull() As Boolean
            Return Me.IsNull(Me.tableDistbase.dis_artsecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdis_artsecNull()
            Me(Me.tableDistbase.dis_artsecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdis_qtaNull() As Boolean
            Return Me.IsNull(Me.tableDistbase.dis_qtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdis_qtaNull()
            Me(Me.tableDistbase.dis_qtaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdis_costoNull() As Boolean
            Return Me.IsNull(Me.tableDistbase.dis_costoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdis_costoNull()
            Me(Me.tableDistbase.dis_costoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
