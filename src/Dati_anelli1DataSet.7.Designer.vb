Option Strict Off
Option Explicit On

Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ARTICOLI_ANELLI_MAESTRODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDESCRIZION As Global.System.Data.DataColumn
        
        Private columnPREZZOACQ As Global.System.Data.DataColumn
        
        Private columnIVA As Global.System.Data.DataColumn
        
        Private columnPREZZO1 As Global.System.Data.DataColumn
        
        Private columnCODICE As Global.System.Data.DataColumn
        
        Private columnFORNITORE As Global.System.Data.DataColumn
        
        Private columnCARICO As Global.System.Data.DataColumn
        
        Private columnSCORTA As Global.System.Data.DataColumn
        
        Private columnVALORE As Global.System.Data.DataColumn
        
        Private columnSCONTO As Global.System.Data.DataColumn
        
        Private columnPREZZO2 As Global.System.Data.DataColumn
        
        Private columnPREZZO3 As Global.System.Data.DataColumn
        
        Private columnCODEDUE As Global.System.Data.DataColumn
        
        Private columnBARCODE As Global.System.Data.DataColumn
        
        Private columnMISURA As Global.System.Data.DataColumn
        
        Private columnRICARICO As Global.System.Data.DataColumn
        
        Private columnPROVVIGION As Global.System.Data.DataColumn
        
        Private columnIMBALLO As Global.System.Data.DataColumn
        
        Private columnSCOMAX As Global.System.Data.DataColumn
        
        Private columnPESO As Global.System.Data.DataColumn
        
        Private columnINGROSSO As Global.System.Data.DataColumn
        
        Private columnCARICHI As Global.System.Data.DataColumn
        
        Private columnSCARICHI As Global.System.Data.DataColumn
        
        Private columnRICARING As Global.System.Data.DataColumn
        
        Private columnETICHETTE As Global.System.Data.DataColumn
        
        Private columnNUMFOR As Global.System.Data.DataColumn
        
        Private columnNUMREG As Global.System.Data.DataColumn
        
        Private columnUBICAZIONE As Global.System.Data.DataColumn
        
        Private columnPRZBASE1 As Global.System.Data.DataColumn
        
        Private columnPRZBASE2 As Global.System.Data.DataColumn
        
        Private columnCHECKIVA1 As Global.System.Data.DataColumn
        
        Private columnCHECKIVA2 As Global.System.Data.DataColumn
        
        Private columnNUMCAT As Global.System.Data.DataColumn
        
        Private columnCATEGORIA As Global.System.Data.DataColumn
        
        Private columnCONSUMO As Global.System.Data.DataColumn
        
        Private columns_ColLineage As Global.System.Data.DataColumn
        
        Private columns_Generation As Global.System.Data.DataColumn
        
        Private columns_GUID As Global.System.Data.DataColumn
        
        Private columns_Lineage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ARTICOLI ANELLI MAESTRO"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIZIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIZION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PREZZOACQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREZZOACQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PREZZO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREZZO1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FORNITOREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFORNITORE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CARICOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARICO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SCORTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCORTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VALOREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALORE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SCONTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCONTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PREZZO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREZZO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PREZZO3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREZZO3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODEDUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODEDUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BARCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBARCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MISURAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMISURA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RICARICOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRICARICO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROVVIGIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROVVIGION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMBALLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMBALLO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SCOMAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCOMAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGROSSOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGROSSO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CARICHIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARICHI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SCARICHIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCARICHI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RICARINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRICARING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ETICHETTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnETICHETTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUMFORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMFOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUMREGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMREG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UBICAZIONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUBICAZIONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRZBASE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRZBASE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRZBASE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRZBASE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CHECKIVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHECKIVA1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CHECKIVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHECKIVA2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUMCATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMCAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CATEGORIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCATEGORIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONSUMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONSUMO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property s_ColLineageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_ColLineage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property s_GenerationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_Generation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property s_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property s_LineageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_Lineage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ARTICOLI_ANELLI_MAESTRORow
            Get
                Return CType(Me.Rows(index),ARTICOLI_ANELLI_MAESTRORow)
            End Get
        End Property
        
        Public Event ARTICOLI_ANELLI_MAESTRORowChanging As ARTICOLI_ANELLI_MAESTRORowChangeEventHandler
        
        Public Event ARTICOLI_ANELLI_MAESTRORowChanged As ARTICOLI_ANELLI_MAESTRORowChangeEventHandler
        
        Public Event ARTICOLI_ANELLI_MAESTRORowDeleting As ARTICOLI_ANELLI_MAESTRORowChangeEventHandler
        
        Public Event ARTICOLI_ANELLI_MAESTRORowDeleted As ARTICOLI_ANELLI_MAESTRORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddARTICOLI_ANELLI_MAESTRORow(ByVal row As ARTICOLI_ANELLI_MAESTRORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddARTICOLI_ANELLI_MAESTRORow( _
                    ByVal DESCRIZION As String,  _
                    ByVal PREZZOACQ As Double,  _
                    ByVal IVA As Double,  _
                    ByVal PREZZO1 As Double,  _
                    ByVal CODICE As String,  _
                    ByVal FORNITORE As String,  _
                    ByVal CARICO As Double,  _
                    ByVal SCORTA As Double,  _
                    ByVal VALORE As Double,  _
                    ByVal SCONTO As Double,  _
                    ByVal PREZZO2 As Double,  _
                    ByVal PREZZO3 As Double,  _
                    ByVal CODEDUE As String,  _
                    ByVal BARCODE As String,  _
                    ByVal MISURA As String,  _
                    ByVal RICARICO As Double,  _
                    ByVal PROVVIGION As Double,  _
                    ByVal IMBALLO As Double,  _
                    ByVal SCOMAX As Double,  _
                    ByVal PESO As Double,  _
                    ByVal INGROSSO As Boolean,  _
                    ByVal CARICHI As Double,  _
                    ByVal SCARICHI As Double,  _
                    ByVal RICARING As Double,  _
                    ByVal ETICHETTE As Double,  _
                    ByVal NUMFOR As String,  _
                    ByVal NUMREG As Double,  _
                    ByVal UBICAZIONE As String,  _
                    ByVal PRZBASE1 As Double,  _
                    ByVal PRZBASE2 As Double,  _
                    ByVal CHECKIVA1 As Boolean,  _
                    ByVal CHECKIVA2 As Boolean,  _
                    ByVal NUMCAT As Double,  _
                    ByVal CATEGORIA As String,  _
                    ByVal CONSUMO As Boolean,  _
                    ByVal s_ColLineage() As Byte,  _
                    ByVal s_Generation As Integer,  _
                    ByVal s_GUID As Global.System.Guid,  _
                    ByVal s_Lineage() As Byte) As ARTICOLI_ANELLI_MAESTRORow
            Dim rowARTICOLI_ANELLI_MAESTRORow As ARTICOLI_ANELLI_MAESTRORow = CType(Me.NewRow,ARTICOLI_ANELLI_MAESTRORow)
            Dim columnValuesArray() As Object = New Object() {DESCRIZION, PREZZOACQ, IVA, PREZZO1, CODICE, FORNITORE, CARICO, SCORTA, VALORE, SCONTO, PREZZO2, PREZZO3, CODEDUE, BARCODE, MISURA, RICARICO, PROVVIGION, IMBALLO, SCOMAX, PESO, INGROSSO, CARICHI, SCARICHI, RICARING, ETICHETTE, NUMFOR, NUMREG, UBICAZIONE, PRZBASE1, PRZBASE2, CHECKIVA1, CHECKIVA2, NUMCAT, CATEGORIA, CONSUMO, s_ColLineage, s_Generation, s_GUID, s_Lineage}
            rowARTICOLI_ANELLI_MAESTRORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowARTICOLI_ANELLI_MAESTRORow)
            Return rowARTICOLI_ANELLI_MAESTRORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ARTICOLI_ANELLI_MAESTRODataTable = CType(MyBase.Clone,ARTICOLI_ANELLI_MAESTRODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ARTICOLI_ANELLI_MAESTRODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDESCRIZION = MyBase.Columns("DESCRIZION")
            Me.columnPREZZOACQ = MyBase.Columns("PREZZOACQ")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnPREZZO1 = MyBase.Columns("PREZZO1")
            Me.columnCODICE = MyBase.Columns("CODICE")
            Me.columnFORNITORE = MyBase.Columns("FORNITORE")
            Me.columnCARICO = MyBase.Columns("CARICO")
            Me.columnSCORTA = MyBase.Columns("SCORTA")
            Me.columnVALORE = MyBase.Columns("VALORE")
            Me.columnSCONTO = MyBase.Columns("SCONTO")
            Me.columnPREZZO2 = MyBase.Columns("PREZZO2")
            Me.columnPREZZO3 = MyBase.Columns("PREZZO3")
            Me.columnCODEDUE = MyBase.Columns("CODEDUE")
            Me.columnBARCODE = MyBase.Columns("BARCODE")
            Me.columnMISURA = MyBase.Columns("MISURA")
            Me.columnRICARICO = MyBase.Columns("RICARICO")
            Me.columnPROVVIGION = MyBase.Columns("PROVVIGION")
            Me.columnIMBALLO = MyBase.Columns("IMBALLO")
            Me.columnSCOMAX = MyBase.Columns("SCOMAX")
            Me.columnPESO = MyBase.Columns("PESO")
            Me.columnINGROSSO = MyBase.Columns("INGROSSO")
            Me.columnCARICHI = MyBase.Columns("CARICHI")
            Me.columnSCARICHI = MyBase.Columns("SCARICHI")
            Me.columnRICARING = MyBase.Columns("RICARING")
            Me.columnETICHETTE = MyBase.Columns("ETICHETTE")
            Me.columnNUMFOR = MyBase.Columns("NUMFOR")
            Me.columnNUMREG = MyBase.Columns("NUMREG")
            Me.columnUBICAZIONE = MyBase.Columns("UBICAZIONE")
            Me.columnPRZBASE1 = MyBase.Columns("PRZBASE1")
            Me.columnPRZBASE2 = MyBase.Columns("PRZBASE2")
            Me.columnCHECKIVA1 = MyBase.Columns("CHECKIVA1")
            Me.columnCHECKIVA2 = MyBase.Columns("CHECKIVA2")
            Me.columnNUMCAT = MyBase.Columns("NUMCAT")
            Me.columnCATEGORIA = MyBase.Columns("CATEGORIA")
            Me.columnCONSUMO = MyBase.Columns("CONSUMO")
            Me.columns_ColLineage = MyBase.Columns("s_ColLineage")
            Me.columns_Generation = MyBase.Columns("s_Generation")
            Me.columns_GUID = MyBase.Columns("s_GUID")
            Me.columns_Lineage = MyBase.Columns("s_Lineage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDESCRIZION = New Global.System.Data.DataColumn("DESCRIZION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIZION)
            Me.columnPREZZOACQ = New Global.System.Data.DataColumn("PREZZOACQ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREZZOACQ)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnPREZZO1 = New Global.System.Data.DataColumn("PREZZO1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREZZO1)
            Me.columnCODICE = New Global.System.Data.DataColumn("CODICE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODICE)
            Me.columnFORNITORE = New Global.System.Data.DataColumn("FORNITORE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORNITORE)
            Me.columnCARICO = New Global.System.Data.DataColumn("CARICO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARICO)
            Me.columnSCORTA = New Global.System.Data.DataColumn("SCORTA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCORTA)
            Me.columnVALORE = New Global.System.Data.DataColumn("VALORE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALORE)
            Me.columnSCONTO = New Global.System.Data.DataColumn("SCONTO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCONTO)
            Me.columnPREZZO2 = New Global.System.Data.DataColumn("PREZZO2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREZZO2)
            Me.columnPREZZO3 = New Global.System.Data.DataColumn("PREZZO3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREZZO3)
            Me.columnCODEDUE = New Global.System.Data.DataColumn("CODEDUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODEDUE)
            Me.columnBARCODE = New Global.System.Data.DataColumn("BARCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBARCODE)
            Me.columnMISURA = New Global.System.Data.DataColumn("MISURA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMISURA)
            Me.columnRICARICO = New Global.System.Data.DataColumn("RICARICO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRICARICO)
            Me.columnPROVVIGION = New Global.System.Data.DataColumn("PROVVIGION", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROVVIGION)
            Me.columnIMBALLO = New Global.System.Data.DataColumn("IMBALLO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMBALLO)
            Me.columnSCOMAX = New Global.System.Data.DataColumn("SCOMAX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCOMAX)
            Me.columnPESO = New Global.System.Data.DataColumn("PESO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPESO)
            Me.columnINGROSSO = New Global.System.Data.DataColumn("INGROSSO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGROSSO)
            Me.columnCARICHI = New Global.System.Data.DataColumn("CARICHI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARICHI)
            Me.columnSCARICHI = New Global.System.Data.DataColumn("SCARICHI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCARICHI)
            Me.columnRICARING = New Global.System.Data.DataColumn("RICARING", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRICARING)
            Me.columnETICHETTE = New Global.System.Data.DataColumn("ETICHETTE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETICHETTE)
            Me.columnNUMFOR = New Global.System.Data.DataColumn("NUMFOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMFOR)
            Me.columnNUMREG = New Global.System.Data.DataColumn("NUMREG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMREG)
            Me.columnUBICAZIONE = New Global.System.Data.DataColumn("UBICAZIONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUBICAZIONE)
            Me.columnPRZBASE1 = New Global.System.Data.DataColumn("PRZBASE1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRZBASE1)
            Me.columnPRZBASE2 = New Global.System.Data.DataColumn("PRZBASE2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRZBASE2)
            Me.columnCHECKIVA1 = New Global.System.Data.DataColumn("CHECKIVA1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHECKIVA1)
            Me.columnCHECKIVA2 = New Global.System.Data.DataColumn("CHECKIVA2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHECKIVA2)
            Me.columnNUMCAT = New Global.System.Data.DataColumn("NUMCAT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMCAT)
            Me.columnCATEGORIA = New Global.System.Data.DataColumn("CATEGORIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCATEGORIA)
            Me.columnCONSUMO = New Global.System.Data.DataColumn("CONSUMO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONSUMO)
            Me.columns_ColLineage = New Global.System.Data.DataColumn("s_ColLineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_ColLineage)
            Me.columns_Generation = New Global.System.Data.DataColumn("s_Generation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Generation)
            Me.columns_GUID = New Global.System.Data.DataColumn("s_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_GUID)
            Me.columns_Lineage = New Global.System.Data.DataColumn("s_Lineage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_Lineage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columns_GUID}, false))
            Me.columnDESCRIZION.MaxLength = 100
            Me.columnCODICE.MaxLength = 6
            Me.columnFORNITORE.MaxLength = 40
            Me.columnCODEDUE.MaxLength = 15
            Me.columnBARCODE.MaxLength = 20
            Me.columnMISURA.MaxLength = 5
            Me.columnNUMFOR.MaxLength = 10
            Me.columnUBICAZIONE.MaxLength = 20
            Me.columnCATEGORIA.MaxLength = 30
            Me.columns_GUID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewARTICOLI_ANELLI_MAESTRORow() As ARTICOLI_ANELLI_MAESTRORow
            Return CType(Me.NewRow,ARTICOLI_ANELLI_MAESTRORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ARTICOLI_ANELLI_MAESTRORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ARTICOLI_ANELLI_MAESTRORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ARTICOLI_ANELLI_MAESTRORowChanged(Me, New ARTICOLI_ANELLI_MAESTRORowChangeEvent(CType(e.Row,ARTICOLI_ANELLI_MAESTRORow), e.Action))
        End Sub
        
    End Class
    
End Class
