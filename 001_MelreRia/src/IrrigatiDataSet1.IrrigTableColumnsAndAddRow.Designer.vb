Option Strict Off
Option Explicit On

Partial Public Class IrrigatiDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IrrigDataTable
        Inherits Global.System.Data.TypedTableBase(Of IrrigRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DistanceofFieldfromWellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistanceofFieldfromWell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Mandal_KrushiAdhiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMandal_KrushiAdhi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VargvariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVargvari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SanchPrakarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanchPrakar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VATPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVATP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Bill_AmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBill_Amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Driper_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriper_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Driper_per_PlantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriper_per_Plant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property scale1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnscale1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property bankBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbankBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IfscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIfsc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property gat_no4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngat_no4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property crop_name2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncrop_name2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property crop_name3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncrop_name3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property crop_name4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncrop_name4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Varsdar1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVarsdar1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Varsdar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVarsdar2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Varsdar3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVarsdar3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Varsdar4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVarsdar4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Varsdar5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVarsdar5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sakshidar1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSakshidar1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sakshidar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSakshidar2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VihirMalakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVihirMalak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pipenofromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpipenofrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pipenotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpipenoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property risernofromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrisernofrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property risernotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrisernoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProjectTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FarmerMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFarmerMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Driper_Type2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriper_Type2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Driper_per_Plant2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriper_per_Plant2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property scale2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnscale2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Driper_Type3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriper_Type3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Driper_per_Plant3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriper_per_Plant3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property scale3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnscale3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Driper_Type4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriper_Type4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Driper_per_Plant4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriper_per_Plant4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property scale4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnscale4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApplDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DCDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuotDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuotDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RcptDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcptDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApplicationIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplicationId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BenificiaryIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBenificiaryId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Inst_ChargesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInst_Charges
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InstChOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstChOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property YojnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYojna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nonisiOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnonisiOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Pur_PartyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPur_Party
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Pur_Party_GSTNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPur_Party_GSTN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Pur_SprinklerSetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPur_SprinklerSet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property discpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiscp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property discColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndisc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mainitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmainitem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurvaSammati_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurvaSammati_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As IrrigRow
            Get
                Return CType(Me.Rows(index),IrrigRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddIrrigRow(ByVal row As IrrigRow)
            Me.Rows.Add(row)
        End Sub
        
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
                    ByVal PurvaSammati_Date As Date) As IrrigRow
            Dim rowIrrigRow As IrrigRow = CType(Me.NewRow,IrrigRow)
            Dim columnValuesArray() As Object = New Object() {Bill_No, farmer_name, IDate, Village, taluka, dist, gat_no, Shivar, tot_farm_area, tot_areaunder_drip_irr, tot_gat_area, comp_name, crop_name, Iyear, fbank, ac_no, typeofsoil, length, width, pl_per_row, no_of_row, crop_age, water_source, el_eng, amt, lag1, lag2, plant_tot, irr_st_date, water_depth, drawdown, Outletheight, water_avail, interval_get_water, intgetw_const, outlet_size, driper_disc, inline_gr, Receipt_no, cash_Cred, cheque_no, jama_amt, Dukan_name, dukan_Add, BillNo, up_adhikari, AdharCardNo, msp_qty, msp_rate, Fname, HName, FCast, gat_no1, gat_no2, gat_no3, Anudan_Amt, anaudanaName, DistanceofFieldfromWell, Mandal_KrushiAdhi, Vargvari, Gender, SanchPrakar, VATP, Bill_Amt, Driper_Type, Driper_per_Plant, scale1, bankBranch, Ifsc, gat_no4, crop_name2, crop_name3, crop_name4, Varsdar1, Varsdar2, Varsdar3, Varsdar4, Varsdar5, Sakshidar1, Sakshidar2, VihirMalak, pipenofrom, pipenoto, risernofrom, risernoto, ProjectType, FarmerMobile, Driper_Type2, Driper_per_Plant2, scale2, Driper_Type3, Driper_per_Plant3, scale3, Driper_Type4, Driper_per_Plant4, scale4, ApplDate, DCDate, QuotDate, RcptDate, ApplicationId, BenificiaryId, Inst_Charges, InstChOn, Yojna, nonisiOn, Pur_Party, Pur_Party_GSTN, Pur_SprinklerSet, discp, disc, mainitem, PurvaSammati_Date}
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
        
    End Class
    
End Class
