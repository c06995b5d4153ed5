Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Piano_CEERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePiano_CEE.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Piano_CEE' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePiano_CEE.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablePiano_CEE.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Piano_CEE' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePiano_CEE.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablePiano_CEE.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Piano_CEE' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePiano_CEE.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCEE_SEZNull() As Boolean
            Return Me.IsNull(Me.tablePiano_CEE.CEE_SEZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCEE_SEZNull()
            Me(Me.tablePiano_CEE.CEE_SEZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCEE_MAIUSNull() As Boolean
            Return Me.IsNull(Me.tablePiano_CEE.CEE_MAIUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCEE_MAIUSNull()
            Me(Me.tablePiano_CEE.CEE_MAIUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCEE_ROMANNull() As Boolean
            Return Me.IsNull(Me.tablePiano_CEE.CEE_ROMANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCEE_ROMANNull()
            Me(Me.tablePiano_CEE.CEE_ROMANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCEE_ARABONull() As Boolean
            Return Me.IsNull(Me.tablePiano_CEE.CEE_ARABOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCEE_ARABONull()
            Me(Me.tablePiano_CEE.CEE_ARABOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCEE_MINUSNull() As Boolean
            Return Me.IsNull(Me.tablePiano_CEE.CEE_MINUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCEE_MINUSNull()
            Me(Me.tablePiano_CEE.CEE_MINUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCEE_DESCNull() As Boolean
            Return Me.IsNull(Me.tablePiano_CEE.CEE_DESCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCEE_DESCNull()
            Me(Me.tablePiano_CEE.CEE_DESCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tablePiano_CEE.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sets_ColLineageNull()
            Me(Me.tablePiano_CEE.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tablePiano_CEE.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sets_GenerationNull()
            Me(Me.tablePiano_CEE.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tablePiano_CEE.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sets_GUIDNull()
            Me(Me.tablePiano_CEE.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tablePiano_CEE.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sets_LineageNull()
            Me(Me.tablePiano_CEE.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class piano_contiRow
        Inherits Global.System.Data.DataRow
        
        Private tablepiano_conti As piano_contiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepiano_conti = CType(Me.Table,piano_contiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PC_ID() As Integer
            Get
                Return CType(Me(Me.tablepiano_conti.PC_IDColumn),Integer)
            End Get
            Set
                Me(Me.tablepiano_conti.PC_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PC_GRUP() As String
            Get
                Try 
                    Return CType(Me(Me.tablepiano_conti.PC_GRUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PC_GRUP' nella tabella 'piano_conti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepiano_conti.PC_GRUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PC_CONT() As String
            Get
                Try 
                    Return CType(Me(Me.tablepiano_conti.PC_CONTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PC_CONT' nella tabella 'piano_conti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepiano_conti.PC_CONTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PC_SCON() As String
            Get
                Try 
                    Return CType(Me(Me.tablepiano_conti.PC_SCONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PC_SCON' nella tabella 'piano_conti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepiano_conti.PC_SCONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PC_DESC() As String
            Get
                Try 
                    Return CType(Me(Me.tablepiano_conti.PC_DESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PC_DESC' nella tabella 'piano_conti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepiano_conti.PC_DESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PC_PATR() As String
            Get
                Try 
                    Return CType(Me(Me.tablepiano_conti.PC_PATRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PC_PATR' nella tabella 'piano_conti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepiano_conti.PC_PATRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PC_IMPU() As String
            Get
                Try 
                    Return CType(Me(Me.tablepiano_conti.PC_IMPUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PC_IMPU' nella tabella 'piano_conti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepiano_conti.PC_IMPUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PC_CEE_SEZ() As String
            Get
                Try 
                    Return CType(Me(Me.tablepiano_conti.PC_CEE_SEZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PC_CEE_SEZ' nella tabella 'piano_conti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepiano_conti.PC_CEE_SEZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PC_CEE_MAIUS() As String
            Get
                Try 
                    Return CType(Me(Me.tablepiano_conti.PC_CEE_MAIUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PC_CEE_MAIUS' nella tabella 'piano_conti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepiano_conti.PC_CEE_MAIUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PC_CEE_ROMAN() As String
            Get
                Try 
                    Return CType(Me(Me.tablepiano_conti.PC_CEE_ROMANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PC_CEE_ROMAN' nella tabella 'piano_conti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepiano_conti.PC_CEE_ROMANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PC_CEE_ARABO() As String
            Get
                Try 
                    Return CType(Me(Me.tablepiano_conti.PC_CEE_ARABOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PC_CEE_ARABO' nella tabella 'piano_conti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepiano_conti.PC_CEE_ARABOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PC_CEE_MINUS() As String
            Get
                Try 
                    Return CType(Me(Me.tablepiano_conti.PC_CEE_MINUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PC_CEE_MINUS' nella tabella 'piano_conti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepiano_conti.PC_CEE_MINUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Pc_Tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tablepiano_conti.Pc_TipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pc_Tipo' nella tabella 'piano_conti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepiano_conti.Pc_TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablepiano_conti.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'piano_conti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepiano_conti.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepiano_conti.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'piano_conti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepiano_conti.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablepiano_conti.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'piano_conti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepiano_conti.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablepiano_conti.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'piano_conti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepiano_conti.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPC_GRUPNull() As Boolean
            Return Me.IsNull(Me.tablepiano_conti.PC_GRUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPC_GRUPNull()
            Me(Me.tablepiano_conti.PC_GRUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPC_CONTNull() As Boolean
            Return Me.IsNull(Me.tablepiano_conti.PC_CONTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPC_CONTNull()
            Me(Me.tablepiano_conti.PC_CONTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPC_SCONNull() As Boolean
            Return Me.IsNull(Me.tablepiano_conti.PC_SCONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPC_SCONNull()
            Me(Me.tablepiano_conti.PC_SCONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPC_DESCNull() As Boolean
            Return Me.IsNull(Me.tablepiano_conti.PC_DESCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPC_DESCNull()
            Me(Me.tablepiano_conti.PC_DESCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPC_PATRNull() As Boolean
            Return Me.IsNull(Me.tablepiano_conti.PC_PATRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPC_PATRNull()
            Me(Me.tablepiano_conti.PC_PATRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPC_IMPUNull() As Boolean
            Return Me.IsNull(Me.tablepiano_conti.PC_IMPUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPC_IMPUNull()
            Me(Me.tablepiano_conti.PC_IMPUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPC_CEE_SEZNull() As Boolean
            Return Me.IsNull(Me.tablepiano_conti.PC_CEE_SEZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPC_CEE_SEZNull()
            Me(Me.tablepiano_conti.PC_CEE_SEZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPC_CEE_MAIUSNull() As Boolean
            Return Me.IsNull(Me.tablepiano_conti.PC_CEE_MAIUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPC_CEE_MAIUSNull()
            Me(Me.tablepiano_conti.PC_CEE_MAIUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPC_CEE_ROMANNull() As Boolean
            Return Me.IsNull(Me.tablepiano_conti.PC_CEE_ROMANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPC_CEE_ROMANNull()
            Me(Me.tablepiano_conti.PC_CEE_ROMANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPC_CEE_ARABONull() As Boolean
            Return Me.IsNull(Me.tablepiano_conti.PC_CEE_ARABOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPC_CEE_ARABONull()
            Me(Me.tablepiano_conti.PC_CEE_ARABOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPC_CEE_MINUSNull() As Boolean
            Return Me.IsNull(Me.tablepiano_conti.PC_CEE_MINUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPC_CEE_MINUSNull()
            Me(Me.tablepiano_conti.PC_CEE_MINUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPc_TipoNull() As Boolean
            Return Me.IsNull(Me.tablepiano_conti.Pc_TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPc_TipoNull()
            Me(Me.tablepiano_conti.Pc_TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tablepiano_conti.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sets_ColLineageNull()
            Me(Me.tablepiano_conti.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tablepiano_conti.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sets_GenerationNull()
            Me(Me.tablepiano_conti.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tablepiano_conti.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sets_GUIDNull()
            Me(Me.tablepiano_conti.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tablepiano_conti.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sets_LineageNull()
            Me(Me.tablepiano_conti.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class Prima_Nota__OldRow
        Inherits Global.System.Data.DataRow
        
        Private tablePrima_Nota__Old As Prima_Nota__OldDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePrima_Nota__Old = CType(Me.Table,Prima_Nota__OldDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Pn_Codi() As Integer
            Get
                Return CType(Me(Me.tablePrima_Nota__Old.Pn_CodiColumn),Integer)
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_CodiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Pn_Regi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_RegiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Regi' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_RegiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Pn_Tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_TipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Tipo' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Pn_Data_Reg() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_Data_RegColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Data_Reg' nella tabella 'Prima Nota _Old' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_Data_RegColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
