Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Public Partial Class SocietaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDs_per_IvaNull()
            Me(Me.tableSocieta.Ds_per_IvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDs_Pr_dareNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.Ds_Pr_dareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDs_Pr_dareNull()
            Me(Me.tableSocieta.Ds_Pr_dareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDs_Pr_avereNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.Ds_Pr_avereColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDs_Pr_avereNull()
            Me(Me.tableSocieta.Ds_Pr_avereColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDs_Num_GiorNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.Ds_Num_GiorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDs_Num_GiorNull()
            Me(Me.tableSocieta.Ds_Num_GiorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDs_per_ContNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.Ds_per_ContColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDs_per_ContNull()
            Me(Me.tableSocieta.Ds_per_ContColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDs_Prot_IceNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.Ds_Prot_IceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDs_Prot_IceNull()
            Me(Me.tableSocieta.Ds_Prot_IceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableSocieta.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableSocieta.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableSocieta.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableSocieta.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Tipi_DocumentoRow
        Inherits Global.System.Data.DataRow
        
        Private tableTipi_Documento As Tipi_DocumentoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTipi_Documento = CType(Me.Table,Tipi_DocumentoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TiDo_codi() As Integer
            Get
                Return CType(Me(Me.tableTipi_Documento.TiDo_codiColumn),Integer)
            End Get
            Set
                Me(Me.tableTipi_Documento.TiDo_codiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TiDo_tido() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipi_Documento.TiDo_tidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TiDo_tido' nella tabella 'Tipi_Documento' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipi_Documento.TiDo_tidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TiDo_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipi_Documento.TiDo_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TiDo_desc' nella tabella 'Tipi_Documento' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipi_Documento.TiDo_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TiDo_caus() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipi_Documento.TiDo_causColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TiDo_caus' nella tabella 'Tipi_Documento' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipi_Documento.TiDo_causColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TiDo_codi_maga() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipi_Documento.TiDo_codi_magaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TiDo_codi_maga' nella tabella 'Tipi_Documento' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipi_Documento.TiDo_codi_magaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TiDo_codi_cont() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipi_Documento.TiDo_codi_contColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TiDo_codi_cont' nella tabella 'Tipi_Documento' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipi_Documento.TiDo_codi_contColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TiDo_Num() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipi_Documento.TiDo_NumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TiDo_Num' nella tabella 'Tipi_Documento' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipi_Documento.TiDo_NumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TiDo_Fatt() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTipi_Documento.TiDo_FattColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TiDo_Fatt' nella tabella 'Tipi_Documento' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipi_Documento.TiDo_FattColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tido_Fatt_gene() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipi_Documento.Tido_Fatt_geneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tido_Fatt_gene' nella tabella 'Tipi_Documento' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipi_Documento.Tido_Fatt_geneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tido_Fatt_Sing() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTipi_Documento.Tido_Fatt_SingColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tido_Fatt_Sing' nella tabella 'Tipi_Documento' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipi_Documento.Tido_Fatt_SingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tido_Conto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipi_Documento.Tido_ContoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tido_Conto' nella tabella 'Tipi_Documento' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipi_Documento.Tido_ContoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTipi_Documento.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Tipi_Documento' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTipi_Documento.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTipi_Documento.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Tipi_Documento' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTipi_Documento.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableTipi_Documento.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Tipi_Documento' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipi_Documento.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTipi_Documento.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Tipi_Documento' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipi_Documento.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTiDo_tidoNull() As Boolean
            Return Me.IsNull(Me.tableTipi_Documento.TiDo_tidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTiDo_tidoNull()
            Me(Me.tableTipi_Documento.TiDo_tidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTiDo_descNull() As Boolean
            Return Me.IsNull(Me.tableTipi_Documento.TiDo_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTiDo_descNull()
            Me(Me.tableTipi_Documento.TiDo_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTiDo_causNull() As Boolean
            Return Me.IsNull(Me.tableTipi_Documento.TiDo_causColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTiDo_causNull()
            Me(Me.tableTipi_Documento.TiDo_causColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTiDo_codi_magaNull() As Boolean
            Return Me.IsNull(Me.tableTipi_Documento.TiDo_codi_magaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTiDo_codi_magaNull()
            Me(Me.tableTipi_Documento.TiDo_codi_magaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTiDo_codi_contNull() As Boolean
            Return Me.IsNull(Me.tableTipi_Documento.TiDo_codi_contColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTiDo_codi_contNull()
            Me(Me.tableTipi_Documento.TiDo_codi_contColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTiDo_NumNull() As Boolean
            Return Me.IsNull(Me.tableTipi_Documento.TiDo_NumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTiDo_NumNull()
            Me(Me.tableTipi_Documento.TiDo_NumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTiDo_FattNull() As Boolean
            Return Me.IsNull(Me.tableTipi_Documento.TiDo_FattColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTiDo_FattNull()
            Me(Me.tableTipi_Documento.TiDo_FattColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTido_Fatt_geneNull() As Boolean
            Return Me.IsNull(Me.tableTipi_Documento.Tido_Fatt_geneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTido_Fatt_geneNull()
            Me(Me.tableTipi_Documento.Tido_Fatt_geneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTido_Fatt_SingNull() As Boolean
            Return Me.IsNull(Me.tableTipi_Documento.Tido_Fatt_SingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTido_Fatt_SingNull()
            Me(Me.tableTipi_Documento.Tido_Fatt_SingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTido_ContoNull() As Boolean
            Return Me.IsNull(Me.tableTipi_Documento.Tido_ContoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTido_ContoNull()
            Me(Me.tableTipi_Documento.Tido_ContoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableTipi_Documento.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableTipi_Documento.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableTipi_Documento.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableTipi_Documento.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableTipi_Documento.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableTipi_Documento.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableTipi_Documento.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableTipi_Documento.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Tipo_colliRow
        Inherits Global.System.Data.DataRow
        
        Private tableTipo_colli As Tipo_colliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTipo_colli = CType(Me.Table,Tipo_colliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colli_codi() As Integer
            Get
                Return CType(Me(Me.tableTipo_colli.Colli_codiColumn),Integer)
            End Get
            Set
                Me(Me.tableTipo_colli.Colli_codiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colli_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipo_colli.Colli_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Colli_desc' nella tabella 'Tipo_colli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipo_colli.Colli_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colli_lordo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTipo_colli.Colli_lordoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Colli_lordo' nella tabella 'Tipo_colli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipo_colli.Colli_lordoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colli_netto() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTipo_colli.Colli_nettoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Colli_netto' nella tabella 'Tipo_colli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipo_colli.Colli_nettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colli_Codart() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipo_colli.Colli_CodartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Colli_Codart' nella tabella 'Tipo_colli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipo_colli.Colli_CodartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTipo_colli.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Tipo_colli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipo_colli.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTipo_colli.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Tipo_colli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipo_colli.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableTipo_colli.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Tipo_colli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipo_colli.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTipo_colli.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Tipo_colli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipo_colli.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColli_descNull() As Boolean
            Return Me.IsNull(Me.tableTipo_colli.Colli_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColli_descNull()
            Me(Me.tableTipo_colli.Colli_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColli_lordoNull() As Boolean
            Return Me.IsNull(Me.tableTipo_colli.Colli_lordoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColli_lordoNull()
            Me(Me.tableTipo_colli.Colli_lordoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColli_nettoNull() As Boolean
            Return Me.IsNull(Me.tableTipo_colli.Colli_nettoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColli_nettoNull()
            Me(Me.tableTipo_colli.Colli_nettoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColli_CodartNull() As Boolean
            Return Me.IsNull(Me.tableTipo_colli.Colli_CodartColumn)
        End Function
        
    End Class
    
End Class
