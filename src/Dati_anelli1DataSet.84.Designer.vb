Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SocietaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DS_IVA_Corr() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.DS_IVA_CorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DS_IVA_Corr' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.DS_IVA_CorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DS_Intra_Acq() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.DS_Intra_AcqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DS_Intra_Acq' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.DS_Intra_AcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DS_Intra_Ven() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.DS_Intra_VenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DS_Intra_Ven' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.DS_Intra_VenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DS_Bila_Ape() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.DS_Bila_ApeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DS_Bila_Ape' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.DS_Bila_ApeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DS_Bila_Chiu() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.DS_Bila_ChiuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DS_Bila_Chiu' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.DS_Bila_ChiuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DS_Prof_Per() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.DS_Prof_PerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DS_Prof_Per' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.DS_Prof_PerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DS_Utile() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.DS_UtileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DS_Utile' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.DS_UtileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DS_Perdita() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.DS_PerditaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DS_Perdita' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.DS_PerditaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DS_RitAcconto() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.DS_RitAccontoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DS_RitAcconto' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.DS_RitAccontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DS_ArrAtt() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.DS_ArrAttColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DS_ArrAtt' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.DS_ArrAttColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DS_ArrPas() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.DS_ArrPasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DS_ArrPas' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.DS_ArrPasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DS_Tipo_Iva() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.DS_Tipo_IvaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DS_Tipo_Iva' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.DS_Tipo_IvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ds_Inte_Iva() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.Ds_Inte_IvaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ds_Inte_Iva' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.Ds_Inte_IvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ds_Cred_Iva() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.Ds_Cred_IvaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ds_Cred_Iva' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.Ds_Cred_IvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ds_Acc_Iva() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.Ds_Acc_IvaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ds_Acc_Iva' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.Ds_Acc_IvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ds_per_Iva() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.Ds_per_IvaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ds_per_Iva' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.Ds_per_IvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ds_Pr_dare() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.Ds_Pr_dareColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ds_Pr_dare' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.Ds_Pr_dareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ds_Pr_avere() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.Ds_Pr_avereColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ds_Pr_avere' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.Ds_Pr_avereColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ds_Num_Gior() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.Ds_Num_GiorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ds_Num_Gior' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.Ds_Num_GiorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ds_per_Cont() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.Ds_per_ContColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ds_per_Cont' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.Ds_per_ContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ds_Prot_Ice() As String
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.Ds_Prot_IceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ds_Prot_Ice' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.Ds_Prot_IceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSocieta.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Societa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSocieta.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDS_RagiNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.DS_RagiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDS_RagiNull()
            Me(Me.tableSocieta.DS_RagiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDS_IndiNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.DS_IndiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDS_IndiNull()
            Me(Me.tableSocieta.DS_IndiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDS_LocaNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.DS_LocaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDS_LocaNull()
            Me(Me.tableSocieta.DS_LocaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDS_ProvNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.DS_ProvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDS_ProvNull()
            Me(Me.tableSocieta.DS_ProvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDS_CapNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.DS_CapColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDS_CapNull()
            Me(Me.tableSocieta.DS_CapColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDS_IvaNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.DS_IvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDS_IvaNull()
            Me(Me.tableSocieta.DS_IvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDs_FiscNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.Ds_FiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDs_FiscNull()
            Me(Me.tableSocieta.Ds_FiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDS_Mastro_CliNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.DS_Mastro_CliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDS_Mastro_CliNull()
            Me(Me.tableSocieta.DS_Mastro_CliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDS_Mastro_ForNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.DS_Mastro_ForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDS_Mastro_ForNull()
            Me(Me.tableSocieta.DS_Mastro_ForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDS_IVA_AcqNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.DS_IVA_AcqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDS_IVA_AcqNull()
            Me(Me.tableSocieta.DS_IVA_AcqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDS_IVA_VenNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.DS_IVA_VenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDS_IVA_VenNull()
            Me(Me.tableSocieta.DS_IVA_VenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDS_IVA_CorrNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.DS_IVA_CorrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDS_IVA_CorrNull()
            Me(Me.tableSocieta.DS_IVA_CorrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDS_Intra_AcqNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.DS_Intra_AcqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDS_Intra_AcqNull()
            Me(Me.tableSocieta.DS_Intra_AcqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDS_Intra_VenNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.DS_Intra_VenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDS_Intra_VenNull()
            Me(Me.tableSocieta.DS_Intra_VenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDS_Bila_ApeNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.DS_Bila_ApeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDS_Bila_ApeNull()
            Me(Me.tableSocieta.DS_Bila_ApeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDS_Bila_ChiuNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.DS_Bila_ChiuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDS_Bila_ChiuNull()
            Me(Me.tableSocieta.DS_Bila_ChiuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDS_Prof_PerNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.DS_Prof_PerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDS_Prof_PerNull()
            Me(Me.tableSocieta.DS_Prof_PerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDS_UtileNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.DS_UtileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDS_UtileNull()
            Me(Me.tableSocieta.DS_UtileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDS_PerditaNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.DS_PerditaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDS_PerditaNull()
            Me(Me.tableSocieta.DS_PerditaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDS_RitAccontoNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.DS_RitAccontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDS_RitAccontoNull()
            Me(Me.tableSocieta.DS_RitAccontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDS_ArrAttNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.DS_ArrAttColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDS_ArrAttNull()
            Me(Me.tableSocieta.DS_ArrAttColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDS_ArrPasNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.DS_ArrPasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDS_ArrPasNull()
            Me(Me.tableSocieta.DS_ArrPasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDS_Tipo_IvaNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.DS_Tipo_IvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDS_Tipo_IvaNull()
            Me(Me.tableSocieta.DS_Tipo_IvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDs_Inte_IvaNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.Ds_Inte_IvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDs_Inte_IvaNull()
            Me(Me.tableSocieta.Ds_Inte_IvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDs_Cred_IvaNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.Ds_Cred_IvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDs_Cred_IvaNull()
            Me(Me.tableSocieta.Ds_Cred_IvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDs_Acc_IvaNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.Ds_Acc_IvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDs_Acc_IvaNull()
            Me(Me.tableSocieta.Ds_Acc_IvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDs_per_IvaNull() As Boolean
            Return Me.IsNull(Me.tableSocieta.Ds_per_IvaColumn)
        End Function
        
    End Class
    
End Class
