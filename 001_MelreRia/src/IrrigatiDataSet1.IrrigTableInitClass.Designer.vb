Option Strict Off
Option Explicit On

Partial Public Class IrrigatiDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IrrigDataTable
        Inherits Global.System.Data.TypedTableBase(Of IrrigRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBill_No = MyBase.Columns("Bill_No")
            Me.columnfarmer_name = MyBase.Columns("farmer_name")
            Me.columnIDate = MyBase.Columns("IDate")
            Me.columnVillage = MyBase.Columns("Village")
            Me.columntaluka = MyBase.Columns("taluka")
            Me.columndist = MyBase.Columns("dist")
            Me.columngat_no = MyBase.Columns("gat_no")
            Me.columnShivar = MyBase.Columns("Shivar")
            Me.columntot_farm_area = MyBase.Columns("tot_farm_area")
            Me.columntot_areaunder_drip_irr = MyBase.Columns("tot_areaunder_drip_irr")
            Me.columntot_gat_area = MyBase.Columns("tot_gat_area")
            Me.columncomp_name = MyBase.Columns("comp_name")
            Me.columncrop_name = MyBase.Columns("crop_name")
            Me.columnIyear = MyBase.Columns("Iyear")
            Me.columnfbank = MyBase.Columns("fbank")
            Me.columnac_no = MyBase.Columns("ac_no")
            Me.columntypeofsoil = MyBase.Columns("typeofsoil")
            Me.columnlength = MyBase.Columns("length")
            Me.columnwidth = MyBase.Columns("width")
            Me.columnpl_per_row = MyBase.Columns("pl_per_row")
            Me.columnno_of_row = MyBase.Columns("no_of_row")
            Me.columncrop_age = MyBase.Columns("crop_age")
            Me.columnwater_source = MyBase.Columns("water_source")
            Me.columnel_eng = MyBase.Columns("el_eng")
            Me.columnamt = MyBase.Columns("amt")
            Me.columnlag1 = MyBase.Columns("lag1")
            Me.columnlag2 = MyBase.Columns("lag2")
            Me.columnplant_tot = MyBase.Columns("plant_tot")
            Me.columnirr_st_date = MyBase.Columns("irr_st_date")
            Me.columnwater_depth = MyBase.Columns("water_depth")
            Me.columndrawdown = MyBase.Columns("drawdown")
            Me.columnOutletheight = MyBase.Columns("Outletheight")
            Me.columnwater_avail = MyBase.Columns("water_avail")
            Me.columninterval_get_water = MyBase.Columns("interval_get_water")
            Me.columnintgetw_const = MyBase.Columns("intgetw_const")
            Me.columnoutlet_size = MyBase.Columns("outlet_size")
            Me.columndriper_disc = MyBase.Columns("driper_disc")
            Me.columninline_gr = MyBase.Columns("inline_gr")
            Me.columnReceipt_no = MyBase.Columns("Receipt_no")
            Me.columncash_Cred = MyBase.Columns("cash_Cred")
            Me.columncheque_no = MyBase.Columns("cheque_no")
            Me.columnjama_amt = MyBase.Columns("jama_amt")
            Me.columnDukan_name = MyBase.Columns("Dukan_name")
            Me.columndukan_Add = MyBase.Columns("dukan_Add")
            Me.columnBillNo = MyBase.Columns("BillNo")
            Me.columnup_adhikari = MyBase.Columns("up_adhikari")
            Me.columnAdharCardNo = MyBase.Columns("AdharCardNo")
            Me.columnmsp_qty = MyBase.Columns("msp_qty")
            Me.columnmsp_rate = MyBase.Columns("msp_rate")
            Me.columnFname = MyBase.Columns("Fname")
            Me.columnHName = MyBase.Columns("HName")
            Me.columnFCast = MyBase.Columns("FCast")
            Me.columngat_no1 = MyBase.Columns("gat_no1")
            Me.columngat_no2 = MyBase.Columns("gat_no2")
            Me.columngat_no3 = MyBase.Columns("gat_no3")
            Me.columnAnudan_Amt = MyBase.Columns("Anudan_Amt")
            Me.columnanaudanaName = MyBase.Columns("anaudanaName")
            Me.columnDistanceofFieldfromWell = MyBase.Columns("DistanceofFieldfromWell")
            Me.columnMandal_KrushiAdhi = MyBase.Columns("Mandal_KrushiAdhi")
            Me.columnVargvari = MyBase.Columns("Vargvari")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnSanchPrakar = MyBase.Columns("SanchPrakar")
            Me.columnVATP = MyBase.Columns("VATP")
            Me.columnBill_Amt = MyBase.Columns("Bill_Amt")
            Me.columnDriper_Type = MyBase.Columns("Driper_Type")
            Me.columnDriper_per_Plant = MyBase.Columns("Driper_per_Plant")
            Me.columnscale1 = MyBase.Columns("scale1")
            Me.columnbankBranch = MyBase.Columns("bankBranch")
            Me.columnIfsc = MyBase.Columns("Ifsc")
            Me.columngat_no4 = MyBase.Columns("gat_no4")
            Me.columncrop_name2 = MyBase.Columns("crop_name2")
            Me.columncrop_name3 = MyBase.Columns("crop_name3")
            Me.columncrop_name4 = MyBase.Columns("crop_name4")
            Me.columnVarsdar1 = MyBase.Columns("Varsdar1")
            Me.columnVarsdar2 = MyBase.Columns("Varsdar2")
            Me.columnVarsdar3 = MyBase.Columns("Varsdar3")
            Me.columnVarsdar4 = MyBase.Columns("Varsdar4")
            Me.columnVarsdar5 = MyBase.Columns("Varsdar5")
            Me.columnSakshidar1 = MyBase.Columns("Sakshidar1")
            Me.columnSakshidar2 = MyBase.Columns("Sakshidar2")
            Me.columnVihirMalak = MyBase.Columns("VihirMalak")
            Me.columnpipenofrom = MyBase.Columns("pipenofrom")
            Me.columnpipenoto = MyBase.Columns("pipenoto")
            Me.columnrisernofrom = MyBase.Columns("risernofrom")
            Me.columnrisernoto = MyBase.Columns("risernoto")
            Me.columnProjectType = MyBase.Columns("ProjectType")
            Me.columnFarmerMobile = MyBase.Columns("FarmerMobile")
            Me.columnDriper_Type2 = MyBase.Columns("Driper_Type2")
            Me.columnDriper_per_Plant2 = MyBase.Columns("Driper_per_Plant2")
            Me.columnscale2 = MyBase.Columns("scale2")
            Me.columnDriper_Type3 = MyBase.Columns("Driper_Type3")
            Me.columnDriper_per_Plant3 = MyBase.Columns("Driper_per_Plant3")
            Me.columnscale3 = MyBase.Columns("scale3")
            Me.columnDriper_Type4 = MyBase.Columns("Driper_Type4")
            Me.columnDriper_per_Plant4 = MyBase.Columns("Driper_per_Plant4")
            Me.columnscale4 = MyBase.Columns("scale4")
            Me.columnApplDate = MyBase.Columns("ApplDate")
            Me.columnDCDate = MyBase.Columns("DCDate")
            Me.columnQuotDate = MyBase.Columns("QuotDate")
            Me.columnRcptDate = MyBase.Columns("RcptDate")
            Me.columnApplicationId = MyBase.Columns("ApplicationId")
            Me.columnBenificiaryId = MyBase.Columns("BenificiaryId")
            Me.columnInst_Charges = MyBase.Columns("Inst_Charges")
            Me.columnInstChOn = MyBase.Columns("InstChOn")
            Me.columnYojna = MyBase.Columns("Yojna")
            Me.columnnonisiOn = MyBase.Columns("nonisiOn")
            Me.columnPur_Party = MyBase.Columns("Pur_Party")
            Me.columnPur_Party_GSTN = MyBase.Columns("Pur_Party_GSTN")
            Me.columnPur_SprinklerSet = MyBase.Columns("Pur_SprinklerSet")
            Me.columndiscp = MyBase.Columns("discp")
            Me.columndisc = MyBase.Columns("disc")
            Me.columnmainitem = MyBase.Columns("mainitem")
            Me.columnPurvaSammati_Date = MyBase.Columns("PurvaSammati_Date")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBill_No = New Global.System.Data.DataColumn("Bill_No", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBill_No)
            Me.columnfarmer_name = New Global.System.Data.DataColumn("farmer_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfarmer_name)
            Me.columnIDate = New Global.System.Data.DataColumn("IDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDate)
            Me.columnVillage = New Global.System.Data.DataColumn("Village", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVillage)
            Me.columntaluka = New Global.System.Data.DataColumn("taluka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaluka)
            Me.columndist = New Global.System.Data.DataColumn("dist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndist)
            Me.columngat_no = New Global.System.Data.DataColumn("gat_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngat_no)
            Me.columnShivar = New Global.System.Data.DataColumn("Shivar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShivar)
            Me.columntot_farm_area = New Global.System.Data.DataColumn("tot_farm_area", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot_farm_area)
            Me.columntot_areaunder_drip_irr = New Global.System.Data.DataColumn("tot_areaunder_drip_irr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot_areaunder_drip_irr)
            Me.columntot_gat_area = New Global.System.Data.DataColumn("tot_gat_area", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot_gat_area)
            Me.columncomp_name = New Global.System.Data.DataColumn("comp_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomp_name)
            Me.columncrop_name = New Global.System.Data.DataColumn("crop_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncrop_name)
            Me.columnIyear = New Global.System.Data.DataColumn("Iyear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIyear)
            Me.columnfbank = New Global.System.Data.DataColumn("fbank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfbank)
            Me.columnac_no = New Global.System.Data.DataColumn("ac_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnac_no)
            Me.columntypeofsoil = New Global.System.Data.DataColumn("typeofsoil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntypeofsoil)
            Me.columnlength = New Global.System.Data.DataColumn("length", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlength)
            Me.columnwidth = New Global.System.Data.DataColumn("width", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwidth)
            Me.columnpl_per_row = New Global.System.Data.DataColumn("pl_per_row", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpl_per_row)
            Me.columnno_of_row = New Global.System.Data.DataColumn("no_of_row", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnno_of_row)
            Me.columncrop_age = New Global.System.Data.DataColumn("crop_age", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncrop_age)
            Me.columnwater_source = New Global.System.Data.DataColumn("water_source", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwater_source)
            Me.columnel_eng = New Global.System.Data.DataColumn("el_eng", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnel_eng)
            Me.columnamt = New Global.System.Data.DataColumn("amt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamt)
            Me.columnlag1 = New Global.System.Data.DataColumn("lag1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlag1)
            Me.columnlag2 = New Global.System.Data.DataColumn("lag2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlag2)
            Me.columnplant_tot = New Global.System.Data.DataColumn("plant_tot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplant_tot)
            Me.columnirr_st_date = New Global.System.Data.DataColumn("irr_st_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnirr_st_date)
            Me.columnwater_depth = New Global.System.Data.DataColumn("water_depth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwater_depth)
            Me.columndrawdown = New Global.System.Data.DataColumn("drawdown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrawdown)
            Me.columnOutletheight = New Global.System.Data.DataColumn("Outletheight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutletheight)
            Me.columnwater_avail = New Global.System.Data.DataColumn("water_avail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwater_avail)
            Me.columninterval_get_water = New Global.System.Data.DataColumn("interval_get_water", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninterval_get_water)
            Me.columnintgetw_const = New Global.System.Data.DataColumn("intgetw_const", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintgetw_const)
            Me.columnoutlet_size = New Global.System.Data.DataColumn("outlet_size", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoutlet_size)
            Me.columndriper_disc = New Global.System.Data.DataColumn("driper_disc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndriper_disc)
            Me.columninline_gr = New Global.System.Data.DataColumn("inline_gr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninline_gr)
            Me.columnReceipt_no = New Global.System.Data.DataColumn("Receipt_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt_no)
            Me.columncash_Cred = New Global.System.Data.DataColumn("cash_Cred", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncash_Cred)
            Me.columncheque_no = New Global.System.Data.DataColumn("cheque_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncheque_no)
            Me.columnjama_amt = New Global.System.Data.DataColumn("jama_amt", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjama_amt)
            Me.columnDukan_name = New Global.System.Data.DataColumn("Dukan_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDukan_name)
            Me.columndukan_Add = New Global.System.Data.DataColumn("dukan_Add", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndukan_Add)
            Me.columnBillNo = New Global.System.Data.DataColumn("BillNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillNo)
            Me.columnup_adhikari = New Global.System.Data.DataColumn("up_adhikari", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnup_adhikari)
            Me.columnAdharCardNo = New Global.System.Data.DataColumn("AdharCardNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdharCardNo)
            Me.columnmsp_qty = New Global.System.Data.DataColumn("msp_qty", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmsp_qty)
            Me.columnmsp_rate = New Global.System.Data.DataColumn("msp_rate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmsp_rate)
            Me.columnFname = New Global.System.Data.DataColumn("Fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFname)
            Me.columnHName = New Global.System.Data.DataColumn("HName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHName)
            Me.columnFCast = New Global.System.Data.DataColumn("FCast", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCast)
            Me.columngat_no1 = New Global.System.Data.DataColumn("gat_no1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngat_no1)
            Me.columngat_no2 = New Global.System.Data.DataColumn("gat_no2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngat_no2)
            Me.columngat_no3 = New Global.System.Data.DataColumn("gat_no3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngat_no3)
            Me.columnAnudan_Amt = New Global.System.Data.DataColumn("Anudan_Amt", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnudan_Amt)
            Me.columnanaudanaName = New Global.System.Data.DataColumn("anaudanaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanaudanaName)
            Me.columnDistanceofFieldfromWell = New Global.System.Data.DataColumn("DistanceofFieldfromWell", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistanceofFieldfromWell)
            Me.columnMandal_KrushiAdhi = New Global.System.Data.DataColumn("Mandal_KrushiAdhi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMandal_KrushiAdhi)
            Me.columnVargvari = New Global.System.Data.DataColumn("Vargvari", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVargvari)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnSanchPrakar = New Global.System.Data.DataColumn("SanchPrakar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanchPrakar)
            Me.columnVATP = New Global.System.Data.DataColumn("VATP", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVATP)
            Me.columnBill_Amt = New Global.System.Data.DataColumn("Bill_Amt", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBill_Amt)
            Me.columnDriper_Type = New Global.System.Data.DataColumn("Driper_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriper_Type)
            Me.columnDriper_per_Plant = New Global.System.Data.DataColumn("Driper_per_Plant", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriper_per_Plant)
            Me.columnscale1 = New Global.System.Data.DataColumn("scale1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnscale1)
            Me.columnbankBranch = New Global.System.Data.DataColumn("bankBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankBranch)
            Me.columnIfsc = New Global.System.Data.DataColumn("Ifsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIfsc)
            Me.columngat_no4 = New Global.System.Data.DataColumn("gat_no4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngat_no4)
            Me.columncrop_name2 = New Global.System.Data.DataColumn("crop_name2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncrop_name2)
            Me.columncrop_name3 = New Global.System.Data.DataColumn("crop_name3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncrop_name3)
            Me.columncrop_name4 = New Global.System.Data.DataColumn("crop_name4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncrop_name4)
            Me.columnVarsdar1 = New Global.System.Data.DataColumn("Varsdar1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVarsdar1)
            Me.columnVarsdar2 = New Global.System.Data.DataColumn("Varsdar2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVarsdar2)
            Me.columnVarsdar3 = New Global.System.Data.DataColumn("Varsdar3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVarsdar3)
            Me.columnVarsdar4 = New Global.System.Data.DataColumn("Varsdar4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVarsdar4)
            Me.columnVarsdar5 = New Global.System.Data.DataColumn("Varsdar5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVarsdar5)
            Me.columnSakshidar1 = New Global.System.Data.DataColumn("Sakshidar1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSakshidar1)
            Me.columnSakshidar2 = New Global.System.Data.DataColumn("Sakshidar2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSakshidar2)
            Me.columnVihirMalak = New Global.System.Data.DataColumn("VihirMalak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVihirMalak)
            Me.columnpipenofrom = New Global.System.Data.DataColumn("pipenofrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpipenofrom)
            Me.columnpipenoto = New Global.System.Data.DataColumn("pipenoto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpipenoto)
            Me.columnrisernofrom = New Global.System.Data.DataColumn("risernofrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrisernofrom)
            Me.columnrisernoto = New Global.System.Data.DataColumn("risernoto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrisernoto)
            Me.columnProjectType = New Global.System.Data.DataColumn("ProjectType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectType)
            Me.columnFarmerMobile = New Global.System.Data.DataColumn("FarmerMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFarmerMobile)
            Me.columnDriper_Type2 = New Global.System.Data.DataColumn("Driper_Type2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriper_Type2)
            Me.columnDriper_per_Plant2 = New Global.System.Data.DataColumn("Driper_per_Plant2", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriper_per_Plant2)
            Me.columnscale2 = New Global.System.Data.DataColumn("scale2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnscale2)
            Me.columnDriper_Type3 = New Global.System.Data.DataColumn("Driper_Type3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriper_Type3)
            Me.columnDriper_per_Plant3 = New Global.System.Data.DataColumn("Driper_per_Plant3", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriper_per_Plant3)
            Me.columnscale3 = New Global.System.Data.DataColumn("scale3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnscale3)
            Me.columnDriper_Type4 = New Global.System.Data.DataColumn("Driper_Type4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriper_Type4)
            Me.columnDriper_per_Plant4 = New Global.System.Data.DataColumn("Driper_per_Plant4", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriper_per_Plant4)
            Me.columnscale4 = New Global.System.Data.DataColumn("scale4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnscale4)
            Me.columnApplDate = New Global.System.Data.DataColumn("ApplDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplDate)
            Me.columnDCDate = New Global.System.Data.DataColumn("DCDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCDate)
            Me.columnQuotDate = New Global.System.Data.DataColumn("QuotDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuotDate)
            Me.columnRcptDate = New Global.System.Data.DataColumn("RcptDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcptDate)
            Me.columnApplicationId = New Global.System.Data.DataColumn("ApplicationId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplicationId)
            Me.columnBenificiaryId = New Global.System.Data.DataColumn("BenificiaryId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenificiaryId)
            Me.columnInst_Charges = New Global.System.Data.DataColumn("Inst_Charges", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInst_Charges)
            Me.columnInstChOn = New Global.System.Data.DataColumn("InstChOn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstChOn)
            Me.columnYojna = New Global.System.Data.DataColumn("Yojna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYojna)
            Me.columnnonisiOn = New Global.System.Data.DataColumn("nonisiOn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnonisiOn)
            Me.columnPur_Party = New Global.System.Data.DataColumn("Pur_Party", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPur_Party)
            Me.columnPur_Party_GSTN = New Global.System.Data.DataColumn("Pur_Party_GSTN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPur_Party_GSTN)
            Me.columnPur_SprinklerSet = New Global.System.Data.DataColumn("Pur_SprinklerSet", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPur_SprinklerSet)
            Me.columndiscp = New Global.System.Data.DataColumn("discp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscp)
            Me.columndisc = New Global.System.Data.DataColumn("disc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisc)
            Me.columnmainitem = New Global.System.Data.DataColumn("mainitem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmainitem)
            Me.columnPurvaSammati_Date = New Global.System.Data.DataColumn("PurvaSammati_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurvaSammati_Date)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBill_No}, true))
            Me.columnBill_No.AllowDBNull = false
            Me.columnBill_No.Unique = true
            Me.columnfarmer_name.MaxLength = 150
            Me.columnVillage.MaxLength = 100
            Me.columntaluka.MaxLength = 100
            Me.columndist.MaxLength = 100
            Me.columngat_no.MaxLength = 100
            Me.columnShivar.MaxLength = 100
            Me.columntot_farm_area.MaxLength = 10
            Me.columntot_areaunder_drip_irr.MaxLength = 10
            Me.columntot_gat_area.MaxLength = 10
            Me.columncomp_name.MaxLength = 250
            Me.columncrop_name.MaxLength = 80
            Me.columnIyear.MaxLength = 10
            Me.columnfbank.MaxLength = 250
            Me.columnac_no.MaxLength = 20
            Me.columntypeofsoil.MaxLength = 20
            Me.columnlength.MaxLength = 25
            Me.columnwidth.MaxLength = 25
            Me.columnpl_per_row.MaxLength = 25
            Me.columnno_of_row.MaxLength = 25
            Me.columncrop_age.MaxLength = 8
            Me.columnwater_source.MaxLength = 22
            Me.columnel_eng.MaxLength = 20
            Me.columnlag1.MaxLength = 25
            Me.columnlag2.MaxLength = 25
            Me.columnplant_tot.MaxLength = 25
            Me.columnwater_depth.MaxLength = 30
            Me.columndrawdown.MaxLength = 10
            Me.columnOutletheight.MaxLength = 30
            Me.columnwater_avail.MaxLength = 30
            Me.columninterval_get_water.MaxLength = 30
            Me.columnintgetw_const.MaxLength = 30
            Me.columnoutlet_size.MaxLength = 30
            Me.columndriper_disc.MaxLength = 30
            Me.columninline_gr.MaxLength = 20
            Me.columncheque_no.MaxLength = 20
            Me.columnDukan_name.MaxLength = 255
            Me.columndukan_Add.MaxLength = 200
            Me.columnBillNo.MaxLength = 30
            Me.columnup_adhikari.MaxLength = 20
            Me.columnAdharCardNo.MaxLength = 20
            Me.columnFname.MaxLength = 80
            Me.columnHName.MaxLength = 80
            Me.columnFCast.MaxLength = 50
            Me.columngat_no1.MaxLength = 20
            Me.columngat_no2.MaxLength = 20
            Me.columngat_no3.MaxLength = 20
            Me.columnanaudanaName.MaxLength = 120
            Me.columnMandal_KrushiAdhi.MaxLength = 30
            Me.columnVargvari.MaxLength = 30
            Me.columnGender.MaxLength = 20
            Me.columnSanchPrakar.MaxLength = 20
            Me.columnDriper_Type.MaxLength = 20
            Me.columnbankBranch.MaxLength = 50
            Me.columnIfsc.MaxLength = 50
            Me.columngat_no4.MaxLength = 20
            Me.columncrop_name2.MaxLength = 20
            Me.columncrop_name3.MaxLength = 20
            Me.columncrop_name4.MaxLength = 20
            Me.columnVarsdar1.MaxLength = 80
            Me.columnVarsdar2.MaxLength = 80
            Me.columnVarsdar3.MaxLength = 80
            Me.columnVarsdar4.MaxLength = 80
            Me.columnVarsdar5.MaxLength = 80
            Me.columnSakshidar1.MaxLength = 255
            Me.columnSakshidar2.MaxLength = 255
            Me.columnVihirMalak.MaxLength = 80
            Me.columnpipenofrom.MaxLength = 30
            Me.columnpipenoto.MaxLength = 30
            Me.columnrisernofrom.MaxLength = 30
            Me.columnrisernoto.MaxLength = 30
            Me.columnProjectType.MaxLength = 50
            Me.columnFarmerMobile.MaxLength = 40
            Me.columnDriper_Type2.MaxLength = 20
            Me.columnDriper_Type3.MaxLength = 20
            Me.columnDriper_Type4.MaxLength = 20
            Me.columnApplicationId.MaxLength = 25
            Me.columnBenificiaryId.MaxLength = 25
            Me.columnYojna.MaxLength = 50
            Me.columnPur_Party.MaxLength = 255
            Me.columnPur_Party_GSTN.MaxLength = 255
            Me.columnmainitem.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewIrrigRow() As IrrigRow
            Return CType(Me.NewRow,IrrigRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IrrigRow(builder)
        End Function
        
    End Class
    
End Class
