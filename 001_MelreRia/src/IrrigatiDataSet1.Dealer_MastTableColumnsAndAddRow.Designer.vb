Partial Public Class IrrigatiDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Dealer_MastDataTable
        Inherits Global.System.Data.TypedTableBase(Of Dealer_MastRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Firm_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirm_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultSMSoffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultSMSoff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property schemeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnscheme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InstChargeOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstChargeOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InstChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property discFilterCMLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiscFilterCML
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SandFilterCMLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSandFilterCML
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sgstpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsgstp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dealerCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndealerCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CDKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCDKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MobNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Account_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PokraPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPokraPath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Extra2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Extra3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Extra4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Extra5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Extra6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Extra7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtra7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mac_addColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmac_add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property folder_locColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfolder_loc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Dealer_MastRow
            Get
                Return CType(Me.Rows(index),Dealer_MastRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddDealer_MastRow(ByVal row As Dealer_MastRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDealer_MastRow(ByVal Dealer_Name As String, ByVal D_Add As String, ByVal Company_Name As String, ByVal mlp As String, ByVal smlp As String, ByVal lateral As String, ByVal screen_filt As String, ByVal drrepers As String, ByVal GST_no As String, ByVal cst_no As String, ByVal G_F_Ebuf As Date, ByVal Ebzt As Short, ByVal Zfbs As Short, ByVal Ebz As Short, ByVal Npoui As Short, ByVal Composition As Boolean, ByVal HSNCode As Boolean, ByVal BankName As String, ByVal Account_Number As String, ByVal IFSC_Code As String, ByVal r_pipe60 As Single, ByVal r_lat As Single, ByVal r_Inline As Single, ByVal r_drip As Single, ByVal r_Fogger As Single, ByVal r_endcap As Single, ByVal r_gto As Single, ByVal r_joiner As Single, ByVal r_microsprink As Single, ByVal r_fitting As Single, ByVal r_trnsp As Single, ByVal Dist As String, ByVal upvibhagiyaAdhi As String, ByVal MachineCode As String, ByVal Reg_No As String, ByVal cnt As Byte, ByVal RegOption As Byte, ByVal NoofFilesoption As Byte, ByVal cml_sprink_pipe As String, ByVal cml_Nozzle As String, ByVal cml_nipple As String, ByVal path_option As Byte, ByVal r_sprink_pipe_25 As Single, ByVal r_Nozzle As Single, ByVal r_Rizer_pipe As Single, ByVal r_Bend As Single, ByVal r_basebaaton As Single, ByVal r_EndCap_Sp As Single, ByVal r_Nipple As Single, ByVal r_Pressureg As Single, ByVal cgstP As Single, ByVal PrintLabel As Boolean, ByVal j_Ebuf As Date, ByVal CompanyEngineer As String, ByVal Jurisdiction As String, ByVal OwnerName As String, ByVal MyEmailId As String, ByVal emailidP As String, ByVal CompanyEmailId As String, ByVal OfficerEmailId As String, ByVal Sr_No As Integer, ByVal Firm_Name As String, ByVal DefaultSMSoff As Boolean, ByVal scheme As String, ByVal InstChargeOn As Boolean, ByVal InstCharge As Single, ByVal discFilterCML As String, ByVal SandFilterCML As String, ByVal sgstp As Single, ByVal dealerCode As String, ByVal CDKey As String, ByVal MobNo As String, ByVal Account_Name As String, ByVal PokraPath As String, ByVal Extra2 As String, ByVal Extra3 As String, ByVal Extra4 As String, ByVal Extra5 As String, ByVal Extra6 As String, ByVal Extra7 As String, ByVal OrderNo As String, ByVal mac_add As String, ByVal folder_loc As String) As Dealer_MastRow
            Dim rowDealer_MastRow As Dealer_MastRow = CType(Me.NewRow,Dealer_MastRow)
            Dim columnValuesArray() As Object = New Object() {Dealer_Name, D_Add, Company_Name, mlp, smlp, lateral, screen_filt, drrepers, GST_no, cst_no, G_F_Ebuf, Ebzt, Zfbs, Ebz, Npoui, Composition, HSNCode, BankName, Account_Number, IFSC_Code, r_pipe60, r_lat, r_Inline, r_drip, r_Fogger, r_endcap, r_gto, r_joiner, r_microsprink, r_fitting, r_trnsp, Dist, upvibhagiyaAdhi, MachineCode, Reg_No, cnt, RegOption, NoofFilesoption, cml_sprink_pipe, cml_Nozzle, cml_nipple, path_option, r_sprink_pipe_25, r_Nozzle, r_Rizer_pipe, r_Bend, r_basebaaton, r_EndCap_Sp, r_Nipple, r_Pressureg, cgstP, PrintLabel, j_Ebuf, CompanyEngineer, Jurisdiction, OwnerName, MyEmailId, emailidP, CompanyEmailId, OfficerEmailId, Sr_No, Firm_Name, DefaultSMSoff, scheme, InstChargeOn, InstCharge, discFilterCML, SandFilterCML, sgstp, dealerCode, CDKey, MobNo, Account_Name, PokraPath, Extra2, Extra3, Extra4, Extra5, Extra6, Extra7, OrderNo, mac_add, folder_loc}
            rowDealer_MastRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDealer_MastRow)
            Return rowDealer_MastRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByDealer_Name(ByVal Dealer_Name As String) As Dealer_MastRow
            Return CType(Me.Rows.Find(New Object() {Dealer_Name}),Dealer_MastRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Dealer_MastDataTable = CType(MyBase.Clone,Dealer_MastDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Dealer_MastDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDealer_Name = MyBase.Columns("Dealer_Name")
            Me.columnD_Add = MyBase.Columns("D_Add")
            Me.columnCompany_Name = MyBase.Columns("Company_Name")
            Me.columnmlp = MyBase.Columns("mlp")
            Me.columnsmlp = MyBase.Columns("smlp")
            Me.columnlateral = MyBase.Columns("lateral")
            Me.columnscreen_filt = MyBase.Columns("screen_filt")
            Me.columndrrepers = MyBase.Columns("drrepers")
            Me.columnGST_no = MyBase.Columns("GST_no")
            Me.columncst_no = MyBase.Columns("cst_no")
            Me.columnG_F_Ebuf = MyBase.Columns("G_F_Ebuf")
            Me.columnEbzt = MyBase.Columns("Ebzt")
            Me.columnZfbs = MyBase.Columns("Zfbs")
            Me.columnEbz = MyBase.Columns("Ebz")
            Me.columnNpoui = MyBase.Columns("Npoui")
            Me.columnComposition = MyBase.Columns("Composition")
            Me.columnHSNCode = MyBase.Columns("HSNCode")
            Me.columnBankName = MyBase.Columns("BankName")
            Me.columnAccount_Number = MyBase.Columns("Account_Number")
            Me.columnIFSC_Code = MyBase.Columns("IFSC_Code")
            Me.columnr_pipe60 = MyBase.Columns("r_pipe60")
            Me.columnr_lat = MyBase.Columns("r_lat")
            Me.columnr_Inline = MyBase.Columns("r_Inline")
            Me.columnr_drip = MyBase.Columns("r_drip")
            Me.columnr_Fogger = MyBase.Columns("r_Fogger")
            Me.columnr_endcap = MyBase.Columns("r_endcap")
            Me.columnr_gto = MyBase.Columns("r_gto")
            Me.columnr_joiner = MyBase.Columns("r_joiner")
            Me.columnr_microsprink = MyBase.Columns("r_microsprink")
            Me.columnr_fitting = MyBase.Columns("r_fitting")
            Me.columnr_trnsp = MyBase.Columns("r_trnsp")
            Me.columnDist = MyBase.Columns("Dist")
            Me.columnupvibhagiyaAdhi = MyBase.Columns("upvibhagiyaAdhi")
            Me.columnMachineCode = MyBase.Columns("MachineCode")
            Me.columnReg_No = MyBase.Columns("Reg_No")
            Me.columncnt = MyBase.Columns("cnt")
            Me.columnRegOption = MyBase.Columns("RegOption")
            Me.columnNoofFilesoption = MyBase.Columns("NoofFilesoption")
            Me.columncml_sprink_pipe = MyBase.Columns("cml_sprink_pipe")
            Me.columncml_Nozzle = MyBase.Columns("cml_Nozzle")
            Me.columncml_nipple = MyBase.Columns("cml_nipple")
            Me.columnpath_option = MyBase.Columns("path_option")
            Me.columnr_sprink_pipe_25 = MyBase.Columns("r_sprink_pipe_25")
            Me.columnr_Nozzle = MyBase.Columns("r_Nozzle")
            Me.columnr_Rizer_pipe = MyBase.Columns("r_Rizer_pipe")
            Me.columnr_Bend = MyBase.Columns("r_Bend")
            Me.columnr_basebaaton = MyBase.Columns("r_basebaaton")
            Me.columnr_EndCap_Sp = MyBase.Columns("r_EndCap_Sp")
            Me.columnr_Nipple = MyBase.Columns("r_Nipple")
            Me.columnr_Pressureg = MyBase.Columns("r_Pressureg")
            Me.columncgstP = MyBase.Columns("cgstP")
            Me.columnPrintLabel = MyBase.Columns("PrintLabel")
            Me.columnj_Ebuf = MyBase.Columns("j_Ebuf")
            Me.columnCompanyEngineer = MyBase.Columns("CompanyEngineer")
            Me.columnJurisdiction = MyBase.Columns("Jurisdiction")
            Me.columnOwnerName = MyBase.Columns("OwnerName")
            Me.columnMyEmailId = MyBase.Columns("MyEmailId")
            Me.columnemailidP = MyBase.Columns("emailidP")
            Me.columnCompanyEmailId = MyBase.Columns("CompanyEmailId")
            Me.columnOfficerEmailId = MyBase.Columns("OfficerEmailId")
            Me.columnSr_No = MyBase.Columns("Sr_No")
            Me.columnFirm_Name = MyBase.Columns("Firm_Name")
            Me.columnDefaultSMSoff = MyBase.Columns("DefaultSMSoff")
            Me.columnscheme = MyBase.Columns("scheme")
            Me.columnInstChargeOn = MyBase.Columns("InstChargeOn")
            Me.columnInstCharge = MyBase.Columns("InstCharge")
            Me.columndiscFilterCML = MyBase.Columns("discFilterCML")
            Me.columnSandFilterCML = MyBase.Columns("SandFilterCML")
            Me.columnsgstp = MyBase.Columns("sgstp")
            Me.columndealerCode = MyBase.Columns("dealerCode")
            Me.columnCDKey = MyBase.Columns("CDKey")
            Me.columnMobNo = MyBase.Columns("MobNo")
            Me.columnAccount_Name = MyBase.Columns("Account_Name")
            Me.columnPokraPath = MyBase.Columns("PokraPath")
            Me.columnExtra2 = MyBase.Columns("Extra2")
            Me.columnExtra3 = MyBase.Columns("Extra3")
            Me.columnExtra4 = MyBase.Columns("Extra4")
            Me.columnExtra5 = MyBase.Columns("Extra5")
            Me.columnExtra6 = MyBase.Columns("Extra6")
            Me.columnExtra7 = MyBase.Columns("Extra7")
            Me.columnOrderNo = MyBase.Columns("OrderNo")
            Me.columnmac_add = MyBase.Columns("mac_add")
            Me.columnfolder_loc = MyBase.Columns("folder_loc")
        End Sub
        
    End Class
    
End Class
