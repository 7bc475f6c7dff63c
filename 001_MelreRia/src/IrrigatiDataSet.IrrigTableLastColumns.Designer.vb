Partial Public Class IrrigatiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IrrigDataTable
        Inherits Global.System.Data.TypedTableBase(Of IrrigRow)
        
        Private columnmsp_qty As Global.System.Data.DataColumn
        
        Private columnmsp_rate As Global.System.Data.DataColumn
        
        Private columnFname As Global.System.Data.DataColumn
        
        Private columnHName As Global.System.Data.DataColumn
        
        Private columnFCast As Global.System.Data.DataColumn
        
        Private columngat_no1 As Global.System.Data.DataColumn
        
        Private columngat_no2 As Global.System.Data.DataColumn
        
        Private columngat_no3 As Global.System.Data.DataColumn
        
        Private columnAnudan_Amt As Global.System.Data.DataColumn
        
        Private columnanaudanaName As Global.System.Data.DataColumn
        
        Private columnDistanceofFieldfromWell As Global.System.Data.DataColumn
        
        Private columnMandal_KrushiAdhi As Global.System.Data.DataColumn
        
        Private columnVargvari As Global.System.Data.DataColumn
        
        Private columnGender As Global.System.Data.DataColumn
        
        Private columnSanchPrakar As Global.System.Data.DataColumn
        
        Private columnVATP As Global.System.Data.DataColumn
        
        Private columnBill_Amt As Global.System.Data.DataColumn
        
        Private columnDriper_Type As Global.System.Data.DataColumn
        
        Private columnDriper_per_Plant As Global.System.Data.DataColumn
        
        Private columnscale1 As Global.System.Data.DataColumn
        
        Private columnbankBranch As Global.System.Data.DataColumn
        
        Private columnIfsc As Global.System.Data.DataColumn
        
        Private columngat_no4 As Global.System.Data.DataColumn
        
        Private columncrop_name2 As Global.System.Data.DataColumn
        
        Private columncrop_name3 As Global.System.Data.DataColumn
        
        Private columncrop_name4 As Global.System.Data.DataColumn
        
        Private columnVarsdar1 As Global.System.Data.DataColumn
        
        Private columnVarsdar2 As Global.System.Data.DataColumn
        
        Private columnVarsdar3 As Global.System.Data.DataColumn
        
        Private columnVarsdar4 As Global.System.Data.DataColumn
        
        Private columnVarsdar5 As Global.System.Data.DataColumn
        
        Private columnSakshidar1 As Global.System.Data.DataColumn
        
        Private columnSakshidar2 As Global.System.Data.DataColumn
        
        Private columnVihirMalak As Global.System.Data.DataColumn
        
        Private columnpipenofrom As Global.System.Data.DataColumn
        
        Private columnpipenoto As Global.System.Data.DataColumn
        
        Private columnrisernofrom As Global.System.Data.DataColumn
        
        Private columnrisernoto As Global.System.Data.DataColumn
        
        Private columnProjectType As Global.System.Data.DataColumn
        
        Private columnFarmerMobile As Global.System.Data.DataColumn
        
        Private columnDriper_Type2 As Global.System.Data.DataColumn
        
        Private columnDriper_per_Plant2 As Global.System.Data.DataColumn
        
        Private columnscale2 As Global.System.Data.DataColumn
        
        Private columnDriper_Type3 As Global.System.Data.DataColumn
        
        Private columnDriper_per_Plant3 As Global.System.Data.DataColumn
        
        Private columnscale3 As Global.System.Data.DataColumn
        
        Private columnDriper_Type4 As Global.System.Data.DataColumn
        
        Private columnDriper_per_Plant4 As Global.System.Data.DataColumn
        
        Private columnscale4 As Global.System.Data.DataColumn
        
        Private columnApplDate As Global.System.Data.DataColumn
        
        Private columnDCDate As Global.System.Data.DataColumn
        
        Private columnQuotDate As Global.System.Data.DataColumn
        
        Private columnRcptDate As Global.System.Data.DataColumn
        
        Private columnApplicationId As Global.System.Data.DataColumn
        
        Private columnBenificiaryId As Global.System.Data.DataColumn
        
        Private columnInst_Charges As Global.System.Data.DataColumn
        
        Private columnInstChOn As Global.System.Data.DataColumn
        
        Private columnYojna As Global.System.Data.DataColumn
        
        Private columnnonisiOn As Global.System.Data.DataColumn
        
        Private columnPur_Party As Global.System.Data.DataColumn
        
        Private columnPur_Party_GSTN As Global.System.Data.DataColumn
        
        Private columnPur_SprinklerSet As Global.System.Data.DataColumn
        
        Private columndiscp As Global.System.Data.DataColumn
        
        Private columndisc As Global.System.Data.DataColumn
        
        Private columnmainitem As Global.System.Data.DataColumn
        
        Private columnPurvaSammati_No As Global.System.Data.DataColumn
        
        Private columnPurvaSammati_Date As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property msp_qtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmsp_qty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property msp_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmsp_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FCastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property gat_no1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngat_no1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property gat_no2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngat_no2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property gat_no3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngat_no3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Anudan_AmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnudan_Amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property anaudanaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanaudanaName
            End Get
        End Property
        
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
        Public ReadOnly Property PurvaSammati_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurvaSammati_No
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event IrrigRowChanging As IrrigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event IrrigRowChanged As IrrigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event IrrigRowDeleting As IrrigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event IrrigRowDeleted As IrrigRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddIrrigRow(ByVal row As IrrigRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
