' Builds one opening-stock row in Table_Report from two aggregate queries over Bill lines whose
' bill numbers belong to Irrig records for the name in mdiForm.cmbDealer, dated before
' frm_PreReport.DateTimePicker1. The first query totals quantities for projects of type 'खरेदी
' डिलीव्हरी चलन' into eleven item categories and adds them as a new row. The second query totals
' the same categories for 'सबसिडी प्रकरणे' (and optionally 'किरकोळ विक्री') projects and subtracts
' them from that row. Both queries use the shared connection con and adapter Adptr_Irrig, and take
' their filters from frm_PreReport.
Partial Public Class frm_ReportsRegister
    Inherits Form

    Private Sub OpStockReport48()

        Dim Sql_Amt As String

        '  Opening Stock


        Dim Dt_Bill1 As DataTable = New DataTable()
        ' Each SUM is independent, so a bill line whose name matches patterns of two categories is
        ' counted in both. 'टी%' has no leading wildcard and matches only names that start with
        ' it. The last column divides by 30, so a qty of 300 adds 10.
        Sql_Amt = "SELECT SUM(IIF(Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%' " &
            " or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), " &
            "SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%' " &
            " or Bill.Item_Name LIKE '%inline lat%' " &
            " or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), " &
            "SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), " &
            "SUM(IIF(Bill.Item_Name LIKE '%Emitter%' " &
            "  or Bill.Item_Name LIKE '%Dripper%' or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), " &
            "SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)), " &
            "SUM(IIF(Bill.Item_Name LIKE '%Ventur%' or Bill.Item_Name LIKE '%Ferti%' or Bill.Item_Name LIKE '%व्हेन्चुरी%' " &
            " or Bill.Item_Name LIKE '%फर्टिलायझर%' , Bill.Qty, 0)), " &
            "SUM(IIF(Bill.Item_Name LIKE '%Ball Valve%' or Bill.Item_Name LIKE '%कंट्रोल व्हाल्व%', Bill.Qty, 0)), " &
            "SUM(IIF(Bill.Item_Name LIKE '%Flush Valve%' or Bill.Item_Name LIKE '%फ्लश व्हाल्व%', Bill.Qty, 0)), " &
            "SUM(IIF(Bill.Item_Name LIKE '%elbow%' or Bill.Item_Name LIKE '%reducer%' " &
            "or Bill.Item_Name LIKE '%Tee%' " &
            " or Bill.Item_Name LIKE '%FTA%' or Bill.Item_Name LIKE '%एलबो%' or Bill.Item_Name LIKE '%रेड्यूसर%' or Bill.Item_Name LIKE 'टी%' " &
            " or Bill.Item_Name LIKE '%एफटीए%', Bill.Qty, 0)), " &
            "SUM(IIF(Bill.Item_Name LIKE '%End Cap%' or Bill.Item_Name LIKE '%GTO%' or Bill.Item_Name LIKE '%Joiner%' or Bill.Item_Name LIKE '%एंड कॅप%' " &
            "or Bill.Item_Name LIKE '%जिटीओ%' or Bill.Item_Name LIKE '%जॉईनर%', Bill.Qty, 0)), " &
            "SUM(IIF(Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' " &
            "or Bill.Item_Name LIKE '%HDPE Pipe%',(Bill.Qty/30), 0))  " &
            " FROM Bill where "


        ' This test must match the one before the parameter is added below. Otherwise the number
        ' of ? placeholders and parameters differs.
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            Sql_Amt = Sql_Amt & " Bill.Comp_Name=? and "
        End If


        ' The comparison is strict, so records dated on the picked day itself are left out. The
        ' date is inserted as text in yyyy-MM-dd form between # delimiters, not as a parameter.
        Sql_Amt = Sql_Amt & "    Bill.Bill_No IN ( " &
                " SELECT Bill_No  " &
                "FROM Irrig  " &
                "WHERE  " &
                "Dukan_name=? " &
                " AND IDate < #" & frm_PreReport.DateTimePicker1.Value.ToString("yyyy-MM-dd") & "#"


        If frm_PreReport.Chk_Thibak.Checked = True Then
            Sql_Amt = Sql_Amt & " and Irrig.SanchPrakar = 'ठिबक' "
        End If

        ' Both branches close the IN subquery's parenthesis, so any filter appended after this
        ' would fall outside the subquery. When the box is unchecked, records with a nonzero
        ' nonisiOn are excluded.
        If frm_PreReport.ChkbNonISI.Checked = True Then
            Sql_Amt = Sql_Amt & " AND ProjectType = 'खरेदी डिलीव्हरी चलन')"
        Else
            Sql_Amt = Sql_Amt & " AND ProjectType = 'खरेदी डिलीव्हरी चलन'  and nonisiOn=0 )"
        End If

        ' The Finally block closes con even if Fill throws, so the second query can reopen it.
        con.Open()
        Dim Comm_Amt As New OleDb.OleDbCommand(Sql_Amt, con)
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            Comm_Amt.Parameters.AddWithValue("@Comp_Name", frm_PreReport.Cmb_Company.Text)
        End If
        ' OleDb binds ? placeholders by position, not by name. Comp_Name must therefore be added
        ' before Dukan_name, matching their order in the SQL.
        Comm_Amt.Parameters.AddWithValue("@Dukan_name", mdiForm.cmbDealer.Text)
        Adptr_Irrig.SelectCommand = Comm_Amt
        Try
            Adptr_Irrig.Fill(Dt_Bill1)
        Finally
            con.Close()
        End Try

        Dim Row_Bill1 As DataRow
        ' An aggregate query with no GROUP BY returns exactly one row. Each SUM is DBNull when no
        ' bill line matches.
        Row_Bill1 = Dt_Bill1.Rows(0)

        Dim Rnew1 As DataRow

        Rnew1 = Table_Report.NewRow()

        ' Field16 to Field26 take the eleven SUM columns in query order.
        Rnew1.Item("Field2") = "सुरुवातीचा साठा"
        Rnew1.Item("Field16") = Row_Bill1(0)
        Rnew1.Item("Field17") = Row_Bill1(1)
        Rnew1.Item("Field18") = Row_Bill1(2)
        Rnew1.Item("Field19") = Row_Bill1(3)
        Rnew1.Item("Field20") = Row_Bill1(4)
        Rnew1.Item("Field21") = Row_Bill1(5)
        Rnew1.Item("Field22") = Row_Bill1(6)
        Rnew1.Item("Field23") = Row_Bill1(7)
        Rnew1.Item("Field24") = Row_Bill1(8)
        Rnew1.Item("Field25") = Row_Bill1(9)
        Rnew1.Item("Field26") = Row_Bill1(10)
        Rnew1.Item("Field27") = 1
        ' A fixed early date, so any ordering by Dt places this row before rows dated later.
        Rnew1.Item("Dt") = CDate("1977-01-01")

        Table_Report.Rows.Add(Rnew1)


        ' This uses the same eleven category columns as the first query, so column n here is
        ' subtracted from column n there.
        Dim Dt_Bill As DataTable = New DataTable()
        Sql_Amt = "SELECT SUM(IIF(Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%' " &
            " or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), " &
            "SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%' " &
            " or Bill.Item_Name LIKE '%inline lat%' " &
            " or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), " &
            "SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), " &
            "SUM(IIF(Bill.Item_Name LIKE '%Emitter%' " &
            "  or Bill.Item_Name LIKE '%Dripper%' or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), " &
            "SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)), " &
            "SUM(IIF(Bill.Item_Name LIKE '%Ventur%' or Bill.Item_Name LIKE '%Ferti%' or Bill.Item_Name LIKE '%व्हेन्चुरी%' " &
            " or Bill.Item_Name LIKE '%फर्टिलायझर%' , Bill.Qty, 0)), " &
            "SUM(IIF(Bill.Item_Name LIKE '%Ball Valve%' or Bill.Item_Name LIKE '%कंट्रोल व्हाल्व%', Bill.Qty, 0)), " &
            "SUM(IIF(Bill.Item_Name LIKE '%Flush Valve%' or Bill.Item_Name LIKE '%फ्लश व्हाल्व%', Bill.Qty, 0)), " &
            "SUM(IIF(Bill.Item_Name LIKE '%elbow%' or Bill.Item_Name LIKE '%reducer%' " &
            "or Bill.Item_Name LIKE '%Tee%' " &
            " or Bill.Item_Name LIKE '%FTA%' or Bill.Item_Name LIKE '%एलबो%' or Bill.Item_Name LIKE '%रेड्यूसर%' or Bill.Item_Name LIKE 'टी%' " &
            " or Bill.Item_Name LIKE '%एफटीए%', Bill.Qty, 0)), " &
            "SUM(IIF(Bill.Item_Name LIKE '%End Cap%' or Bill.Item_Name LIKE '%GTO%' or Bill.Item_Name LIKE '%Joiner%' or Bill.Item_Name LIKE '%एंड कॅप%' " &
            "or Bill.Item_Name LIKE '%जिटीओ%' or Bill.Item_Name LIKE '%जॉईनर%', Bill.Qty, 0)), " &
            "SUM(IIF(Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' " &
            "or Bill.Item_Name LIKE '%HDPE Pipe%',(Bill.Qty/30), 0))  " & vbCrLf &
            "        FROM Bill   Where "

        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            ' Only Bill is in the outer FROM, so the unqualified Comp_Name refers to
            ' Bill.Comp_Name.
            Sql_Amt = Sql_Amt & " Comp_Name=? and "
        End If


        Sql_Amt = Sql_Amt & "    Bill.Bill_No IN ( " &
                "SELECT Bill_No  " &
                "FROM Irrig  " &
                "WHERE  " &
                "Dukan_name=? " &
                " AND IDate < #" & frm_PreReport.DateTimePicker1.Value.ToString("yyyy-MM-dd") & "#"

        ' Four combinations. Both boxes checked takes subsidy and retail records. Only the retail
        ' box checked takes retail records just where nonisiOn is 0. Without the retail box only
        ' 'सबसिडी प्रकरणे' counts, whatever the NonISI box says.
        If frm_PreReport.ChkbNonISI.Checked = True Then
            If frm_PreReport.ChkbIncRetailSale.Checked = True Then
                Sql_Amt = Sql_Amt & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or Irrig.ProjectType = 'किरकोळ विक्री' )"
            Else
                Sql_Amt = Sql_Amt & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' )"

            End If
        Else
            If frm_PreReport.ChkbIncRetailSale.Checked = True Then
                Sql_Amt = Sql_Amt & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or (Irrig.ProjectType = 'किरकोळ विक्री'  and  Irrig.nonisiOn = 0))"
            Else
                Sql_Amt = Sql_Amt & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे')"

            End If

        End If

        ' Here the Chk_Thibak filter comes after the project-type filter, so the subquery's
        ' closing parenthesis is appended separately on the next step.
        If frm_PreReport.Chk_Thibak.Checked = True Then
            Sql_Amt = Sql_Amt & " and Irrig.SanchPrakar = 'ठिबक' "
        End If

        Sql_Amt = Sql_Amt & ")"


        con.Open()
        Dim Comm_Amt1 As New OleDb.OleDbCommand(Sql_Amt, con)
        ' Same positional order as in the first query: company first, then dealer.
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            Comm_Amt1.Parameters.AddWithValue("@Comp_Name", frm_PreReport.Cmb_Company.Text)
        End If
        Comm_Amt1.Parameters.AddWithValue("@Dukan_name", mdiForm.cmbDealer.Text)
        Adptr_Irrig.SelectCommand = Comm_Amt1
        Try
            Adptr_Irrig.Fill(Dt_Bill)
        Finally
            con.Close()
        End Try

        Dim Row_Bill As DataRow
        Row_Bill = Dt_Bill.Rows(0)

        Dim Rnew2 As DataRow
        ' Row 0 is taken as the row added above, so Table_Report is expected to be empty when this
        ' method starts.
        Rnew2 = Table_Report.Rows(0)

        ' A category changes only when both values are non-null; if either is DBNull the opening
        ' value stays as it was. For example, 500 on the first row and 320 here leave 180. VB's
        ' And evaluates both tests before deciding.
        If (Row_Bill(0) IsNot DBNull.Value) And (Rnew2("Field16") IsNot DBNull.Value) Then Rnew2("Field16") = Rnew2("Field16") - Row_Bill(0)
        If (Row_Bill(1) IsNot DBNull.Value) And (Rnew2("Field17") IsNot DBNull.Value) Then Rnew2("Field17") = Rnew2("Field17") - Row_Bill(1)
        If (Row_Bill(2) IsNot DBNull.Value) And (Rnew2("Field18") IsNot DBNull.Value) Then Rnew2("Field18") = Rnew2("Field18") - Row_Bill(2)
        If (Row_Bill(3) IsNot DBNull.Value) And (Rnew2("Field19") IsNot DBNull.Value) Then Rnew2("Field19") = Rnew2("Field19") - Row_Bill(3)
        If (Row_Bill(4) IsNot DBNull.Value) And (Rnew2("Field20") IsNot DBNull.Value) Then Rnew2("Field20") = Rnew2("Field20") - Row_Bill(4)
        If (Row_Bill(5) IsNot DBNull.Value) And (Rnew2("Field21") IsNot DBNull.Value) Then Rnew2("Field21") = Rnew2("Field21") - Row_Bill(5)
        If (Row_Bill(6) IsNot DBNull.Value) And (Rnew2("Field22") IsNot DBNull.Value) Then Rnew2("Field22") = Rnew2("Field22") - Row_Bill(6)
        If (Row_Bill(7) IsNot DBNull.Value) And (Rnew2("Field23") IsNot DBNull.Value) Then Rnew2("Field23") = Rnew2("Field23") - Row_Bill(7)
        If (Row_Bill(8) IsNot DBNull.Value) And (Rnew2("Field24") IsNot DBNull.Value) Then Rnew2("Field24") = Rnew2("Field24") - Row_Bill(8)
        If (Row_Bill(9) IsNot DBNull.Value) And (Rnew2("Field25") IsNot DBNull.Value) Then Rnew2("Field25") = Rnew2("Field25") - Row_Bill(9)
        If (Row_Bill(10) IsNot DBNull.Value) And (Rnew2("Field26") IsNot DBNull.Value) Then Rnew2("Field26") = Rnew2("Field26") - Row_Bill(10)

    End Sub
End Class
