Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PagamentiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Paga_codi() As Integer
            Get
                Return CType(Me(Me.tablePagamenti.Paga_codiColumn),Integer)
            End Get
            Set
                Me(Me.tablePagamenti.Paga_codiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Paga_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagamenti.Paga_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Paga_desc' nella tabella 'Pagamenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamenti.Paga_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Paga_Tipo() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePagamenti.Paga_TipoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Paga_Tipo' nella tabella 'Pagamenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamenti.Paga_TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Paga_Rate() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePagamenti.Paga_RateColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Paga_Rate' nella tabella 'Pagamenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamenti.Paga_RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Paga_Pers() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePagamenti.Paga_PersColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Paga_Pers' nella tabella 'Pagamenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamenti.Paga_PersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Paga_FM() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePagamenti.Paga_FMColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Paga_FM' nella tabella 'Pagamenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamenti.Paga_FMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Paga_Mesi() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePagamenti.Paga_MesiColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Paga_Mesi' nella tabella 'Pagamenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamenti.Paga_MesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Paga_1sca() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePagamenti.Paga_1scaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Paga_1sca' nella tabella 'Pagamenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamenti.Paga_1scaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Paga_Inte() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePagamenti.Paga_InteColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Paga_Inte' nella tabella 'Pagamenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamenti.Paga_InteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Paga_Cassa() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagamenti.Paga_CassaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Paga_Cassa' nella tabella 'Pagamenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamenti.Paga_CassaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablePagamenti.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Pagamenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamenti.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePagamenti.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Pagamenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamenti.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablePagamenti.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Pagamenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamenti.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablePagamenti.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Pagamenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamenti.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaga_descNull() As Boolean
            Return Me.IsNull(Me.tablePagamenti.Paga_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaga_descNull()
            Me(Me.tablePagamenti.Paga_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaga_TipoNull() As Boolean
            Return Me.IsNull(Me.tablePagamenti.Paga_TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaga_TipoNull()
            Me(Me.tablePagamenti.Paga_TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaga_RateNull() As Boolean
            Return Me.IsNull(Me.tablePagamenti.Paga_RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaga_RateNull()
            Me(Me.tablePagamenti.Paga_RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaga_PersNull() As Boolean
            Return Me.IsNull(Me.tablePagamenti.Paga_PersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaga_PersNull()
            Me(Me.tablePagamenti.Paga_PersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaga_FMNull() As Boolean
            Return Me.IsNull(Me.tablePagamenti.Paga_FMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaga_FMNull()
            Me(Me.tablePagamenti.Paga_FMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaga_MesiNull() As Boolean
            Return Me.IsNull(Me.tablePagamenti.Paga_MesiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaga_MesiNull()
            Me(Me.tablePagamenti.Paga_MesiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaga_1scaNull() As Boolean
            Return Me.IsNull(Me.tablePagamenti.Paga_1scaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaga_1scaNull()
            Me(Me.tablePagamenti.Paga_1scaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaga_InteNull() As Boolean
            Return Me.IsNull(Me.tablePagamenti.Paga_InteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaga_InteNull()
            Me(Me.tablePagamenti.Paga_InteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaga_CassaNull() As Boolean
            Return Me.IsNull(Me.tablePagamenti.Paga_CassaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaga_CassaNull()
            Me(Me.tablePagamenti.Paga_CassaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tablePagamenti.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tablePagamenti.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tablePagamenti.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tablePagamenti.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tablePagamenti.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tablePagamenti.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tablePagamenti.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tablePagamenti.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Pagamenti_AutoRow
        Inherits Global.System.Data.DataRow
        
        Private tablePagamenti_Auto As Pagamenti_AutoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePagamenti_Auto = CType(Me.Table,Pagamenti_AutoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property APaga_Cod() As Integer
            Get
                Return CType(Me(Me.tablePagamenti_Auto.APaga_CodColumn),Integer)
            End Get
            Set
                Me(Me.tablePagamenti_Auto.APaga_CodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property APaga_Paga() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePagamenti_Auto.APaga_PagaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'APaga_Paga' nella tabella 'Pagamenti_Auto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamenti_Auto.APaga_PagaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property APaga_num() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePagamenti_Auto.APaga_numColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'APaga_num' nella tabella 'Pagamenti_Auto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamenti_Auto.APaga_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property APaga_Int() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePagamenti_Auto.APaga_IntColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'APaga_Int' nella tabella 'Pagamenti_Auto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamenti_Auto.APaga_IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablePagamenti_Auto.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Pagamenti_Auto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamenti_Auto.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePagamenti_Auto.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Pagamenti_Auto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamenti_Auto.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablePagamenti_Auto.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Pagamenti_Auto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamenti_Auto.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablePagamenti_Auto.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Pagamenti_Auto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagamenti_Auto.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAPaga_PagaNull() As Boolean
            Return Me.IsNull(Me.tablePagamenti_Auto.APaga_PagaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAPaga_PagaNull()
            Me(Me.tablePagamenti_Auto.APaga_PagaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAPaga_numNull() As Boolean
            Return Me.IsNull(Me.tablePagamenti_Auto.APaga_numColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAPaga_numNull()
            Me(Me.tablePagamenti_Auto.APaga_numColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAPaga_IntNull() As Boolean
            Return Me.IsNull(Me.tablePagamenti_Auto.APaga_IntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAPaga_IntNull()
            Me(Me.tablePagamenti_Auto.APaga_IntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tablePagamenti_Auto.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tablePagamenti_Auto.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tablePagamenti_Auto.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tablePagamenti_Auto.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tablePagamenti_Auto.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tablePagamenti_Auto.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tablePagamenti_Auto.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tablePagamenti_Auto.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Piano_CEERow
        Inherits Global.System.Data.DataRow
        
        Private tablePiano_CEE As Piano_CEEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePiano_CEE = CType(Me.Table,Piano_CEEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CEE_SEZ() As String
            Get
                Try 
                    Return CType(Me(Me.tablePiano_CEE.CEE_SEZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CEE_SEZ' nella tabella 'Piano_CEE' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePiano_CEE.CEE_SEZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CEE_MAIUS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePiano_CEE.CEE_MAIUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CEE_MAIUS' nella tabella 'Piano_CEE' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePiano_CEE.CEE_MAIUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CEE_ROMAN() As String
            Get
                Try 
                    Return CType(Me(Me.tablePiano_CEE.CEE_ROMANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CEE_ROMAN' nella tabella 'Piano_CEE' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePiano_CEE.CEE_ROMANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CEE_ARABO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePiano_CEE.CEE_ARABOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CEE_ARABO' nella tabella 'Piano_CEE' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePiano_CEE.CEE_ARABOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CEE_MINUS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePiano_CEE.CEE_MINUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CEE_MINUS' nella tabella 'Piano_CEE' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePiano_CEE.CEE_MINUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CEE_DESC() As String
            Get
                Try 
                    Return CType(Me(Me.tablePiano_CEE.CEE_DESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CEE_DESC' nella tabella 'Piano_CEE' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePiano_CEE.CEE_DESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablePiano_CEE.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Piano_CEE' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePiano_CEE.s_ColLineageColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
