' Builds stock-summary rows in Table_Report for the dealer selected in mdiForm.cmbDealer, from
' Bill rows whose Bill_No belongs to a matching Irrig entry. ghoshwara loads the Report2 layout
' into Table_Report and calls Opghoshwara to add the opening-balance row. It then adds rows for
' quantities received and sold within the chosen dates, and a closing row computed from those
' three. Each row carries nine category totals in Field16 to Field24 and an ordinal in Field27.
' OpItem_wiseStockReport computes the same kind of opening balance for one chosen item, filling
' only Field16. All queries share con and Adptr_Irrig, bind positional parameters, and read their
' filters from frm_PreReport's controls.
Imports System.Data.OleDb
Partial Public Class frm_ReportsRegister
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds the opening-balance row: per category, the stock received before the start date minus
    ''' the stock sold before it. This row must be the first one added to Table_Report, because it
    ''' is written with NewRow/Add and then read back as Rows(0).
    ''' </summary>
    Private Sub Opghoshwara()

        Dim Str_FetchData As String
        Dim ComndAdptr As OleDbCommand

        'Opening Stock
        Dim Table_Opening As New DataTable
        ' Each of the nine SUM(IIF(...)) columns totals Qty for bill rows whose name or size text
        ' matches that category, and adds 0 for other rows. The conditions are independent, so a
        ' row matching two patterns is counted in both columns. '%Class I;%' does not match 'Class
        ' II;', because the semicolon must follow a single I, so Class II rows fall only into the
        ' eighth column. With no GROUP BY, the query always returns exactly one row, with Null in
        ' any column where no bill row is counted.
        Str_FetchData = "SELECT SUM(IIF(Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%'  or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Emitter%'   or Bill.Item_Name LIKE '%Dripper%' or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%'  or Bill.Item_Name LIKE '%inline lat%'  or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%63%' and Bill.Item_Size LIKE '%Class I;%' and (Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Name LIKE '%HDPE Pipe%'),(Bill.Qty), 0)) ,SUM(IIF(Bill.Item_Name LIKE '%75%' and Bill.Item_Size LIKE '%Class I;%' and (Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Name LIKE '%HDPE Pipe%'),(Bill.Qty), 0)) ,SUM(IIF(Bill.Item_Size LIKE '%Class II;%' and (Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Name LIKE '%HDPE Pipe%'),(Bill.Qty), 0)) ,SUM(IIF(Bill.Item_Size LIKE '%Nozzles%'  or Bill.Item_Size LIKE '%नोझल%', Bill.Qty, 0))  FROM Bill where "
        ' The company filter and its parameter are both added only for a specific company. With
        ' the all-companies value both are left out, which keeps the placeholders in step with the
        ' parameters added below.
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            Str_FetchData = Str_FetchData + " Bill.Comp_Name=? and "
        End If
        ' Only entries dated strictly before the start day count toward the opening balance.
        ' Formatting drops the time of day, so the bound is midnight, and entries on the start day
        ' itself fall into the period rows built by ghoshwara. The ProjectType branch below
        ' supplies the subquery's closing parenthesis.
        Str_FetchData = Str_FetchData + "    Bill.Bill_No IN (  SELECT Bill_No  FROM Irrig  WHERE  Dukan_name=?  AND IDate < #" + frm_PreReport.DateTimePicker1.Value.ToString("yyyy-MM-dd") + "#"
        ' When checked, only entries with this one SanchPrakar value are counted, both here and in
        ' the sale query.
        If frm_PreReport.Chk_Thibak.Checked Then
            Str_FetchData += " and Irrig.SanchPrakar = 'ठिबक' "
        End If

        ' Inflow counts bills of one project type only. Unless ChkbNonISI is checked, bills with
        ' nonisiOn other than 0 are also excluded. Both branches close the IN subquery.
        If frm_PreReport.ChkbNonISI.Checked Then
            Str_FetchData = Str_FetchData + " AND ProjectType = 'खरेदी डिलीव्हरी चलन')"
        Else
            Str_FetchData = Str_FetchData + " AND ProjectType = 'खरेदी डिलीव्हरी चलन'  and nonisiOn=0 )"
        End If

        con.Open()
        ' OleDb binds ? placeholders by position, not by name, so parameters must be added in the
        ' order they appear in the text: company (when present), then dealer.
        ComndAdptr = New OleDbCommand(Str_FetchData, con)
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            ComndAdptr.Parameters.AddWithValue("?", frm_PreReport.Cmb_Company.Text)
        End If
        ComndAdptr.Parameters.AddWithValue("?", mdiForm.cmbDealer.Text)
        Adptr_Irrig.SelectCommand = ComndAdptr
        ' Because the connection was opened explicitly, Fill leaves it open, and the Close that
        ' follows releases it before the next query.
        Adptr_Irrig.Fill(Table_Opening)
        con.Close()

        Dim Rw_Opening As DataRow
        ' Rows(0) always exists, since the ungrouped aggregate returns one row even when nothing
        ' matches.
        Rw_Opening = Table_Opening.Rows(0)
        Dim rwTableReport As DataRow
        rwTableReport = Table_Report.NewRow()
        rwTableReport("Field2") = "सुरुवातीचा साठा"
        rwTableReport("Field16") = Rw_Opening(0)
        rwTableReport("Field17") = Rw_Opening(1)
        rwTableReport("Field18") = Rw_Opening(2)
        rwTableReport("Field19") = Rw_Opening(3)
        rwTableReport("Field20") = Rw_Opening(4)
        rwTableReport("Field21") = Rw_Opening(5)
        rwTableReport("Field22") = Rw_Opening(6)
        rwTableReport("Field23") = Rw_Opening(7)
        rwTableReport("Field24") = Rw_Opening(8)
        rwTableReport("Field27") = 0 'variable to sort the table
        ' Only the opening rows get a Dt, set to a fixed early date. The received, sold and
        ' closing rows added by ghoshwara leave Dt unset.
        rwTableReport("Dt") = CDate("1977-01-01")

        Table_Report.Rows.Add(rwTableReport)

        'Opening Sales Qty or Abs = Sales from Irrig 
        Dim Table_OpeningSale As New DataTable
        ' Uses the same nine category columns, in the same order, as the inflow query, so each
        ' column here lines up with the Field it is subtracted from below.
        Dim Str_FetchSale As String = "SELECT SUM(IIF(Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%'  or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Emitter%'   or Bill.Item_Name LIKE '%Dripper%' or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%'  or Bill.Item_Name LIKE '%inline lat%'  or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%63%' and Bill.Item_Size LIKE '%Class I;%' and (Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Name LIKE '%HDPE Pipe%'),(Bill.Qty), 0)) ,SUM(IIF(Bill.Item_Name LIKE '%75%' and Bill.Item_Size LIKE '%Class I;%' and (Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Name LIKE '%HDPE Pipe%'),(Bill.Qty), 0)) ,SUM(IIF(Bill.Item_Size LIKE '%Class II;%' and (Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Name LIKE '%HDPE Pipe%'),(Bill.Qty), 0)) ,SUM(IIF(Bill.Item_Size LIKE '%Nozzles%'  or Bill.Item_Size LIKE '%नोझल%', Bill.Qty, 0))  FROM Bill where "
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            Str_FetchSale = Str_FetchSale + " Comp_Name=? and "
        End If
        Str_FetchSale = Str_FetchSale + "    Bill.Bill_No IN ( SELECT Bill_No  FROM Irrig  WHERE  Dukan_name=?  AND IDate < #" + frm_PreReport.DateTimePicker1.Value.ToString("yyyy-MM-dd") + "#"
        ' Sales always include one project type, and ChkbIncRetailSale adds the retail type. When
        ' ChkbNonISI is unchecked, retail rows are further limited to nonisiOn = 0, while the
        ' other type is not limited.
        If frm_PreReport.ChkbNonISI.Checked Then
            If frm_PreReport.ChkbIncRetailSale.Checked Then
                Str_FetchSale = Str_FetchSale + " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or Irrig.ProjectType = 'किरकोळ विक्री' )"
            Else
                Str_FetchSale = Str_FetchSale + " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' )"
            End If
        Else
            If frm_PreReport.ChkbIncRetailSale.Checked Then 'Retail Sale
                Str_FetchSale = Str_FetchSale + " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or (Irrig.ProjectType = 'किरकोळ विक्री'  and  Irrig.nonisiOn = 0))"
            Else
                Str_FetchSale = Str_FetchSale + " and (Irrig.ProjectType = 'सबसिडी प्रकरणे')"
            End If
        End If
        If frm_PreReport.Chk_Thibak.Checked = True Then
            Str_FetchSale += " and Irrig.SanchPrakar = 'ठिबक' "
        End If
        ' Closes the IN subquery that was opened before the date test; the Thibak condition was
        ' placed inside it just above.
        Str_FetchSale = Str_FetchSale + ")"

        con.Open()
        ComndAdptr = New OleDbCommand(Str_FetchSale, con)
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            ComndAdptr.Parameters.AddWithValue("?", frm_PreReport.Cmb_Company.Text)
        End If
        ComndAdptr.Parameters.AddWithValue("?", mdiForm.cmbDealer.Text)
        Adptr_Irrig.SelectCommand = ComndAdptr
        Adptr_Irrig.Fill(Table_OpeningSale)
        con.Close()

        Dim Rw_OpeningSale As DataRow
        Rw_OpeningSale = Table_OpeningSale.Rows(0)
        Dim Rw_Rpt As DataRow
        ' Adjusts the row added above in place. That works only if the row sits at index 0,
        ' meaning Table_Report held no rows when this method began.
        Rw_Rpt = Table_Report.Rows(0)

        ' A column is reduced only when both totals are non-null. For example, 500 received and
        ' 120 sold leaves 380. With no receipts (Null) and 50 sold, the column stays Null rather
        ' than becoming -50, and ghoshwara's closing loop later reads that Null as 0.
        If Rw_OpeningSale(0) IsNot DBNull.Value And Rw_Rpt("Field16") IsNot DBNull.Value Then Rw_Rpt("Field16") = Rw_Rpt("Field16") - Rw_OpeningSale(0)
        If Rw_OpeningSale(1) IsNot DBNull.Value And Rw_Rpt("Field17") IsNot DBNull.Value Then Rw_Rpt("Field17") = Rw_Rpt("Field17") - Rw_OpeningSale(1)
        If Rw_OpeningSale(2) IsNot DBNull.Value And Rw_Rpt("Field18") IsNot DBNull.Value Then Rw_Rpt("Field18") = Rw_Rpt("Field18") - Rw_OpeningSale(2)
        If Rw_OpeningSale(3) IsNot DBNull.Value And Rw_Rpt("Field19") IsNot DBNull.Value Then Rw_Rpt("Field19") = Rw_Rpt("Field19") - Rw_OpeningSale(3)
        If Rw_OpeningSale(4) IsNot DBNull.Value And Rw_Rpt("Field20") IsNot DBNull.Value Then Rw_Rpt("Field20") = Rw_Rpt("Field20") - Rw_OpeningSale(4)
        If Rw_OpeningSale(5) IsNot DBNull.Value And Rw_Rpt("Field21") IsNot DBNull.Value Then Rw_Rpt("Field21") = Rw_Rpt("Field21") - Rw_OpeningSale(5)
        If Rw_OpeningSale(6) IsNot DBNull.Value And Rw_Rpt("Field22") IsNot DBNull.Value Then Rw_Rpt("Field22") = Rw_Rpt("Field22") - Rw_OpeningSale(6)
        If Rw_OpeningSale(7) IsNot DBNull.Value And Rw_Rpt("Field23") IsNot DBNull.Value Then Rw_Rpt("Field23") = Rw_Rpt("Field23") - Rw_OpeningSale(7)
        If Rw_OpeningSale(8) IsNot DBNull.Value And Rw_Rpt("Field24") IsNot DBNull.Value Then Rw_Rpt("Field24") = Rw_Rpt("Field24") - Rw_OpeningSale(8)
    End Sub
    ''' <summary>
    ''' Builds the four-row summary for the period from DateTimePicker1 to DateTimePicker2: opening,
    ''' received, sold and closing, with Field27 set to 0, 1, 2 and 3 in that order.
    ''' </summary>
    Private Sub ghoshwara()
        Dim st_Dt As String
        Dim Ed_Dt As String
        ' The month-first invariant format matches how Access reads # date literals, so the bound
        ' does not depend on the machine's regional settings.
        st_Dt = (frm_PreReport.DateTimePicker1.Value).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        ' The end date is moved one day on and used as an exclusive bound, so entries stamped with
        ' a time of day on the last selected day still fall inside the range.
        Ed_Dt = (frm_PreReport.DateTimePicker2.Value).AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        ' Loads Report2 into Table_Report, which supplies the Field and Dt columns the rows below
        ' write into. The later reads at indexes 0, 1 and 2 hold only if this fill adds no rows.
        Dim Str_FetchData As String = "select * FROM Report2"
        con.Open()
        Dim ComndAdptr As OleDbCommand = New OleDbCommand(Str_FetchData, con)
        Adptr_Irrig.SelectCommand = ComndAdptr
        Adptr_Irrig.Fill(Table_Report)
        con.Close()
        ' Called after the layout is loaded and before any other row is added, so the opening row
        ' lands at index 0.
        Opghoshwara()

        'Opening Stock
        Dim Table_Opening As New DataTable
        ' Same nine category columns as in Opghoshwara, now limited to entries from the start date
        ' (inclusive) up to the day after the end date (exclusive).
        Str_FetchData = "SELECT SUM(IIF(Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%'  or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Emitter%'   or Bill.Item_Name LIKE '%Dripper%' or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%'  or Bill.Item_Name LIKE '%inline lat%'  or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%63%' and Bill.Item_Size LIKE '%Class I;%' and (Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Name LIKE '%HDPE Pipe%'),(Bill.Qty), 0)) ,SUM(IIF(Bill.Item_Name LIKE '%75%' and Bill.Item_Size LIKE '%Class I;%' and (Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Name LIKE '%HDPE Pipe%'),(Bill.Qty), 0)) ,SUM(IIF(Bill.Item_Size LIKE '%Class II;%' and (Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Name LIKE '%HDPE Pipe%'),(Bill.Qty), 0)) ,SUM(IIF(Bill.Item_Size LIKE '%Nozzles%'  or Bill.Item_Size LIKE '%नोझल%', Bill.Qty, 0))  FROM Bill where "
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            Str_FetchData = Str_FetchData + " Bill.Comp_Name=? and "
        End If
        Str_FetchData = Str_FetchData + "    Bill.Bill_No IN (  SELECT Bill_No  FROM Irrig  WHERE  Irrig.Dukan_name=? and Irrig.IDate >= #" + st_Dt + "# and Irrig.IDate < #" + Ed_Dt + "#"
        If frm_PreReport.Chk_Thibak.Checked Then
            Str_FetchData += " and Irrig.SanchPrakar = 'ठिबक' "
        End If
        If frm_PreReport.ChkbNonISI.Checked Then
            Str_FetchData = Str_FetchData + " AND ProjectType = 'खरेदी डिलीव्हरी चलन')"
        Else
            Str_FetchData = Str_FetchData + " AND ProjectType = 'खरेदी डिलीव्हरी चलन'  and nonisiOn=0 )"
        End If

        con.Open()
        ComndAdptr = New OleDbCommand(Str_FetchData, con)
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            ComndAdptr.Parameters.AddWithValue("?", frm_PreReport.Cmb_Company.Text)
        End If
        ComndAdptr.Parameters.AddWithValue("?", mdiForm.cmbDealer.Text)
        Adptr_Irrig.SelectCommand = ComndAdptr
        Adptr_Irrig.Fill(Table_Opening)
        con.Close()

        Dim Rw_Opening As DataRow
        Rw_Opening = Table_Opening.Rows(0)
        Dim rwTableReport As DataRow
        rwTableReport = Table_Report.NewRow()
        rwTableReport("Field2") = "कंपनीकडून प्राप्त केलेले साहित्य"
        rwTableReport("Field16") = Rw_Opening(0)
        rwTableReport("Field17") = Rw_Opening(1)
        rwTableReport("Field18") = Rw_Opening(2)
        rwTableReport("Field19") = Rw_Opening(3)
        rwTableReport("Field20") = Rw_Opening(4)
        rwTableReport("Field21") = Rw_Opening(5)
        rwTableReport("Field22") = Rw_Opening(6)
        rwTableReport("Field23") = Rw_Opening(7)
        rwTableReport("Field24") = Rw_Opening(8)
        rwTableReport("Field27") = 1 'variable to sort the table
        Table_Report.Rows.Add(rwTableReport)

        Dim Table_Opening_Sale As New DataTable
        ' The sold row uses the same category columns and the same sale-type and Thibak filters as
        ' the opening sales query, so received and sold totals can be netted column by column.
        Str_FetchData = "SELECT SUM(IIF(Bill.Item_Name LIKE '%Submain%' or Bill.Item_Name LIKE '%pvc pipe%'  or Bill.Item_Name LIKE '%पीव्हीसी पाईप%' or Bill.Item_Name LIKE '%पिव्हीसी पाईप%' or Bill.Item_Name LIKE '%मेन / सबमेन पाईप लाईन%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Plain Lateral%' or Bill.Item_Name LIKE '%प्लेन लॅटरल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Emitter%'   or Bill.Item_Name LIKE '%Dripper%' or Bill.Item_Name LIKE '%ड्रीपर%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Emitting Pipe%'  or Bill.Item_Name LIKE '%inline lat%'  or Bill.Item_Name LIKE '%in line lat%' or Bill.Item_Name LIKE '%इनलाईन लॅटरल%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%Filter%' or Bill.Item_Name LIKE '%फिल्टर%', Bill.Qty, 0)), SUM(IIF(Bill.Item_Name LIKE '%63%' and Bill.Item_Size LIKE '%Class I;%' and (Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Name LIKE '%HDPE Pipe%'),(Bill.Qty), 0)) ,SUM(IIF(Bill.Item_Name LIKE '%75%' and Bill.Item_Size LIKE '%Class I;%' and (Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Name LIKE '%HDPE Pipe%'),(Bill.Qty), 0)) ,SUM(IIF(Bill.Item_Size LIKE '%Class II;%' and (Bill.Item_Size LIKE '%HDPE Pipe%' or Bill.Item_Size LIKE '%स्प्रिंकलर पाईप%' or Bill.Item_Name LIKE '%HDPE Pipe%'),(Bill.Qty), 0)) ,SUM(IIF(Bill.Item_Size LIKE '%Nozzles%'  or Bill.Item_Size LIKE '%नोझल%', Bill.Qty, 0))  FROM Bill where "
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            Str_FetchData = Str_FetchData + " Comp_Name=? and "
        End If
        Str_FetchData = Str_FetchData + "    Bill.Bill_No IN ( SELECT Bill_No  FROM Irrig  WHERE  Irrig.Dukan_name=? and Irrig.IDate >= #" + st_Dt + "# and Irrig.IDate < #" + Ed_Dt + "#"

        'Sale of Bill

        If frm_PreReport.ChkbNonISI.Checked Then
            If frm_PreReport.ChkbIncRetailSale.Checked Then
                Str_FetchData = Str_FetchData + " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or Irrig.ProjectType = 'किरकोळ विक्री' )"
            Else
                Str_FetchData = Str_FetchData + " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' )"
            End If
        Else
            If frm_PreReport.ChkbIncRetailSale.Checked Then 'Retail Sale
                Str_FetchData = Str_FetchData + " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or (Irrig.ProjectType = 'किरकोळ विक्री'  and  Irrig.nonisiOn = 0))"
            Else
                Str_FetchData = Str_FetchData + " and (Irrig.ProjectType = 'सबसिडी प्रकरणे')"
            End If
        End If
        If frm_PreReport.Chk_Thibak.Checked = True Then
            Str_FetchData += " and Irrig.SanchPrakar = 'ठिबक' "
        End If
        Str_FetchData = Str_FetchData + ")"

        con.Open()
        ComndAdptr = New OleDbCommand(Str_FetchData, con)
        If frm_PreReport.Cmb_Company.Text <> "सर्व" Then
            ComndAdptr.Parameters.AddWithValue("?", frm_PreReport.Cmb_Company.Text)
        End If
        ComndAdptr.Parameters.AddWithValue("?", mdiForm.cmbDealer.Text)
        Adptr_Irrig.SelectCommand = ComndAdptr
        Adptr_Irrig.Fill(Table_Opening_Sale)
        con.Close()

        Dim Rw_Opening_Sale As DataRow

        ' One row is always present here, for the same reason as in Opghoshwara; any column with
        ' no matching sales holds Null.
        Rw_Opening_Sale = Table_Opening_Sale.Rows(0)

        rwTableReport = Table_Report.NewRow()
        rwTableReport("Field2") = "विक्री केलेले साहित्य"
        rwTableReport("Field16") = Rw_Opening_Sale(0)
        rwTableReport("Field17") = Rw_Opening_Sale(1)
        rwTableReport("Field18") = Rw_Opening_Sale(2)
        rwTableReport("Field19") = Rw_Opening_Sale(3)
        rwTableReport("Field20") = Rw_Opening_Sale(4)
        rwTableReport("Field21") = Rw_Opening_Sale(5)
        rwTableReport("Field22") = Rw_Opening_Sale(6)
        rwTableReport("Field23") = Rw_Opening_Sale(7)
        rwTableReport("Field24") = Rw_Opening_Sale(8)
        rwTableReport("Field27") = 2 'variable to sort the table
        Table_Report.Rows.Add(rwTableReport)

        Dim Rwr_ClosingStock As DataRow
        Rwr_ClosingStock = Table_Report.NewRow
        Rwr_ClosingStock("Field2") = "शिल्लक साहित्य"
        ' Reads the three rows by position, relying on their having been added in the order
        ' opening, received, sold, with nothing before them.
        Dim Rwr_Opg As DataRow = Table_Report.Rows(0)
        Dim Rwr_Rcvd As DataRow = Table_Report.Rows(1)
        Dim Rwr_Sl As DataRow = Table_Report.Rows(2)
        Dim i As Integer
        Dim v_Opg As Double
        Dim v_Rcvd As Double
        Dim v_Sl As Double
        ' "Field" & i builds the names Field16 to Field24, covering all nine category columns, and
        ' a Null total counts as 0. For example, opening 380, received 1000 and sold 600 give a
        ' closing value of 780 for that column.
        For i = 16 To 24
            v_Opg = If(IsDBNull(Rwr_Opg("Field" & i)), 0, CDbl(Rwr_Opg("Field" & i)))
            v_Rcvd = If(IsDBNull(Rwr_Rcvd("Field" & i)), 0, CDbl(Rwr_Rcvd("Field" & i)))
            v_Sl = If(IsDBNull(Rwr_Sl("Field" & i)), 0, CDbl(Rwr_Sl("Field" & i)))
            Rwr_ClosingStock("Field" & i) = v_Opg + v_Rcvd - v_Sl
        Next
        ' Field27 = 3 places the closing row after the other three.
        Rwr_ClosingStock("Field27") = 3
        Table_Report.Rows.Add(Rwr_ClosingStock)
    End Sub

    ''' <summary>
    ''' Computes only the opening balance for the single item named in ComboBox4, filling Field16 of
    ''' one row. Unlike Opghoshwara, it always filters by company, even for the all-companies value,
    ''' and it never applies the Chk_Thibak filter.
    ''' </summary>
    Private Sub OpItem_wiseStockReport()
        Dim str As String = frm_PreReport.ComboBox4.Text
        ' Doubling single quotes lets a name containing an apostrophe sit inside the quoted
        ' literal below; for example, O'Ring becomes O''Ring.
        Dim st As String = str.Replace("'", "''")

        Dim Str_FetchData As String
        Dim ComndAdptr As OleDbCommand

        'Opening Stock
        Dim Table_Opening As New DataTable
        Str_FetchData = "SELECT SUM(Bill.Qty) " +
                        " FROM Bill where "
        Str_FetchData = Str_FetchData + " Bill.Comp_Name=? and "
        ' Item_Name must equal the chosen text exactly, unlike the pattern matching used by the
        ' category queries.
        Str_FetchData = Str_FetchData + " Bill.Item_Name='" + st + "' and "
        Str_FetchData = Str_FetchData + "    Bill.Bill_No IN (  SELECT Bill_No  FROM Irrig  WHERE  Dukan_name=?  AND IDate < #" + frm_PreReport.DateTimePicker1.Value.ToString("yyyy-MM-dd") + "#"

        If frm_PreReport.ChkbNonISI.Checked Then
            Str_FetchData = Str_FetchData + " AND ProjectType = 'खरेदी डिलीव्हरी चलन')"
        Else
            Str_FetchData = Str_FetchData + " AND ProjectType = 'खरेदी डिलीव्हरी चलन'  and nonisiOn=0 )"
        End If

        con.Open()
        ComndAdptr = New OleDbCommand(Str_FetchData, con)
        ' Both placeholders, company then dealer, are always present in this query, so both
        ' parameters are added unconditionally and in that order.
        ComndAdptr.Parameters.AddWithValue("?", frm_PreReport.Cmb_Company.Text)
        ComndAdptr.Parameters.AddWithValue("?", mdiForm.cmbDealer.Text)
        Adptr_Irrig.SelectCommand = ComndAdptr
        Adptr_Irrig.Fill(Table_Opening)
        con.Close()

        Dim Rw_Opening As DataRow
        Rw_Opening = Table_Opening.Rows(0)
        Dim rwTableReport As DataRow
        rwTableReport = Table_Report.NewRow()
        rwTableReport("Field2") = "सुरुवातीचा साठा"

        rwTableReport("Field16") = Rw_Opening(0)

        ' Same fixed early Dt as the opening row in Opghoshwara; Field27 is left unset on this
        ' row.
        rwTableReport("Dt") = CDate("1977-01-01")

        Table_Report.Rows.Add(rwTableReport)

        'Opening Sales Qty or Abs = Sales from Irrig 
        Dim Table_OpeningSale As New DataTable
        ' The sale total for the same item uses the same sale-type filters as Opghoshwara, but
        ' without the SanchPrakar condition.
        Dim Str_FetchSale As String = "SELECT SUM(Bill.Qty) FROM Bill Where "

        Str_FetchSale = Str_FetchSale + " Comp_Name=? and "
        Str_FetchSale = Str_FetchSale + " Item_Name='" + st + "' and "
        Str_FetchSale = Str_FetchSale + "    Bill.Bill_No IN ( SELECT Bill_No  FROM Irrig  WHERE  Dukan_name=?  AND IDate < #" + frm_PreReport.DateTimePicker1.Value.ToString("yyyy-MM-dd") + "#"
        If frm_PreReport.ChkbNonISI.Checked Then
            If frm_PreReport.ChkbIncRetailSale.Checked Then
                Str_FetchSale = Str_FetchSale + " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or Irrig.ProjectType = 'किरकोळ विक्री' )"
            Else
                Str_FetchSale = Str_FetchSale + " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' )"
            End If
        Else
            If frm_PreReport.ChkbIncRetailSale.Checked Then 'Retail Sale
                Str_FetchSale = Str_FetchSale + " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or (Irrig.ProjectType = 'किरकोळ विक्री'  and  Irrig.nonisiOn = 0))"
            Else
                Str_FetchSale = Str_FetchSale + " and (Irrig.ProjectType = 'सबसिडी प्रकरणे')"
            End If
        End If
        ' Closes the IN subquery opened after the date test.
        Str_FetchSale = Str_FetchSale + " )"

        con.Open()
        ComndAdptr = New OleDbCommand(Str_FetchSale, con)
        ComndAdptr.Parameters.AddWithValue("?", frm_PreReport.Cmb_Company.Text)
        ComndAdptr.Parameters.AddWithValue("?", mdiForm.cmbDealer.Text)
        Adptr_Irrig.SelectCommand = ComndAdptr
        Adptr_Irrig.Fill(Table_OpeningSale)
        con.Close()

        Dim Rw_OpeningSale As DataRow
        Rw_OpeningSale = Table_OpeningSale.Rows(0)
        Dim Rw_Rpt As DataRow
        ' Same index-0 assumption as in Opghoshwara: the opening row must be the table's first
        ' row.
        Rw_Rpt = Table_Report.Rows(0)

        ' Follows the same Null rule as Opghoshwara: if either total is Null, Field16 is left
        ' unchanged.
        If Rw_OpeningSale(0) IsNot DBNull.Value And Rw_Rpt("Field16") IsNot DBNull.Value Then Rw_Rpt("Field16") = Rw_Rpt("Field16") - Rw_OpeningSale(0)

    End Sub


End Class
