Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OperaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Sesso_M() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_Sesso_MColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Sesso_M' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_Sesso_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Indi() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_IndiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Indi' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_IndiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Cap() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_CapColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Cap' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_CapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Loca() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_LocaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Loca' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_LocaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Prov() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_ProvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Prov' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_ProvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Fisc() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_FiscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Fisc' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_FiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Tel1() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_Tel1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Tel1' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_Tel1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Tel2() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_Tel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Tel2' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_Tel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Nasc() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_NascColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Nasc' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_NascColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Nasc_Com() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_Nasc_ComColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Nasc_Com' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_Nasc_ComColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Nasc_Prov() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_Nasc_ProvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Nasc_Prov' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_Nasc_ProvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Ass_Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_Ass_DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Ass_Data' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_Ass_DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Note' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_TipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Tipo' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Coniuge() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_ConiugeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Coniuge' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_ConiugeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Figli() As Short
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_FigliColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Figli' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_FigliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Minori() As Short
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_MinoriColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Minori' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_MinoriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Handi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_HandiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Handi' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_HandiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Busta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_BustaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Busta' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_BustaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Busta_Net() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_Busta_NetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Busta_Net' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_Busta_NetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Assegni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_AssegniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Assegni' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_AssegniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Tfr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_TfrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Tfr' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_TfrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Data_Ass() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_Data_AssColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Data_Ass' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_Data_AssColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Data_Lic() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_Data_LicColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Data_Lic' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_Data_LicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Lic() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_LicColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Lic' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_LicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Gioint() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_GiointColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Gioint' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_GiointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Ora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_OraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Ora' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_OraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Op_Straord() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Op_StraordColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Op_Straord' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Op_StraordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gen_Op_Note() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOperai.Gen_Op_NoteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Gen_Op_Note' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.Gen_Op_NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableOperai.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOperai.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Guid
            Get
                Try 
                    Dim returnValue As Object
                    returnValue = Me(Me.tableOperai.s_GUIDColumn)
                    If (returnValue Is Nothing) Then
                        Return CType(Nothing,Guid)
                    Else
                        Return CType(returnValue,Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableOperai.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Operai' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperai.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_NomeNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_NomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_NomeNull()
            Me(Me.tableOperai.Op_NomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_CognNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_CognColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_CognNull()
            Me(Me.tableOperai.Op_CognColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_Sesso_MNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_Sesso_MColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_Sesso_MNull()
            Me(Me.tableOperai.Op_Sesso_MColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_IndiNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_IndiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_IndiNull()
            Me(Me.tableOperai.Op_IndiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_CapNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_CapColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_CapNull()
            Me(Me.tableOperai.Op_CapColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_LocaNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_LocaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_LocaNull()
            Me(Me.tableOperai.Op_LocaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_ProvNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_ProvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_ProvNull()
            Me(Me.tableOperai.Op_ProvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_FiscNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_FiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_FiscNull()
            Me(Me.tableOperai.Op_FiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_Tel1Null() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_Tel1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_Tel1Null()
            Me(Me.tableOperai.Op_Tel1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_Tel2Null() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_Tel2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_Tel2Null()
            Me(Me.tableOperai.Op_Tel2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_NascNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_NascColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_NascNull()
            Me(Me.tableOperai.Op_NascColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_Nasc_ComNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_Nasc_ComColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_Nasc_ComNull()
            Me(Me.tableOperai.Op_Nasc_ComColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_Nasc_ProvNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_Nasc_ProvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_Nasc_ProvNull()
            Me(Me.tableOperai.Op_Nasc_ProvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_Ass_DataNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_Ass_DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_Ass_DataNull()
            Me(Me.tableOperai.Op_Ass_DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_NoteNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_NoteNull()
            Me(Me.tableOperai.Op_NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOp_TipoNull() As Boolean
            Return Me.IsNull(Me.tableOperai.Op_TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOp_TipoNull()
            Me(Me.tableOperai.Op_TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
