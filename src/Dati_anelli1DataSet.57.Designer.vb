Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BancheRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBanc_IbanNull() As Boolean
            Return Me.IsNull(Me.tableBanche.Banc_IbanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBanc_IbanNull()
            Me(Me.tableBanche.Banc_IbanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableBanche.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableBanche.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableBanche.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableBanche.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableBanche.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableBanche.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableBanche.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableBanche.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BlocchiRow
        Inherits Global.System.Data.DataRow
        
        Private tableBlocchi As BlocchiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBlocchi = CType(Me.Table,BlocchiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bl_Codi() As Integer
            Get
                Return CType(Me(Me.tableBlocchi.Bl_CodiColumn),Integer)
            End Get
            Set
                Me(Me.tableBlocchi.Bl_CodiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bl_num() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBlocchi.Bl_numColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Bl_num' nella tabella 'Blocchi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlocchi.Bl_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bl_Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBlocchi.Bl_DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Bl_Data' nella tabella 'Blocchi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlocchi.Bl_DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bl_Codfor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBlocchi.Bl_CodforColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Bl_Codfor' nella tabella 'Blocchi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlocchi.Bl_CodforColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bl_Partita() As String
            Get
                Try 
                    Return CType(Me(Me.tableBlocchi.bl_PartitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'bl_Partita' nella tabella 'Blocchi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlocchi.bl_PartitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bl_Codart() As String
            Get
                Try 
                    Return CType(Me(Me.tableBlocchi.Bl_CodartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Bl_Codart' nella tabella 'Blocchi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlocchi.Bl_CodartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bl_Prezz_Blocc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBlocchi.Bl_Prezz_BloccColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Bl_Prezz_Blocc' nella tabella 'Blocchi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlocchi.Bl_Prezz_BloccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bl_Qta_Pres() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBlocchi.Bl_Qta_PresColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Bl_Qta_Pres' nella tabella 'Blocchi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlocchi.Bl_Qta_PresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bl_Totspe() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBlocchi.Bl_TotspeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Bl_Totspe' nella tabella 'Blocchi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlocchi.Bl_TotspeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bl_Part_Chiu() As String
            Get
                Try 
                    Return CType(Me(Me.tableBlocchi.Bl_Part_ChiuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Bl_Part_Chiu' nella tabella 'Blocchi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlocchi.Bl_Part_ChiuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bl_Numfat() As String
            Get
                Try 
                    Return CType(Me(Me.tableBlocchi.Bl_NumfatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Bl_Numfat' nella tabella 'Blocchi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlocchi.Bl_NumfatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bl_Datfat() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBlocchi.Bl_DatfatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Bl_Datfat' nella tabella 'Blocchi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlocchi.Bl_DatfatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bl_codreg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBlocchi.Bl_codregColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Bl_codreg' nella tabella 'Blocchi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlocchi.Bl_codregColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bl_notaspe() As String
            Get
                Try 
                    Return CType(Me(Me.tableBlocchi.Bl_notaspeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Bl_notaspe' nella tabella 'Blocchi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlocchi.Bl_notaspeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bl_ceppi() As String
            Get
                Try 
                    Return CType(Me(Me.tableBlocchi.Bl_ceppiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Bl_ceppi' nella tabella 'Blocchi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlocchi.Bl_ceppiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableBlocchi.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Blocchi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlocchi.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBlocchi.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Blocchi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlocchi.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableBlocchi.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Blocchi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlocchi.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableBlocchi.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Blocchi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlocchi.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBl_numNull() As Boolean
            Return Me.IsNull(Me.tableBlocchi.Bl_numColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBl_numNull()
            Me(Me.tableBlocchi.Bl_numColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBl_DataNull() As Boolean
            Return Me.IsNull(Me.tableBlocchi.Bl_DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBl_DataNull()
            Me(Me.tableBlocchi.Bl_DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBl_CodforNull() As Boolean
            Return Me.IsNull(Me.tableBlocchi.Bl_CodforColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBl_CodforNull()
            Me(Me.tableBlocchi.Bl_CodforColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbl_PartitaNull() As Boolean
            Return Me.IsNull(Me.tableBlocchi.bl_PartitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbl_PartitaNull()
            Me(Me.tableBlocchi.bl_PartitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBl_CodartNull() As Boolean
            Return Me.IsNull(Me.tableBlocchi.Bl_CodartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBl_CodartNull()
            Me(Me.tableBlocchi.Bl_CodartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBl_Prezz_BloccNull() As Boolean
            Return Me.IsNull(Me.tableBlocchi.Bl_Prezz_BloccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBl_Prezz_BloccNull()
            Me(Me.tableBlocchi.Bl_Prezz_BloccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBl_Qta_PresNull() As Boolean
            Return Me.IsNull(Me.tableBlocchi.Bl_Qta_PresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBl_Qta_PresNull()
            Me(Me.tableBlocchi.Bl_Qta_PresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBl_TotspeNull() As Boolean
            Return Me.IsNull(Me.tableBlocchi.Bl_TotspeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBl_TotspeNull()
            Me(Me.tableBlocchi.Bl_TotspeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBl_Part_ChiuNull() As Boolean
            Return Me.IsNull(Me.tableBlocchi.Bl_Part_ChiuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBl_Part_ChiuNull()
            Me(Me.tableBlocchi.Bl_Part_ChiuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBl_NumfatNull() As Boolean
            Return Me.IsNull(Me.tableBlocchi.Bl_NumfatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBl_NumfatNull()
            Me(Me.tableBlocchi.Bl_NumfatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBl_DatfatNull() As Boolean
            Return Me.IsNull(Me.tableBlocchi.Bl_DatfatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBl_DatfatNull()
            Me(Me.tableBlocchi.Bl_DatfatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBl_codregNull() As Boolean
            Return Me.IsNull(Me.tableBlocchi.Bl_codregColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBl_codregNull()
            Me(Me.tableBlocchi.Bl_codregColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBl_notaspeNull() As Boolean
            Return Me.IsNull(Me.tableBlocchi.Bl_notaspeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBl_notaspeNull()
            Me(Me.tableBlocchi.Bl_notaspeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBl_ceppiNull() As Boolean
            Return Me.IsNull(Me.tableBlocchi.Bl_ceppiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBl_ceppiNull()
            Me(Me.tableBlocchi.Bl_ceppiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableBlocchi.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableBlocchi.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableBlocchi.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableBlocchi.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableBlocchi.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableBlocchi.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableBlocchi.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableBlocchi.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDett_bloccRows() As Dett_bloccRow()
            If (Me.Table.ChildRelations("BlocchiDett_blocc") Is Nothing) Then
                Return New Dett_bloccRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BlocchiDett_blocc")),Dett_bloccRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CapRow
        Inherits Global.System.Data.DataRow
        
        Private tableCap As CapDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCap = CType(Me.Table,CapDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Capp_loca() As String
            Get
                Return CType(Me(Me.tableCap.Capp_locaColumn),String)
            End Get
            Set
                Me(Me.tableCap.Capp_locaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Capp_prov() As String
            Get
                Try 
                    Return CType(Me(Me.tableCap.Capp_provColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Capp_prov' nella tabella 'Cap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCap.Capp_provColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Capp_capp() As String
            Get
                Try 
                    Return CType(Me(Me.tableCap.Capp_cappColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Capp_capp' nella tabella 'Cap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCap.Capp_cappColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableCap.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Cap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCap.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCap.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Cap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCap.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCap.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Cap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCap.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableCap.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Cap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCap.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapp_provNull() As Boolean
            Return Me.IsNull(Me.tableCap.Capp_provColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapp_provNull()
            Me(Me.tableCap.Capp_provColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapp_cappNull() As Boolean
            Return Me.IsNull(Me.tableCap.Capp_cappColumn)
        End Function
        
    End Class
    
End Class
