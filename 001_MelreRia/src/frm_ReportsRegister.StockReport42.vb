' Builds a stock register for one dealer over a chosen date range by merging two kinds of database
' rows into the shared Table_Report. Rows whose project type is the delivery-challan literal fill
' Field16–Field23 and are added to a running balance. Rows of the subsidy or retail types fill the
' farmer columns and Field29–Field36 and are subtracted from it. OpStockReport42, when requested,
' first adds an opening row holding the net quantity before the start date. StockReport42 then
' sorts everything by date and writes the running totals for the eight item categories into every
' row.
Imports System.Data.OleDb

Partial Public Class frm_ReportsRegister
    Inherits Form

    ''' <summary>
    ''' Runs two grouped queries over Irrig joined to Bill and appends one Table_Report row per bill
    ''' from each. It then walks the date-sorted view and accumulates balances per item category.
    ''' </summary>
    Private Sub StockReport42()

        Dim fDate1, fDate2 As String

        ' The dates are formatted with the invariant culture in month-first order so the Access
        ' #…# literals built below do not depend on the machine's regional settings.
        fDate1 = frm_PreReport.DateTimePicker1.Value.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        ' One day is added so entries stamped at any time on the last chosen day fall before the
        ' exclusive upper bound.
        fDate2 = frm_PreReport.DateTimePicker2.Value.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)

        ' Fill appends Report2's rows to the shared Table_Report and supplies its columns if the
        ' table has none. The ordinal reads in the balance loop below depend on that column order.
        Dim StrQry1 As String = "select * FROM Report2"
        con.Open()
        Dim cmd As New OleDb.OleDbCommand(StrQry1, con)
        Adptr_Irrig.SelectCommand = cmd
        Adptr_Irrig.Fill(Table_Report)
        con.Close()

        ' The opening row must be added before any bill rows. OpStockReport42 treats
        ' Table_Report.Rows(0) as that row, and gives it Field50 = 1 ahead of the numbering below.
        If frm_PreReport.Chk_OpST.Checked Then
            OpStockReport42()
        End If

        Dim strQry As String
        Dim Table_Irrig As New DataTable

        ' Each SUM(IIF(... LIKE ...)) yields one item category's quantity per bill, with 0 when no
        ' pattern matches. The eight sums come back as unnamed columns after Pur_Party, BillNo and
        ' IDate. The LEFT JOIN keeps Irrig rows that have no Bill lines.
        strQry = "SELECT Irrig.Pur_Party, Irrig.BillNo, Irrig.IDate, SUM(IIF(Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Name LIKE '%HDPE Pipe%',(Bill.Qty), 0)) ,SUM(IIF(Bill.Item_Size LIKE '%Nozzles%'  or Bill.Item_Size LIKE '%नोझल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%Riser pipe%' or Bill.Item_Size LIKE '%रायझर पाईप%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%Bend%'  or Bill.Item_Size LIKE '%बेंड ९० डिग्री%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%Base Batton%' or Bill.Item_Size LIKE '%बेस बॅटन%' or Bill.Item_Size LIKE '%service saddle%' or Bill.Item_Size LIKE '%सर्व्हिस सॅडल %', Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%End Plug%' or Bill.Item_Size LIKE '%एंड प्लग%' , Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%Pump Connecting Nipple%' or Bill.Item_Size LIKE '%पंप कनेक्टिंग निप्पल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%Tee%' or Bill.Item_Size LIKE '%प्रेशर गेज/टी%', Bill.Qty, 0))" _
        & " FROM Irrig LEFT JOIN Bill ON Irrig.Bill_No = Bill.Bill_No WHERE Irrig.SanchPrakar= 'तुषार'and  Irrig.Dukan_name=? and Irrig.IDate >= #" & fDate1 & "# and Irrig.IDate < #" & fDate2 & "#"

        ' With ChkbNonISI ticked, rows are kept whatever their nonisiOn value. Otherwise only rows
        ' with nonisiOn = 0 are kept.
        If frm_PreReport.ChkbNonISI.Checked Then
            strQry = strQry & " and Irrig.ProjectType = 'खरेदी डिलीव्हरी चलन' "
        Else
            strQry = strQry & " and Irrig.ProjectType = 'खरेदी डिलीव्हरी चलन' and Irrig.nonisiOn=0"
        End If

        ' The company filter is skipped when the combo shows the literal compared here. When the
        ' filter is applied, Irrig rows without Bill lines drop out, because Bill.Comp_Name is
        ' null for them.
        If Not frm_PreReport.Cmb_Company.Text = "सर्व" Then
            strQry = strQry & " and Bill.Comp_Name=?"
        End If

        strQry = strQry & " GROUP BY Irrig.Pur_Party, Irrig.BillNo, Irrig.Bill_No, Irrig.IDate "

        strQry = strQry & " ORDER BY Val(Irrig.BillNo), Irrig.Bill_No,  Irrig.IDate "


        con.Open()
        Dim cmd2 As New OleDb.OleDbCommand(strQry, con)
        ' OleDb binds ? markers by position, not name. The dealer must be added before the company
        ' because Dukan_name=? precedes Comp_Name=? in the text.
        cmd2.Parameters.AddWithValue("@Dealer", mdiForm.cmbDealer.Text)
        If Not frm_PreReport.Cmb_Company.Text = "सर्व" Then
            cmd2.Parameters.AddWithValue("@Company", frm_PreReport.Cmb_Company.Text)
        End If
        Adptr_Irrig.SelectCommand = cmd2
        Adptr_Irrig.Fill(Table_Irrig)
        con.Close()

        ' Numbering starts at 2 because the opening row takes Field50 = 1. For example, three
        ' bills get 2, 3 and 4.
        Dim c = 2


        ' These Single totals start at 0 and carry across the whole sorted view, so each row shows
        ' the cumulative balance up to it.
        Dim Totpa_nozzle1, Totpa_Riser1, Totpa_Bend1, Totpa_batton1, Totpa_endplug1, Totpa_Gasket1, Totpa_tee1 As Single
        For Each row As DataRow In Table_Irrig.Rows
            Dim dr As DataRow = Table_Report.NewRow()

            dr("Field1") = row("Pur_Party")
            dr("Field2") = row("BillNo")
            dr("Field3") = (CType(row("IDate"), Date)).ToString("dd/MM/yyyy")

            ' Ordinals 3–10 are the eight category sums, in the order HDPE, nozzles, riser, bend,
            ' batton/saddle, end plug, nipple, tee.
            dr("Field16") = row(3)
            dr("Field17") = row(4)
            dr("Field18") = row(5)
            dr("Field19") = row(6)
            dr("Field20") = row(7)
            dr("Field21") = row(8)
            dr("Field22") = row(9)
            dr("Field23") = row(10)
            dr("Dt") = row("IDate")

            dr("Field50") = c
            c += 1

            Table_Report.Rows.Add(dr)
        Next


        Dim Table_Irrig2 As New DataTable
        Dim strQry2 As String

        ' Returns issue rows with farmer details. Fifteen named columns (ordinals 0–14) come
        ' before the same eight category sums.
        strQry2 = "SELECT Irrig.farmer_name, Irrig.Village, Irrig.taluka, Irrig.FCast, Irrig.tot_farm_area, Irrig.gat_no, Irrig.crop_name, Irrig.tot_areaunder_drip_irr, Irrig.lag1, Irrig.lag2, Irrig.BillNo, Irrig.IDate, Irrig.Bill_Amt, Irrig.Yojna, Irrig.ProjectType, SUM(IIF(Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Name LIKE '%HDPE Pipe%',(Bill.Qty), 0)) ,SUM(IIF(Bill.Item_Size LIKE '%Nozzles%'  or Bill.Item_Size LIKE '%नोझल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%Riser pipe%' or Bill.Item_Size LIKE '%रायझर पाईप%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%Bend%'  or Bill.Item_Size LIKE '%बेंड ९० डिग्री%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%Base Batton%' or Bill.Item_Size LIKE '%बेस बॅटन%' or Bill.Item_Size LIKE '%service saddle%' or Bill.Item_Size LIKE '%सर्व्हिस सॅडल %', Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%End Plug%' or Bill.Item_Size LIKE '%एंड प्लग%' , Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%Pump Connecting Nipple%' or Bill.Item_Size LIKE '%पंप कनेक्टिंग निप्पल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%Tee%' or Bill.Item_Size LIKE '%प्रेशर गेज/टी%', Bill.Qty, 0))" _
        & " FROM Irrig LEFT JOIN Bill ON Irrig.Bill_No = Bill.Bill_No " _
            & " WHERE Irrig.SanchPrakar= 'तुषार'and Irrig.Dukan_name=? and Irrig.IDate >= #" & fDate1 & "# and Irrig.IDate < #" & fDate2 & "#"


        ' The type filter has four cases. If ChkbNonISI and ChkbIncRetailSale are both ticked,
        ' subsidy and retail rows are kept. If only ChkbNonISI is ticked, subsidy rows only. If
        ' only ChkbIncRetailSale is ticked, subsidy rows plus retail rows with nonisiOn = 0. If
        ' neither is ticked, subsidy rows only.
        If frm_PreReport.ChkbNonISI.Checked Then
            If frm_PreReport.ChkbIncRetailSale.Checked Then
                strQry2 = strQry2 & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or Irrig.ProjectType = 'किरकोळ विक्री' )"
            Else
                strQry2 = strQry2 & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' )"
            End If
        Else
            If frm_PreReport.ChkbIncRetailSale.Checked Then
                strQry2 = strQry2 & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or (Irrig.ProjectType = 'किरकोळ विक्री'  and  Irrig.nonisiOn = 0))"
            Else
                strQry2 = strQry2 & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे')"
            End If
        End If


        If Not frm_PreReport.Cmb_Company.Text = "सर्व" Then
            strQry2 = strQry2 & " and Bill.Comp_Name=?"
        End If

        strQry2 = strQry2 & " GROUP BY Irrig.farmer_name, Irrig.Village, Irrig.taluka, Irrig.FCast, Irrig.tot_farm_area, Irrig.gat_no, Irrig.crop_name, Irrig.tot_areaunder_drip_irr, Irrig.lag1, Irrig.lag2, Irrig.BillNo, Irrig.Bill_No, Irrig.IDate, Irrig.Bill_Amt, Irrig.Yojna, Irrig.ProjectType "

        strQry2 = strQry2 & " ORDER BY Val(Irrig.BillNo), Irrig.Bill_No,  Irrig.IDate "

        con.Open()
        Dim cmd3 As New OleDb.OleDbCommand(strQry2, con)
        ' The parameter order follows the text: dealer first, then the optional company.
        cmd3.Parameters.AddWithValue("@Dealer", mdiForm.cmbDealer.Text)
        If Not frm_PreReport.Cmb_Company.Text = "सर्व" Then
            cmd3.Parameters.AddWithValue("@Company", frm_PreReport.Cmb_Company.Text)
        End If
        Adptr_Irrig.SelectCommand = cmd3
        Adptr_Irrig.Fill(Table_Irrig2)
        con.Close()

        ' SN numbers only these issue rows, from 1, in query order (numeric BillNo, then Bill_No,
        ' then IDate).
        Dim sr = 1

        For Each row As DataRow In Table_Irrig2.Rows

            Dim dr As DataRow = Table_Report.NewRow()
            Dim permS As String = ""

            dr("Field4") = row("farmer_name")
            dr("Field5") = row("Village")
            dr("Field6") = row("taluka")
            dr("Field7") = row("FCast")
            dr("Field8") = row("tot_farm_area")
            dr("Field9") = row("gat_no")
            dr("Field10") = row("crop_name")
            dr("Field11") = row("tot_areaunder_drip_irr")

            ' Both plot dimensions are joined as "lag1 X lag2". A DBNull in either column would
            ' fail the concatenation.
            dr("Field12") = row("lag1") + " X " + row("lag2")

            dr("Field13") = row("BillNo")
            dr("Field14") = (CType(row("IDate"), Date)).ToString("dd/MM/yyyy")

            ' Retail rows are labelled with their project type. All other rows use Yojna. Either
            ' label is followed by ":" and the bill number.
            If row("ProjectType") = "किरकोळ विक्री" Then
                dr("Field15") = row("ProjectType") + ":" + row("BillNo")
            Else
                dr("Field15") = row("Yojna") + ":" + row("BillNo")
            End If

            dr("Field28") = row("Bill_Amt")

            ' Ordinals 15–22 are the eight category sums. They land in Field29–Field36, the
            ' columns the balance loop subtracts.
            dr("Field29") = row(15)
            dr("Field30") = row(16)
            dr("Field31") = row(17)
            dr("Field32") = row(18)
            dr("Field33") = row(19)
            dr("Field34") = row(20)
            dr("Field35") = row(21)
            dr("Field36") = row(22)
            dr("Dt") = row("IDate")
            dr("SN") = sr
            sr = sr + 1
            Table_Report.Rows.Add(dr)
        Next


        ' The opening row is dated 1977-01-01, so it sorts ahead of any bill dated later. Its
        ' totals therefore seed the balance.
        Table_Report.DefaultView.Sort = "Dt ASC"
        ' The loop reads columns by ordinal: 16–23 are added as receipts and 29–36 are subtracted
        ' as issues. Both ranges are taken from Report2's column order.
        Dim Totpa_hdpe1 As Single

        'Field16 = HDPE     
        ' Field17 = Nozzles
        ' Field18 = Riser
        ' Field19= Bend
        ' Field20 = Batton
        ' Field21 = Endplug
        ' Field22 = Gasket 
        ' Field23= Tee

        ' Calculate the total HDPE, Nozzles... given
        For Each r As DataRowView In Table_Report.DefaultView
            ' DBNull cells are skipped, so a row holding only issues leaves the receipt totals as
            ' they were. For example, an opening HDPE of 100, then a receipt of 50, then an issue
            ' of 30, give 100, 150 and 120 in ordinal 42.
            If Not r(16) Is DBNull.Value Then
                Totpa_hdpe1 += r(16)
            End If
            If Not r(29) Is DBNull.Value Then
                Totpa_hdpe1 -= r(29)
            End If
            If Not r(17) Is DBNull.Value Then
                Totpa_nozzle1 += r(17)
            End If
            If Not r(30) Is DBNull.Value Then
                Totpa_nozzle1 -= r(30)
            End If
            If Not r(18) Is DBNull.Value Then
                Totpa_Riser1 += r(18)
            End If
            If Not r(31) Is DBNull.Value Then
                Totpa_Riser1 -= r(31)
            End If
            If Not r(19) Is DBNull.Value Then
                Totpa_Bend1 += r(19)
            End If
            If Not r(32) Is DBNull.Value Then
                Totpa_Bend1 -= r(32)
            End If
            If Not r(20) Is DBNull.Value Then
                Totpa_batton1 += r(20)
            End If
            If Not r(33) Is DBNull.Value Then
                Totpa_batton1 -= r(33)
            End If
            If Not r(21) Is DBNull.Value Then
                Totpa_endplug1 += r(21)
            End If
            If Not r(34) Is DBNull.Value Then
                Totpa_endplug1 -= r(34)
            End If
            If Not r(22) Is DBNull.Value Then
                Totpa_Gasket1 += r(22)
            End If
            If Not r(35) Is DBNull.Value Then
                Totpa_Gasket1 -= r(35)
            End If
            If Not r(23) Is DBNull.Value Then
                Totpa_tee1 += r(23)
            End If
            If Not r(36) Is DBNull.Value Then
                Totpa_tee1 -= r(36)
            End If

            ' Assigning through the DataRowView writes into the underlying Table_Report row.
            ' Ordinals 42–49 hold the balances after that row.
            r(42) = Totpa_hdpe1
            r(43) = Totpa_nozzle1
            r(44) = Totpa_Riser1
            r(45) = Totpa_Bend1
            r(46) = Totpa_batton1
            r(47) = Totpa_endplug1
            r(48) = Totpa_Gasket1
            r(49) = Totpa_tee1
        Next


    End Sub


    ''' <summary>
    ''' Computes the opening stock before DateTimePicker1's date. It sums receipt-type quantities
    ''' into a new row, then subtracts the issue-type quantities in place.
    ''' </summary>
    Private Sub OpStockReport42()

        Dim StrQry As String
        Dim Table_Item As New DataTable

        ' The sums cover Bill lines of bills selected by an IN subquery on Irrig. Company
        ' filtering applies to the Bill lines directly.
        StrQry = "SELECT SUM(IIF(Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Name LIKE '%HDPE Pipe%',(Bill.Qty), 0)) ,SUM(IIF(Bill.Item_Size LIKE '%Nozzles%'  or Bill.Item_Size LIKE '%नोझल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%Riser pipe%' or Bill.Item_Size LIKE '%रायझर पाईप%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%Bend%'  or Bill.Item_Size LIKE '%बेंड ९० डिग्री%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%Base Batton%' or Bill.Item_Size LIKE '%बेस बॅटन%' or Bill.Item_Size LIKE '%service saddle%' or Bill.Item_Size LIKE '%सर्व्हिस सॅडल %', Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%End Plug%' or Bill.Item_Size LIKE '%एंड प्लग%' , Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%Pump Connecting Nipple%' or Bill.Item_Size LIKE '%पंप कनेक्टिंग निप्पल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%Tee%' or Bill.Item_Size LIKE '%प्रेशर गेज/टी%', Bill.Qty, 0))  FROM Bill where "

        If Not frm_PreReport.Cmb_Company.Text = "सर्व" Then
            StrQry = StrQry & " Bill.Comp_Name=? and "
        End If
        ' The subquery takes bills strictly before the start date, the complement of the main
        ' report's ">= fDate1". Its closing parenthesis is added by whichever ProjectType branch
        ' runs.
        StrQry = StrQry & "    Bill.Bill_No IN (  SELECT Bill_No  FROM Irrig  WHERE Irrig.SanchPrakar= 'तुषार'  AND Dukan_name=?  AND IDate < #" & frm_PreReport.DateTimePicker1.Value.ToString("yyyy-MM-dd") & "#"
        If frm_PreReport.ChkbNonISI.Checked Then
            StrQry = StrQry & " AND ProjectType = 'खरेदी डिलीव्हरी चलन')"

        Else
            StrQry = StrQry & " AND ProjectType = 'खरेदी डिलीव्हरी चलन'  and nonisiOn=0 )"
        End If



        con.Open()
        Dim cmd As New OleDb.OleDbCommand(StrQry, con)
        ' Here Comp_Name=? comes before Dukan_name=? in the text, so the company is bound first
        ' when present.
        If Not frm_PreReport.Cmb_Company.Text = "सर्व" Then
            cmd.Parameters.AddWithValue("@Company", frm_PreReport.Cmb_Company.Text)
        End If
        cmd.Parameters.AddWithValue("@Dealer", mdiForm.cmbDealer.Text)
        Adptr_Irrig.SelectCommand = cmd
        Adptr_Irrig.Fill(Table_Item)
        con.Close()

        ' An aggregate with no GROUP BY returns exactly one row. When nothing matches, that row
        ' holds DBNull values rather than no row.
        Dim Opdr As DataRow = Table_Item.Rows(0)

        Dim dr As DataRow = Table_Report.NewRow()

        dr("Field2") = "सुरुवातीचा साठा"

        dr("Field16") = Opdr(0)
        dr("Field17") = Opdr(1)
        dr("Field18") = Opdr(2)
        dr("Field19") = Opdr(3)
        dr("Field20") = Opdr(4)
        dr("Field21") = Opdr(5)
        dr("Field22") = Opdr(6)
        dr("Field23") = Opdr(7)
        ' This fixed early date makes the row sort first in the date-sorted view.
        dr("Dt") = CDate("1977-01-01")

        ' Serial 1 places the opening row ahead of the receipt rows, which start at 2.
        dr("Field50") = 1

        Table_Report.Rows.Add(dr)


        Dim StrQry2 As String
        Dim Table_Item2 As New DataTable

        ' This is the same category breakdown applied to the subsidy and retail bills before the
        ' start date, with the branch filters of the main issue query.
        StrQry2 = "SELECT SUM(IIF(Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Name LIKE '%HDPE Pipe%',(Bill.Qty), 0)) ,SUM(IIF(Bill.Item_Size LIKE '%Nozzles%'  or Bill.Item_Size LIKE '%नोझल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%Riser pipe%' or Bill.Item_Size LIKE '%रायझर पाईप%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%Bend%'  or Bill.Item_Size LIKE '%बेंड ९० डिग्री%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%Base Batton%' or Bill.Item_Size LIKE '%बेस बॅटन%' or Bill.Item_Size LIKE '%service saddle%' or Bill.Item_Size LIKE '%सर्व्हिस सॅडल %', Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%End Plug%' or Bill.Item_Size LIKE '%एंड प्लग%' , Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%Pump Connecting Nipple%' or Bill.Item_Size LIKE '%पंप कनेक्टिंग निप्पल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%Tee%' or Bill.Item_Size LIKE '%प्रेशर गेज/टी%', Bill.Qty, 0))  FROM Bill Where "

        If Not frm_PreReport.Cmb_Company.Text = "सर्व" Then
            StrQry2 = StrQry2 & " Comp_Name=? and "
        End If
        StrQry2 = StrQry2 & " Bill.Bill_No IN ( SELECT Bill_No  FROM Irrig  WHERE Irrig.SanchPrakar= 'तुषार'  AND Dukan_name=?  AND IDate < #" & frm_PreReport.DateTimePicker1.Value.ToString("yyyy-MM-dd") & "#"

        If frm_PreReport.ChkbNonISI.Checked Then
            If frm_PreReport.ChkbIncRetailSale.Checked Then
                StrQry2 = StrQry2 & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or Irrig.ProjectType = 'किरकोळ विक्री' )"
            Else
                StrQry2 = StrQry2 & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' )"
            End If
        Else
            If frm_PreReport.ChkbIncRetailSale.Checked Then
                StrQry2 = StrQry2 & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or (Irrig.ProjectType = 'किरकोळ विक्री'  and  Irrig.nonisiOn = 0))"
            Else
                StrQry2 = StrQry2 & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे')"
            End If
        End If

        ' This closes the IN subquery, since the branch clauses above leave it open.
        StrQry2 = StrQry2 & " )"

        con.Open()
        Dim cmd2 As New OleDb.OleDbCommand(StrQry2, con)
        If Not frm_PreReport.Cmb_Company.Text = "सर्व" Then
            cmd2.Parameters.AddWithValue("@Company", frm_PreReport.Cmb_Company.Text)
        End If
        cmd2.Parameters.AddWithValue("@Dealer", mdiForm.cmbDealer.Text)
        Adptr_Irrig.SelectCommand = cmd2
        Adptr_Irrig.Fill(Table_Item2)
        con.Close()

        ' Rows(0) is the opening row only when Report2 contributed no rows before it was added.
        Dim tdr2 As DataRow = Table_Item2.Rows(0)
        Dim tdra As DataRow = Table_Report.Rows(0)

        ' The subtraction happens only when both values are present. For example, purchases of 200
        ' and issues of 80 leave 120. A null on either side leaves the opening value unchanged.
        If Not tdr2(0) Is DBNull.Value And Not tdra("Field16") Is DBNull.Value Then
            tdra("Field16") = tdra("Field16") - tdr2(0)
        End If
        If Not tdr2(1) Is DBNull.Value And Not tdra("Field17") Is DBNull.Value Then
            tdra("Field17") = tdra("Field17") - tdr2(1)
        End If
        If Not tdr2(2) Is DBNull.Value And Not tdra("Field18") Is DBNull.Value Then
            tdra("Field18") = tdra("Field18") - tdr2(2)
        End If
        If Not tdr2(3) Is DBNull.Value And Not tdra("Field19") Is DBNull.Value Then
            tdra("Field19") = tdra("Field19") - tdr2(3)
        End If
        If Not tdr2(4) Is DBNull.Value And Not tdra("Field20") Is DBNull.Value Then
            tdra("Field20") = tdra("Field20") - tdr2(4)
        End If
        If Not tdr2(5) Is DBNull.Value And Not tdra("Field21") Is DBNull.Value Then
            tdra("Field21") = tdra("Field21") - tdr2(5)
        End If
        If Not tdr2(6) Is DBNull.Value And Not tdra("Field22") Is DBNull.Value Then
            tdra("Field22") = tdra("Field22") - tdr2(6)
        End If
        If Not tdr2(7) Is DBNull.Value And Not tdra("Field23") Is DBNull.Value Then
            tdra("Field23") = tdra("Field23") - tdr2(7)
        End If

    End Sub

End Class
