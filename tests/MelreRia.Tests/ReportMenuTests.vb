Imports Xunit

''' <summary>
''' The report menus of MDIParent1's "सर्व रिपोर्टस" mode: menu item -> frm_PreReport -> Btn_ShowReport ->
''' frm_ReportsRegister -> the report viewer, on records that each test saves first; and the open-records
''' report of frm_open.
''' </summary>
Public Class ReportMenuTests

    ''' <summary>
    ''' The company name goes into every saved record and bill line; the ५-क and १६-अ annexures are
    ''' expected to show it in place of the supplier.
    ''' </summary>
    Private Const Company As String = "Sample Irrigation Company"

    ''' <summary>
    ''' Saves a record of the test dealer as MDIParent1's Save writes it (the date with its time of day, the
    ''' financial year in Iyear, the mode's title in ProjectType), then the given columns and its bill lines
    ''' (item, size, quantity, amount; GST 18%).
    ''' </summary>
    Private Shared Sub SaveRecord(program As TestProgram, billNo As Integer, projectType As String, saved As Date, columns As String, ParamArray lines As Object()())
        ' The financial year starts in April: 10 May 2024 gives 2024, so "2024-25". 31 March 2025
        ' also gives 2024. 15 March 2024 gives 2023, so "2023-24", which keeps that record out of
        ' the 2024-25 reports.
        Dim fy As Integer = If(saved.Month >= 4, saved.Year, saved.Year - 1)
        ' The insert sets only the fixed columns, with zero for nonisiOn, disc and Inst_Charges.
        ' The date keeps its time of day, so a date given alone is stored at midnight. Values are
        ' pasted into the SQL text, so the strings passed in must not hold a single quote.
        program.Sql("INSERT INTO Irrig (Bill_No, IDate, Iyear, Dukan_name, ProjectType, comp_name, nonisiOn, disc, Inst_Charges) VALUES (" &
                    billNo & ", '" & saved.ToString("yyyy-MM-dd HH:mm:ss") & "', '" & fy & "-" & (fy + 1) Mod 100 & "', 'Test Dealer', '" & projectType & "', '" & Company & "', 0, 0, 0)")
        ' The caller's SET list runs as a separate statement after the insert. It can therefore
        ' override the zeroed columns, as the quotation with disc = 100 and Inst_Charges = 50
        ' does.
        program.Sql("UPDATE Irrig SET " & columns & " WHERE Bill_No = " & billNo)
        ' Lines are numbered SN 1, 2, … in the order given, and each array is item, size,
        ' quantity, amount. With GST fixed at 18%, lines of 12000 and 8000 give a taxable 20000,
        ' halves of 1800, and a total of 23600.
        For i As Integer = 0 To lines.Length - 1
            program.Sql(String.Format("INSERT INTO Bill (Bill_No, SN, Item_Name, Item_Size, Qty, Amt, GST_Rate, Comp_Name) VALUES ({0}, {1}, '{2}', '{3}', {4}, {5}, 18, '{6}')",
                                      billNo, i + 1, lines(i)(0), lines(i)(1), lines(i)(2), lines(i)(3), Company))
        Next
    End Sub

    ''' <summary>A drip purchase challan on 5 May 2024 and a drip subsidy case that sells part of it on 10 May.</summary>
    Private Shared Sub SaveDripPurchaseAndSale(program As TestProgram)
        ' The purchase brings in 1000 laterals and 2 filters. Its Bill_Amt of 23600 is the 20000
        ' of its lines plus 18% GST.
        SaveRecord(program, 1, "खरेदी डिलीव्हरी चलन", #5/5/2024 11:00#, "BillNo = 'P-7', Pur_Party = 'Jain Traders', Pur_Party_GSTN = '27AAAPJ1234C1Z5', SanchPrakar = 'ठिबक', Bill_Amt = 23600",
                   {"Inline Lateral", "16 mm", 1000, 12000}, {"Screen Filter", "25 m3/hr", 2, 8000})
        ' The sale takes 400 laterals and 1 filter, leaving 600 and 1 in stock for the stock
        ' reports. HName and water_depth are the values the supervisor and file-status reports
        ' filter on.
        SaveRecord(program, 2, "सबसिडी प्रकरणे", #5/10/2024 10:30#, "BillNo = '12', farmer_name = 'Ram Jadhav', Village = 'Vadgaon', taluka = 'Haveli', dist = 'Pune', FarmerMobile = '9800000001', " &
                   "Yojna = 'महा DBT', SanchPrakar = 'ठिबक', Bill_Amt = 11800, tot_farm_area = '1.50', tot_gat_area = '2.00', tot_areaunder_drip_irr = '1.20', gat_no = '45', crop_name = 'Sugarcane', " &
                   "FCast = 'OBC', lag1 = '5', lag2 = '1.5', HName = 'Patil', Fname = 'F-9', water_depth = 'Desk-4 (Supervisor)'",
                   {"Inline Lateral", "16 mm", 400, 6000}, {"Screen Filter", "25 m3/hr", 1, 4000})
    End Sub

    ''' <summary>The "सर्व रिपोर्टस" mode of MDIParent1, opened from the menu for the test dealer.</summary>
    Private Shared Function OpenReports(program As TestProgram) As MDIParent1
        ' Checking the title makes a test fail at once if the menu opened some other mode.
        Dim mdi As MDIParent1 = program.OpenMode("btn_Reports")
        Assert.Equal("सर्व रिपोर्टस", mdi.lblTitle.Text)
        Return mdi
    End Function

    ''' <summary>Clicks a report menu item; returns the frm_PreReport it opens.</summary>
    Private Shared Function Choose(mdi As MDIParent1, item As ToolStripMenuItem, Optional month As String = Nothing) As frm_PreReport
        ' Single() fails if the click leaves no frm_PreReport, or more than one, among the MDI
        ' children. Each earlier one must therefore be gone before the next call.
        item.PerformClick()
        Dim pre As frm_PreReport = mdi.MdiChildren.OfType(Of frm_PreReport)().Single()
        If month IsNot Nothing Then
            ' Index 1 of ComboBox1 puts the form in month mode before the month name is set.
            ' TheMonthOfMarchCoversMarchAlone checks the date range this choice produces.
            pre.ComboBox1.SelectedIndex = 1
            pre.Cmb_Month.Text = month
        End If
        Return pre
    End Function

    ''' <summary>
    ''' Clicks Btn_ShowReport; the report window opens modally, so its viewer's grids are read while it is
    ''' shown. Returns the parameters (name -> value) and the rows.
    ''' </summary>
    Private Shared Function ShowReport(pre As frm_PreReport) As (Parameters As Dictionary(Of String, String), Rows As DataTable)
        ' The button's PerformClick is passed as the action, so the same reading logic also serves
        ' a report opened from frm_open.
        Return ShowReport(AddressOf pre.Btn_ShowReport.PerformClick)
    End Function

    ''' <summary>
    ''' The click opens frm_ReportsRegister modally, so its grids can be read only inside the
    ''' callback. The values are captured into these locals and returned after the window closes.
    ''' </summary>
    Private Shared Function ShowReport(click As Action) As (Parameters As Dictionary(Of String, String), Rows As DataTable)
        Dim parameters As Dictionary(Of String, String) = Nothing
        Dim rows As DataTable = Nothing
        FormDriver.WhileShown(Of frm_ReportsRegister)(click,
            Sub(shown)
                ' The viewer's data is read from its DataGridViews named "Rows" and "Parameters",
                ' found under ReportViewer1.
                rows = CType(FormDriver.Find(Of DataGridView)(shown.ReportViewer1, "Rows").DataSource, DataTable)
                ' When the report fails, Rows holds an "Error" column and no parameters are read,
                ' so Parameters is returned as Nothing. The missing-file test reads only Rows for
                ' this reason.
                If Not rows.Columns.Contains("Error") Then parameters = CType(FormDriver.Find(Of DataGridView)(shown.ReportViewer1, "Parameters").DataSource, DataTable).Rows.Cast(Of DataRow).ToDictionary(Function(r) CStr(r(0)), Function(r) CStr(r(1)))
            End Sub)
        Return (parameters, rows)
    End Function

    ''' <summary>
    ''' Returns the column's values as strings, in row order, so assertions on it also check
    ''' ordering. DBNull becomes an empty string.
    ''' </summary>
    Private Shared Function Column(rows As DataTable, name As String) As String()
        Return rows.Rows.Cast(Of DataRow).Select(Function(r) r(name).ToString()).ToArray()
    End Function

    <Fact>
    Public Sub ProposalListsAndAnnexures9And22ListTheYearsSubsidyCasesWithTheirAreaTotals()
        Using program As New TestProgram()
            program.AddDealer()
            ' Records 1 and 2 fall in 2024-25. Record 3 (March 2024) belongs to 2023-24, and
            ' record 4 is a quotation, so neither may appear or count in the totals.
            SaveRecord(program, 1, "सबसिडी प्रकरणे", #5/10/2024 10:30#, "BillNo = '12', farmer_name = 'Ram Jadhav', tot_farm_area = '1.50', tot_gat_area = '2.00', tot_areaunder_drip_irr = '1.20'")
            SaveRecord(program, 2, "सबसिडी प्रकरणे", #3/31/2025 17:45#, "BillNo = '9', farmer_name = 'Sita Pawar', tot_farm_area = '2.25', tot_gat_area = '3.00', tot_areaunder_drip_irr = '2.00'")
            SaveRecord(program, 3, "सबसिडी प्रकरणे", #3/15/2024 10:00#, "BillNo = '3', farmer_name = 'Last Year', tot_farm_area = '9.00'")
            SaveRecord(program, 4, "कोटेशन", #6/1/2024 10:00#, "BillNo = '4', farmer_name = 'Quoted Only', tot_farm_area = '9.00'")
            Dim mdi As MDIParent1 = OpenReports(program)
            ' Each of the six menu items must list the same two cases with the same totals.
            For Each item As ToolStripMenuItem In {mdi.PrastavReport1ToolStripMenuItem, mdi.PrastavReport2ToolStripMenuItem, mdi.PrastavReport3ToolStripMenuItem,
                                                   mdi.PrastavReport4ToolStripMenuItem, mdi.Pari9ToolStripMenuItem, mdi.Pari22ToolStripMenuItem}
                Dim pre As frm_PreReport = Choose(mdi, item)
                ' Annexures 9 and 22 take no company.
                Assert.Equal(item IsNot mdi.Pari9ToolStripMenuItem AndAlso item IsNot mdi.Pari22ToolStripMenuItem, pre.GroupBox2.Visible)
                ' Bill 9 (March 2025) is expected before bill 12 (May 2024).
                Dim report = ShowReport(pre)
                Assert.Equal({"9", "12"}, Column(report.Rows, "BillNo"))
                Assert.Equal({"Sita Pawar", "Ram Jadhav"}, Column(report.Rows, "farmer_name"))
                Assert.Equal("2024-25", report.Parameters("iyear"))
                ' The totals come from the two listed cases only: 1.50 + 2.25 = 3.75, 2.00 + 3.00
                ' = 5.00 and 1.20 + 2.00 = 3.20. The expected text is formatted with N2 so it
                ' follows the same culture as the report.
                Assert.Equal((3.75).ToString("N2"), report.Parameters("total8a"))
                Assert.Equal((5.0).ToString("N2"), report.Parameters("total712"))
                Assert.Equal((3.2).ToString("N2"), report.Parameters("totalsinchan"))
                Assert.Equal("Test Dealer", report.Parameters("dealername"))
            Next
            ' Driver.Messages must stay empty, so any message the forms showed along the way fails
            ' the test.
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub RegistersListTheRecordsOfTheirKindWithTheTaxOfTheirBillLines()
        Using program As New TestProgram()
            program.AddDealer()
            SaveDripPurchaseAndSale(program)
            ' The retail sale's single line of 1000 gives halves of 90 and a total of 1180.
            SaveRecord(program, 3, "किरकोळ विक्री", #6/2/2024 9:00#, "BillNo = 'R3', farmer_name = 'Shyam', Bill_Amt = 1180", {"Inline Lateral", "16 mm", 100, 1000})
            ' The quotation has no bill lines, so its tax is 0 and its taxable value is the
            ' Bill_Amt of 5000.
            SaveRecord(program, 4, "कोटेशन", #7/2/2024 9:00#, "BillNo = 'Q4', farmer_name = 'Gopal', Bill_Amt = 5000, disc = 100, Inst_Charges = 50")
            ' The receipt refers to bill 2, the subsidy case, in the same year and for the same
            ' dealer.
            program.Sql("INSERT INTO Extra_Rcpt (Ref_No, RDate, Bill_No, Rcpt_Amount, Details, farmer_name, IYear, Dukan_name) VALUES (1, '2024-05-20 12:00:00', 2, 1500, 'Advance', 'Ram Jadhav', '2024-25', 'Test Dealer')")
            Dim mdi As MDIParent1 = OpenReports(program)
            ' Each register: its bill number, then taxable value, each half of the tax, and the bill total.
            Dim expected As New Dictionary(Of ToolStripMenuItem, String) From {
                {mdi.PurchaseChallanRegisterToolStripMenuItem, "P-7 20000 1800 23600"},
                {mdi.SubsidyRegToolStripMenuItem, "12 10000 900 11800"},
                {mdi.RetailSaleRegisterToolStripMenuItem, "R3 1000 90 1180"},
                {mdi.QuotRegToolStripMenuItem, "Q4 5000 0 5000"},
                {mdi.ParishishtaEToolStripMenuItem, "12 10000 900 11800"}}
            For Each register In expected
                ' ParishishtaE is the only register here given a month, May, the month of the
                ' records.
                Dim report = ShowReport(Choose(mdi, register.Key, If(register.Key Is mdi.ParishishtaEToolStripMenuItem, "मे", Nothing)))
                Assert.Equal({register.Value}, report.Rows.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r("Field2"), r("Field18"), r("Field19"), r("Field21"))))
            Next
            ' The quotation register is opened a second time to read its discount (Field16) and
            ' installation charges (Field17).
            Dim quotations = ShowReport(Choose(mdi, mdi.QuotRegToolStripMenuItem)).Rows
            Assert.Equal({"100 50"}, quotations.Rows.Cast(Of DataRow).Select(Function(r) r("Field16") & " " & r("Field17")))
            Dim receipts = ShowReport(Choose(mdi, mdi.ExtraRcptRegToolStripMenuItem)).Rows
            Assert.Equal({"1 Ram Jadhav 1500"}, receipts.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r("Ref_No"), r("farmer_name"), r("Rcpt_Amount"))))
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub AnnexuresBuiltInReport2SumTheBillLinesByCategory()
        Using program As New TestProgram()
            program.AddDealer()
            SaveDripPurchaseAndSale(program)
            Dim mdi As MDIParent1 = OpenReports(program)
            ' Purchases (Field11 the supplier, or for ५-क and १६-अ the company) and sales: bill number, bill
            ' amount, laterals (Field19) and filters (Field21).
            Dim purchases = "P-7 Jain Traders 23600 1000 2"
            Dim sales = "12 Ram Jadhav 11800 400 1"
            Dim expected As New Dictionary(Of ToolStripMenuItem, String) From {
                {mdi.PrapatraCToolStripMenuItem, purchases}, {mdi.ParishishtaAToolStripMenuItem, purchases},
                {mdi.ParishishtaCToolStripMenuItem, purchases.Replace("Jain Traders", Company)}, {mdi.Parsishisht16AToolStripMenuItem, purchases.Replace("Jain Traders", Company)},
                {mdi.PrapatraDToolStripMenuItem, sales}, {mdi.ParishishtaDToolStripMenuItem, sales}, {mdi.Parsishisht16BToolStripMenuItem, sales}}
            For Each annexure In expected
                ' Annexures ५ - अ to ड are monthly.
                Dim pre As frm_PreReport = Choose(mdi, annexure.Key)
                ' Only an annexure that opens already in month mode (index 1) gets May. The others
                ' keep the range the form opens with.
                If pre.ComboBox1.SelectedIndex = 1 Then pre.Cmb_Month.Text = "मे"
                Dim rows = ShowReport(pre).Rows
                ' When Field11 is empty, Field1 supplies the name, so a single expected string
                ' serves both layouts.
                Assert.Equal({annexure.Value}, rows.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r("Field5"), If(r("Field11") Is DBNull.Value, r("Field1"), r("Field11")), r("Field16"), r("Field19"), r("Field21"))))
            Next
            ' Prapatra E and Parishishta B give the subsidy sales' total and its tax.
            For Each item As ToolStripMenuItem In {mdi.PrapatraEToolStripMenuItem, mdi.ParishishtaBToolStripMenuItem}
                ' These two reports list no rows. Their figures come only through parameters:
                ' 11800 is the sale's total and 1800 its two 900 halves of tax.
                Dim report = ShowReport(Choose(mdi, item, "मे"))
                Assert.Equal(0, report.Rows.Rows.Count)
                Assert.Equal({"11800", "1800"}, {report.Parameters("totamt"), report.Parameters("totgst")})
            Next
            ' Parishishta 16 C: the stock left, purchases to date less sales.
            Dim stock = ShowReport(Choose(mdi, mdi.Parsishisht16CToolStripMenuItem)).Rows
            ' 1000 - 400 = 600 laterals and 2 - 1 = 1 filter remain.
            Assert.Equal({"600 1"}, stock.Rows.Cast(Of DataRow).Select(Function(r) r("Field19") & " " & r("Field21")))
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub StockReportsCarryTheBalanceFromPurchasesToSales()
        Using program As New TestProgram()
            program.AddDealer()
            ' The company and item master rows give the itemwise report an item; its itemname
            ' parameter is expected to be "Inline Lateral".
            program.Sql("INSERT INTO default_company_trans (comp_sr, company_name, state, Short_Name) VALUES (1, '" & Company & "', 'Maharashtra', 'SIC')")
            program.Sql("INSERT INTO default_item_trans (itemMast_sr, comp_sr, company_name, item_name, display_name, set_type, m_set_type) VALUES (2, 1, '" & Company & "', 'Inline Lateral', 'Inline Lateral', 'Drip', 'ठिबक')")
            SaveDripPurchaseAndSale(program)
            ' A sprinkler purchase of 90 pipes and 20 nozzles, with zero amounts, so only
            ' quantities matter.
            SaveRecord(program, 3, "खरेदी डिलीव्हरी चलन", #5/6/2024 12:00#, "BillNo = 'S-3', Pur_Party = 'Jain Traders', SanchPrakar = 'तुषार', Bill_Amt = 0",
                       {"HDPE Pipe", "HDPE Pipe 75 mm", 90, 0}, {"Sprinkler Nozzle", "Sprinkler Nozzles", 20, 0})
            ' Selling 30 pipes and 8 nozzles leaves 60 and 12, the balances the 42-column report
            ' is expected to end with.
            SaveRecord(program, 4, "सबसिडी प्रकरणे", #5/12/2024 9:00#, "BillNo = '15', farmer_name = 'Sita Pawar', Yojna = 'महा DBT', SanchPrakar = 'तुषार', lag1 = '6', lag2 = '6', Bill_Amt = 0",
                       {"HDPE Pipe", "HDPE Pipe 75 mm", 30, 0}, {"Sprinkler Nozzle", "Sprinkler Nozzles", 8, 0})
            ' 500 mini-sprinkler laterals with no sale, so the 41-column report ends at 500.
            SaveRecord(program, 5, "खरेदी डिलीव्हरी चलन", #5/7/2024 12:00#, "BillNo = 'M-1', Pur_Party = 'Jain Traders', SanchPrakar = 'मिनी-स्प्रिंकलर', Bill_Amt = 0",
                       {"Mini Sprinkler Lateral", "Laterals 16 mm", 500, 0})
            Dim mdi As MDIParent1 = OpenReports(program)
            ' The balances on the last row: drip laterals and filters, sprinkler pipes and nozzles, mini-sprinkler laterals.
            Dim expected As New Dictionary(Of ToolStripMenuItem, String()) From {
                {mdi.Columns48StockReportToolStripMenuItem, {"Field41", "600", "Field44", "1", "Field50", "2"}},
                {mdi.Columns39StockReportToolStripMenuItem, {"Field37", "600", "Field40", "1"}},
                {mdi.Columns28StockReportToolStripMenuItem, {"Field36", "600", "Field39", "1"}},
                {mdi.Parishishta17StockRegisterToolStripMenuItem, {"Field36", "600", "Field37", "1"}},
                {mdi.Columns42StockReportToolStripMenuItem, {"Field41", "60", "Field42", "12"}},
                {mdi.Columns41StockReportToolStripMenuItem, {"Field42", "500"}}}
            For Each stockReport In expected
                Dim rows = ShowReport(Choose(mdi, stockReport.Key)).Rows
                ' Every stock report must start with its opening-stock row.
                Assert.Equal("सुरुवातीचा साठा", rows.Rows(0)("Field2"))
                Dim last As DataRow = rows.Rows(rows.Rows.Count - 1)
                For i As Integer = 0 To stockReport.Value.Length - 1 Step 2
                    ' Both sides carry the menu text and field name, so a failing assertion names
                    ' the report and column that differ.
                    Assert.Equal(stockReport.Key.Text & " " & stockReport.Value(i) & " " & stockReport.Value(i + 1), stockReport.Key.Text & " " & stockReport.Value(i) & " " & last(stockReport.Value(i)).ToString())
                Next
            Next
            Dim itemwise = ShowReport(Choose(mdi, mdi.ItemwiseStockReportToolStripMenuItem))
            Assert.Equal("Inline Lateral", itemwise.Parameters("itemname"))
            ' Rows are opening stock, then the purchase P-7 with 1000 in Field16, then case 12
            ' with 400 in Field17. Empty fields join as blanks, hence the trailing spaces.
            Assert.Equal({"सुरुवातीचा साठा  ", "P-7 1000 ", "12  400"}, itemwise.Rows.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r("Field2").ToString() & r("Field9").ToString(), r("Field16"), r("Field17"))))
            Dim ghoshwara = ShowReport(Choose(mdi, mdi.GhoshwaraToolStripMenuItem)).Rows
            ' The four rows are a blank heading row, purchases 1000 and 2, sales 400 and 1, and
            ' the balance 600 and 1.
            Assert.Equal({" ", "1000 2", "400 1", "600 1"}, ghoshwara.Rows.Cast(Of DataRow).Select(Function(r) r("Field19") & " " & r("Field20")))
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub FileStatusReportsListTheCasesOfTheSupervisorOrDesk()
        Using program As New TestProgram()
            program.AddDealer()
            SaveDripPurchaseAndSale(program)
            ' A second subsidy case, in August, under supervisor More with file status "Payment
            ' जमा".
            SaveRecord(program, 3, "सबसिडी प्रकरणे", #8/20/2024 10:00#, "BillNo = '9', farmer_name = 'Sita Pawar', Bill_Amt = 5000, HName = 'More', Fname = 'F-2', water_depth = 'Payment जमा'")
            Dim mdi As MDIParent1 = OpenReports(program)
            Dim pre As frm_PreReport = Choose(mdi, mdi.SupervisorwiseToolStripMenuItem)
            ' The supervisor list must offer exactly the two HName values; OrderBy makes the check
            ' independent of list order.
            Assert.Equal({"More", "Patil"}, pre.ComboBox5.Items.Cast(Of String).OrderBy(Function(s) s))
            pre.ComboBox5.Text = "Patil"
            Dim report = ShowReport(pre)
            Assert.Equal("Patil", report.Parameters("superwiser"))
            Assert.Equal({"12 Ram Jadhav Patil F-9 11800"}, report.Rows.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r("Field6"), r("Field1"), r("Field8"), r("Field9"), r("Field16"))))
            pre = Choose(mdi, mdi.TablewiseToolStripMenuItem)
            pre.ComboBox6.Text = "Payment जमा"
            report = ShowReport(pre)
            Assert.Equal("Payment जमा", report.Parameters("filestatus"))
            Assert.Equal({"9 Sita Pawar More"}, report.Rows.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r("Field6"), r("Field1"), r("Field8"))))
            report = ShowReport(Choose(mdi, mdi.SathaNondToolStripMenuItem))
            ' The stock register lists case 9 (20 August) before case 12 (10 May), with dates as
            ' dd/MM/yyyy.
            Assert.Equal({"9 20/08/2024", "12 10/05/2024"}, report.Rows.Rows.Cast(Of DataRow).Select(Function(r) r("Field6") & " " & r("Field5")))
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub TheOpenRecordsReportListsTheYearsCasesOfTheScheme()
        Using program As New TestProgram()
            program.AddDealer()
            SaveDripPurchaseAndSale(program)
            ' This case is under another scheme, so choosing "महा डीबीटी" must leave it out. The
            ' purchase challan is not a subsidy case and must not appear either.
            SaveRecord(program, 3, "सबसिडी प्रकरणे", #8/20/2024 10:00#, "BillNo = '9', farmer_name = 'Sita Pawar', Yojna = 'पोकरा'")
            Dim mdi As MDIParent1 = program.OpenMode("btn_Subsidy")
            mdi.cmb_Yojna.Text = "महा DBT"
            Dim report As (Parameters As Dictionary(Of String, String), Rows As DataTable) = Nothing
            ' frm_open and the report window are both modal: the report is opened from frm_open.
            FormDriver.WhileShown(Of frm_open)(AddressOf mdi.btn_Open.PerformClick, Sub(records) report = ShowReport(AddressOf records.btn_Report.PerformClick))
            Dim parameters = report.Parameters
            Dim rows = report.Rows
            Assert.Equal({"12 Ram Jadhav 11800"}, rows.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r("BillNo"), r("farmer_name"), r("Bill_Amt"))))
            ' No company was chosen, so companyname is expected to be "All".
            Assert.Equal({"Test Dealer", "All", "2024-25", "सबसिडी प्रकरणे", "महा DBT"}, {"dealername", "companyname", "iyear", "title1", "yojna1"}.Select(Function(n) parameters(n)))
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub EveryReportOpensOnAMonthWithNoRecords()
        Using program As New TestProgram()
            program.AddDealer()
            SaveDripPurchaseAndSale(program)
            Dim mdi As MDIParent1 = OpenReports(program)
            ' A month after the records: the stock reports show only the stock carried in, 16 C what is left.
            Dim carried As New Dictionary(Of ToolStripMenuItem, Integer) From {
                {mdi.Parsishisht16CToolStripMenuItem, 1}, {mdi.Columns48StockReportToolStripMenuItem, 1}, {mdi.Columns42StockReportToolStripMenuItem, 1},
                {mdi.Columns41StockReportToolStripMenuItem, 1}, {mdi.Columns39StockReportToolStripMenuItem, 1}, {mdi.Columns28StockReportToolStripMenuItem, 1},
                {mdi.Parishishta17StockRegisterToolStripMenuItem, 1}, {mdi.GhoshwaraToolStripMenuItem, 4}}
            For Each item As ToolStripMenuItem In {mdi.PrastavReport1ToolStripMenuItem, mdi.PrastavReport2ToolStripMenuItem, mdi.PrastavReport3ToolStripMenuItem,
                                                   mdi.PrastavReport4ToolStripMenuItem, mdi.Pari9ToolStripMenuItem, mdi.Pari22ToolStripMenuItem,
                                                   mdi.QuotRegToolStripMenuItem, mdi.SubsidyRegToolStripMenuItem, mdi.PurchaseChallanRegisterToolStripMenuItem,
                                                   mdi.RetailSaleRegisterToolStripMenuItem, mdi.ExtraRcptRegToolStripMenuItem, mdi.ParishishtaEToolStripMenuItem,
                                                   mdi.PrapatraCToolStripMenuItem, mdi.PrapatraDToolStripMenuItem, mdi.PrapatraEToolStripMenuItem,
                                                   mdi.ParishishtaAToolStripMenuItem, mdi.ParishishtaBToolStripMenuItem, mdi.ParishishtaCToolStripMenuItem,
                                                   mdi.ParishishtaDToolStripMenuItem, mdi.Parsishisht16AToolStripMenuItem, mdi.Parsishisht16BToolStripMenuItem,
                                                   mdi.SupervisorwiseToolStripMenuItem, mdi.TablewiseToolStripMenuItem, mdi.SathaNondToolStripMenuItem}.Concat(carried.Keys)
                ' Every report gets June. An item not in carried must show no rows at all.
                Dim report = ShowReport(Choose(mdi, item, "जून"))
                Assert.Equal(item.Text & " " & If(carried.ContainsKey(item), carried(item), 0), item.Text & " " & report.Rows.Rows.Count)
            Next
            Dim stock = ShowReport(Choose(mdi, mdi.Parsishisht16CToolStripMenuItem, "जून")).Rows
            ' The first row of 16 C for June is expected to hold 1000 laterals and 2 filters.
            Assert.Equal("1000 2", stock.Rows(0)("Field19") & " " & stock.Rows(0)("Field21"))
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub TheMonthOfMarchCoversMarchAlone()
        Using program As New TestProgram()
            program.AddDealer()
            SaveDripPurchaseAndSale(program)
            ' A case in March 2025, the last month of 2024-25, alongside the May records.
            SaveRecord(program, 3, "सबसिडी प्रकरणे", #3/20/2025 10:00#, "BillNo = '9', farmer_name = 'Sita Pawar', Bill_Amt = 1180", {"Inline Lateral", "16 mm", 100, 1000})
            Dim mdi As MDIParent1 = OpenReports(program)
            Dim pre As frm_PreReport = Choose(mdi, mdi.SubsidyRegToolStripMenuItem, "मार्च")
            ' March here is March 2025 in financial year 2024-25, from the 1st to the 31st.
            ' Without it, the May records would also fall in range.
            Assert.Equal({#3/1/2025#, #3/31/2025#}, {pre.DateTimePicker1.Value, pre.DateTimePicker2.Value})
            Assert.Equal({"9"}, Column(ShowReport(pre).Rows, "Field2"))
        End Using
    End Sub

    <Fact>
    Public Sub AMonthsReportsLeaveOutTheRecordsOfMidnightAfterItsLastDay()
        Using program As New TestProgram()
            program.AddDealer()
            ' Records stored with a date alone, at midnight: they belong to 1 June, not to May.
            SaveRecord(program, 1, "खरेदी डिलीव्हरी चलन", #6/1/2024#, "BillNo = 'P-7', SanchPrakar = 'ठिबक', Bill_Amt = 0", {"Inline Lateral", "16 mm", 1000, 12000})
            SaveRecord(program, 2, "सबसिडी प्रकरणे", #6/1/2024#, "BillNo = '12', SanchPrakar = 'ठिबक', Bill_Amt = 0", {"Inline Lateral", "16 mm", 400, 6000})
            SaveRecord(program, 3, "सबसिडी प्रकरणे", #6/1/2024#, "BillNo = '15', SanchPrakar = 'तुषार', Bill_Amt = 0", {"HDPE Pipe", "HDPE Pipe 75 mm", 30, 0})
            SaveRecord(program, 4, "खरेदी डिलीव्हरी चलन", #6/1/2024#, "BillNo = 'M-1', SanchPrakar = 'मिनी-स्प्रिंकलर', Bill_Amt = 0", {"Mini Sprinkler Lateral", "Laterals 16 mm", 500, 0})
            Dim mdi As MDIParent1 = OpenReports(program)
            For Each item As ToolStripMenuItem In {mdi.PrastavReport1ToolStripMenuItem, mdi.SubsidyRegToolStripMenuItem, mdi.PurchaseChallanRegisterToolStripMenuItem,
                                                   mdi.ParishishtaDToolStripMenuItem, mdi.SathaNondToolStripMenuItem, mdi.Columns48StockReportToolStripMenuItem,
                                                   mdi.Columns42StockReportToolStripMenuItem, mdi.Columns41StockReportToolStripMenuItem, mdi.Columns39StockReportToolStripMenuItem,
                                                   mdi.Columns28StockReportToolStripMenuItem, mdi.Parishishta17StockRegisterToolStripMenuItem}
                ' The stock reports show only their opening row.
                Dim expected As Integer = If(item.Text.Contains("Stock"), 1, 0)
                Assert.Equal(item.Text & " " & expected, item.Text & " " & ShowReport(Choose(mdi, item, "मे")).Rows.Rows.Count)
            Next
            Dim stock = ShowReport(Choose(mdi, mdi.Parsishisht16CToolStripMenuItem, "मे")).Rows
            ' Nothing before or in May, so 16 C shows no laterals and no filters.
            Assert.Equal("0 0", stock.Rows(0)("Field19") & " " & stock.Rows(0)("Field21"))
            Dim ghoshwara = ShowReport(Choose(mdi, mdi.GhoshwaraToolStripMenuItem, "मे")).Rows
            ' Ghoshwara keeps its three blank rows and a zero balance.
            Assert.Equal({" ", " ", " ", "0 0"}, ghoshwara.Rows.Cast(Of DataRow).Select(Function(r) r("Field19") & " " & r("Field20")))
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub AMissingReportFileIsReportedByItsName()
        Using program As New TestProgram()
            program.AddDealer()
            SaveDripPurchaseAndSale(program)
            Dim mdi As MDIParent1 = OpenReports(program)
            Dim pre As frm_PreReport = Choose(mdi, mdi.SubsidyRegToolStripMenuItem)
            ' A program folder without its Reports folder: the report window shows the error.
            appPath = program.DataFolder
            Dim shown As DataTable = ShowReport(pre).Rows
            ' The single error row must name the report file that could not be found.
            Assert.Contains("Reg_SubsidyPrastav.rdlc", CStr(shown.Rows.Cast(Of DataRow).Single()("Error")))
        End Using
    End Sub
End Class
