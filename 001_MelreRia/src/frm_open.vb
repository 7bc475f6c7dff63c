' Lets the user pick one saved record of a dealer and hand it to the MDIParent1 window for
' editing. The trimmed lblTitle text picks the table (Extra_Rcpt, CashPmnt or Irrig) and the
' filters. Load lists the years that have records, and each change of year or company calls
' onchangeyear, which refills DataGridView1 and sets column visibility, headers, order and widths
' for that title. OpenFile copies the chosen row's key onto the parent, calls its openfile and
' closes this form. All database work goes through the shared connection con, which each step
' opens and closes, and onchangeyear does nothing while con is open.
Imports System.Data.OleDb
Imports System.Data.SqlClient



Public Class frm_open
    ''' <summary>
    ''' The adapters live on the form and get a new SelectCommand before each Fill. ds_Year and
    ''' ds_Comp are cleared before refilling so rows from an earlier load do not pile up.
    ''' </summary>
    Dim Adptr_Irrigation As New OleDbDataAdapter
    Dim Adptr_Year As New OleDbDataAdapter
    Dim Adptr_Comp As New OleDbDataAdapter
    Dim ds_Year As New DataSet
    Dim ds_Comp As New DataSet

    ''' <summary>
    ''' Shared counters: n1 and n2 hold the last row index of the company and year tables, and n
    ''' holds the last grid row. i is the loop variable reused by both loops in Load and by the
    ''' width sum in onchangeyear.
    ''' </summary>
    Dim n, n1, n2, i As Integer


    ''' <summary>
    ''' Builds the year query for the current title, fills the company list for titles that filter
    ''' by company, then fills the year list or closes the form when there is nothing to open. While
    ''' con is open, setting cmb_Company.SelectedIndex fires onchangeyear, which returns at once.
    ''' The grid is first filled only when cmb_Year.SelectedIndex is set after con.Close.
    ''' </summary>
    Private Sub frm_open_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The parent is taken as the first open MDIParent1 form, and its cmb_Yojna is read right
        ' away.
        Dim frm As MDIParent1 = Application.OpenForms.OfType(Of MDIParent1)().FirstOrDefault()
        Dim MyCommand As New Data.OleDb.OleDbCommand
        Dim Rcd_Cmd As New Data.OleDb.OleDbCommand

        Panel7.Visible = False
        Panel1.Height = 48
        Dim My_Yojna As String = ""
        ' An empty scheme combo on the parent falls back to "महा DBT", so the Yojna parameter is
        ' never empty.
        If frm.cmb_Yojna.Text = "" Then My_Yojna = "महा DBT" Else My_Yojna = frm.cmb_Yojna.Text


        ' My_Title is used only in the message shown when the dealer has no records.
        Dim My_Title As String = Trim(lblTitle.Text)

        con.Open()
        MyCommand.Connection = con
        btn_Report.Visible = False
        ' OLE DB uses positional ? markers, so parameters must be added in the same order as the
        ' markers; the @ names are ignored. Each branch returns one row per IYear that has at
        ' least one record for this dealer.
        If Trim(lblTitle.Text) = "एक्स्ट्रा जमा पावती" Then
            MyCommand.CommandText = "SELECT IYear, COUNT(*) as CountYear FROM Extra_Rcpt where Dukan_name=? GROUP BY IYear HAVING COUNT(*) > 0"
            MyCommand.Parameters.AddWithValue("@Dukan_name", lbl_Dealer.Text)
        ElseIf Trim(lblTitle.Text) = "कॅश व्हाउचर" Then
            MyCommand.CommandText = "SELECT IYear, COUNT(*) as CountYear FROM CashPmnt where Dukan_name=? GROUP BY IYear HAVING COUNT(*) > 0"
            MyCommand.Parameters.AddWithValue("@Dukan_name", lbl_Dealer.Text)
        ElseIf Trim(lblTitle.Text) = "किरकोळ विक्री" Or Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
            MyCommand.CommandText = "SELECT IYear, COUNT(*) as CountYear FROM Irrig where ProjectType=? and Dukan_name=? GROUP BY IYear HAVING COUNT(*) > 0"
            MyCommand.Parameters.AddWithValue("@ProjectType", lblTitle.Text)
            MyCommand.Parameters.AddWithValue("@Dukan_name", lbl_Dealer.Text)
        Else
            ' This is the default branch for the other Irrig titles. Rows whose Yojna is blank or
            ' NULL count for every scheme. Only this branch adds the scheme name to My_Title and
            ' shows btn_Report.
            MyCommand.CommandText = "SELECT IYear, COUNT(*) as CountYear FROM Irrig where ProjectType=? and Dukan_name=? and (Yojna=? OR Yojna='' OR Yojna IS NULL) GROUP BY IYear HAVING COUNT(*) > 0"
            MyCommand.Parameters.AddWithValue("@ProjectType", lblTitle.Text)
            MyCommand.Parameters.AddWithValue("@Dukan_name", lbl_Dealer.Text)
            MyCommand.Parameters.AddWithValue("@Yojna", My_Yojna)
            My_Title = My_Title & "-" & lbl_Yojna.Text
            btn_Report.Visible = True
        End If

        ' Titles that can be filtered by company get the extra Panel7 row, and Panel1 grows from
        ' 48 to 78 to make room for it.
        If Trim(lblTitle.Text) = "कोटेशन" Or Trim(lblTitle.Text) = "किरकोळ विक्री" Or Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Or Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Then
            Panel7.Visible = True
            Panel1.Height = 78

            Rcd_Cmd.Connection = con
            Rcd_Cmd.CommandText = "SELECT distinct company_name FROM default_company_trans"

            Adptr_Comp.SelectCommand = Rcd_Cmd
            ds_Comp.Clear()
            ' Company names are added last row first, after a leading "All", and a blank entry
            ' goes at the end. Selecting "All" at index 0 makes the first grid load unfiltered.
            ' For example, rows A, B give the items All, B, A, "".
            Adptr_Comp.Fill(ds_Comp, "default_company_trans")
            cmb_Company.Items.Clear()
            cmb_Company.Items.Add("All")
            n1 = ds_Comp.Tables("default_company_trans").Rows.Count - 1
            If ds_Comp.Tables("default_company_trans").Rows.Count > 0 Then
                For i = n1 To 0 Step -1
                    cmb_Company.Items.Add(ds_Comp.Tables("default_company_trans").Rows(i)("company_name").ToString)
                Next
            End If

            cmb_Company.Items.Add("")
            cmb_Company.SelectedIndex = 0
        End If

        Adptr_Year.SelectCommand = MyCommand
        ds_Year.Clear()
        ' This runs on the still-open con, after the company query.
        Adptr_Year.Fill(ds_Year, "Year")

        n2 = ds_Year.Tables("Year").Rows.Count - 1

        con.Close()
        ' With no year rows the dealer has no records for this title. The message names the dealer
        ' and My_Title, and the form closes before the grid is ever filled.
        If ds_Year.Tables("Year").Rows.Count = 0 Then
            MessageBox.Show(lbl_Dealer.Text & " ह्या डीलर चे" & vbCrLf & My_Title & " चे कोणतेही रेकॉर्ड बनविलेले नाही.", Me.Text)
            Me.Close()
        Else
            cmb_Year.Items.Clear()
            If ds_Year.Tables("Year").Rows.Count > 0 Then
                ' Years are listed in reverse of the order the query returns them. Selecting index
                ' 0 raises SelectedIndexChanged, and that is what loads the grid now that con is
                ' closed.
                For i = n2 To 0 Step -1
                    cmb_Year.Items.Add(ds_Year.Tables("Year").Rows(i)("IYear").ToString)
                Next
            End If
            If cmb_Year.Items.Count > 0 Then
                cmb_Year.SelectedIndex = 0
            Else
                onchangeyear()
            End If

        End If


    End Sub

    ''' <summary>
    ''' Each new year reloads the grid through onchangeyear.
    ''' </summary>
    Private Sub cmb_Year_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Year.SelectedIndexChanged

        onchangeyear()
    End Sub
    ''' <summary>
    ''' Rebuilds the grid for the selected year, and the company where used, then styles it,
    ''' restores the selected row and sizes the form. The guard returns while con is open, which
    ''' happens during Load's company selection, so the nested call never opens con a second time.
    ''' </summary>
    Private Sub onchangeyear()

        If con.State = ConnectionState.Open Then Exit Sub

        Dim frm As MDIParent1 = Application.OpenForms.OfType(Of MDIParent1)().FirstOrDefault()
        Dim ds1 As New DataSet

        Dim MyCommand As New Data.OleDb.OleDbCommand
        ' Clearing the source first removes the previous table from the grid before the new query
        ' runs.
        DataGridView1.DataSource = Nothing

        Dim My_Yojna As String = ""
        If frm.cmb_Yojna.Text = "" Then My_Yojna = "महा DBT" Else My_Yojna = frm.cmb_Yojna.Text

        If Trim(lblTitle.Text) = "एक्स्ट्रा जमा पावती" Then
            MyCommand.CommandText = "Select * from Extra_Rcpt where Dukan_name=? and Iyear=? Order by Ref_No"
            MyCommand.Parameters.AddWithValue("@Dukan_name", lbl_Dealer.Text)
            MyCommand.Parameters.AddWithValue("@Iyear", cmb_Year.Text)
        ElseIf Trim(lblTitle.Text) = "कॅश व्हाउचर" Then
            MyCommand.CommandText = "Select * from CashPmnt where Dukan_name=? and Iyear=? Order by Ref_No"
            MyCommand.Parameters.AddWithValue("@Dukan_name", lbl_Dealer.Text)
            MyCommand.Parameters.AddWithValue("@Iyear", cmb_Year.Text)
        ElseIf Trim(lblTitle.Text) = "किरकोळ विक्री" Or Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then

            ' For these titles the company filter adds comp_name=?, and "All" leaves it out. The
            ' WHERE text is kept in rcd so the ORDER BY can differ per title.
            Dim rcd As String
            If cmb_Company.Text = "All" Then
                rcd = "Select * from Irrig where Dukan_name=? and Iyear=? and  ProjectType=?"
                MyCommand.Parameters.AddWithValue("@Dukan_name", lbl_Dealer.Text)
                MyCommand.Parameters.AddWithValue("@Iyear", cmb_Year.Text)
                MyCommand.Parameters.AddWithValue("@ProjectType", lblTitle.Text)
            Else
                rcd = "Select * from Irrig where Dukan_name=? and Iyear=? and  ProjectType=? and comp_name=?"
                MyCommand.Parameters.AddWithValue("@Dukan_name", lbl_Dealer.Text)
                MyCommand.Parameters.AddWithValue("@Iyear", cmb_Year.Text)
                MyCommand.Parameters.AddWithValue("@ProjectType", lblTitle.Text)
                MyCommand.Parameters.AddWithValue("@comp_name", cmb_Company.Text)
            End If

            If Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
                ' Formatting IDate as yyyy-mm-dd text makes the string order chronological, with
                ' Bill_No breaking ties within a day.
                MyCommand.CommandText = rcd & " order by Format(IDate, 'yyyy-mm-dd'), Bill_No"
            Else
                ' val(BillNo) sorts by numeric value, so bill 9 comes before bill 10, where plain
                ' text order would put "10" first.
                MyCommand.CommandText = rcd & " Order by val(BillNo)"
            End If
        Else
            ' Here the form's Tag decides, not the title. A "कोटेशन" tag drops the scheme filter
            ' entirely. Any other tag keeps Yojna=?, with blank or NULL Yojna also matching.
            If Tag = "कोटेशन" Then


                If cmb_Company.Text = "All" Then
                    MyCommand.CommandText = "Select * from Irrig where Dukan_name=? and Iyear=? and  ProjectType=?" &
                                       " Order by val(BillNo)"
                    MyCommand.Parameters.AddWithValue("@Dukan_name", lbl_Dealer.Text)
                    MyCommand.Parameters.AddWithValue("@Iyear", cmb_Year.Text)
                    MyCommand.Parameters.AddWithValue("@ProjectType", lblTitle.Text)
                Else
                    MyCommand.CommandText = "Select * from Irrig where Dukan_name=? and Iyear=? and  ProjectType=?" &
                                       "  and comp_name=? Order by val(BillNo)"
                    MyCommand.Parameters.AddWithValue("@Dukan_name", lbl_Dealer.Text)
                    MyCommand.Parameters.AddWithValue("@Iyear", cmb_Year.Text)
                    MyCommand.Parameters.AddWithValue("@ProjectType", lblTitle.Text)
                    MyCommand.Parameters.AddWithValue("@comp_name", cmb_Company.Text)
                End If

            Else
                If cmb_Company.Text = "All" Then
                    MyCommand.CommandText = "Select * from Irrig where Dukan_name=? and Iyear=? and  ProjectType=?" &
                                       " and (Yojna=? OR Yojna='' OR Yojna IS NULL) Order by val(BillNo)"
                    MyCommand.Parameters.AddWithValue("@Dukan_name", lbl_Dealer.Text)
                    MyCommand.Parameters.AddWithValue("@Iyear", cmb_Year.Text)
                    MyCommand.Parameters.AddWithValue("@ProjectType", lblTitle.Text)
                    MyCommand.Parameters.AddWithValue("@Yojna", My_Yojna)
                Else
                    MyCommand.CommandText = "Select * from Irrig where Dukan_name=? and Iyear=? and  ProjectType=?" &
                                       " and (Yojna=? OR Yojna='' OR Yojna IS NULL) and comp_name=? Order by val(BillNo)"
                    MyCommand.Parameters.AddWithValue("@Dukan_name", lbl_Dealer.Text)
                    MyCommand.Parameters.AddWithValue("@Iyear", cmb_Year.Text)
                    MyCommand.Parameters.AddWithValue("@ProjectType", lblTitle.Text)
                    MyCommand.Parameters.AddWithValue("@Yojna", My_Yojna)
                    MyCommand.Parameters.AddWithValue("@comp_name", cmb_Company.Text)
                End If

            End If

        End If
        ds1.Clear()

        con.Open()
        MyCommand.Connection = con
        Adptr_Irrigation.SelectCommand = MyCommand
        ' The Fill goes into a fresh DataSet each time, and con is opened just for the Fill and
        ' closed right after.
        Adptr_Irrigation.Fill(ds1, "Records")
        con.Close()

        DataGridView1.DataSource = ds1.Tables("Records")


        ' Each column is visible only if its name is in the title's list. The test Not (name <> a
        ' And name <> b ...) Or name = y is true exactly when the name equals a listed value or y.
        ' For "Village" one inequality is false, so the And is false and Not makes it true. For a
        ' column named "Rate" every inequality is true, so Not gives false and the column is
        ' hidden. Titles that match no block keep every column.
        For Each DCOL As DataGridViewColumn In DataGridView1.Columns

            If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Then
                If Not (DCOL.Name <> "BillNo" And DCOL.Name <> "farmer_name" And DCOL.Name <> "IDate" And
                    DCOL.Name <> "Village" And DCOL.Name <> "taluka" And DCOL.Name <> "dist" And DCOL.Name <> "FarmerMobile" And DCOL.Name <> "BenificiaryId" And DCOL.Name <> "SanchPrakar") _
                    Or DCOL.Name = "Bill_Amt" Then
                    DCOL.Visible = True
                Else
                    DCOL.Visible = False
                End If

                ' The subsidy title then shows extra columns on top of the list above. This block
                ' only turns columns on, never off.
                If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Then
                    If Not (DCOL.Name <> "water_depth" And DCOL.Name <> "HName" And DCOL.Name <> "ApplicationId" And DCOL.Name <> "AdharCardNo") _
                    Or DCOL.Name = "tot_areaunder_drip_irr" Then
                        DCOL.Visible = True
                    End If
                End If
            End If

            If Trim(lblTitle.Text) = "किरकोळ विक्री" Then
                If Not (DCOL.Name <> "BillNo" And DCOL.Name <> "farmer_name" And DCOL.Name <> "IDate" And
                     DCOL.Name <> "Village" And DCOL.Name <> "taluka" And DCOL.Name <> "dist" And DCOL.Name <> "FarmerMobile" And DCOL.Name <> "SanchPrakar") _
                     Or DCOL.Name = "Bill_Amt" Then
                    DCOL.Visible = True
                Else
                    DCOL.Visible = False
                End If
            End If
            If Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
                If Not (DCOL.Name <> "BillNo" And DCOL.Name <> "Pur_Party" And DCOL.Name <> "IDate" And
                      DCOL.Name <> "Pur_Party_GSTN" And DCOL.Name <> "SanchPrakar") _
                   Or DCOL.Name = "Bill_Amt" Then
                    DCOL.Visible = True
                Else
                    DCOL.Visible = False
                End If
            End If
            If Trim(lblTitle.Text) = "एक्स्ट्रा जमा पावती" Then
                If Not (DCOL.Name <> "Ref_No" And DCOL.Name <> "farmer_name" And DCOL.Name <> "RDate" And
                    DCOL.Name <> "Village" And DCOL.Name <> "taluka" And DCOL.Name <> "dist" And DCOL.Name <> "FarmerMobile") _
                    Or DCOL.Name = "Rcpt_Amount" Then
                    DCOL.Visible = True
                Else
                    DCOL.Visible = False
                End If
            End If
            If Trim(lblTitle.Text) = "कॅश व्हाउचर" Then
                If Not (DCOL.Name <> "Ref_No" And DCOL.Name <> "VDate" And DCOL.Name <> "Exp_Name" And DCOL.Name <> "Paid_Amount") _
                   Or DCOL.Name = "Narration" Then
                    DCOL.Visible = True
                Else
                    DCOL.Visible = False
                End If
            End If


        Next

        ' The header, position and width settings name columns directly, so each named column must
        ' be present in the query result for the title that uses it.
        If Trim(lblTitle.Text) = "एक्स्ट्रा जमा पावती" Then
            DataGridView1.Columns("Ref_No").HeaderText = "जमा पा. क्र."
            DataGridView1.Columns("RDate").HeaderText = "दिनांक"
            DataGridView1.Columns("farmer_name").HeaderText = "शेतकऱ्याचे नांव"
            DataGridView1.Columns("Village").HeaderText = "गांव"
            DataGridView1.Columns("taluka").HeaderText = "तालुका"
            DataGridView1.Columns("dist").HeaderText = "जिल्हा"
            DataGridView1.Columns("FarmerMobile").HeaderText = "मो. नं."
            DataGridView1.Columns("Rcpt_Amount").HeaderText = "जमा रक्कम"

            DataGridView1.Columns("Rcpt_Amount").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DataGridView1.Columns("Rcpt_Amount").DefaultCellStyle.Format = "N2"

            ' DisplayIndex changes only the on-screen order. Cells(1) and Cells(44), used further
            ' down, still count by the table's column order.
            DataGridView1.Columns("Ref_No").DisplayIndex = 0
            DataGridView1.Columns("RDate").DisplayIndex = 1
            DataGridView1.Columns("farmer_name").DisplayIndex = 2
            DataGridView1.Columns("Village").DisplayIndex = 3
            DataGridView1.Columns("taluka").DisplayIndex = 4
            DataGridView1.Columns("dist").DisplayIndex = 5
            DataGridView1.Columns("FarmerMobile").DisplayIndex = 6
            DataGridView1.Columns("Rcpt_Amount").DisplayIndex = 7

            DataGridView1.Columns("Ref_No").Width = 80
            DataGridView1.Columns("RDate").Width = 100
            DataGridView1.Columns("farmer_name").Width = 200
            DataGridView1.Columns("Village").Width = 80
            DataGridView1.Columns("taluka").Width = 80
            DataGridView1.Columns("dist").Width = 80
            DataGridView1.Columns("FarmerMobile").Width = 90
            DataGridView1.Columns("Rcpt_Amount").Width = 80

        End If
        If Trim(lblTitle.Text) = "कॅश व्हाउचर" Then

            DataGridView1.Columns("Ref_No").HeaderText = "व्हाउचर नंबर"
            DataGridView1.Columns("VDate").HeaderText = "दिनांक"
            DataGridView1.Columns("Exp_Name").HeaderText = "खर्चाचे नांव"
            DataGridView1.Columns("Paid_Amount").HeaderText = "खर्च केलेली रक्कम"
            DataGridView1.Columns("Narration").HeaderText = "तपशील"

            DataGridView1.Columns("Paid_Amount").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DataGridView1.Columns("Paid_Amount").DefaultCellStyle.Format = "N2"

            DataGridView1.Columns("Ref_No").DisplayIndex = 0
            DataGridView1.Columns("VDate").DisplayIndex = 1
            DataGridView1.Columns("Exp_Name").DisplayIndex = 2
            DataGridView1.Columns("Paid_Amount").DisplayIndex = 3
            DataGridView1.Columns("Narration").DisplayIndex = 4

            DataGridView1.Columns("Ref_No").Width = 80
            DataGridView1.Columns("VDate").Width = 100
            DataGridView1.Columns("Exp_Name").Width = 200
            DataGridView1.Columns("Paid_Amount").Width = 80
            DataGridView1.Columns("Narration").Width = 100

        End If
        If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Then

            DataGridView1.Columns("BillNo").HeaderText = "बिल क्र."
            DataGridView1.Columns("IDate").HeaderText = "दिनांक"
            ' This dd/MM/yyyy is replaced further down, where every title other than receipts and
            ' vouchers gets dd-MM-yyyy for IDate, so only the later format is shown.
            DataGridView1.Columns("IDate").DefaultCellStyle.Format = "dd/MM/yyyy"

            DataGridView1.Columns("farmer_name").HeaderText = "शेतकऱ्याचे नांव"
            DataGridView1.Columns("Village").HeaderText = "गांव"
            DataGridView1.Columns("taluka").HeaderText = "तालुका"
            DataGridView1.Columns("dist").HeaderText = "जिल्हा"
            DataGridView1.Columns("FarmerMobile").HeaderText = "मो. नं."
            DataGridView1.Columns("BenificiaryId").HeaderText = "फार्मर आयडी"
            DataGridView1.Columns("SanchPrakar").HeaderText = "संच प्रकार"
            DataGridView1.Columns("ApplicationId").HeaderText = "अर्ज नोंदणी क्र."
            DataGridView1.Columns("Bill_Amt").HeaderText = "रक्कम"
            DataGridView1.Columns("AdharCardNo").HeaderText = "आधार नं./GST"
            DataGridView1.Columns("tot_areaunder_drip_irr").HeaderText = "लाग.क्षेत्र हे."
            DataGridView1.Columns("HName").HeaderText = "Supervisor"
            DataGridView1.Columns("water_depth").HeaderText = "फाईल स्थिती"


            DataGridView1.Columns("BillNo").DisplayIndex = 0
            DataGridView1.Columns("IDate").DisplayIndex = 1
            DataGridView1.Columns("farmer_name").DisplayIndex = 2
            DataGridView1.Columns("Village").DisplayIndex = 3
            DataGridView1.Columns("taluka").DisplayIndex = 4
            DataGridView1.Columns("dist").DisplayIndex = 5
            DataGridView1.Columns("FarmerMobile").DisplayIndex = 6
            DataGridView1.Columns("BenificiaryId").DisplayIndex = 7
            DataGridView1.Columns("SanchPrakar").DisplayIndex = 8
            DataGridView1.Columns("ApplicationId").DisplayIndex = 9
            DataGridView1.Columns("Bill_Amt").DisplayIndex = 10
            DataGridView1.Columns("AdharCardNo").DisplayIndex = 11
            DataGridView1.Columns("tot_areaunder_drip_irr").DisplayIndex = 12
            DataGridView1.Columns("HName").DisplayIndex = 13
            DataGridView1.Columns("water_depth").DisplayIndex = 14

            DataGridView1.Columns("BillNo").Width = 70
            DataGridView1.Columns("IDate").Width = 80
            DataGridView1.Columns("farmer_name").Width = 140
            DataGridView1.Columns("Village").Width = 70
            DataGridView1.Columns("taluka").Width = 60
            DataGridView1.Columns("dist").Width = 60
            DataGridView1.Columns("FarmerMobile").Width = 87
            DataGridView1.Columns("BenificiaryId").Width = 90
            DataGridView1.Columns("SanchPrakar").Width = 40
            DataGridView1.Columns("ApplicationId").Width = 130
            DataGridView1.Columns("Bill_Amt").Width = 80
            DataGridView1.Columns("AdharCardNo").Width = 105
            DataGridView1.Columns("tot_areaunder_drip_irr").Width = 40
            DataGridView1.Columns("HName").Width = 65
            DataGridView1.Columns("water_depth").Width = 70

            DataGridView1.Columns("Bill_Amt").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DataGridView1.Columns("Bill_Amt").DefaultCellStyle.Format = "N2"


        End If

        If Trim(lblTitle.Text) = "कोटेशन" Or Trim(lblTitle.Text) = "किरकोळ विक्री" Then
            DataGridView1.Columns("BillNo").HeaderText = "बिल क्र."
            DataGridView1.Columns("IDate").HeaderText = "दिनांक"
            DataGridView1.Columns("farmer_name").HeaderText = "शेतकऱ्याचे नांव"
            DataGridView1.Columns("Village").HeaderText = "गांव"
            DataGridView1.Columns("taluka").HeaderText = "तालुका"
            DataGridView1.Columns("dist").HeaderText = "जिल्हा"
            DataGridView1.Columns("FarmerMobile").HeaderText = "मो. नं."
            DataGridView1.Columns("BenificiaryId").HeaderText = "फार्मर आयडी"
            DataGridView1.Columns("SanchPrakar").HeaderText = "संच प्रकार"
            DataGridView1.Columns("Bill_Amt").HeaderText = "रक्कम"

            DataGridView1.Columns("BillNo").DisplayIndex = 0
            DataGridView1.Columns("IDate").DisplayIndex = 1
            DataGridView1.Columns("farmer_name").DisplayIndex = 2
            DataGridView1.Columns("Village").DisplayIndex = 3
            DataGridView1.Columns("taluka").DisplayIndex = 4
            DataGridView1.Columns("dist").DisplayIndex = 5
            DataGridView1.Columns("FarmerMobile").DisplayIndex = 6
            DataGridView1.Columns("BenificiaryId").DisplayIndex = 7
            DataGridView1.Columns("SanchPrakar").DisplayIndex = 8
            DataGridView1.Columns("Bill_Amt").DisplayIndex = 9

            DataGridView1.Columns("BillNo").Width = 80
            DataGridView1.Columns("IDate").Width = 100
            DataGridView1.Columns("farmer_name").Width = 200
            DataGridView1.Columns("Village").Width = 80
            DataGridView1.Columns("taluka").Width = 80
            DataGridView1.Columns("dist").Width = 80
            DataGridView1.Columns("FarmerMobile").Width = 90
            DataGridView1.Columns("BenificiaryId").Width = 90
            DataGridView1.Columns("SanchPrakar").Width = 70
            DataGridView1.Columns("Bill_Amt").Width = 80

            DataGridView1.Columns("Bill_Amt").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DataGridView1.Columns("Bill_Amt").DefaultCellStyle.Format = "N2"

        End If

        If Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
            DataGridView1.Columns("BillNo").HeaderText = "खरेदी चलन नं."
            DataGridView1.Columns("IDate").HeaderText = "दिनांक"
            DataGridView1.Columns("Pur_Party").HeaderText = "प्रत्यक्ष खरेदी पार्टी/ सबडीलर:"
            DataGridView1.Columns("Pur_Party_GSTN").HeaderText = "GSTN"
            DataGridView1.Columns("Bill_Amt").HeaderText = "रक्कम"

            DataGridView1.Columns("BillNo").DisplayIndex = 0
            DataGridView1.Columns("IDate").DisplayIndex = 1
            DataGridView1.Columns("Pur_Party").DisplayIndex = 2
            DataGridView1.Columns("Pur_Party_GSTN").DisplayIndex = 3
            DataGridView1.Columns("Bill_Amt").DisplayIndex = 4

            DataGridView1.Columns("BillNo").Width = 80
            DataGridView1.Columns("IDate").Width = 100
            DataGridView1.Columns("Pur_Party").Width = 200
            DataGridView1.Columns("Pur_Party_GSTN").Width = 150
            DataGridView1.Columns("Bill_Amt").Width = 80

            DataGridView1.Columns("Bill_Amt").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DataGridView1.Columns("Bill_Amt").DefaultCellStyle.Format = "N2"

        End If

        ' The date column is chosen per title: RDate for receipts, VDate for vouchers and IDate
        ' for all other titles.
        If Trim(lblTitle.Text) = "एक्स्ट्रा जमा पावती" Then
            DataGridView1.Columns("RDate").DefaultCellStyle.Format = "dd-MM-yyyy"
        ElseIf Trim(lblTitle.Text) = "कॅश व्हाउचर" Then
            DataGridView1.Columns("VDate").DefaultCellStyle.Format = "dd-MM-yyyy"
        Else
            DataGridView1.Columns("IDate").DefaultCellStyle.Format = "dd-MM-yyyy"
        End If

        ' currentfileindex is set by OpenFile to the row that was opened. With no current row and
        ' an index of 0, the last row is selected, using cell 1 for receipts and vouchers and cell
        ' 44 otherwise.
        If DataGridView1.CurrentRow Is Nothing And currentfileindex = 0 Then
            If DataGridView1.Rows.Count > 0 Then

                n = DataGridView1.Rows.Count - 1
                If Trim(lblTitle.Text) = "एक्स्ट्रा जमा पावती" Then
                    DataGridView1.CurrentCell = DataGridView1.Rows(n).Cells(1)
                ElseIf Trim(lblTitle.Text) = "कॅश व्हाउचर" Then
                    DataGridView1.CurrentCell = DataGridView1.Rows(n).Cells(1)
                Else
                    DataGridView1.CurrentCell = DataGridView1.Rows(n).Cells(44)
                End If
                DataGridView1.Rows(n).Selected = True
            End If
        ElseIf currentfileindex >= 0 Then
            ' A remembered index past the end is clamped to the last row, so index 7 with 5 rows
            ' becomes 4. With no rows it becomes -1 and nothing is selected. The visibility check
            ' is needed because a hidden cell cannot become CurrentCell.
            If DataGridView1.RowCount - 1 < currentfileindex Then currentfileindex = DataGridView1.RowCount - 1

            If currentfileindex >= 0 AndAlso DataGridView1.Rows(currentfileindex).Cells(1).Visible Then
                DataGridView1.CurrentCell = DataGridView1.Rows(currentfileindex).Cells(1)
                DataGridView1.Rows(currentfileindex).Selected = True
            End If
        End If

        ' The form width follows the visible columns. For the receipt title the widths sum to
        ' 80+100+200+80+80+80+90+80 = 790, so the form is 880 wide unless Panel2's right edge plus
        ' 10 is larger; in that case that edge sets the minimum.
        Dim totwidth As Integer = 0

        For i = 0 To DataGridView1.Columns.Count - 1
            If DataGridView1.Columns(i).Visible Then totwidth += DataGridView1.Columns(i).Width
        Next
        If totwidth < Panel2.Left + Panel2.Width + 10 Then totwidth = Panel2.Left + Panel2.Width + 10
        Me.Width = totwidth + 90

        CenterToScreen()
    End Sub

    Private Sub btn_OpenFile_Click(sender As Object, e As EventArgs) Handles btn_OpenFile.Click
        OpenFile()
    End Sub
    ''' <summary>
    ''' Requires a current row. Stores its index in currentfileindex so the next list opens on the
    ''' same row, puts the parent's buttons in editing state, writes the record key to the parent's
    ''' txt_SN, calls frm.openfile and closes this form.
    ''' </summary>
    Private Sub OpenFile()

        Dim frm As MDIParent1 = Application.OpenForms.OfType(Of MDIParent1)().FirstOrDefault()
        Dim str As String
        If DataGridView1.CurrentRow Is Nothing Then
            MessageBox.Show("माफ करा. कोणतीही file निवडलेली नाही.")
            Exit Sub
        End If
        currentfileindex = DataGridView1.CurrentRow.Index
        ' While a record is open, the parent's New and Open are disabled and Save, Close and
        ' Delete are enabled.
        frm.Panel1.Visible = True
        frm.btn_New.Enabled = False
        frm.btn_Open.Enabled = False
        frm.btn_Save.Enabled = True
        frm.btn_Closefile.Enabled = True
        frm.btn_Delete.Enabled = True

        ' With an empty Tag the key goes into txt_SN.Text (Sr_No for receipts and vouchers,
        ' Bill_No otherwise) and txt_SN.Tag is cleared. With the "कोटेशन" Tag the Bill_No goes
        ' into txt_SN.Tag instead, and txt_SN.Text is left as it was. Any other Tag writes no key
        ' before openfile is called.
        If Tag = "" Then
            frm.Tag = "Open"
            If Trim(lblTitle.Text) = "एक्स्ट्रा जमा पावती" Then
                str = DataGridView1.CurrentRow.Cells("Sr_No").Value.ToString
                frm.txt_SN.Text = str
                frm.txt_SN.Tag = ""
            ElseIf Trim(lblTitle.Text) = "कॅश व्हाउचर" Then
                str = DataGridView1.CurrentRow.Cells("Sr_No").Value.ToString
                frm.txt_SN.Text = str
                frm.txt_SN.Tag = ""
            Else
                str = DataGridView1.CurrentRow.Cells("Bill_No").Value.ToString
                frm.txt_SN.Text = str
                frm.txt_SN.Tag = ""
            End If
        ElseIf Tag = "कोटेशन" Then
            str = DataGridView1.CurrentRow.Cells("Bill_No").Value.ToString
            frm.txt_SN.Tag = str
        End If

        frm.openfile()

        ' For the subsidy and quotation titles, showlenwi runs after openfile unless the parent's
        ' set type is one of the five listed types.
        If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Then
            If frm.cmb_SetType.Text = "एचडीपीई पाईप" Or frm.cmb_SetType.Text = "पिव्हीसी पाईप" Or frm.cmb_SetType.Text = "मोटर पंप" Or
           frm.cmb_SetType.Text = "पॉवर टिलर" Or frm.cmb_SetType.Text = "इतर" Then

            Else
                frm.showlenwi()
            End If
        End If

        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Me.Close()
    End Sub

    ''' <summary>
    ''' Double-clicking any cell opens the current row, the same as the Open button.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick

        OpenFile()

    End Sub

    Private Sub cmb_Year_Click(sender As Object, e As EventArgs) Handles cmb_Year.Click

    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Panel6.Visible = True
        Panel6.BringToFront()
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Runs a case-insensitive substring search over the grid's second column. Matching rows turn
    ''' yellow and all others get the grid's default back color, so highlights from an earlier
    ''' search are cleared. firstFoundRowIndex ends as the index of the last match, because each
    ''' match overwrites it, and that row becomes current. On Error Resume Next passes over any
    ''' statement that fails.
    ''' </summary>
    Private Sub Btn_Search2_Click(sender As Object, e As EventArgs) Handles Btn_Search2.Click
        On Error Resume Next
        Dim searchValue As String = TextBox1.Text.Trim()
        ' A blank search exits and leaves the existing highlights unchanged.
        If searchValue = "" Then Exit Sub
        Dim foundCount As Integer = 0
        Dim firstFoundRowIndex As Integer

        For Each row As DataGridViewRow In DataGridView1.Rows
            If row.Cells(1).Value IsNot Nothing AndAlso row.Cells(1).Value.ToString().ToLower().Contains(searchValue.ToLower()) Then
                row.DefaultCellStyle.BackColor = Color.Yellow
                foundCount += 1
                firstFoundRowIndex = row.Index
            Else
                row.DefaultCellStyle.BackColor = DataGridView1.DefaultCellStyle.BackColor
            End If
        Next

        If foundCount > 0 Then


            DataGridView1.CurrentCell = DataGridView1.Rows(firstFoundRowIndex).Cells(1)
            DataGridView1.Rows(firstFoundRowIndex).Selected = True
            LblSearchResult.Text = "Total Results:" & foundCount.ToString
        Else
            MessageBox.Show("Not Found")
            TextBox1.Focus()
        End If

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Editing the search text clears the old result count.
        LblSearchResult.Text = ""

    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        ' Enter runs the search through the button, so both use one path.
        If e.KeyCode = Keys.Enter Then
            Btn_Search2.PerformClick()
        End If
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        ' Hiding the search panel leaves row highlights as they are.
        Panel6.Visible = False
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    ''' <summary>
    ''' Changing the company reloads the grid. During Load this call returns early because con is
    ''' still open.
    ''' </summary>
    Private Sub cmb_Company_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Company.SelectedIndexChanged
        onchangeyear()
    End Sub

    ''' <summary>
    ''' Opens the report register modally, with its Tag set to "frm_open".
    ''' </summary>
    Private Sub btn_Report_Click(sender As Object, e As EventArgs) Handles btn_Report.Click
        Dim rccd As New frm_ReportsRegister
        rccd.Tag = "frm_open"
        rccd.ShowDialog()

    End Sub
End Class
