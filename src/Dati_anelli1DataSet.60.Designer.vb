Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClientiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_fiscNull()
            Me(Me.tableClienti.A_fiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_ivaaNull() As Boolean
            Return Me.IsNull(Me.tableClienti.A_ivaaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_ivaaNull()
            Me(Me.tableClienti.A_ivaaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_codi_ivaaNull() As Boolean
            Return Me.IsNull(Me.tableClienti.A_codi_ivaaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_codi_ivaaNull()
            Me(Me.tableClienti.A_codi_ivaaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_codi_pagaNull() As Boolean
            Return Me.IsNull(Me.tableClienti.A_codi_pagaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_codi_pagaNull()
            Me(Me.tableClienti.A_codi_pagaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_codi_valuNull() As Boolean
            Return Me.IsNull(Me.tableClienti.A_codi_valuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_codi_valuNull()
            Me(Me.tableClienti.A_codi_valuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_codi_bancNull() As Boolean
            Return Me.IsNull(Me.tableClienti.A_codi_bancColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_codi_bancNull()
            Me(Me.tableClienti.A_codi_bancColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_codi_vendNull() As Boolean
            Return Me.IsNull(Me.tableClienti.A_codi_vendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_codi_vendNull()
            Me(Me.tableClienti.A_codi_vendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_contNull() As Boolean
            Return Me.IsNull(Me.tableClienti.A_contColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_contNull()
            Me(Me.tableClienti.A_contColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_codi_spekNull() As Boolean
            Return Me.IsNull(Me.tableClienti.A_codi_spekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_codi_spekNull()
            Me(Me.tableClienti.A_codi_spekColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Fatt_singNull() As Boolean
            Return Me.IsNull(Me.tableClienti.A_Fatt_singColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Fatt_singNull()
            Me(Me.tableClienti.A_Fatt_singColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_ScontoNull() As Boolean
            Return Me.IsNull(Me.tableClienti.A_ScontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_ScontoNull()
            Me(Me.tableClienti.A_ScontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_ListinoNull() As Boolean
            Return Me.IsNull(Me.tableClienti.A_ListinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_ListinoNull()
            Me(Me.tableClienti.A_ListinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_RitAccNull() As Boolean
            Return Me.IsNull(Me.tableClienti.A_RitAccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_RitAccNull()
            Me(Me.tableClienti.A_RitAccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_CommissNull() As Boolean
            Return Me.IsNull(Me.tableClienti.A_CommissColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_CommissNull()
            Me(Me.tableClienti.A_CommissColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_EmailNull() As Boolean
            Return Me.IsNull(Me.tableClienti.A_EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_EmailNull()
            Me(Me.tableClienti.A_EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_nrcomuNull() As Boolean
            Return Me.IsNull(Me.tableClienti.A_nrcomuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_nrcomuNull()
            Me(Me.tableClienti.A_nrcomuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_DatcomuNull() As Boolean
            Return Me.IsNull(Me.tableClienti.A_DatcomuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_DatcomuNull()
            Me(Me.tableClienti.A_DatcomuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_LuospeNull() As Boolean
            Return Me.IsNull(Me.tableClienti.A_LuospeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_LuospeNull()
            Me(Me.tableClienti.A_LuospeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_codi_AgeNull() As Boolean
            Return Me.IsNull(Me.tableClienti.A_codi_AgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_codi_AgeNull()
            Me(Me.tableClienti.A_codi_AgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_ImpassNull() As Boolean
            Return Me.IsNull(Me.tableClienti.A_ImpassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_ImpassNull()
            Me(Me.tableClienti.A_ImpassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_ContoNull() As Boolean
            Return Me.IsNull(Me.tableClienti.A_ContoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_ContoNull()
            Me(Me.tableClienti.A_ContoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_MastroNull() As Boolean
            Return Me.IsNull(Me.tableClienti.A_MastroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_MastroNull()
            Me(Me.tableClienti.A_MastroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_TipoNull() As Boolean
            Return Me.IsNull(Me.tableClienti.A_TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_TipoNull()
            Me(Me.tableClienti.A_TipoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Clienti_aaRow
        Inherits Global.System.Data.DataRow
        
        Private tableClienti_aa As Clienti_aaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClienti_aa = CType(Me.Table,Clienti_aaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_codi() As Integer
            Get
                Return CType(Me(Me.tableClienti_aa.A_codiColumn),Integer)
            End Get
            Set
                Me(Me.tableClienti_aa.A_codiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_ragi() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_ragiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_ragi' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_ragiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_indi() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_indiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_indi' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_indiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_capp() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_cappColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_capp' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_cappColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_loca() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_locaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_loca' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_locaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_prov() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_provColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_prov' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_provColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_codi_nazi() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_codi_naziColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_codi_nazi' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_codi_naziColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_tele() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_teleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_tele' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_teleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_tel2() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_tel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_tel2' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_tel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_faxx() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_faxxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_faxx' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_faxxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_fisc() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_fiscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_fisc' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_fiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_ivaa() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_ivaaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_ivaa' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_ivaaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_codi_ivaa() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_codi_ivaaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_codi_ivaa' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_codi_ivaaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_codi_paga() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_codi_pagaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_codi_paga' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_codi_pagaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_codi_valu() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_codi_valuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_codi_valu' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_codi_valuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_codi_banc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_codi_bancColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_codi_banc' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_codi_bancColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_codi_vend() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_codi_vendColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_codi_vend' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_codi_vendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_cont() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_contColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_cont' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_contColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_codi_spek() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_codi_spekColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_codi_spek' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_codi_spekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Fatt_sing() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_Fatt_singColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_Fatt_sing' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_Fatt_singColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Sconto() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_ScontoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_Sconto' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_ScontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Listino() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_ListinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_Listino' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_ListinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_RitAcc() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_RitAccColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_RitAcc' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_RitAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Commiss() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_CommissColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_Commiss' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_CommissColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_Email' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_nrcomu() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_nrcomuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_nrcomu' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_nrcomuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Datcomu() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_DatcomuColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_Datcomu' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_DatcomuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Luospe() As String
            Get
                Try 
                    Return CType(Me(Me.tableClienti_aa.A_LuospeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A_Luospe' nella tabella 'Clienti_aa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClienti_aa.A_LuospeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
