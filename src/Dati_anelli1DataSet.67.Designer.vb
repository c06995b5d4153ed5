Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EffettiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableEffetti.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableEffetti.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableEffetti.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableEffetti.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableEffetti.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FamiglieRow
        Inherits Global.System.Data.DataRow
        
        Private tableFamiglie As FamiglieDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFamiglie = CType(Me.Table,FamiglieDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fami_codi() As Integer
            Get
                Return CType(Me(Me.tableFamiglie.Fami_codiColumn),Integer)
            End Get
            Set
                Me(Me.tableFamiglie.Fami_codiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fami_codi_line() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFamiglie.Fami_codi_lineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fami_codi_line' nella tabella 'Famiglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamiglie.Fami_codi_lineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fami_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamiglie.Fami_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fami_desc' nella tabella 'Famiglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamiglie.Fami_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fami_Cod_int() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFamiglie.Fami_Cod_intColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fami_Cod_int' nella tabella 'Famiglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamiglie.Fami_Cod_intColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableFamiglie.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Famiglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamiglie.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFamiglie.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Famiglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamiglie.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableFamiglie.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Famiglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamiglie.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableFamiglie.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Famiglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamiglie.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFami_codi_lineNull() As Boolean
            Return Me.IsNull(Me.tableFamiglie.Fami_codi_lineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFami_codi_lineNull()
            Me(Me.tableFamiglie.Fami_codi_lineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFami_descNull() As Boolean
            Return Me.IsNull(Me.tableFamiglie.Fami_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFami_descNull()
            Me(Me.tableFamiglie.Fami_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFami_Cod_intNull() As Boolean
            Return Me.IsNull(Me.tableFamiglie.Fami_Cod_intColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFami_Cod_intNull()
            Me(Me.tableFamiglie.Fami_Cod_intColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableFamiglie.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableFamiglie.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableFamiglie.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableFamiglie.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableFamiglie.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableFamiglie.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableFamiglie.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableFamiglie.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FattureRow
        Inherits Global.System.Data.DataRow
        
        Private tableFatture As FattureDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFatture = CType(Me.Table,FattureDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_codi() As Integer
            Get
                Return CType(Me(Me.tableFatture.Fatt_codiColumn),Integer)
            End Get
            Set
                Me(Me.tableFatture.Fatt_codiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_Tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_TipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_Tipo' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_nume() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_numeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_nume' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_numeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_data' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_codi_clie() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_codi_clieColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_codi_clie' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_codi_clieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_clie_ragi() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_clie_ragiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_clie_ragi' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_clie_ragiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_clie_indi() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_clie_indiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_clie_indi' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_clie_indiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_clie_calo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_clie_caloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_clie_calo' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_clie_caloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_clie_nazi() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_clie_naziColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_clie_nazi' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_clie_naziColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_dest_ragi() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_dest_ragiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_dest_ragi' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_dest_ragiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_dest_indi() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_dest_indiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_dest_indi' nella tabella 'Fatture' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_dest_indiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_dest_calo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_dest_caloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_dest_calo' nella tabella 'Fatture' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_dest_caloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_dest_nazi() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_dest_naziColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_dest_nazi' nella tabella 'Fatture' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_dest_naziColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_codi_valu() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_codi_valuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_codi_valu' nella tabella 'Fatture' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_codi_valuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_desc_valu() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_desc_valuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_desc_valu' nella tabella 'Fatture' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_desc_valuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_valu_valu() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_valu_valuColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_valu_valu' nella tabella 'Fatture' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_valu_valuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_codi_paga() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_codi_pagaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_codi_paga' nella tabella 'Fatture' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_codi_pagaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_desc_paga() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_desc_pagaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_desc_paga' nella tabella 'Fatture' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_desc_pagaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_desc_vend() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_desc_vendColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_desc_vend' nella tabella 'Fatture' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_desc_vendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_tras() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_trasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_tras' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_trasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_codi_tras() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_codi_trasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_codi_tras' nella tabella 'Fatture' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_codi_trasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_data_iniz() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_data_inizColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_data_iniz' nella tabella 'Fatture' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_data_inizColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_aspe() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_aspeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_aspe' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_aspeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_codi_Fatt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_codi_FattColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_codi_Fatt' nella tabella 'Fatture' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_codi_FattColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_coll() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_collColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_coll' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_collColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_codi_iva() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_codi_ivaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_codi_iva' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_codi_ivaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
