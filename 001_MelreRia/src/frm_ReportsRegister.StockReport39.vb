' Builds a dated stock register of irrigation items for the dealer chosen on mdiForm, into
' Table_Report. StockReport39 first loads Report2 to give the table its columns. It then
' optionally calls OpStockReport39 to add an opening-balance row, and appends one inward row per
' purchase bill and one outward row per farmer bill in the chosen date range. Both kinds of row
' carry seven quantity sums, one per item group: inward sums go to Field16–Field22 and outward
' sums to Field29–Field35. The table is then sorted by date and row kind, and a running balance
' per group is written into each row. Every query shares con and Adptr_Irrig, opening and closing
' the connection around each fill, and reads its filters from frm_PreReport.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient

Partial Public Class frm_ReportsRegister
    Inherits Form


    ''' <summary>
    ''' Expects Table_Report to hold no rows from an earlier run. Fill appends rather than replaces,
    ''' and both the balance loop and OpStockReport39's use of Rows(0) work over whatever rows are
    ''' already there.
    ''' </summary>
    Private Sub StockReport39()
        'Report 39
        Dim str, str1, str2 As String

        ' Both dates are formatted month/day/year with the invariant culture, so the Access #
        ' literals below do not follow the machine's regional settings.
        Dim FDate As String = frm_PreReport.DateTimePicker1.Value.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        ' The end date is moved one day on so that rows stamped with a time later on the last
        ' chosen day still fall inside the range, whose upper bound is exclusive.
        Dim TDate As String = frm_PreReport.DateTimePicker2.Value.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)


        ' Filling from Report2 gives Table_Report the named columns (FieldN, Dt, SN) that every
        ' NewRow below writes to.
        str = "select * FROM Report2"
        con.Open()
        Dim cmd As OleDbCommand
        cmd = New OleDbCommand(str, con)
        Adptr_Irrig.SelectCommand = cmd
        Adptr_Irrig.Fill(Table_Report)
        con.Close()

        ' Runs before any bill rows are added, so the opening row it creates is Rows(0) when
        ' OpStockReport39 later adjusts it.
        If frm_PreReport.Chk_OpST.Checked Then
            OpStockReport39()
        End If

        Dim table2 As New DataTable
        ' Inward query, one row per purchase bill. Each of the seven unaliased SUM(IIF(...))
        ' columns adds Bill.Qty for lines whose Item_Name or Item_Size matches that group's
        ' patterns, and 0 otherwise. A line matching patterns of two groups counts in both. The
        ' LEFT JOIN keeps bills that have no Bill lines.
        str1 = "SELECT Irrig.Pur_Party, Irrig.BillNo, Irrig.IDate," +
          " SUM(IIF(Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%' " +
          " or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' " +
          "or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), " +
          "SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%'  or Bill.Item_Name LIKE '%inline lat%'  " +
          "or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), " +
          "SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), " +
          "SUM(IIF(Bill.Item_Name LIKE '%Emitter%'   or Bill.Item_Name LIKE '%Dripper%' " +
          "or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), " +
          "SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)), " +
          "SUM(IIF(Bill.Item_Name LIKE '%HDPE पाईप%' or  Bill.Item_Size LIKE '%HDPE पाईप%' " +
          "or Bill.Item_Size LIKE  '%HDPE Pipe%' or Bill.Item_Name LIKE '%HDPE Pipe%',(Bill.Qty), 0)), " +
          "SUM(IIF(Bill.Item_Size LIKE '%Sprinkler Nozzle%' or Bill.Item_Size LIKE '%Sprinkler Nozzles%' " +
          " or Bill.Item_Name LIKE '%स्प्रिंकलर%',(Bill.Qty), 0))" +
          " FROM Irrig LEFT JOIN Bill ON Irrig.Bill_No = Bill.Bill_No " +
          " WHERE Irrig.Dukan_name=? " &
          "and Irrig.IDate >= #" & FDate & "# and Irrig.IDate < #" & TDate & "#"

        ' Checked admits every nonisiOn value; unchecked keeps only bills with nonisiOn = 0.
        If frm_PreReport.ChkbNonISI.Checked Then
            str1 = str1 & " and Irrig.ProjectType = 'खरेदी डिलीव्हरी चलन' "
        Else
            str1 = str1 & " and Irrig.ProjectType = 'खरेदी डिलीव्हरी चलन' and Irrig.nonisiOn=0"
        End If

        ' Any company text other than "सर्व" narrows the sums to Bill lines of that company.
        ' Because the test is on the joined Bill table, a bill with no line of that company drops
        ' out entirely.
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            str1 = str1 & " and Bill.Comp_Name=?"
        End If

        ' Irrig.Bill_No is grouped though not selected, so two Irrig rows that share BillNo but
        ' differ in Bill_No stay as separate report rows.
        str1 = str1 & " GROUP BY Irrig.Pur_Party, Irrig.BillNo, Irrig.Bill_No, Irrig.IDate "
        ' Val orders bill numbers numerically, so "9" comes before "10", where a text sort would
        ' put "10" first.
        str1 = str1 & " ORDER BY Val(Irrig.BillNo), Irrig.Bill_No,  Irrig.IDate"

        con.Open()
        Dim cmd1 As OleDbCommand
        cmd1 = New OleDbCommand(str1, con)
        ' OleDb binds ? placeholders by position, not by these names. Dukan_name must therefore be
        ' added before Comp_Name, matching their order in the SQL text.
        cmd1.Parameters.AddWithValue("@Dukan_name", mdiForm.cmbDealer.Text)
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            cmd1.Parameters.AddWithValue("@Comp_Name", frm_PreReport.Cmb_Company.Text)
        End If
        Adptr_Irrig.SelectCommand = cmd1
        Adptr_Irrig.Fill(table2)
        con.Close()
        ' Inward rows are numbered from 2 in Field50, leaving 1 for the opening row.
        Dim Counter As Integer = 2

        For Each row As DataRow In table2.Rows
            Dim row2 As DataRow = Table_Report.NewRow
            row2.Item("Field1") = row.Item("Pur_Party")
            row2.Item("Field2") = row.Item("BillNo")
            ' Field3 holds the date as day/month/year text for display, while Dt below keeps the
            ' real date for sorting.
            row2.Item("Field3") = DirectCast(row.Item("IDate"), Date).ToString("dd/MM/yyyy")

            ' The sums are read by ordinal because they have no alias. Ordinals 3–9 follow the
            ' three selected Irrig columns, in the group order of the SELECT.
            row2.Item("Field16") = row.Item(3)
            row2.Item("Field17") = row.Item(4)
            row2.Item("Field18") = row.Item(5)
            row2.Item("Field19") = row.Item(6)
            row2.Item("Field20") = row.Item(7)
            row2.Item("Field21") = row.Item(8)
            row2.Item("Field22") = row.Item(9)

            row2.Item("Dt") = Convert.ToDateTime(row.Item("IDate")).Date
            ' Field49 = 1 marks an inward row. The final sort uses it to place inward rows ahead
            ' of outward rows dated the same day.
            row2.Item("Field49") = 1
            row2.Item("Field50") = Counter
            Counter = Counter + 1
            Table_Report.Rows.Add(row2)

        Next

        Dim table3 As New DataTable
        ' Outward query, one row per farmer bill with its details. It carries the same seven group
        ' sums in the same order as the inward query, so Field29–Field35 line up with
        ' Field16–Field22.
        str2 = "SELECT Irrig.farmer_name, Irrig.Village, Irrig.taluka, Irrig.FCast, Irrig.tot_farm_area, Irrig.gat_no, " +
               "Irrig.crop_name, Irrig.tot_areaunder_drip_irr, Irrig.lag1, Irrig.lag2, Irrig.BillNo, Irrig.IDate, Irrig.Bill_Amt, " +
               "Irrig.Yojna, Irrig.ProjectType, " +
               "SUM(IIF(Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%'  " +
               "or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' " +
               "or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), " +
               "SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%'  or Bill.Item_Name LIKE '%inline lat%'  " +
               "or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), " +
               "SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), " +
               "SUM(IIF(Bill.Item_Name LIKE '%Emitter%'   or Bill.Item_Name LIKE '%Dripper%' " +
               "or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), " +
               "SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)), " +
               "SUM(IIF(Bill.Item_Name LIKE '%HDPE पाईप%' or  Bill.Item_Size LIKE '%HDPE पाईप%' " +
               "or Bill.Item_Size LIKE  '%HDPE Pipe%' or Bill.Item_Name LIKE '%HDPE Pipe%',(Bill.Qty), 0)), " +
               "SUM(IIF(Bill.Item_Size LIKE '%Sprinkler Nozzle%' or Bill.Item_Size LIKE '%Sprinkler Nozzles%'  or Bill.Item_Name LIKE '%स्प्रिंकलर%',(Bill.Qty), 0))" +
               " FROM Irrig LEFT JOIN Bill ON Irrig.Bill_No = Bill.Bill_No " +
               " WHERE Irrig.Dukan_name=? " &
               "and Irrig.IDate >= #" & FDate & "# and Irrig.IDate < #" & TDate & "#"

        ' Subsidy rows are always included; retail rows are included only when ChkbIncRetailSale
        ' is checked. With ChkbNonISI unchecked, the nonisiOn = 0 limit applies to the retail rows
        ' only, never to the subsidy rows.
        If frm_PreReport.ChkbNonISI.Checked Then
            If frm_PreReport.ChkbIncRetailSale.Checked Then
                str2 = str2 & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or Irrig.ProjectType = 'किरकोळ विक्री' )"
            Else
                str2 = str2 & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' )"
            End If
        Else
            If frm_PreReport.ChkbIncRetailSale.Checked Then
                str2 = str2 & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or (Irrig.ProjectType = 'किरकोळ विक्री' " &
                               " and  Irrig.nonisiOn = 0))"
            Else
                str2 = str2 & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे')"
            End If
        End If

        ' Same company narrowing as the inward query. Comp_Name is the second placeholder here as
        ' well, so cmd2 adds it after Dukan_name.
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            str2 = str2 & " and Bill.Comp_Name=?"
        End If

        str2 = str2 & " GROUP BY Irrig.farmer_name, Irrig.Village, Irrig.taluka, Irrig.FCast, Irrig.tot_farm_area, Irrig.gat_no, " +
               "Irrig.crop_name, Irrig.tot_areaunder_drip_irr, Irrig.lag1, Irrig.lag2, Irrig.BillNo, Irrig.Bill_No, Irrig.IDate, Irrig.Bill_Amt, " +
               "Irrig.Yojna, Irrig.ProjectType "

        str2 = str2 & " ORDER BY Val(Irrig.BillNo), Irrig.Bill_No,  Irrig.Bill_No, Irrig.IDate "


        con.Open()
        Dim cmd2 As OleDbCommand
        cmd2 = New OleDbCommand(str2, con)
        cmd2.Parameters.AddWithValue("@Dukan_name", mdiForm.cmbDealer.Text)
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            cmd2.Parameters.AddWithValue("@Comp_Name", frm_PreReport.Cmb_Company.Text)
        End If
        Adptr_Irrig.SelectCommand = cmd2
        Adptr_Irrig.Fill(table3)
        con.Close()
        ' SN numbers the outward rows on their own, starting again at 1, while inward rows use
        ' Field50.
        Counter = 1

        For Each row3 As DataRow In table3.Rows
            Dim row4 As DataRow = Table_Report.NewRow
            Dim Prjst As String = ""
            row4.Item("Field4") = row3.Item("farmer_name")
            row4.Item("Field5") = row3.Item("Village")
            row4.Item("Field6") = row3.Item("taluka")
            row4.Item("Field7") = row3.Item("FCast")
            row4.Item("Field8") = row3.Item("tot_farm_area")
            row4.Item("Field9") = row3.Item("gat_no")
            row4.Item("Field10") = row3.Item("crop_name")
            row4.Item("Field11") = row3.Item("tot_areaunder_drip_irr")
            row4.Item("Field12") = row3.Item("lag1") + " X " + row3.Item("lag2")

            row4.Item("Field13") = row3.Item("BillNo")
            row4.Item("Field14") = DirectCast(row3.Item("IDate"), Date).ToString("dd/MM/yyyy")


            ' Retail rows put their ProjectType before the bill number in Field15; all others put
            ' their Yojna there.
            If row3.Item("ProjectType") = "किरकोळ विक्री" Then
                row4.Item("Field15") = row3.Item("ProjectType") + ":" + row3.Item("BillNo")
            Else
                row4.Item("Field15") = row3.Item("Yojna") + ":" + row3.Item("BillNo")
            End If

            row4.Item("Field28") = row3.Item("Bill_Amt")


            ' Ordinals 15–21 are the seven sums, which follow the fifteen selected Irrig columns.
            row4.Item("Field29") = row3.Item(15)
            row4.Item("Field30") = row3.Item(16)
            row4.Item("Field31") = row3.Item(17)
            row4.Item("Field32") = row3.Item(18)
            row4.Item("Field33") = row3.Item(19)
            row4.Item("Field34") = row3.Item(20)
            row4.Item("Field35") = row3.Item(21)
            ' Field49 = 2 marks an outward row, which sorts after inward rows of the same date.
            row4.Item("Field49") = 2
            row4.Item("Dt") = Convert.ToDateTime(row3.Item("IDate")).Date
            row4.Item("SN") = Counter
            Counter = Counter + 1
            Table_Report.Rows.Add(row4)


        Next

        'Calculate Total 

        Table_Report.DefaultView.Sort = "Dt ASC, Field49 ASC"
        ' Sorting by Dt and then Field49 places the opening row, dated far in the past, first, and
        ' puts inward rows before outward ones within a day. ToTable makes the sorted copy the new
        ' Table_Report, so its DefaultView, walked below, follows that order.
        Table_Report = Table_Report.DefaultView.ToTable

        ' One running balance per item group, carried from row to row in the sorted order.
        Dim vT6, vT7, vT8, vT9, vT11, vT12, vT13 As Single

        ' Each row adds its inward quantities (ordinals 16–22) and subtracts its outward
        ' quantities (29–35), skipping DBNull. It then stores the balance so far in ordinals 36–39
        ' and 41–43. These ordinals are positions in Report2's layout and must match the FieldN
        ' columns filled above. Example for one group: an opening 100, a purchase of 50, then a
        ' sale of 30 give balances 100, 150 and 120.
        For Each rowView As DataRowView In Table_Report.DefaultView
            If rowView(16) IsNot DBNull.Value Then
                vT6 += rowView(16)
            End If

            If rowView(29) IsNot DBNull.Value Then
                vT6 -= rowView(29)
            End If

            If rowView(17) IsNot DBNull.Value Then
                vT7 += rowView(17)
            End If
            If rowView(30) IsNot DBNull.Value Then
                vT7 -= rowView(30)
            End If

            If rowView(18) IsNot DBNull.Value Then
                vT8 += rowView(18)
            End If

            If rowView(31) IsNot DBNull.Value Then
                vT8 -= rowView(31)
            End If

            If rowView(19) IsNot DBNull.Value Then
                vT9 += rowView(19)
            End If

            If rowView(32) IsNot DBNull.Value Then
                vT9 -= rowView(32)
            End If

            If rowView(20) IsNot DBNull.Value Then
                vT11 += rowView(20)
            End If
            If rowView(33) IsNot DBNull.Value Then
                vT11 -= rowView(33)
            End If

            If rowView(21) IsNot DBNull.Value Then
                vT12 += rowView(21)
            End If


            If rowView(34) IsNot DBNull.Value Then
                vT12 -= rowView(34)
            End If

            If rowView(22) IsNot DBNull.Value Then
                vT13 += rowView(22)
            End If


            If rowView(35) IsNot DBNull.Value Then
                vT13 -= rowView(35)
            End If
            ' Assigning through the DataRowView writes into the underlying row of Table_Report.
            rowView(36) = vT6
            rowView(37) = vT7
            rowView(38) = vT8
            rowView(39) = vT9
            rowView(41) = vT11
            rowView(42) = vT12
            rowView(43) = vT13
        Next

    End Sub

    ''' <summary>
    ''' Builds the opening row: purchase totals for bills dated before the start date, less the
    ''' subsidy and retail totals for that same period. It uses the same group patterns and filters
    ''' as StockReport39, so the opening balance carries on into the register.
    ''' </summary>
    Private Sub OpStockReport39()

        Dim str As String
        Dim table5 As New DataTable

        ' An aggregate with no GROUP BY always returns exactly one row. table5.Rows(0) therefore
        ' exists even when nothing matches, and its sums are then DBNull.
        str = "SELECT SUM(IIF(Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%' " +
         " or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' " +
         "or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), " +
         "SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%'  or Bill.Item_Name LIKE '%inline lat%' " +
         " or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), " +
         "SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), " +
         "SUM(IIF(Bill.Item_Name LIKE '%Emitter%'   or Bill.Item_Name LIKE '%Dripper%' " +
         "or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), " +
         "SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)), " +
         "SUM(IIF(Bill.Item_Name LIKE '%HDPE पाईप%' or  Bill.Item_Size LIKE '%HDPE पाईप%' " +
         "or Bill.Item_Size LIKE  '%HDPE Pipe%' or Bill.Item_Name LIKE '%HDPE Pipe%',(Bill.Qty), 0)), " +
         "SUM(IIF(Bill.Item_Size LIKE '%Sprinkler Nozzle%' or Bill.Item_Size LIKE '%Sprinkler Nozzles%'  or Bill.Item_Name LIKE '%स्प्रिंकलर%',(Bill.Qty), 0)) " +
         " FROM Bill where "
        ' Here Comp_Name's placeholder comes before the subquery's Dukan_name, so the parameters
        ' are added in that order below, the reverse of StockReport39.
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            str = str & " Bill.Comp_Name=? and "
        End If
        ' Strictly earlier than the start date, because the in-range queries begin at the start
        ' date with >=.
        str = str & "    Bill.Bill_No IN (  SELECT Bill_No " &
                     " FROM Irrig " &
                     " WHERE  Dukan_name=? " &
                     " AND IDate < #" & frm_PreReport.DateTimePicker1.Value.ToString("yyyy-MM-dd") & "#"

        ' Same nonisiOn rule as the inward query. In this branch the closing parenthesis of the IN
        ' subquery is part of the added text.
        If frm_PreReport.ChkbNonISI.Checked Then
            str = str & " AND ProjectType = 'खरेदी डिलीव्हरी चलन')"
        Else
            str = str & " AND ProjectType = 'खरेदी डिलीव्हरी चलन'  and nonisiOn=0 )"
        End If

        con.Open()
        Dim cmd As OleDbCommand
        cmd = New OleDbCommand(str, con)
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            cmd.Parameters.AddWithValue("@Comp_Name", frm_PreReport.Cmb_Company.Text)
        End If
        cmd.Parameters.AddWithValue("@Dukan_name", mdiForm.cmbDealer.Text)
        Adptr_Irrig.SelectCommand = cmd
        Adptr_Irrig.Fill(table5)
        con.Close()

        Dim row5 As DataRow = table5.Rows(0)
        ' The opening row has no Field49, and its Field2 carries the label shown in place of a
        ' bill number.
        Dim row6 As DataRow = Table_Report.NewRow
        row6.Item("Field2") = "सुरुवातीचा साठा"
        row6.Item("Field16") = row5.Item(0)
        row6.Item("Field17") = row5.Item(1)
        row6.Item("Field18") = row5.Item(2)
        row6.Item("Field19") = row5.Item(3)
        row6.Item("Field20") = row5.Item(4)
        row6.Item("Field21") = row5.Item(5)
        row6.Item("Field22") = row5.Item(6)
        ' A date far earlier than any bill makes this row sort first. Field50 = 1 places it ahead
        ' of the inward rows, which are numbered from 2.
        row6.Item("Dt") = CDate("1977-01-01")
        row6.Item("Field50") = 1
        Table_Report.Rows.Add(row6)


        Dim table6 As New DataTable
        ' Same seven group sums, now over outward bills dated before the start date, to be taken
        ' off the opening row.
        str = "SELECT SUM(IIF(Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%' " +
       " or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' " +
       "or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), " +
       "SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%'  or Bill.Item_Name LIKE '%inline lat%' " +
       " or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), " +
       "SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), " +
       "SUM(IIF(Bill.Item_Name LIKE '%Emitter%'   or Bill.Item_Name LIKE '%Dripper%' " +
       "or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), " +
       "SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)), " +
       "SUM(IIF(Bill.Item_Name LIKE '%HDPE पाईप%' or  Bill.Item_Size LIKE '%HDPE पाईप%' " +
       "or Bill.Item_Size LIKE  '%HDPE Pipe%' or Bill.Item_Name LIKE '%HDPE Pipe%',(Bill.Qty), 0)), " +
       "SUM(IIF(Bill.Item_Size LIKE '%Sprinkler Nozzle%' or Bill.Item_Size LIKE '%Sprinkler Nozzles%'  or Bill.Item_Name LIKE '%स्प्रिंकलर%',(Bill.Qty), 0)) " +
       " FROM Bill Where "
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            str = str & " Comp_Name=? and "
        End If
        str = str & "    Bill.Bill_No IN ( SELECT Bill_No " &
                     " FROM Irrig " &
                     " WHERE  Dukan_name=? " &
                     " AND IDate < #" & frm_PreReport.DateTimePicker1.Value.ToString("yyyy-MM-dd") & "#"

        ' Same subsidy and retail choice as the outward query in StockReport39, applied inside the
        ' subquery.
        If frm_PreReport.ChkbNonISI.Checked Then
            If frm_PreReport.ChkbIncRetailSale.Checked Then
                str = str & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or Irrig.ProjectType = 'किरकोळ विक्री' )"
            Else
                str = str & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' )"
            End If
        Else
            If frm_PreReport.ChkbIncRetailSale.Checked Then
                str = str & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or (Irrig.ProjectType = 'किरकोळ विक्री' " &
                                " and  Irrig.nonisiOn = 0))"
            Else
                str = str & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे')"
            End If
        End If

        ' Closes the IN subquery, which the outward branches above leave open, unlike the purchase
        ' branch.
        str = str & " )"
        con.Open()
        Dim cmd1 As OleDbCommand
        cmd1 = New OleDbCommand(str, con)
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            cmd1.Parameters.AddWithValue("@Comp_Name", frm_PreReport.Cmb_Company.Text)
        End If
        cmd1.Parameters.AddWithValue("@Dukan_name", mdiForm.cmbDealer.Text)
        Adptr_Irrig.SelectCommand = cmd1
        Adptr_Irrig.Fill(table6)
        con.Close()
        Dim row7 As DataRow = table6.Rows(0)
        ' Rows(0) is taken to be the opening row just added. That holds only when Table_Report had
        ' no rows before it.
        Dim row8 As DataRow = Table_Report.Rows(0)

        ' Subtracts only when both sides hold values. For a group with no earlier purchases, the
        ' cell stays DBNull and that group's earlier outward quantities are not carried. Example:
        ' 500 bought and 320 sold before the start date give an opening 180.
        If row7.Item(0) IsNot DBNull.Value And row8("Field16") IsNot DBNull.Value Then
            row8("Field16") = row8("Field16") - row7.Item(0)
        End If

        If row7.Item(1) IsNot DBNull.Value And row8("Field17") IsNot DBNull.Value Then
            row8("Field17") = row8("Field17") - row7.Item(1)
        End If

        If row7.Item(2) IsNot DBNull.Value And row8("Field18") IsNot DBNull.Value Then
            row8("Field18") = row8("Field18") - row7.Item(2)
        End If

        If row7.Item(3) IsNot DBNull.Value And row8("Field19") IsNot DBNull.Value Then
            row8("Field19") = row8("Field19") - row7.Item(3)
        End If

        If row7.Item(4) IsNot DBNull.Value And row8("Field20") IsNot DBNull.Value Then
            row8("Field20") = row8("Field20") - row7.Item(4)
        End If

        If row7.Item(5) IsNot DBNull.Value And row8("Field21") IsNot DBNull.Value Then
            row8("Field21") = row8("Field21") - row7.Item(5)
        End If

        If row7.Item(6) IsNot DBNull.Value And row8("Field22") IsNot DBNull.Value Then
            row8("Field22") = row8("Field22") - row7.Item(6)
        End If

    End Sub

End Class
