Option Strict Off
Option Explicit On

Namespace Dati_anelli1DataSetTableAdapters
    
    Partial Public Class FattureTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Fatt_Tipo As String,  _
                    ByVal Fatt_nume As Global.System.Nullable(Of Integer),  _
                    ByVal Fatt_data As Global.System.Nullable(Of Date),  _
                    ByVal Fatt_codi_clie As Global.System.Nullable(Of Integer),  _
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
                    ByVal Fatt_valu_valu As Global.System.Nullable(Of Single),  _
                    ByVal Fatt_codi_paga As Global.System.Nullable(Of Integer),  _
                    ByVal Fatt_desc_paga As String,  _
                    ByVal Fatt_desc_vend As String,  _
                    ByVal Fatt_tras As String,  _
                    ByVal Fatt_codi_tras As Global.System.Nullable(Of Integer),  _
                    ByVal Fatt_data_iniz As Global.System.Nullable(Of Date),  _
                    ByVal Fatt_aspe As String,  _
                    ByVal Fatt_codi_Fatt As Global.System.Nullable(Of Integer),  _
                    ByVal Fatt_coll As Global.System.Nullable(Of Integer),  _
                    ByVal Fatt_codi_iva As String,  _
                    ByVal Fatt_caus_tras As String,  _
                    ByVal Fatt_clie_fisc As String,  _
                    ByVal Fatt_Generata As Global.System.Nullable(Of Byte),  _
                    ByVal Fatt_Magazzino As Global.System.Nullable(Of Integer),  _
                    ByVal Fatt_ddt As String,  _
                    ByVal Fatt_ddt_data As Global.System.Nullable(Of Date),  _
                    ByVal Fatt_cont_Mov As Global.System.Nullable(Of Integer),  _
                    ByVal Fatt_Scocom As String,  _
                    ByVal Fatt_perscocom As Global.System.Nullable(Of Single),  _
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
                    ByVal Fatt_Implib As Global.System.Nullable(Of Single),  _
                    ByVal Fatt_Liber1 As String,  _
                    ByVal Fatt_Implib1 As Global.System.Nullable(Of Single),  _
                    ByVal Fatt_Liber2 As String,  _
                    ByVal Fatt_Implib2 As Global.System.Nullable(Of Single),  _
                    ByVal Fatt_num_prof As Global.System.Nullable(Of Integer),  _
                    ByVal Fatt_data_prof As Global.System.Nullable(Of Date),  _
                    ByVal Fatt_codi_Banc As Global.System.Nullable(Of Integer),  _
                    ByVal Fatt_consegna As String,  _
                    ByVal Fatt_porto As String,  _
                    ByVal Fatt_note As String,  _
                    ByVal Fatt_peso As Global.System.Nullable(Of Single),  _
                    ByVal Fatt_ora_iniz As String,  _
                    ByVal Fatt_ped_dare As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Fatt_codi As Integer,  _
                    ByVal Original_Fatt_Tipo As String,  _
                    ByVal Original_Fatt_nume As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Fatt_data As Global.System.Nullable(Of Date),  _
                    ByVal Original_Fatt_codi_clie As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Fatt_clie_ragi As String,  _
                    ByVal Original_Fatt_clie_indi As String,  _
                    ByVal Original_Fatt_clie_calo As String,  _
                    ByVal Original_Fatt_clie_nazi As String,  _
                    ByVal Original_Fatt_dest_ragi As String,  _
                    ByVal Original_Fatt_dest_indi As String,  _
                    ByVal Original_Fatt_dest_calo As String,  _
                    ByVal Original_Fatt_dest_nazi As String,  _
                    ByVal Original_Fatt_codi_valu As String,  _
                    ByVal Original_Fatt_desc_valu As String,  _
                    ByVal Original_Fatt_valu_valu As Global.System.Nullable(Of Single),  _
                    ByVal Original_Fatt_codi_paga As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Fatt_desc_paga As String,  _
                    ByVal Original_Fatt_desc_vend As String,  _
                    ByVal Original_Fatt_tras As String,  _
                    ByVal Original_Fatt_codi_tras As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Fatt_data_iniz As Global.System.Nullable(Of Date),  _
                    ByVal Original_Fatt_aspe As String,  _
                    ByVal Original_Fatt_codi_Fatt As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Fatt_coll As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Fatt_codi_iva As String,  _
                    ByVal Original_Fatt_caus_tras As String,  _
                    ByVal Original_Fatt_clie_fisc As String,  _
                    ByVal Original_Fatt_Generata As Global.System.Nullable(Of Byte),  _
                    ByVal Original_Fatt_Magazzino As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Fatt_ddt As String,  _
                    ByVal Original_Fatt_ddt_data As Global.System.Nullable(Of Date),  _
                    ByVal Original_Fatt_cont_Mov As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Fatt_Scocom As String,  _
                    ByVal Original_Fatt_perscocom As Global.System.Nullable(Of Single),  _
                    ByVal Original_Fatt_Targa As String,  _
                    ByVal Original_Fatt_Nomve1 As String,  _
                    ByVal Original_Fatt_Nomve2 As String,  _
                    ByVal Original_Fatt_Nomve3 As String,  _
                    ByVal Original_Fatt_Container As String,  _
                    ByVal Original_Fatt_Sigillo As String,  _
                    ByVal Original_Fatt_Ryan As String,  _
                    ByVal Original_Fatt_Partenza As String,  _
                    ByVal Original_Fatt_Arrivo As String,  _
                    ByVal Original_Fatt_Libero As String,  _
                    ByVal Original_Fatt_Implib As Global.System.Nullable(Of Single),  _
                    ByVal Original_Fatt_Liber1 As String,  _
                    ByVal Original_Fatt_Implib1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Fatt_Liber2 As String,  _
                    ByVal Original_Fatt_Implib2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Fatt_num_prof As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Fatt_data_prof As Global.System.Nullable(Of Date),  _
                    ByVal Original_Fatt_codi_Banc As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Fatt_consegna As String,  _
                    ByVal Original_Fatt_porto As String,  _
                    ByVal Original_Fatt_peso As Global.System.Nullable(Of Single),  _
                    ByVal Original_Fatt_ora_iniz As String,  _
                    ByVal Original_Fatt_ped_dare As Global.System.Nullable(Of Integer)) As Integer
            If (Fatt_Tipo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Fatt_Tipo,String)
            End If
            If (Fatt_nume.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Fatt_nume.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Fatt_data.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Fatt_data.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Fatt_codi_clie.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Fatt_codi_clie.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Fatt_clie_ragi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Fatt_clie_ragi,String)
            End If
            If (Fatt_clie_indi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Fatt_clie_indi,String)
            End If
            If (Fatt_clie_calo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Fatt_clie_calo,String)
            End If
            If (Fatt_clie_nazi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Fatt_clie_nazi,String)
            End If
            If (Fatt_dest_ragi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Fatt_dest_ragi,String)
            End If
            If (Fatt_dest_indi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Fatt_dest_indi,String)
            End If
            If (Fatt_dest_calo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Fatt_dest_calo,String)
            End If
            If (Fatt_dest_nazi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Fatt_dest_nazi,String)
            End If
            If (Fatt_codi_valu Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Fatt_codi_valu,String)
            End If
            If (Fatt_desc_valu Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Fatt_desc_valu,String)
            End If
            If (Fatt_valu_valu.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Fatt_valu_valu.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Fatt_codi_paga.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Fatt_codi_paga.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Fatt_desc_paga Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Fatt_desc_paga,String)
            End If
            If (Fatt_desc_vend Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Fatt_desc_vend,String)
            End If
            If (Fatt_tras Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Fatt_tras,String)
            End If
            If (Fatt_codi_tras.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Fatt_codi_tras.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Fatt_data_iniz.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Fatt_data_iniz.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Fatt_aspe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Fatt_aspe,String)
            End If
            If (Fatt_codi_Fatt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Fatt_codi_Fatt.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Fatt_coll.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Fatt_coll.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Fatt_codi_iva Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Fatt_codi_iva,String)
            End If
            If (Fatt_caus_tras Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Fatt_caus_tras,String)
            End If
            If (Fatt_clie_fisc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Fatt_clie_fisc,String)
            End If
            If (Fatt_Generata.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Fatt_Generata.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Fatt_Magazzino.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Fatt_Magazzino.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Fatt_ddt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Fatt_ddt,String)
            End If
            If (Fatt_ddt_data.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Fatt_ddt_data.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Fatt_cont_Mov.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Fatt_cont_Mov.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Fatt_Scocom Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Fatt_Scocom,String)
            End If
            If (Fatt_perscocom.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Fatt_perscocom.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Fatt_Targa Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Fatt_Targa,String)
            End If
            If (Fatt_Nomve1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Fatt_Nomve1,String)
            End If
            If (Fatt_Nomve2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Fatt_Nomve2,String)
            End If
            If (Fatt_Nomve3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Fatt_Nomve3,String)
            End If
            If (Fatt_Container Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Fatt_Container,String)
            End If
            If (Fatt_Sigillo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Fatt_Sigillo,String)
            End If
            If (Fatt_Ryan Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Fatt_Ryan,String)
            End If
            If (Fatt_Partenza Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Fatt_Partenza,String)
            End If
            If (Fatt_Arrivo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Fatt_Arrivo,String)
            End If
            If (Fatt_Libero Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Fatt_Libero,String)
            End If
            If (Fatt_Implib.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Fatt_Implib.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Fatt_Liber1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Fatt_Liber1,String)
            End If
            If (Fatt_Implib1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Fatt_Implib1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Fatt_Liber2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Fatt_Liber2,String)
            End If
            If (Fatt_Implib2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Fatt_Implib2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Fatt_num_prof.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Fatt_num_prof.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Fatt_data_prof.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Fatt_data_prof.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Fatt_codi_Banc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Fatt_codi_Banc.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Fatt_consegna Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Fatt_consegna,String)
            End If
            If (Fatt_porto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Fatt_porto,String)
            End If
            If (Fatt_note Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Fatt_note,String)
            End If
            If (Fatt_peso.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Fatt_peso.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Fatt_ora_iniz Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Fatt_ora_iniz,String)
            End If
            If (Fatt_ped_dare.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Fatt_ped_dare.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Fatt_codi,Integer)
            If (Original_Fatt_Tipo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Fatt_Tipo,String)
            End If
            If (Original_Fatt_nume.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Fatt_nume.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_Fatt_data.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Fatt_data.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_Fatt_codi_clie.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Fatt_codi_clie.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_Fatt_clie_ragi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Fatt_clie_ragi,String)
            End If
            If (Original_Fatt_clie_indi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Fatt_clie_indi,String)
            End If
            If (Original_Fatt_clie_calo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Fatt_clie_calo,String)
            End If
            If (Original_Fatt_clie_nazi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Fatt_clie_nazi,String)
            End If
            If (Original_Fatt_dest_ragi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Fatt_dest_ragi,String)
            End If
            If (Original_Fatt_dest_indi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Fatt_dest_indi,String)
            End If
            If (Original_Fatt_dest_calo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Fatt_dest_calo,String)
            End If
            If (Original_Fatt_dest_nazi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Fatt_dest_nazi,String)
            End If
            If (Original_Fatt_codi_valu Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Fatt_codi_valu,String)
            End If
            If (Original_Fatt_desc_valu Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_Fatt_desc_valu,String)
            End If
            If (Original_Fatt_valu_valu.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Fatt_valu_valu.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_Fatt_codi_paga.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Fatt_codi_paga.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_Fatt_desc_paga Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Fatt_desc_paga,String)
            End If
            If (Original_Fatt_desc_vend Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_Fatt_desc_vend,String)
            End If
            If (Original_Fatt_tras Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Fatt_tras,String)
            End If
            If (Original_Fatt_codi_tras.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_Fatt_codi_tras.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_Fatt_data_iniz.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_Fatt_data_iniz.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_Fatt_aspe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_Fatt_aspe,String)
            End If
            If (Original_Fatt_codi_Fatt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_Fatt_codi_Fatt.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_Fatt_coll.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_Fatt_coll.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_Fatt_codi_iva Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_Fatt_codi_iva,String)
            End If
            If (Original_Fatt_caus_tras Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_Fatt_caus_tras,String)
            End If
            If (Original_Fatt_clie_fisc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_Fatt_clie_fisc,String)
            End If
            If (Original_Fatt_Generata.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_Fatt_Generata.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_Fatt_Magazzino.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Fatt_Magazzino.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_Fatt_ddt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Fatt_ddt,String)
            End If
            If (Original_Fatt_ddt_data.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Fatt_ddt_data.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_Fatt_cont_Mov.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Fatt_cont_Mov.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_Fatt_Scocom Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_Fatt_Scocom,String)
            End If
            If (Original_Fatt_perscocom.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Fatt_perscocom.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_Fatt_Targa Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_Fatt_Targa,String)
            End If
            If (Original_Fatt_Nomve1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Fatt_Nomve1,String)
            End If
            If (Original_Fatt_Nomve2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Fatt_Nomve2,String)
            End If
            If (Original_Fatt_Nomve3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Fatt_Nomve3,String)
            End If
            If (Original_Fatt_Container Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_Fatt_Container,String)
            End If
            If (Original_Fatt_Sigillo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Fatt_Sigillo,String)
            End If
            If (Original_Fatt_Ryan Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_Fatt_Ryan,String)
            End If
            If (Original_Fatt_Partenza Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_Fatt_Partenza,String)
            End If
            If (Original_Fatt_Arrivo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_Fatt_Arrivo,String)
            End If
            If (Original_Fatt_Libero Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_Fatt_Libero,String)
            End If
            If (Original_Fatt_Implib.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_Fatt_Implib.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_Fatt_Liber1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_Fatt_Liber1,String)
            End If
            If (Original_Fatt_Implib1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_Fatt_Implib1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_Fatt_Liber2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_Fatt_Liber2,String)
            End If
            If (Original_Fatt_Implib2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_Fatt_Implib2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_Fatt_num_prof.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_Fatt_num_prof.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_Fatt_data_prof.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_Fatt_data_prof.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_Fatt_codi_Banc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_Fatt_codi_Banc.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_Fatt_consegna Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_Fatt_consegna,String)
            End If
            If (Original_Fatt_porto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_Fatt_porto,String)
            End If
            If (Original_Fatt_peso.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_Fatt_peso.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (Original_Fatt_ora_iniz Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_Fatt_ora_iniz,String)
            End If
            If (Original_Fatt_ped_dare.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_Fatt_ped_dare.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
