Namespace IrrigatiDataSet1TableAdapters
    
    Partial Public Class IrrigTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.IrrigatiConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Bill_No, farmer_name, IDate, Village, taluka, dist, gat_no, Shivar, tot_fa"& _ 
                "rm_area, tot_areaunder_drip_irr, tot_gat_area, comp_name, crop_name, Iyear, fban"& _ 
                "k, ac_no, typeofsoil, length, width, pl_per_row, no_of_row, crop_age, water_sour"& _ 
                "ce, el_eng, amt, lag1, lag2, plant_tot, irr_st_date, water_depth, drawdown, Outl"& _ 
                "etheight, water_avail, interval_get_water, intgetw_const, outlet_size, driper_di"& _ 
                "sc, inline_gr, Receipt_no, cash_Cred, cheque_no, jama_amt, Dukan_name, dukan_Add"& _ 
                ", BillNo, up_adhikari, AdharCardNo, msp_qty, msp_rate, Fname, HName, FCast, gat_"& _ 
                "no1, gat_no2, gat_no3, Anudan_Amt, anaudanaName, DistanceofFieldfromWell, Mandal"& _ 
                "_KrushiAdhi, Vargvari, Gender, SanchPrakar, VATP, Bill_Amt, Driper_Type, Driper_"& _ 
                "per_Plant, scale1, bankBranch, Ifsc, gat_no4, crop_name2, crop_name3, crop_name4"& _ 
                ", Varsdar1, Varsdar2, Varsdar3, Varsdar4, Varsdar5, Sakshidar1, Sakshidar2, Vihir"& _ 
                "Malak, pipenofrom, pipenoto, risernofrom, risernoto, ProjectType, FarmerMobile, "& _ 
                "Driper_Type2, Driper_per_Plant2, scale2, Driper_Type3, Driper_per_Plant3, scale3"& _ 
                ", Driper_Type4, Driper_per_Plant4, scale4, ApplDate, DCDate, QuotDate, RcptDate,"& _ 
                " ApplicationId, BenificiaryId, Inst_Charges, InstChOn, Yojna, nonisiOn, Pur_Part"& _ 
                "y, Pur_Party_GSTN, Pur_SprinklerSet, discp, disc, mainitem, PurvaSammati_Date FRO"& _ 
                "M Irrig"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As IrrigatiDataSet1.IrrigDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As IrrigatiDataSet1.IrrigDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As IrrigatiDataSet1.IrrigDataTable = New IrrigatiDataSet1.IrrigDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As IrrigatiDataSet1.IrrigDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As IrrigatiDataSet1) As Integer
            Return Me.Adapter.Update(dataSet, "Irrig")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
