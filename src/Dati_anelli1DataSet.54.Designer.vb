Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArticoliRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_LineageNull() As Boolean
            Return Me.IsNull(Me.tableArticoli.s_LineageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_LineageNull()
            Me(Me.tableArticoli.s_LineageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ARTICOLI_ANELLI_MAESTRORow
        Inherits Global.System.Data.DataRow
        
        Private tableARTICOLI_ANELLI_MAESTRO As ARTICOLI_ANELLI_MAESTRODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableARTICOLI_ANELLI_MAESTRO = CType(Me.Table,ARTICOLI_ANELLI_MAESTRODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIZION() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.DESCRIZIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DESCRIZION' nella tabella 'ARTICOLI ANELLI MAESTRO'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.DESCRIZIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PREZZOACQ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.PREZZOACQColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PREZZOACQ' nella tabella 'ARTICOLI ANELLI MAESTRO' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.PREZZOACQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.IVAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IVA' nella tabella 'ARTICOLI ANELLI MAESTRO' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.IVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PREZZO1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.PREZZO1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PREZZO1' nella tabella 'ARTICOLI ANELLI MAESTRO' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.PREZZO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODICE() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.CODICEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CODICE' nella tabella 'ARTICOLI ANELLI MAESTRO' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.CODICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORNITORE() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.FORNITOREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FORNITORE' nella tabella 'ARTICOLI ANELLI MAESTRO' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.FORNITOREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CARICO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.CARICOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CARICO' nella tabella 'ARTICOLI ANELLI MAESTRO' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.CARICOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SCORTA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.SCORTAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SCORTA' nella tabella 'ARTICOLI ANELLI MAESTRO' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.SCORTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VALORE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.VALOREColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'VALORE' nella tabella 'ARTICOLI ANELLI MAESTRO' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.VALOREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SCONTO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.SCONTOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SCONTO' nella tabella 'ARTICOLI ANELLI MAESTRO' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.SCONTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PREZZO2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.PREZZO2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PREZZO2' nella tabella 'ARTICOLI ANELLI MAESTRO' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.PREZZO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PREZZO3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.PREZZO3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PREZZO3' nella tabella 'ARTICOLI ANELLI MAESTRO' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.PREZZO3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODEDUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.CODEDUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CODEDUE' nella tabella 'ARTICOLI ANELLI MAESTRO' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.CODEDUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BARCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.BARCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BARCODE' nella tabella 'ARTICOLI ANELLI MAESTRO' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.BARCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MISURA() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.MISURAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MISURA' nella tabella 'ARTICOLI ANELLI MAESTRO' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.MISURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RICARICO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.RICARICOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RICARICO' nella tabella 'ARTICOLI ANELLI MAESTRO' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.RICARICOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROVVIGION() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.PROVVIGIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PROVVIGION' nella tabella 'ARTICOLI ANELLI MAESTRO' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.PROVVIGIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMBALLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.IMBALLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IMBALLO' nella tabella 'ARTICOLI ANELLI MAESTRO' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.IMBALLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SCOMAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.SCOMAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SCOMAX' nella tabella 'ARTICOLI ANELLI MAESTRO' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.SCOMAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PESO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.PESOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PESO' nella tabella 'ARTICOLI ANELLI MAESTRO' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.PESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGROSSO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.INGROSSOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'INGROSSO' nella tabella 'ARTICOLI ANELLI MAESTRO' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.INGROSSOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CARICHI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.CARICHIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CARICHI' nella tabella 'ARTICOLI ANELLI MAESTRO' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.CARICHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SCARICHI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.SCARICHIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SCARICHI' nella tabella 'ARTICOLI ANELLI MAESTRO' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.SCARICHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RICARING() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.RICARINGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RICARING' nella tabella 'ARTICOLI ANELLI MAESTRO' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.RICARINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ETICHETTE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.ETICHETTEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ETICHETTE' nella tabella 'ARTICOLI ANELLI MAESTRO' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.ETICHETTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMFOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.NUMFORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NUMFOR' nella tabella 'ARTICOLI ANELLI MAESTRO' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.NUMFORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMREG() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.NUMREGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NUMREG' nella tabella 'ARTICOLI ANELLI MAESTRO' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.NUMREGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UBICAZIONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.UBICAZIONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UBICAZIONE' nella tabella 'ARTICOLI ANELLI MAESTRO' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.UBICAZIONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRZBASE1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.PRZBASE1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRZBASE1' nella tabella 'ARTICOLI ANELLI MAESTRO' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.PRZBASE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRZBASE2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.PRZBASE2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRZBASE2' nella tabella 'ARTICOLI ANELLI MAESTRO' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.PRZBASE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHECKIVA1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.CHECKIVA1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CHECKIVA1' nella tabella 'ARTICOLI ANELLI MAESTRO' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.CHECKIVA1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHECKIVA2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.CHECKIVA2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CHECKIVA2' nella tabella 'ARTICOLI ANELLI MAESTRO' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.CHECKIVA2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMCAT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.NUMCATColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NUMCAT' nella tabella 'ARTICOLI ANELLI MAESTRO' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.NUMCATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CATEGORIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.CATEGORIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CATEGORIA' nella tabella 'ARTICOLI ANELLI MAESTRO' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.CATEGORIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONSUMO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.CONSUMOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CONSUMO' nella tabella 'ARTICOLI ANELLI MAESTRO' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.CONSUMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_ColLineage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableARTICOLI_ANELLI_MAESTRO.s_ColLineageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 's_ColLineage' nella tabella 'ARTICOLI ANELLI MAESTRO"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTICOLI_ANELLI_MAESTRO.s_ColLineageColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
