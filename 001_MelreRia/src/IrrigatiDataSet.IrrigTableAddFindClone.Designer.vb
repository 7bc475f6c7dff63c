Option Strict Off
Option Explicit On

Partial Public Class IrrigatiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IrrigDataTable
        Inherits Global.System.Data.TypedTableBase(Of IrrigRow)
        
        Private columnBill_No As Global.System.Data.DataColumn
        
        Private columnfarmer_name As Global.System.Data.DataColumn
        
        Private columnIDate As Global.System.Data.DataColumn
        
        Private columnVillage As Global.System.Data.DataColumn
        
        Private columntaluka As Global.System.Data.DataColumn
        
        Private columndist As Global.System.Data.DataColumn
        
        Private columngat_no As Global.System.Data.DataColumn
        
        Private columnShivar As Global.System.Data.DataColumn
        
        Private columntot_farm_area As Global.System.Data.DataColumn
        
        Private columntot_areaunder_drip_irr As Global.System.Data.DataColumn
        
        Private columntot_gat_area As Global.System.Data.DataColumn
        
        Private columncomp_name As Global.System.Data.DataColumn
        
        Private columncrop_name As Global.System.Data.DataColumn
        
        Private columnIyear As Global.System.Data.DataColumn
        
        Private columnfbank As Global.System.Data.DataColumn
        
        Private columnac_no As Global.System.Data.DataColumn
        
        Private columntypeofsoil As Global.System.Data.DataColumn
        
        Private columnlength As Global.System.Data.DataColumn
        
        Private columnwidth As Global.System.Data.DataColumn
        
        Private columnpl_per_row As Global.System.Data.DataColumn
        
        Private columnno_of_row As Global.System.Data.DataColumn
        
        Private columncrop_age As Global.System.Data.DataColumn
        
        Private columnwater_source As Global.System.Data.DataColumn
        
        Private columnel_eng As Global.System.Data.DataColumn
        
        Private columnamt As Global.System.Data.DataColumn
        
        Private columnlag1 As Global.System.Data.DataColumn
        
        Private columnlag2 As Global.System.Data.DataColumn
        
        Private columnplant_tot As Global.System.Data.DataColumn
        
        Private columnirr_st_date As Global.System.Data.DataColumn
        
        Private columnwater_depth As Global.System.Data.DataColumn
        
        Private columndrawdown As Global.System.Data.DataColumn
        
        Private columnOutletheight As Global.System.Data.DataColumn
        
        Private columnwater_avail As Global.System.Data.DataColumn
        
        Private columninterval_get_water As Global.System.Data.DataColumn
        
        Private columnintgetw_const As Global.System.Data.DataColumn
        
        Private columnoutlet_size As Global.System.Data.DataColumn
        
        Private columndriper_disc As Global.System.Data.DataColumn
        
        Private columninline_gr As Global.System.Data.DataColumn
        
        Private columnReceipt_no As Global.System.Data.DataColumn
        
        Private columncash_Cred As Global.System.Data.DataColumn
        
        Private columncheque_no As Global.System.Data.DataColumn
        
        Private columnjama_amt As Global.System.Data.DataColumn
        
        Private columnDukan_name As Global.System.Data.DataColumn
        
        Private columndukan_Add As Global.System.Data.DataColumn
        
        Private columnBillNo As Global.System.Data.DataColumn
        
        Private columnup_adhikari As Global.System.Data.DataColumn
        
        Private columnAdharCardNo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddIrrigRow( _
                    ByVal Bill_No As Integer,  _
                    ByVal farmer_name As String,  _
                    ByVal IDate As Date,  _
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
                    ByVal amt As Double,  _
                    ByVal lag1 As String,  _
                    ByVal lag2 As String,  _
                    ByVal plant_tot As String,  _
                    ByVal irr_st_date As Date,  _
                    ByVal water_depth As String,  _
                    ByVal drawdown As String,  _
                    ByVal Outletheight As String,  _
                    ByVal water_avail As String,  _
                    ByVal interval_get_water As String,  _
                    ByVal intgetw_const As String,  _
                    ByVal outlet_size As String,  _
                    ByVal driper_disc As String,  _
                    ByVal inline_gr As String,  _
                    ByVal Receipt_no As Integer,  _
                    ByVal cash_Cred As Boolean,  _
                    ByVal cheque_no As String,  _
                    ByVal jama_amt As Single,  _
                    ByVal Dukan_name As String,  _
                    ByVal dukan_Add As String,  _
                    ByVal BillNo As String,  _
                    ByVal up_adhikari As String,  _
                    ByVal AdharCardNo As String,  _
                    ByVal msp_qty As Single,  _
                    ByVal msp_rate As Single,  _
                    ByVal Fname As String,  _
                    ByVal HName As String,  _
                    ByVal FCast As String,  _
                    ByVal gat_no1 As String,  _
                    ByVal gat_no2 As String,  _
                    ByVal gat_no3 As String,  _
                    ByVal Anudan_Amt As Single,  _
                    ByVal anaudanaName As String,  _
                    ByVal DistanceofFieldfromWell As Single,  _
                    ByVal Mandal_KrushiAdhi As String,  _
                    ByVal Vargvari As String,  _
                    ByVal Gender As String,  _
                    ByVal SanchPrakar As String,  _
                    ByVal VATP As Single,  _
                    ByVal Bill_Amt As Single,  _
                    ByVal Driper_Type As String,  _
                    ByVal Driper_per_Plant As Byte,  _
                    ByVal scale1 As Single,  _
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
                    ByVal Driper_per_Plant2 As Byte,  _
                    ByVal scale2 As Single,  _
                    ByVal Driper_Type3 As String,  _
                    ByVal Driper_per_Plant3 As Byte,  _
                    ByVal scale3 As Single,  _
                    ByVal Driper_Type4 As String,  _
                    ByVal Driper_per_Plant4 As Byte,  _
                    ByVal scale4 As Single,  _
                    ByVal ApplDate As Date,  _
                    ByVal DCDate As Date,  _
                    ByVal QuotDate As Date,  _
                    ByVal RcptDate As Date,  _
                    ByVal ApplicationId As String,  _
                    ByVal BenificiaryId As String,  _
                    ByVal Inst_Charges As Single,  _
                    ByVal InstChOn As Boolean,  _
                    ByVal Yojna As String,  _
                    ByVal nonisiOn As Boolean,  _
                    ByVal Pur_Party As String,  _
                    ByVal Pur_Party_GSTN As String,  _
                    ByVal Pur_SprinklerSet As Byte,  _
                    ByVal discp As Single,  _
                    ByVal disc As Single,  _
                    ByVal mainitem As String,  _
                    ByVal PurvaSammati_No As String,  _
                    ByVal PurvaSammati_Date As Date) As IrrigRow
            Dim rowIrrigRow As IrrigRow = CType(Me.NewRow,IrrigRow)
            Dim columnValuesArray() As Object = New Object() {Bill_No, farmer_name, IDate, Village, taluka, dist, gat_no, Shivar, tot_farm_area, tot_areaunder_drip_irr, tot_gat_area, comp_name, crop_name, Iyear, fbank, ac_no, typeofsoil, length, width, pl_per_row, no_of_row, crop_age, water_source, el_eng, amt, lag1, lag2, plant_tot, irr_st_date, water_depth, drawdown, Outletheight, water_avail, interval_get_water, intgetw_const, outlet_size, driper_disc, inline_gr, Receipt_no, cash_Cred, cheque_no, jama_amt, Dukan_name, dukan_Add, BillNo, up_adhikari, AdharCardNo, msp_qty, msp_rate, Fname, HName, FCast, gat_no1, gat_no2, gat_no3, Anudan_Amt, anaudanaName, DistanceofFieldfromWell, Mandal_KrushiAdhi, Vargvari, Gender, SanchPrakar, VATP, Bill_Amt, Driper_Type, Driper_per_Plant, scale1, bankBranch, Ifsc, gat_no4, crop_name2, crop_name3, crop_name4, Varsdar1, Varsdar2, Varsdar3, Varsdar4, Varsdar5, Sakshidar1, Sakshidar2, VihirMalak, pipenofrom, pipenoto, risernofrom, risernoto, ProjectType, FarmerMobile, Driper_Type2, Driper_per_Plant2, scale2, Driper_Type3, Driper_per_Plant3, scale3, Driper_Type4, Driper_per_Plant4, scale4, ApplDate, DCDate, QuotDate, RcptDate, ApplicationId, BenificiaryId, Inst_Charges, InstChOn, Yojna, nonisiOn, Pur_Party, Pur_Party_GSTN, Pur_SprinklerSet, discp, disc, mainitem, PurvaSammati_No, PurvaSammati_Date}
            rowIrrigRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIrrigRow)
            Return rowIrrigRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByBill_No(ByVal Bill_No As Integer) As IrrigRow
            Return CType(Me.Rows.Find(New Object() {Bill_No}),IrrigRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IrrigDataTable = CType(MyBase.Clone,IrrigDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IrrigDataTable()
        End Function
        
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
            Me.columnPurvaSammati_No = MyBase.Columns("PurvaSammati_No")
            Me.columnPurvaSammati_Date = MyBase.Columns("PurvaSammati_Date")
        End Sub
        
    End Class
    
End Class
