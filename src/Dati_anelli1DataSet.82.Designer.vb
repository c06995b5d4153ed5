Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Prima_NotaRow
        Inherits Global.System.Data.DataRow
        
        Private tablePrima_Nota As Prima_NotaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePrima_Nota = CType(Me.Table,Prima_NotaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Codi() As Integer
            Get
                Return CType(Me(Me.tablePrima_Nota.Pn_CodiColumn),Integer)
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_CodiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Regi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_RegiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Regi' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_RegiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_TipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Tipo' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Data_Reg() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_Data_RegColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Data_Reg' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_Data_RegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Num_Reg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_Num_RegColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Num_Reg' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_Num_RegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Giva() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_GivaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Giva' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_GivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_TipFatt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_TipFattColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_TipFatt' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_TipFattColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Data_Docu() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_Data_DocuColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Data_Docu' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_Data_DocuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Num_Docu() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_Num_DocuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Num_Docu' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_Num_DocuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Causale() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_CausaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Causale' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_CausaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Paga() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_PagaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Paga' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_PagaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Ana() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_AnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Ana' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_AnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Riga() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_RigaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Riga' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_RigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Conto() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_ContoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Conto' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_ContoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Dare() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_DareColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Dare' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_DareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Avere() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_AvereColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Avere' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_AvereColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Desc' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Cod_Iva() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_Cod_IvaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Cod_Iva' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_Cod_IvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Tip_Rig() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_Tip_RigColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Tip_Rig' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_Tip_RigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Rig_Col() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_Rig_ColColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Rig_Col' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_Rig_ColColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Rig_Col_inde() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_Rig_Col_indeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Rig_Col_inde' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_Rig_Col_indeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Fatt_Colle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_Fatt_ColleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Fatt_Colle' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_Fatt_ColleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Flg_Iva() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_Flg_IvaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Flg_Iva' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_Flg_IvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Flg_Gio() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_Flg_GioColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Flg_Gio' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_Flg_GioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Prog_Gio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.Pn_Prog_GioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Prog_Gio' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.Pn_Prog_GioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Prima_Nota' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_RegiNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_RegiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_RegiNull()
            Me(Me.tablePrima_Nota.Pn_RegiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_TipoNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_TipoNull()
            Me(Me.tablePrima_Nota.Pn_TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Data_RegNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_Data_RegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Data_RegNull()
            Me(Me.tablePrima_Nota.Pn_Data_RegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Num_RegNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_Num_RegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Num_RegNull()
            Me(Me.tablePrima_Nota.Pn_Num_RegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_GivaNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_GivaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_GivaNull()
            Me(Me.tablePrima_Nota.Pn_GivaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_TipFattNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_TipFattColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_TipFattNull()
            Me(Me.tablePrima_Nota.Pn_TipFattColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Data_DocuNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_Data_DocuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Data_DocuNull()
            Me(Me.tablePrima_Nota.Pn_Data_DocuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Num_DocuNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_Num_DocuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Num_DocuNull()
            Me(Me.tablePrima_Nota.Pn_Num_DocuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_CausaleNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_CausaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_CausaleNull()
            Me(Me.tablePrima_Nota.Pn_CausaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_PagaNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_PagaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_PagaNull()
            Me(Me.tablePrima_Nota.Pn_PagaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_AnaNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_AnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_AnaNull()
            Me(Me.tablePrima_Nota.Pn_AnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_RigaNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_RigaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_RigaNull()
            Me(Me.tablePrima_Nota.Pn_RigaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_ContoNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_ContoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_ContoNull()
            Me(Me.tablePrima_Nota.Pn_ContoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_DareNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_DareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_DareNull()
            Me(Me.tablePrima_Nota.Pn_DareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_AvereNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_AvereColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_AvereNull()
            Me(Me.tablePrima_Nota.Pn_AvereColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_DescNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_DescNull()
            Me(Me.tablePrima_Nota.Pn_DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Cod_IvaNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_Cod_IvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Cod_IvaNull()
            Me(Me.tablePrima_Nota.Pn_Cod_IvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Tip_RigNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_Tip_RigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Tip_RigNull()
            Me(Me.tablePrima_Nota.Pn_Tip_RigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Rig_ColNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_Rig_ColColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Rig_ColNull()
            Me(Me.tablePrima_Nota.Pn_Rig_ColColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Rig_Col_indeNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_Rig_Col_indeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Rig_Col_indeNull()
            Me(Me.tablePrima_Nota.Pn_Rig_Col_indeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Fatt_ColleNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_Fatt_ColleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Fatt_ColleNull()
            Me(Me.tablePrima_Nota.Pn_Fatt_ColleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Flg_IvaNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_Flg_IvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Flg_IvaNull()
            Me(Me.tablePrima_Nota.Pn_Flg_IvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Flg_GioNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_Flg_GioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Flg_GioNull()
            Me(Me.tablePrima_Nota.Pn_Flg_GioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Prog_GioNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.Pn_Prog_GioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Prog_GioNull()
            Me(Me.tablePrima_Nota.Pn_Prog_GioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tablePrima_Nota.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tablePrima_Nota.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tablePrima_Nota.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tablePrima_Nota.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Progr_StpRow
        Inherits Global.System.Data.DataRow
        
        Private tableProgr_Stp As Progr_StpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProgr_Stp = CType(Me.Table,Progr_StpDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pr_Anno() As String
            Get
                Return CType(Me(Me.tableProgr_Stp.Pr_AnnoColumn),String)
            End Get
            Set
                Me(Me.tableProgr_Stp.Pr_AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pr_Giva() As String
            Get
                Return CType(Me(Me.tableProgr_Stp.Pr_GivaColumn),String)
            End Get
            Set
                Me(Me.tableProgr_Stp.Pr_GivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pr_Ultimo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProgr_Stp.Pr_UltimoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pr_Ultimo' nella tabella 'Progr_Stp' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProgr_Stp.Pr_UltimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableProgr_Stp.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Progr_Stp' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProgr_Stp.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProgr_Stp.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Progr_Stp' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableProgr_Stp.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableProgr_Stp.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Progr_Stp' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProgr_Stp.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableProgr_Stp.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Progr_Stp' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProgr_Stp.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPr_UltimoNull() As Boolean
            Return Me.IsNull(Me.tableProgr_Stp.Pr_UltimoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPr_UltimoNull()
            Me(Me.tableProgr_Stp.Pr_UltimoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableProgr_Stp.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableProgr_Stp.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableProgr_Stp.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableProgr_Stp.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableProgr_Stp.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableProgr_Stp.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableProgr_Stp.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableProgr_Stp.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Riferimenti_CRow
        Inherits Global.System.Data.DataRow
        
        Private tableRiferimenti_C As Riferimenti_CDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRiferimenti_C = CType(Me.Table,Riferimenti_CDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rife_codi() As Integer
            Get
                Return CType(Me(Me.tableRiferimenti_C.Rife_codiColumn),Integer)
            End Get
            Set
                Me(Me.tableRiferimenti_C.Rife_codiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rife_codi_clie() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRiferimenti_C.Rife_codi_clieColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Rife_codi_clie' nella tabella 'Riferimenti_C' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiferimenti_C.Rife_codi_clieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rife_nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiferimenti_C.Rife_nomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Rife_nome' nella tabella 'Riferimenti_C' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiferimenti_C.Rife_nomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rife_tele() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiferimenti_C.rife_teleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'rife_tele' nella tabella 'Riferimenti_C' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiferimenti_C.rife_teleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rife_funz() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiferimenti_C.rife_funzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'rife_funz' nella tabella 'Riferimenti_C' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiferimenti_C.rife_funzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableRiferimenti_C.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Riferimenti_C' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiferimenti_C.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRiferimenti_C.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Riferimenti_C' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiferimenti_C.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableRiferimenti_C.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Riferimenti_C' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiferimenti_C.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableRiferimenti_C.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Riferimenti_C' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiferimenti_C.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Clienti_aaRow() As Clienti_aaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{D25484F7-6CC7-4991-843B-210957D52029}")),Clienti_aaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{D25484F7-6CC7-4991-843B-210957D52029}"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRife_codi_clieNull() As Boolean
            Return Me.IsNull(Me.tableRiferimenti_C.Rife_codi_clieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRife_codi_clieNull()
            Me(Me.tableRiferimenti_C.Rife_codi_clieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRife_nomeNull() As Boolean
            Return Me.IsNull(Me.tableRiferimenti_C.Rife_nomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRife_nomeNull()
            Me(Me.tableRiferimenti_C.Rife_nomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrife_teleNull() As Boolean
            Return Me.IsNull(Me.tableRiferimenti_C.rife_teleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrife_teleNull()
            Me(Me.tableRiferimenti_C.rife_teleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrife_funzNull() As Boolean
            Return Me.IsNull(Me.tableRiferimenti_C.rife_funzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrife_funzNull()
            Me(Me.tableRiferimenti_C.rife_funzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableRiferimenti_C.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableRiferimenti_C.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableRiferimenti_C.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableRiferimenti_C.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableRiferimenti_C.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableRiferimenti_C.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableRiferimenti_C.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableRiferimenti_C.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Riferimenti_FRow
        Inherits Global.System.Data.DataRow
        
        Private tableRiferimenti_F As Riferimenti_FDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRiferimenti_F = CType(Me.Table,Riferimenti_FDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rife_codi() As Integer
            Get
                Return CType(Me(Me.tableRiferimenti_F.Rife_codiColumn),Integer)
            End Get
            Set
                Me(Me.tableRiferimenti_F.Rife_codiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rife_codi_clie() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRiferimenti_F.Rife_codi_clieColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Rife_codi_clie' nella tabella 'Riferimenti_F' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiferimenti_F.Rife_codi_clieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rife_nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiferimenti_F.Rife_nomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Rife_nome' nella tabella 'Riferimenti_F' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiferimenti_F.Rife_nomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rife_tele() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiferimenti_F.rife_teleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'rife_tele' nella tabella 'Riferimenti_F' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiferimenti_F.rife_teleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rife_funz() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiferimenti_F.rife_funzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'rife_funz' nella tabella 'Riferimenti_F' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiferimenti_F.rife_funzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableRiferimenti_F.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Riferimenti_F' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiferimenti_F.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRiferimenti_F.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Riferimenti_F' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiferimenti_F.s_GenerationColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
