Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DestinazioniRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dest_capp() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinazioni.Dest_cappColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Dest_capp' nella tabella 'Destinazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinazioni.Dest_cappColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dest_loca() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinazioni.Dest_locaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Dest_loca' nella tabella 'Destinazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinazioni.Dest_locaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dest_prov() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinazioni.Dest_provColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Dest_prov' nella tabella 'Destinazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinazioni.Dest_provColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dest_codi_nazi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinazioni.Dest_codi_naziColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Dest_codi_nazi' nella tabella 'Destinazioni' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinazioni.Dest_codi_naziColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dest_tele() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinazioni.Dest_teleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Dest_tele' nella tabella 'Destinazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinazioni.Dest_teleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dest_faxx() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinazioni.Dest_faxxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Dest_faxx' nella tabella 'Destinazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinazioni.Dest_faxxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDestinazioni.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Destinazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinazioni.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDestinazioni.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Destinazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinazioni.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDestinazioni.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Destinazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinazioni.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDestinazioni.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Destinazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinazioni.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Clienti_aaRow() As Clienti_aaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{3B216851-0D4F-49DD-B8A5-AFA19FC31466}")),Clienti_aaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{3B216851-0D4F-49DD-B8A5-AFA19FC31466}"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDest_codi_clieNull() As Boolean
            Return Me.IsNull(Me.tableDestinazioni.Dest_codi_clieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDest_codi_clieNull()
            Me(Me.tableDestinazioni.Dest_codi_clieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDest_ragiNull() As Boolean
            Return Me.IsNull(Me.tableDestinazioni.Dest_ragiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDest_ragiNull()
            Me(Me.tableDestinazioni.Dest_ragiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDest_indiNull() As Boolean
            Return Me.IsNull(Me.tableDestinazioni.Dest_indiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDest_indiNull()
            Me(Me.tableDestinazioni.Dest_indiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDest_cappNull() As Boolean
            Return Me.IsNull(Me.tableDestinazioni.Dest_cappColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDest_cappNull()
            Me(Me.tableDestinazioni.Dest_cappColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDest_locaNull() As Boolean
            Return Me.IsNull(Me.tableDestinazioni.Dest_locaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDest_locaNull()
            Me(Me.tableDestinazioni.Dest_locaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDest_provNull() As Boolean
            Return Me.IsNull(Me.tableDestinazioni.Dest_provColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDest_provNull()
            Me(Me.tableDestinazioni.Dest_provColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDest_codi_naziNull() As Boolean
            Return Me.IsNull(Me.tableDestinazioni.Dest_codi_naziColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDest_codi_naziNull()
            Me(Me.tableDestinazioni.Dest_codi_naziColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDest_teleNull() As Boolean
            Return Me.IsNull(Me.tableDestinazioni.Dest_teleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDest_teleNull()
            Me(Me.tableDestinazioni.Dest_teleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDest_faxxNull() As Boolean
            Return Me.IsNull(Me.tableDestinazioni.Dest_faxxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDest_faxxNull()
            Me(Me.tableDestinazioni.Dest_faxxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableDestinazioni.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableDestinazioni.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableDestinazioni.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableDestinazioni.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableDestinazioni.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableDestinazioni.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableDestinazioni.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableDestinazioni.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Dett_bloccRow
        Inherits Global.System.Data.DataRow
        
        Private tableDett_blocc As Dett_bloccDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDett_blocc = CType(Me.Table,Dett_bloccDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Db_Codi() As Integer
            Get
                Return CType(Me(Me.tableDett_blocc.Db_CodiColumn),Integer)
            End Get
            Set
                Me(Me.tableDett_blocc.Db_CodiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Db_Codbloc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc.Db_CodblocColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Db_Codbloc' nella tabella 'Dett_blocc' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc.Db_CodblocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Db_Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc.Db_DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Db_Data' nella tabella 'Dett_blocc' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc.Db_DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Db_Doc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc.Db_DocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Db_Doc' nella tabella 'Dett_blocc' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc.Db_DocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Db_Peslor() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc.Db_PeslorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Db_Peslor' nella tabella 'Dett_blocc' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc.Db_PeslorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Db_Tara() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc.Db_TaraColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Db_Tara' nella tabella 'Dett_blocc' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc.Db_TaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Db_Lotto() As String
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc.Db_LottoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Db_Lotto' nella tabella 'Dett_blocc' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc.Db_LottoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Db_Maga() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc.Db_MagaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Db_Maga' nella tabella 'Dett_blocc' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc.Db_MagaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property db_cass() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc.db_cassColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'db_cass' nella tabella 'Dett_blocc' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc.db_cassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property db_peda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc.db_pedaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'db_peda' nella tabella 'Dett_blocc' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc.db_pedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property db_mule() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc.db_muleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'db_mule' nella tabella 'Dett_blocc' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc.db_muleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property db_tipcol() As String
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc.db_tipcolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'db_tipcol' nella tabella 'Dett_blocc' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc.db_tipcolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Dett_blocc' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Dett_blocc' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Dett_blocc' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDett_blocc.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Dett_blocc' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDett_blocc.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BlocchiRow() As BlocchiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BlocchiDett_blocc")),BlocchiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BlocchiDett_blocc"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDb_CodblocNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc.Db_CodblocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDb_CodblocNull()
            Me(Me.tableDett_blocc.Db_CodblocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDb_DataNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc.Db_DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDb_DataNull()
            Me(Me.tableDett_blocc.Db_DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDb_DocNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc.Db_DocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDb_DocNull()
            Me(Me.tableDett_blocc.Db_DocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDb_PeslorNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc.Db_PeslorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDb_PeslorNull()
            Me(Me.tableDett_blocc.Db_PeslorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDb_TaraNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc.Db_TaraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDb_TaraNull()
            Me(Me.tableDett_blocc.Db_TaraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDb_LottoNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc.Db_LottoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDb_LottoNull()
            Me(Me.tableDett_blocc.Db_LottoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDb_MagaNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc.Db_MagaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDb_MagaNull()
            Me(Me.tableDett_blocc.Db_MagaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdb_cassNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc.db_cassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdb_cassNull()
            Me(Me.tableDett_blocc.db_cassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdb_pedaNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc.db_pedaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdb_pedaNull()
            Me(Me.tableDett_blocc.db_pedaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdb_muleNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc.db_muleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdb_muleNull()
            Me(Me.tableDett_blocc.db_muleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdb_tipcolNull() As Boolean
            Return Me.IsNull(Me.tableDett_blocc.db_tipcolColumn)
        End Function
        
    End Class
    
End Class
