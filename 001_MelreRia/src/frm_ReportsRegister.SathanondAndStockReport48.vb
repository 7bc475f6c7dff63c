' Builds two report datasets for the register form from the Irrig and Bill tables of an OleDb
' database, using the date range, company choice and check boxes on frm_PreReport and the dealer
' chosen on mdiForm. GetSathanondData empties Report2 and refills it with one row per matching
' 'सबसिडी प्रकरणे' Irrig record. StockReport48 loads whatever Report2 holds into Table_Report,
' optionally calls OpStockReport48, then adds one row per purchase bill and one per sale bill,
' each carrying per-category item quantities summed from Bill lines. It finally walks the table in
' date order to write running stock balances. Both methods share the connection con, opened and
' closed around each command, and the adapter Adptr_Irrig, whose SelectCommand is replaced before
' every Fill.
Partial Public Class frm_ReportsRegister
    Inherits Form
    '-------------Report Code Start------

    Private Sub GetSathanondData()

        ' Dates are written month first with the invariant culture because they are pasted into
        ' Jet #...# literals, which read month/day/year; a day-first string such as 03/04 would be
        ' read as March 4.
        Dim Date1 As String = frm_PreReport.DateTimePicker1.Value.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        ' One day is added so that entries stamped later on the end date fall in range; that
        ' following day is an exclusive bound.
        Dim Date2 As String = frm_PreReport.DateTimePicker2.Value.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        Dim cmd As OleDb.OleDbCommand

        ' Report2 is emptied first so it holds only the current selection.
        Dim SQL1 As String = "DELETE FROM Report2"
        cmd = New OleDb.OleDbCommand(SQL1, con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()


        Dim SQL As String

        ' The comp_name=? filter is added only when the company box holds something other than
        ' 'सर्व'. The parameter code below repeats the same test, so the number of ? markers and
        ' the number of values added stay equal.
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then

            ' format() turns IDate into day-first text before it lands in Field5.
            SQL = "INSERT INTO Report2 (Field1, Field2, Field3, Field4, Field5, Field6, Field7,  Field16, Field8, Field9) SELECT Irrig.farmer_name, Irrig.Village, Irrig.taluka, Irrig.tot_areaunder_drip_irr, format(Irrig.IDate,'dd/MM/yyyy'), Irrig.BillNo, Irrig.Yojna, Irrig.Bill_Amt, Irrig.HName, Irrig.Fname FROM Irrig " & _
            " WHERE Irrig.Dukan_name=? and IDate >= #" & (Date1) & "# and IDate < #" & (Date2) & "# And Irrig.ProjectType = 'सबसिडी प्रकरणे' and comp_name=?"
        Else
            SQL = "INSERT INTO Report2 (Field1, Field2, Field3, Field4, Field5, Field6, Field7,  Field16, Field8, Field9) SELECT Irrig.farmer_name, Irrig.Village, Irrig.taluka, Irrig.tot_areaunder_drip_irr, format(Irrig.IDate,'dd/MM/yyyy'), Irrig.BillNo, Irrig.Yojna, Irrig.Bill_Amt, Irrig.HName, Irrig.Fname FROM Irrig " & _
           " WHERE Irrig.Dukan_name=? and IDate >= #" & (Date1) & "# and IDate < #" & (Date2) & "# And Irrig.ProjectType = 'सबसिडी प्रकरणे'"
        End If


        ' Val sorts bill numbers numerically, so '10' follows '9' instead of '1'. Ties fall back
        ' to Bill_No and then date. The clause is appended after the If because both branches
        ' share it.
        SQL = SQL & " ORDER BY Val(Irrig.BillNo), Irrig.Bill_No,  Irrig.IDate"

        con.Open()
        Try
        cmd = New OleDb.OleDbCommand(SQL, con)
        ' OleDb binds ? markers by position, not by name. The dealer value fills the first marker
        ' (Dukan_name) and the company value fills the second, so these calls must stay in this
        ' order.
        cmd.Parameters.AddWithValue("@Dealer", mdiForm.cmbDealer.Text)
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            cmd.Parameters.AddWithValue("@Company", frm_PreReport.Cmb_Company.Text)
        End If
        cmd.ExecuteNonQuery()
        Finally
        con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Assembles the stock register in Table_Report in this order: rows from Report2, optional
    ''' opening rows, purchase rows and sale rows. It then computes running balances over all of
    ''' them by date. Dealer, date range, Thibak and company filters are applied the same way to the
    ''' purchase and sale queries.
    ''' </summary>
    Private Sub StockReport48()
        Dim Date1 As String = frm_PreReport.DateTimePicker1.Value.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        Dim Date2 As String = frm_PreReport.DateTimePicker2.Value.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)

        Dim SQL As String = "select * FROM Report2"
        con.Open()
        Dim Command1 As New OleDb.OleDbCommand(SQL, con)
        Adptr_Irrig.SelectCommand = Command1
        ' Fill appends Report2's rows to whatever Table_Report already holds; nothing in this
        ' method clears it first.
        Adptr_Irrig.Fill(Table_Report)
        con.Close()


        ' OpStockReport48 runs after the Report2 rows are loaded and before the bill rows, and
        ' only when the opening-stock box is ticked.
        If frm_PreReport.Chk_OpST.Checked = True Then
            OpStockReport48()
        End If

        Dim SQL1 As String
        Dim TableSQL As New DataTable

        ' Each SUM(IIF(...)) is one item category. A Bill line adds its Qty to a category when its
        ' Item_Name matches one of that category's English or Devanagari LIKE patterns, and adds 0
        ' otherwise. The LEFT JOIN keeps bills that have no item lines, and their sums come out as
        ' 0. The last category also tests Item_Size and divides Qty by 30, so a line with Qty 60
        ' adds 2.
        SQL1 = "SELECT Irrig.Pur_Party, Irrig.BillNo, Irrig.IDate, SUM(IIF(Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%'  or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%'  or Bill.Item_Name LIKE '%inline lat%'  or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Emitter%'   or Bill.Item_Name LIKE '%Dripper%' or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Ventur%' or Bill.Item_Name LIKE '%Ferti%' or Bill.Item_Name LIKE '%व्हेन्चुरी%'  or Bill.Item_Name LIKE '%फर्टिलायझर%' , Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Ball Valve%' or Bill.Item_Name LIKE '%कंट्रोल व्हाल्व%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Flush Valve%' or Bill.Item_Name LIKE '%फ्लश व्हाल्व%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%elbow%' or Bill.Item_Name LIKE '%reducer%' or Bill.Item_Name LIKE '%Tee%'  or Bill.Item_Name LIKE '%FTA%' or Bill.Item_Name LIKE '%एलबो%' or Bill.Item_Name LIKE '%रेड्यूसर%' or Bill.Item_Name LIKE 'टी%'  or Bill.Item_Name LIKE '%एफटीए%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%End Cap%' or Bill.Item_Name LIKE '%GTO%' or Bill.Item_Name LIKE '%Joiner%' or Bill.Item_Name LIKE '%एंड कॅप%' or Bill.Item_Name LIKE '%जिटीओ%' or Bill.Item_Name LIKE '%जॉईनर%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Name LIKE '%HDPE Pipe%',(Bill.Qty/30), 0)) FROM Irrig LEFT JOIN Bill ON Irrig.Bill_No = Bill.Bill_No " & _
        " WHERE Irrig.Dukan_name=? and Irrig.IDate >= #" & (Date1) & "# and Irrig.IDate < #" & (Date2) & "#"

        ' Purchase rows are limited to 'खरेदी डिलीव्हरी चलन' records. With the non-ISI box
        ' unticked, rows whose nonisiOn is not 0 are also dropped.
        If frm_PreReport.ChkbNonISI.Checked = True Then
            'to search all the data admin=0 and nonision are 0 or 1
            SQL1 = SQL1 & " and Irrig.ProjectType = 'खरेदी डिलीव्हरी चलन' "
        Else
            'to exculde non isi records only nonisiOn=0
            SQL1 = SQL1 & " and Irrig.ProjectType = 'खरेदी डिलीव्हरी चलन' and Irrig.nonisiOn=0"
        End If

        If frm_PreReport.Chk_Thibak.Checked = True Then
            SQL1 = SQL1 & " and Irrig.SanchPrakar = 'ठिबक' "
        End If

        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            ' When a company is chosen, testing Bill.Comp_Name in WHERE also removes Irrig rows
            ' that have no matching Bill line, because their Comp_Name is null.
            SQL1 = SQL1 & " and Bill.Comp_Name=?"
        End If

        ' Grouping includes Bill_No as well as BillNo, so two records that share a printed BillNo
        ' but have different Bill_No values stay separate rows.
        SQL1 = SQL1 & " GROUP BY Irrig.Pur_Party, Irrig.BillNo, Irrig.Bill_No, Irrig.IDate "

        SQL1 = SQL1 & " ORDER BY Val(Irrig.BillNo), Irrig.Bill_No,  Irrig.IDate"

        con.Open()
        Dim Command As New OleDb.OleDbCommand(SQL1, con)
        ' Values are added in marker order: dealer first, then company only if the company marker
        ' was appended above.
        Command.Parameters.AddWithValue("@Dealer", mdiForm.cmbDealer.Text)
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            Command.Parameters.AddWithValue("@Company", frm_PreReport.Cmb_Company.Text)
        End If
        Adptr_Irrig.SelectCommand = Command
        Adptr_Irrig.Fill(TableSQL)
        con.Close()

        ' Purchase rows are numbered in Field27 from 2 upward, following the query's bill-number
        ' order.
        Dim MySN As Integer = 2
        For Each R As DataRow In TableSQL.Rows
            Dim NewRow As DataRow
            NewRow = Table_Report.NewRow
            NewRow.Item("Field1") = R.Item("Pur_Party")
            NewRow.Item("Field2") = R.Item("BillNo")
            ' The date is kept twice: as day-first text in Field3 for display and as the raw value
            ' in Dt, which drives the later sort.
            NewRow.Item("Field3") = CType(R.Item("IDate"), DateTime).ToString("dd/MM/yyyy")
            ' Ordinals 3 to 13 are the eleven category sums in SELECT order, after the three
            ' grouped columns at 0 to 2. Field16 holds the first category and Field26 the last.
            NewRow.Item("Field16") = R.Item(3)
            NewRow.Item("Field17") = R.Item(4)
            NewRow.Item("Field18") = R.Item(5)
            NewRow.Item("Field19") = R.Item(6)
            NewRow.Item("Field20") = R.Item(7)
            NewRow.Item("Field21") = R.Item(8)
            NewRow.Item("Field22") = R.Item(9)
            NewRow.Item("Field23") = R.Item(10)
            NewRow.Item("Field24") = R.Item(11)
            NewRow.Item("Field25") = R.Item(12)
            NewRow.Item("Field26") = R.Item(13)
            NewRow.Item("Dt") = R.Item("IDate")
            NewRow.Item("Field27") = MySN
            MySN = MySN + 1
            Table_Report.Rows.Add(NewRow)
        Next


        Dim TableSQL1 As New DataTable
        Dim SQL3 As String
        ' Uses the same eleven category sums as the purchase query, but groups per sale record
        ' with farmer and bill details, so the sums sit at ordinals 15 to 25.
        SQL3 = "SELECT Irrig.farmer_name, Irrig.Village, Irrig.taluka, Irrig.FCast, Irrig.tot_farm_area, Irrig.gat_no, Irrig.crop_name, Irrig.tot_areaunder_drip_irr, Irrig.lag1, Irrig.lag2, Irrig.BillNo, Irrig.IDate, Irrig.Bill_Amt, Irrig.Yojna, Irrig.ProjectType, SUM(IIF(Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%'  or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%'  or Bill.Item_Name LIKE '%inline lat%'  or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Emitter%'   or Bill.Item_Name LIKE '%Dripper%' or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Ventur%' or Bill.Item_Name LIKE '%Ferti%' or Bill.Item_Name LIKE '%व्हेन्चुरी%'  or Bill.Item_Name LIKE '%फर्टिलायझर%' , Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Ball Valve%' or Bill.Item_Name LIKE '%कंट्रोल व्हाल्व%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Flush Valve%' or Bill.Item_Name LIKE '%फ्लश व्हाल्व%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%elbow%' or Bill.Item_Name LIKE '%reducer%' or Bill.Item_Name LIKE '%Tee%'  or Bill.Item_Name LIKE '%FTA%' or Bill.Item_Name LIKE '%एलबो%' or Bill.Item_Name LIKE '%रेड्यूसर%' or Bill.Item_Name LIKE 'टी%'  or Bill.Item_Name LIKE '%एफटीए%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%End Cap%' or Bill.Item_Name LIKE '%GTO%' or Bill.Item_Name LIKE '%Joiner%' or Bill.Item_Name LIKE '%एंड कॅप%' or Bill.Item_Name LIKE '%जिटीओ%' or Bill.Item_Name LIKE '%जॉईनर%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Name LIKE '%HDPE Pipe%',(Bill.Qty/30), 0)) FROM Irrig LEFT JOIN Bill ON Irrig.Bill_No = Bill.Bill_No " & _
        " WHERE Irrig.Dukan_name=? and Irrig.IDate >= #" & (Date1) & "# and Irrig.IDate < #" & (Date2) & "#"

        ' There are four filter combinations. Subsidy records are always included. Retail records
        ' ('किरकोळ विक्री') are included only when that box is ticked, and with the non-ISI box
        ' unticked only those whose nonisiOn is 0. The nonisiOn test never applies to subsidy
        ' rows.
        If frm_PreReport.ChkbNonISI.Checked = True Then
            'to search all the data admin=0 and nonision are 0 or 1
            If frm_PreReport.ChkbIncRetailSale.Checked = True Then
                SQL3 = SQL3 & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or Irrig.ProjectType = 'किरकोळ विक्री' )"
            Else
                SQL3 = SQL3 & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' )"
            End If
        Else
            'to exculde non isi records only nonisiOn=0
            If frm_PreReport.ChkbIncRetailSale.Checked = True Then
                SQL3 = SQL3 & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or (Irrig.ProjectType = 'किरकोळ विक्री'  and  Irrig.nonisiOn = 0))"
            Else
                SQL3 = SQL3 & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे')"
            End If
        End If
        If frm_PreReport.Chk_Thibak.Checked = True Then
            SQL3 = SQL3 & " and Irrig.SanchPrakar = 'ठिबक' "
        End If
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            SQL3 = SQL3 & " and Bill.Comp_Name=?"
        End If
        SQL3 = SQL3 & " GROUP BY Irrig.farmer_name, Irrig.Village, Irrig.taluka, Irrig.FCast, Irrig.tot_farm_area, Irrig.gat_no, Irrig.crop_name, Irrig.tot_areaunder_drip_irr, Irrig.lag1, Irrig.lag2, Irrig.BillNo, Irrig.Bill_No, Irrig.IDate, Irrig.Bill_Amt, Irrig.Yojna, Irrig.ProjectType "

        SQL3 = SQL3 & " ORDER BY Val(Irrig.BillNo), Irrig.Bill_No,   Irrig.IDate"

        con.Open()
        Dim Command3 As New OleDb.OleDbCommand(SQL3, con)
        Command3.Parameters.AddWithValue("@Dealer", mdiForm.cmbDealer.Text)
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            Command3.Parameters.AddWithValue("@Company", frm_PreReport.Cmb_Company.Text)
        End If
        Adptr_Irrig.SelectCommand = Command3
        Adptr_Irrig.Fill(TableSQL1)
        con.Close()
        ' Sale rows are numbered in SN from 1, separately from the purchase numbering.
        Dim MySN1 As Integer = 1
        For Each R As DataRow In TableSQL1.Rows
            Dim NewRow As DataRow
            NewRow = Table_Report.NewRow
            Dim Tawa_Name As String = ""
            NewRow.Item("Field4") = R.Item("farmer_name")
            NewRow.Item("Field5") = R.Item("Village")
            NewRow.Item("Field6") = R.Item("taluka")
            NewRow.Item("Field7") = R.Item("FCast")
            NewRow.Item("Field8") = R.Item("tot_farm_area")
            NewRow.Item("Field9") = R.Item("gat_no")
            NewRow.Item("Field10") = R.Item("crop_name")
            NewRow.Item("Field11") = R.Item("tot_areaunder_drip_irr")
            ' Joins the two values with ' X ' between them; for example, lag1 '5' and lag2 '1.5'
            ' give '5 X 1.5'.
            NewRow.Item("Field12") = R.Item("lag1") + " X " + R.Item("lag2")
            NewRow.Item("Field13") = R.Item("BillNo")
            NewRow.Item("Field14") = CType(R.Item("IDate"), DateTime).ToString("dd/MM/yyyy")

            ' Field15 labels the row by source. Retail rows show the project type before the bill
            ' number, other rows show the Yojna value, and both use a colon.
            If R.Item("ProjectType") = "किरकोळ विक्री" Then
                NewRow.Item("Field15") = R.Item("ProjectType") + ":" + R.Item("BillNo")
            Else
                NewRow.Item("Field15") = R.Item("Yojna") + ":" + R.Item("BillNo")
            End If
            NewRow.Item("Field28") = R.Item("Bill_Amt")
            ' Sale category sums go to Field29..Field39 in the same category order as the purchase
            ' sums in Field16..Field26.
            NewRow.Item("Field29") = R.Item(15)
            NewRow.Item("Field30") = R.Item(16)
            NewRow.Item("Field31") = R.Item(17)
            NewRow.Item("Field32") = R.Item(18)
            NewRow.Item("Field33") = R.Item(19)
            NewRow.Item("Field34") = R.Item(20)
            NewRow.Item("Field35") = R.Item(21)
            NewRow.Item("Field36") = R.Item(22)
            NewRow.Item("Field37") = R.Item(23)
            NewRow.Item("Field38") = R.Item(24)
            NewRow.Item("Field39") = R.Item(25)
            NewRow.Item("Dt") = R.Item("IDate")
            NewRow.Item("SN") = MySN1
            MySN1 = MySN1 + 1

            Table_Report.Rows.Add(NewRow)
        Next

        ' Sorting the view by Dt makes the balance loop visit the loaded, opening, purchase and
        ' sale rows together in date order rather than the order they were added.
        Table_Report.DefaultView.Sort = "Dt ASC"


        ' There are eleven running totals, one per category. Each starts at 0 and carries across
        ' every row.
        Dim Tbrand As Single
        Dim Tmain As Single
        Dim Tlaint As Single
        Dim Tplan As Single
        Dim Tdripp As Single
        Dim Tfilt As Single
        Dim Tventur As Single
        Dim Tball As Single
        Dim Tfluss As Single
        Dim Tparts As Single
        Dim Tendcap As Single
        ' Columns are read by ordinal: 16..26 are added and 29..39 are subtracted, each pair 13
        ' apart, and null cells are skipped. After each row the running values go into 41..51, so
        ' every row shows the balance up to and including itself. For example, a purchase with 100
        ' in column 16 followed by a sale with 30 in column 29 gives 100 and then 70 in column 41.
        ' Changing Table_Report's column order shifts these ordinals.
        For Each rows As DataRowView In Table_Report.DefaultView
            If rows(16) IsNot DBNull.Value Then Tbrand = Tbrand + rows(16)
            If rows(29) IsNot DBNull.Value Then Tbrand = Tbrand - rows(29)
            If rows(17) IsNot DBNull.Value Then Tmain = Tmain + rows(17)
            If rows(30) IsNot DBNull.Value Then Tmain = Tmain - rows(30)
            If rows(18) IsNot DBNull.Value Then Tlaint = Tlaint + rows(18)
            If rows(31) IsNot DBNull.Value Then Tlaint = Tlaint - rows(31)
            If rows(19) IsNot DBNull.Value Then Tplan = Tplan + rows(19)
            If rows(32) IsNot DBNull.Value Then Tplan = Tplan - rows(32)
            If rows(20) IsNot DBNull.Value Then Tdripp = Tdripp + rows(20)
            If rows(33) IsNot DBNull.Value Then Tdripp = Tdripp - rows(33)
            If rows(21) IsNot DBNull.Value Then Tfilt = Tfilt + rows(21)
            If rows(34) IsNot DBNull.Value Then Tfilt = Tfilt - rows(34)
            If rows(22) IsNot DBNull.Value Then Tventur = Tventur + rows(22)
            If rows(35) IsNot DBNull.Value Then Tventur = Tventur - rows(35)
            If rows(23) IsNot DBNull.Value Then Tball = Tball + rows(23)
            If rows(36) IsNot DBNull.Value Then Tball = Tball - rows(36)
            If rows(24) IsNot DBNull.Value Then Tfluss = Tfluss + (rows(24))
            If rows(37) IsNot DBNull.Value Then Tfluss = Tfluss - rows(37)
            If rows(25) IsNot DBNull.Value Then Tparts = Tparts + (rows(25))
            If rows(38) IsNot DBNull.Value Then Tparts = Tparts - rows(38)
            If rows(26) IsNot DBNull.Value Then Tendcap = Tendcap + (rows(26))
            If rows(39) IsNot DBNull.Value Then Tendcap = Tendcap - rows(39)

            rows(41) = Tbrand
            rows(42) = Tmain
            rows(43) = Tlaint
            rows(44) = Tplan
            rows(45) = Tdripp
            rows(46) = Tfilt
            rows(47) = Tventur
            rows(48) = Tball
            rows(49) = Tfluss
            rows(50) = Tparts
            rows(51) = Tendcap
        Next

    End Sub
End Class
