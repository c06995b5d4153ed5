Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TrasportatoriRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tras_indi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasportatori.tras_indiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tras_indi' nella tabella 'Trasportatori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasportatori.tras_indiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tras_capp() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasportatori.tras_cappColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tras_capp' nella tabella 'Trasportatori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasportatori.tras_cappColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tras_loca() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasportatori.tras_locaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tras_loca' nella tabella 'Trasportatori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasportatori.tras_locaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tras_prov() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasportatori.tras_provColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tras_prov' nella tabella 'Trasportatori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasportatori.tras_provColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tras_tele() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasportatori.tras_teleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tras_tele' nella tabella 'Trasportatori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasportatori.tras_teleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tras_tel2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasportatori.tras_tel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tras_tel2' nella tabella 'Trasportatori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasportatori.tras_tel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tras_faxx() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasportatori.tras_faxxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tras_faxx' nella tabella 'Trasportatori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasportatori.tras_faxxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tras_targ() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasportatori.tras_targColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tras_targ' nella tabella 'Trasportatori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasportatori.tras_targColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tras_codi_nazi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTrasportatori.tras_codi_naziColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tras_codi_nazi' nella tabella 'Trasportatori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasportatori.tras_codi_naziColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tras_ped_res() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTrasportatori.tras_ped_resColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tras_ped_res' nella tabella 'Trasportatori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasportatori.tras_ped_resColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTrasportatori.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Trasportatori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasportatori.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTrasportatori.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Trasportatori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasportatori.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableTrasportatori.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Trasportatori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasportatori.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTrasportatori.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Trasportatori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTrasportatori.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istras_ragiNull() As Boolean
            Return Me.IsNull(Me.tableTrasportatori.tras_ragiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settras_ragiNull()
            Me(Me.tableTrasportatori.tras_ragiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istras_indiNull() As Boolean
            Return Me.IsNull(Me.tableTrasportatori.tras_indiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settras_indiNull()
            Me(Me.tableTrasportatori.tras_indiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istras_cappNull() As Boolean
            Return Me.IsNull(Me.tableTrasportatori.tras_cappColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settras_cappNull()
            Me(Me.tableTrasportatori.tras_cappColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istras_locaNull() As Boolean
            Return Me.IsNull(Me.tableTrasportatori.tras_locaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settras_locaNull()
            Me(Me.tableTrasportatori.tras_locaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istras_provNull() As Boolean
            Return Me.IsNull(Me.tableTrasportatori.tras_provColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settras_provNull()
            Me(Me.tableTrasportatori.tras_provColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istras_teleNull() As Boolean
            Return Me.IsNull(Me.tableTrasportatori.tras_teleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settras_teleNull()
            Me(Me.tableTrasportatori.tras_teleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istras_tel2Null() As Boolean
            Return Me.IsNull(Me.tableTrasportatori.tras_tel2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settras_tel2Null()
            Me(Me.tableTrasportatori.tras_tel2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istras_faxxNull() As Boolean
            Return Me.IsNull(Me.tableTrasportatori.tras_faxxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settras_faxxNull()
            Me(Me.tableTrasportatori.tras_faxxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istras_targNull() As Boolean
            Return Me.IsNull(Me.tableTrasportatori.tras_targColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settras_targNull()
            Me(Me.tableTrasportatori.tras_targColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istras_codi_naziNull() As Boolean
            Return Me.IsNull(Me.tableTrasportatori.tras_codi_naziColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settras_codi_naziNull()
            Me(Me.tableTrasportatori.tras_codi_naziColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istras_ped_resNull() As Boolean
            Return Me.IsNull(Me.tableTrasportatori.tras_ped_resColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settras_ped_resNull()
            Me(Me.tableTrasportatori.tras_ped_resColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableTrasportatori.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableTrasportatori.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableTrasportatori.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableTrasportatori.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableTrasportatori.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableTrasportatori.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableTrasportatori.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableTrasportatori.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UniMisRow
        Inherits Global.System.Data.DataRow
        
        Private tableUniMis As UniMisDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUniMis = CType(Me.Table,UniMisDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Umis_codi() As Integer
            Get
                Return CType(Me(Me.tableUniMis.Umis_codiColumn),Integer)
            End Get
            Set
                Me(Me.tableUniMis.Umis_codiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Umis_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableUniMis.Umis_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Umis_desc' nella tabella 'UniMis' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUniMis.Umis_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableUniMis.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'UniMis' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUniMis.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUniMis.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'UniMis' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUniMis.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableUniMis.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'UniMis' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUniMis.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableUniMis.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'UniMis' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUniMis.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUmis_descNull() As Boolean
            Return Me.IsNull(Me.tableUniMis.Umis_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUmis_descNull()
            Me(Me.tableUniMis.Umis_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableUniMis.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableUniMis.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableUniMis.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableUniMis.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableUniMis.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableUniMis.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableUniMis.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableUniMis.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class UtentiRow
        Inherits Global.System.Data.DataRow
        
        Private tableUtenti As UtentiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUtenti = CType(Me.Table,UtentiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ute_cod() As Integer
            Get
                Return CType(Me(Me.tableUtenti.ute_codColumn),Integer)
            End Get
            Set
                Me(Me.tableUtenti.ute_codColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ute_nom() As String
            Get
                Try 
                    Return CType(Me(Me.tableUtenti.ute_nomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ute_nom' nella tabella 'Utenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUtenti.ute_nomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ute_pas() As String
            Get
                Try 
                    Return CType(Me(Me.tableUtenti.ute_pasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ute_pas' nella tabella 'Utenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUtenti.ute_pasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ute_ana() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUtenti.ute_anaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ute_ana' nella tabella 'Utenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUtenti.ute_anaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ute_fat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUtenti.ute_fatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ute_fat' nella tabella 'Utenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUtenti.ute_fatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ute_mag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUtenti.ute_magColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ute_mag' nella tabella 'Utenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUtenti.ute_magColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ute_con() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUtenti.ute_conColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ute_con' nella tabella 'Utenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUtenti.ute_conColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ute_eff() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUtenti.ute_effColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ute_eff' nella tabella 'Utenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUtenti.ute_effColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ute_tab() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUtenti.ute_tabColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ute_tab' nella tabella 'Utenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUtenti.ute_tabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ute_set() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUtenti.ute_setColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ute_set' nella tabella 'Utenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUtenti.ute_setColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
