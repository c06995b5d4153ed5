Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Prima_Nota__OldRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Num_Reg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_Num_RegColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Num_Reg' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_Num_RegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Giva() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_GivaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Giva' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_GivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_TipFatt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_TipFattColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_TipFatt' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_TipFattColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Data_Docu() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_Data_DocuColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Data_Docu' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_Data_DocuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Num_Docu() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_Num_DocuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Num_Docu' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_Num_DocuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Causale() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_CausaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Causale' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_CausaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Paga() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_PagaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Paga' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_PagaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Ana() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_AnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Ana' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_AnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Riga() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_RigaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Riga' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_RigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Conto() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_ContoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Conto' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_ContoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Dare() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_DareColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Dare' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_DareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Avere() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_AvereColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Avere' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_AvereColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Desc' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Cod_Iva() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_Cod_IvaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Cod_Iva' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_Cod_IvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Tip_Rig() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_Tip_RigColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Tip_Rig' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_Tip_RigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Rig_Col() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_Rig_ColColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Rig_Col' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_Rig_ColColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Rig_Col_inde() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_Rig_Col_indeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Rig_Col_inde' nella tabella 'Prima Nota _Old' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_Rig_Col_indeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Fatt_Colle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_Fatt_ColleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Fatt_Colle' nella tabella 'Prima Nota _Old' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_Fatt_ColleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Flg_Iva() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_Flg_IvaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Flg_Iva' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_Flg_IvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Flg_Gio() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_Flg_GioColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Flg_Gio' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_Flg_GioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pn_Prog_Gio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.Pn_Prog_GioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pn_Prog_Gio' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.Pn_Prog_GioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Prima Nota _Old' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablePrima_Nota__Old.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Prima Nota _Old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrima_Nota__Old.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_RegiNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_RegiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_RegiNull()
            Me(Me.tablePrima_Nota__Old.Pn_RegiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_TipoNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_TipoNull()
            Me(Me.tablePrima_Nota__Old.Pn_TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Data_RegNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_Data_RegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Data_RegNull()
            Me(Me.tablePrima_Nota__Old.Pn_Data_RegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Num_RegNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_Num_RegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Num_RegNull()
            Me(Me.tablePrima_Nota__Old.Pn_Num_RegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_GivaNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_GivaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_GivaNull()
            Me(Me.tablePrima_Nota__Old.Pn_GivaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_TipFattNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_TipFattColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_TipFattNull()
            Me(Me.tablePrima_Nota__Old.Pn_TipFattColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Data_DocuNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_Data_DocuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Data_DocuNull()
            Me(Me.tablePrima_Nota__Old.Pn_Data_DocuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Num_DocuNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_Num_DocuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Num_DocuNull()
            Me(Me.tablePrima_Nota__Old.Pn_Num_DocuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_CausaleNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_CausaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_CausaleNull()
            Me(Me.tablePrima_Nota__Old.Pn_CausaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_PagaNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_PagaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_PagaNull()
            Me(Me.tablePrima_Nota__Old.Pn_PagaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_AnaNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_AnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_AnaNull()
            Me(Me.tablePrima_Nota__Old.Pn_AnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_RigaNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_RigaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_RigaNull()
            Me(Me.tablePrima_Nota__Old.Pn_RigaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_ContoNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_ContoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_ContoNull()
            Me(Me.tablePrima_Nota__Old.Pn_ContoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_DareNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_DareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_DareNull()
            Me(Me.tablePrima_Nota__Old.Pn_DareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_AvereNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_AvereColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_AvereNull()
            Me(Me.tablePrima_Nota__Old.Pn_AvereColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_DescNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_DescNull()
            Me(Me.tablePrima_Nota__Old.Pn_DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Cod_IvaNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_Cod_IvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Cod_IvaNull()
            Me(Me.tablePrima_Nota__Old.Pn_Cod_IvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Tip_RigNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_Tip_RigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Tip_RigNull()
            Me(Me.tablePrima_Nota__Old.Pn_Tip_RigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Rig_ColNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_Rig_ColColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Rig_ColNull()
            Me(Me.tablePrima_Nota__Old.Pn_Rig_ColColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Rig_Col_indeNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_Rig_Col_indeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Rig_Col_indeNull()
            Me(Me.tablePrima_Nota__Old.Pn_Rig_Col_indeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Fatt_ColleNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_Fatt_ColleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Fatt_ColleNull()
            Me(Me.tablePrima_Nota__Old.Pn_Fatt_ColleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Flg_IvaNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_Flg_IvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Flg_IvaNull()
            Me(Me.tablePrima_Nota__Old.Pn_Flg_IvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPn_Flg_GioNull() As Boolean
            Return Me.IsNull(Me.tablePrima_Nota__Old.Pn_Flg_GioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPn_Flg_GioNull()
            Me(Me.tablePrima_Nota__Old.Pn_Flg_GioColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
