Option Strict Off
Option Explicit On

Namespace Dati_anelli1DataSetTableAdapters
    
    Partial Public Class FattureTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.anelliConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Fatt_codi, Fatt_Tipo, Fatt_nume, Fatt_data, Fatt_codi_clie, Fatt_clie_ragi" & _ 
                ", Fatt_clie_indi, Fatt_clie_calo, Fatt_clie_nazi, Fatt_dest_ragi, Fatt_dest_ind" & _ 
                "i, Fatt_dest_calo, Fatt_dest_nazi, Fatt_codi_valu, Fatt_desc_valu, Fatt_valu_va" & _ 
                "lu, Fatt_codi_paga, Fatt_desc_paga, Fatt_desc_vend, Fatt_tras, Fatt_codi_tras, " & _ 
                "Fatt_data_iniz, Fatt_aspe, Fatt_codi_Fatt, Fatt_coll, Fatt_codi_iva, Fatt_caus_" & _ 
                "tras, Fatt_clie_fisc, Fatt_Generata, Fatt_Magazzino, Fatt_ddt, Fatt_ddt_data, F" & _ 
                "att_cont_Mov, Fatt_Scocom, Fatt_perscocom, Fatt_Targa, Fatt_Nomve1, Fatt_Nomve2" & _ 
                ", Fatt_Nomve3, Fatt_Container, Fatt_Sigillo, Fatt_Ryan, Fatt_Partenza, Fatt_Arr" & _ 
                "ivo, Fatt_Libero, Fatt_Implib, Fatt_Liber1, Fatt_Implib1, Fatt_Liber2, Fatt_Imp" & _ 
                "lib2, Fatt_num_prof, Fatt_data_prof, Fatt_codi_Banc, Fatt_consegna, Fatt_porto," & _ 
                " Fatt_note, Fatt_peso, Fatt_ora_iniz, Fatt_ped_dare FR" & _ 
                "OM Fatture"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As Dati_anelli1DataSet.FattureDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetData() As Dati_anelli1DataSet.FattureDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As Dati_anelli1DataSet.FattureDataTable = New Dati_anelli1DataSet.FattureDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As Dati_anelli1DataSet.FattureDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As Dati_anelli1DataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Fatture")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
