Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ConVenditaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConVendita = CType(Me.Table,ConVenditaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Veco_codi() As Integer
            Get
                Return CType(Me(Me.tableConVendita.Veco_codiColumn),Integer)
            End Get
            Set
                Me(Me.tableConVendita.Veco_codiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Veco_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableConVendita.Veco_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Veco_desc' nella tabella 'ConVendita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConVendita.Veco_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableConVendita.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'ConVendita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConVendita.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConVendita.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'ConVendita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConVendita.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableConVendita.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'ConVendita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConVendita.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableConVendita.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'ConVendita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConVendita.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVeco_descNull() As Boolean
            Return Me.IsNull(Me.tableConVendita.Veco_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVeco_descNull()
            Me(Me.tableConVendita.Veco_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableConVendita.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableConVendita.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableConVendita.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableConVendita.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableConVendita.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableConVendita.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableConVendita.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableConVendita.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Corr_SetRow
        Inherits Global.System.Data.DataRow
        
        Private tableCorr_Set As Corr_SetDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCorr_Set = CType(Me.Table,Corr_SetDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cassa() As String
            Get
                Try 
                    Return CType(Me(Me.tableCorr_Set.CassaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cassa' nella tabella 'Corr_Set' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCorr_Set.CassaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Corrispettivo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCorr_Set.CorrispettivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Corrispettivo' nella tabella 'Corr_Set' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCorr_Set.CorrispettivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property I0() As String
            Get
                Try 
                    Return CType(Me(Me.tableCorr_Set.I0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'I0' nella tabella 'Corr_Set' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCorr_Set.I0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property I1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCorr_Set.I1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'I1' nella tabella 'Corr_Set' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCorr_Set.I1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property I2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCorr_Set.I2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'I2' nella tabella 'Corr_Set' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCorr_Set.I2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property I3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCorr_Set.I3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'I3' nella tabella 'Corr_Set' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCorr_Set.I3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property I4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCorr_Set.I4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'I4' nella tabella 'Corr_Set' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCorr_Set.I4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property I5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCorr_Set.I5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'I5' nella tabella 'Corr_Set' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCorr_Set.I5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property I6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCorr_Set.I6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'I6' nella tabella 'Corr_Set' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCorr_Set.I6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property I7() As String
            Get
                Try 
                    Return CType(Me(Me.tableCorr_Set.I7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'I7' nella tabella 'Corr_Set' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCorr_Set.I7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Giva() As String
            Get
                Try 
                    Return CType(Me(Me.tableCorr_Set.GivaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Giva' nella tabella 'Corr_Set' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCorr_Set.GivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableCorr_Set.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Corr_Set' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCorr_Set.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCorr_Set.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Corr_Set' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCorr_Set.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCorr_Set.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Corr_Set' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCorr_Set.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableCorr_Set.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Corr_Set' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCorr_Set.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCassaNull() As Boolean
            Return Me.IsNull(Me.tableCorr_Set.CassaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCassaNull()
            Me(Me.tableCorr_Set.CassaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCorrispettivoNull() As Boolean
            Return Me.IsNull(Me.tableCorr_Set.CorrispettivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCorrispettivoNull()
            Me(Me.tableCorr_Set.CorrispettivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsI0Null() As Boolean
            Return Me.IsNull(Me.tableCorr_Set.I0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetI0Null()
            Me(Me.tableCorr_Set.I0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsI1Null() As Boolean
            Return Me.IsNull(Me.tableCorr_Set.I1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetI1Null()
            Me(Me.tableCorr_Set.I1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsI2Null() As Boolean
            Return Me.IsNull(Me.tableCorr_Set.I2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetI2Null()
            Me(Me.tableCorr_Set.I2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsI3Null() As Boolean
            Return Me.IsNull(Me.tableCorr_Set.I3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetI3Null()
            Me(Me.tableCorr_Set.I3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsI4Null() As Boolean
            Return Me.IsNull(Me.tableCorr_Set.I4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetI4Null()
            Me(Me.tableCorr_Set.I4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsI5Null() As Boolean
            Return Me.IsNull(Me.tableCorr_Set.I5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetI5Null()
            Me(Me.tableCorr_Set.I5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsI6Null() As Boolean
            Return Me.IsNull(Me.tableCorr_Set.I6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetI6Null()
            Me(Me.tableCorr_Set.I6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsI7Null() As Boolean
            Return Me.IsNull(Me.tableCorr_Set.I7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetI7Null()
            Me(Me.tableCorr_Set.I7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGivaNull() As Boolean
            Return Me.IsNull(Me.tableCorr_Set.GivaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGivaNull()
            Me(Me.tableCorr_Set.GivaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableCorr_Set.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableCorr_Set.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableCorr_Set.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableCorr_Set.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableCorr_Set.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableCorr_Set.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableCorr_Set.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableCorr_Set.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DayRow
        Inherits Global.System.Data.DataRow
        
        Private tableDay As DayDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDay = CType(Me.Table,DayDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Day_Codi() As Integer
            Get
                Return CType(Me(Me.tableDay.Day_CodiColumn),Integer)
            End Get
            Set
                Me(Me.tableDay.Day_CodiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Day_Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDay.Day_DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Day_Data' nella tabella 'Day' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDay.Day_DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Day_Ope() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDay.Day_OpeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Day_Ope' nella tabella 'Day' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDay.Day_OpeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Day_Nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableDay.Day_NomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Day_Nome' nella tabella 'Day' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDay.Day_NomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Day_Cogn() As String
            Get
                Try 
                    Return CType(Me(Me.tableDay.Day_CognColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Day_Cogn' nella tabella 'Day' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDay.Day_CognColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Day_In1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDay.Day_In1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Day_In1' nella tabella 'Day' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDay.Day_In1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Day_Out1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDay.Day_Out1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Day_Out1' nella tabella 'Day' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDay.Day_Out1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Day_In2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDay.Day_In2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Day_In2' nella tabella 'Day' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDay.Day_In2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Day_Out2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDay.Day_Out2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Day_Out2' nella tabella 'Day' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDay.Day_Out2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
