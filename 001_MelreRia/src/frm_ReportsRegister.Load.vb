' Builds and shows one of many reports, chosen by the form's Tag, in ReportViewer1 when the form
' loads. It reads filter choices from frm_PreReport and the dealer from mdiForm, then looks that
' dealer up in Dealer_Mast for its address, jurisdiction, district and GST number. Each group of
' Tags fills Table_Report in one of three ways: a parameterised query on Irrig or Extra_Rcpt; rows
' built here from Irrig plus per-bill sums from Bill, laid out as Report2's columns; or a call to
' a builder method followed by a read of Report2. It then picks the RDLC file for the Tag and
' sends one fixed list of parameters. Parameters a report does not define are skipped, and the
' report is refreshed. The shared connection con is opened and closed around each command, so no
' step leaves it open for the next.
Partial Public Class frm_ReportsRegister
    Inherits Form

    Private Sub frm_ReportsRegister_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The "frm_open" Tag hands the whole load to frm_open_report and returns at once, so none
        ' of the dealer lookup, data loading or parameter setup below runs for it.
        If Me.Tag = "frm_open" Then
            frm_open_report()
            Return
        End If

        ' These values are the captions shown on the pre-report form, and they reach the report
        ' unchanged as parameters in the list built at the end.
        Dim prmDealer, prmCompany, prmItemName, prmAreaType, prmAreaName, prmMonth, prmYear, prmTimeType As String

        prmDealer = mdiForm.cmbDealer.Text
        prmCompany = Me.frm_PreReport.Cmb_Company.Text
        prmItemName = frm_PreReport.ComboBox4.Text
        prmAreaType = frm_PreReport.ComboBox2.Text
        prmAreaName = frm_PreReport.ComboBox3.Text
        ' prmMonth and prmYear start empty; the year is always read later, but the month only when
        ' the time type is not "सन :".
        prmMonth = ""
        prmYear = ""
        Dim prmSuperwiser As String = ""
        prmSuperwiser = Me.frm_PreReport.ComboBox5.Text
        Dim prmfilestatus As String = ""
        prmfilestatus = Me.frm_PreReport.ComboBox6.Text

        prmTimeType = Me.frm_PreReport.ComboBox1.Text

        Dim my_From_date, my_To_date As Date
        my_From_date = Me.frm_PreReport.DateTimePicker1.Value
        Dim my_From_day, my_From_month, my_From_year As String
        my_From_day = CStr(my_From_date.Day)
        my_From_month = CStr(my_From_date.Month)
        my_From_year = CStr(my_From_date.Year)

        ' The parts are not zero-padded, so year Y, month 3, day 5 becomes "Y/3/5"; dt1 and dt2
        ' are assigned here and not read again in this method.
        dt1 = my_From_year & "/" & my_From_month & "/" & my_From_day
        my_To_date = Me.frm_PreReport.DateTimePicker2.Value
        Dim my_To_day, my_To_month, my_To_year As String
        my_To_day = CStr(my_To_date.Day)
        my_To_month = CStr(my_To_date.Month)
        my_To_year = CStr(my_To_date.Year)
        dt2 = my_To_year & "/" & my_To_month & "/" & my_To_day

        prmYear = Me.frm_PreReport.Cmb_Year.Text
        ' With the "सन :" time type only the year reaches the report and imonth stays an empty
        ' string.
        If Me.frm_PreReport.ComboBox1.Text = "सन :" Then
        Else
            prmMonth = Me.frm_PreReport.Cmb_Month.Text
        End If

        ' The three area totals default to a single space, and only the subsidy-list branch below
        ' replaces them. Every other report receives " " for total8a, total712 and totalsinchan.
        Dim Tot8A, Tot712, TotSancheik As String
        Tot8A = " "
        Tot712 = " "
        TotSancheik = " "
        Dim whereclause As String = ""

        ' CStr on a Date gives culture-dependent text, unlike the yyyy-MM-dd form used in the
        ' queries; these strings are only shown on the report as fdate and ldate.
        Dim datefrom As String = CStr(Me.frm_PreReport.DateTimePicker1.Value)
        Dim dateto As String = CStr(Me.frm_PreReport.DateTimePicker2.Value)


        ' The whole dealer master is loaded into memory and searched below. A failure is shown in
        ' a message box, and Finally closes the connection whether or not Open succeeded.
        Dim adpr_dealer As New OleDb.OleDbDataAdapter
        Dim dt_Dealer As New DataTable
        Dim str_dealer As String
        Try
            con.Open()
            str_dealer = "Select * FROM Dealer_Mast"
            Dim cmd_dealer As New OleDb.OleDbCommand(str_dealer, con)
            adpr_dealer.SelectCommand = cmd_dealer
            adpr_dealer.Fill(dt_Dealer)
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        Finally
            con.Close()
        End Try

        ' DataTable.Select takes an expression with quoted literals, so each single quote in the
        ' dealer name is doubled; a name like A'B becomes 'A''B'.
        Dim cond As String = "Dealer_Name='" & mdiForm.cmbDealer.Text.Replace("'", "''") & "'"
        Dim foundRows() As DataRow = dt_Dealer.Select(cond)
        ' The first matching dealer row supplies the shop address, jurisdiction, district and GST
        ' number sent to the report as parameters.
        Dim row As DataRow = foundRows(0)
        Dim Dealer_Name As String = row("Dealer_Name").ToString()
        Dim dealer_r_Add As String = row("D_Add").ToString()
        Dim dealer_Jurisd As String = row("Jurisdiction").ToString()
        Dim Dealer_Dist As String = row("Dist").ToString()
        Dim dealerGSt_No As String = row("GST_no").ToString()

        ' Subsidy proposal lists and the two परिशिष्ट reports read Irrig rows straight into
        ' Table_Report. Because Or does not short-circuit, every comparison is evaluated.
        If Me.Tag.ToString.Contains("अनुदान प्रस्ताव यादी") Or Me.Tag = "परिशिष्ट - ९" Or Me.Tag = "परिशिष्ट - २२" Then
            Dim whereParams As New List(Of OleDb.OleDbParameter)
            ' The upper bound is the To date plus one day with <, so rows stamped at any time on
            ' the To date are included, but not rows of the next day. Dates go
            ' into # literals as yyyy-MM-dd so the query does not depend on the machine's date
            ' format.
            whereclause = "SELECT * FROM Irrig WHERE IDate >= #" & Me.frm_PreReport.DateTimePicker1.Value.ToString("yyyy-MM-dd") & "# AND IDate < #" & Me.frm_PreReport.DateTimePicker2.Value.AddDays(1).ToString("yyyy-MM-dd") & "# and ProjectType='सबसिडी प्रकरणे' and Dukan_name=?"
            ' OleDb binds ? placeholders by position and ignores parameter names. Each Add must
            ' therefore follow the same order as its ? in whereclause; adding a filter earlier in
            ' the SQL means adding its parameter earlier too.
            whereParams.Add(New OleDb.OleDbParameter("@Dukan_name", mdiForm.cmbDealer.Text))

            ' The area filter applies only when its group box is visible and the area name is not
            ' "सर्व". ComboBox2 picks the column to compare, and an area type matching none of the
            ' four adds no filter.
            If Me.frm_PreReport.GroupBox3.Visible = True Then
                If Me.frm_PreReport.ComboBox3.Text <> "सर्व" Then
                    If Me.frm_PreReport.ComboBox2.Text = "मंडळ" Then
                        whereclause = whereclause & " and Mandal_KrushiAdhi=?"
                        whereParams.Add(New OleDb.OleDbParameter("@area", Me.frm_PreReport.ComboBox3.Text))
                    ElseIf Me.frm_PreReport.ComboBox2.Text = "तालुका" Then
                        whereclause = whereclause & " and taluka=?"
                        whereParams.Add(New OleDb.OleDbParameter("@area", Me.frm_PreReport.ComboBox3.Text))
                    ElseIf Me.frm_PreReport.ComboBox2.Text = "उपविभागीय" Then
                        whereclause = whereclause & " and up_adhikari=?"
                        whereParams.Add(New OleDb.OleDbParameter("@area", Me.frm_PreReport.ComboBox3.Text))
                    ElseIf Me.frm_PreReport.ComboBox2.Text = "जिल्हा" Then
                        whereclause = whereclause & " and dist=?"
                        whereParams.Add(New OleDb.OleDbParameter("@area", Me.frm_PreReport.ComboBox3.Text))

                    End If

                End If
            End If


            ' The company filter works the same way: it is used only when its group box is shown
            ' and a specific company is chosen.
            If Me.frm_PreReport.GroupBox2.Visible = True Then
                If Me.frm_PreReport.Cmb_Company.Text <> "सर्व" Then
                    whereclause = whereclause & " and comp_name=?"
                    whereParams.Add(New OleDb.OleDbParameter("@comp_name", Me.frm_PreReport.Cmb_Company.Text))
                End If
            End If

            ' The set type is matched against SanchPrakar, again skipped for "सर्व" or when the
            ' group box is hidden.
            If Me.frm_PreReport.GroupBox4.Visible Then
                If Me.frm_PreReport.cmb_SetType.Text <> "सर्व" Then
                    whereclause = whereclause & " and SanchPrakar=?"
                    whereParams.Add(New OleDb.OleDbParameter("@SanchPrakar", Me.frm_PreReport.cmb_SetType.Text))
                End If
            End If

            ' val() orders bill numbers as numbers, so "10" sorts after "9" rather than between
            ' "1" and "2"; IDate then orders rows with equal bill numbers.
            whereclause = whereclause & " order by val(BillNo), IDate"

            If whereclause = "" Then
                MessageBox.Show("काही तरी राहिले आहे.", "Blank Query")
                Me.Close()
                Exit Sub
            End If

            ' Fill adds the query's rows to whatever Table_Report already holds.
            con.Open()
            Dim cmdCrop As New OleDb.OleDbCommand(whereclause, con)
            cmdCrop.Parameters.AddRange(whereParams.ToArray())
            Adptr_Irrig.SelectCommand = cmdCrop
            Adptr_Irrig.Fill(Table_Report)

            con.Close()

            ' Three column sums are built from the loaded rows. tot_farm_area feeds total8a
            ' through total_amt, tot_gat_area feeds total712, and tot_areaunder_drip_irr feeds
            ' totalsinchan. A null or non-numeric cell adds 0, so values "1.5", null and "2" total
            ' 3.5.
            Dim total_amt As Double = 0
            Dim tot_gat_area As Double = 0
            Dim tot_areaunder_drip_irr As Double = 0

            For row_int As Integer = 0 To Table_Report.Rows.Count - 1
                Dim tot_gat_area_Temp As Double = 0
                Dim valueTot_gat_area = Table_Report.Rows(row_int)("tot_farm_area")

                If Not valueTot_gat_area Is DBNull.Value Then
                    If Double.TryParse(valueTot_gat_area.ToString(), tot_gat_area_Temp) Then
                        total_amt += tot_gat_area_Temp
                    End If
                End If

                Dim tot_gat_area_Temp2 As Double = 0
                Dim valueTot_gat_area2 = Table_Report.Rows(row_int)("tot_gat_area")

                If Not valueTot_gat_area2 Is DBNull.Value Then
                    If Double.TryParse(valueTot_gat_area2.ToString(), tot_gat_area_Temp2) Then
                        ' When the text does not parse, the temporary stays 0, so that row adds
                        ' nothing to the sum.
                        tot_gat_area_Temp2 = Convert.ToDouble(valueTot_gat_area2)
                    End If
                End If

                tot_gat_area += tot_gat_area_Temp2

                Dim tot_areaunder_drip_irr_Temp2 As Double = 0
                Dim valuep_areaunder_drip_irr2 = Table_Report.Rows(row_int)("tot_areaunder_drip_irr")


                If Not valuep_areaunder_drip_irr2 Is DBNull.Value Then
                    If Double.TryParse(valuep_areaunder_drip_irr2.ToString(), tot_areaunder_drip_irr_Temp2) Then
                        tot_areaunder_drip_irr_Temp2 = Convert.ToDouble(valuep_areaunder_drip_irr2)
                    End If

                End If

                tot_areaunder_drip_irr += tot_areaunder_drip_irr_Temp2

            Next row_int

            ' N2 formats with group separators and two decimals under the current culture; for
            ' example 1234.5 becomes "1,234.50" with a comma-separated culture.
            Tot8A = total_amt.ToString("N2")
            Tot712 = tot_gat_area.ToString("N2")
            TotSancheik = tot_areaunder_drip_irr.ToString("N2")

            ' "DataSet1" has to match the dataset name inside each RDLC bound to this branch, or
            ' the report finds no data.
            Dim rds As New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", Table_Report)
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(rds)

        End If


        ' Any Tag containing "रजिस्टर" comes here, including the extra receipt register, which
        ' takes its own query and fill path below.
        If Me.Tag.ToString.Contains("रजिस्टर") Or Me.Tag = "परिशिष्ट - इ" Then
            Dim whereParams As New List(Of OleDb.OleDbParameter)
            If Me.Tag = "एक्स्ट्रा जमा पावती रजिस्टर" Then
                ' Extra receipts come from Extra_Rcpt, filtered on RDate with the same
                ' from/to-plus-one-day range, and are loaded as they are.
                whereclause = "SELECT * FROM Extra_Rcpt WHERE RDate >= #" & Me.frm_PreReport.DateTimePicker1.Value.ToString("yyyy-MM-dd") & "# AND RDate < #" & Me.frm_PreReport.DateTimePicker2.Value.AddDays(1).ToString("yyyy-MM-dd") & "# and Dukan_name=?"
                whereParams.Add(New OleDb.OleDbParameter("@Dukan_name", mdiForm.cmbDealer.Text))
            Else
                ' All other registers read Irrig for the dealer and date range, and the Tag then
                ' adds the ProjectType condition.
                whereclause = "SELECT * FROM Irrig WHERE IDate >= #" & Me.frm_PreReport.DateTimePicker1.Value.ToString("yyyy-MM-dd") & "# AND IDate < #" & Me.frm_PreReport.DateTimePicker2.Value.AddDays(1).ToString("yyyy-MM-dd") & "# and Dukan_name=?"
                whereParams.Add(New OleDb.OleDbParameter("@Dukan_name", mdiForm.cmbDealer.Text))

                If Me.Tag = "कोटेशन रजिस्टर" Then
                    whereclause = whereclause & " and Irrig.ProjectType='कोटेशन'"

                ElseIf Me.Tag = "सबसिडी प्रकरणे रजिस्टर" Then
                    whereclause = whereclause & " and Irrig.ProjectType='सबसिडी प्रकरणे'"

                ElseIf Me.Tag = "खरेदी डिलीव्हरी चलन रजिस्टर" Then
                    ' With ChkbNonISI checked, rows of every nonisiOn value are included;
                    ' unchecked, only rows with nonisiOn = 0 are kept.
                    If Me.frm_PreReport.ChkbNonISI.Checked Then
                        whereclause = whereclause & " and Irrig.ProjectType='खरेदी डिलीव्हरी चलन'"
                    Else
                        whereclause = whereclause & " and Irrig.ProjectType='खरेदी डिलीव्हरी चलन' and nonisiOn=0"
                    End If

                ElseIf Me.Tag = "किरकोळ विक्री रजिस्टर" Then
                    If Me.frm_PreReport.ChkbNonISI.Checked Then
                        whereclause = whereclause & " and Irrig.ProjectType='किरकोळ विक्री'"
                    Else
                        whereclause = whereclause & " and Irrig.ProjectType='किरकोळ विक्री' and nonisiOn=0"

                    End If
                ElseIf Me.Tag = "परिशिष्ट - इ" Then
                    ' For परिशिष्ट - इ, retail rows are included only when ChkbIncRetailSale is
                    ' checked. With ChkbNonISI unchecked, the nonisiOn = 0 condition limits only
                    ' those retail rows, and subsidy rows are never filtered on nonisiOn here.
                    If Me.frm_PreReport.ChkbNonISI.Checked Then
                        If Me.frm_PreReport.ChkbIncRetailSale.Checked Then
                            whereclause = whereclause & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or Irrig.ProjectType = 'किरकोळ विक्री' )"
                        Else
                            whereclause = whereclause & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' )"
                        End If
                    Else
                        If Me.frm_PreReport.ChkbIncRetailSale.Checked Then
                            whereclause = whereclause & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे' or (Irrig.ProjectType = 'किरकोळ विक्री'  and  Irrig.nonisiOn = 0))"
                        Else
                            whereclause = whereclause & " and (Irrig.ProjectType = 'सबसिडी प्रकरणे')"
                        End If
                    End If

                End If

                ' The set-type filter is added after the ProjectType condition, so its parameter
                ' comes second, after the dealer name.
                If Me.frm_PreReport.GroupBox4.Visible Then
                    If Me.frm_PreReport.cmb_SetType.Text <> "सर्व" Then
                        whereclause = whereclause & " and Irrig.SanchPrakar=?"
                        whereParams.Add(New OleDb.OleDbParameter("@SanchPrakar", Me.frm_PreReport.cmb_SetType.Text))
                    End If
                End If

                ' Rows are ordered by numeric BillNo, then Bill_No, then date.
                whereclause = whereclause & " order by val(Irrig.BillNo), Irrig.Bill_No,  Irrig.IDate"
            End If

            If whereclause = "" Then
                MessageBox.Show("काही तरी राहिले आहे.", "Blank Query")
                Me.Close()
                Exit Sub
            End If

            ' The extra receipt register is bound as queried, with no per-bill calculation.
            If Me.Tag = "एक्स्ट्रा जमा पावती रजिस्टर" Then
                con.Open()
                Dim cmdCrop As New OleDb.OleDbCommand(whereclause, con)
                cmdCrop.Parameters.AddRange(whereParams.ToArray())
                Adptr_Irrig.SelectCommand = cmdCrop
                Adptr_Irrig.Fill(Table_Report)

                con.Close()

            Else
                ' Report2 is emptied first. The select at the end of this block therefore returns
                ' no rows and only gives Table_Report Report2's generic Field columns, which the
                ' loop fills by hand.
                Dim str As String = "DELETE FROM Report2"
                Using cmd As New OleDb.OleDbCommand(str, con)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                End Using

                con.Open()
                Dim cmdCrop As New OleDb.OleDbCommand(whereclause, con)
                cmdCrop.Parameters.AddRange(whereParams.ToArray())

                Adptr_Irrig.SelectCommand = cmdCrop
                ' Irrig_Table holds the matched sales rows that drive the loop; Table_Report
                ' receives the built rows.
                Adptr_Irrig.Fill(Irrig_Table)
                con.Close()

                Dim str11 As String = "select * FROM Report2"
                con.Open()
                Dim cmd11 As New OleDb.OleDbCommand(str11, con)
                Adptr_Irrig.SelectCommand = cmd11
                Adptr_Irrig.Fill(Table_Report)
                con.Close()

                Dim Bill_Amount As Double
                Dim tot_bill_amt As Double
                Dim r_t As DataRow

                ' Each Irrig row becomes one report row. tot_bill_amt is reset for every bill so
                ' that a bill with no Bill lines shows zero tax.
                For Each dr As DataRow In Irrig_Table.Rows
                    tot_bill_amt = 0
                    Dim str_bill As String
                    ' Under composition the query sums Amt*100/101, but that result is replaced
                    ' below, where the tax is derived from Bill_Amt instead.
                    If mdiForm.ChkComposition.Checked = True Then
                        str_bill = "select sum(Amt*100/101) from Bill where Bill_No=?"
                    Else
                        ' Otherwise the tax is the sum of each line's Amt*GST_Rate/100; lines of
                        ' 1000 at 12 and 500 at 18 give 120 + 90 = 210.
                        str_bill = "select sum(Amt*GST_Rate/100) from Bill where Bill_No=?"

                    End If
                    con.Open()
                    Using cmd As New OleDb.OleDbCommand(str_bill, con)
                        cmd.Parameters.AddWithValue("@Bill_No", dr("Bill_No"))

                        Dim value = cmd.ExecuteScalar()

                        ' Check if the value is not DBNull before converting it to a double
                        If value IsNot DBNull.Value Then
                            tot_bill_amt = Convert.ToDouble(value)
                        End If
                    End Using
                    con.Close()

                    r_t = Table_Report.NewRow
                    ' DirectCast needs IDate to hold a Date value. It is written as dd/MM/yyyy
                    ' text so the report shows a fixed layout whatever the machine culture.
                    r_t("Field1") = (DirectCast(dr("IDate"), Date)).ToString("dd/MM/yyyy")
                    r_t("Field2") = dr("BillNo")
                    r_t("Field3") = dr("farmer_name")
                    r_t("Field4") = dr("Village")
                    r_t("Field5") = dr("taluka")
                    r_t("Field6") = dr("FarmerMobile")
                    r_t("Field7") = dr("SanchPrakar")
                    r_t("Field8") = dr("AdharCardNo")
                    r_t("Field9") = dr("Shivar")
                    r_t("Field10") = dr("tot_areaunder_drip_irr")

                    ' Discount and installation charges are rounded to two places through
                    ' late-bound Math.Round on the column values.
                    r_t("Field16") = Math.Round(dr("disc"), 2)
                    r_t("Field17") = Math.Round(dr("Inst_Charges"), 2)

                    ' Composition treats Bill_Amt as including 1%: 10100 gives a base of 10000 and
                    ' a tax of 100. Otherwise the base is Bill_Amt minus the summed tax, so 1710
                    ' with tax 210 gives 1500.
                    If mdiForm.ChkComposition.Checked = True Then
                        Bill_Amount = dr("Bill_Amt") * 100 / 101
                        tot_bill_amt = dr("Bill_Amt") - Bill_Amount
                    Else
                        Bill_Amount = dr("Bill_Amt") - tot_bill_amt
                    End If
                    r_t("Field18") = Math.Round(Bill_Amount, 2)
                    ' The tax is split into two equal halves for Field19 and Field20; a tax of 210
                    ' shows 105 in each.
                    r_t("Field19") = Math.Round(tot_bill_amt / 2, 2)
                    r_t("Field20") = Math.Round(tot_bill_amt / 2, 2)
                    r_t("Field21") = dr("Bill_Amt")
                    r_t("Field15") = dr("Pur_Party")
                    Table_Report.Rows.Add(r_t)
                Next   'Irrig_Table 

            End If

            ' Both the directly loaded extra receipts and the built rows are bound under the same
            ' dataset name.
            Dim rds As New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", Table_Report)
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(rds)


        End If

        ' Stock reports and घोषवारा start by clearing Report2, and then exactly one builder is
        ' called for an exactly matching Tag. A Tag that contains "Stock Re" but matches none of
        ' these calls no builder.
        If Me.Tag.ToString.Contains("Stock Re") Or Me.Tag = "घोषवारा" Then
            Dim str As String = "DELETE FROM Report2"
            Using cmd As New OleDb.OleDbCommand(str, con)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End Using

            If Me.Tag = "48 - Columns Stock Report" Then
                StockReport48()
            End If
            If Me.Tag = "42 - Columns Stock Report (Sprinkler)" Then
                StockReport42()
            End If
            If Me.Tag = "41 - Columns Stock Report" Then
                StockReport41()
            End If
            If Me.Tag = "39 - Columns Stock Report" Then
                StockReport39()
            End If
            If Me.Tag = "Parishishta - 17 Stock Register" Then
                Parishishta17()
            End If
            If Me.Tag = "28 - Columns Stock Report" Then
                StockReport28()
            End If
            If Me.Tag = "Item-wise Stock Report" Then
                Item_wiseStockReport()
            End If
            If Me.Tag = "घोषवारा" Then
                ghoshwara()
            End If

            ' The default view is bound rather than the table itself, so any sort or row filter
            ' set on that view applies to what the report shows.
            Dim rds As New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", Table_Report.DefaultView)

            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(rds)

        End If


        ' Getsubsidydata runs first, and Report2 is read only after it returns. For प्रपत्र - इ
        ' Report2 is not read, and Table_Report is bound as it stands after the call.
        If Me.Tag = "प्रपत्र - क" Or Me.Tag = "प्रपत्र - ड" Or Me.Tag = "प्रपत्र - इ" Or
            Me.Tag = "परिशिष्ट - अ" Or Me.Tag = "परिशिष्ट - ब" Or Me.Tag = "परिशिष्ट - क" Or Me.Tag = "परिशिष्ट १६ - अ" Or Me.Tag = "परिशिष्ट १६ - ब" Or Me.Tag = "परिशिष्ट - ड" Then
            Getsubsidydata()
            If Me.Tag <> "प्रपत्र - इ" Then
                whereclause = "SELECT * FROM Report2"

                con.Open()
                Dim cmdReport As New OleDb.OleDbCommand(whereclause, con)
                Adptr_Irrig.SelectCommand = cmdReport
                Adptr_Irrig.Fill(Table_Report)
                con.Close()
            End If

            Dim rds1 As New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", Table_Report)
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(rds1)
        End If

        ' परिशिष्ट १६ - क follows the same order: the builder runs, then Report2 is read into
        ' Table_Report and bound.
        If Me.Tag = "परिशिष्ट १६ - क" Then
            GetParishisht16C()

            whereclause = "SELECT * FROM Report2"

            con.Open()
            Dim cmdReport As New OleDb.OleDbCommand(whereclause, con)
            Adptr_Irrig.SelectCommand = cmdReport
            Adptr_Irrig.Fill(Table_Report)
            con.Close()

            Dim rds1 As New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", Table_Report)
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(rds1)
        End If


        ' One of three builders is called for the Tag, and afterwards Report2 is read and bound
        ' the same way for all three.
        If Me.Tag = "Supervisor-wise File Status" Or Me.Tag = "Table-wise File Status" Or Me.Tag = "साठा नोंदवही तपासणी प्रमाणपत्र" Then
            If Me.Tag = "Supervisor-wise File Status" Then
                GetSupervisorData()
            End If
            If Me.Tag = "Table-wise File Status" Then
                GetFileStatusData()
            End If
            If Me.Tag = "साठा नोंदवही तपासणी प्रमाणपत्र" Then
                GetSathanondData()
            End If

            whereclause = "SELECT * FROM Report2"

            con.Open()
            Dim cmdReport As New OleDb.OleDbCommand(whereclause, con)
            Adptr_Irrig.SelectCommand = cmdReport
            Adptr_Irrig.Fill(Table_Report)
            con.Close()

            Dim rds1 As New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", Table_Report)
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(rds1)
        End If


        ' The Tag maps to an RDLC file under appPath\Reports by exact match. A Tag not listed
        ' leaves ReportPath unchanged. The data sources bound above must fit the dataset that file
        ' declares.
        Select Case Me.Tag

            Case "अनुदान प्रस्ताव यादी १"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\PrastavReport1.rdlc"
            Case "अनुदान प्रस्ताव यादी २"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\PrastavReport2.rdlc"
            Case "अनुदान प्रस्ताव यादी ३"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\PrastavReport3.rdlc"
            Case "अनुदान प्रस्ताव यादी ४"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\PrastavReport4.rdlc"
            Case "प्रपत्र - क"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\Prapatra-C.rdlc"
            Case "प्रपत्र - ड"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\Prapatra-D.rdlc"
            Case "प्रपत्र - इ"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\Prapatra-E.rdlc"
            Case "परिशिष्ट - अ"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\Parishishta-A.rdlc"
            Case "कोटेशन रजिस्टर"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\Reg_Quot.rdlc"
            Case "परिशिष्ट - ९"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\Parishishta-9.rdlc"
            Case "परिशिष्ट - २२"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\Parishishta-22.rdlc"
            Case "सबसिडी प्रकरणे रजिस्टर"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\Reg_SubsidyPrastav.rdlc"
            Case "खरेदी डिलीव्हरी चलन रजिस्टर"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\Reg_KharediChalan.rdlc"
            Case "किरकोळ विक्री रजिस्टर"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\Reg_RetailVikrirdlc.rdlc"
            Case "एक्स्ट्रा जमा पावती रजिस्टर"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\Reg_ExtraRec.rdlc"
            Case "परिशिष्ट - ब"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\Parishishta-B.rdlc"
            Case "परिशिष्ट - क"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\Parishishta-C.rdlc"
            Case "परिशिष्ट १६ - अ"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\Parishishta-16A.rdlc"
            Case "परिशिष्ट - ड"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\Parishishta-D.rdlc"
            Case "परिशिष्ट १६ - ब"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\Parishishta-16B.rdlc"
            Case "परिशिष्ट १६ - क"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\Parishishta-16C.rdlc"
            Case "परिशिष्ट - इ"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\Parishishta-E.rdlc"
            Case "48 - Columns Stock Report"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\48_Column_Stock_Report.rdlc"
            Case "घोषवारा"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\Ghoshwara_Report.rdlc"
            Case "42 - Columns Stock Report (Sprinkler)"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\42_Column_Stack_Report.rdlc"
            Case "41 - Columns Stock Report"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\41_Column_Stack_Report.rdlc"
            Case "39 - Columns Stock Report"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\39_Column_Stock_Report.rdlc"
            Case "Parishishta - 17 Stock Register"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\Parishista-17.rdlc"
            Case "28 - Columns Stock Report"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\28_Column_Stock_Report.rdlc"
            Case "Item-wise Stock Report"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\Item_wise_Stock_Report.rdlc"
            Case "Supervisor-wise File Status"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\Supervisor_wise_Status.rdlc"
            Case "Table-wise File Status"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\FileStatus_wise.rdlc"
            Case "साठा नोंदवही तपासणी प्रमाणपत्र"
                ReportViewer1.LocalReport.ReportPath = appPath + "\Reports\SathaNondPramanpatra.rdlc"

        End Select

        ' The same full parameter list is sent for every report, whatever it uses. The totals for
        ' area, GST and amounts are strings that stay " " or whatever earlier code set, and the
        ' third argument marks each parameter visible.
        Dim param() As Microsoft.Reporting.WinForms.ReportParameter = {New Microsoft.Reporting.WinForms.ReportParameter("dealername", prmDealer, True), New Microsoft.Reporting.WinForms.ReportParameter("companyname", prmCompany, True),
                               New Microsoft.Reporting.WinForms.ReportParameter("itemname", prmItemName, True), New Microsoft.Reporting.WinForms.ReportParameter("areatype", prmAreaType, True),
                               New Microsoft.Reporting.WinForms.ReportParameter("areaname", prmAreaName, True),
                               New Microsoft.Reporting.WinForms.ReportParameter("iyear", prmYear, True), New Microsoft.Reporting.WinForms.ReportParameter("imonth", prmMonth, True), New Microsoft.Reporting.WinForms.ReportParameter("timetype", prmTimeType, True),
                               New Microsoft.Reporting.WinForms.ReportParameter("total8a", Tot8A, True),
                               New Microsoft.Reporting.WinForms.ReportParameter("total712", Tot712, True),
                                New Microsoft.Reporting.WinForms.ReportParameter("totalsinchan", TotSancheik, True), New Microsoft.Reporting.WinForms.ReportParameter("sanchprakar", Me.frm_PreReport.cmb_SetType.Text, True),
                                    New Microsoft.Reporting.WinForms.ReportParameter("shop_full_address", dealer_r_Add, True),
                                    New Microsoft.Reporting.WinForms.ReportParameter("dealerjurisd", dealer_Jurisd, True),
                                    New Microsoft.Reporting.WinForms.ReportParameter("dealerdist", Dealer_Dist, True),
                                    New Microsoft.Reporting.WinForms.ReportParameter("GST_noofdealer", dealerGSt_No, True),
                                    New Microsoft.Reporting.WinForms.ReportParameter("superwiser", prmSuperwiser, True),
                                    New Microsoft.Reporting.WinForms.ReportParameter("filestatus", prmfilestatus, True),
                                    New Microsoft.Reporting.WinForms.ReportParameter("fdate", datefrom, True),
                                    New Microsoft.Reporting.WinForms.ReportParameter("ldate", dateto, True),
                                    New Microsoft.Reporting.WinForms.ReportParameter("totgst", totgst, True),
                                    New Microsoft.Reporting.WinForms.ReportParameter("totamt", totamt, True), New Microsoft.Reporting.WinForms.ReportParameter("tot_net", tot_net, True), New Microsoft.Reporting.WinForms.ReportParameter("tot_cgst", tot_cgst, True), New Microsoft.Reporting.WinForms.ReportParameter("tot_sgst", tot_sgst, True), New Microsoft.Reporting.WinForms.ReportParameter("tot_Gross", tot_Gross, True)}
        ' Parameters are set one at a time, so a parameter undefined in the chosen RDLC fails only
        ' its own call. The LocalProcessingException is caught and ignored, and the loop goes on
        ' to the next parameter.
        For i As Integer = 0 To param.Length - 1
            Try
                Me.ReportViewer1.LocalReport.SetParameters(param(i))

            Catch reportException As Microsoft.Reporting.WinForms.LocalProcessingException
                If reportException.[GetType]() = GetType(Microsoft.Reporting.WinForms.LocalProcessingException) Then
                    Dim message As String = reportException.Message
                    If message.Contains("An attempt was made To Set a report parameter") AndAlso message.Contains("that Is Not defined In this report.") Then
                    End If
                End If
            End Try

        Next

        ' External images are allowed in the report, and margins are set to zero before the page
        ' settings are applied to the viewer.
        Me.ReportViewer1.LocalReport.EnableExternalImages = True
        Dim pgsetup As New System.Drawing.Printing.PageSettings
        pgsetup.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        Me.ReportViewer1.SetPageSettings(pgsetup)

        ' RefreshReport renders with the data sources, report path and parameters set above, so
        ' all of those must be in place before this call.
        ReportViewer1.RefreshReport()
    End Sub

End Class
