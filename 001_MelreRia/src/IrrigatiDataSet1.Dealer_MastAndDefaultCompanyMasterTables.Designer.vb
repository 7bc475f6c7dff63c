Partial Public Class IrrigatiDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Dealer_MastDataTable
        Inherits Global.System.Data.TypedTableBase(Of Dealer_MastRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDealer_Name = New Global.System.Data.DataColumn("Dealer_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealer_Name)
            Me.columnD_Add = New Global.System.Data.DataColumn("D_Add", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Add)
            Me.columnCompany_Name = New Global.System.Data.DataColumn("Company_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany_Name)
            Me.columnmlp = New Global.System.Data.DataColumn("mlp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmlp)
            Me.columnsmlp = New Global.System.Data.DataColumn("smlp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmlp)
            Me.columnlateral = New Global.System.Data.DataColumn("lateral", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlateral)
            Me.columnscreen_filt = New Global.System.Data.DataColumn("screen_filt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnscreen_filt)
            Me.columndrrepers = New Global.System.Data.DataColumn("drrepers", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrrepers)
            Me.columnGST_no = New Global.System.Data.DataColumn("GST_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST_no)
            Me.columncst_no = New Global.System.Data.DataColumn("cst_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncst_no)
            Me.columnG_F_Ebuf = New Global.System.Data.DataColumn("G_F_Ebuf", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG_F_Ebuf)
            Me.columnEbzt = New Global.System.Data.DataColumn("Ebzt", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEbzt)
            Me.columnZfbs = New Global.System.Data.DataColumn("Zfbs", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZfbs)
            Me.columnEbz = New Global.System.Data.DataColumn("Ebz", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEbz)
            Me.columnNpoui = New Global.System.Data.DataColumn("Npoui", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNpoui)
            Me.columnComposition = New Global.System.Data.DataColumn("Composition", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComposition)
            Me.columnHSNCode = New Global.System.Data.DataColumn("HSNCode", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHSNCode)
            Me.columnBankName = New Global.System.Data.DataColumn("BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankName)
            Me.columnAccount_Number = New Global.System.Data.DataColumn("Account_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount_Number)
            Me.columnIFSC_Code = New Global.System.Data.DataColumn("IFSC_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIFSC_Code)
            Me.columnr_pipe60 = New Global.System.Data.DataColumn("r_pipe60", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr_pipe60)
            Me.columnr_lat = New Global.System.Data.DataColumn("r_lat", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr_lat)
            Me.columnr_Inline = New Global.System.Data.DataColumn("r_Inline", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr_Inline)
            Me.columnr_drip = New Global.System.Data.DataColumn("r_drip", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr_drip)
            Me.columnr_Fogger = New Global.System.Data.DataColumn("r_Fogger", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr_Fogger)
            Me.columnr_endcap = New Global.System.Data.DataColumn("r_endcap", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr_endcap)
            Me.columnr_gto = New Global.System.Data.DataColumn("r_gto", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr_gto)
            Me.columnr_joiner = New Global.System.Data.DataColumn("r_joiner", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr_joiner)
            Me.columnr_microsprink = New Global.System.Data.DataColumn("r_microsprink", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr_microsprink)
            Me.columnr_fitting = New Global.System.Data.DataColumn("r_fitting", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr_fitting)
            Me.columnr_trnsp = New Global.System.Data.DataColumn("r_trnsp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr_trnsp)
            Me.columnDist = New Global.System.Data.DataColumn("Dist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDist)
            Me.columnupvibhagiyaAdhi = New Global.System.Data.DataColumn("upvibhagiyaAdhi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupvibhagiyaAdhi)
            Me.columnMachineCode = New Global.System.Data.DataColumn("MachineCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMachineCode)
            Me.columnReg_No = New Global.System.Data.DataColumn("Reg_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReg_No)
            Me.columncnt = New Global.System.Data.DataColumn("cnt", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncnt)
            Me.columnRegOption = New Global.System.Data.DataColumn("RegOption", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegOption)
            Me.columnNoofFilesoption = New Global.System.Data.DataColumn("NoofFilesoption", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoofFilesoption)
            Me.columncml_sprink_pipe = New Global.System.Data.DataColumn("cml_sprink_pipe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncml_sprink_pipe)
            Me.columncml_Nozzle = New Global.System.Data.DataColumn("cml_Nozzle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncml_Nozzle)
            Me.columncml_nipple = New Global.System.Data.DataColumn("cml_nipple", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncml_nipple)
            Me.columnpath_option = New Global.System.Data.DataColumn("path_option", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpath_option)
            Me.columnr_sprink_pipe_25 = New Global.System.Data.DataColumn("r_sprink_pipe_25", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr_sprink_pipe_25)
            Me.columnr_Nozzle = New Global.System.Data.DataColumn("r_Nozzle", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr_Nozzle)
            Me.columnr_Rizer_pipe = New Global.System.Data.DataColumn("r_Rizer_pipe", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr_Rizer_pipe)
            Me.columnr_Bend = New Global.System.Data.DataColumn("r_Bend", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr_Bend)
            Me.columnr_basebaaton = New Global.System.Data.DataColumn("r_basebaaton", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr_basebaaton)
            Me.columnr_EndCap_Sp = New Global.System.Data.DataColumn("r_EndCap_Sp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr_EndCap_Sp)
            Me.columnr_Nipple = New Global.System.Data.DataColumn("r_Nipple", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr_Nipple)
            Me.columnr_Pressureg = New Global.System.Data.DataColumn("r_Pressureg", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr_Pressureg)
            Me.columncgstP = New Global.System.Data.DataColumn("cgstP", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncgstP)
            Me.columnPrintLabel = New Global.System.Data.DataColumn("PrintLabel", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintLabel)
            Me.columnj_Ebuf = New Global.System.Data.DataColumn("j_Ebuf", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnj_Ebuf)
            Me.columnCompanyEngineer = New Global.System.Data.DataColumn("CompanyEngineer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyEngineer)
            Me.columnJurisdiction = New Global.System.Data.DataColumn("Jurisdiction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJurisdiction)
            Me.columnOwnerName = New Global.System.Data.DataColumn("OwnerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerName)
            Me.columnMyEmailId = New Global.System.Data.DataColumn("MyEmailId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMyEmailId)
            Me.columnemailidP = New Global.System.Data.DataColumn("emailidP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemailidP)
            Me.columnCompanyEmailId = New Global.System.Data.DataColumn("CompanyEmailId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyEmailId)
            Me.columnOfficerEmailId = New Global.System.Data.DataColumn("OfficerEmailId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfficerEmailId)
            Me.columnSr_No = New Global.System.Data.DataColumn("Sr_No", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSr_No)
            Me.columnFirm_Name = New Global.System.Data.DataColumn("Firm_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirm_Name)
            Me.columnDefaultSMSoff = New Global.System.Data.DataColumn("DefaultSMSoff", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultSMSoff)
            Me.columnscheme = New Global.System.Data.DataColumn("scheme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnscheme)
            Me.columnInstChargeOn = New Global.System.Data.DataColumn("InstChargeOn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstChargeOn)
            Me.columnInstCharge = New Global.System.Data.DataColumn("InstCharge", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstCharge)
            Me.columndiscFilterCML = New Global.System.Data.DataColumn("discFilterCML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscFilterCML)
            Me.columnSandFilterCML = New Global.System.Data.DataColumn("SandFilterCML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSandFilterCML)
            Me.columnsgstp = New Global.System.Data.DataColumn("sgstp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsgstp)
            Me.columndealerCode = New Global.System.Data.DataColumn("dealerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndealerCode)
            Me.columnCDKey = New Global.System.Data.DataColumn("CDKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCDKey)
            Me.columnMobNo = New Global.System.Data.DataColumn("MobNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobNo)
            Me.columnAccount_Name = New Global.System.Data.DataColumn("Account_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount_Name)
            Me.columnPokraPath = New Global.System.Data.DataColumn("PokraPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPokraPath)
            Me.columnExtra2 = New Global.System.Data.DataColumn("Extra2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra2)
            Me.columnExtra3 = New Global.System.Data.DataColumn("Extra3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra3)
            Me.columnExtra4 = New Global.System.Data.DataColumn("Extra4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra4)
            Me.columnExtra5 = New Global.System.Data.DataColumn("Extra5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra5)
            Me.columnExtra6 = New Global.System.Data.DataColumn("Extra6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra6)
            Me.columnExtra7 = New Global.System.Data.DataColumn("Extra7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtra7)
            Me.columnOrderNo = New Global.System.Data.DataColumn("OrderNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderNo)
            Me.columnmac_add = New Global.System.Data.DataColumn("mac_add", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmac_add)
            Me.columnfolder_loc = New Global.System.Data.DataColumn("folder_loc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfolder_loc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDealer_Name}, true))
            Me.columnDealer_Name.AllowDBNull = false
            Me.columnDealer_Name.Unique = true
            Me.columnDealer_Name.MaxLength = 250
            Me.columnD_Add.MaxLength = 200
            Me.columnCompany_Name.MaxLength = 100
            Me.columnmlp.MaxLength = 50
            Me.columnsmlp.MaxLength = 50
            Me.columnlateral.MaxLength = 50
            Me.columnscreen_filt.MaxLength = 50
            Me.columndrrepers.MaxLength = 50
            Me.columnGST_no.MaxLength = 50
            Me.columncst_no.MaxLength = 50
            Me.columnBankName.MaxLength = 50
            Me.columnAccount_Number.MaxLength = 50
            Me.columnIFSC_Code.MaxLength = 50
            Me.columnDist.MaxLength = 20
            Me.columnupvibhagiyaAdhi.MaxLength = 20
            Me.columnMachineCode.MaxLength = 20
            Me.columnReg_No.MaxLength = 30
            Me.columncml_sprink_pipe.MaxLength = 50
            Me.columncml_Nozzle.MaxLength = 50
            Me.columncml_nipple.MaxLength = 50
            Me.columnCompanyEngineer.MaxLength = 50
            Me.columnJurisdiction.MaxLength = 20
            Me.columnOwnerName.MaxLength = 80
            Me.columnMyEmailId.MaxLength = 50
            Me.columnemailidP.MaxLength = 12
            Me.columnCompanyEmailId.MaxLength = 50
            Me.columnOfficerEmailId.MaxLength = 50
            Me.columnFirm_Name.MaxLength = 150
            Me.columnscheme.MaxLength = 200
            Me.columndiscFilterCML.MaxLength = 50
            Me.columnSandFilterCML.MaxLength = 50
            Me.columndealerCode.MaxLength = 12
            Me.columnCDKey.MaxLength = 20
            Me.columnMobNo.MaxLength = 11
            Me.columnAccount_Name.MaxLength = 150
            Me.columnPokraPath.MaxLength = 50
            Me.columnExtra2.MaxLength = 50
            Me.columnExtra3.MaxLength = 50
            Me.columnExtra4.MaxLength = 50
            Me.columnExtra5.MaxLength = 50
            Me.columnExtra6.MaxLength = 50
            Me.columnExtra7.MaxLength = 50
            Me.columnOrderNo.MaxLength = 80
            Me.columnmac_add.MaxLength = 255
            Me.columnfolder_loc.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewDealer_MastRow() As Dealer_MastRow
            Return CType(Me.NewRow,Dealer_MastRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Dealer_MastRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Dealer_MastRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Dealer_MastRowChanged(Me, New Dealer_MastRowChangeEvent(CType(e.Row,Dealer_MastRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Dealer_MastRowChanging(Me, New Dealer_MastRowChangeEvent(CType(e.Row,Dealer_MastRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Dealer_MastRowDeleted(Me, New Dealer_MastRowChangeEvent(CType(e.Row,Dealer_MastRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Dealer_MastRowDeleting(Me, New Dealer_MastRowChangeEvent(CType(e.Row,Dealer_MastRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDealer_MastRow(ByVal row As Dealer_MastRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As IrrigatiDataSet1 = New IrrigatiDataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Dealer_MastDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class default_company_masterDataTable
        Inherits Global.System.Data.TypedTableBase(Of default_company_masterRow)
        
        Private columnSr_No As Global.System.Data.DataColumn
        
        Private columncompany_name As Global.System.Data.DataColumn
        
        Private columnstate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "default_company_master"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Sr_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSr_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property company_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompany_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property stateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As default_company_masterRow
            Get
                Return CType(Me.Rows(index),default_company_masterRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event default_company_masterRowChanging As default_company_masterRowChangeEventHandler
        
    End Class
    
End Class
