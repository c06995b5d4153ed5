Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DistbaseRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdis_desartNull() As Boolean
            Return Me.IsNull(Me.tableDistbase.dis_desartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdis_desartNull()
            Me(Me.tableDistbase.dis_desartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdis_valoreNull() As Boolean
            Return Me.IsNull(Me.tableDistbase.dis_valoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdis_valoreNull()
            Me(Me.tableDistbase.dis_valoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableDistbase.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableDistbase.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableDistbase.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableDistbase.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableDistbase.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableDistbase.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableDistbase.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableDistbase.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableDistbase.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableDistbase.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EffettiRow
        Inherits Global.System.Data.DataRow
        
        Private tableEffetti As EffettiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEffetti = CType(Me.Table,EffettiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eff_Cod() As Integer
            Get
                Return CType(Me(Me.tableEffetti.Eff_CodColumn),Integer)
            End Get
            Set
                Me(Me.tableEffetti.Eff_CodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eff_Tipo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.Eff_TipoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Eff_Tipo' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.Eff_TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eff_Cod_PAg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.Eff_Cod_PAgColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Eff_Cod_PAg' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.Eff_Cod_PAgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eff_Num() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.Eff_NumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Eff_Num' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.Eff_NumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eff_Data_Reg() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.Eff_Data_RegColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Eff_Data_Reg' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.Eff_Data_RegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eff_Data_Sca() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.Eff_Data_ScaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Eff_Data_Sca' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.Eff_Data_ScaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eff_Cod_Fatt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.Eff_Cod_FattColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Eff_Cod_Fatt' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.Eff_Cod_FattColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eff_Tip_Fatt() As String
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.Eff_Tip_FattColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Eff_Tip_Fatt' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.Eff_Tip_FattColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eff_Num_Fatt() As String
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.Eff_Num_FattColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Eff_Num_Fatt' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.Eff_Num_FattColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eff_Data_Fatt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.Eff_Data_FattColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Eff_Data_Fatt' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.Eff_Data_FattColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eff_Tot_Fatt() As Single
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.Eff_Tot_FattColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Eff_Tot_Fatt' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.Eff_Tot_FattColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eff_Num_Rate() As Short
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.Eff_Num_RateColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Eff_Num_Rate' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.Eff_Num_RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eff_Rata() As Short
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.Eff_RataColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Eff_Rata' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.Eff_RataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eff_Impo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.Eff_ImpoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Eff_Impo' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.Eff_ImpoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eff_CF() As String
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.Eff_CFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Eff_CF' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.Eff_CFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eff_Ana() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.Eff_AnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Eff_Ana' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.Eff_AnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eff_Paga() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.Eff_PagaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Eff_Paga' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.Eff_PagaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eff_Caco() As String
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.Eff_CacoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Eff_Caco' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.Eff_CacoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eff_Num_Dis() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.Eff_Num_DisColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Eff_Num_Dis' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.Eff_Num_DisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eff_Data_Dis() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.Eff_Data_DisColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Eff_Data_Dis' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.Eff_Data_DisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eff_Ban_Pre() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.Eff_Ban_PreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Eff_Ban_Pre' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.Eff_Ban_PreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableEffetti.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Effetti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEffetti.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEff_TipoNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.Eff_TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEff_TipoNull()
            Me(Me.tableEffetti.Eff_TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEff_Cod_PAgNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.Eff_Cod_PAgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEff_Cod_PAgNull()
            Me(Me.tableEffetti.Eff_Cod_PAgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEff_NumNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.Eff_NumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEff_NumNull()
            Me(Me.tableEffetti.Eff_NumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEff_Data_RegNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.Eff_Data_RegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEff_Data_RegNull()
            Me(Me.tableEffetti.Eff_Data_RegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEff_Data_ScaNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.Eff_Data_ScaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEff_Data_ScaNull()
            Me(Me.tableEffetti.Eff_Data_ScaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEff_Cod_FattNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.Eff_Cod_FattColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEff_Cod_FattNull()
            Me(Me.tableEffetti.Eff_Cod_FattColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEff_Tip_FattNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.Eff_Tip_FattColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEff_Tip_FattNull()
            Me(Me.tableEffetti.Eff_Tip_FattColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEff_Num_FattNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.Eff_Num_FattColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEff_Num_FattNull()
            Me(Me.tableEffetti.Eff_Num_FattColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEff_Data_FattNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.Eff_Data_FattColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEff_Data_FattNull()
            Me(Me.tableEffetti.Eff_Data_FattColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEff_Tot_FattNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.Eff_Tot_FattColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEff_Tot_FattNull()
            Me(Me.tableEffetti.Eff_Tot_FattColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEff_Num_RateNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.Eff_Num_RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEff_Num_RateNull()
            Me(Me.tableEffetti.Eff_Num_RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEff_RataNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.Eff_RataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEff_RataNull()
            Me(Me.tableEffetti.Eff_RataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEff_ImpoNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.Eff_ImpoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEff_ImpoNull()
            Me(Me.tableEffetti.Eff_ImpoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEff_CFNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.Eff_CFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEff_CFNull()
            Me(Me.tableEffetti.Eff_CFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEff_AnaNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.Eff_AnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEff_AnaNull()
            Me(Me.tableEffetti.Eff_AnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEff_PagaNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.Eff_PagaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEff_PagaNull()
            Me(Me.tableEffetti.Eff_PagaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEff_CacoNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.Eff_CacoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEff_CacoNull()
            Me(Me.tableEffetti.Eff_CacoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEff_Num_DisNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.Eff_Num_DisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEff_Num_DisNull()
            Me(Me.tableEffetti.Eff_Num_DisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEff_Data_DisNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.Eff_Data_DisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEff_Data_DisNull()
            Me(Me.tableEffetti.Eff_Data_DisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEff_Ban_PreNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.Eff_Ban_PreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEff_Ban_PreNull()
            Me(Me.tableEffetti.Eff_Ban_PreColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
