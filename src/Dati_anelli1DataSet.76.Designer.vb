Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Magazzino_Dett_oldRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Magazzino_oldRow() As Magazzino_oldRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{A312A5A0-B4BA-48E2-B7A3-7C898C01E515}")),Magazzino_oldRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{A312A5A0-B4BA-48E2-B7A3-7C898C01E515}"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMag_codi_magaNull() As Boolean
            Return Me.IsNull(Me.tableMagazzino_Dett_old.DMag_codi_magaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMag_codi_magaNull()
            Me(Me.tableMagazzino_Dett_old.DMag_codi_magaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMag_ArtiNull() As Boolean
            Return Me.IsNull(Me.tableMagazzino_Dett_old.DMag_ArtiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMag_ArtiNull()
            Me(Me.tableMagazzino_Dett_old.DMag_ArtiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMag_QtaNull() As Boolean
            Return Me.IsNull(Me.tableMagazzino_Dett_old.DMag_QtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMag_QtaNull()
            Me(Me.tableMagazzino_Dett_old.DMag_QtaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMag_PrezzoNull() As Boolean
            Return Me.IsNull(Me.tableMagazzino_Dett_old.DMag_PrezzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMag_PrezzoNull()
            Me(Me.tableMagazzino_Dett_old.DMag_PrezzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMag_Codi_DocuNull() As Boolean
            Return Me.IsNull(Me.tableMagazzino_Dett_old.DMag_Codi_DocuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMag_Codi_DocuNull()
            Me(Me.tableMagazzino_Dett_old.DMag_Codi_DocuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMag_PrezartNull() As Boolean
            Return Me.IsNull(Me.tableMagazzino_Dett_old.DMag_PrezartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMag_PrezartNull()
            Me(Me.tableMagazzino_Dett_old.DMag_PrezartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMag_ValrigNull() As Boolean
            Return Me.IsNull(Me.tableMagazzino_Dett_old.DMag_ValrigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMag_ValrigNull()
            Me(Me.tableMagazzino_Dett_old.DMag_ValrigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMag_lottoNull() As Boolean
            Return Me.IsNull(Me.tableMagazzino_Dett_old.DMag_lottoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMag_lottoNull()
            Me(Me.tableMagazzino_Dett_old.DMag_lottoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMag_DestNull() As Boolean
            Return Me.IsNull(Me.tableMagazzino_Dett_old.DMag_DestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMag_DestNull()
            Me(Me.tableMagazzino_Dett_old.DMag_DestColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Magazzino_oldRow
        Inherits Global.System.Data.DataRow
        
        Private tableMagazzino_old As Magazzino_oldDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMagazzino_old = CType(Me.Table,Magazzino_oldDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mov_Codi() As Integer
            Get
                Return CType(Me(Me.tableMagazzino_old.Mov_CodiColumn),Integer)
            End Get
            Set
                Me(Me.tableMagazzino_old.Mov_CodiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mov_Caus() As String
            Get
                Try 
                    Return CType(Me(Me.tableMagazzino_old.Mov_CausColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mov_Caus' nella tabella 'Magazzino_old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMagazzino_old.Mov_CausColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mov_Nume() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMagazzino_old.Mov_NumeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mov_Nume' nella tabella 'Magazzino_old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMagazzino_old.Mov_NumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mov_Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMagazzino_old.Mov_DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mov_Data' nella tabella 'Magazzino_old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMagazzino_old.Mov_DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mov_Doc_codi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMagazzino_old.Mov_Doc_codiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mov_Doc_codi' nella tabella 'Magazzino_old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMagazzino_old.Mov_Doc_codiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mov_Doc_Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMagazzino_old.Mov_Doc_DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mov_Doc_Data' nella tabella 'Magazzino_old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMagazzino_old.Mov_Doc_DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mov_Doc_Nume() As String
            Get
                Try 
                    Return CType(Me(Me.tableMagazzino_old.Mov_Doc_NumeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mov_Doc_Nume' nella tabella 'Magazzino_old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMagazzino_old.Mov_Doc_NumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mov_Maga() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMagazzino_old.Mov_MagaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mov_Maga' nella tabella 'Magazzino_old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMagazzino_old.Mov_MagaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mov_Azio() As String
            Get
                Try 
                    Return CType(Me(Me.tableMagazzino_old.Mov_AzioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mov_Azio' nella tabella 'Magazzino_old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMagazzino_old.Mov_AzioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mov_Cod_Azio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMagazzino_old.Mov_Cod_AzioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mov_Cod_Azio' nella tabella 'Magazzino_old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMagazzino_old.Mov_Cod_AzioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMov_CausNull() As Boolean
            Return Me.IsNull(Me.tableMagazzino_old.Mov_CausColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMov_CausNull()
            Me(Me.tableMagazzino_old.Mov_CausColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMov_NumeNull() As Boolean
            Return Me.IsNull(Me.tableMagazzino_old.Mov_NumeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMov_NumeNull()
            Me(Me.tableMagazzino_old.Mov_NumeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMov_DataNull() As Boolean
            Return Me.IsNull(Me.tableMagazzino_old.Mov_DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMov_DataNull()
            Me(Me.tableMagazzino_old.Mov_DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMov_Doc_codiNull() As Boolean
            Return Me.IsNull(Me.tableMagazzino_old.Mov_Doc_codiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMov_Doc_codiNull()
            Me(Me.tableMagazzino_old.Mov_Doc_codiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMov_Doc_DataNull() As Boolean
            Return Me.IsNull(Me.tableMagazzino_old.Mov_Doc_DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMov_Doc_DataNull()
            Me(Me.tableMagazzino_old.Mov_Doc_DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMov_Doc_NumeNull() As Boolean
            Return Me.IsNull(Me.tableMagazzino_old.Mov_Doc_NumeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMov_Doc_NumeNull()
            Me(Me.tableMagazzino_old.Mov_Doc_NumeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMov_MagaNull() As Boolean
            Return Me.IsNull(Me.tableMagazzino_old.Mov_MagaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMov_MagaNull()
            Me(Me.tableMagazzino_old.Mov_MagaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMov_AzioNull() As Boolean
            Return Me.IsNull(Me.tableMagazzino_old.Mov_AzioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMov_AzioNull()
            Me(Me.tableMagazzino_old.Mov_AzioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMov_Cod_AzioNull() As Boolean
            Return Me.IsNull(Me.tableMagazzino_old.Mov_Cod_AzioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMov_Cod_AzioNull()
            Me(Me.tableMagazzino_old.Mov_Cod_AzioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMagazzino_Dett_oldRows() As Magazzino_Dett_oldRow()
            If (Me.Table.ChildRelations("{A312A5A0-B4BA-48E2-B7A3-7C898C01E515}") Is Nothing) Then
                Return New Magazzino_Dett_oldRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("{A312A5A0-B4BA-48E2-B7A3-7C898C01E515}")),Magazzino_Dett_oldRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NazioniRow
        Inherits Global.System.Data.DataRow
        
        Private tableNazioni As NazioniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNazioni = CType(Me.Table,NazioniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nazi_codi() As Integer
            Get
                Return CType(Me(Me.tableNazioni.Nazi_codiColumn),Integer)
            End Get
            Set
                Me(Me.tableNazioni.Nazi_codiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nazi_abbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableNazioni.Nazi_abbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nazi_abbr' nella tabella 'Nazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNazioni.Nazi_abbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nazi_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableNazioni.Nazi_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nazi_desc' nella tabella 'Nazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNazioni.Nazi_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nazi_codi_valu() As String
            Get
                Try 
                    Return CType(Me(Me.tableNazioni.Nazi_codi_valuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nazi_codi_valu' nella tabella 'Nazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNazioni.Nazi_codi_valuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nazi_codi_spek() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNazioni.Nazi_codi_spekColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nazi_codi_spek' nella tabella 'Nazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNazioni.Nazi_codi_spekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableNazioni.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Nazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNazioni.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNazioni.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Nazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNazioni.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableNazioni.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Nazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNazioni.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableNazioni.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Nazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNazioni.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazi_abbrNull() As Boolean
            Return Me.IsNull(Me.tableNazioni.Nazi_abbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazi_abbrNull()
            Me(Me.tableNazioni.Nazi_abbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazi_descNull() As Boolean
            Return Me.IsNull(Me.tableNazioni.Nazi_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazi_descNull()
            Me(Me.tableNazioni.Nazi_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazi_codi_valuNull() As Boolean
            Return Me.IsNull(Me.tableNazioni.Nazi_codi_valuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazi_codi_valuNull()
            Me(Me.tableNazioni.Nazi_codi_valuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazi_codi_spekNull() As Boolean
            Return Me.IsNull(Me.tableNazioni.Nazi_codi_spekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazi_codi_spekNull()
            Me(Me.tableNazioni.Nazi_codi_spekColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableNazioni.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableNazioni.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableNazioni.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableNazioni.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableNazioni.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableNazioni.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableNazioni.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableNazioni.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class OperaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableOperai As OperaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOperai = CType(Me.Table,OperaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Cod() As Integer
            Get
                Return CType(Me(Me.tableOperai.Op_CodColumn),Integer)
            End Get
            Set
                Me(Me.tableOperai.Op_CodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_NomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Nome' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_NomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Cogn() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_CognColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Cogn' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_CognColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
