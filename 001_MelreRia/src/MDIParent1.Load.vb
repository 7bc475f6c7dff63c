' Loads lookup data when the main form opens and shapes the form for the mode named in lblTitle.
' MDIParent1_Load shows a loader on a separate thread and loads the dealer list. Depending on the
' title, it then calls the createtable helpers, which fill form-level tables and adapters, and
' calls get_yojna to preselect the scheme combo. Every helper opens con itself and closes it
' afterwards, so callers can run them one after another. The adapter-and-builder helpers create
' their adapter only once. FillMainCombos fills the search combos from distinct Irrig values.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.html
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    Private Sub MDIParent1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ShowLoaderForm runs on its own thread so the loader stays responsive while this UI
        ' thread is busy with database work.
        Dim loaderThread As New System.Threading.Thread(AddressOf ShowLoaderForm)
        loaderThread.Start()
        ' Blocks until loaderReady is signaled, so loaderForm exists before the Finally block sets
        ' its CloseForm flag.
        loaderReady.WaitOne()
        Try

        con.Open()
        cmdDealer_Mast.Connection = con
        cmdDealer_Mast.CommandText = "Select * from Dealer_Mast"
        Adptr_dealer.SelectCommand = cmdDealer_Mast
        Adptr_dealer.Fill(ds_Dealer, "Dealer_Mast")
        con.Close()

        ' n is a form-level field that other methods here reuse. It holds the last row index, so
        ' an empty table gives -1, and the guard below skips the loop.
        n = (ds_Dealer.Tables("Dealer_Mast").Rows.Count) - 1

        Dim i As Integer
        cmbDealer.Items.Clear()
        If ds_Dealer.Tables("Dealer_Mast").Rows.Count > 0 Then
            For i = 0 To n

                cmbDealer.Items.Add(ds_Dealer.Tables("Dealer_Mast").Rows(i).Item("Dealer_Name").ToString())
                If DBNull.Value.Equals(ds_Dealer.Tables("Dealer_Mast").Rows(i)("cnt")) = False Then
                    ' If several dealers have cnt = 1, the last one wins. For example, cnt values
                    ' 0, 1, 1 leave Tag = 2.
                    If CInt(ds_Dealer.Tables("Dealer_Mast").Rows(i).Item("cnt")) = 1 Then cmbDealer.Tag = i
                End If
            Next i
        End If
        ' Tag stays Nothing when no row has cnt = 1. In that case the first dealer is selected,
        ' and an empty list leaves nothing selected.
        If Not cmbDealer.Tag Is Nothing Then
            cmbDealer.SelectedIndex = Val(cmbDealer.Tag)
        ElseIf cmbDealer.Items.Count > 0 Then
            cmbDealer.SelectedIndex = 0
        End If

        ' These four title values need the Irrig table and the default rates. createtableirrig
        ' runs first and closes con in its Finally, so the Open on the next line starts from a
        ' closed connection.
        If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Or Trim(lblTitle.Text) = "किरकोळ विक्री" Or Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
            createtableirrig()
            con.Open()
            Dim sql As String = "SELECT * FROM default_rates_trans"
            Dim cmd As New OleDb.OleDbCommand(sql, con)
            Adptr_defaultRatesTrans.SelectCommand = cmd
            ' Fill adds to defaultRatesTransTable rather than replacing it, so calling this again
            ' would append the same rows unless a primary key lets them merge.
            Adptr_defaultRatesTrans.Fill(defaultRatesTransTable)
            con.Close()
            ' Every case hides the report menus and the main menu strip. The cases differ only in
            ' which extra controls are hidden and in the caption given to Label1.
            Select Case Trim(lblTitle.Text)
                Case "सबसिडी प्रकरणे"
                    'subsidy
                    SubsidyReportsMenu.Visible = False : RegistersMenu.Visible = False
                    MenuStrip.Visible = False : Label1.Text = "बिल क्र.:"
                Case "कोटेशन"
                    SubsidyReportsMenu.Visible = False : RegistersMenu.Visible = False
                    MenuStrip.Visible = False : Label1.Text = "कोटेशन क्र.:"

                Case "किरकोळ विक्री"
                    'cash_bill
                    SubsidyReportsMenu.Visible = False : RegistersMenu.Visible = False
                    MenuStrip.Visible = False : cmb_Yojna.Visible = False
                    Panel11.Visible = False : Label1.Text = "बिल क्र.:"

                Case "खरेदी डिलीव्हरी चलन"
                    SubsidyReportsMenu.Visible = False : RegistersMenu.Visible = False
                    MenuStrip.Visible = False : cmb_Yojna.Visible = False
                    Panel11.Visible = False
                Case "कॅश व्हाउचर"
                    SubsidyReportsMenu.Visible = False : RegistersMenu.Visible = False
                    MenuStrip.Visible = False
            End Select
        ElseIf Trim(lblTitle.Text) = "एक्स्ट्रा जमा पावती" Then
            createtableirrig() : SubsidyReportsMenu.Visible = False : RegistersMenu.Visible = False
            MenuStrip.Visible = False : cmb_Yojna.Visible = False
            Panel11.Visible = False
        ElseIf Trim(lblTitle.Text) = "कॅश व्हाउचर" Then

            SubsidyReportsMenu.Visible = False : RegistersMenu.Visible = False
            MenuStrip.Visible = False : cmb_Yojna.Visible = False
            Panel11.Visible = False : Panel1.Visible = False
        ElseIf Trim(lblTitle.Text) = "सर्व रिपोर्टस" Then
            SubsidyReportsMenu.Visible = True : RegistersMenu.Visible = True
            MenuStrip.Visible = True : btn_New.Visible = False
            btn_Open.Visible = False : btn_Save.Visible = False
            btn_Closefile.Visible = False : btn_Delete.Visible = False
            cmb_Yojna.Visible = False : Panel11.Visible = False
            Panel4.Visible = False : Panel5.Visible = False
            Panel6.Visible = False : Panel7.Visible = False
            Label14.Visible = False : Label16.Visible = False
            Label17.Visible = False : Label18.Visible = False
            Label19.Visible = False
        End If

        ' This runs after the controls are set up. Only the first two titles need the graph, plot
        ' and varasdar tables and the scheme preselection. All four titles load the Bill table and
        ' call changesettype.
        If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Or Trim(lblTitle.Text) = "किरकोळ विक्री" Or Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
            If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Then
                Call createtableothers()
                Call get_yojna()
            End If
            createtablebill()

            changesettype()
        End If

        ' This runs after get_yojna, so when lblExpiry is visible a matching dealerregtype
        ' overrides the scheme that get_yojna chose.
        If lblExpiry.Visible Then
            If dealerregtype = "पोकरा" Then
                cmb_Yojna.Text = "पोकरा"
            End If
        End If
        Finally
            ' In the Finally block, so the loader is told to close even if loading throws.
            loaderForm.CloseForm = True
        End Try

    End Sub
    ''' <summary>
    ''' Picks the scheme combo index from the single value returned by the sentemail query.
    ''' </summary>
    Sub get_yojna()
        Try


            ' Opens con only when it is closed, so this can be called while the connection is
            ' already open.
            If con.State = ConnectionState.Closed Then
                con.Open()
            End If

            Dim sql As String = "SELECT TOP 1 emailid FROM sentemail" ' query to get just one record

            Dim fetchData As Object = Nothing

            ' Use ExecuteScalar for a single value
            Using cmd As New OleDb.OleDbCommand(sql, con)

                fetchData = cmd.ExecuteScalar()
            End Using
            con.Close()

            ' Handle the case where no record is found
            If fetchData Is Nothing OrElse IsDBNull(fetchData) Then
                cmb_Yojna.SelectedIndex = 0
                Exit Sub
            End If

            ' Assuming you are fetching a single integer value (emailid as integer)
            Dim emailId As Integer
            ' The value must parse as an integer. For example, "1" selects index 1, while "0", "2"
            ' or non-numeric text selects index 0. A missing or DBNull value took the same index-0
            ' path above.
            If Integer.TryParse(fetchData.ToString(), emailId) Then
                If emailId = 1 Then
                    cmb_Yojna.SelectedIndex = 1
                Else
                    cmb_Yojna.SelectedIndex = 0
                End If
            Else

                cmb_Yojna.SelectedIndex = 0
            End If
        Catch ex As Exception
            ' Any exception only closes the connection, and the combo keeps whatever selection it
            ' had.
            con.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Fills the Bill table inside ds_BillItems through the form-level command and adapter.
    ''' </summary>
    Private Sub createtablebill()
        Try

            con.Open()
            cmdBillItems.Connection = con

            cmdBillItems.CommandText = "Select * from Bill"
            Adptr_BillItems.SelectCommand = cmdBillItems
            ' Fill adds into the existing Bill table. Repeated calls therefore add rows again
            ' unless the table has a primary key to merge on.
            Adptr_BillItems.Fill(ds_BillItems, "Bill")

            con.Close()

        Catch exc As Exception
            MessageBox.Show("Error:" & exc.Message, "Createtablebill")
        Finally
            ' Close is repeated in Finally so the connection is released on the error path as
            ' well.
            con.Close()

        End Try

    End Sub
    ''' <summary>
    ''' Loads GraphControls and PlotDetails, and also Varasdar_Mast for the two titles below, into
    ''' their own datasets over one open connection.
    ''' </summary>
    Private Sub createtableothers()
        Try

            con.Open()
            cmdGraphControls.Connection = con


            cmdGraphControls.CommandText = "Select * from GraphControls"
            Adptr_GraphControls.SelectCommand = cmdGraphControls
            Adptr_GraphControls.Fill(ds_GraphControls, "GraphControls")


            cmdPlotDetails.Connection = con


            cmdPlotDetails.CommandText = "Select * from PlotDetails"
            Adptr_PlotDetails.SelectCommand = cmdPlotDetails
            Adptr_PlotDetails.Fill(ds_PlotDetails, "PlotDetails")

            ' Only these two titles get the Varasdar_Mast table.
            If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Then

                cmdvarasdar.Connection = con


                cmdvarasdar.CommandText = "Select * from Varasdar_Mast"
                Adptr_varasdar.SelectCommand = cmdvarasdar
                Adptr_varasdar.Fill(ds_Varasdar_Mast, "Varasdar_Mast")

            End If

            con.Close()

        Catch exc As Exception
            MessageBox.Show("Error:" & exc.Message, "Createtableothers")
        Finally
            con.Close()

        End Try

    End Sub
    ''' <summary>
    ''' Reloads table_Irrig with the listed Irrig columns, ordered by Bill_No.
    ''' </summary>
    Private Sub createtableirrig()
        Try
            If con.State <> ConnectionState.Open Then con.Open()

            ' A fresh DataTable is made on each call, so code holding the previous table keeps the
            ' old rows.
            table_Irrig = New DataTable
            Dim str As String = "Select Bill_No, farmer_name, IDate, Village, taluka, dist, FarmerMobile, SanchPrakar, Shivar, comp_name, Iyear, fbank, ac_no, bankBranch, Ifsc, BillNo, Dukan_name, dukan_Add, Yojna, nonisiOn, ProjectType, Pur_Party, Pur_Party_GSTN, Pur_SprinklerSet, Mandal_KrushiAdhi, up_adhikari, crop_name, crop_name2, crop_name3, crop_name4, gat_no, gat_no1, gat_no2, gat_no3, tot_farm_area, tot_areaunder_drip_irr, tot_gat_area, ApplicationId, BenificiaryId, AdharCardNo, Sakshidar1, Sakshidar2, VihirMalak, FCast, Vargvari, el_eng, amt, discp, disc, Inst_Charges, Bill_Amt,cheque_no, jama_amt, mainitem, lag1, lag2, ApplDate, irr_st_date,PurvaSammati_Date, scale1, gaavSamuhno, Houseno, gallino, MuPost, pinno, bplno, gsbdate, discp2, disc2, typeofsoil, driper_disc, PurvaSammati_No, Driper_Type, Driper_per_Plant, Driper_Type2, Driper_per_Plant2, Driper_Type3, Driper_per_Plant3, Driper_Type4, Driper_per_Plant4, Ltr_Dir1, Ltr_Dir2, Ltr_Dir3 ,Ltr_Dir4, length, width, pl_per_row, no_of_row, water_depth, Fname, HName, pipenofrom, pipenoto, risernofrom, risernoto, interval_get_water, intgetw_const from Irrig order by Bill_No"
            ' The adapter and command builder are created only on the first call. Later calls
            ' reuse the same adapter and its SELECT, and the builder derives insert, update and
            ' delete commands from that SELECT for saving changes back.
            If builderIrrig Is Nothing Then
                Adptr_Irrig = New OleDb.OleDbDataAdapter(str, con)
                builderIrrig = New OleDb.OleDbCommandBuilder(Adptr_Irrig)
            End If
            Adptr_Irrig.Fill(table_Irrig)


            con.Close()
        Catch exc As Exception
            MessageBox.Show("Error: " & exc.Message, "createtableirrig")
        Finally
            If con.State <> ConnectionState.Closed Then con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same pattern as createtableirrig for Extra_Rcpt ordered by Ref_No: a new table
    ''' each call and a single adapter and builder.
    ''' </summary>
    Private Sub createtableExtra_Rcpt()
        Try

            If con.State <> ConnectionState.Open Then con.Open()

            table_Extra_Rcpt = New DataTable

            Dim str As String = "Select * from Extra_Rcpt order by Ref_No"
            If builderExtra_Rcpt Is Nothing Then
                Adptr_Extra_Rcpt = New OleDb.OleDbDataAdapter(str, con)
                builderExtra_Rcpt = New OleDb.OleDbCommandBuilder(Adptr_Extra_Rcpt)
            End If
            Adptr_Extra_Rcpt.Fill(table_Extra_Rcpt)


            con.Close()
        Catch exc As Exception
            MessageBox.Show("Error: " & exc.Message, "createtableirrig")
        Finally
            If con.State <> ConnectionState.Closed Then con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same pattern for CashPmnt ordered by Ref_No.
    ''' </summary>
    Private Sub createtableCashPmnt()
        Try

            If con.State <> ConnectionState.Open Then con.Open()

            table_CashPmnt = New DataTable

            Dim str As String = "Select * from CashPmnt order by Ref_No"
            If builderCashPmnt Is Nothing Then
                Adptr_CashPmnt = New OleDb.OleDbDataAdapter(str, con)
                builderCashPmnt = New OleDb.OleDbCommandBuilder(Adptr_CashPmnt)
            End If
            Adptr_CashPmnt.Fill(table_CashPmnt)


            con.Close()
        Catch exc As Exception
            MessageBox.Show("Error: " & exc.Message, "createtableirrig")
        Finally
            If con.State <> ConnectionState.Closed Then con.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Fills five search combos with the sorted distinct farmer, village, shivar, taluka and
    ''' district values from Irrig.
    ''' </summary>
    Private Sub FillMainCombos()

        ' Each list has its own Try, so a failure in one shows a message while the other lists
        ' still load.
        Try
            Dim cmdccmb As New OleDb.OleDbCommand
            Dim ccmb_Adptr As New OleDb.OleDbDataAdapter
            Dim dscb_bank As New DataSet()

            cmb_Farmer.Items.Clear()
            cmdccmb.Connection = con
            cmdccmb.CommandText = "SELECT distinct farmer_name FROM Irrig ORDER BY farmer_name"
            ccmb_Adptr.SelectCommand = cmdccmb
            ' con is not opened here. The adapter opens a closed connection for the Fill and
            ' closes it again afterwards.
            ccmb_Adptr.Fill(dscb_bank, "farmer")

            n = (dscb_bank.Tables("farmer").Rows.Count) - 1

            Dim i As Integer
            If dscb_bank.Tables("farmer").Rows.Count > 0 Then
                For i = 0 To n
                    ' Blank values are skipped so the combo has no empty entry. A DBNull value
                    ' becomes an empty string and is skipped too.
                    If dscb_bank.Tables("farmer").Rows.Item(i).Item("farmer_name").ToString() <> "" Then _
                     cmb_Farmer.Items.Add(dscb_bank.Tables("farmer").Rows.Item(i).Item("farmer_name").ToString())
                Next
            End If
        Catch exc As Exception
            MessageBox.Show("Error: " & exc.Message, "Fillcombos-Farmer ")

        End Try

        Try

            Dim cmdccmb As New OleDb.OleDbCommand
            Dim ccmb_Adptr As New OleDb.OleDbDataAdapter
            Dim dscb_bank As New DataSet()

            ' Clearing first means a repeated call replaces the list instead of adding duplicates.
            cmb_Village.Items.Clear()
            cmdccmb.Connection = con
            cmdccmb.CommandText = "SELECT distinct Village FROM Irrig ORDER BY Village"
            ccmb_Adptr.SelectCommand = cmdccmb
            ccmb_Adptr.Fill(dscb_bank, "Village")

            n = (dscb_bank.Tables("Village").Rows.Count) - 1

            Dim i As Integer
            If dscb_bank.Tables("Village").Rows.Count > 0 Then
                For i = 0 To n
                    If dscb_bank.Tables("Village").Rows.Item(i).Item("Village").ToString() <> "" Then _
                    cmb_Village.Items.Add(dscb_bank.Tables("Village").Rows.Item(i).Item("Village").ToString())
                Next
            End If
        Catch exc As Exception
            MessageBox.Show("Error: " & exc.Message, "Fillcombos-Village ")

        End Try

        Try

            Dim cmdccmb As New OleDb.OleDbCommand
            Dim ccmb_Adptr As New OleDb.OleDbDataAdapter
            Dim dscb_bank As New DataSet()

            ' Same steps as the farmer list: query distinct values in order, then add the
            ' non-blank ones.
            cmb_Shivar.Items.Clear()
            cmdccmb.Connection = con
            cmdccmb.CommandText = "SELECT distinct Shivar FROM Irrig ORDER BY Shivar"
            ccmb_Adptr.SelectCommand = cmdccmb
            ccmb_Adptr.Fill(dscb_bank, "Shivar")

            n = (dscb_bank.Tables("Shivar").Rows.Count) - 1

            Dim i As Integer
            If dscb_bank.Tables("Shivar").Rows.Count > 0 Then
                For i = 0 To n
                    If dscb_bank.Tables("Shivar").Rows.Item(i).Item("Shivar").ToString() <> "" Then _
                    cmb_Shivar.Items.Add(dscb_bank.Tables("Shivar").Rows.Item(i).Item("Shivar").ToString())
                Next
            End If
        Catch exc As Exception
            MessageBox.Show("Error: " & exc.Message, "Fillcombos-Shivar ")

        End Try
        Try
            Dim cmdccmb As New OleDb.OleDbCommand
            Dim ccmb_Adptr As New OleDb.OleDbDataAdapter
            Dim dscb_bank As New DataSet()

            cmb_Taluka.Items.Clear()
            cmdccmb.Connection = con
            ' The ORDER BY sorts the list, so the combo does not need its own sorting.
            cmdccmb.CommandText = "SELECT distinct taluka FROM Irrig ORDER BY taluka"
            ccmb_Adptr.SelectCommand = cmdccmb
            ccmb_Adptr.Fill(dscb_bank, "taluka")

            n = (dscb_bank.Tables("taluka").Rows.Count) - 1

            Dim i As Integer
            If dscb_bank.Tables("taluka").Rows.Count > 0 Then
                For i = 0 To n
                    If dscb_bank.Tables("taluka").Rows.Item(i).Item("taluka").ToString() <> "" Then _
                    cmb_Taluka.Items.Add(dscb_bank.Tables("taluka").Rows.Item(i).Item("taluka").ToString())
                Next
            End If
        Catch exc As Exception
            MessageBox.Show("Error: " & exc.Message, "Fillcombos-Taluka ")

        End Try
        Try
            Dim cmdccmb As New OleDb.OleDbCommand
            Dim ccmb_Adptr As New OleDb.OleDbDataAdapter
            Dim dscb_bank As New DataSet()

            cmb_Dist.Items.Clear()
            cmdccmb.Connection = con
            ' The district list is the last one. Its Catch only shows a message, so the method
            ' always returns normally.
            cmdccmb.CommandText = "SELECT distinct dist FROM Irrig ORDER BY dist"
            ccmb_Adptr.SelectCommand = cmdccmb
            ccmb_Adptr.Fill(dscb_bank, "dist")

            n = (dscb_bank.Tables("dist").Rows.Count) - 1

            Dim i As Integer
            If dscb_bank.Tables("dist").Rows.Count > 0 Then
                For i = 0 To n
                    If dscb_bank.Tables("dist").Rows.Item(i).Item("dist").ToString() <> "" Then _
                    cmb_Dist.Items.Add(dscb_bank.Tables("dist").Rows.Item(i).Item("dist").ToString())
                Next
            End If
        Catch exc As Exception
            MessageBox.Show("Error: " & exc.Message, "Fillcombos-District ")
        End Try

    End Sub


End Class
