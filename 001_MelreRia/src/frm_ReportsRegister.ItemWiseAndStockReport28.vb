' Builds stock registers in the shared Table_Report from the Irrig and Bill tables, for the dealer
' chosen on mdiForm and the choices on frm_PreReport. Each report method first fills Table_Report
' from Report2 and may add an opening-stock row. It then appends supply-side rows (the purchase
' ProjectType) and demand-side rows (the other ProjectTypes), and sorts the default view by Dt so
' the two sides interleave by date. StockReport28 sums bill quantities into seven item categories
' and then writes running balances; OpStockReport28 builds its opening row from totals dated
' before the From date. Every query shares con and Adptr_Irrig and binds its "?" values by
' position, so the order of parameter adds must follow the order of the placeholders in the SQL
' text.
Imports System.Data.OleDb
Partial Public Class frm_ReportsRegister
    Inherits System.Windows.Forms.Form


#Region "ITEM WISE STOCK REPORT"

    ''' <summary>
    ''' Lists, for one item and one company, every supply bill and demand bill in the date range as
    ''' separate rows of Table_Report. Quantities go to Field16 for supply rows and Field17 for
    ''' demand rows, with no running balance.
    ''' </summary>
    Private Sub Item_wiseStockReport()

        Dim Item_Name As String

        ' The item name is compared exactly (Bill.Item_Name=?), not with LIKE, so it must match
        ' the stored name character for character.
        Item_Name = frm_PreReport.ComboBox4.Text


        ' Both dates are formatted with the invariant culture because they are pasted into #...#
        ' literals, which the SQL reads as month/day/year whatever the machine's regional settings
        ' are.
        Dim FromDate = frm_PreReport.DateTimePicker1.Value.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        ' The range stops before midnight after the chosen date, so it takes in every time on
        ' that date and nothing from the next day.
        Dim ToDt As Date = frm_PreReport.DateTimePicker2.Value.AddDays(1.0)
        Dim ToDate = ToDt.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)

        ' This Fill appends Report2's rows and columns to Table_Report without clearing it, so any
        ' rows already there stay and come before the rows added below.
        Dim SqlStr As String = "select * FROM Report2"
        Dim sqlAdpt As OleDb.OleDbCommand
        con.Open()
        sqlAdpt = New OleDb.OleDbCommand(SqlStr, con)
        Adptr_Irrig.SelectCommand = sqlAdpt
        Adptr_Irrig.Fill(Table_Report)
        con.Close()

        ' This runs before the period rows are added, so an opening row, if one is made, is added
        ' ahead of them.
        If frm_PreReport.Chk_OpST.Checked = True Then OpItem_wiseStockReport()

        Dim SqlStr_Irrig As String
        Dim Tbl As New DataTable

        ' Supply side: only rows with the purchase ProjectType literal are selected. The three "?"
        ' placeholders are filled in order with dealer, item and company.
        SqlStr_Irrig = "SELECT Irrig.Pur_Party, Irrig.BillNo, Irrig.IDate, Bill.Qty " _
        & "FROM Irrig LEFT JOIN Bill ON Irrig.Bill_No = Bill.Bill_No  " _
        & "WHERE Irrig.Dukan_name=? and Irrig.IDate >= #" + FromDate + "# and Irrig.IDate < #" + ToDate + "# and Irrig.ProjectType = 'खरेदी डिलीव्हरी चलन' " _
        & " and Bill.Item_Name=?" _
        & " and Bill.Comp_Name=?"

        ' Val(Irrig.BillNo) orders bill numbers numerically, so "10" comes after "9". The final
        ' order of the report still comes from the Dt sort at the end.
        SqlStr_Irrig += " ORDER BY Val(Irrig.BillNo), Irrig.Bill_No,  Irrig.IDate"
        con.Open()
        Adptr_Irrig.SelectCommand = New OleDb.OleDbCommand(SqlStr_Irrig, con)
        ' These three adds must stay in this order (dealer, item, company) because OleDb ignores
        ' the "?" names and matches values by position.
        Adptr_Irrig.SelectCommand.Parameters.AddWithValue("?", mdiForm.cmbDealer.Text)
        Adptr_Irrig.SelectCommand.Parameters.AddWithValue("?", Item_Name)
        Adptr_Irrig.SelectCommand.Parameters.AddWithValue("?", frm_PreReport.Cmb_Company.Text)
        Adptr_Irrig.Fill(Tbl)
        con.Close()

        ' Supply rows fill the left block of fields (party, bill number, formatted date,
        ' quantity). Dt keeps the raw date so the later sort uses real date order rather than the
        ' dd/MM/yyyy text.
        Dim NewRw As DataRow
        Dim Sn As Integer = 2
        For Each Rw As DataRow In Tbl.Rows
            NewRw = Table_Report.NewRow
            NewRw("Field1") = Rw("Pur_Party")
            NewRw("Field2") = Rw("BillNo")
            NewRw("Field3") = CType(Rw("IDate"), DateTime).ToString("dd/MM/yyyy")
            NewRw("Field16") = Rw("Qty")
            NewRw("Dt") = Rw("IDate")
            Sn += 1
            Table_Report.Rows.Add(NewRw)
        Next

        ' Demand side: the same date, item and company filters with the same parameter order, but
        ' with the subsidy ProjectType and, if chosen, the retail one.
        Dim Tbl_Retail As New DataTable
        Dim SqlStr_Retail As String

        SqlStr_Retail = "SELECT Irrig.farmer_name, Irrig.Village, Irrig.taluka, Irrig.tot_areaunder_drip_irr, Irrig.BillNo, Irrig.IDate, Irrig.ProjectType, " _
        & " Bill.Qty " _
        & "FROM Irrig LEFT JOIN Bill ON Irrig.Bill_No = Bill.Bill_No  " _
        & "WHERE Irrig.Dukan_name=? and Irrig.IDate >= #" + FromDate + "# and Irrig.IDate < #" + ToDate + "#"
        ' When ChkbIncRetailSale is checked, retail sales are counted as demand along with the
        ' subsidy cases; otherwise only subsidy cases are counted.
        If frm_PreReport.ChkbIncRetailSale.Checked = True Then
            SqlStr_Retail += " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or Irrig.ProjectType = 'किरकोळ विक्री' )"
        Else
            SqlStr_Retail += " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' )"
        End If
        SqlStr_Retail = SqlStr_Retail & " and Bill.Item_Name=?"
        SqlStr_Retail = SqlStr_Retail & " and Bill.Comp_Name=?"
        SqlStr_Retail += " ORDER BY Val(Irrig.BillNo), Irrig.Bill_No,  Irrig.IDate"
        con.Open()
        Adptr_Irrig.SelectCommand = New OleDb.OleDbCommand(SqlStr_Retail, con)
        Adptr_Irrig.SelectCommand.Parameters.AddWithValue("?", mdiForm.cmbDealer.Text)
        Adptr_Irrig.SelectCommand.Parameters.AddWithValue("?", Item_Name)
        Adptr_Irrig.SelectCommand.Parameters.AddWithValue("?", frm_PreReport.Cmb_Company.Text)
        Adptr_Irrig.Fill(Tbl_Retail)
        con.Close()

        ' Demand rows go to a separate block of fields (Field6 to Field10 and Field17), so one
        ' printed row shows either a supply entry or a demand entry, never both.
        Dim S_No As Integer = 1
        For Each Rw As DataRow In Tbl_Retail.Rows
            NewRw = Table_Report.NewRow
            Dim PrjctType As String = ""

            NewRw("Field6") = Rw("farmer_name")
            NewRw("Field7") = Rw("Village")
            NewRw("Field8") = Rw("taluka")
            NewRw("Field9") = Rw("BillNo")
            NewRw("Field10") = CType(Rw("IDate"), DateTime).ToString("dd/MM/yyyy")
            NewRw("Field17") = Rw("Qty")

            NewRw("Dt") = Rw("IDate")
            ' SN numbers only the demand rows, from 1, in the SQL order. After the Dt sort the
            ' printed SN can therefore be out of sequence.
            NewRw("SN") = S_No
            S_No += 1
            Table_Report.Rows.Add(NewRw)
        Next

        ' Sorting only the DefaultView leaves the row order in Table_Report.Rows unchanged;
        ' readers must go through the view to see rows in date order.
        Table_Report.DefaultView.Sort = "Dt ASC"

    End Sub

#End Region

#Region "28 column Report AS per Sanchalak"

    ''' <summary>
    ''' Builds the 28-column register: per bill, the quantities in seven item categories for supply
    ''' and demand, followed by running balances per category in date order.
    ''' </summary>
    Private Sub StockReport28()
        Dim FromDate = frm_PreReport.DateTimePicker1.Value.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        Dim ToDt As Date = frm_PreReport.DateTimePicker2.Value.AddDays(1.0)
        Dim ToDate = ToDt.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)


        ' Report2 supplies the column layout; the loop near the end reads and writes columns by
        ' ordinal, so its order matters.
        Dim SqlStr As String = "select * FROM Report2"
        Dim sqlAdpt As OleDb.OleDbCommand
        con.Open()
        sqlAdpt = New OleDb.OleDbCommand(SqlStr, con)
        Adptr_Irrig.SelectCommand = sqlAdpt
        Adptr_Irrig.Fill(Table_Report)
        con.Close()

        ' OpStockReport28 adds its opening row with Dt 1977-01-01 and Field50 = 1, so it sorts
        ' first and supply numbering below starts at 2.
        If frm_PreReport.Chk_OpST.Checked = True Then OpStockReport28()
        Dim SqlStr_Irrig As String
        Dim Tbl As New DataTable
        ' Each SUM(IIF(... LIKE ...)) adds Bill.Qty to one category when the name or size matches
        ' any of its patterns, giving result columns 3 to 9 in the order nozzle, HDPE,
        ' submain/PVC, inline lateral, plain lateral, emitter/dripper, filter. An item matching
        ' patterns of two categories is counted in both.
        SqlStr_Irrig = "SELECT Irrig.Pur_Party, Irrig.BillNo, Irrig.IDate, " & _
        "SUM(IIF(Bill.Item_Size LIKE '%Nozzle%',(Bill.Qty), 0)), " & _
        "SUM(IIF(Bill.Item_Name LIKE '%HDPE पाईप%' or  Bill.Item_Size LIKE '%HDPE पाईप%' or Bill.Item_Size LIKE  '%HDPE Pipe%' or Bill.Item_Name LIKE '%HDPE Pipe%',(Bill.Qty), 0)), " & _
        "SUM(IIF(Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%' " & _
        " or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), " & _
        "SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%' " & _
        " or Bill.Item_Name LIKE '%inline lat%' " & _
        " or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), " & _
        "SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), " & _
        "SUM(IIF(Bill.Item_Name LIKE '%Emitter%'  " & _
        " or Bill.Item_Name LIKE '%Dripper%' or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), " & _
        "SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)) " & _
        "FROM Irrig LEFT JOIN Bill ON Irrig.Bill_No = Bill.Bill_No  " & _
        "WHERE Irrig.Dukan_name=? and Irrig.IDate >= #" + FromDate + "# and Irrig.IDate < #" + ToDate + "#"
        ' With ChkbNonISI checked, every purchase bill counts; unchecked, only bills with nonisiOn
        ' = 0 count.
        If frm_PreReport.ChkbNonISI.Checked = True Then
            SqlStr_Irrig += " and Irrig.ProjectType = 'खरेदी डिलीव्हरी चलन' "
        Else
            SqlStr_Irrig += " and Irrig.ProjectType = 'खरेदी डिलीव्हरी चलन' and Irrig.nonisiOn=0"
        End If
        ' When the company box holds the literal compared here, no company filter is added. The
        ' same test guards the parameter add below, and the two tests must stay identical or the
        ' placeholder count will not match.
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            SqlStr_Irrig = SqlStr_Irrig & " and Bill.Comp_Name=?"
        End If
        ' Irrig.Bill_No is in the GROUP BY, though not selected, because the ORDER BY below uses
        ' it, and an aggregate query can only sort on grouped or aggregated fields.
        SqlStr_Irrig += " GROUP BY Irrig.Pur_Party, Irrig.BillNo, Irrig.Bill_No, Irrig.IDate "
        SqlStr_Irrig += " ORDER BY Val(Irrig.BillNo), Irrig.Bill_No,  Irrig.IDate"
        con.Open()
        Adptr_Irrig.SelectCommand = New OleDb.OleDbCommand(SqlStr_Irrig, con)
        Adptr_Irrig.SelectCommand.Parameters.AddWithValue("?", mdiForm.cmbDealer.Text)
        ' Dealer first, then company, matching the order of the placeholders in the WHERE clause.
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then Adptr_Irrig.SelectCommand.Parameters.AddWithValue("?", frm_PreReport.Cmb_Company.Text)
        Adptr_Irrig.Fill(Tbl)
        con.Close()


        Dim NewRw As DataRow
        ' Field50 numbers the supply rows from 2, leaving 1 for the opening row.
        Dim Sn As Integer = 2
        For Each Rw As DataRow In Tbl.Rows
            NewRw = Table_Report.NewRow
            NewRw("Field1") = Rw("Pur_Party")
            NewRw("Field2") = Rw("BillNo")
            NewRw("Field3") = CType(Rw("IDate"), DateTime).ToString("dd/MM/yyyy")
            ' Positional reads: Rw(3) to Rw(9) are the seven unnamed category sums, which go to
            ' Field16 to Field22.
            NewRw("Field16") = Rw(3)
            NewRw("Field17") = Rw(4)
            NewRw("Field18") = Rw(5)
            NewRw("Field19") = Rw(6)
            NewRw("Field20") = Rw(7)
            NewRw("Field21") = Rw(8)
            NewRw("Field22") = Rw(9)
            NewRw("Dt") = Rw("IDate")
            NewRw("Field50") = Sn
            Sn += 1
            Table_Report.Rows.Add(NewRw)
        Next
        Dim Tbl_Retail As New DataTable
        Dim SqlStr_Retail As String
        ' This query selects eight named columns before the same seven sums, so here the sums sit
        ' at ordinals 8 to 14. Adding or removing a selected column would shift every Rw(n) below.
        SqlStr_Retail = "SELECT Irrig.farmer_name, Irrig.Village, Irrig.taluka, Irrig.tot_areaunder_drip_irr, Irrig.BillNo, Irrig.IDate, Irrig.Bill_Amt, Irrig.ProjectType, " & _
       "SUM(IIF(Bill.Item_Size LIKE '%Nozzle%' ,(Bill.Qty), 0)), " & _
       "SUM(IIF(Bill.Item_Name LIKE '%HDPE पाईप%' or  Bill.Item_Size LIKE '%HDPE पाईप%' or Bill.Item_Size LIKE  '%HDPE Pipe%' or Bill.Item_Name LIKE '%HDPE Pipe%',(Bill.Qty), 0)), " & _
       "SUM(IIF(Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%' " & _
       " or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), " & _
       "SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%' " & _
       " or Bill.Item_Name LIKE '%inline lat%' " & _
       " or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), " & _
       "SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), " & _
       "SUM(IIF(Bill.Item_Name LIKE '%Emitter%'  " & _
       " or Bill.Item_Name LIKE '%Dripper%' or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), " & _
       "SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)) " & _
       "FROM Irrig LEFT JOIN Bill ON Irrig.Bill_No = Bill.Bill_No  " & _
       "WHERE Irrig.Dukan_name=? and Irrig.IDate >= #" + FromDate + "# and Irrig.IDate < #" + ToDate + "#"
        ' Four cases: with ChkbNonISI checked, the retail choice only adds or removes retail
        ' sales. Unchecked, retail sales are limited to nonisiOn = 0, while subsidy cases are
        ' never limited.
        If frm_PreReport.ChkbNonISI.Checked = True Then
            If frm_PreReport.ChkbIncRetailSale.Checked = True Then
                SqlStr_Retail += " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or Irrig.ProjectType = 'किरकोळ विक्री' )"
            Else
                SqlStr_Retail += " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' )"
            End If
        Else
            If frm_PreReport.ChkbIncRetailSale.Checked = True Then
                SqlStr_Retail += " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or (Irrig.ProjectType = 'किरकोळ विक्री'  and  Irrig.nonisiOn = 0))"
            Else
                SqlStr_Retail += " and (Irrig.ProjectType = 'सबसिडी प्रकरणे')"
            End If
        End If
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            SqlStr_Retail = SqlStr_Retail & " and Bill.Comp_Name=?"
        End If
        ' The GROUP BY lists every non-aggregate selected field plus Bill_No, so each bill gives
        ' one row.
        SqlStr_Retail += " GROUP BY Irrig.farmer_name, Irrig.Village, Irrig.taluka, Irrig.tot_areaunder_drip_irr, Irrig.BillNo, Irrig.Bill_No, Irrig.IDate, Irrig.Bill_Amt, Irrig.ProjectType "
        SqlStr_Retail += " ORDER BY Val(Irrig.BillNo), Irrig.Bill_No,  Irrig.IDate"
        con.Open()
        Adptr_Irrig.SelectCommand = New OleDb.OleDbCommand(SqlStr_Retail, con)
        Adptr_Irrig.SelectCommand.Parameters.AddWithValue("?", mdiForm.cmbDealer.Text)
        ' As on the supply query, the company test here must match the one that added the
        ' placeholder.
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then Adptr_Irrig.SelectCommand.Parameters.AddWithValue("?", frm_PreReport.Cmb_Company.Text)
        Adptr_Irrig.Fill(Tbl_Retail)
        con.Close()

        Dim S_No As Integer = 1
        For Each Rw As DataRow In Tbl_Retail.Rows
            NewRw = Table_Report.NewRow
            Dim PrjctType As String = ""

            NewRw("Field6") = Rw("farmer_name")
            NewRw("Field7") = Rw("Village")
            NewRw("Field8") = Rw("taluka")
            NewRw("Field9") = Rw("tot_areaunder_drip_irr")
            NewRw("Field10") = Rw("BillNo")
            NewRw("Field12") = CType(Rw("IDate"), DateTime).ToString("dd/MM/yyyy")
            NewRw("Field24") = Rw("Bill_Amt")
            ' Demand category sums go to Field25 to Field31, nine fields after their supply
            ' counterparts Field16 to Field22.
            NewRw("Field25") = Rw(8)
            NewRw("Field26") = Rw(9)
            NewRw("Field27") = Rw(10)
            NewRw("Field28") = Rw(11)
            NewRw("Field29") = Rw(12)
            NewRw("Field30") = Rw(13)
            NewRw("Field31") = Rw(14)
            NewRw("Dt") = Rw("IDate")
            NewRw("SN") = S_No
            S_No += 1
            Table_Report.Rows.Add(NewRw)
        Next
        ' The running totals below depend on this order: the opening row first (Dt 1977-01-01),
        ' then supply and demand rows by date.
        Table_Report.DefaultView.Sort = "Dt ASC"

        ' The accumulators start at 0 and carry across rows, so each balance includes every
        ' earlier row in the view.
        Dim Cum_Sourcepipe, Cum_HDPEpipe, Cum_Submainpipe As Single
        Dim Cum_Insitulat, Cum_Plainlat, Cum_Emitter, Cum_filter As Single
        ' Ordinals 16 to 22 are added and 25 to 31 subtracted, each supply column paired with the
        ' demand column nine places later. DBNull cells leave the total unchanged. For example, an
        ' opening 100 at ordinal 16, then a supply of 50, then a demand of 30 at ordinal 25, gives
        ' balances 100, 150 and 120.
        For Each row As DataRowView In Table_Report.DefaultView
            If row(16) IsNot DBNull.Value Then
                Cum_Sourcepipe = Cum_Sourcepipe + row(16)
            End If
            If row(25) IsNot DBNull.Value Then
                Cum_Sourcepipe = Cum_Sourcepipe - row(25)
            End If

            If row(17) IsNot DBNull.Value Then
                Cum_HDPEpipe = Cum_HDPEpipe + row(17)
            End If
            If row(26) IsNot DBNull.Value Then
                Cum_HDPEpipe = Cum_HDPEpipe - row(26)
            End If

            If row(18) IsNot DBNull.Value Then
                Cum_Submainpipe = Cum_Submainpipe + row(18)
            End If
            If row(27) IsNot DBNull.Value Then
                Cum_Submainpipe = Cum_Submainpipe - row(27)
            End If


            If row(19) IsNot DBNull.Value Then
                Cum_Insitulat = Cum_Insitulat + row(19)
            End If
            If row(28) IsNot DBNull.Value Then
                Cum_Insitulat = Cum_Insitulat - row(28)
            End If

            If row(20) IsNot DBNull.Value Then
                Cum_Plainlat = Cum_Plainlat + row(20)
            End If
            If row(29) IsNot DBNull.Value Then
                Cum_Plainlat = Cum_Plainlat - row(29)
            End If

            If row(21) IsNot DBNull.Value Then
                Cum_Emitter = Cum_Emitter + row(21)
            End If
            If row(30) IsNot DBNull.Value Then
                Cum_Emitter = Cum_Emitter - row(30)
            End If

            If row(22) IsNot DBNull.Value Then
                Cum_filter = Cum_filter + row(22)
            End If
            If row(31) IsNot DBNull.Value Then
                Cum_filter = Cum_filter - row(31)
            End If
            ' Writing through the DataRowView changes the underlying rows. The balances go to
            ' ordinals 33 to 39 for every row, including rows where all category cells are null.
            row(33) = Cum_Sourcepipe
            row(34) = Cum_HDPEpipe
            row(35) = Cum_Submainpipe
            row(36) = Cum_Insitulat
            row(37) = Cum_Plainlat
            row(38) = Cum_Emitter
            row(39) = Cum_filter
        Next
    End Sub

#End Region

#Region "OPENING STOCK 28 COLUMN REPORT"
    ''' <summary>
    ''' Adds one opening-stock row: category totals of purchase bills dated before the From date,
    ''' minus the totals of demand bills in the same period, using the same category patterns as
    ''' StockReport28.
    ''' </summary>
    Private Sub OpStockReport28()
        Dim Tbld As New DataTable
        Dim SqlStr As String

        'supply side
        'Stock report as per Sanchalak
        SqlStr = "SELECT SUM(IIF(Bill.Item_Size LIKE '%Nozzle%' ,(Bill.Qty), 0)), " & _
      "SUM(IIF(Bill.Item_Name LIKE '%HDPE पाईप%' or  Bill.Item_Size LIKE '%HDPE पाईप%' or Bill.Item_Size LIKE  '%HDPE Pipe%' or Bill.Item_Name LIKE '%HDPE Pipe%',(Bill.Qty), 0)), " & _
      "SUM(IIF(Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%' " & _
      " or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), " & _
      "SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%' " & _
      " or Bill.Item_Name LIKE '%inline lat%' " & _
      " or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), " & _
      "SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), " & _
      "SUM(IIF(Bill.Item_Name LIKE '%Emitter%'  " & _
      " or Bill.Item_Name LIKE '%Dripper%' or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), " & _
      "SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)) " & _
      " FROM Bill where "

        ' The company condition comes before the subquery in the SQL text, so its value must be
        ' bound before the dealer value.
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            SqlStr = SqlStr & " Bill.Comp_Name=? and "
        End If

        ' IDate < From date at day level means bills on the From date itself fall in the report
        ' period, not in the opening stock.
        SqlStr = SqlStr & "    Bill.Bill_No IN (  SELECT Bill_No " & _
        " FROM Irrig " & _
        " WHERE  Dukan_name=? " & _
        " AND IDate < #" & frm_PreReport.DateTimePicker1.Value.ToString("yyyy-MM-dd") & "#"
        ' Both branches close the IN ( ... ) subquery here; the demand query below closes its
        ' subquery separately.
        If frm_PreReport.ChkbNonISI.Checked = True Then
            SqlStr = SqlStr & " AND ProjectType = 'खरेदी डिलीव्हरी चलन')"
        Else
            SqlStr = SqlStr & " AND ProjectType = 'खरेदी डिलीव्हरी चलन'  and nonisiOn=0 )"
        End If

        con.Open()
        Dim SqlAvg_Adpter As New OleDbCommand(SqlStr, con)
        ' The company value is added before the dealer value because its placeholder appears first
        ' in the SQL text.
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then SqlAvg_Adpter.Parameters.AddWithValue("?", frm_PreReport.Cmb_Company.Text)
        SqlAvg_Adpter.Parameters.AddWithValue("?", mdiForm.cmbDealer.Text)
        Adptr_Irrig.SelectCommand = SqlAvg_Adpter
        Adptr_Irrig.Fill(Tbld)
        con.Close()

        ' An aggregate query without GROUP BY returns exactly one row even when no bill matches,
        ' with null sums. Rows(0) therefore always exists, but its cells may be DBNull.
        Dim Rw As DataRow = Tbld.Rows(0)

        Dim NewRw As DataRow = Table_Report.NewRow

        ' The opening label goes in the bill-number field, and the category totals go to the same
        ' Field16 to Field22 that supply rows use.
        NewRw("Field2") = "सुरुवातीचा साठा"
        NewRw("Field16") = Rw(0)
        NewRw("Field17") = Rw(1)
        NewRw("Field18") = Rw(2)
        NewRw("Field19") = Rw(3)
        NewRw("Field20") = Rw(4)
        NewRw("Field21") = Rw(5)
        NewRw("Field22") = Rw(6)
        ' A date earlier than any bill date, so the Dt ASC sort puts this row first.
        NewRw("Dt") = CDate("1977-01-01")
        NewRw("Field50") = 1
        Table_Report.Rows.Add(NewRw)



        ' Demand totals use the same ProjectType and non-ISI rules as the demand query in
        ' StockReport28, so the opening balance follows the same rules as the period rows.
        Dim Tbld_Subs As New DataTable
        Dim SqlStr_Subs As String
        'demand side
        'Stock report as per Sanchalak
        SqlStr_Subs = "SELECT SUM(IIF(Bill.Item_Size LIKE '%Nozzle%' ,(Bill.Qty), 0)), " & _
        "SUM(IIF(Bill.Item_Name LIKE '%HDPE पाईप%' or  Bill.Item_Size LIKE '%HDPE पाईप%' or Bill.Item_Size LIKE  '%HDPE Pipe%' or Bill.Item_Name LIKE '%HDPE Pipe%',(Bill.Qty), 0)), " & _
        "SUM(IIF(Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%' " & _
        " or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), " & _
        "SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%' " & _
        " or Bill.Item_Name LIKE '%inline lat%' " & _
        " or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), " & _
        "SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), " & _
        "SUM(IIF(Bill.Item_Name LIKE '%Emitter%'  " & _
        " or Bill.Item_Name LIKE '%Dripper%' or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), " & _
        "SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0))  FROM Bill Where "

        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            SqlStr_Subs = SqlStr_Subs & " Comp_Name=? and "
        End If


        SqlStr_Subs = SqlStr_Subs & "    Bill.Bill_No IN ( SELECT Bill_No " & _
        " FROM Irrig " & _
        " WHERE  Dukan_name=? " & _
        "  AND IDate < #" & frm_PreReport.DateTimePicker1.Value.ToString("yyyy-MM-dd") & "#"
        ' These filters name Irrig.ProjectType and Irrig.nonisiOn, which refer to the subquery's
        ' own FROM Irrig.
        If frm_PreReport.ChkbNonISI.Checked = True Then
            If frm_PreReport.ChkbIncRetailSale.Checked = True Then
                SqlStr_Subs += " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or Irrig.ProjectType = 'किरकोळ विक्री' )"
            Else
                SqlStr_Subs += " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' )"
            End If
        Else
            If frm_PreReport.ChkbIncRetailSale.Checked = True Then
                SqlStr_Subs += " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or (Irrig.ProjectType = 'किरकोळ विक्री'  and  Irrig.nonisiOn = 0))"
            Else
                SqlStr_Subs += " and (Irrig.ProjectType = 'सबसिडी प्रकरणे')"
            End If
        End If
        ' This closes the IN ( ... ) subquery after the ProjectType condition from whichever
        ' branch ran.
        SqlStr_Subs = SqlStr_Subs & " )"
        con.Open()
        Dim SqlAvg_Adpter_Subs As New OleDbCommand(SqlStr_Subs, con)
        ' As on the supply query, company comes first and then dealer, following the placeholder
        ' order.
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then SqlAvg_Adpter_Subs.Parameters.AddWithValue("?", frm_PreReport.Cmb_Company.Text)
        SqlAvg_Adpter_Subs.Parameters.AddWithValue("?", mdiForm.cmbDealer.Text)
        Adptr_Irrig.SelectCommand = SqlAvg_Adpter_Subs
        Adptr_Irrig.Fill(Tbld_Subs)
        con.Close()

        ' The single aggregate row; as with the supply totals, it always exists.
        Dim Rw1 As DataRow = Tbld_Subs.Rows(0)

        ' Rows(0) is treated as the opening row added above, which holds only when Table_Report
        ' had no rows before that Add.
        Dim Rw2 As DataRow = Table_Report.Rows(0)

        ' Demand is subtracted only when both totals are present. If the supply total is null, the
        ' cell stays null; if the demand total is null, the supply total stays as it is. For
        ' example, supply 500 and demand 320 give an opening 180.
        If Rw1.Item(0) IsNot DBNull.Value And Rw2.Item("Field16") IsNot DBNull.Value Then
            Rw2.Item("Field16") = Rw2.Item("Field16") - Rw1.Item(0)
        End If
        If Rw1.Item(1) IsNot DBNull.Value And Rw2.Item("Field17") IsNot DBNull.Value Then
            Rw2.Item("Field17") = Rw2.Item("Field17") - Rw1.Item(1)
        End If
        If Rw1.Item(2) IsNot DBNull.Value And Rw2.Item("Field18") IsNot DBNull.Value Then
            Rw2.Item("Field18") = Rw2.Item("Field18") - Rw1.Item(2)
        End If
        If Rw1.Item(3) IsNot DBNull.Value And Rw2.Item("Field19") IsNot DBNull.Value Then
            Rw2.Item("Field19") = Rw2.Item("Field19") - Rw1.Item(3)
        End If
        If Rw1.Item(4) IsNot DBNull.Value And Rw2.Item("Field20") IsNot DBNull.Value Then
            Rw2.Item("Field20") = Rw2.Item("Field20") - Rw1.Item(4)
        End If
        If Rw1.Item(5) IsNot DBNull.Value And Rw2.Item("Field21") IsNot DBNull.Value Then
            Rw2.Item("Field21") = Rw2.Item("Field21") - Rw1.Item(5)
        End If
        If Rw1.Item(6) IsNot DBNull.Value And Rw2.Item("Field22") IsNot DBNull.Value Then
            Rw2.Item("Field22") = Rw2.Item("Field22") - Rw1.Item(6)
        End If


    End Sub
#End Region


End Class
