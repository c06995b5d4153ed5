Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OperaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_ConiugeNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_ConiugeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_ConiugeNull()
            Me(Me.tableOperai.Op_ConiugeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_FigliNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_FigliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_FigliNull()
            Me(Me.tableOperai.Op_FigliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_MinoriNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_MinoriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_MinoriNull()
            Me(Me.tableOperai.Op_MinoriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_HandiNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_HandiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_HandiNull()
            Me(Me.tableOperai.Op_HandiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_BustaNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_BustaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_BustaNull()
            Me(Me.tableOperai.Op_BustaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_Busta_NetNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_Busta_NetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_Busta_NetNull()
            Me(Me.tableOperai.Op_Busta_NetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_AssegniNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_AssegniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_AssegniNull()
            Me(Me.tableOperai.Op_AssegniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_TfrNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_TfrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_TfrNull()
            Me(Me.tableOperai.Op_TfrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_Data_AssNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_Data_AssColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_Data_AssNull()
            Me(Me.tableOperai.Op_Data_AssColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_Data_LicNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_Data_LicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_Data_LicNull()
            Me(Me.tableOperai.Op_Data_LicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_LicNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_LicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_LicNull()
            Me(Me.tableOperai.Op_LicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_GiointNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_GiointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_GiointNull()
            Me(Me.tableOperai.Op_GiointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_OraNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_OraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_OraNull()
            Me(Me.tableOperai.Op_OraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_StraordNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_StraordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_StraordNull()
            Me(Me.tableOperai.Op_StraordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGen_Op_NoteNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Gen_Op_NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGen_Op_NoteNull()
            Me(Me.tableOperai.Gen_Op_NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableOperai.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableOperai.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableOperai.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableOperai.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableOperai.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableOperai.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableOperai.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableOperai.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Ordini_CliRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrdini_Cli As Ordini_CliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrdini_Cli = CType(Me.Table,Ordini_CliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ord_Codi() As Integer
            Get
                Return CType(Me(Me.tableOrdini_Cli.Ord_CodiColumn),Integer)
            End Get
            Set
                Me(Me.tableOrdini_Cli.Ord_CodiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ord_Data_Reg() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_Cli.Ord_Data_RegColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ord_Data_Reg' nella tabella 'Ordini_Cli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_Cli.Ord_Data_RegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ord_Num_Reg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_Cli.Ord_Num_RegColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ord_Num_Reg' nella tabella 'Ordini_Cli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_Cli.Ord_Num_RegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ord_Codi_Cli() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_Cli.Ord_Codi_CliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ord_Codi_Cli' nella tabella 'Ordini_Cli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_Cli.Ord_Codi_CliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ord_arti() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_Cli.Ord_artiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ord_arti' nella tabella 'Ordini_Cli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_Cli.Ord_artiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ord_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_Cli.Ord_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ord_desc' nella tabella 'Ordini_Cli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_Cli.Ord_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ord_Abb() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_Cli.Ord_AbbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ord_Abb' nella tabella 'Ordini_Cli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_Cli.Ord_AbbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ord_Base() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_Cli.Ord_BaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ord_Base' nella tabella 'Ordini_Cli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_Cli.Ord_BaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ord_Tg_S() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_Cli.Ord_Tg_SColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ord_Tg_S' nella tabella 'Ordini_Cli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_Cli.Ord_Tg_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ord_Tg_M() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_Cli.Ord_Tg_MColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ord_Tg_M' nella tabella 'Ordini_Cli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_Cli.Ord_Tg_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ord_Tg_L() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_Cli.Ord_Tg_LColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ord_Tg_L' nella tabella 'Ordini_Cli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_Cli.Ord_Tg_LColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ord_Tg_XL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_Cli.Ord_Tg_XLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ord_Tg_XL' nella tabella 'Ordini_Cli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_Cli.Ord_Tg_XLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ord_qta() As Single
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_Cli.Ord_qtaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ord_qta' nella tabella 'Ordini_Cli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_Cli.Ord_qtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ord_Prezzo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_Cli.Ord_PrezzoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ord_Prezzo' nella tabella 'Ordini_Cli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_Cli.Ord_PrezzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_Cli.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Ordini_Cli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_Cli.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_Cli.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Ordini_Cli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_Cli.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_Cli.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Ordini_Cli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_Cli.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_Cli.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Ordini_Cli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_Cli.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrd_Data_RegNull() As Boolean
            Return Me.IsNull(Me.tableOrdini_Cli.Ord_Data_RegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrd_Data_RegNull()
            Me(Me.tableOrdini_Cli.Ord_Data_RegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrd_Num_RegNull() As Boolean
            Return Me.IsNull(Me.tableOrdini_Cli.Ord_Num_RegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrd_Num_RegNull()
            Me(Me.tableOrdini_Cli.Ord_Num_RegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrd_Codi_CliNull() As Boolean
            Return Me.IsNull(Me.tableOrdini_Cli.Ord_Codi_CliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrd_Codi_CliNull()
            Me(Me.tableOrdini_Cli.Ord_Codi_CliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrd_artiNull() As Boolean
            Return Me.IsNull(Me.tableOrdini_Cli.Ord_artiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrd_artiNull()
            Me(Me.tableOrdini_Cli.Ord_artiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrd_descNull() As Boolean
            Return Me.IsNull(Me.tableOrdini_Cli.Ord_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrd_descNull()
            Me(Me.tableOrdini_Cli.Ord_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrd_AbbNull() As Boolean
            Return Me.IsNull(Me.tableOrdini_Cli.Ord_AbbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrd_AbbNull()
            Me(Me.tableOrdini_Cli.Ord_AbbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrd_BaseNull() As Boolean
            Return Me.IsNull(Me.tableOrdini_Cli.Ord_BaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrd_BaseNull()
            Me(Me.tableOrdini_Cli.Ord_BaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrd_Tg_SNull() As Boolean
            Return Me.IsNull(Me.tableOrdini_Cli.Ord_Tg_SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrd_Tg_SNull()
            Me(Me.tableOrdini_Cli.Ord_Tg_SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrd_Tg_MNull() As Boolean
            Return Me.IsNull(Me.tableOrdini_Cli.Ord_Tg_MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrd_Tg_MNull()
            Me(Me.tableOrdini_Cli.Ord_Tg_MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrd_Tg_LNull() As Boolean
            Return Me.IsNull(Me.tableOrdini_Cli.Ord_Tg_LColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrd_Tg_LNull()
            Me(Me.tableOrdini_Cli.Ord_Tg_LColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrd_Tg_XLNull() As Boolean
            Return Me.IsNull(Me.tableOrdini_Cli.Ord_Tg_XLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrd_Tg_XLNull()
            Me(Me.tableOrdini_Cli.Ord_Tg_XLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrd_qtaNull() As Boolean
            Return Me.IsNull(Me.tableOrdini_Cli.Ord_qtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrd_qtaNull()
            Me(Me.tableOrdini_Cli.Ord_qtaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrd_PrezzoNull() As Boolean
            Return Me.IsNull(Me.tableOrdini_Cli.Ord_PrezzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrd_PrezzoNull()
            Me(Me.tableOrdini_Cli.Ord_PrezzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableOrdini_Cli.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableOrdini_Cli.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableOrdini_Cli.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableOrdini_Cli.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableOrdini_Cli.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableOrdini_Cli.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableOrdini_Cli.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableOrdini_Cli.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PagamentiRow
        Inherits Global.System.Data.DataRow
        
        Private tablePagamenti As PagamentiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePagamenti = CType(Me.Table,PagamentiDataTable)
        End Sub
        
    End Class
    
End Class
