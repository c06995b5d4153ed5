Option Strict Off
Option Explicit On

Namespace Dati_anelli1DataSetTableAdapters
    
    Partial Public Class FattureTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Fatt_Tipo As String, ByVal Fatt_nume As Global.System.Nullable(Of Integer), ByVal Fatt_data As Global.System.Nullable(Of Date), ByVal Fatt_codi_clie As Global.System.Nullable(Of Integer), ByVal Fatt_clie_ragi As String, ByVal Fatt_clie_indi As String, ByVal Fatt_clie_calo As String, ByVal Fatt_clie_nazi As String, ByVal Fatt_dest_ragi As String, ByVal Fatt_dest_indi As String, ByVal Fatt_dest_calo As String, ByVal Fatt_dest_nazi As String, ByVal Fatt_codi_valu As String, ByVal Fatt_desc_valu As String, ByVal Fatt_valu_valu As Global.System.Nullable(Of Single), ByVal Fatt_codi_paga As Global.System.Nullable(Of Integer), ByVal Fatt_desc_paga As String, ByVal Fatt_desc_vend As String, ByVal Fatt_tras As String, ByVal Fatt_codi_tras As Global.System.Nullable(Of Integer), ByVal Fatt_data_iniz As Global.System.Nullable(Of Date), ByVal Fatt_aspe As String, ByVal Fatt_codi_Fatt As Global.System.Nullable(Of Integer), ByVal Fatt_coll As Global.System.Nullable(Of Integer), ByVal Fatt_codi_iva As String, ByVal Fatt_caus_tras As String, ByVal Fatt_clie_fisc As String, ByVal Fatt_Generata As Global.System.Nullable(Of Byte), ByVal Fatt_Magazzino As Global.System.Nullable(Of Integer), ByVal Fatt_ddt As String, ByVal Fatt_ddt_data As Global.System.Nullable(Of Date), ByVal Fatt_cont_Mov As Global.System.Nullable(Of Integer), ByVal Fatt_Scocom As String, ByVal Fatt_perscocom As Global.System.Nullable(Of Single), ByVal Fatt_Targa As String, ByVal Fatt_Nomve1 As String, ByVal Fatt_Nomve2 As String, ByVal Fatt_Nomve3 As String, ByVal Fatt_Container As String, ByVal Fatt_Sigillo As String, ByVal Fatt_Ryan As String, ByVal Fatt_Partenza As String, ByVal Fatt_Arrivo As String, ByVal Fatt_Libero As String, ByVal Fatt_Implib As Global.System.Nullable(Of Single), ByVal Fatt_Liber1 As String, ByVal Fatt_Implib1 As Global.System.Nullable(Of Single), ByVal Fatt_Liber2 As String, ByVal Fatt_Implib2 As Global.System.Nullable(Of Single), ByVal Fatt_num_prof As Global.System.Nullable(Of Integer), ByVal Fatt_data_prof As Global.System.Nullable(Of Date), ByVal Fatt_codi_Banc As Global.System.Nullable(Of Integer), ByVal Fatt_consegna As String, ByVal Fatt_porto As String, ByVal Fatt_note As String, ByVal Fatt_peso As Global.System.Nullable(Of Single), ByVal Fatt_ora_iniz As String, ByVal Fatt_ped_dare As Global.System.Nullable(Of Integer)) As Integer
            If (Fatt_Tipo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Fatt_Tipo,String)
            End If
            If (Fatt_nume.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Fatt_nume.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Fatt_data.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Fatt_data.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Fatt_codi_clie.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Fatt_codi_clie.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Fatt_clie_ragi Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Fatt_clie_ragi,String)
            End If
            If (Fatt_clie_indi Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Fatt_clie_indi,String)
            End If
            If (Fatt_clie_calo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Fatt_clie_calo,String)
            End If
            If (Fatt_clie_nazi Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Fatt_clie_nazi,String)
            End If
            If (Fatt_dest_ragi Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Fatt_dest_ragi,String)
            End If
            If (Fatt_dest_indi Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Fatt_dest_indi,String)
            End If
            If (Fatt_dest_calo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Fatt_dest_calo,String)
            End If
            If (Fatt_dest_nazi Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Fatt_dest_nazi,String)
            End If
            If (Fatt_codi_valu Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Fatt_codi_valu,String)
            End If
            If (Fatt_desc_valu Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Fatt_desc_valu,String)
            End If
            If (Fatt_valu_valu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Fatt_valu_valu.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Fatt_codi_paga.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Fatt_codi_paga.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Fatt_desc_paga Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Fatt_desc_paga,String)
            End If
            If (Fatt_desc_vend Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Fatt_desc_vend,String)
            End If
            If (Fatt_tras Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Fatt_tras,String)
            End If
            If (Fatt_codi_tras.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Fatt_codi_tras.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Fatt_data_iniz.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Fatt_data_iniz.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Fatt_aspe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Fatt_aspe,String)
            End If
            If (Fatt_codi_Fatt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Fatt_codi_Fatt.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Fatt_coll.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Fatt_coll.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Fatt_codi_iva Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Fatt_codi_iva,String)
            End If
            If (Fatt_caus_tras Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Fatt_caus_tras,String)
            End If
            If (Fatt_clie_fisc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Fatt_clie_fisc,String)
            End If
            If (Fatt_Generata.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Fatt_Generata.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Fatt_Magazzino.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Fatt_Magazzino.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Fatt_ddt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Fatt_ddt,String)
            End If
            If (Fatt_ddt_data.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Fatt_ddt_data.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Fatt_cont_Mov.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Fatt_cont_Mov.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Fatt_Scocom Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Fatt_Scocom,String)
            End If
            If (Fatt_perscocom.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Fatt_perscocom.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Fatt_Targa Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Fatt_Targa,String)
            End If
            If (Fatt_Nomve1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Fatt_Nomve1,String)
            End If
            If (Fatt_Nomve2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Fatt_Nomve2,String)
            End If
            If (Fatt_Nomve3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Fatt_Nomve3,String)
            End If
            If (Fatt_Container Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Fatt_Container,String)
            End If
            If (Fatt_Sigillo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Fatt_Sigillo,String)
            End If
            If (Fatt_Ryan Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Fatt_Ryan,String)
            End If
            If (Fatt_Partenza Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Fatt_Partenza,String)
            End If
            If (Fatt_Arrivo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Fatt_Arrivo,String)
            End If
            If (Fatt_Libero Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Fatt_Libero,String)
            End If
            If (Fatt_Implib.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Fatt_Implib.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Fatt_Liber1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Fatt_Liber1,String)
            End If
            If (Fatt_Implib1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Fatt_Implib1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Fatt_Liber2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Fatt_Liber2,String)
            End If
            If (Fatt_Implib2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Fatt_Implib2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Fatt_num_prof.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Fatt_num_prof.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Fatt_data_prof.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Fatt_data_prof.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Fatt_codi_Banc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Fatt_codi_Banc.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Fatt_consegna Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Fatt_consegna,String)
            End If
            If (Fatt_porto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Fatt_porto,String)
            End If
            If (Fatt_note Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Fatt_note,String)
            End If
            If (Fatt_peso.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Fatt_peso.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Fatt_ora_iniz Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Fatt_ora_iniz,String)
            End If
            If (Fatt_ped_dare.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Fatt_ped_dare.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
