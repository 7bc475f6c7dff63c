Namespace IrrigatiDataSetTableAdapters
    
    Partial Public Class Dealer_MastTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Dealer_Name As String, ByVal D_Add As String, ByVal Company_Name As String, ByVal mlp As String, ByVal smlp As String, ByVal lateral As String, ByVal screen_filt As String, ByVal drrepers As String, ByVal GST_no As String, ByVal cst_no As String, ByVal G_F_Ebuf As Global.System.Nullable(Of Date), ByVal Ebzt As Global.System.Nullable(Of Short), ByVal Zfbs As Global.System.Nullable(Of Short), ByVal Ebz As Global.System.Nullable(Of Short), ByVal Npoui As Global.System.Nullable(Of Short), ByVal Composition As Boolean, ByVal HSNCode As Boolean, ByVal BankName As String, ByVal Account_Number As String, ByVal IFSC_Code As String, ByVal r_pipe60 As Global.System.Nullable(Of Single), ByVal r_lat As Global.System.Nullable(Of Single), ByVal r_Inline As Global.System.Nullable(Of Single), ByVal r_drip As Global.System.Nullable(Of Single), ByVal r_Fogger As Global.System.Nullable(Of Single), ByVal r_endcap As Global.System.Nullable(Of Single), ByVal r_gto As Global.System.Nullable(Of Single), ByVal r_joiner As Global.System.Nullable(Of Single), ByVal r_microsprink As Global.System.Nullable(Of Single), ByVal r_fitting As Global.System.Nullable(Of Single), ByVal r_trnsp As Global.System.Nullable(Of Single), ByVal Dist As String, ByVal upvibhagiyaAdhi As String, ByVal MachineCode As String, ByVal Reg_No As String, ByVal cnt As Global.System.Nullable(Of Byte), ByVal RegOption As Global.System.Nullable(Of Byte), ByVal NoofFilesoption As Global.System.Nullable(Of Byte), ByVal cml_sprink_pipe As String, ByVal cml_Nozzle As String, ByVal cml_nipple As String, ByVal path_option As Global.System.Nullable(Of Byte), ByVal r_sprink_pipe_25 As Global.System.Nullable(Of Single), ByVal r_Nozzle As Global.System.Nullable(Of Single), ByVal r_Rizer_pipe As Global.System.Nullable(Of Single), ByVal r_Bend As Global.System.Nullable(Of Single), ByVal r_basebaaton As Global.System.Nullable(Of Single), ByVal r_EndCap_Sp As Global.System.Nullable(Of Single), ByVal r_Nipple As Global.System.Nullable(Of Single), ByVal r_Pressureg As Global.System.Nullable(Of Single), ByVal cgstP As Global.System.Nullable(Of Single), ByVal PrintLabel As Boolean, ByVal j_Ebuf As Global.System.Nullable(Of Date), ByVal CompanyEngineer As String, ByVal Jurisdiction As String, ByVal OwnerName As String, ByVal MyEmailId As String, ByVal emailidP As String, ByVal CompanyEmailId As String, ByVal OfficerEmailId As String, ByVal Sr_No As Global.System.Nullable(Of Integer), ByVal Firm_Name As String, ByVal DefaultSMSoff As Boolean, ByVal scheme As String, ByVal InstChargeOn As Boolean, ByVal InstCharge As Global.System.Nullable(Of Single), ByVal discFilterCML As String, ByVal SandFilterCML As String, ByVal sgstp As Global.System.Nullable(Of Single), ByVal dealerCode As String, ByVal CDKey As String, ByVal MobNo As String, ByVal Account_Name As String, ByVal PokraPath As String, ByVal Extra2 As String, ByVal Extra3 As String, ByVal Extra4 As String, ByVal Extra5 As String, ByVal Extra6 As String, ByVal Extra7 As String, ByVal OrderNo As String, ByVal mac_add As String, ByVal folder_loc As String) As Integer
            If (Dealer_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Dealer_Name")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Dealer_Name,String)
            End If
            If (D_Add Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(D_Add,String)
            End If
            If (Company_Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Company_Name,String)
            End If
            If (mlp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(mlp,String)
            End If
            If (smlp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(smlp,String)
            End If
            If (lateral Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(lateral,String)
            End If
            If (screen_filt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(screen_filt,String)
            End If
            If (drrepers Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(drrepers,String)
            End If
            If (GST_no Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(GST_no,String)
            End If
            If (cst_no Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(cst_no,String)
            End If
            If (G_F_Ebuf.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(G_F_Ebuf.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Ebzt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Ebzt.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Zfbs.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Zfbs.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Ebz.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Ebz.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Npoui.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Npoui.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Composition,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(HSNCode,Boolean)
            If (BankName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(BankName,String)
            End If
            If (Account_Number Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Account_Number,String)
            End If
            If (IFSC_Code Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(IFSC_Code,String)
            End If
            If (r_pipe60.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(r_pipe60.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (r_lat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(r_lat.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (r_Inline.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(r_Inline.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (r_drip.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(r_drip.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (r_Fogger.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(r_Fogger.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (r_endcap.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(r_endcap.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (r_gto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(r_gto.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (r_joiner.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(r_joiner.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (r_microsprink.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(r_microsprink.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (r_fitting.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(r_fitting.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (r_trnsp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(r_trnsp.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Dist Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Dist,String)
            End If
            If (upvibhagiyaAdhi Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(upvibhagiyaAdhi,String)
            End If
            If (MachineCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(MachineCode,String)
            End If
            If (Reg_No Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Reg_No,String)
            End If
            If (cnt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(cnt.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (RegOption.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(RegOption.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (NoofFilesoption.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(NoofFilesoption.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (cml_sprink_pipe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(cml_sprink_pipe,String)
            End If
            If (cml_Nozzle Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(cml_Nozzle,String)
            End If
            If (cml_nipple Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(cml_nipple,String)
            End If
            If (path_option.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(path_option.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (r_sprink_pipe_25.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(r_sprink_pipe_25.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (r_Nozzle.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(r_Nozzle.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (r_Rizer_pipe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(r_Rizer_pipe.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (r_Bend.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(r_Bend.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (r_basebaaton.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(r_basebaaton.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (r_EndCap_Sp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(r_EndCap_Sp.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (r_Nipple.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(r_Nipple.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (r_Pressureg.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(r_Pressureg.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (cgstP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(cgstP.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(PrintLabel,Boolean)
            If (j_Ebuf.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(j_Ebuf.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (CompanyEngineer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(CompanyEngineer,String)
            End If
            If (Jurisdiction Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Jurisdiction,String)
            End If
            If (OwnerName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(OwnerName,String)
            End If
            If (MyEmailId Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(MyEmailId,String)
            End If
            If (emailidP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(emailidP,String)
            End If
            If (CompanyEmailId Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(CompanyEmailId,String)
            End If
            If (OfficerEmailId Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(OfficerEmailId,String)
            End If
            If (Sr_No.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(Sr_No.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Firm_Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(Firm_Name,String)
            End If
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(DefaultSMSoff,Boolean)
            If (scheme Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(scheme,String)
            End If
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(InstChargeOn,Boolean)
            If (InstCharge.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(InstCharge.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (discFilterCML Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(discFilterCML,String)
            End If
            If (SandFilterCML Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(SandFilterCML,String)
            End If
            If (sgstp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(sgstp.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (dealerCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(dealerCode,String)
            End If
            If (CDKey Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(CDKey,String)
            End If
            If (MobNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(MobNo,String)
            End If
            If (Account_Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(Account_Name,String)
            End If
            If (PokraPath Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(PokraPath,String)
            End If
            If (Extra2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(Extra2,String)
            End If
            If (Extra3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(Extra3,String)
            End If
            If (Extra4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(Extra4,String)
            End If
            If (Extra5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(Extra5,String)
            End If
            If (Extra6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(Extra6,String)
            End If
            If (Extra7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(Extra7,String)
            End If
            If (OrderNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(OrderNo,String)
            End If
            If (mac_add Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(mac_add,String)
            End If
            If (folder_loc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(folder_loc,String)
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
