Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AutoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableAuto.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableAuto.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableAuto.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableAuto.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableAuto.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableAuto.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableAuto.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AziendeRow
        Inherits Global.System.Data.DataRow
        
        Private tableAziende As AziendeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAziende = CType(Me.Table,AziendeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Azi_Id() As Integer
            Get
                Return CType(Me(Me.tableAziende.Azi_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableAziende.Azi_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Azi_Abbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableAziende.Azi_AbbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Azi_Abbr' nella tabella 'Aziende' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziende.Azi_AbbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Azi_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAziende.Azi_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Azi_desc' nella tabella 'Aziende' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziende.Azi_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Azi_File() As String
            Get
                Try 
                    Return CType(Me(Me.tableAziende.Azi_FileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Azi_File' nella tabella 'Aziende' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziende.Azi_FileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAziende.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Aziende' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziende.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAziende.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Aziende' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziende.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableAziende.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Aziende' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziende.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAziende.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Aziende' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziende.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAzi_AbbrNull() As Boolean
            Return Me.IsNull(Me.tableAziende.Azi_AbbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAzi_AbbrNull()
            Me(Me.tableAziende.Azi_AbbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAzi_descNull() As Boolean
            Return Me.IsNull(Me.tableAziende.Azi_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAzi_descNull()
            Me(Me.tableAziende.Azi_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAzi_FileNull() As Boolean
            Return Me.IsNull(Me.tableAziende.Azi_FileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAzi_FileNull()
            Me(Me.tableAziende.Azi_FileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableAziende.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableAziende.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableAziende.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableAziende.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableAziende.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableAziende.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableAziende.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableAziende.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BancheRow
        Inherits Global.System.Data.DataRow
        
        Private tableBanche As BancheDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBanche = CType(Me.Table,BancheDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banc_codi() As Integer
            Get
                Return CType(Me(Me.tableBanche.Banc_codiColumn),Integer)
            End Get
            Set
                Me(Me.tableBanche.Banc_codiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banc_ragi() As String
            Get
                Try 
                    Return CType(Me(Me.tableBanche.Banc_ragiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Banc_ragi' nella tabella 'Banche' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBanche.Banc_ragiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banc_indi() As String
            Get
                Try 
                    Return CType(Me(Me.tableBanche.Banc_indiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Banc_indi' nella tabella 'Banche' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBanche.Banc_indiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banc_capp() As String
            Get
                Try 
                    Return CType(Me(Me.tableBanche.Banc_cappColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Banc_capp' nella tabella 'Banche' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBanche.Banc_cappColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banc_loca() As String
            Get
                Try 
                    Return CType(Me(Me.tableBanche.Banc_locaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Banc_loca' nella tabella 'Banche' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBanche.Banc_locaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banc_prov() As String
            Get
                Try 
                    Return CType(Me(Me.tableBanche.Banc_provColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Banc_prov' nella tabella 'Banche' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBanche.Banc_provColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banc_abii() As String
            Get
                Try 
                    Return CType(Me(Me.tableBanche.Banc_abiiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Banc_abii' nella tabella 'Banche' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBanche.Banc_abiiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banc_cabb() As String
            Get
                Try 
                    Return CType(Me(Me.tableBanche.Banc_cabbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Banc_cabb' nella tabella 'Banche' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBanche.Banc_cabbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banc_cont() As String
            Get
                Try 
                    Return CType(Me(Me.tableBanche.Banc_contColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Banc_cont' nella tabella 'Banche' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBanche.Banc_contColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banc_tele() As String
            Get
                Try 
                    Return CType(Me(Me.tableBanche.Banc_teleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Banc_tele' nella tabella 'Banche' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBanche.Banc_teleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banc_tel2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBanche.Banc_tel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Banc_tel2' nella tabella 'Banche' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBanche.Banc_tel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banc_faxx() As String
            Get
                Try 
                    Return CType(Me(Me.tableBanche.Banc_faxxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Banc_faxx' nella tabella 'Banche' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBanche.Banc_faxxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banc_Agenzi() As String
            Get
                Try 
                    Return CType(Me(Me.tableBanche.Banc_AgenziColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Banc_Agenzi' nella tabella 'Banche' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBanche.Banc_AgenziColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banc_Swift() As String
            Get
                Try 
                    Return CType(Me(Me.tableBanche.Banc_SwiftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Banc_Swift' nella tabella 'Banche' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBanche.Banc_SwiftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banc_cc() As String
            Get
                Try 
                    Return CType(Me(Me.tableBanche.Banc_ccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Banc_cc' nella tabella 'Banche' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBanche.Banc_ccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banc_Iban() As String
            Get
                Try 
                    Return CType(Me(Me.tableBanche.Banc_IbanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Banc_Iban' nella tabella 'Banche' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBanche.Banc_IbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableBanche.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Banche' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBanche.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBanche.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Banche' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBanche.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableBanche.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Banche' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBanche.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableBanche.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Banche' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBanche.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBanc_ragiNull() As Boolean
            Return Me.IsNull(Me.tableBanche.Banc_ragiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBanc_ragiNull()
            Me(Me.tableBanche.Banc_ragiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBanc_indiNull() As Boolean
            Return Me.IsNull(Me.tableBanche.Banc_indiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBanc_indiNull()
            Me(Me.tableBanche.Banc_indiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBanc_cappNull() As Boolean
            Return Me.IsNull(Me.tableBanche.Banc_cappColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBanc_cappNull()
            Me(Me.tableBanche.Banc_cappColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBanc_locaNull() As Boolean
            Return Me.IsNull(Me.tableBanche.Banc_locaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBanc_locaNull()
            Me(Me.tableBanche.Banc_locaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBanc_provNull() As Boolean
            Return Me.IsNull(Me.tableBanche.Banc_provColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBanc_provNull()
            Me(Me.tableBanche.Banc_provColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBanc_abiiNull() As Boolean
            Return Me.IsNull(Me.tableBanche.Banc_abiiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBanc_abiiNull()
            Me(Me.tableBanche.Banc_abiiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBanc_cabbNull() As Boolean
            Return Me.IsNull(Me.tableBanche.Banc_cabbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBanc_cabbNull()
            Me(Me.tableBanche.Banc_cabbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBanc_contNull() As Boolean
            Return Me.IsNull(Me.tableBanche.Banc_contColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBanc_contNull()
            Me(Me.tableBanche.Banc_contColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBanc_teleNull() As Boolean
            Return Me.IsNull(Me.tableBanche.Banc_teleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBanc_teleNull()
            Me(Me.tableBanche.Banc_teleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBanc_tel2Null() As Boolean
            Return Me.IsNull(Me.tableBanche.Banc_tel2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBanc_tel2Null()
            Me(Me.tableBanche.Banc_tel2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBanc_faxxNull() As Boolean
            Return Me.IsNull(Me.tableBanche.Banc_faxxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBanc_faxxNull()
            Me(Me.tableBanche.Banc_faxxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBanc_AgenziNull() As Boolean
            Return Me.IsNull(Me.tableBanche.Banc_AgenziColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBanc_AgenziNull()
            Me(Me.tableBanche.Banc_AgenziColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBanc_SwiftNull() As Boolean
            Return Me.IsNull(Me.tableBanche.Banc_SwiftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBanc_SwiftNull()
            Me(Me.tableBanche.Banc_SwiftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBanc_ccNull() As Boolean
            Return Me.IsNull(Me.tableBanche.Banc_ccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBanc_ccNull()
            Me(Me.tableBanche.Banc_ccColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
