Partial Public Class Dati_anelli1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FattureDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFattureRow( _
                    ByVal Fatt_Tipo As String,  _
                    ByVal Fatt_nume As Integer,  _
                    ByVal Fatt_data As Date,  _
                    ByVal Fatt_codi_clie As Integer,  _
                    ByVal Fatt_clie_ragi As String,  _
                    ByVal Fatt_clie_indi As String,  _
                    ByVal Fatt_clie_calo As String,  _
                    ByVal Fatt_clie_nazi As String,  _
                    ByVal Fatt_dest_ragi As String,  _
                    ByVal Fatt_dest_indi As String,  _
                    ByVal Fatt_dest_calo As String,  _
                    ByVal Fatt_dest_nazi As String,  _
                    ByVal Fatt_codi_valu As String,  _
                    ByVal Fatt_desc_valu As String,  _
                    ByVal Fatt_valu_valu As Single,  _
                    ByVal Fatt_codi_paga As Integer,  _
                    ByVal Fatt_desc_paga As String,  _
                    ByVal Fatt_desc_vend As String,  _
                    ByVal Fatt_tras As String,  _
                    ByVal Fatt_codi_tras As Integer,  _
                    ByVal Fatt_data_iniz As Date,  _
                    ByVal Fatt_aspe As String,  _
                    ByVal Fatt_codi_Fatt As Integer,  _
                    ByVal Fatt_coll As Integer,  _
                    ByVal Fatt_codi_iva As String,  _
                    ByVal Fatt_caus_tras As String,  _
                    ByVal Fatt_clie_fisc As String,  _
                    ByVal Fatt_Generata As Byte,  _
                    ByVal Fatt_Magazzino As Integer,  _
                    ByVal Fatt_ddt As String,  _
                    ByVal Fatt_ddt_data As Date,  _
                    ByVal Fatt_cont_Mov As Integer,  _
                    ByVal Fatt_Scocom As String,  _
                    ByVal Fatt_perscocom As Single,  _
                    ByVal Fatt_Targa As String,  _
                    ByVal Fatt_Nomve1 As String,  _
                    ByVal Fatt_Nomve2 As String,  _
                    ByVal Fatt_Nomve3 As String,  _
                    ByVal Fatt_Container As String,  _
                    ByVal Fatt_Sigillo As String,  _
                    ByVal Fatt_Ryan As String,  _
                    ByVal Fatt_Partenza As String,  _
                    ByVal Fatt_Arrivo As String,  _
                    ByVal Fatt_Libero As String,  _
                    ByVal Fatt_Implib As Single,  _
                    ByVal Fatt_Liber1 As String,  _
                    ByVal Fatt_Implib1 As Single,  _
                    ByVal Fatt_Liber2 As String,  _
                    ByVal Fatt_Implib2 As Single,  _
                    ByVal Fatt_num_prof As Integer,  _
                    ByVal Fatt_data_prof As Date,  _
                    ByVal Fatt_codi_Banc As Integer,  _
                    ByVal Fatt_consegna As String,  _
                    ByVal Fatt_porto As String,  _
                    ByVal Fatt_note As String,  _
                    ByVal Fatt_peso As Single,  _
                    ByVal Fatt_ora_iniz As String,  _
                    ByVal Fatt_ped_dare As Integer) As FattureRow
            Dim rowFattureRow As FattureRow = CType(Me.NewRow,FattureRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Fatt_Tipo, Fatt_nume, Fatt_data, Fatt_codi_clie, Fatt_clie_ragi, Fatt_clie_indi, Fatt_clie_calo, Fatt_clie_nazi, Fatt_dest_ragi, Fatt_dest_indi, Fatt_dest_calo, Fatt_dest_nazi, Fatt_codi_valu, Fatt_desc_valu, Fatt_valu_valu, Fatt_codi_paga, Fatt_desc_paga, Fatt_desc_vend, Fatt_tras, Fatt_codi_tras, Fatt_data_iniz, Fatt_aspe, Fatt_codi_Fatt, Fatt_coll, Fatt_codi_iva, Fatt_caus_tras, Fatt_clie_fisc, Fatt_Generata, Fatt_Magazzino, Fatt_ddt, Fatt_ddt_data, Fatt_cont_Mov, Fatt_Scocom, Fatt_perscocom, Fatt_Targa, Fatt_Nomve1, Fatt_Nomve2, Fatt_Nomve3, Fatt_Container, Fatt_Sigillo, Fatt_Ryan, Fatt_Partenza, Fatt_Arrivo, Fatt_Libero, Fatt_Implib, Fatt_Liber1, Fatt_Implib1, Fatt_Liber2, Fatt_Implib2, Fatt_num_prof, Fatt_data_prof, Fatt_codi_Banc, Fatt_consegna, Fatt_porto, Fatt_note, Fatt_peso, Fatt_ora_iniz, Fatt_ped_dare}
            rowFattureRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFattureRow)
            Return rowFattureRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByFatt_codi(ByVal Fatt_codi As Integer) As FattureRow
            Return CType(Me.Rows.Find(New Object() {Fatt_codi}),FattureRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FattureDataTable = CType(MyBase.Clone,FattureDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FattureDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFatt_codi = MyBase.Columns("Fatt_codi")
            Me.columnFatt_Tipo = MyBase.Columns("Fatt_Tipo")
            Me.columnFatt_nume = MyBase.Columns("Fatt_nume")
            Me.columnFatt_data = MyBase.Columns("Fatt_data")
            Me.columnFatt_codi_clie = MyBase.Columns("Fatt_codi_clie")
            Me.columnFatt_clie_ragi = MyBase.Columns("Fatt_clie_ragi")
            Me.columnFatt_clie_indi = MyBase.Columns("Fatt_clie_indi")
            Me.columnFatt_clie_calo = MyBase.Columns("Fatt_clie_calo")
            Me.columnFatt_clie_nazi = MyBase.Columns("Fatt_clie_nazi")
            Me.columnFatt_dest_ragi = MyBase.Columns("Fatt_dest_ragi")
            Me.columnFatt_dest_indi = MyBase.Columns("Fatt_dest_indi")
            Me.columnFatt_dest_calo = MyBase.Columns("Fatt_dest_calo")
            Me.columnFatt_dest_nazi = MyBase.Columns("Fatt_dest_nazi")
            Me.columnFatt_codi_valu = MyBase.Columns("Fatt_codi_valu")
            Me.columnFatt_desc_valu = MyBase.Columns("Fatt_desc_valu")
            Me.columnFatt_valu_valu = MyBase.Columns("Fatt_valu_valu")
            Me.columnFatt_codi_paga = MyBase.Columns("Fatt_codi_paga")
            Me.columnFatt_desc_paga = MyBase.Columns("Fatt_desc_paga")
            Me.columnFatt_desc_vend = MyBase.Columns("Fatt_desc_vend")
            Me.columnFatt_tras = MyBase.Columns("Fatt_tras")
            Me.columnFatt_codi_tras = MyBase.Columns("Fatt_codi_tras")
            Me.columnFatt_data_iniz = MyBase.Columns("Fatt_data_iniz")
            Me.columnFatt_aspe = MyBase.Columns("Fatt_aspe")
            Me.columnFatt_codi_Fatt = MyBase.Columns("Fatt_codi_Fatt")
            Me.columnFatt_coll = MyBase.Columns("Fatt_coll")
            Me.columnFatt_codi_iva = MyBase.Columns("Fatt_codi_iva")
            Me.columnFatt_caus_tras = MyBase.Columns("Fatt_caus_tras")
            Me.columnFatt_clie_fisc = MyBase.Columns("Fatt_clie_fisc")
            Me.columnFatt_Generata = MyBase.Columns("Fatt_Generata")
            Me.columnFatt_Magazzino = MyBase.Columns("Fatt_Magazzino")
            Me.columnFatt_ddt = MyBase.Columns("Fatt_ddt")
            Me.columnFatt_ddt_data = MyBase.Columns("Fatt_ddt_data")
            Me.columnFatt_cont_Mov = MyBase.Columns("Fatt_cont_Mov")
            Me.columnFatt_Scocom = MyBase.Columns("Fatt_Scocom")
            Me.columnFatt_perscocom = MyBase.Columns("Fatt_perscocom")
            Me.columnFatt_Targa = MyBase.Columns("Fatt_Targa")
            Me.columnFatt_Nomve1 = MyBase.Columns("Fatt_Nomve1")
            Me.columnFatt_Nomve2 = MyBase.Columns("Fatt_Nomve2")
            Me.columnFatt_Nomve3 = MyBase.Columns("Fatt_Nomve3")
            Me.columnFatt_Container = MyBase.Columns("Fatt_Container")
            Me.columnFatt_Sigillo = MyBase.Columns("Fatt_Sigillo")
            Me.columnFatt_Ryan = MyBase.Columns("Fatt_Ryan")
            Me.columnFatt_Partenza = MyBase.Columns("Fatt_Partenza")
            Me.columnFatt_Arrivo = MyBase.Columns("Fatt_Arrivo")
            Me.columnFatt_Libero = MyBase.Columns("Fatt_Libero")
            Me.columnFatt_Implib = MyBase.Columns("Fatt_Implib")
            Me.columnFatt_Liber1 = MyBase.Columns("Fatt_Liber1")
            Me.columnFatt_Implib1 = MyBase.Columns("Fatt_Implib1")
            Me.columnFatt_Liber2 = MyBase.Columns("Fatt_Liber2")
            Me.columnFatt_Implib2 = MyBase.Columns("Fatt_Implib2")
            Me.columnFatt_num_prof = MyBase.Columns("Fatt_num_prof")
            Me.columnFatt_data_prof = MyBase.Columns("Fatt_data_prof")
            Me.columnFatt_codi_Banc = MyBase.Columns("Fatt_codi_Banc")
            Me.columnFatt_consegna = MyBase.Columns("Fatt_consegna")
            Me.columnFatt_porto = MyBase.Columns("Fatt_porto")
            Me.columnFatt_note = MyBase.Columns("Fatt_note")
            Me.columnFatt_peso = MyBase.Columns("Fatt_peso")
            Me.columnFatt_ora_iniz = MyBase.Columns("Fatt_ora_iniz")
            Me.columnFatt_ped_dare = MyBase.Columns("Fatt_ped_dare")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFatt_codi = New Global.System.Data.DataColumn("Fatt_codi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_codi)
            Me.columnFatt_Tipo = New Global.System.Data.DataColumn("Fatt_Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_Tipo)
            Me.columnFatt_nume = New Global.System.Data.DataColumn("Fatt_nume", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_nume)
            Me.columnFatt_data = New Global.System.Data.DataColumn("Fatt_data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_data)
            Me.columnFatt_codi_clie = New Global.System.Data.DataColumn("Fatt_codi_clie", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_codi_clie)
            Me.columnFatt_clie_ragi = New Global.System.Data.DataColumn("Fatt_clie_ragi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_clie_ragi)
            Me.columnFatt_clie_indi = New Global.System.Data.DataColumn("Fatt_clie_indi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_clie_indi)
            Me.columnFatt_clie_calo = New Global.System.Data.DataColumn("Fatt_clie_calo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_clie_calo)
            Me.columnFatt_clie_nazi = New Global.System.Data.DataColumn("Fatt_clie_nazi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_clie_nazi)
            Me.columnFatt_dest_ragi = New Global.System.Data.DataColumn("Fatt_dest_ragi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_dest_ragi)
            Me.columnFatt_dest_indi = New Global.System.Data.DataColumn("Fatt_dest_indi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_dest_indi)
            Me.columnFatt_dest_calo = New Global.System.Data.DataColumn("Fatt_dest_calo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_dest_calo)
            Me.columnFatt_dest_nazi = New Global.System.Data.DataColumn("Fatt_dest_nazi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_dest_nazi)
            Me.columnFatt_codi_valu = New Global.System.Data.DataColumn("Fatt_codi_valu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_codi_valu)
            Me.columnFatt_desc_valu = New Global.System.Data.DataColumn("Fatt_desc_valu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_desc_valu)
            Me.columnFatt_valu_valu = New Global.System.Data.DataColumn("Fatt_valu_valu", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_valu_valu)
            Me.columnFatt_codi_paga = New Global.System.Data.DataColumn("Fatt_codi_paga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_codi_paga)
            Me.columnFatt_desc_paga = New Global.System.Data.DataColumn("Fatt_desc_paga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_desc_paga)
            Me.columnFatt_desc_vend = New Global.System.Data.DataColumn("Fatt_desc_vend", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_desc_vend)
            Me.columnFatt_tras = New Global.System.Data.DataColumn("Fatt_tras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_tras)
            Me.columnFatt_codi_tras = New Global.System.Data.DataColumn("Fatt_codi_tras", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_codi_tras)
            Me.columnFatt_data_iniz = New Global.System.Data.DataColumn("Fatt_data_iniz", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_data_iniz)
            Me.columnFatt_aspe = New Global.System.Data.DataColumn("Fatt_aspe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_aspe)
            Me.columnFatt_codi_Fatt = New Global.System.Data.DataColumn("Fatt_codi_Fatt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_codi_Fatt)
            Me.columnFatt_coll = New Global.System.Data.DataColumn("Fatt_coll", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_coll)
            Me.columnFatt_codi_iva = New Global.System.Data.DataColumn("Fatt_codi_iva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_codi_iva)
            Me.columnFatt_caus_tras = New Global.System.Data.DataColumn("Fatt_caus_tras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_caus_tras)
            Me.columnFatt_clie_fisc = New Global.System.Data.DataColumn("Fatt_clie_fisc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_clie_fisc)
            Me.columnFatt_Generata = New Global.System.Data.DataColumn("Fatt_Generata", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_Generata)
            Me.columnFatt_Magazzino = New Global.System.Data.DataColumn("Fatt_Magazzino", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_Magazzino)
            Me.columnFatt_ddt = New Global.System.Data.DataColumn("Fatt_ddt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_ddt)
            Me.columnFatt_ddt_data = New Global.System.Data.DataColumn("Fatt_ddt_data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_ddt_data)
            Me.columnFatt_cont_Mov = New Global.System.Data.DataColumn("Fatt_cont_Mov", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_cont_Mov)
            Me.columnFatt_Scocom = New Global.System.Data.DataColumn("Fatt_Scocom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_Scocom)
            Me.columnFatt_perscocom = New Global.System.Data.DataColumn("Fatt_perscocom", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_perscocom)
            Me.columnFatt_Targa = New Global.System.Data.DataColumn("Fatt_Targa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_Targa)
            Me.columnFatt_Nomve1 = New Global.System.Data.DataColumn("Fatt_Nomve1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_Nomve1)
            Me.columnFatt_Nomve2 = New Global.System.Data.DataColumn("Fatt_Nomve2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_Nomve2)
            Me.columnFatt_Nomve3 = New Global.System.Data.DataColumn("Fatt_Nomve3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_Nomve3)
            Me.columnFatt_Container = New Global.System.Data.DataColumn("Fatt_Container", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_Container)
            Me.columnFatt_Sigillo = New Global.System.Data.DataColumn("Fatt_Sigillo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_Sigillo)
            Me.columnFatt_Ryan = New Global.System.Data.DataColumn("Fatt_Ryan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_Ryan)
            Me.columnFatt_Partenza = New Global.System.Data.DataColumn("Fatt_Partenza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_Partenza)
            Me.columnFatt_Arrivo = New Global.System.Data.DataColumn("Fatt_Arrivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_Arrivo)
            Me.columnFatt_Libero = New Global.System.Data.DataColumn("Fatt_Libero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_Libero)
            Me.columnFatt_Implib = New Global.System.Data.DataColumn("Fatt_Implib", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_Implib)
            Me.columnFatt_Liber1 = New Global.System.Data.DataColumn("Fatt_Liber1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_Liber1)
            Me.columnFatt_Implib1 = New Global.System.Data.DataColumn("Fatt_Implib1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_Implib1)
            Me.columnFatt_Liber2 = New Global.System.Data.DataColumn("Fatt_Liber2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_Liber2)
            Me.columnFatt_Implib2 = New Global.System.Data.DataColumn("Fatt_Implib2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_Implib2)
            Me.columnFatt_num_prof = New Global.System.Data.DataColumn("Fatt_num_prof", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_num_prof)
            Me.columnFatt_data_prof = New Global.System.Data.DataColumn("Fatt_data_prof", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_data_prof)
            Me.columnFatt_codi_Banc = New Global.System.Data.DataColumn("Fatt_codi_Banc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_codi_Banc)
            Me.columnFatt_consegna = New Global.System.Data.DataColumn("Fatt_consegna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_consegna)
            Me.columnFatt_porto = New Global.System.Data.DataColumn("Fatt_porto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_porto)
            Me.columnFatt_note = New Global.System.Data.DataColumn("Fatt_note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_note)
            Me.columnFatt_peso = New Global.System.Data.DataColumn("Fatt_peso", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_peso)
            Me.columnFatt_ora_iniz = New Global.System.Data.DataColumn("Fatt_ora_iniz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_ora_iniz)
            Me.columnFatt_ped_dare = New Global.System.Data.DataColumn("Fatt_ped_dare", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_ped_dare)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFatt_codi}, true))
            Me.columnFatt_codi.AutoIncrement = true
            Me.columnFatt_codi.AllowDBNull = false
            Me.columnFatt_codi.Unique = true
            Me.columnFatt_Tipo.MaxLength = 5
            Me.columnFatt_clie_ragi.MaxLength = 100
            Me.columnFatt_clie_indi.MaxLength = 100
            Me.columnFatt_clie_calo.MaxLength = 115
            Me.columnFatt_clie_nazi.MaxLength = 50
            Me.columnFatt_dest_ragi.MaxLength = 50
            Me.columnFatt_dest_indi.MaxLength = 100
            Me.columnFatt_dest_calo.MaxLength = 115
            Me.columnFatt_dest_nazi.MaxLength = 50
            Me.columnFatt_codi_valu.MaxLength = 5
            Me.columnFatt_desc_valu.MaxLength = 50
            Me.columnFatt_desc_paga.MaxLength = 50
            Me.columnFatt_desc_vend.MaxLength = 50
            Me.columnFatt_tras.MaxLength = 2
            Me.columnFatt_aspe.MaxLength = 50
            Me.columnFatt_codi_iva.MaxLength = 5
            Me.columnFatt_caus_tras.MaxLength = 50
            Me.columnFatt_clie_fisc.MaxLength = 50
            Me.columnFatt_ddt.MaxLength = 20
            Me.columnFatt_Scocom.MaxLength = 1
            Me.columnFatt_Targa.MaxLength = 20
            Me.columnFatt_Nomve1.MaxLength = 50
            Me.columnFatt_Nomve2.MaxLength = 50
            Me.columnFatt_Nomve3.MaxLength = 50
            Me.columnFatt_Container.MaxLength = 20
            Me.columnFatt_Sigillo.MaxLength = 20
            Me.columnFatt_Ryan.MaxLength = 20
            Me.columnFatt_Partenza.MaxLength = 50
            Me.columnFatt_Arrivo.MaxLength = 50
            Me.columnFatt_Libero.MaxLength = 50
            Me.columnFatt_Liber1.MaxLength = 50
            Me.columnFatt_Liber2.MaxLength = 50
            Me.columnFatt_consegna.MaxLength = 50
            Me.columnFatt_porto.MaxLength = 50
            Me.columnFatt_note.MaxLength = 536870910
            Me.columnFatt_ora_iniz.MaxLength = 8
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFattureRow() As FattureRow
            Return CType(Me.NewRow,FattureRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FattureRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FattureRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FattureRowChangedEvent) Is Nothing) Then
                RaiseEvent FattureRowChanged(Me, New FattureRowChangeEvent(CType(e.Row,FattureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FattureRowChangingEvent) Is Nothing) Then
                RaiseEvent FattureRowChanging(Me, New FattureRowChangeEvent(CType(e.Row,FattureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FattureRowDeletedEvent) Is Nothing) Then
                RaiseEvent FattureRowDeleted(Me, New FattureRowChangeEvent(CType(e.Row,FattureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FattureRowDeletingEvent) Is Nothing) Then
                RaiseEvent FattureRowDeleting(Me, New FattureRowChangeEvent(CType(e.Row,FattureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFattureRow(ByVal row As FattureRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Dati_anelli1DataSet = New Dati_anelli1DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FattureDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
