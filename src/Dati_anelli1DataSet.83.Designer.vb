Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Riferimenti_FRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableRiferimenti_F.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Riferimenti_F' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiferimenti_F.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableRiferimenti_F.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Riferimenti_F' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiferimenti_F.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRife_codi_clieNull() As Boolean
            Return Me.IsNull(Me.tableRiferimenti_F.Rife_codi_clieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRife_codi_clieNull()
            Me(Me.tableRiferimenti_F.Rife_codi_clieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRife_nomeNull() As Boolean
            Return Me.IsNull(Me.tableRiferimenti_F.Rife_nomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRife_nomeNull()
            Me(Me.tableRiferimenti_F.Rife_nomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isrife_teleNull() As Boolean
            Return Me.IsNull(Me.tableRiferimenti_F.rife_teleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setrife_teleNull()
            Me(Me.tableRiferimenti_F.rife_teleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isrife_funzNull() As Boolean
            Return Me.IsNull(Me.tableRiferimenti_F.rife_funzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setrife_funzNull()
            Me(Me.tableRiferimenti_F.rife_funzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableRiferimenti_F.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableRiferimenti_F.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableRiferimenti_F.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sets_GenerationNull()
            Me(Me.tableRiferimenti_F.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableRiferimenti_F.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sets_GUIDNull()
            Me(Me.tableRiferimenti_F.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableRiferimenti_F.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sets_LineageNull()
            Me(Me.tableRiferimenti_F.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class SaldiRow
        Inherits Global.System.Data.DataRow
        
        Private tableSaldi As SaldiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSaldi = CType(Me.Table,SaldiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Sal_Anno() As Short
            Get
                Return CType(Me(Me.tableSaldi.Sal_AnnoColumn),Short)
            End Get
            Set
                Me(Me.tableSaldi.Sal_AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Sal_Arti() As String
            Get
                Return CType(Me(Me.tableSaldi.Sal_ArtiColumn),String)
            End Get
            Set
                Me(Me.tableSaldi.Sal_ArtiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Sal_Maga() As Integer
            Get
                Return CType(Me(Me.tableSaldi.Sal_MagaColumn),Integer)
            End Get
            Set
                Me(Me.tableSaldi.Sal_MagaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Sal_Qta() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSaldi.Sal_QtaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sal_Qta' nella tabella 'Saldi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaldi.Sal_QtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Sal_costo_ultimo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSaldi.Sal_costo_ultimoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sal_costo_ultimo' nella tabella 'Saldi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaldi.Sal_costo_ultimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Sal_costo_medio() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSaldi.Sal_costo_medioColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sal_costo_medio' nella tabella 'Saldi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaldi.Sal_costo_medioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSaldi.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Saldi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaldi.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSaldi.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Saldi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaldi.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableSaldi.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Saldi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaldi.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSaldi.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Saldi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSaldi.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSal_QtaNull() As Boolean
            Return Me.IsNull(Me.tableSaldi.Sal_QtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSal_QtaNull()
            Me(Me.tableSaldi.Sal_QtaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSal_costo_ultimoNull() As Boolean
            Return Me.IsNull(Me.tableSaldi.Sal_costo_ultimoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSal_costo_ultimoNull()
            Me(Me.tableSaldi.Sal_costo_ultimoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSal_costo_medioNull() As Boolean
            Return Me.IsNull(Me.tableSaldi.Sal_costo_medioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSal_costo_medioNull()
            Me(Me.tableSaldi.Sal_costo_medioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableSaldi.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableSaldi.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableSaldi.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sets_GenerationNull()
            Me(Me.tableSaldi.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableSaldi.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sets_GUIDNull()
            Me(Me.tableSaldi.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableSaldi.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sets_LineageNull()
            Me(Me.tableSaldi.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class SettaggiRow
        Inherits Global.System.Data.DataRow
        
        Private tableSettaggi As SettaggiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSettaggi = CType(Me.Table,SettaggiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Key() As String
            Get
                Return CType(Me(Me.tableSettaggi.KeyColumn),String)
            End Get
            Set
                Me(Me.tableSettaggi.KeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Val() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettaggi.ValColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Val' nella tabella 'Settaggi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettaggi.ValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSettaggi.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Settaggi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettaggi.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSettaggi.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Settaggi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettaggi.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableSettaggi.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Settaggi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettaggi.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSettaggi.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Settaggi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettaggi.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsValNull() As Boolean
            Return Me.IsNull(Me.tableSettaggi.ValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetValNull()
            Me(Me.tableSettaggi.ValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableSettaggi.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableSettaggi.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableSettaggi.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sets_GenerationNull()
            Me(Me.tableSettaggi.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableSettaggi.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sets_GUIDNull()
            Me(Me.tableSettaggi.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableSettaggi.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sets_LineageNull()
            Me(Me.tableSettaggi.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class SocietaRow
        Inherits Global.System.Data.DataRow
        
        Private tableSocieta As SocietaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSocieta = CType(Me.Table,SocietaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DS_Codi() As Integer
            Get
                Return CType(Me(Me.tableSocieta.DS_CodiColumn),Integer)
            End Get
            Set
                Me(Me.tableSocieta.DS_CodiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DS_Ragi() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.DS_RagiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DS_Ragi' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.DS_RagiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DS_Indi() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.DS_IndiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DS_Indi' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.DS_IndiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DS_Loca() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.DS_LocaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DS_Loca' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.DS_LocaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DS_Prov() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.DS_ProvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DS_Prov' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.DS_ProvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DS_Cap() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.DS_CapColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DS_Cap' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.DS_CapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DS_Iva() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.DS_IvaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DS_Iva' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.DS_IvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Ds_Fisc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.Ds_FiscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ds_Fisc' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.Ds_FiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DS_Mastro_Cli() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.DS_Mastro_CliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DS_Mastro_Cli' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.DS_Mastro_CliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DS_Mastro_For() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.DS_Mastro_ForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DS_Mastro_For' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.DS_Mastro_ForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DS_IVA_Acq() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.DS_IVA_AcqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DS_IVA_Acq' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.DS_IVA_AcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DS_IVA_Ven() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.DS_IVA_VenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DS_IVA_Ven' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.DS_IVA_VenColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
