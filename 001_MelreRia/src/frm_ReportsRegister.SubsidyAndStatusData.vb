' Fills the scratch table Report2 for the register reports, or works out subsidy totals, from the
' Irrig and Bill tables. The filters come from controls on frm_PreReport and mdiForm. Each method
' first empties Report2, then runs an INSERT ... SELECT; GetParishisht16C instead runs two
' aggregate reads and inserts their difference as a single row. All methods share the form's
' connection con and open and close it around each step, so none of them may be called while con
' is already open. OleDb binds '?' and '@' placeholders by position, so every parameter list is
' built in the same order as its placeholders appear in the SQL text.
Imports System.Data.OleDb

Partial Public Class frm_ReportsRegister
    Inherits Form

    ''' <summary>
    ''' Branches on Me.Tag. For the 'प्रपत्र - इ' and 'परिशिष्ट - ब' tags it leaves Report2 empty
    ''' and only sets totamt and totgst. For every other tag it inserts one Report2 row per bill,
    ''' with that bill's item quantities summed into seven category columns. The WHERE clause is
    ''' built piece by piece, and queryParams collects values in the same order as their '?' markers
    ''' are appended.
    ''' </summary>
    Private Sub Getsubsidydata()
        Dim startDateString As String = Format(frm_PreReport.DateTimePicker1.Value, "MM/dd/yyyy")
        Dim endDateString As String = Format(frm_PreReport.DateTimePicker2.Value.AddDays(1), "MM/dd/yyyy")

        ' Clearing Report2 first means the report shows only rows from this run; this also happens
        ' in the totals-only branch, which inserts nothing.
        Dim query As String = "DELETE FROM Report2"
        Dim command As New OleDbCommand(query, con)
        con.Open()
        command.ExecuteNonQuery()
        con.Close()

        If Me.Tag = "प्रपत्र - इ" Or Me.Tag = "परिशिष्ट - ब" Then
            ' Sums Irrig.Bill_Amt over the dealer's 'सबसिडी प्रकरणे' rows; BETWEEN includes both
            ' bounds, which are the two picker values passed as parameters.
            Dim totalAmountQuery As String = "Select SUM(Bill_Amt) As TotalIrrigBillAmt FROM Irrig WHERE Dukan_name=? And IDate BETWEEN ? And ? And Irrig.ProjectType = 'सबसिडी प्रकरणे' "
            Dim totalGSTQuery As String
            ' With ChkComposition checked, each Bill line amount is treated as including one
            ' percent tax, so Amt*100/101 is its pre-tax part (101 becomes 100). Otherwise the
            ' query sums the tax itself, Amt times GST_Rate percent, so 1000 at rate 18 gives 180.
            If mdiForm.ChkComposition.Checked Then
                totalGSTQuery = "SELECT SUM(Bill.Amt*100/101) AS totalGSTAmount FROM Irrig LEFT JOIN Bill ON Irrig.Bill_No = Bill.Bill_No WHERE Irrig.Dukan_name=? AND IDate BETWEEN ? AND ? and Irrig.ProjectType = 'सबसिडी प्रकरणे' "
            Else
                totalGSTQuery = "SELECT SUM(Bill.Amt*Bill.GST_Rate/100) AS totalGSTAmount FROM Irrig LEFT JOIN Bill ON Irrig.Bill_No = Bill.Bill_No WHERE Irrig.Dukan_name=? AND IDate BETWEEN ? AND ? and Irrig.ProjectType = 'सबसिडी प्रकरणे' "
            End If
            con.Open()
            Using amountCommand As New OleDbCommand(totalAmountQuery, con)
                ' Bound by position: dealer for Dukan_name, then the lower and upper BETWEEN
                ' bounds.
                amountCommand.Parameters.AddWithValue("dukanName", mdiForm.cmbDealer.Text)
                amountCommand.Parameters.AddWithValue("startDate", frm_PreReport.DateTimePicker1.Value)
                amountCommand.Parameters.AddWithValue("endDate", frm_PreReport.DateTimePicker2.Value)

                Dim amountResult As Object = amountCommand.ExecuteScalar()
                ' SUM over no matching rows returns Null, which arrives as DBNull and is mapped to
                ' 0.
                If amountResult IsNot DBNull.Value Then
                    totamt = Convert.ToDouble(amountResult)
                Else
                    totamt = 0
                End If
            End Using
            Using gstCommand As New OleDbCommand(totalGSTQuery, con)
                gstCommand.Parameters.AddWithValue("dukanName", mdiForm.cmbDealer.Text)
                gstCommand.Parameters.AddWithValue("startDate", frm_PreReport.DateTimePicker1.Value)
                gstCommand.Parameters.AddWithValue("endDate", frm_PreReport.DateTimePicker2.Value)
                If mdiForm.ChkComposition.Checked Then
                    Dim gstResult As Object = gstCommand.ExecuteScalar()
                    If gstResult IsNot DBNull.Value Then
                        ' In composition mode the query returns the summed pre-tax amount, so the
                        ' tax is the Irrig total minus it: totamt 1010 and pre-tax 1000 give
                        ' totgst 10. This depends on totamt having been set by the first command.
                        totgst = totamt - Convert.ToDouble(gstResult)
                    Else
                        totgst = 0
                    End If
                Else
                    Dim gstResult As Object = gstCommand.ExecuteScalar()
                    If gstResult IsNot DBNull.Value Then
                        totgst = Convert.ToDouble(gstResult)
                    Else
                        totgst = 0
                    End If
                End If
            End Using

            con.Close()
        Else
            ' Holds the values for the '?' markers in the order they appear in the final query
            ' text.
            Dim queryParams As New List(Of String)
            ' These two tags take the supplier name from Irrig.comp_name; all other tags use
            ' Pur_Party. The GROUP BY chosen further down must list the same non-aggregated
            ' columns, so both places have to change together.
            If Me.Tag = "परिशिष्ट - क" Or Me.Tag = "परिशिष्ट १६ - अ" Then
                ' Each SUM(IIF()) adds a Bill line's Qty when its name or size matches any pattern
                ' of that category, or 0 otherwise. The categories fill Field17 to Field23 in
                ' order. Example: a bill with a 'Submain' line of Qty 20 and a 'Filter' line of
                ' Qty 1 gives Field17=20, Field21=1 and the rest 0. Dates are spliced in as
                ' #yyyy-MM-dd# literals, and the upper bound is the day after the end date with
                ' '<', so the whole end day is included.
                query = "INSERT INTO Report2 (Field1, Field2, Field3, Field4, Field5, Field6, Field7, " &
                    " Field11, Field12, Field16, Field17, Field18, Field19, Field20, Field21, Field22, Field23)" &
                     " SELECT Irrig.farmer_name, Irrig.Village, Irrig.taluka, Irrig.tot_areaunder_drip_irr, Irrig.BillNo, format(Irrig.IDate,'dd/MM/yyyy'), Irrig.Yojna, Irrig.comp_name, " &
                    "Irrig.Pur_Party_GSTN, Irrig.Bill_Amt, " &
                    "SUM(IIF(Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%' " &
                    " or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), " &
                    "SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), " &
                    "SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%' or Bill.Item_Name LIKE '%inline lat%'  " &
                    " or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), " &
                    "SUM(IIF(Bill.Item_Name LIKE '%Emitter%'  " &
                    " or Bill.Item_Name LIKE '%Dripper%' or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), " &
                    "SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)), " &
                    "SUM(IIF(Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Name LIKE '%HDPE Pipe%', Bill.Qty, 0)), " &
                    "SUM(IIF(Bill.Item_Size LIKE '%Nozzle%' or Bill.Item_Size LIKE '%नोझल%' " &
                    "or Bill.Item_Size LIKE '%Sprinkler Nozzles%' " &
                    " or Bill.Item_Name LIKE '%स्प्रिंकलर%', Bill.Qty , 0)) " &
                       "FROM Irrig LEFT JOIN Bill ON Irrig.Bill_No = Bill.Bill_No " &
                    " WHERE Irrig.Dukan_name=? and Irrig.IDate >= #" & frm_PreReport.DateTimePicker1.Value.ToString("yyyy-MM-dd") & "# AND Irrig.IDate < #" & frm_PreReport.DateTimePicker2.Value.AddDays(1).ToString("yyyy-MM-dd") & "# "
            Else
                ' Same SELECT shape as the branch above, except that the supplier columns are the
                ' unqualified Pur_Party and Pur_Party_GSTN.
                query = "INSERT INTO Report2 (Field1, Field2, Field3, Field4, Field5, Field6, Field7, " &
                    " Field11, Field12, Field16, Field17, Field18, Field19, Field20, Field21, Field22, Field23)" &
                     " SELECT Irrig.farmer_name, Irrig.Village, Irrig.taluka, Irrig.tot_areaunder_drip_irr, Irrig.BillNo, format(Irrig.IDate,'dd/MM/yyyy'), Irrig.Yojna, Pur_Party, " &
                    "Pur_Party_GSTN, Irrig.Bill_Amt, " &
                    "SUM(IIF(Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%' " &
                    " or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), " &
                    "SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), " &
                    "SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%' or Bill.Item_Name LIKE '%inline lat%'  " &
                    " or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), " &
                    "SUM(IIF(Bill.Item_Name LIKE '%Emitter%'  " &
                    " or Bill.Item_Name LIKE '%Dripper%' or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), " &
                    "SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)), " &
                    "SUM(IIF(Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Name LIKE '%HDPE Pipe%', Bill.Qty, 0)), " &
                    "SUM(IIF(Bill.Item_Size LIKE '%Nozzle%' or Bill.Item_Size LIKE '%नोझल%' " &
                    "or Bill.Item_Size LIKE '%Sprinkler Nozzles%' " &
                    " or Bill.Item_Name LIKE '%स्प्रिंकलर%', Bill.Qty , 0)) " &
                       "FROM Irrig LEFT JOIN Bill ON Irrig.Bill_No = Bill.Bill_No " &
                    " WHERE Irrig.Dukan_name=? and Irrig.IDate >= #" & frm_PreReport.DateTimePicker1.Value.ToString("yyyy-MM-dd") & "# AND Irrig.IDate < #" & frm_PreReport.DateTimePicker2.Value.AddDays(1).ToString("yyyy-MM-dd") & "# "

            End If
            ' The dealer goes first because Irrig.Dukan_name=? is the first marker in either
            ' SELECT.
            queryParams.Add(mdiForm.cmbDealer.Text)
            ' For these tags only 'खरेदी डिलीव्हरी चलन' rows are kept, and unless ChkbNonISI is
            ' checked, only those with nonisiOn=0.
            If Me.Tag = "प्रपत्र - क" Or Me.Tag = "परिशिष्ट - अ" Or
                Me.Tag = "परिशिष्ट - क" Or Me.Tag = "परिशिष्ट १६ - अ" Then
                If frm_PreReport.ChkbNonISI.Checked Then
                    query &= " and Irrig.ProjectType = 'खरेदी डिलीव्हरी चलन' "
                Else
                    query &= " and Irrig.ProjectType = 'खरेदी डिलीव्हरी चलन' and Irrig.nonisiOn=0"
                End If
            End If
            ' For these tags subsidy rows are always kept, and 'किरकोळ विक्री' rows only when
            ' ChkbIncRetailSale is checked. With ChkbNonISI unchecked, nonisiOn=0 applies to the
            ' retail rows alone, not to the subsidy rows.
            If Me.Tag = "प्रपत्र - ड" Or Me.Tag = "परिशिष्ट - ड" Or Me.Tag = "परिशिष्ट १६ - ब" Then
                If frm_PreReport.ChkbNonISI.Checked Then
                    If frm_PreReport.ChkbIncRetailSale.Checked Then
                        query &= " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or Irrig.ProjectType = 'किरकोळ विक्री' )"
                    Else
                        query &= " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' )"
                    End If

                Else
                    If frm_PreReport.ChkbIncRetailSale.Checked Then
                        query &= " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or (Irrig.ProjectType = 'किरकोळ विक्री'  and  Irrig.nonisiOn = 0))"
                    Else
                        query &= " and (Irrig.ProjectType = 'सबसिडी प्रकरणे')"
                    End If
                End If
                ' ComboBox2 picks the Irrig column and ComboBox3 its value. If ComboBox3 is
                ' 'सर्व', or ComboBox2 matches none of the four texts, neither a filter nor a
                ' parameter is added, so the markers and values stay aligned.
                If frm_PreReport.ComboBox3.Text <> "सर्व" Then
                    If frm_PreReport.ComboBox2.Text = "मंडळ" Then
                        query &= " and Irrig.Mandal_KrushiAdhi =?"
                        queryParams.Add(frm_PreReport.ComboBox3.Text)
                    End If

                    If frm_PreReport.ComboBox2.Text = "तालुका" Then
                        query &= " and Irrig.taluka =?"
                        queryParams.Add(frm_PreReport.ComboBox3.Text)
                    End If


                    If frm_PreReport.ComboBox2.Text = "उपविभागीय" Then
                        query &= " and Irrig.up_adhikari =?"
                        queryParams.Add(frm_PreReport.ComboBox3.Text)
                    End If

                    If frm_PreReport.ComboBox2.Text = "जिल्हा" Then
                        query &= " and Irrig.dist =?"
                        queryParams.Add(frm_PreReport.ComboBox3.Text)
                    End If
                End If

            End If


            ' This filter is on the joined Bill table. Irrig rows with no Bill line have a Null
            ' Comp_Name and drop out whenever it applies. It is appended last, so its value is
            ' last in queryParams.
            If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
                query &= " and Bill.Comp_Name=?"
                queryParams.Add(frm_PreReport.Cmb_Company.Text)
            End If
            ' Grouping by these columns yields one row per Irrig bill, so each SUM(IIF()) totals
            ' only that bill's lines. Irrig.IDate is grouped so that format(Irrig.IDate) can be
            ' selected.
            If Me.Tag = "परिशिष्ट - क" Or Me.Tag = "परिशिष्ट १६ - अ" Then
                query &= " GROUP BY Irrig.farmer_name, Irrig.Village, Irrig.taluka, Irrig.tot_areaunder_drip_irr, Irrig.Yojna, Irrig.BillNo, Irrig.Bill_No, Irrig.IDate, Irrig.comp_name, Irrig.Pur_Party_GSTN, Irrig.Bill_Amt "
            Else
                query &= " GROUP BY Irrig.farmer_name, Irrig.Village, Irrig.taluka, Irrig.tot_areaunder_drip_irr, Irrig.Yojna, Irrig.BillNo, Irrig.Bill_No, Irrig.IDate, Pur_Party, Pur_Party_GSTN, Irrig.Bill_Amt "
            End If
            ' Val() sorts bill numbers by their numeric value, so '9' comes before '10' and '12A'
            ' sorts as 12.
            query &= " ORDER BY val(Irrig.BillNo), Irrig.Bill_No,  Irrig.IDate"
            con.Open()
            command = New OleDbCommand(query, con)
            For Each queryParam As String In queryParams
                ' Names are generated as '@p0', '@p1' from the current count, but OleDb matches
                ' them to the '?' markers by position only.
                command.Parameters.AddWithValue("@p" & command.Parameters.Count, queryParam)
            Next
            command.ExecuteNonQuery()
            con.Close()
        End If
    End Sub
    ''' <summary>
    ''' Writes one Report2 row holding, for each item category, the 'खरेदी डिलीव्हरी चलन' quantity
    ''' dated up to the end date minus the subsidy and retail quantity within the selected range.
    ''' Both queries use the same seven SUM(IIF()) expressions in the same order, because both
    ''' readers are indexed 0 to 6.
    ''' </summary>
    Private Sub GetParishisht16C()
        Dim startDateString As String = Format(frm_PreReport.DateTimePicker1.Value, "MM/dd/yyyy")
        Dim endDateString As String = Format(frm_PreReport.DateTimePicker2.Value.AddDays(1), "MM/dd/yyyy")

        Dim query As String = "DELETE FROM Report2"
        Dim command As New OleDbCommand(query, con)
        con.Open()
        command.ExecuteNonQuery()
        con.Close()

        ' There is no lower date bound here: this total runs from the earliest record through the
        ' end date.
        query = "SELECT SUM(IIF( Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%' " &
            " or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), " &
                   "SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), " &
                   "SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%' or Bill.Item_Name LIKE '%inline lat%'  " &
                 " or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), " &
                    "SUM(IIF(Bill.Item_Name LIKE '%Emitter%'  " &
                 " or Bill.Item_Name LIKE '%Dripper%' or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), " &
                    "SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)), " &
                    "SUM(IIF(Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Name LIKE '%HDPE Pipe%', Bill.Qty, 0)), " &
                    "SUM(IIF(Bill.Item_Size LIKE '%Nozzle%' or Bill.Item_Size LIKE '%नोझल%' " &
                    "or Bill.Item_Size LIKE '%Sprinkler Nozzles%' " &
                 " or Bill.Item_Name LIKE '%स्प्रिंकलर%', Bill.Qty , 0)) " &
                   "FROM Irrig LEFT JOIN Bill ON Irrig.Bill_No = Bill.Bill_No " &
                 " WHERE Irrig.Dukan_name=? " &
                              " AND Irrig.IDate < #" & frm_PreReport.DateTimePicker2.Value.AddDays(1).ToString("yyyy-MM-dd") & "#"
        ' Unless ChkbNonISI is checked, only challan rows with nonisiOn=0 are counted.
        If frm_PreReport.ChkbNonISI.Checked Then
            query &= " and Irrig.ProjectType = 'खरेदी डिलीव्हरी चलन' "
        Else
            query &= " and Irrig.ProjectType = 'खरेदी डिलीव्हरी चलन' and Irrig.nonisiOn=0"
        End If
        ' The range-bound counterpart, with the same day-after upper bound and a start-date lower
        ' bound.
        Dim query2 As String = "SELECT SUM(IIF( Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%' " &
            " or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), " &
                "SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), " &
                "SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%' or Bill.Item_Name LIKE '%inline lat%'  " &
                " or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), " &
                "SUM(IIF(Bill.Item_Name LIKE '%Emitter%'  " &
                " or Bill.Item_Name LIKE '%Dripper%' or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), " &
                "SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)), " &
                "SUM(IIF(Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Name LIKE '%HDPE Pipe%', Bill.Qty, 0)), " &
                "SUM(IIF(Bill.Item_Size LIKE '%Nozzle%' or Bill.Item_Size LIKE '%नोझल%' " &
                "or Bill.Item_Size LIKE '%Sprinkler Nozzles%' " &
                " or Bill.Item_Name LIKE '%स्प्रिंकलर%', Bill.Qty , 0)) " &
                   "FROM Irrig LEFT JOIN Bill ON Irrig.Bill_No = Bill.Bill_No " &
                " WHERE Irrig.Dukan_name=? and Irrig.IDate >= #" & frm_PreReport.DateTimePicker1.Value.ToString("yyyy-MM-dd") & "# AND Irrig.IDate < #" & frm_PreReport.DateTimePicker2.Value.AddDays(1).ToString("yyyy-MM-dd") & "#"
        ' Unlike Getsubsidydata, retail rows are always counted here, and nonisiOn=0, when
        ' applied, restricts both project types.
        If frm_PreReport.ChkbNonISI.Checked Then
            query2 &= " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or Irrig.ProjectType = 'किरकोळ विक्री')"
        Else
            query2 &= " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or Irrig.ProjectType = 'किरकोळ विक्री') and Irrig.nonisiOn=0"
        End If

        con.Open()
        ' Both commands run on the same open connection, and both readers stay open until the end
        ' of the method.
        Dim cmdPrev As New OleDbCommand(query, con)
        cmdPrev.Parameters.AddWithValue("dukanName", mdiForm.cmbDealer.Text)
        Dim rdrprev As OleDbDataReader = cmdPrev.ExecuteReader()
        Dim cmdBw As New OleDbCommand(query2, con)
        cmdBw.Parameters.AddWithValue("dukanName", mdiForm.cmbDealer.Text)
        Dim rdrBw As OleDbDataReader = cmdBw.ExecuteReader()

        ' VB's And does not short-circuit, so both readers always advance one row. An aggregate
        ' without GROUP BY returns one row even when nothing matches, with Null sums, read as 0.
        If rdrprev.Read() And rdrBw.Read() Then
            ' Index i of each reader is the i-th SUM in its query: Item(0) is the Submain/PVC pipe
            ' category and Item(6) is the nozzle category.
            Dim previousSmp As Double = Val(rdrprev.Item(0).ToString())
            Dim previousPop As Double = Val(rdrprev.Item(1).ToString())
            Dim previousIline As Double = Val(rdrprev.Item(2).ToString())
            Dim previousEmi As Double = Val(rdrprev.Item(3).ToString())
            Dim previousFilter As Double = Val(rdrprev.Item(4).ToString())
            Dim previousHdpe As Double = Val(rdrprev.Item(5).ToString())
            Dim previousNoz As Double = Val(rdrprev.Item(6).ToString())

            Dim newlySmp As Double = Val(rdrBw.Item(0).ToString())
            Dim newlyPop As Double = Val(rdrBw.Item(1).ToString())
            Dim newlyIline As Double = Val(rdrBw.Item(2).ToString())
            Dim newlyEmi As Double = Val(rdrBw.Item(3).ToString())
            Dim newlyFilter As Double = Val(rdrBw.Item(4).ToString())
            Dim newlyHdpe As Double = Val(rdrBw.Item(5).ToString())
            Dim newlyNoz As Double = Val(rdrBw.Item(6).ToString())


            ' Example: 500 Submain units in challans through the end date and 120 in subsidy or
            ' retail rows within the range leave 380 in Field17. The result goes negative if the
            ' range quantity exceeds the challan total.
            Dim smp As Double = previousSmp - newlySmp
            Dim pop As Double = previousPop - newlyPop
            Dim iline As Double = previousIline - newlyIline
            Dim emi As Double = previousEmi - newlyEmi
            Dim filter As Double = previousFilter - newlyFilter
            Dim hdpe As Double = previousHdpe - newlyHdpe
            Dim noz As Double = previousNoz - newlyNoz

            ' Only Field17 to Field23 are filled, and the values are bound by position in the
            ' order c1 to c7.
            Dim insertQuery As String = "INSERT INTO Report2 (Field17, Field18, Field19, Field20, Field21, Field22, Field23) VALUES (@c1, @c2, @c3, @c4, @c5, @c6, @c7)"
            Dim cmdInsert As New OleDbCommand(insertQuery, con)
            cmdInsert.Parameters.AddWithValue("@c1", smp)
            cmdInsert.Parameters.AddWithValue("@c2", pop)
            cmdInsert.Parameters.AddWithValue("@c3", iline)
            cmdInsert.Parameters.AddWithValue("@c4", emi)
            cmdInsert.Parameters.AddWithValue("@c5", filter)
            cmdInsert.Parameters.AddWithValue("@c6", hdpe)
            cmdInsert.Parameters.AddWithValue("@c7", noz)

            cmdInsert.ExecuteNonQuery()

        Else
            ' Reached only if either reader returns no row.
            MessageBox.Show("Error: Could not read stock data.", "Error ❌", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        ' The readers are closed before the connection they run on.
        rdrprev.Close()
        rdrBw.Close()
        con.Close()
    End Sub
    ''' <summary>
    ''' Copies the dealer's 'सबसिडी प्रकरणे' rows within the date range whose HName equals
    ''' ComboBox5's text into Report2, one row per Irrig record with no grouping.
    ''' </summary>
    Private Sub GetSupervisorData()

        ' Invariant culture keeps '/' as the separator inside the #MM/dd/yyyy# literals whatever
        ' the machine's regional settings. The upper bound is again the day after the end date,
        ' used with '<'.
        Dim startDateString As String = frm_PreReport.DateTimePicker1.Value.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        Dim endDateString As String = frm_PreReport.DateTimePicker2.Value.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        Dim query As String = "DELETE FROM Report2"
        Dim command As New OleDbCommand(query, con)
        con.Open()
        command.ExecuteNonQuery()
        con.Close()

        ' In this layout Field5 holds the formatted date and Field6 the bill number, the reverse
        ' of Getsubsidydata; Field16 holds Bill_Amt, Field8 HName and Field9 Fname.
        query = "INSERT INTO Report2 (Field1, Field2, Field3, Field4, Field5, Field6, Field7, " &
                " Field16, Field8, Field9)" &
                 " SELECT Irrig.farmer_name, Irrig.Village, Irrig.taluka, Irrig.tot_areaunder_drip_irr, format(Irrig.IDate,'dd/MM/yyyy'), Irrig.BillNo, Irrig.Yojna, Irrig.Bill_Amt, " &
                "Irrig.HName, Irrig.Fname" &
                 " FROM Irrig  WHERE Irrig.Dukan_name=? and IDate >= #" & startDateString & "# and IDate < #" & endDateString & "# and Irrig.ProjectType = 'सबसिडी प्रकरणे'"

        ' This marker follows the dealer marker, so the parameters below are added dealer first,
        ' then HName.
        query &= " and HName=?"
        query &= " ORDER BY Val(Irrig.BillNo), Irrig.Bill_No,  Irrig.IDate "

        con.Open()
        command = New OleDbCommand(query, con)
        command.Parameters.AddWithValue("dukanName", mdiForm.cmbDealer.Text)
        command.Parameters.AddWithValue("hName", frm_PreReport.ComboBox5.Text)
        command.ExecuteNonQuery()
        con.Close()
    End Sub
    ''' <summary>
    ''' Same copy as GetSupervisorData, with the same column layout and date bounds, but the extra
    ''' filter is Irrig.water_depth equal to ComboBox6's text instead of HName.
    ''' </summary>
    Private Sub GetFileStatusData()
        Dim startDateString As String = frm_PreReport.DateTimePicker1.Value.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        Dim endDateString As String = frm_PreReport.DateTimePicker2.Value.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)

        Dim query As String = "DELETE FROM Report2"
        Dim command As New OleDbCommand(query, con)
        con.Open()
        command.ExecuteNonQuery()
        con.Close()

        query = "INSERT INTO Report2 (Field1, Field2, Field3, Field4, Field5, Field6, Field7, " &
            " Field16, Field8, Field9)" &
                 " SELECT Irrig.farmer_name, Irrig.Village, Irrig.taluka, Irrig.tot_areaunder_drip_irr, format(Irrig.IDate,'dd/MM/yyyy'), Irrig.BillNo, Irrig.Yojna, Irrig.Bill_Amt, " &
             "Irrig.HName, Irrig.Fname" &
                 " FROM Irrig  WHERE Irrig.Dukan_name=? and Irrig.IDate >= #" & startDateString & "# and Irrig.IDate < #" & endDateString & "# And Irrig.ProjectType = 'सबसिडी प्रकरणे'"

        ' The second marker, so its value is bound after the dealer value.
        query &= " and Irrig.water_depth=?"
        query &= " ORDER BY Val(Irrig.BillNo), Irrig.Bill_No,  Irrig.IDate "


        con.Open()
        command = New OleDbCommand(query, con)
        command.Parameters.AddWithValue("dukanName", mdiForm.cmbDealer.Text)
        command.Parameters.AddWithValue("waterDepth", frm_PreReport.ComboBox6.Text)
        command.ExecuteNonQuery()
        con.Close()
    End Sub

End Class
