Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FattureRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_valu_valuNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_valu_valuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_valu_valuNull()
            Me(Me.tableFatture.Fatt_valu_valuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_codi_pagaNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_codi_pagaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_codi_pagaNull()
            Me(Me.tableFatture.Fatt_codi_pagaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_desc_pagaNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_desc_pagaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_desc_pagaNull()
            Me(Me.tableFatture.Fatt_desc_pagaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_desc_vendNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_desc_vendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_desc_vendNull()
            Me(Me.tableFatture.Fatt_desc_vendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_trasNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_trasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_trasNull()
            Me(Me.tableFatture.Fatt_trasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_codi_trasNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_codi_trasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_codi_trasNull()
            Me(Me.tableFatture.Fatt_codi_trasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_data_inizNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_data_inizColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_data_inizNull()
            Me(Me.tableFatture.Fatt_data_inizColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_aspeNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_aspeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_aspeNull()
            Me(Me.tableFatture.Fatt_aspeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_codi_FattNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_codi_FattColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_codi_FattNull()
            Me(Me.tableFatture.Fatt_codi_FattColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_collNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_collColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_collNull()
            Me(Me.tableFatture.Fatt_collColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_codi_ivaNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_codi_ivaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_codi_ivaNull()
            Me(Me.tableFatture.Fatt_codi_ivaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_caus_trasNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_caus_trasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_caus_trasNull()
            Me(Me.tableFatture.Fatt_caus_trasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_clie_fiscNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_clie_fiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_clie_fiscNull()
            Me(Me.tableFatture.Fatt_clie_fiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_GenerataNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_GenerataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_GenerataNull()
            Me(Me.tableFatture.Fatt_GenerataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_MagazzinoNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_MagazzinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_MagazzinoNull()
            Me(Me.tableFatture.Fatt_MagazzinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_ddtNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_ddtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_ddtNull()
            Me(Me.tableFatture.Fatt_ddtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_ddt_dataNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_ddt_dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_ddt_dataNull()
            Me(Me.tableFatture.Fatt_ddt_dataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_cont_MovNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_cont_MovColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_cont_MovNull()
            Me(Me.tableFatture.Fatt_cont_MovColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_ScocomNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_ScocomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_ScocomNull()
            Me(Me.tableFatture.Fatt_ScocomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_perscocomNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_perscocomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_perscocomNull()
            Me(Me.tableFatture.Fatt_perscocomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_TargaNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_TargaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_TargaNull()
            Me(Me.tableFatture.Fatt_TargaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_Nomve1Null() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_Nomve1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_Nomve1Null()
            Me(Me.tableFatture.Fatt_Nomve1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_Nomve2Null() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_Nomve2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_Nomve2Null()
            Me(Me.tableFatture.Fatt_Nomve2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_Nomve3Null() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_Nomve3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_Nomve3Null()
            Me(Me.tableFatture.Fatt_Nomve3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_ContainerNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_ContainerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_ContainerNull()
            Me(Me.tableFatture.Fatt_ContainerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_SigilloNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_SigilloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_SigilloNull()
            Me(Me.tableFatture.Fatt_SigilloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_RyanNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_RyanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_RyanNull()
            Me(Me.tableFatture.Fatt_RyanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_PartenzaNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_PartenzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_PartenzaNull()
            Me(Me.tableFatture.Fatt_PartenzaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_ArrivoNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_ArrivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_ArrivoNull()
            Me(Me.tableFatture.Fatt_ArrivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_LiberoNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_LiberoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_LiberoNull()
            Me(Me.tableFatture.Fatt_LiberoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_ImplibNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_ImplibColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_ImplibNull()
            Me(Me.tableFatture.Fatt_ImplibColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_Liber1Null() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_Liber1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_Liber1Null()
            Me(Me.tableFatture.Fatt_Liber1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_Implib1Null() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_Implib1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_Implib1Null()
            Me(Me.tableFatture.Fatt_Implib1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_Liber2Null() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_Liber2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_Liber2Null()
            Me(Me.tableFatture.Fatt_Liber2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_Implib2Null() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_Implib2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_Implib2Null()
            Me(Me.tableFatture.Fatt_Implib2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_num_profNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_num_profColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_num_profNull()
            Me(Me.tableFatture.Fatt_num_profColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_data_profNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_data_profColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_data_profNull()
            Me(Me.tableFatture.Fatt_data_profColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_codi_BancNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_codi_BancColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_codi_BancNull()
            Me(Me.tableFatture.Fatt_codi_BancColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_consegnaNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_consegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_consegnaNull()
            Me(Me.tableFatture.Fatt_consegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_portoNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_portoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_portoNull()
            Me(Me.tableFatture.Fatt_portoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_noteNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_noteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_noteNull()
            Me(Me.tableFatture.Fatt_noteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_pesoNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_pesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_pesoNull()
            Me(Me.tableFatture.Fatt_pesoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_ora_inizNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_ora_inizColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_ora_inizNull()
            Me(Me.tableFatture.Fatt_ora_inizColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatt_ped_dareNull() As Boolean
            Return Me.IsNull(Me.tableFatture.Fatt_ped_dareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatt_ped_dareNull()
            Me(Me.tableFatture.Fatt_ped_dareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFatture_DettRows() As Fatture_DettRow()
            If (Me.Table.ChildRelations("{1188CE16-639D-43CA-94ED-080795FFDD6B}") Is Nothing) Then
                Return New Fatture_DettRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("{1188CE16-639D-43CA-94ED-080795FFDD6B}")),Fatture_DettRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Fatture_DettRow
        Inherits Global.System.Data.DataRow
        
        Private tableFatture_Dett As Fatture_DettDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFatture_Dett = CType(Me.Table,Fatture_DettDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_codi() As Integer
            Get
                Return CType(Me(Me.tableFatture_Dett.Fdes_codiColumn),Integer)
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_codiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_codi_fatt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatture_Dett.Fdes_codi_fattColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fdes_codi_fatt' nella tabella 'Fatture_Dett' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_codi_fattColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_posi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatture_Dett.Fdes_posiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fdes_posi' nella tabella 'Fatture_Dett' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_posiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_arti() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture_Dett.Fdes_artiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fdes_arti' nella tabella 'Fatture_Dett' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_artiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture_Dett.Fdes_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fdes_desc' nella tabella 'Fatture_Dett' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_um() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture_Dett.Fdes_umColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fdes_um' nella tabella 'Fatture_Dett' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_umColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_qta() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFatture_Dett.Fdes_qtaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fdes_qta' nella tabella 'Fatture_Dett' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_qtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_prezzo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFatture_Dett.Fdes_prezzoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fdes_prezzo' nella tabella 'Fatture_Dett' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_prezzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_cod_iva() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture_Dett.Fdes_cod_ivaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fdes_cod_iva' nella tabella 'Fatture_Dett' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_cod_ivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_sconto() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFatture_Dett.Fdes_scontoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fdes_sconto' nella tabella 'Fatture_Dett' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_scontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_Conto() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture_Dett.Fdes_ContoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fdes_Conto' nella tabella 'Fatture_Dett' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_ContoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_ParUM() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFatture_Dett.Fdes_ParUMColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fdes_ParUM' nella tabella 'Fatture_Dett' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_ParUMColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
