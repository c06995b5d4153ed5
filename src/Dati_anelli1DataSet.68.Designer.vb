Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FattureRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_caus_tras() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_caus_trasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_caus_tras' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_caus_trasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_clie_fisc() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_clie_fiscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_clie_fisc' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_clie_fiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_Generata() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_GenerataColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_Generata' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_GenerataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_Magazzino() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_MagazzinoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_Magazzino' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_MagazzinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_ddt() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_ddtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_ddt' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_ddtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_ddt_data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_ddt_dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_ddt_data' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_ddt_dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_cont_Mov() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_cont_MovColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_cont_Mov' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_cont_MovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_Scocom() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_ScocomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_Scocom' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_ScocomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_perscocom() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_perscocomColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_perscocom' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_perscocomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_Targa() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_TargaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_Targa' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_TargaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_Nomve1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_Nomve1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_Nomve1' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_Nomve1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_Nomve2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_Nomve2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_Nomve2' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_Nomve2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_Nomve3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_Nomve3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_Nomve3' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_Nomve3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_Container() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_ContainerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_Container' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_ContainerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_Sigillo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_SigilloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_Sigillo' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_SigilloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_Ryan() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_RyanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_Ryan' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_RyanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_Partenza() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_PartenzaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_Partenza' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_PartenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_Arrivo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_ArrivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_Arrivo' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_ArrivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_Libero() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_LiberoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_Libero' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_LiberoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_Implib() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_ImplibColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_Implib' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_ImplibColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_Liber1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_Liber1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_Liber1' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_Liber1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_Implib1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_Implib1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_Implib1' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_Implib1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_Liber2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_Liber2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_Liber2' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_Liber2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_Implib2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_Implib2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_Implib2' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_Implib2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_num_prof() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_num_profColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_num_prof' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_num_profColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_data_prof() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_data_profColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_data_prof' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_data_profColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_codi_Banc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_codi_BancColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_codi_Banc' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_codi_BancColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_consegna() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_consegnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_consegna' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_consegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_porto() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_portoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_porto' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_portoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_note() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_note' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_peso() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_pesoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_peso' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_pesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_ora_iniz() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_ora_inizColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_ora_iniz' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_ora_inizColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fatt_ped_dare() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatture.Fatt_ped_dareColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fatt_ped_dare' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.Fatt_ped_dareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_TipoNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_TipoNull()
            Me(Me.tableFatture.Fatt_TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_numeNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_numeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_numeNull()
            Me(Me.tableFatture.Fatt_numeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_dataNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_dataNull()
            Me(Me.tableFatture.Fatt_dataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_codi_clieNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_codi_clieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_codi_clieNull()
            Me(Me.tableFatture.Fatt_codi_clieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_clie_ragiNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_clie_ragiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_clie_ragiNull()
            Me(Me.tableFatture.Fatt_clie_ragiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_clie_indiNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_clie_indiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_clie_indiNull()
            Me(Me.tableFatture.Fatt_clie_indiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_clie_caloNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_clie_caloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_clie_caloNull()
            Me(Me.tableFatture.Fatt_clie_caloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_clie_naziNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_clie_naziColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_clie_naziNull()
            Me(Me.tableFatture.Fatt_clie_naziColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_dest_ragiNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_dest_ragiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_dest_ragiNull()
            Me(Me.tableFatture.Fatt_dest_ragiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_dest_indiNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_dest_indiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_dest_indiNull()
            Me(Me.tableFatture.Fatt_dest_indiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_dest_caloNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_dest_caloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_dest_caloNull()
            Me(Me.tableFatture.Fatt_dest_caloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_dest_naziNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_dest_naziColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_dest_naziNull()
            Me(Me.tableFatture.Fatt_dest_naziColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_codi_valuNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_codi_valuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_codi_valuNull()
            Me(Me.tableFatture.Fatt_codi_valuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_desc_valuNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_desc_valuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_desc_valuNull()
            Me(Me.tableFatture.Fatt_desc_valuColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
