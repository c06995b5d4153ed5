Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FornitoriRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_codintNull() As Boolean
            Return Me.IsNull(Me.tableFornitori.A_codintColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_codintNull()
            Me(Me.tableFornitori.A_codintColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Fornitori_aaRow
        Inherits Global.System.Data.DataRow
        
        Private tableFornitori_aa As Fornitori_aaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFornitori_aa = CType(Me.Table,Fornitori_aaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_codi() As Integer
            Get
                Return CType(Me(Me.tableFornitori_aa.A_codiColumn),Integer)
            End Get
            Set
                Me(Me.tableFornitori_aa.A_codiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_ragi() As String
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_ragiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_ragi' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_ragiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_indi() As String
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_indiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_indi' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_indiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_capp() As String
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_cappColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_capp' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_cappColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_loca() As String
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_locaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_loca' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_locaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_prov() As String
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_provColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_prov' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_provColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_codi_nazi() As String
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_codi_naziColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_codi_nazi' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_codi_naziColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_tele() As String
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_teleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_tele' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_teleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_tel2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_tel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_tel2' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_tel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_faxx() As String
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_faxxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_faxx' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_faxxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_fisc() As String
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_fiscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_fisc' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_fiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_ivaa() As String
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_ivaaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_ivaa' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_ivaaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_codi_ivaa() As String
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_codi_ivaaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_codi_ivaa' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_codi_ivaaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_codi_paga() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_codi_pagaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_codi_paga' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_codi_pagaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_codi_valu() As String
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_codi_valuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_codi_valu' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_codi_valuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_codi_banc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_codi_bancColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_codi_banc' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_codi_bancColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_cont() As String
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_contColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_cont' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_contColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_codi_spek() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_codi_spekColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_codi_spek' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_codi_spekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_RitAcc() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_RitAccColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_RitAcc' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_RitAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Conto() As String
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_ContoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_Conto' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_ContoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Mastro() As String
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_MastroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_Mastro' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_MastroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_TipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_Tipo' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_Email' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Codint() As String
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.A_CodintColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_Codint' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.A_CodintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableFornitori_aa.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Fornitori_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFornitori_aa.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_ragiNull() As Boolean
            Return Me.IsNull(Me.tableFornitori_aa.A_ragiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_ragiNull()
            Me(Me.tableFornitori_aa.A_ragiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_indiNull() As Boolean
            Return Me.IsNull(Me.tableFornitori_aa.A_indiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_indiNull()
            Me(Me.tableFornitori_aa.A_indiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_cappNull() As Boolean
            Return Me.IsNull(Me.tableFornitori_aa.A_cappColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_cappNull()
            Me(Me.tableFornitori_aa.A_cappColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_locaNull() As Boolean
            Return Me.IsNull(Me.tableFornitori_aa.A_locaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_locaNull()
            Me(Me.tableFornitori_aa.A_locaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_provNull() As Boolean
            Return Me.IsNull(Me.tableFornitori_aa.A_provColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_provNull()
            Me(Me.tableFornitori_aa.A_provColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_codi_naziNull() As Boolean
            Return Me.IsNull(Me.tableFornitori_aa.A_codi_naziColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_codi_naziNull()
            Me(Me.tableFornitori_aa.A_codi_naziColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_teleNull() As Boolean
            Return Me.IsNull(Me.tableFornitori_aa.A_teleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_teleNull()
            Me(Me.tableFornitori_aa.A_teleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_tel2Null() As Boolean
            Return Me.IsNull(Me.tableFornitori_aa.A_tel2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_tel2Null()
            Me(Me.tableFornitori_aa.A_tel2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_faxxNull() As Boolean
            Return Me.IsNull(Me.tableFornitori_aa.A_faxxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_faxxNull()
            Me(Me.tableFornitori_aa.A_faxxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_fiscNull() As Boolean
            Return Me.IsNull(Me.tableFornitori_aa.A_fiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_fiscNull()
            Me(Me.tableFornitori_aa.A_fiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_ivaaNull() As Boolean
            Return Me.IsNull(Me.tableFornitori_aa.A_ivaaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_ivaaNull()
            Me(Me.tableFornitori_aa.A_ivaaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_codi_ivaaNull() As Boolean
            Return Me.IsNull(Me.tableFornitori_aa.A_codi_ivaaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_codi_ivaaNull()
            Me(Me.tableFornitori_aa.A_codi_ivaaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_codi_pagaNull() As Boolean
            Return Me.IsNull(Me.tableFornitori_aa.A_codi_pagaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_codi_pagaNull()
            Me(Me.tableFornitori_aa.A_codi_pagaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_codi_valuNull() As Boolean
            Return Me.IsNull(Me.tableFornitori_aa.A_codi_valuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_codi_valuNull()
            Me(Me.tableFornitori_aa.A_codi_valuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_codi_bancNull() As Boolean
            Return Me.IsNull(Me.tableFornitori_aa.A_codi_bancColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_codi_bancNull()
            Me(Me.tableFornitori_aa.A_codi_bancColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_contNull() As Boolean
            Return Me.IsNull(Me.tableFornitori_aa.A_contColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_contNull()
            Me(Me.tableFornitori_aa.A_contColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_codi_spekNull() As Boolean
            Return Me.IsNull(Me.tableFornitori_aa.A_codi_spekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_codi_spekNull()
            Me(Me.tableFornitori_aa.A_codi_spekColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_RitAccNull() As Boolean
            Return Me.IsNull(Me.tableFornitori_aa.A_RitAccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_RitAccNull()
            Me(Me.tableFornitori_aa.A_RitAccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_ContoNull() As Boolean
            Return Me.IsNull(Me.tableFornitori_aa.A_ContoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_ContoNull()
            Me(Me.tableFornitori_aa.A_ContoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_MastroNull() As Boolean
            Return Me.IsNull(Me.tableFornitori_aa.A_MastroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_MastroNull()
            Me(Me.tableFornitori_aa.A_MastroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_TipoNull() As Boolean
            Return Me.IsNull(Me.tableFornitori_aa.A_TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_TipoNull()
            Me(Me.tableFornitori_aa.A_TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_EmailNull() As Boolean
            Return Me.IsNull(Me.tableFornitori_aa.A_EmailColumn)
        End Function
        
    End Class
    
End Class
