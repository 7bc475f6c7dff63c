' Builds a register report in Table_Report that lists purchase bills and sale bills for one
' dealer, then adds a running balance of eight item categories. Parishishta17 first loads Report2
' into Table_Report and can add an opening-stock row through OpStockParishishta17. It then runs
' two grouped Access queries over Irrig joined to Bill and adds one row per bill from each.
' Finally it walks the rows in date order, adding purchase quantities and subtracting sale
' quantities. Every query is built on the shared connection con and run through the shared adapter
' Adptr_Irrig, whose SelectCommand is replaced before each Fill.
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports Microsoft.ReportingServices.RdlExpressions.ExpressionHostObjectModel
Imports Microsoft.ReportingServices.ReportProcessing.OnDemandProgressiveExecution


Partial Public Class frm_ReportsRegister
    Inherits Form


    ''' <summary>
    ''' Reads the date range, company, dealer and checkbox choices from frm_PreReport and mdiForm,
    ''' fills Table_Report, and writes running balances into its later columns.
    ''' </summary>
    Private Sub Parishishta17()
        Dim DateFrom As String
        ' Invariant culture keeps the slashes literal, so the value fits the #MM/dd/yyyy# Access
        ' date literal whatever the machine's date settings are.
        DateFrom = frm_PreReport.DateTimePicker1.Value.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        Dim DateTo As String
        ' The upper bound is the day after the chosen end date, left out of the range, so entries
        ' stamped later in that last day still fall inside it.
        DateTo = frm_PreReport.DateTimePicker2.Value.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)

        Dim sqlStr As String
        sqlStr = "select * FROM Report2"
        con.Open()
        Dim command As New OleDb.OleDbCommand(sqlStr, con)
        Adptr_Irrig.SelectCommand = command
        ' Fill adds Report2's rows to Table_Report, and adds any of its columns the table lacks,
        ' so the Field and Dt columns set below exist.
        Adptr_Irrig.Fill(Table_Report)

        con.Close()


        ' The opening-stock row is added before any bill row and takes Field50 = 1, which is why
        ' the purchase numbering below starts at 2.
        If frm_PreReport.Chk_OpST.Checked Then
            OpStockParishishta17()

        End If


        Dim sqlStr2 As String
        Dim dataTable_Bill2 As New DataTable

        sqlStr2 = "SELECT Irrig.Pur_Party,Irrig.Pur_Party_GSTN, Irrig.BillNo, Irrig.IDate, SUM(IIF(Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%'  or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Emitter%'   or Bill.Item_Name LIKE '%Dripper%' or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%'  or Bill.Item_Name LIKE '%inline lat%'  or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)), SUM(IIF((Bill.Item_Size LIKE '%Pipe of ClassI%' AND Bill.Item_Size NOT LIKE '%Pipe of ClassII%') OR (Bill.Item_Size LIKE '%Pipe of Class I%' AND Bill.Item_Size NOT LIKE '%Pipe of Class II%') OR (Bill.Item_Name LIKE '%Pipe of Class I%' AND Bill.Item_Name NOT LIKE '%Pipe of Class II%'), Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%Pipe of Class II%' or Bill.Item_Name LIKE '%Pipe of Class II%',(Bill.Qty), 0)), SUM(IIF(Bill.Item_Size LIKE '%Sprinkler Nozzle%' or Bill.Item_Size LIKE '%Sprinkler Nozzles%'  or Bill.Item_Name LIKE '%स्प्रिंकलर%',(Bill.Qty), 0)) FROM Irrig LEFT JOIN Bill ON Irrig.Bill_No = Bill.Bill_No  WHERE Irrig.Dukan_name=? and Irrig.IDate >= #" & DateFrom & "# and Irrig.IDate < #" & DateTo & "#"


        ' With the checkbox ticked, bills of every nonisiOn value are kept. Otherwise only bills
        ' with nonisiOn = 0 are kept.
        If frm_PreReport.ChkbNonISI.Checked Then

            sqlStr2 &= " and Irrig.ProjectType = 'खरेदी डिलीव्हरी चलन' "

        Else
            sqlStr2 &= " and Irrig.ProjectType = 'खरेदी डिलीव्हरी चलन' and Irrig.nonisiOn=0"

        End If


        ' Comparing Bill.Comp_Name in WHERE drops bills that have no Bill rows, because the LEFT
        ' JOIN leaves Comp_Name null for them.
        If Not frm_PreReport.Cmb_Company.Text = "सर्व" Then
            sqlStr2 &= " and Bill.Comp_Name=?"
        End If

        ' Grouping also on Irrig.Bill_No keeps two bills apart when they share the same BillNo
        ' text and date.
        sqlStr2 &= " GROUP BY Irrig.Pur_Party, Irrig.Pur_Party_GSTN, Irrig.BillNo, Irrig.Bill_No, Irrig.IDate "


        ' Val sorts bill numbers by number, so "10" comes after "9" rather than between "1" and
        ' "2".
        sqlStr2 &= " ORDER BY Val(Irrig.BillNo), Irrig.Bill_No,  Irrig.IDate "


        con.Open()
        Dim command_SrNo As New OleDb.OleDbCommand(sqlStr2, con)
        ' OleDb fills ? placeholders by position, not by name. The dealer value is added first
        ' because Dukan_name=? comes before Comp_Name=? in the text.
        command_SrNo.Parameters.AddWithValue("@Dealer", mdiForm.cmbDealer.Text)
        If Not frm_PreReport.Cmb_Company.Text = "सर्व" Then
            command_SrNo.Parameters.AddWithValue("@Company", frm_PreReport.Cmb_Company.Text)
        End If
        Adptr_Irrig.SelectCommand = command_SrNo
        Adptr_Irrig.Fill(dataTable_Bill2)

        con.Close()

        ' Serial numbers for purchase rows go into Field50, one per grouped bill.
        Dim Counter As Integer = 2

        For Each rRow As DataRow In dataTable_Bill2.Rows
            Dim nRow As DataRow
            nRow = Table_Report.NewRow


            nRow("Field1") = rRow("Pur_Party")
            nRow("Field2") = rRow("Pur_Party_GSTN")
            nRow("Field3") = rRow("BillNo")

            ' The date range in WHERE rules out a null IDate, so the cast always gets a Date. The
            ' display text uses day-first order, while Dt below keeps the real date for sorting.
            nRow("Field4") = DirectCast(rRow("IDate"), Date).ToString("dd/MM/yyyy")


            ' The unnamed SUM columns are read by position, so adding or removing a selected
            ' column before them shifts these indexes.
            nRow("Field16") = rRow(4)
            nRow("Field17") = rRow(5)
            nRow("Field18") = rRow(6)
            nRow("Field19") = rRow(7)
            nRow("Field20") = rRow(8)
            nRow("Field21") = rRow(9)
            nRow("Field22") = rRow(10)
            nRow("Field23") = rRow(11)

            ' Sorting must use Dt and not Field4, because day-first text does not sort by time:
            ' "05/03" sorts before "28/02".
            nRow("Dt") = rRow("IDate")
            nRow("Field50") = Counter
            Counter += 1

            Table_Report.Rows.Add(nRow)


        Next


        Dim sqlStr3 As String
        Dim dataTable_Bill3 As New DataTable

        ' This query lists bills with farmer and location details and the bill amount. Its eight
        ' category totals sit at columns 9 to 16, after the nine grouped columns, and use the same
        ' matching rules as the purchase query.
        sqlStr3 = "SELECT Irrig.Yojna, Irrig.farmer_name, Irrig.Village, Irrig.taluka, Irrig.tot_areaunder_drip_irr, Irrig.BillNo, Irrig.IDate, Irrig.Bill_Amt, Irrig.ProjectType, SUM(IIF(Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%'  or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Emitter%'   or Bill.Item_Name LIKE '%Dripper%' or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%'  or Bill.Item_Name LIKE '%inline lat%'  or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)), SUM(IIF((Bill.Item_Size LIKE '%Pipe of ClassI%' AND NOT Bill.Item_Size LIKE '%Pipe of ClassII%') or (Bill.Item_Size LIKE '%Pipe of Class I%' AND NOT Bill.Item_Size LIKE '%Pipe of Class II%') or (Bill.Item_Name LIKE '%Pipe of Class I%' AND NOT Bill.Item_Name LIKE '%Pipe of Class II%'),(Bill.Qty), 0)), SUM(IIF(Bill.Item_Size LIKE '%Pipe of Class II%' or Bill.Item_Name LIKE '%Pipe of Class II%',(Bill.Qty), 0)), SUM(IIF(Bill.Item_Size LIKE '%Sprinkler Nozzle%' or Bill.Item_Size LIKE '%Sprinkler Nozzles%'  or Bill.Item_Name LIKE '%स्प्रिंकलर%',(Bill.Qty), 0)) FROM Irrig LEFT JOIN Bill ON Irrig.Bill_No = Bill.Bill_No  WHERE Irrig.Dukan_name=? and Irrig.IDate >= #" & DateFrom & "# and Irrig.IDate < #" & DateTo & "#"


        If frm_PreReport.ChkbNonISI.Checked Then


            ' Retail-sale bills are added only when their checkbox is ticked. When the non-ISI box
            ' is clear, they must also have nonisiOn = 0.
            If frm_PreReport.ChkbIncRetailSale.Checked Then
                sqlStr3 &= " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or Irrig.ProjectType = 'किरकोळ विक्री' )"
            Else
                sqlStr3 &= " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' )"
            End If


        Else

            If frm_PreReport.ChkbIncRetailSale.Checked Then
                sqlStr3 &= " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or (Irrig.ProjectType = 'किरकोळ विक्री'  and  Irrig.nonisiOn = 0))"
            Else
                sqlStr3 &= " and (Irrig.ProjectType = 'सबसिडी प्रकरणे')"
            End If

        End If
        If Not frm_PreReport.Cmb_Company.Text = "सर्व" Then
            sqlStr3 &= " and Bill.Comp_Name=?"
        End If

        sqlStr3 &= " GROUP BY Irrig.Yojna, Irrig.farmer_name, Irrig.Village, Irrig.taluka, Irrig.tot_areaunder_drip_irr, Irrig.BillNo, Irrig.Bill_No, Irrig.IDate, Irrig.Bill_Amt, Irrig.ProjectType "

        sqlStr3 &= " ORDER BY Val(Irrig.BillNo), Irrig.Bill_No,  Irrig.IDate"

        con.Open()
        Dim command_SrNo2 As New OleDb.OleDbCommand(sqlStr3, con)
        command_SrNo2.Parameters.AddWithValue("@Dealer", mdiForm.cmbDealer.Text)
        If Not frm_PreReport.Cmb_Company.Text = "सर्व" Then
            command_SrNo2.Parameters.AddWithValue("@Company", frm_PreReport.Cmb_Company.Text)
        End If
        Adptr_Irrig.SelectCommand = command_SrNo2
        Adptr_Irrig.Fill(dataTable_Bill3)

        con.Close()

        ' Sale rows get their own numbering in SN, starting again from 1.
        Dim Counter2 As Integer = 1

        For Each Ro2 As DataRow In dataTable_Bill3.Rows
            Dim nRow As DataRow
            nRow = Table_Report.NewRow

            Dim t As String
            t = ""

            nRow("Field5") = Ro2("Yojna")
            nRow("Field6") = Ro2("farmer_name")
            nRow("Field7") = Ro2("Village")
            nRow("Field8") = Ro2("taluka")
            nRow("Field9") = Ro2("tot_areaunder_drip_irr")

            nRow("Field10") = Ro2("BillNo")

            nRow("Field12") = DirectCast(Ro2("IDate"), Date).ToString("dd/MM/yyyy")

            nRow("Field24") = Ro2("Bill_Amt")

            ' Positions 9 to 16 are the unnamed SUM totals. They land in Field25 to Field32, which
            ' the balance loop subtracts.
            nRow("Field25") = Ro2(9)
            nRow("Field26") = Ro2(10)
            nRow("Field27") = Ro2(11)
            nRow("Field28") = Ro2(12)
            nRow("Field29") = Ro2(13)
            nRow("Field30") = Ro2(14)
            nRow("Field31") = Ro2(15)
            nRow("Field32") = Ro2(16)

            nRow("Dt") = Ro2("IDate")
            nRow("SN") = Counter2
            Counter2 += 1

            Table_Report.Rows.Add(nRow)

        Next

        ' DefaultView sorts without reordering Table_Report itself. Rows that share a Dt keep no
        ' guaranteed order among themselves.
        Dim dv As DataView
        dv = Table_Report.DefaultView
        dv.Sort = "Dt ASC"

        ' One running total per category, carried from row to row in date order.
        Dim SumField25 As Single = 0
        Dim SumField26 As Single = 0
        Dim SumField27 As Single = 0
        Dim SumField28 As Single = 0
        Dim SumField29 As Single = 0
        Dim SumField30 As Single = 0
        Dim SumField31 As Single = 0
        Dim SumField32 As Single = 0

        Dim SumField16 As Single = 0
        Dim SumField17 As Single = 0
        Dim SumField18 As Single = 0
        Dim SumField19 As Single = 0
        Dim SumField20 As Single = 0
        Dim SumField21 As Single = 0
        Dim SumField22 As Single = 0
        Dim SumField23 As Single = 0

        Dim rRow2 As DataRowView
        ' For each row in date order, the loop adds the purchase quantity at positions 16 to 23
        ' and subtracts the sale quantity at positions 25 to 32, skipping nulls. For example, with
        ' an opening 100 at position 16, a sale row with 30 at position 25 gives 70, and a later
        ' purchase row with 50 gives 120.
        For Each rRow2 In dv
            If rRow2(16) IsNot DBNull.Value Then
                SumField16 += rRow2(16)
            End If
            If rRow2(25) IsNot DBNull.Value Then
                SumField16 -= rRow2(25)
            End If

            If rRow2(17) IsNot DBNull.Value Then
                SumField17 += rRow2(17)
            End If
            If rRow2(26) IsNot DBNull.Value Then
                SumField17 -= rRow2(26)
            End If

            If rRow2(18) IsNot DBNull.Value Then
                SumField18 += rRow2(18)
            End If
            If rRow2(27) IsNot DBNull.Value Then
                SumField18 -= rRow2(27)
            End If

            If rRow2(19) IsNot DBNull.Value Then
                SumField19 += rRow2(19)
            End If
            If rRow2(28) IsNot DBNull.Value Then
                SumField19 -= rRow2(28)
            End If

            If rRow2(20) IsNot DBNull.Value Then
                SumField20 += rRow2(20)
            End If
            If rRow2(29) IsNot DBNull.Value Then
                SumField20 -= rRow2(29)
            End If

            If rRow2(21) IsNot DBNull.Value Then
                SumField21 += rRow2(21)
            End If
            If rRow2(30) IsNot DBNull.Value Then
                SumField21 -= rRow2(30)
            End If

            If rRow2(22) IsNot DBNull.Value Then
                SumField22 += rRow2(22)
            End If
            If rRow2(31) IsNot DBNull.Value Then
                SumField22 -= rRow2(31)
            End If

            If rRow2(23) IsNot DBNull.Value Then
                SumField23 += rRow2(23)
            End If
            If rRow2(32) IsNot DBNull.Value Then
                SumField23 -= rRow2(32)
            End If


            ' Assigning through the DataRowView writes into the underlying Table_Report row. The
            ' eighth total goes to position 41, not 40.
            rRow2(33) = SumField16
            rRow2(34) = SumField17
            rRow2(35) = SumField18
            rRow2(36) = SumField19
            rRow2(37) = SumField20
            rRow2(38) = SumField21
            rRow2(39) = SumField22
            rRow2(41) = SumField23

        Next

    End Sub


    ''' <summary>
    ''' Computes opening stock before the start date as the sum of earlier purchase-bill quantities
    ''' minus the sum of earlier sale-bill quantities, per category. It adds this as a row of
    ''' Table_Report and then subtracts the sale sums from Table_Report.Rows(0).
    ''' </summary>
    Private Sub OpStockParishishta17()


        Dim dataTable_Bill As New DataTable

        Dim sqlStr4 As String

        ' Uses the same eight category patterns as the main queries, summed over every matching
        ' Bill row with no grouping.
        sqlStr4 = "SELECT SUM(IIF(Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%'  or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Emitter%'   or Bill.Item_Name LIKE '%Dripper%' or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%'  or Bill.Item_Name LIKE '%inline lat%'  or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)), SUM(IIF((Bill.Item_Size LIKE '%Pipe of ClassI%' AND NOT Bill.Item_Size LIKE '%Pipe of ClassII%') or (Bill.Item_Size LIKE '%Pipe of Class I%' AND NOT Bill.Item_Size LIKE '%Pipe of Class II%') or (Bill.Item_Name LIKE '%Pipe of Class I%' AND NOT Bill.Item_Name LIKE '%Pipe of Class II%'),(Bill.Qty), 0)), SUM(IIF(Bill.Item_Size LIKE '%Pipe of Class II%' or Bill.Item_Name LIKE '%Pipe of Class II%',(Bill.Qty), 0)), SUM(IIF(Bill.Item_Size LIKE '%Sprinkler Nozzle%' or Bill.Item_Size LIKE '%Sprinkler Nozzles%'  or Bill.Item_Name LIKE '%स्प्रिंकलर%',(Bill.Qty), 0))  FROM Bill where "
        If Not frm_PreReport.Cmb_Company.Text = "सर्व" Then
            sqlStr4 &= " Bill.Comp_Name=? and "
        End If
        ' IDate < start date leaves out the start day itself, which the main report covers.
        sqlStr4 &= "    Bill.Bill_No IN (  SELECT Bill_No  FROM Irrig  WHERE  Dukan_name=?  AND IDate < #" & frm_PreReport.DateTimePicker1.Value.ToString("yyyy-MM-dd") & "#"

        If frm_PreReport.ChkbNonISI.Checked Then
            sqlStr4 &= " AND ProjectType = 'खरेदी डिलीव्हरी चलन')"
        Else
            sqlStr4 &= " AND ProjectType = 'खरेदी डिलीव्हरी चलन'  and nonisiOn=0 )"
        End If

        con.Open()
        ' Here Comp_Name=? comes before the subquery's Dukan_name=?, so the company value must be
        ' added before the dealer value, the reverse of Parishishta17.
        Dim command1 As New OleDb.OleDbCommand(sqlStr4, con)
        If Not frm_PreReport.Cmb_Company.Text = "सर्व" Then
            command1.Parameters.AddWithValue("@Company", frm_PreReport.Cmb_Company.Text)
        End If
        command1.Parameters.AddWithValue("@Dealer", mdiForm.cmbDealer.Text)
        Adptr_Irrig.SelectCommand = command1
        Adptr_Irrig.Fill(dataTable_Bill)

        con.Close()
        ' An aggregate with no GROUP BY returns exactly one row even when nothing matches, in
        ' which case every sum is DBNull.
        Dim dRow1 As DataRow = dataTable_Bill.Rows(0)
        Dim nRow1 As DataRow
        nRow1 = Table_Report.NewRow

        nRow1("Field2") = "सुरुवातीचा साठा"

        nRow1("Field16") = dRow1(0)
        nRow1("Field17") = dRow1(1)
        nRow1("Field18") = dRow1(2)
        nRow1("Field19") = dRow1(3)
        nRow1("Field20") = dRow1(4)
        nRow1("Field21") = dRow1(5)
        nRow1("Field22") = dRow1(6)
        nRow1("Field23") = dRow1(7)
        ' An early fixed date puts this row ahead of the bill rows dated after it under the Dt ASC
        ' sort, so the running totals start from it.
        nRow1("Dt") = CDate("1977-01-01")
        nRow1("Field50") = 1

        Table_Report.Rows.Add(nRow1)


        Dim sqlStr2 As String
        Dim dataTable_Bill2 As New DataTable

        ' Same totals, but over earlier sale-type bills, chosen by the same ProjectType and
        ' nonisiOn rules as the sale query in Parishishta17.
        sqlStr2 = "SELECT SUM(IIF(Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%'  or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Emitter%'   or Bill.Item_Name LIKE '%Dripper%' or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%'  or Bill.Item_Name LIKE '%inline lat%'  or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)), SUM(IIF((Bill.Item_Size LIKE '%Pipe of ClassI%' AND NOT Bill.Item_Size LIKE '%Pipe of ClassII%') or (Bill.Item_Size LIKE '%Pipe of Class I%' AND NOT Bill.Item_Size LIKE '%Pipe of Class II%') or (Bill.Item_Name LIKE '%Pipe of Class I%' AND NOT Bill.Item_Name LIKE '%Pipe of Class II%'),(Bill.Qty), 0)), SUM(IIF(Bill.Item_Size LIKE '%Pipe of Class II%' or Bill.Item_Name LIKE '%Pipe of Class II%',(Bill.Qty), 0)), SUM(IIF(Bill.Item_Size LIKE '%Sprinkler Nozzle%' or Bill.Item_Size LIKE '%Sprinkler Nozzles%'  or Bill.Item_Name LIKE '%स्प्रिंकलर%',(Bill.Qty), 0))  FROM Bill Where "

        If Not frm_PreReport.Cmb_Company.Text = "सर्व" Then
            sqlStr2 &= " Comp_Name=? and "
        End If


        sqlStr2 &= "    Bill.Bill_No IN ( SELECT Bill_No  FROM Irrig  WHERE  Dukan_name=?  AND IDate < #" & frm_PreReport.DateTimePicker1.Value.ToString("yyyy-MM-dd") & "#"

        If frm_PreReport.ChkbNonISI.Checked Then

            If frm_PreReport.ChkbIncRetailSale.Checked Then
                sqlStr2 &= " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or Irrig.ProjectType = 'किरकोळ विक्री' )"
            Else
                sqlStr2 &= " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' )"
            End If


        Else

            If frm_PreReport.ChkbIncRetailSale.Checked Then
                sqlStr2 &= " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or (Irrig.ProjectType = 'किरकोळ विक्री'  and  Irrig.nonisiOn = 0))"
            Else
                sqlStr2 &= " and (Irrig.ProjectType = 'सबसिडी प्रकरणे')"
            End If

        End If

        ' None of the ProjectType branches above closes the IN subquery, so its parenthesis is
        ' closed here. In sqlStr4 the branch strings close it.
        sqlStr2 &= " )"

        con.Open()
        Dim command_SrNo As New OleDb.OleDbCommand(sqlStr2, con)
        If Not frm_PreReport.Cmb_Company.Text = "सर्व" Then
            command_SrNo.Parameters.AddWithValue("@Company", frm_PreReport.Cmb_Company.Text)
        End If
        command_SrNo.Parameters.AddWithValue("@Dealer", mdiForm.cmbDealer.Text)
        Adptr_Irrig.SelectCommand = command_SrNo
        Adptr_Irrig.Fill(dataTable_Bill2)

        con.Close()

        Dim dRow2 As DataRow = dataTable_Bill2.Rows(0)
        Dim nRow2 As DataRow
        ' The sale sums are subtracted from the first row of Table_Report, in place.
        nRow2 = Table_Report.Rows(0)

        ' A category is left unchanged when either value is DBNull. For example, if there were no
        ' earlier purchases, Field16 stays null and earlier sales of that category are not
        ' subtracted.
        If dRow2(0) IsNot DBNull.Value And nRow2("Field16") IsNot DBNull.Value Then
            nRow2("Field16") = nRow2("Field16") - dRow2(0)
        End If
        If dRow2(1) IsNot DBNull.Value And nRow2("Field17") IsNot DBNull.Value Then
            nRow2("Field17") = nRow2("Field17") - dRow2(1)
        End If
        If dRow2(2) IsNot DBNull.Value And nRow2("Field18") IsNot DBNull.Value Then
            nRow2("Field18") = nRow2("Field18") - dRow2(2)
        End If
        If dRow2(3) IsNot DBNull.Value And nRow2("Field19") IsNot DBNull.Value Then
            nRow2("Field19") = nRow2("Field19") - dRow2(3)
        End If
        If dRow2(4) IsNot DBNull.Value And nRow2("Field20") IsNot DBNull.Value Then
            nRow2("Field20") = nRow2("Field20") - dRow2(4)
        End If
        If dRow2(5) IsNot DBNull.Value And nRow2("Field21") IsNot DBNull.Value Then
            nRow2("Field21") = nRow2("Field21") - dRow2(5)
        End If
        If dRow2(6) IsNot DBNull.Value And nRow2("Field22") IsNot DBNull.Value Then
            nRow2("Field22") = nRow2("Field22") - dRow2(6)
        End If
        If dRow2(7) IsNot DBNull.Value And nRow2("Field23") IsNot DBNull.Value Then
            nRow2("Field23") = nRow2("Field23") - dRow2(7)
        End If

    End Sub

End Class
