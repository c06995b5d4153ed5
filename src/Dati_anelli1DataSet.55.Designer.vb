Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARTICOLI_ANELLI_MAESTRORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'ARTICOLI ANELLI MAESTRO'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'ARTICOLI ANELLI MAESTRO' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'ARTICOLI ANELLI MAESTRO' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIZIONNull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.DESCRIZIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIZIONNull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.DESCRIZIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPREZZOACQNull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.PREZZOACQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPREZZOACQNull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.PREZZOACQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIVANull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.IVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIVANull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.IVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPREZZO1Null() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.PREZZO1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPREZZO1Null()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.PREZZO1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODICENull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.CODICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODICENull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.CODICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFORNITORENull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.FORNITOREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFORNITORENull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.FORNITOREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCARICONull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.CARICOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCARICONull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.CARICOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSCORTANull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.SCORTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSCORTANull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.SCORTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVALORENull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.VALOREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVALORENull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.VALOREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSCONTONull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.SCONTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSCONTONull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.SCONTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPREZZO2Null() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.PREZZO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPREZZO2Null()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.PREZZO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPREZZO3Null() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.PREZZO3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPREZZO3Null()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.PREZZO3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODEDUENull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.CODEDUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODEDUENull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.CODEDUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBARCODENull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.BARCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBARCODENull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.BARCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMISURANull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.MISURAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMISURANull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.MISURAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRICARICONull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.RICARICOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRICARICONull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.RICARICOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROVVIGIONNull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.PROVVIGIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROVVIGIONNull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.PROVVIGIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMBALLONull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.IMBALLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMBALLONull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.IMBALLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSCOMAXNull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.SCOMAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSCOMAXNull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.SCOMAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPESONull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.PESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPESONull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.PESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGROSSONull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.INGROSSOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGROSSONull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.INGROSSOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCARICHINull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.CARICHIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCARICHINull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.CARICHIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSCARICHINull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.SCARICHIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSCARICHINull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.SCARICHIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRICARINGNull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.RICARINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRICARINGNull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.RICARINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsETICHETTENull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.ETICHETTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetETICHETTENull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.ETICHETTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUMFORNull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.NUMFORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUMFORNull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.NUMFORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUMREGNull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.NUMREGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUMREGNull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.NUMREGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUBICAZIONENull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.UBICAZIONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUBICAZIONENull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.UBICAZIONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRZBASE1Null() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.PRZBASE1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRZBASE1Null()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.PRZBASE1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRZBASE2Null() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.PRZBASE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRZBASE2Null()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.PRZBASE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHECKIVA1Null() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.CHECKIVA1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHECKIVA1Null()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.CHECKIVA1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHECKIVA2Null() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.CHECKIVA2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHECKIVA2Null()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.CHECKIVA2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUMCATNull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.NUMCATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUMCATNull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.NUMCATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCATEGORIANull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.CATEGORIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCATEGORIANull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.CATEGORIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONSUMONull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.CONSUMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONSUMONull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.CONSUMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.s_ColLineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_ColLineageNull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.s_ColLineageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GenerationNull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.s_GenerationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GenerationNull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.s_GenerationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.s_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_GUIDNull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.s_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableARTICOLI_ANELLI_MAESTRO.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableARTICOLI_ANELLI_MAESTRO.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AutoRow
        Inherits Global.System.Data.DataRow
        
        Private tableAuto As AutoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAuto = CType(Me.Table,AutoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Auto_Cod() As Integer
            Get
                Return CType(Me(Me.tableAuto.Auto_CodColumn),Integer)
            End Get
            Set
                Me(Me.tableAuto.Auto_CodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Auto_Caco() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuto.Auto_CacoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Auto_Caco' nella tabella 'Auto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuto.Auto_CacoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Auto_Conto() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuto.Auto_ContoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Auto_Conto' nella tabella 'Auto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuto.Auto_ContoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Auto_Iva() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuto.Auto_IvaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Auto_Iva' nella tabella 'Auto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuto.Auto_IvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Auto_DA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuto.Auto_DAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Auto_DA' nella tabella 'Auto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuto.Auto_DAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAuto.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'Auto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuto.s_ColLineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Generation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAuto.s_GenerationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Generation' nella tabella 'Auto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuto.s_GenerationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableAuto.s_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_GUID' nella tabella 'Auto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuto.s_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_Lineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAuto.s_LineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_Lineage' nella tabella 'Auto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuto.s_LineageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuto_CacoNull() As Boolean
            Return Me.IsNull(Me.tableAuto.Auto_CacoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuto_CacoNull()
            Me(Me.tableAuto.Auto_CacoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuto_ContoNull() As Boolean
            Return Me.IsNull(Me.tableAuto.Auto_ContoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuto_ContoNull()
            Me(Me.tableAuto.Auto_ContoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuto_IvaNull() As Boolean
            Return Me.IsNull(Me.tableAuto.Auto_IvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuto_IvaNull()
            Me(Me.tableAuto.Auto_IvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuto_DANull() As Boolean
            Return Me.IsNull(Me.tableAuto.Auto_DAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuto_DANull()
            Me(Me.tableAuto.Auto_DAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_ColLineageNull() As Boolean
            Return Me.IsNull(Me.tableAuto.s_ColLineageColumn)
        End Function
        
    End Class
    
End Class
