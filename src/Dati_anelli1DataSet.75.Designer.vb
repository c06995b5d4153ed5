Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class magazzinoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mov_Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tablemagazzino.Mov_DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mov_Data' nella tabella 'magazzino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemagazzino.Mov_DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mov_Doc_codi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemagazzino.Mov_Doc_codiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mov_Doc_codi' nella tabella 'magazzino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemagazzino.Mov_Doc_codiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mov_Doc_Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tablemagazzino.Mov_Doc_DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mov_Doc_Data' nella tabella 'magazzino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemagazzino.Mov_Doc_DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mov_Doc_Nume() As String
            Get
                Try 
                    Return CType(Me(Me.tablemagazzino.Mov_Doc_NumeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mov_Doc_Nume' nella tabella 'magazzino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemagazzino.Mov_Doc_NumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mov_Maga() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemagazzino.Mov_MagaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mov_Maga' nella tabella 'magazzino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemagazzino.Mov_MagaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mov_Azio() As String
            Get
                Try 
                    Return CType(Me(Me.tablemagazzino.Mov_AzioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mov_Azio' nella tabella 'magazzino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemagazzino.Mov_AzioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mov_Cod_Azio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemagazzino.Mov_Cod_AzioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mov_Cod_Azio' nella tabella 'magazzino' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemagazzino.Mov_Cod_AzioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMov_CausNull() As Boolean
            Return Me.IsNull(Me.tablemagazzino.Mov_CausColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMov_CausNull()
            Me(Me.tablemagazzino.Mov_CausColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMov_NumeNull() As Boolean
            Return Me.IsNull(Me.tablemagazzino.Mov_NumeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMov_NumeNull()
            Me(Me.tablemagazzino.Mov_NumeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMov_DataNull() As Boolean
            Return Me.IsNull(Me.tablemagazzino.Mov_DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMov_DataNull()
            Me(Me.tablemagazzino.Mov_DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMov_Doc_codiNull() As Boolean
            Return Me.IsNull(Me.tablemagazzino.Mov_Doc_codiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMov_Doc_codiNull()
            Me(Me.tablemagazzino.Mov_Doc_codiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMov_Doc_DataNull() As Boolean
            Return Me.IsNull(Me.tablemagazzino.Mov_Doc_DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMov_Doc_DataNull()
            Me(Me.tablemagazzino.Mov_Doc_DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMov_Doc_NumeNull() As Boolean
            Return Me.IsNull(Me.tablemagazzino.Mov_Doc_NumeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMov_Doc_NumeNull()
            Me(Me.tablemagazzino.Mov_Doc_NumeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMov_MagaNull() As Boolean
            Return Me.IsNull(Me.tablemagazzino.Mov_MagaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMov_MagaNull()
            Me(Me.tablemagazzino.Mov_MagaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMov_AzioNull() As Boolean
            Return Me.IsNull(Me.tablemagazzino.Mov_AzioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMov_AzioNull()
            Me(Me.tablemagazzino.Mov_AzioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMov_Cod_AzioNull() As Boolean
            Return Me.IsNull(Me.tablemagazzino.Mov_Cod_AzioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMov_Cod_AzioNull()
            Me(Me.tablemagazzino.Mov_Cod_AzioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getmagazzino_dettRows() As magazzino_dettRow()
            If (Me.Table.ChildRelations("MagazzinoMagazzino_Dett") Is Nothing) Then
                Return New magazzino_dettRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MagazzinoMagazzino_Dett")),magazzino_dettRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class magazzino_dettRow
        Inherits Global.System.Data.DataRow
        
        Private tablemagazzino_dett As magazzino_dettDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemagazzino_dett = CType(Me.Table,magazzino_dettDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMag_Codi() As Integer
            Get
                Return CType(Me(Me.tablemagazzino_dett.DMag_CodiColumn),Integer)
            End Get
            Set
                Me(Me.tablemagazzino_dett.DMag_CodiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMag_codi_maga() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemagazzino_dett.DMag_codi_magaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DMag_codi_maga' nella tabella 'magazzino_dett' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemagazzino_dett.DMag_codi_magaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMag_Arti() As String
            Get
                Try 
                    Return CType(Me(Me.tablemagazzino_dett.DMag_ArtiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DMag_Arti' nella tabella 'magazzino_dett' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemagazzino_dett.DMag_ArtiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMag_Qta() As Single
            Get
                Try 
                    Return CType(Me(Me.tablemagazzino_dett.DMag_QtaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DMag_Qta' nella tabella 'magazzino_dett' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemagazzino_dett.DMag_QtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMag_Prezzo() As Single
            Get
                Try 
                    Return CType(Me(Me.tablemagazzino_dett.DMag_PrezzoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DMag_Prezzo' nella tabella 'magazzino_dett' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemagazzino_dett.DMag_PrezzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMag_Codi_Docu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemagazzino_dett.DMag_Codi_DocuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DMag_Codi_Docu' nella tabella 'magazzino_dett' è DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tablemagazzino_dett.DMag_Codi_DocuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMag_Prezart() As Single
            Get
                Try 
                    Return CType(Me(Me.tablemagazzino_dett.DMag_PrezartColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DMag_Prezart' nella tabella 'magazzino_dett' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemagazzino_dett.DMag_PrezartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMag_Valrig() As Single
            Get
                Try 
                    Return CType(Me(Me.tablemagazzino_dett.DMag_ValrigColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DMag_Valrig' nella tabella 'magazzino_dett' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemagazzino_dett.DMag_ValrigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMag_lotto() As String
            Get
                Try 
                    Return CType(Me(Me.tablemagazzino_dett.DMag_lottoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DMag_lotto' nella tabella 'magazzino_dett' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemagazzino_dett.DMag_lottoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMag_Dest() As String
            Get
                Try 
                    Return CType(Me(Me.tablemagazzino_dett.DMag_DestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DMag_Dest' nella tabella 'magazzino_dett' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemagazzino_dett.DMag_DestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property magazzinoRow() As magazzinoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MagazzinoMagazzino_Dett")),magazzinoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MagazzinoMagazzino_Dett"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMag_codi_magaNull() As Boolean
            Return Me.IsNull(Me.tablemagazzino_dett.DMag_codi_magaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMag_codi_magaNull()
            Me(Me.tablemagazzino_dett.DMag_codi_magaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMag_ArtiNull() As Boolean
            Return Me.IsNull(Me.tablemagazzino_dett.DMag_ArtiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMag_ArtiNull()
            Me(Me.tablemagazzino_dett.DMag_ArtiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMag_QtaNull() As Boolean
            Return Me.IsNull(Me.tablemagazzino_dett.DMag_QtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMag_QtaNull()
            Me(Me.tablemagazzino_dett.DMag_QtaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMag_PrezzoNull() As Boolean
            Return Me.IsNull(Me.tablemagazzino_dett.DMag_PrezzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMag_PrezzoNull()
            Me(Me.tablemagazzino_dett.DMag_PrezzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMag_Codi_DocuNull() As Boolean
            Return Me.IsNull(Me.tablemagazzino_dett.DMag_Codi_DocuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMag_Codi_DocuNull()
            Me(Me.tablemagazzino_dett.DMag_Codi_DocuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMag_PrezartNull() As Boolean
            Return Me.IsNull(Me.tablemagazzino_dett.DMag_PrezartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMag_PrezartNull()
            Me(Me.tablemagazzino_dett.DMag_PrezartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMag_ValrigNull() As Boolean
            Return Me.IsNull(Me.tablemagazzino_dett.DMag_ValrigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMag_ValrigNull()
            Me(Me.tablemagazzino_dett.DMag_ValrigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMag_lottoNull() As Boolean
            Return Me.IsNull(Me.tablemagazzino_dett.DMag_lottoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMag_lottoNull()
            Me(Me.tablemagazzino_dett.DMag_lottoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMag_DestNull() As Boolean
            Return Me.IsNull(Me.tablemagazzino_dett.DMag_DestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMag_DestNull()
            Me(Me.tablemagazzino_dett.DMag_DestColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Magazzino_Dett_oldRow
        Inherits Global.System.Data.DataRow
        
        Private tableMagazzino_Dett_old As Magazzino_Dett_oldDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMagazzino_Dett_old = CType(Me.Table,Magazzino_Dett_oldDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMag_Codi() As Integer
            Get
                Return CType(Me(Me.tableMagazzino_Dett_old.DMag_CodiColumn),Integer)
            End Get
            Set
                Me(Me.tableMagazzino_Dett_old.DMag_CodiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMag_codi_maga() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMagazzino_Dett_old.DMag_codi_magaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DMag_codi_maga' nella tabella 'Magazzino_Dett_old' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMagazzino_Dett_old.DMag_codi_magaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMag_Arti() As String
            Get
                Try 
                    Return CType(Me(Me.tableMagazzino_Dett_old.DMag_ArtiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DMag_Arti' nella tabella 'Magazzino_Dett_old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMagazzino_Dett_old.DMag_ArtiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMag_Qta() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMagazzino_Dett_old.DMag_QtaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DMag_Qta' nella tabella 'Magazzino_Dett_old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMagazzino_Dett_old.DMag_QtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMag_Prezzo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMagazzino_Dett_old.DMag_PrezzoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DMag_Prezzo' nella tabella 'Magazzino_Dett_old' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMagazzino_Dett_old.DMag_PrezzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMag_Codi_Docu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMagazzino_Dett_old.DMag_Codi_DocuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DMag_Codi_Docu' nella tabella 'Magazzino_Dett_old' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMagazzino_Dett_old.DMag_Codi_DocuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMag_Prezart() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMagazzino_Dett_old.DMag_PrezartColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DMag_Prezart' nella tabella 'Magazzino_Dett_old' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMagazzino_Dett_old.DMag_PrezartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMag_Valrig() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMagazzino_Dett_old.DMag_ValrigColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DMag_Valrig' nella tabella 'Magazzino_Dett_old' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMagazzino_Dett_old.DMag_ValrigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMag_lotto() As String
            Get
                Try 
                    Return CType(Me(Me.tableMagazzino_Dett_old.DMag_lottoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DMag_lotto' nella tabella 'Magazzino_Dett_old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMagazzino_Dett_old.DMag_lottoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMag_Dest() As String
            Get
                Try 
                    Return CType(Me(Me.tableMagazzino_Dett_old.DMag_DestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DMag_Dest' nella tabella 'Magazzino_Dett_old' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMagazzino_Dett_old.DMag_DestColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
