Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Fatture_DettRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_Calcol() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture_Dett.Fdes_CalcolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fdes_Calcol' nella tabella 'Fatture_Dett' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_CalcolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_peslord() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFatture_Dett.Fdes_peslordColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fdes_peslord' nella tabella 'Fatture_Dett' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_peslordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_numped() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFatture_Dett.Fdes_numpedColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fdes_numped' nella tabella 'Fatture_Dett' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_numpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_numcol() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFatture_Dett.Fdes_numcolColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fdes_numcol' nella tabella 'Fatture_Dett' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_numcolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_colli_ped() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFatture_Dett.Fdes_colli_pedColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fdes_colli_ped' nella tabella 'Fatture_Dett' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_colli_pedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_cod_colli() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatture_Dett.Fdes_cod_colliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fdes_cod_colli' nella tabella 'Fatture_Dett' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_cod_colliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_cod_peda() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture_Dett.Fdes_cod_pedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fdes_cod_peda' nella tabella 'Fatture_Dett' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_cod_pedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_qualor() As Single
            Get
                Try 
                    Return CType(Me(Me.tableFatture_Dett.Fdes_qualorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fdes_qualor' nella tabella 'Fatture_Dett' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_qualorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_marca() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture_Dett.Fdes_marcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fdes_marca' nella tabella 'Fatture_Dett' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_marcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_lotto() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture_Dett.Fdes_lottoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fdes_lotto' nella tabella 'Fatture_Dett' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_lottoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fdes_scar_mag() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture_Dett.Fdes_scar_magColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fdes_scar_mag' nella tabella 'Fatture_Dett' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture_Dett.Fdes_scar_magColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FattureRow() As FattureRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{1188CE16-639D-43CA-94ED-080795FFDD6B}")),FattureRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{1188CE16-639D-43CA-94ED-080795FFDD6B}"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFdes_codi_fattNull() As Boolean
            Return Me.IsNull(Me.tableFatture_Dett.Fdes_codi_fattColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFdes_codi_fattNull()
            Me(Me.tableFatture_Dett.Fdes_codi_fattColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFdes_posiNull() As Boolean
            Return Me.IsNull(Me.tableFatture_Dett.Fdes_posiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFdes_posiNull()
            Me(Me.tableFatture_Dett.Fdes_posiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFdes_artiNull() As Boolean
            Return Me.IsNull(Me.tableFatture_Dett.Fdes_artiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFdes_artiNull()
            Me(Me.tableFatture_Dett.Fdes_artiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFdes_descNull() As Boolean
            Return Me.IsNull(Me.tableFatture_Dett.Fdes_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFdes_descNull()
            Me(Me.tableFatture_Dett.Fdes_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFdes_umNull() As Boolean
            Return Me.IsNull(Me.tableFatture_Dett.Fdes_umColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFdes_umNull()
            Me(Me.tableFatture_Dett.Fdes_umColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFdes_qtaNull() As Boolean
            Return Me.IsNull(Me.tableFatture_Dett.Fdes_qtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFdes_qtaNull()
            Me(Me.tableFatture_Dett.Fdes_qtaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFdes_prezzoNull() As Boolean
            Return Me.IsNull(Me.tableFatture_Dett.Fdes_prezzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFdes_prezzoNull()
            Me(Me.tableFatture_Dett.Fdes_prezzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFdes_cod_ivaNull() As Boolean
            Return Me.IsNull(Me.tableFatture_Dett.Fdes_cod_ivaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFdes_cod_ivaNull()
            Me(Me.tableFatture_Dett.Fdes_cod_ivaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFdes_scontoNull() As Boolean
            Return Me.IsNull(Me.tableFatture_Dett.Fdes_scontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFdes_scontoNull()
            Me(Me.tableFatture_Dett.Fdes_scontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFdes_ContoNull() As Boolean
            Return Me.IsNull(Me.tableFatture_Dett.Fdes_ContoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFdes_ContoNull()
            Me(Me.tableFatture_Dett.Fdes_ContoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFdes_ParUMNull() As Boolean
            Return Me.IsNull(Me.tableFatture_Dett.Fdes_ParUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFdes_ParUMNull()
            Me(Me.tableFatture_Dett.Fdes_ParUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFdes_CalcolNull() As Boolean
            Return Me.IsNull(Me.tableFatture_Dett.Fdes_CalcolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFdes_CalcolNull()
            Me(Me.tableFatture_Dett.Fdes_CalcolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFdes_peslordNull() As Boolean
            Return Me.IsNull(Me.tableFatture_Dett.Fdes_peslordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFdes_peslordNull()
            Me(Me.tableFatture_Dett.Fdes_peslordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFdes_numpedNull() As Boolean
            Return Me.IsNull(Me.tableFatture_Dett.Fdes_numpedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFdes_numpedNull()
            Me(Me.tableFatture_Dett.Fdes_numpedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFdes_numcolNull() As Boolean
            Return Me.IsNull(Me.tableFatture_Dett.Fdes_numcolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFdes_numcolNull()
            Me(Me.tableFatture_Dett.Fdes_numcolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFdes_colli_pedNull() As Boolean
            Return Me.IsNull(Me.tableFatture_Dett.Fdes_colli_pedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFdes_colli_pedNull()
            Me(Me.tableFatture_Dett.Fdes_colli_pedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFdes_cod_colliNull() As Boolean
            Return Me.IsNull(Me.tableFatture_Dett.Fdes_cod_colliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFdes_cod_colliNull()
            Me(Me.tableFatture_Dett.Fdes_cod_colliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFdes_cod_pedaNull() As Boolean
            Return Me.IsNull(Me.tableFatture_Dett.Fdes_cod_pedaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFdes_cod_pedaNull()
            Me(Me.tableFatture_Dett.Fdes_cod_pedaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFdes_qualorNull() As Boolean
            Return Me.IsNull(Me.tableFatture_Dett.Fdes_qualorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFdes_qualorNull()
            Me(Me.tableFatture_Dett.Fdes_qualorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFdes_marcaNull() As Boolean
            Return Me.IsNull(Me.tableFatture_Dett.Fdes_marcaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFdes_marcaNull()
            Me(Me.tableFatture_Dett.Fdes_marcaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFdes_lottoNull() As Boolean
            Return Me.IsNull(Me.tableFatture_Dett.Fdes_lottoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFdes_lottoNull()
            Me(Me.tableFatture_Dett.Fdes_lottoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFdes_scar_magNull() As Boolean
            Return Me.IsNull(Me.tableFatture_Dett.Fdes_scar_magColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFdes_scar_magNull()
            Me(Me.tableFatture_Dett.Fdes_scar_magColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Foglio1Row
        Inherits Global.System.Data.DataRow
        
        Private tableFoglio1 As Foglio1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoglio1 = CType(Me.Table,Foglio1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Linea() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFoglio1.LineaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Linea' nella tabella 'Foglio1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoglio1.LineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GRUPPO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFoglio1.GRUPPOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GRUPPO' nella tabella 'Foglio1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoglio1.GRUPPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODICE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFoglio1.CODICEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CODICE' nella tabella 'Foglio1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoglio1.CODICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIZIONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoglio1.DESCRIZIONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESCRIZIONE' nella tabella 'Foglio1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoglio1.DESCRIZIONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PZX_CT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFoglio1.PZX_CTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PZX CT' nella tabella 'Foglio1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoglio1.PZX_CTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PNETTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoglio1.PNETTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PNETTO' nella tabella 'Foglio1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoglio1.PNETTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFoglio1.IVAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IVA' nella tabella 'Foglio1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoglio1.IVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PIVATO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFoglio1.PIVATOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PIVATO' nella tabella 'Foglio1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoglio1.PIVATOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Campo9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFoglio1.Campo9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Campo9' nella tabella 'Foglio1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoglio1.Campo9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORDINE() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoglio1.ORDINEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ORDINE' nella tabella 'Foglio1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoglio1.ORDINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableFoglio1.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Foglio1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoglio1.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFoglio1.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Foglio1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoglio1.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableFoglio1.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Foglio1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoglio1.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableFoglio1.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Foglio1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoglio1.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableFoglio1.LineaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLineaNull()
            Me(Me.tableFoglio1.LineaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGRUPPONull() As Boolean
            Return Me.IsNull(Me.tableFoglio1.GRUPPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGRUPPONull()
            Me(Me.tableFoglio1.GRUPPOColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
