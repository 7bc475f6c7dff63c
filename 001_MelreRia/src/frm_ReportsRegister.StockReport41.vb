' Builds a date-ordered running stock register for mini-sprinkler equipment of the dealer chosen
' in mdiForm, and writes it into Table_Report. StockReport41 loads the Report2 layout and may have
' OpStockReport41 add an opening-balance row. It then appends one row per purchase delivery
' challan, with inward quantities in Field16–Field22, and one row per subsidy or retail sale, with
' outward quantities in Field29–Field35. Every query sums Bill.Qty into the same seven item
' groups, chosen by LIKE patterns on Item_Size and Item_Name, so each inward column has a matching
' outward column. All filters come from frm_PreReport, and each query reuses the form-level con
' and Adptr_Irrig, opening and closing the connection around its fill.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Data
Imports System.Linq
Partial Public Class frm_ReportsRegister
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Order matters here: the opening row must be the first row added after the Report2 fill,
    ''' because OpStockReport41 adjusts Table_Report.Rows(0) and the running balance below starts
    ''' from it.
    ''' </summary>
    Private Sub StockReport41()
        ' The invariant culture always gives "/" as the separator, producing the month/day/year
        ' text that Access date literals between # signs expect; for example, 5 March 2024 becomes
        ' 03/05/2024.
        Dim FromDate As String = frm_PreReport.DateTimePicker1.Value.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        ' The end date is moved one day later, as an exclusive bound, so that records time-stamped
        ' during the last chosen day still fall inside the range.
        Dim ToDate As String = frm_PreReport.DateTimePicker2.Value.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        ' Filling from Report2 gives Table_Report the Field…, Dt and SN columns written below. Any
        ' rows already stored in Report2 are loaded too, and they take part in the sort and the
        ' balances.
        Dim query As String = "select * FROM Report2"
        con.Open()
        Dim cmd_S As OleDbCommand = New OleDbCommand(query, con)
        Adptr_Irrig.SelectCommand = cmd_S
        Adptr_Irrig.Fill(Table_Report)
        con.Close()

        ' This runs before any purchase or sale row is added, so the opening row lands directly
        ' after whatever Report2 supplied.
        If frm_PreReport.Chk_OpST.Checked = True Then
            Call OpStockReport41()
        End If

        Dim Table_1 As New DataTable
        Dim Str_1 As String
        ' This query returns one row per purchase bill: party, bill number and date, then seven
        ' SUMs that split Bill.Qty into pipes, laterals, nozzles, valves, tees, end caps and
        ' filters by LIKE matches. A bill line that matches no pattern adds 0 to every group, and
        ' a line is counted in each group whose pattern it matches.
        Str_1 = "SELECT Irrig.Pur_Party, Irrig.BillNo, Irrig.IDate, " & "SUM(IIF(Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' " &
            "or Bill.Item_Size LIKE '%PVC Pipe%' or Bill.Item_Name LIKE '%HDPE Pipe%' or Bill.Item_Name LIKE '%HDPE पाईप%'  " &
            " or Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' " &
            "or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)) , " &
            "SUM(IIF(Bill.Item_Size LIKE '%Laterals%' or Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%'  , Bill.Qty, 0))," &
            " SUM(IIF(Bill.Item_Size LIKE '%Nozzle%' , Bill.Qty, 0))," &
            " SUM(IIF(Bill.Item_Size LIKE '%Control Valve%'  or Bill.Item_Size LIKE '%Ball Valve%' , Bill.Qty, 0)) ," &
            " SUM(IIF(Bill.Item_Size LIKE '%HDPE Tee%' , Bill.Qty, 0))," &
            " SUM(IIF(Bill.Item_Size LIKE '%End Cap%', Bill.Qty, 0)) ," &
            " SUM(IIF(Bill.Item_Size LIKE '%Filter%'  or Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%'  , Bill.Qty, 0))" &
            " FROM Irrig LEFT JOIN Bill ON Irrig.Bill_No = Bill.Bill_No  WHERE Irrig.SanchPrakar= 'मिनी-स्प्रिंकलर' AND " &
            "Irrig.Dukan_name=? and Irrig.IDate >= #" & FromDate & "# and Irrig.IDate < #" & ToDate & "#"
        ' With the non-ISI box ticked, all purchase challans count; otherwise only those with
        ' nonisiOn = 0 are included.
        If frm_PreReport.ChkbNonISI.Checked = True Then
            Str_1 = Str_1 & " and Irrig.ProjectType = '" & "खरेदी डिलीव्हरी चलन" & "' "
        Else
            Str_1 = Str_1 & " and Irrig.ProjectType = '" & "खरेदी डिलीव्हरी चलन" & "' and Irrig.nonisiOn=0"
        End If
        ' The company condition and its ? placeholder are added only when the company box holds
        ' something other than the literal "सर्व".
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            Str_1 = Str_1 & " and Bill.Comp_Name=?"
        End If
        ' Grouping also by the internal Bill_No keeps two bills that share a printed BillNo and
        ' date as separate rows.
        Str_1 = Str_1 & " GROUP BY Irrig.Pur_Party, Irrig.BillNo, Irrig.Bill_No, Irrig.IDate "
        ' Val turns the text bill number into a number, so "10" sorts after "9". This order
        ' decides the Field50 serial numbers given to purchase rows below.
        Str_1 = Str_1 & " ORDER BY Val(Irrig.BillNo), Irrig.Bill_No,  Irrig.IDate"
        con.Open()
        Dim cmd_1 As OleDbCommand = New OleDbCommand(Str_1, con)
        ' OleDb placeholders are positional, so parameters must be added in the order their ?
        ' marks appear: the dealer for Dukan_name first, then the company when that filter is
        ' present.
        cmd_1.Parameters.AddWithValue("?", mdiForm.cmbDealer.Text)
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            cmd_1.Parameters.AddWithValue("?", frm_PreReport.Cmb_Company.Text)
        End If
        Adptr_Irrig.SelectCommand = cmd_1
        Adptr_Irrig.Fill(Table_1)
        con.Close()

        ' Purchase rows are numbered in Field50 from 2, because the opening row, when present,
        ' takes 1.
        Dim sn1 As Integer = 2
        For Each row1 As DataRow In Table_1.Rows
            Dim r21 As DataRow = Table_Report.NewRow()
            r21("Field1") = row1("Pur_Party")
            r21("Field2") = row1("BillNo")
            r21("Field3") = CType(row1("IDate"), DateTime).ToString("dd/MM/yyyy")
            ' Ordinals 3–9 are the seven unnamed SUM columns, in the same group order as the
            ' SELECT. They become the inward quantities in Field16–Field22.
            r21("Field16") = row1(3)
            r21("Field17") = row1(4)
            r21("Field18") = row1(5)
            r21("Field19") = row1(6)
            r21("Field20") = row1(7)
            r21("Field21") = row1(8)
            r21("Field22") = row1(9)
            ' Dt keeps the real date value for sorting, while Field3 holds only display text.
            r21("Dt") = row1("IDate")
            r21("Field50") = sn1
            sn1 = sn1 + 1
            Table_Report.Rows.Add(r21)
        Next
        Dim Table_2 As New DataTable
        Dim Str_2 As String
        ' This query uses the same seven SUMs as the purchase query but groups per sale bill,
        ' together with the farmer and farm details. The SUMs land at ordinals 15–21 because
        ' fifteen Irrig columns precede them.
        Str_2 = "SELECT Irrig.farmer_name, Irrig.Village, Irrig.taluka, Irrig.FCast, Irrig.tot_farm_area, " &
            "Irrig.gat_no, Irrig.crop_name, Irrig.tot_areaunder_drip_irr, Irrig.lag1, Irrig.lag2, Irrig.BillNo, " &
            "Irrig.IDate, Irrig.Bill_Amt, Irrig.Yojna, Irrig.ProjectType, " & "SUM(IIF(Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' " &
            "or Bill.Item_Size LIKE '%PVC Pipe%' or Bill.Item_Name LIKE '%HDPE Pipe%' or Bill.Item_Name LIKE '%HDPE पाईप%'  " &
            " or Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' " &
            "or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)) , " &
            "SUM(IIF(Bill.Item_Size LIKE '%Laterals%' or Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%'  , Bill.Qty, 0))," &
            " SUM(IIF(Bill.Item_Size LIKE '%Nozzle%' , Bill.Qty, 0))," &
            " SUM(IIF(Bill.Item_Size LIKE '%Control Valve%'  or Bill.Item_Size LIKE '%Ball Valve%' , Bill.Qty, 0)) ," &
            " SUM(IIF(Bill.Item_Size LIKE '%HDPE Tee%' , Bill.Qty, 0))," &
            " SUM(IIF(Bill.Item_Size LIKE '%End Cap%', Bill.Qty, 0)) ," &
            " SUM(IIF(Bill.Item_Size LIKE '%Filter%'  or Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%'  , Bill.Qty, 0))" &
            " FROM Irrig LEFT JOIN Bill ON Irrig.Bill_No = Bill.Bill_No  WHERE  Irrig.SanchPrakar= 'मिनी-स्प्रिंकलर' AND " &
            "Irrig.Dukan_name=? and Irrig.IDate >= #" & FromDate & "# and Irrig.IDate < #" & ToDate & "#"
        ' Subsidy cases are always included, with no nonisiOn test in any branch. Retail sales are
        ' added when ChkbIncRetailSale is ticked, and unless the non-ISI box is also ticked, only
        ' retail bills with nonisiOn = 0 count.
        If frm_PreReport.ChkbNonISI.Checked = True Then
            If frm_PreReport.ChkbIncRetailSale.Checked = True Then
                Str_2 = Str_2 & " and (Irrig.ProjectType = '" & "सबसिडी प्रकरणे" & "' or Irrig.ProjectType = 'किरकोळ विक्री' )"
            Else
                Str_2 = Str_2 & " and (Irrig.ProjectType = '" & "सबसिडी प्रकरणे" & "' )"
            End If
        Else
            If frm_PreReport.ChkbIncRetailSale.Checked = True Then
                Str_2 = Str_2 & " and (Irrig.ProjectType = '" & "सबसिडी प्रकरणे" & "' or (Irrig.ProjectType = 'किरकोळ विक्री'  and  Irrig.nonisiOn = 0))"
            Else
                Str_2 = Str_2 & " and (Irrig.ProjectType = '" & "सबसिडी प्रकरणे" & "')"
            End If
        End If
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            Str_2 = Str_2 & " and Bill.Comp_Name=?"
        End If
        ' Access requires every non-aggregated SELECT column to appear in GROUP BY. Bill_No is
        ' added as well, so bills that share a printed number stay apart.
        Str_2 = Str_2 & " GROUP BY Irrig.farmer_name, Irrig.Village, Irrig.taluka, Irrig.FCast, Irrig.tot_farm_area, " &
            "Irrig.gat_no, Irrig.crop_name, Irrig.tot_areaunder_drip_irr, Irrig.lag1, Irrig.lag2, Irrig.BillNo, " &
            "Irrig.Bill_No, Irrig.IDate, Irrig.Bill_Amt, Irrig.Yojna, Irrig.ProjectType "
        Str_2 = Str_2 & " ORDER BY Val(Irrig.BillNo), Irrig.Bill_No,  Irrig.IDate"

        con.Open()
        Dim cmd_2 As OleDbCommand = New OleDbCommand(Str_2, con)
        cmd_2.Parameters.AddWithValue("?", mdiForm.cmbDealer.Text)
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            cmd_2.Parameters.AddWithValue("?", frm_PreReport.Cmb_Company.Text)
        End If
        Adptr_Irrig.SelectCommand = cmd_2
        Adptr_Irrig.Fill(Table_2)
        con.Close()

        ' Sale rows carry their own serial in SN, starting at 1, independent of the Field50
        ' numbering of purchase rows.
        Dim sn As Integer = 1
        For Each row2 As DataRow In Table_2.Rows
            Dim r2 As DataRow = Table_Report.NewRow()

            Dim Str_PivSize1 As String = ""
            r2("Field4") = row2("farmer_name")
            r2("Field5") = row2("Village")
            r2("Field6") = row2("taluka")
            r2("Field7") = row2("FCast")
            r2("Field8") = row2("tot_farm_area")
            r2("Field9") = row2("gat_no")
            r2("Field10") = row2("crop_name")
            r2("Field11") = row2("tot_areaunder_drip_irr")
            ' The two lag values are joined with " X ", for example "10 X 20".
            r2("Field12") = row2("lag1") + " X " + row2("lag2")
            r2("Field13") = row2("BillNo")
            r2("Field14") = CType(row2("IDate"), DateTime).ToString("dd/MM/yyyy")
            ' Retail sales are labelled with the project type and bill number; all other sales use
            ' Yojna instead, giving text of the form Yojna:BillNo.
            If row2("ProjectType") = "किरकोळ विक्री" Then
                r2("Field15") = row2("ProjectType") + ":" + row2("BillNo")
            Else
                r2("Field15") = row2("Yojna") + ":" + row2("BillNo")
            End If
            r2("Field28") = row2("Bill_Amt")
            ' Ordinals 15–21 are the seven group SUMs, copied to Field29–Field35 as outward
            ' quantities.
            r2("Field29") = row2(15)
            r2("Field30") = row2(16)
            r2("Field31") = row2(17)
            r2("Field32") = row2(18)
            r2("Field33") = row2(19)
            r2("Field34") = row2(20)
            r2("Field35") = row2(21)
            r2("Dt") = row2("IDate")
            r2("SN") = sn
            sn = sn + 1
            Table_Report.Rows.Add(r2)
        Next
        ' Sorting by Dt puts the early-dated opening row first and interleaves purchases and sales
        ' by date. The balances are accumulated in this order.
        Table_Report.DefaultView.Sort() = "Dt ASC"
        For Each drw As System.Data.DataRowView In Table_Report.DefaultView
            ' These locals have no initializer, so VB keeps their values from one pass of the loop
            ' to the next; that is what makes the totals cumulative. Writing "= 0" here would
            ' reset them on every row.
            Dim Total, Total1, Total2, Total3, Total4, Total5, Total6 As Single
            ' For each group, the row's inward ordinal (16–22) is added and its outward ordinal
            ' (29–35) is subtracted. DBNull cells, such as the outward columns of a purchase row,
            ' are skipped. The code relies on these ordinals matching Field16–Field22 and
            ' Field29–Field35 in Report2's column order.
            If Not drw(16) Is System.DBNull.Value Then
                Total = Total + drw(16)
            End If
            If Not drw(29) Is System.DBNull.Value Then
                Total = Total - drw(29)
            End If
            If Not drw(17) Is System.DBNull.Value Then
                Total1 = Total1 + drw(17)
            End If
            If Not drw(30) Is System.DBNull.Value Then
                Total1 = Total1 - drw(30)
            End If

            If Not drw(18) Is System.DBNull.Value Then
                Total2 = Total2 + drw(18)
            End If
            If Not drw(31) Is System.DBNull.Value Then
                Total2 = Total2 - drw(31)
            End If
            If Not drw(19) Is System.DBNull.Value Then
                Total3 = Total3 + drw(19)
            End If
            If Not drw(32) Is System.DBNull.Value Then
                Total3 = Total3 - drw(32)
            End If
            If Not drw(20) Is System.DBNull.Value Then
                Total4 = Total4 + drw(20)
            End If
            If Not drw(33) Is System.DBNull.Value Then
                Total4 = Total4 - drw(33)
            End If
            If Not drw(21) Is System.DBNull.Value Then
                Total5 = Total5 + drw(21)
            End If
            If Not drw(34) Is System.DBNull.Value Then
                Total5 = Total5 - drw(34)
            End If
            If Not drw(22) Is System.DBNull.Value Then
                Total6 = Total6 + drw(22)
            End If
            If Not drw(35) Is System.DBNull.Value Then
                Total6 = Total6 - drw(35)
            End If
            ' Ordinals 42–48 receive each group's balance after this row, written through the view
            ' into Table_Report. For example, with pipes at an opening of 100, a purchase of 50
            ' and then a sale of 30 give balances of 100, 150 and 120.
            drw(42) = Total
            drw(43) = Total1
            drw(44) = Total2
            drw(45) = Total3
            drw(46) = Total4
            drw(47) = Total5
            drw(48) = Total6
        Next

    End Sub
    ''' <summary>
    ''' Builds the opening-stock row: per group, the quantities bought before the From date minus
    ''' those sold before it. It uses the same dealer, company, item-group and project-type filters
    ''' as the main report queries.
    ''' </summary>
    Private Sub OpStockReport41()
        Dim Table_OpSt1 As New DataTable
        Dim Str_OpSt1 As String
        ' Because these SUMs have no GROUP BY, the result is exactly one row even when no bill
        ' matches; in that case each SUM is DBNull.
        Str_OpSt1 = "SELECT SUM(IIF(Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Size LIKE '%PVC Pipe%' or Bill.Item_Name LIKE '%HDPE Pipe%' or Bill.Item_Name LIKE '%HDPE पाईप%'   or Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)) , " & "SUM(IIF(Bill.Item_Size LIKE '%Laterals%' or Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%'  , Bill.Qty, 0))," & " SUM(IIF(Bill.Item_Size LIKE '%Nozzle%' , Bill.Qty, 0))," & " SUM(IIF(Bill.Item_Size LIKE '%Control Valve%'  or Bill.Item_Size LIKE '%Ball Valve%' , Bill.Qty, 0)) ," & " SUM(IIF(Bill.Item_Size LIKE '%HDPE Tee%' , Bill.Qty, 0))," & " SUM(IIF(Bill.Item_Size LIKE '%End Cap%', Bill.Qty, 0)) ," & " SUM(IIF(Bill.Item_Size LIKE '%Filter%'  or Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%'  , Bill.Qty, 0))"
        Str_OpSt1 = Str_OpSt1 & "  FROM Bill where "
        ' Here the company ? precedes the dealer ? in the subquery, so the company parameter is
        ' added first below.
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            Str_OpSt1 = Str_OpSt1 & " Bill.Comp_Name=? and "
        End If
        ' Only bills dated strictly before the From date count; Access reads the yyyy-MM-dd form
        ' between # signs unambiguously. The subquery's closing parenthesis is supplied by the
        ' ProjectType clause just below.
        Str_OpSt1 = Str_OpSt1 & "    Bill.Bill_No IN (  SELECT Bill_No  FROM Irrig  WHERE Irrig.SanchPrakar= 'मिनी-स्प्रिंकलर'  AND Dukan_name=?  AND IDate < #" & frm_PreReport.DateTimePicker1.Value.ToString("yyyy-MM-dd") & "#"
        If frm_PreReport.ChkbNonISI.Checked = True Then
            Str_OpSt1 = Str_OpSt1 & " AND ProjectType = '" & "खरेदी डिलीव्हरी चलन" & "')"
        Else
            Str_OpSt1 = Str_OpSt1 & " AND ProjectType = '" & "खरेदी डिलीव्हरी चलन" & "'  and nonisiOn=0 )"
        End If

        con.Open()
        Dim cmd_Opst1 As OleDbCommand = New OleDbCommand(Str_OpSt1, con)
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            cmd_Opst1.Parameters.AddWithValue("?", frm_PreReport.Cmb_Company.Text)
        End If
        cmd_Opst1.Parameters.AddWithValue("?", mdiForm.cmbDealer.Text)

        Adptr_Irrig.SelectCommand = cmd_Opst1
        Adptr_Irrig.Fill(Table_OpSt1)
        con.Close()
        ' Rows(0) always exists, since the aggregate returns a single row.
        Dim row2 As DataRow = Table_OpSt1.Rows(0)
        Dim r As DataRow = Table_Report.NewRow()
        r("Field2") = "सुरुवातीचा साठा"
        r("Field16") = row2(0)
        r("Field17") = row2(1)
        r("Field18") = row2(2)
        r("Field19") = row2(3)
        r("Field20") = row2(4)
        r("Field21") = row2(5)
        r("Field22") = row2(6)
        ' The fixed early date makes this row sort ahead of any row dated after it.
        r("Dt") = CDate("1977-01-01")
        ' Field50 = 1 matches the purchase numbering, which starts at 2.
        r("Field50") = 1

        Table_Report.Rows.Add(r)
        ' The second query sums the outward quantities before the From date, using the same
        ' subsidy, retail and non-ISI choices as the main sale query.
        Dim Table_OpSt2 As New DataTable
        Dim Str_OpSt2 As String
        Str_OpSt2 = "SELECT SUM(IIF(Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Size LIKE '%PVC Pipe%' or Bill.Item_Name LIKE '%HDPE Pipe%' or Bill.Item_Name LIKE '%HDPE पाईप%'   or Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)) , " & "SUM(IIF(Bill.Item_Size LIKE '%Laterals%' or Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%'  , Bill.Qty, 0))," & " SUM(IIF(Bill.Item_Size LIKE '%Nozzle%' , Bill.Qty, 0))," & " SUM(IIF(Bill.Item_Size LIKE '%Control Valve%'  or Bill.Item_Size LIKE '%Ball Valve%' , Bill.Qty, 0)) ," & " SUM(IIF(Bill.Item_Size LIKE '%HDPE Tee%' , Bill.Qty, 0))," & " SUM(IIF(Bill.Item_Size LIKE '%End Cap%', Bill.Qty, 0)) ," & " SUM(IIF(Bill.Item_Size LIKE '%Filter%'  or Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%'  , Bill.Qty, 0))"
        Str_OpSt2 = Str_OpSt2 & "  FROM Bill Where "
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            Str_OpSt2 = Str_OpSt2 & " Comp_Name=? and "
        End If
        Str_OpSt2 = Str_OpSt2 & "    Bill.Bill_No IN ( SELECT Bill_No  FROM Irrig  WHERE Irrig.SanchPrakar= 'मिनी-स्प्रिंकलर'  AND Dukan_name=?  AND IDate < #" & frm_PreReport.DateTimePicker1.Value.ToString("yyyy-MM-dd") & "#"
        If frm_PreReport.ChkbNonISI.Checked = True Then
            If frm_PreReport.ChkbIncRetailSale.Checked = True Then
                Str_OpSt2 = Str_OpSt2 & " and (Irrig.ProjectType = '" & "सबसिडी प्रकरणे" & "' or Irrig.ProjectType = 'किरकोळ विक्री' )"
            Else
                Str_OpSt2 = Str_OpSt2 & " and (Irrig.ProjectType = '" & "सबसिडी प्रकरणे" & "' )"
            End If
        Else
            If frm_PreReport.ChkbIncRetailSale.Checked = True Then
                Str_OpSt2 = Str_OpSt2 & " and (Irrig.ProjectType = '" & "सबसिडी प्रकरणे" & "' or (Irrig.ProjectType = 'किरकोळ विक्री'  and  Irrig.nonisiOn = 0))"
            Else
                Str_OpSt2 = Str_OpSt2 & " and (Irrig.ProjectType = '" & "सबसिडी प्रकरणे" & "')"
            End If
        End If
        ' This closes the IN subquery, which the ProjectType branches above leave open.
        Str_OpSt2 = Str_OpSt2 & " )"

        con.Open()
        Dim cmd_Opst2 As OleDbCommand = New OleDbCommand(Str_OpSt2, con)
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            cmd_Opst2.Parameters.AddWithValue("?", frm_PreReport.Cmb_Company.Text)
        End If
        ' The dealer parameter is added after the company one, again following the order of the ?
        ' marks in the text.
        cmd_Opst2.Parameters.AddWithValue("?", mdiForm.cmbDealer.Text)

        Adptr_Irrig.SelectCommand = cmd_Opst2
        Adptr_Irrig.Fill(Table_OpSt2)
        con.Close()
        Dim row3 As DataRow = Table_OpSt2.Rows(0)
        ' Rows(0) is the opening row only when Table_Report held no rows before it was added, that
        ' is, when the Report2 fill returned none.
        Dim row As DataRow = Table_Report.Rows(0)
        ' Sales are subtracted only when both values are present: for example, buying 200 pipes
        ' and selling 80 before the From date gives an opening of 120. If a group had no earlier
        ' purchases, its opening stays DBNull and its earlier sales are not taken off.
        If Not row3(0) Is System.DBNull.Value And Not row("Field16") Is System.DBNull.Value Then
            row("Field16") = row("Field16") - row3(0)
        End If
        If Not row3(1) Is System.DBNull.Value And Not row("Field17") Is System.DBNull.Value Then
            row("Field17") = row("Field17") - row3(1)
        End If
        If Not row3(2) Is System.DBNull.Value And Not row("Field18") Is System.DBNull.Value Then
            row("Field18") = row("Field18") - row3(2)
        End If
        If Not row3(3) Is System.DBNull.Value And Not row("Field19") Is System.DBNull.Value Then
            row("Field19") = row("Field19") - row3(3)
        End If
        If Not row3(4) Is System.DBNull.Value And Not row("Field20") Is System.DBNull.Value Then
            row("Field20") = row("Field20") - row3(4)
        End If
        If Not row3(5) Is System.DBNull.Value And Not row("Field21") Is System.DBNull.Value Then
            row("Field21") = row("Field21") - row3(5)
        End If
        If Not row3(6) Is System.DBNull.Value And Not row("Field22") Is System.DBNull.Value Then
            row("Field22") = row("Field22") - row3(6)
        End If

    End Sub
End Class
