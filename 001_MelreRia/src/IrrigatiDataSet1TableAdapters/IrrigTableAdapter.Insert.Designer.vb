Option Strict Off
Option Explicit On

Namespace IrrigatiDataSet1TableAdapters
    
    Partial Public Class IrrigTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Bill_No As Integer, ByVal farmer_name As String, ByVal IDate As Global.System.Nullable(Of Date), ByVal Village As String, ByVal taluka As String, ByVal dist As String, ByVal gat_no As String, ByVal Shivar As String, ByVal tot_farm_area As String, ByVal tot_areaunder_drip_irr As String, ByVal tot_gat_area As String, ByVal comp_name As String, ByVal crop_name As String, ByVal Iyear As String, ByVal fbank As String, ByVal ac_no As String, ByVal typeofsoil As String, ByVal length As String, ByVal width As String, ByVal pl_per_row As String, ByVal no_of_row As String, ByVal crop_age As String, ByVal water_source As String, ByVal el_eng As String, ByVal amt As Global.System.Nullable(Of Double), ByVal lag1 As String, ByVal lag2 As String, ByVal plant_tot As String, ByVal irr_st_date As Global.System.Nullable(Of Date), ByVal water_depth As String, ByVal drawdown As String, ByVal Outletheight As String, ByVal water_avail As String, ByVal interval_get_water As String, ByVal intgetw_const As String, ByVal outlet_size As String, ByVal driper_disc As String, ByVal inline_gr As String, ByVal Receipt_no As Global.System.Nullable(Of Integer), ByVal cash_Cred As Boolean, ByVal cheque_no As String, ByVal jama_amt As Global.System.Nullable(Of Single), ByVal Dukan_name As String, ByVal dukan_Add As String, ByVal BillNo As String, ByVal up_adhikari As String, ByVal AdharCardNo As String, ByVal msp_qty As Global.System.Nullable(Of Single), ByVal msp_rate As Global.System.Nullable(Of Single), ByVal Fname As String, ByVal HName As String, ByVal FCast As String, ByVal gat_no1 As String, ByVal gat_no2 As String, ByVal gat_no3 As String, ByVal Anudan_Amt As Global.System.Nullable(Of Single), ByVal anaudanaName As String, ByVal DistanceofFieldfromWell As Global.System.Nullable(Of Single), ByVal Mandal_KrushiAdhi As String, ByVal Vargvari As String, ByVal Gender As String, ByVal SanchPrakar As String, ByVal VATP As Global.System.Nullable(Of Single), ByVal Bill_Amt As Global.System.Nullable(Of Single), ByVal Driper_Type As String, ByVal Driper_per_Plant As Global.System.Nullable(Of Byte), ByVal scale1 As Global.System.Nullable(Of Single), ByVal bankBranch As String, ByVal Ifsc As String, ByVal gat_no4 As String, ByVal crop_name2 As String, ByVal crop_name3 As String, ByVal crop_name4 As String, ByVal Varsdar1 As String, ByVal Varsdar2 As String, ByVal Varsdar3 As String, ByVal Varsdar4 As String, ByVal Varsdar5 As String, ByVal Sakshidar1 As String, ByVal Sakshidar2 As String, ByVal VihirMalak As String, ByVal pipenofrom As String, ByVal pipenoto As String, ByVal risernofrom As String, ByVal risernoto As String, ByVal ProjectType As String, ByVal FarmerMobile As String, ByVal Driper_Type2 As String, ByVal Driper_per_Plant2 As Global.System.Nullable(Of Byte), ByVal scale2 As Global.System.Nullable(Of Single), ByVal Driper_Type3 As String, ByVal Driper_per_Plant3 As Global.System.Nullable(Of Byte), ByVal scale3 As Global.System.Nullable(Of Single), ByVal Driper_Type4 As String, ByVal Driper_per_Plant4 As Global.System.Nullable(Of Byte), ByVal scale4 As Global.System.Nullable(Of Single), ByVal ApplDate As Global.System.Nullable(Of Date), ByVal DCDate As Global.System.Nullable(Of Date), ByVal QuotDate As Global.System.Nullable(Of Date), ByVal RcptDate As Global.System.Nullable(Of Date), ByVal ApplicationId As String, ByVal BenificiaryId As String, ByVal Inst_Charges As Global.System.Nullable(Of Single), ByVal InstChOn As Boolean, ByVal Yojna As String, ByVal nonisiOn As Boolean, ByVal Pur_Party As String, ByVal Pur_Party_GSTN As String, ByVal Pur_SprinklerSet As Global.System.Nullable(Of Byte), ByVal discp As Global.System.Nullable(Of Single), ByVal disc As Global.System.Nullable(Of Single), ByVal mainitem As String, ByVal PurvaSammati_Date As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Bill_No,Integer)
            If (farmer_name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(farmer_name,String)
            End If
            If (IDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(IDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Village Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Village,String)
            End If
            If (taluka Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(taluka,String)
            End If
            If (dist Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(dist,String)
            End If
            If (gat_no Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(gat_no,String)
            End If
            If (Shivar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Shivar,String)
            End If
            If (tot_farm_area Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(tot_farm_area,String)
            End If
            If (tot_areaunder_drip_irr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(tot_areaunder_drip_irr,String)
            End If
            If (tot_gat_area Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(tot_gat_area,String)
            End If
            If (comp_name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(comp_name,String)
            End If
            If (crop_name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(crop_name,String)
            End If
            If (Iyear Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Iyear,String)
            End If
            If (fbank Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(fbank,String)
            End If
            If (ac_no Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ac_no,String)
            End If
            If (typeofsoil Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(typeofsoil,String)
            End If
            If (length Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(length,String)
            End If
            If (width Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(width,String)
            End If
            If (pl_per_row Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(pl_per_row,String)
            End If
            If (no_of_row Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(no_of_row,String)
            End If
            If (crop_age Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(crop_age,String)
            End If
            If (water_source Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(water_source,String)
            End If
            If (el_eng Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(el_eng,String)
            End If
            If (amt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(amt.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (lag1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(lag1,String)
            End If
            If (lag2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(lag2,String)
            End If
            If (plant_tot Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(plant_tot,String)
            End If
            If (irr_st_date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(irr_st_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (water_depth Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(water_depth,String)
            End If
            If (drawdown Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(drawdown,String)
            End If
            If (Outletheight Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Outletheight,String)
            End If
            If (water_avail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(water_avail,String)
            End If
            If (interval_get_water Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(interval_get_water,String)
            End If
            If (intgetw_const Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(intgetw_const,String)
            End If
            If (outlet_size Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(outlet_size,String)
            End If
            If (driper_disc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(driper_disc,String)
            End If
            If (inline_gr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(inline_gr,String)
            End If
            If (Receipt_no.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Receipt_no.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(cash_Cred,Boolean)
            If (cheque_no Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(cheque_no,String)
            End If
            If (jama_amt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(jama_amt.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Dukan_name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Dukan_name,String)
            End If
            If (dukan_Add Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(dukan_Add,String)
            End If
            If (BillNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(BillNo,String)
            End If
            If (up_adhikari Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(up_adhikari,String)
            End If
            If (AdharCardNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(AdharCardNo,String)
            End If
            If (msp_qty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(msp_qty.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (msp_rate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(msp_rate.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Fname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Fname,String)
            End If
            If (HName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(HName,String)
            End If
            If (FCast Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(FCast,String)
            End If
            If (gat_no1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(gat_no1,String)
            End If
            If (gat_no2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(gat_no2,String)
            End If
            If (gat_no3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(gat_no3,String)
            End If
            If (Anudan_Amt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Anudan_Amt.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (anaudanaName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(anaudanaName,String)
            End If
            If (DistanceofFieldfromWell.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(DistanceofFieldfromWell.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Mandal_KrushiAdhi Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Mandal_KrushiAdhi,String)
            End If
            If (Vargvari Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Vargvari,String)
            End If
            If (Gender Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(Gender,String)
            End If
            If (SanchPrakar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(SanchPrakar,String)
            End If
            If (VATP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(VATP.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Bill_Amt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(Bill_Amt.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (Driper_Type Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(Driper_Type,String)
            End If
            If (Driper_per_Plant.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(Driper_per_Plant.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (scale1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(scale1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (bankBranch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(bankBranch,String)
            End If
            If (Ifsc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(Ifsc,String)
            End If
            If (gat_no4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(gat_no4,String)
            End If
            If (crop_name2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(crop_name2,String)
            End If
            If (crop_name3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(crop_name3,String)
            End If
            If (crop_name4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(crop_name4,String)
            End If
            If (Varsdar1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(Varsdar1,String)
            End If
            If (Varsdar2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(Varsdar2,String)
            End If
            If (Varsdar3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(Varsdar3,String)
            End If
            If (Varsdar4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(Varsdar4,String)
            End If
            If (Varsdar5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(Varsdar5,String)
            End If
            If (Sakshidar1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(Sakshidar1,String)
            End If
            If (Sakshidar2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(Sakshidar2,String)
            End If
            If (VihirMalak Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(VihirMalak,String)
            End If
            If (pipenofrom Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(pipenofrom,String)
            End If
            If (pipenoto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(pipenoto,String)
            End If
            If (risernofrom Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(risernofrom,String)
            End If
            If (risernoto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(risernoto,String)
            End If
            If (ProjectType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(ProjectType,String)
            End If
            If (FarmerMobile Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(FarmerMobile,String)
            End If
            If (Driper_Type2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(Driper_Type2,String)
            End If
            If (Driper_per_Plant2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(Driper_per_Plant2.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (scale2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(scale2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Driper_Type3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(Driper_Type3,String)
            End If
            If (Driper_per_Plant3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(Driper_per_Plant3.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (scale3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(scale3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Driper_Type4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(Driper_Type4,String)
            End If
            If (Driper_per_Plant4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(Driper_per_Plant4.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (scale4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(scale4.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (ApplDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(ApplDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (DCDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(DCDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (QuotDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(QuotDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (RcptDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(RcptDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (ApplicationId Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(ApplicationId,String)
            End If
            If (BenificiaryId Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(BenificiaryId,String)
            End If
            If (Inst_Charges.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(Inst_Charges.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(103).Value = CType(InstChOn,Boolean)
            If (Yojna Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(Yojna,String)
            End If
            Me.Adapter.InsertCommand.Parameters(105).Value = CType(nonisiOn,Boolean)
            If (Pur_Party Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(Pur_Party,String)
            End If
            If (Pur_Party_GSTN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(Pur_Party_GSTN,String)
            End If
            If (Pur_SprinklerSet.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(Pur_SprinklerSet.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (discp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(discp.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (disc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(disc.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (mainitem Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(mainitem,String)
            End If
            If (PurvaSammati_Date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(PurvaSammati_Date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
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
