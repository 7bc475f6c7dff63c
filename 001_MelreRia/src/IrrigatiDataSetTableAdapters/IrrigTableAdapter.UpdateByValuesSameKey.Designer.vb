Namespace IrrigatiDataSetTableAdapters
    
    Partial Public Class IrrigTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal farmer_name As String,  _
                    ByVal IDate As Global.System.Nullable(Of Date),  _
                    ByVal Village As String,  _
                    ByVal taluka As String,  _
                    ByVal dist As String,  _
                    ByVal gat_no As String,  _
                    ByVal Shivar As String,  _
                    ByVal tot_farm_area As String,  _
                    ByVal tot_areaunder_drip_irr As String,  _
                    ByVal tot_gat_area As String,  _
                    ByVal comp_name As String,  _
                    ByVal crop_name As String,  _
                    ByVal Iyear As String,  _
                    ByVal fbank As String,  _
                    ByVal ac_no As String,  _
                    ByVal typeofsoil As String,  _
                    ByVal length As String,  _
                    ByVal width As String,  _
                    ByVal pl_per_row As String,  _
                    ByVal no_of_row As String,  _
                    ByVal crop_age As String,  _
                    ByVal water_source As String,  _
                    ByVal el_eng As String,  _
                    ByVal amt As Global.System.Nullable(Of Double),  _
                    ByVal lag1 As String,  _
                    ByVal lag2 As String,  _
                    ByVal plant_tot As String,  _
                    ByVal irr_st_date As Global.System.Nullable(Of Date),  _
                    ByVal water_depth As String,  _
                    ByVal drawdown As String,  _
                    ByVal Outletheight As String,  _
                    ByVal water_avail As String,  _
                    ByVal interval_get_water As String,  _
                    ByVal intgetw_const As String,  _
                    ByVal outlet_size As String,  _
                    ByVal driper_disc As String,  _
                    ByVal inline_gr As String,  _
                    ByVal Receipt_no As Global.System.Nullable(Of Integer),  _
                    ByVal cash_Cred As Boolean,  _
                    ByVal cheque_no As String,  _
                    ByVal jama_amt As Global.System.Nullable(Of Single),  _
                    ByVal Dukan_name As String,  _
                    ByVal dukan_Add As String,  _
                    ByVal BillNo As String,  _
                    ByVal up_adhikari As String,  _
                    ByVal AdharCardNo As String,  _
                    ByVal msp_qty As Global.System.Nullable(Of Single),  _
                    ByVal msp_rate As Global.System.Nullable(Of Single),  _
                    ByVal Fname As String,  _
                    ByVal HName As String,  _
                    ByVal FCast As String,  _
                    ByVal gat_no1 As String,  _
                    ByVal gat_no2 As String,  _
                    ByVal gat_no3 As String,  _
                    ByVal Anudan_Amt As Global.System.Nullable(Of Single),  _
                    ByVal anaudanaName As String,  _
                    ByVal DistanceofFieldfromWell As Global.System.Nullable(Of Single),  _
                    ByVal Mandal_KrushiAdhi As String,  _
                    ByVal Vargvari As String,  _
                    ByVal Gender As String,  _
                    ByVal SanchPrakar As String,  _
                    ByVal VATP As Global.System.Nullable(Of Single),  _
                    ByVal Bill_Amt As Global.System.Nullable(Of Single),  _
                    ByVal Driper_Type As String,  _
                    ByVal Driper_per_Plant As Global.System.Nullable(Of Byte),  _
                    ByVal scale1 As Global.System.Nullable(Of Single),  _
                    ByVal bankBranch As String,  _
                    ByVal Ifsc As String,  _
                    ByVal gat_no4 As String,  _
                    ByVal crop_name2 As String,  _
                    ByVal crop_name3 As String,  _
                    ByVal crop_name4 As String,  _
                    ByVal Varsdar1 As String,  _
                    ByVal Varsdar2 As String,  _
                    ByVal Varsdar3 As String,  _
                    ByVal Varsdar4 As String,  _
                    ByVal Varsdar5 As String,  _
                    ByVal Sakshidar1 As String,  _
                    ByVal Sakshidar2 As String,  _
                    ByVal VihirMalak As String,  _
                    ByVal pipenofrom As String,  _
                    ByVal pipenoto As String,  _
                    ByVal risernofrom As String,  _
                    ByVal risernoto As String,  _
                    ByVal ProjectType As String,  _
                    ByVal FarmerMobile As String,  _
                    ByVal Driper_Type2 As String,  _
                    ByVal Driper_per_Plant2 As Global.System.Nullable(Of Byte),  _
                    ByVal scale2 As Global.System.Nullable(Of Single),  _
                    ByVal Driper_Type3 As String,  _
                    ByVal Driper_per_Plant3 As Global.System.Nullable(Of Byte),  _
                    ByVal scale3 As Global.System.Nullable(Of Single),  _
                    ByVal Driper_Type4 As String,  _
                    ByVal Driper_per_Plant4 As Global.System.Nullable(Of Byte),  _
                    ByVal scale4 As Global.System.Nullable(Of Single),  _
                    ByVal ApplDate As Global.System.Nullable(Of Date),  _
                    ByVal DCDate As Global.System.Nullable(Of Date),  _
                    ByVal QuotDate As Global.System.Nullable(Of Date),  _
                    ByVal RcptDate As Global.System.Nullable(Of Date),  _
                    ByVal ApplicationId As String,  _
                    ByVal BenificiaryId As String,  _
                    ByVal Inst_Charges As Global.System.Nullable(Of Single),  _
                    ByVal InstChOn As Boolean,  _
                    ByVal Yojna As String,  _
                    ByVal nonisiOn As Boolean,  _
                    ByVal Pur_Party As String,  _
                    ByVal Pur_Party_GSTN As String,  _
                    ByVal Pur_SprinklerSet As Global.System.Nullable(Of Byte),  _
                    ByVal discp As Global.System.Nullable(Of Single),  _
                    ByVal disc As Global.System.Nullable(Of Single),  _
                    ByVal mainitem As String,  _
                    ByVal PurvaSammati_No As String,  _
                    ByVal PurvaSammati_Date As Global.System.Nullable(Of Date),  _
                    ByVal Original_Bill_No As Integer,  _
                    ByVal Original_farmer_name As String,  _
                    ByVal Original_IDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_Village As String,  _
                    ByVal Original_taluka As String,  _
                    ByVal Original_dist As String,  _
                    ByVal Original_gat_no As String,  _
                    ByVal Original_Shivar As String,  _
                    ByVal Original_tot_farm_area As String,  _
                    ByVal Original_tot_areaunder_drip_irr As String,  _
                    ByVal Original_tot_gat_area As String,  _
                    ByVal Original_comp_name As String,  _
                    ByVal Original_crop_name As String,  _
                    ByVal Original_Iyear As String,  _
                    ByVal Original_fbank As String,  _
                    ByVal Original_ac_no As String,  _
                    ByVal Original_typeofsoil As String,  _
                    ByVal Original_length As String,  _
                    ByVal Original_width As String,  _
                    ByVal Original_pl_per_row As String,  _
                    ByVal Original_no_of_row As String,  _
                    ByVal Original_crop_age As String,  _
                    ByVal Original_water_source As String,  _
                    ByVal Original_el_eng As String,  _
                    ByVal Original_amt As Global.System.Nullable(Of Double),  _
                    ByVal Original_lag1 As String,  _
                    ByVal Original_lag2 As String,  _
                    ByVal Original_plant_tot As String,  _
                    ByVal Original_irr_st_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_water_depth As String,  _
                    ByVal Original_drawdown As String,  _
                    ByVal Original_Outletheight As String,  _
                    ByVal Original_water_avail As String,  _
                    ByVal Original_interval_get_water As String,  _
                    ByVal Original_intgetw_const As String,  _
                    ByVal Original_outlet_size As String,  _
                    ByVal Original_driper_disc As String,  _
                    ByVal Original_inline_gr As String,  _
                    ByVal Original_Receipt_no As Global.System.Nullable(Of Integer),  _
                    ByVal Original_cash_Cred As Boolean,  _
                    ByVal Original_cheque_no As String,  _
                    ByVal Original_jama_amt As Global.System.Nullable(Of Single),  _
                    ByVal Original_Dukan_name As String,  _
                    ByVal Original_dukan_Add As String,  _
                    ByVal Original_BillNo As String,  _
                    ByVal Original_up_adhikari As String,  _
                    ByVal Original_AdharCardNo As String,  _
                    ByVal Original_msp_qty As Global.System.Nullable(Of Single),  _
                    ByVal Original_msp_rate As Global.System.Nullable(Of Single),  _
                    ByVal Original_Fname As String,  _
                    ByVal Original_HName As String,  _
                    ByVal Original_FCast As String,  _
                    ByVal Original_gat_no1 As String,  _
                    ByVal Original_gat_no2 As String,  _
                    ByVal Original_gat_no3 As String,  _
                    ByVal Original_Anudan_Amt As Global.System.Nullable(Of Single),  _
                    ByVal Original_anaudanaName As String,  _
                    ByVal Original_DistanceofFieldfromWell As Global.System.Nullable(Of Single),  _
                    ByVal Original_Mandal_KrushiAdhi As String,  _
                    ByVal Original_Vargvari As String,  _
                    ByVal Original_Gender As String,  _
                    ByVal Original_SanchPrakar As String,  _
                    ByVal Original_VATP As Global.System.Nullable(Of Single),  _
                    ByVal Original_Bill_Amt As Global.System.Nullable(Of Single),  _
                    ByVal Original_Driper_Type As String,  _
                    ByVal Original_Driper_per_Plant As Global.System.Nullable(Of Byte),  _
                    ByVal Original_scale1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_bankBranch As String,  _
                    ByVal Original_Ifsc As String,  _
                    ByVal Original_gat_no4 As String,  _
                    ByVal Original_crop_name2 As String,  _
                    ByVal Original_crop_name3 As String,  _
                    ByVal Original_crop_name4 As String,  _
                    ByVal Original_Varsdar1 As String,  _
                    ByVal Original_Varsdar2 As String,  _
                    ByVal Original_Varsdar3 As String,  _
                    ByVal Original_Varsdar4 As String,  _
                    ByVal Original_Varsdar5 As String,  _
                    ByVal Original_Sakshidar1 As String,  _
                    ByVal Original_Sakshidar2 As String,  _
                    ByVal Original_VihirMalak As String,  _
                    ByVal Original_pipenofrom As String,  _
                    ByVal Original_pipenoto As String,  _
                    ByVal Original_risernofrom As String,  _
                    ByVal Original_risernoto As String,  _
                    ByVal Original_ProjectType As String,  _
                    ByVal Original_FarmerMobile As String,  _
                    ByVal Original_Driper_Type2 As String,  _
                    ByVal Original_Driper_per_Plant2 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_scale2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Driper_Type3 As String,  _
                    ByVal Original_Driper_per_Plant3 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_scale3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Driper_Type4 As String,  _
                    ByVal Original_Driper_per_Plant4 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_scale4 As Global.System.Nullable(Of Single),  _
                    ByVal Original_ApplDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_DCDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_QuotDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_RcptDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_ApplicationId As String,  _
                    ByVal Original_BenificiaryId As String,  _
                    ByVal Original_Inst_Charges As Global.System.Nullable(Of Single),  _
                    ByVal Original_InstChOn As Boolean,  _
                    ByVal Original_Yojna As String,  _
                    ByVal Original_nonisiOn As Boolean,  _
                    ByVal Original_Pur_Party As String,  _
                    ByVal Original_Pur_Party_GSTN As String,  _
                    ByVal Original_Pur_SprinklerSet As Global.System.Nullable(Of Byte),  _
                    ByVal Original_discp As Global.System.Nullable(Of Single),  _
                    ByVal Original_disc As Global.System.Nullable(Of Single),  _
                    ByVal Original_mainitem As String,  _
                    ByVal Original_PurvaSammati_No As String,  _
                    ByVal Original_PurvaSammati_Date As Global.System.Nullable(Of Date)) As Integer
            Return Me.Update(Original_Bill_No, farmer_name, IDate, Village, taluka, dist, gat_no, Shivar, tot_farm_area, tot_areaunder_drip_irr, tot_gat_area, comp_name, crop_name, Iyear, fbank, ac_no, typeofsoil, length, width, pl_per_row, no_of_row, crop_age, water_source, el_eng, amt, lag1, lag2, plant_tot, irr_st_date, water_depth, drawdown, Outletheight, water_avail, interval_get_water, intgetw_const, outlet_size, driper_disc, inline_gr, Receipt_no, cash_Cred, cheque_no, jama_amt, Dukan_name, dukan_Add, BillNo, up_adhikari, AdharCardNo, msp_qty, msp_rate, Fname, HName, FCast, gat_no1, gat_no2, gat_no3, Anudan_Amt, anaudanaName, DistanceofFieldfromWell, Mandal_KrushiAdhi, Vargvari, Gender, SanchPrakar, VATP, Bill_Amt, Driper_Type, Driper_per_Plant, scale1, bankBranch, Ifsc, gat_no4, crop_name2, crop_name3, crop_name4, Varsdar1, Varsdar2, Varsdar3, Varsdar4, Varsdar5, Sakshidar1, Sakshidar2, VihirMalak, pipenofrom, pipenoto, risernofrom, risernoto, ProjectType, FarmerMobile, Driper_Type2, Driper_per_Plant2, scale2, Driper_Type3, Driper_per_Plant3, scale3, Driper_Type4, Driper_per_Plant4, scale4, ApplDate, DCDate, QuotDate, RcptDate, ApplicationId, BenificiaryId, Inst_Charges, InstChOn, Yojna, nonisiOn, Pur_Party, Pur_Party_GSTN, Pur_SprinklerSet, discp, disc, mainitem, PurvaSammati_No, PurvaSammati_Date, Original_Bill_No, Original_farmer_name, Original_IDate, Original_Village, Original_taluka, Original_dist, Original_gat_no, Original_Shivar, Original_tot_farm_area, Original_tot_areaunder_drip_irr, Original_tot_gat_area, Original_comp_name, Original_crop_name, Original_Iyear, Original_fbank, Original_ac_no, Original_typeofsoil, Original_length, Original_width, Original_pl_per_row, Original_no_of_row, Original_crop_age, Original_water_source, Original_el_eng, Original_amt, Original_lag1, Original_lag2, Original_plant_tot, Original_irr_st_date, Original_water_depth, Original_drawdown, Original_Outletheight, Original_water_avail, Original_interval_get_water, Original_intgetw_const, Original_outlet_size, Original_driper_disc, Original_inline_gr, Original_Receipt_no, Original_cash_Cred, Original_cheque_no, Original_jama_amt, Original_Dukan_name, Original_dukan_Add, Original_BillNo, Original_up_adhikari, Original_AdharCardNo, Original_msp_qty, Original_msp_rate, Original_Fname, Original_HName, Original_FCast, Original_gat_no1, Original_gat_no2, Original_gat_no3, Original_Anudan_Amt, Original_anaudanaName, Original_DistanceofFieldfromWell, Original_Mandal_KrushiAdhi, Original_Vargvari, Original_Gender, Original_SanchPrakar, Original_VATP, Original_Bill_Amt, Original_Driper_Type, Original_Driper_per_Plant, Original_scale1, Original_bankBranch, Original_Ifsc, Original_gat_no4, Original_crop_name2, Original_crop_name3, Original_crop_name4, Original_Varsdar1, Original_Varsdar2, Original_Varsdar3, Original_Varsdar4, Original_Varsdar5, Original_Sakshidar1, Original_Sakshidar2, Original_VihirMalak, Original_pipenofrom, Original_pipenoto, Original_risernofrom, Original_risernoto, Original_ProjectType, Original_FarmerMobile, Original_Driper_Type2, Original_Driper_per_Plant2, Original_scale2, Original_Driper_Type3, Original_Driper_per_Plant3, Original_scale3, Original_Driper_Type4, Original_Driper_per_Plant4, Original_scale4, Original_ApplDate, Original_DCDate, Original_QuotDate, Original_RcptDate, Original_ApplicationId, Original_BenificiaryId, Original_Inst_Charges, Original_InstChOn, Original_Yojna, Original_nonisiOn, Original_Pur_Party, Original_Pur_Party_GSTN, Original_Pur_SprinklerSet, Original_discp, Original_disc, Original_mainitem, Original_PurvaSammati_No, Original_PurvaSammati_Date)
        End Function
    End Class
    
End Namespace
