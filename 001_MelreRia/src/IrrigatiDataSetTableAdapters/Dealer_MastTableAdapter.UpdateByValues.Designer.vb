Option Strict Off
Option Explicit On

Namespace IrrigatiDataSetTableAdapters
    
    Partial Public Class Dealer_MastTableAdapter
        Inherits Global.System.ComponentModel.Component

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal Dealer_Name As String, ByVal D_Add As String, ByVal Company_Name As String, ByVal mlp As String, ByVal smlp As String, ByVal lateral As String, ByVal screen_filt As String, ByVal drrepers As String, ByVal GST_no As String, ByVal cst_no As String, ByVal G_F_Ebuf As Global.System.Nullable(Of Date), ByVal Ebzt As Global.System.Nullable(Of Short), ByVal Zfbs As Global.System.Nullable(Of Short), ByVal Ebz As Global.System.Nullable(Of Short), ByVal Npoui As Global.System.Nullable(Of Short), ByVal Composition As Boolean, ByVal HSNCode As Boolean, ByVal BankName As String, ByVal Account_Number As String, ByVal IFSC_Code As String, ByVal r_pipe60 As Global.System.Nullable(Of Single), ByVal r_lat As Global.System.Nullable(Of Single), ByVal r_Inline As Global.System.Nullable(Of Single), ByVal r_drip As Global.System.Nullable(Of Single), ByVal r_Fogger As Global.System.Nullable(Of Single), ByVal r_endcap As Global.System.Nullable(Of Single), ByVal r_gto As Global.System.Nullable(Of Single), ByVal r_joiner As Global.System.Nullable(Of Single), ByVal r_microsprink As Global.System.Nullable(Of Single), ByVal r_fitting As Global.System.Nullable(Of Single), ByVal r_trnsp As Global.System.Nullable(Of Single), ByVal Dist As String, ByVal upvibhagiyaAdhi As String, ByVal MachineCode As String, ByVal Reg_No As String, ByVal cnt As Global.System.Nullable(Of Byte), ByVal RegOption As Global.System.Nullable(Of Byte), ByVal NoofFilesoption As Global.System.Nullable(Of Byte), ByVal cml_sprink_pipe As String, ByVal cml_Nozzle As String, ByVal cml_nipple As String, ByVal path_option As Global.System.Nullable(Of Byte), ByVal r_sprink_pipe_25 As Global.System.Nullable(Of Single), ByVal r_Nozzle As Global.System.Nullable(Of Single), ByVal r_Rizer_pipe As Global.System.Nullable(Of Single), ByVal r_Bend As Global.System.Nullable(Of Single), ByVal r_basebaaton As Global.System.Nullable(Of Single), ByVal r_EndCap_Sp As Global.System.Nullable(Of Single), ByVal r_Nipple As Global.System.Nullable(Of Single), ByVal r_Pressureg As Global.System.Nullable(Of Single), ByVal cgstP As Global.System.Nullable(Of Single), ByVal PrintLabel As Boolean, ByVal j_Ebuf As Global.System.Nullable(Of Date), ByVal CompanyEngineer As String, ByVal Jurisdiction As String, ByVal OwnerName As String, ByVal MyEmailId As String, ByVal emailidP As String, ByVal CompanyEmailId As String, ByVal OfficerEmailId As String, ByVal Sr_No As Global.System.Nullable(Of Integer), ByVal Firm_Name As String, ByVal DefaultSMSoff As Boolean, ByVal scheme As String, ByVal InstChargeOn As Boolean, ByVal InstCharge As Global.System.Nullable(Of Single), ByVal discFilterCML As String, ByVal SandFilterCML As String, ByVal sgstp As Global.System.Nullable(Of Single), ByVal dealerCode As String, ByVal CDKey As String, ByVal MobNo As String, ByVal Account_Name As String, ByVal PokraPath As String, ByVal Extra2 As String, ByVal Extra3 As String, ByVal Extra4 As String, ByVal Extra5 As String, ByVal Extra6 As String, ByVal Extra7 As String, ByVal OrderNo As String, ByVal mac_add As String, ByVal folder_loc As String, ByVal Original_Dealer_Name As String, ByVal Original_D_Add As String, ByVal Original_Company_Name As String, ByVal Original_mlp As String, ByVal Original_smlp As String, ByVal Original_lateral As String, ByVal Original_screen_filt As String, ByVal Original_drrepers As String, ByVal Original_GST_no As String, ByVal Original_cst_no As String, ByVal Original_G_F_Ebuf As Global.System.Nullable(Of Date), ByVal Original_Ebzt As Global.System.Nullable(Of Short), ByVal Original_Zfbs As Global.System.Nullable(Of Short), ByVal Original_Ebz As Global.System.Nullable(Of Short), ByVal Original_Npoui As Global.System.Nullable(Of Short), ByVal Original_Composition As Boolean, ByVal Original_HSNCode As Boolean, ByVal Original_BankName As String, ByVal Original_Account_Number As String, ByVal Original_IFSC_Code As String, ByVal Original_r_pipe60 As Global.System.Nullable(Of Single), ByVal Original_r_lat As Global.System.Nullable(Of Single), ByVal Original_r_Inline As Global.System.Nullable(Of Single), ByVal Original_r_drip As Global.System.Nullable(Of Single), ByVal Original_r_Fogger As Global.System.Nullable(Of Single), ByVal Original_r_endcap As Global.System.Nullable(Of Single), ByVal Original_r_gto As Global.System.Nullable(Of Single), ByVal Original_r_joiner As Global.System.Nullable(Of Single), ByVal Original_r_microsprink As Global.System.Nullable(Of Single), ByVal Original_r_fitting As Global.System.Nullable(Of Single), ByVal Original_r_trnsp As Global.System.Nullable(Of Single), ByVal Original_Dist As String, ByVal Original_upvibhagiyaAdhi As String, ByVal Original_MachineCode As String, ByVal Original_Reg_No As String, ByVal Original_cnt As Global.System.Nullable(Of Byte), ByVal Original_RegOption As Global.System.Nullable(Of Byte), ByVal Original_NoofFilesoption As Global.System.Nullable(Of Byte), ByVal Original_cml_sprink_pipe As String, ByVal Original_cml_Nozzle As String, ByVal Original_cml_nipple As String, ByVal Original_path_option As Global.System.Nullable(Of Byte), ByVal Original_r_sprink_pipe_25 As Global.System.Nullable(Of Single), ByVal Original_r_Nozzle As Global.System.Nullable(Of Single), ByVal Original_r_Rizer_pipe As Global.System.Nullable(Of Single), ByVal Original_r_Bend As Global.System.Nullable(Of Single), ByVal Original_r_basebaaton As Global.System.Nullable(Of Single), ByVal Original_r_EndCap_Sp As Global.System.Nullable(Of Single), ByVal Original_r_Nipple As Global.System.Nullable(Of Single), ByVal Original_r_Pressureg As Global.System.Nullable(Of Single), ByVal Original_cgstP As Global.System.Nullable(Of Single), ByVal Original_PrintLabel As Boolean, ByVal Original_j_Ebuf As Global.System.Nullable(Of Date), ByVal Original_CompanyEngineer As String, ByVal Original_Jurisdiction As String, ByVal Original_OwnerName As String, ByVal Original_MyEmailId As String, ByVal Original_emailidP As String, ByVal Original_CompanyEmailId As String, ByVal Original_OfficerEmailId As String, ByVal Original_Sr_No As Global.System.Nullable(Of Integer), ByVal Original_Firm_Name As String, ByVal Original_DefaultSMSoff As Boolean, ByVal Original_scheme As String, ByVal Original_InstChargeOn As Boolean, ByVal Original_InstCharge As Global.System.Nullable(Of Single), ByVal Original_discFilterCML As String, ByVal Original_SandFilterCML As String, ByVal Original_sgstp As Global.System.Nullable(Of Single), ByVal Original_dealerCode As String, ByVal Original_CDKey As String, ByVal Original_MobNo As String, ByVal Original_Account_Name As String, ByVal Original_PokraPath As String, ByVal Original_Extra2 As String, ByVal Original_Extra3 As String, ByVal Original_Extra4 As String, ByVal Original_Extra5 As String, ByVal Original_Extra6 As String, ByVal Original_Extra7 As String, ByVal Original_OrderNo As String, ByVal Original_mac_add As String, ByVal Original_folder_loc As String) As Integer
            If (Dealer_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Dealer_Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Dealer_Name, String)
            End If
            If (D_Add Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(D_Add, String)
            End If
            If (Company_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Company_Name, String)
            End If
            If (mlp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(mlp, String)
            End If
            If (smlp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(smlp, String)
            End If
            If (lateral Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(lateral, String)
            End If
            If (screen_filt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(screen_filt, String)
            End If
            If (drrepers Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(drrepers, String)
            End If
            If (GST_no Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(GST_no, String)
            End If
            If (cst_no Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(cst_no, String)
            End If
            If (G_F_Ebuf.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(G_F_Ebuf.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Ebzt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Ebzt.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Zfbs.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Zfbs.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Ebz.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Ebz.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Npoui.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Npoui.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Composition, Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(HSNCode, Boolean)
            If (BankName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(BankName, String)
            End If
            If (Account_Number Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Account_Number, String)
            End If
            If (IFSC_Code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(IFSC_Code, String)
            End If
            If (r_pipe60.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(r_pipe60.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (r_lat.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(r_lat.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (r_Inline.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(r_Inline.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (r_drip.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(r_drip.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (r_Fogger.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(r_Fogger.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (r_endcap.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(r_endcap.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (r_gto.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(r_gto.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (r_joiner.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(r_joiner.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (r_microsprink.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(r_microsprink.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (r_fitting.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(r_fitting.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (r_trnsp.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(r_trnsp.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Dist Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Dist, String)
            End If
            If (upvibhagiyaAdhi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(upvibhagiyaAdhi, String)
            End If
            If (MachineCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(MachineCode, String)
            End If
            If (Reg_No Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Reg_No, String)
            End If
            If (cnt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(cnt.Value, Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (RegOption.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(RegOption.Value, Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (NoofFilesoption.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(NoofFilesoption.Value, Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (cml_sprink_pipe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(cml_sprink_pipe, String)
            End If
            If (cml_Nozzle Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(cml_Nozzle, String)
            End If
            If (cml_nipple Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(cml_nipple, String)
            End If
            If (path_option.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(path_option.Value, Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (r_sprink_pipe_25.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(r_sprink_pipe_25.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (r_Nozzle.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(r_Nozzle.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (r_Rizer_pipe.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(r_Rizer_pipe.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (r_Bend.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(r_Bend.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (r_basebaaton.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(r_basebaaton.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (r_EndCap_Sp.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(r_EndCap_Sp.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (r_Nipple.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(r_Nipple.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (r_Pressureg.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(r_Pressureg.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (cgstP.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(cgstP.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(PrintLabel, Boolean)
            If (j_Ebuf.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(j_Ebuf.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (CompanyEngineer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(CompanyEngineer, String)
            End If
            If (Jurisdiction Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Jurisdiction, String)
            End If
            If (OwnerName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(OwnerName, String)
            End If
            If (MyEmailId Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(MyEmailId, String)
            End If
            If (emailidP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(emailidP, String)
            End If
            If (CompanyEmailId Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(CompanyEmailId, String)
            End If
            If (OfficerEmailId Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(OfficerEmailId, String)
            End If
            If (Sr_No.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Sr_No.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Firm_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Firm_Name, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(DefaultSMSoff, Boolean)
            If (scheme Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(scheme, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(InstChargeOn, Boolean)
            If (InstCharge.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(InstCharge.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (discFilterCML Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(discFilterCML, String)
            End If
            If (SandFilterCML Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(SandFilterCML, String)
            End If
            If (sgstp.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(sgstp.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (dealerCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(dealerCode, String)
            End If
            If (CDKey Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(CDKey, String)
            End If
            If (MobNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(MobNo, String)
            End If
            If (Account_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Account_Name, String)
            End If
            If (PokraPath Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(PokraPath, String)
            End If
            If (Extra2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Extra2, String)
            End If
            If (Extra3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Extra3, String)
            End If
            If (Extra4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Extra4, String)
            End If
            If (Extra5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Extra5, String)
            End If
            If (Extra6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Extra6, String)
            End If
            If (Extra7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Extra7, String)
            End If
            If (OrderNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(OrderNo, String)
            End If
            If (mac_add Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(mac_add, String)
            End If
            If (folder_loc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(folder_loc, String)
            End If
            If (Original_Dealer_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Dealer_Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_Dealer_Name, String)
            End If
            If (Original_D_Add Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_D_Add, String)
            End If
            If (Original_Company_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_Company_Name, String)
            End If
            If (Original_mlp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_mlp, String)
            End If
            If (Original_smlp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_smlp, String)
            End If
            If (Original_lateral Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_lateral, String)
            End If
            If (Original_screen_filt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_screen_filt, String)
            End If
            If (Original_drrepers Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_drrepers, String)
            End If
            If (Original_GST_no Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_GST_no, String)
            End If
            If (Original_cst_no Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_cst_no, String)
            End If
            If (Original_G_F_Ebuf.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_G_F_Ebuf.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_Ebzt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_Ebzt.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Original_Zfbs.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_Zfbs.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_Ebz.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_Ebz.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_Npoui.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_Npoui.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0, Object)
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_Composition, Boolean)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0, Object)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_HSNCode, Boolean)
            If (Original_BankName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_BankName, String)
            End If
            If (Original_Account_Number Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_Account_Number, String)
            End If
            If (Original_IFSC_Code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_IFSC_Code, String)
            End If
            If (Original_r_pipe60.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_r_pipe60.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_r_lat.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_r_lat.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_r_Inline.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_r_Inline.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_r_drip.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_r_drip.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_r_Fogger.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_r_Fogger.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_r_endcap.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_r_endcap.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_r_gto.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_r_gto.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_r_joiner.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_r_joiner.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_r_microsprink.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_r_microsprink.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_r_fitting.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_r_fitting.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_r_trnsp.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_r_trnsp.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (Original_Dist Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_Dist, String)
            End If
            If (Original_upvibhagiyaAdhi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_upvibhagiyaAdhi, String)
            End If
            If (Original_MachineCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_MachineCode, String)
            End If
            If (Original_Reg_No Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_Reg_No, String)
            End If
            If (Original_cnt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_cnt.Value, Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (Original_RegOption.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_RegOption.Value, Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_NoofFilesoption.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_NoofFilesoption.Value, Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_cml_sprink_pipe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_cml_sprink_pipe, String)
            End If
            If (Original_cml_Nozzle Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_cml_Nozzle, String)
            End If
            If (Original_cml_nipple Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_cml_nipple, String)
            End If
            If (Original_path_option.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_path_option.Value, Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_r_sprink_pipe_25.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_r_sprink_pipe_25.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_r_Nozzle.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_r_Nozzle.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_r_Rizer_pipe.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_r_Rizer_pipe.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_r_Bend.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_r_Bend.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_r_basebaaton.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_r_basebaaton.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_r_EndCap_Sp.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_r_EndCap_Sp.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_r_Nipple.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_r_Nipple.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_r_Pressureg.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_r_Pressureg.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_cgstP.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_cgstP.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0, Object)
            Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_PrintLabel, Boolean)
            If (Original_j_Ebuf.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_j_Ebuf.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_CompanyEngineer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_CompanyEngineer, String)
            End If
            If (Original_Jurisdiction Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_Jurisdiction, String)
            End If
            If (Original_OwnerName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_OwnerName, String)
            End If
            If (Original_MyEmailId Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_MyEmailId, String)
            End If
            If (Original_emailidP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_emailidP, String)
            End If
            If (Original_CompanyEmailId Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_CompanyEmailId, String)
            End If
            If (Original_OfficerEmailId Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_OfficerEmailId, String)
            End If
            If (Original_Sr_No.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_Sr_No.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_Firm_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_Firm_Name, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0, Object)
            Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_DefaultSMSoff, Boolean)
            If (Original_scheme Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_scheme, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0, Object)
            Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_InstChargeOn, Boolean)
            If (Original_InstCharge.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_InstCharge.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            End If
            If (Original_discFilterCML Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_discFilterCML, String)
            End If
            If (Original_SandFilterCML Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_SandFilterCML, String)
            End If
            If (Original_sgstp.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_sgstp.Value, Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            End If
            If (Original_dealerCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_dealerCode, String)
            End If
            If (Original_CDKey Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_CDKey, String)
            End If
            If (Original_MobNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_MobNo, String)
            End If
            If (Original_Account_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_Account_Name, String)
            End If
            If (Original_PokraPath Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_PokraPath, String)
            End If
            If (Original_Extra2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_Extra2, String)
            End If
            If (Original_Extra3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_Extra3, String)
            End If
            If (Original_Extra4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_Extra4, String)
            End If
            If (Original_Extra5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_Extra5, String)
            End If
            If (Original_Extra6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_Extra6, String)
            End If
            If (Original_Extra7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_Extra7, String)
            End If
            If (Original_OrderNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_OrderNo, String)
            End If
            If (Original_mac_add Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_mac_add, String)
            End If
            If (Original_folder_loc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Original_folder_loc, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
