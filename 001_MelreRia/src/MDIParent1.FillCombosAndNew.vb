' Fills the drop-down lists of the main window and its child forms from distinct values stored in
' the Irrig and CashPmnt tables, and starts a new entry from the New button. btn_New_Click drives
' this: it shows a loader on a separate thread and resets the screen. It then picks which fill
' routine to run from the trimmed lblTitle text, locks the dealer and scheme combos, and leaves
' only Save and Close enabled. Each fill routine runs a SELECT DISTINCT over the shared connection
' con into a fresh DataSet and copies non-blank values into a combo, using the class-level counter
' n as the last row index. CloseToolStripButton_Click undoes the lock and drops the child forms,
' after which FillCombos skips the parts whose form is Nothing.
Imports System.Data.OleDb


Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs two independent sections: crop lists on frm_graph whenever that form exists, and the
    ''' officer, bank, supervisor and status lists on frm_Print only under the "सबसिडी प्रकरणे"
    ''' title.
    ''' </summary>
    Private Sub FillCombos()

        ' Skipping on Nothing lets this run after CloseToolStripButton_Click has released the
        ' child forms.
        If Me.frm_graph IsNot Nothing Then


            '''''''''''pik''''''''''''''''''''''''''''''''
            Try

                ' Command, adapter and DataSet are created fresh for each list and only the
                ' connection con is shared; Fill opens a closed connection itself and closes it
                ' again afterwards.
                Dim cmd4 As OleDbCommand = New OleDbCommand()
                Dim adp4 As OleDbDataAdapter = New OleDbDataAdapter()
                Dim dst4 As DataSet = New DataSet()

                cmd4.Connection = con
                ' DISTINCT with ORDER BY returns each crop once, in the database's sort order, so
                ' new crops are appended after any items already present in that order.
                cmd4.CommandText = "SELECT distinct crop_name FROM Irrig ORDER BY crop_name"
                adp4.SelectCommand = cmd4
                adp4.Fill(dst4, "pik")

                ' n holds the last row index: 3 distinct crops give n = 2 and the loop reads rows
                ' 0, 1 and 2; an empty table gives n = -1 and the Count check skips the loop.
                n = dst4.Tables("pik").Rows.Count - 1
                If dst4.Tables("pik").Rows.Count > 0 Then

                    For i As Integer = 0 To n

                        ' Blank values are skipped. A NULL column gives "" from ToString, so NULL
                        ' rows are skipped too, and so are names already listed (the built-in
                        ' crops, or an earlier fill of the same form).
                        If dst4.Tables("pik").Rows(i).Item("crop_name").ToString <> "" AndAlso Not Me.frm_graph.cmb_Pik1.Items.Contains(dst4.Tables("pik").Rows(i).Item("crop_name").ToString) Then

                            ' Only cmb_Pik1 is tested for the name, but the name is added to all
                            ' four lists, so the four stay in step as long as they held the same
                            ' items beforehand.
                            Me.frm_graph.cmb_Pik1.Items.Add(dst4.Tables("pik").Rows(i).Item("crop_name").ToString)
                            Me.frm_graph.cmb_Pik2.Items.Add(dst4.Tables("pik").Rows(i).Item("crop_name").ToString)
                            Me.frm_graph.cmb_Pik3.Items.Add(dst4.Tables("pik").Rows(i).Item("crop_name").ToString)
                            Me.frm_graph.cmb_Pik4.Items.Add(dst4.Tables("pik").Rows(i).Item("crop_name").ToString)

                        End If

                    Next
                End If
            Catch ex As Exception
                ' The error is shown and swallowed, so execution continues with the frm_Print
                ' section below.
                MessageBox.Show("Error: " & ex.Message, "Fillcombos-pik ")
            End Try
        End If

        '------------------SUP Combos from Irrig table------------------------------------------
        If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Then

            If Me.frm_Print IsNot Nothing Then

                '''''''''''Up_adhikari'''''''''''''''''''''''
                Try

                    Dim cmdup As OleDbCommand = New OleDbCommand()
                    Dim adpup As OleDbDataAdapter = New OleDbDataAdapter()
                    Dim dstup As DataSet = New DataSet()

                    ' Unlike the crop lists, these combos are cleared first, so a repeated New
                    ' rebuilds each list rather than appending to it. Each list has its own Try,
                    ' so a failed query shows one message named after that list and the remaining
                    ' lists are still filled.
                    Me.frm_Print.ComboBox1.Items.Clear()

                    cmdup.Connection = con
                    cmdup.CommandText = "SELECT distinct up_adhikari FROM Irrig ORDER BY up_adhikari"
                    adpup.SelectCommand = cmdup
                    adpup.Fill(dstup, "up_adhikari")

                    n = dstup.Tables("up_adhikari").Rows.Count - 1
                    If dstup.Tables("up_adhikari").Rows.Count > 0 Then

                        For i As Integer = 0 To n

                            ' Same blank and NULL skip as the crop loop, with no Contains check:
                            ' after the Clear, the DISTINCT query cannot supply the same value
                            ' twice.
                            If dstup.Tables("up_adhikari").Rows(i).Item("up_adhikari").ToString <> "" Then

                                Me.frm_Print.ComboBox1.Items.Add(dstup.Tables("up_adhikari").Rows(i).Item("up_adhikari").ToString)

                            End If

                        Next
                    End If

                Catch ex As Exception
                    MessageBox.Show("Error: " & ex.Message, "Fillcombos-up_adhikari ")
                End Try
                '''''''''''Mandal_KrushiAdhi''''''''''''''''''''''''''''''''
                Try

                    Dim cmdMan As OleDbCommand = New OleDbCommand()
                    Dim adpMan As OleDbDataAdapter = New OleDbDataAdapter()
                    Dim dstMan As DataSet = New DataSet()

                    Me.frm_Print.ComboBox2.Items.Clear()

                    cmdMan.Connection = con
                    cmdMan.CommandText = "SELECT distinct Mandal_KrushiAdhi FROM Irrig ORDER BY Mandal_KrushiAdhi"
                    adpMan.SelectCommand = cmdMan
                    adpMan.Fill(dstMan, "Mandal_KrushiAdhi")

                    n = dstMan.Tables("Mandal_KrushiAdhi").Rows.Count - 1
                    If dstMan.Tables("Mandal_KrushiAdhi").Rows.Count > 0 Then

                        For i As Integer = 0 To n

                            If dstMan.Tables("Mandal_KrushiAdhi").Rows(i).Item("Mandal_KrushiAdhi").ToString <> "" Then

                                Me.frm_Print.ComboBox2.Items.Add(dstMan.Tables("Mandal_KrushiAdhi").Rows(i).Item("Mandal_KrushiAdhi").ToString)

                            End If

                        Next
                    End If

                Catch ex As Exception
                    MessageBox.Show("Error: " & ex.Message, "Fillcombos-Mandal_KrushiAdhi ")
                End Try

                '''''''''''fbank''''''''''''''''''''''''''''''''
                Try


                    Dim cmdIfsc As OleDbCommand = New OleDbCommand()
                    Dim adpIfsc As OleDbDataAdapter = New OleDbDataAdapter()
                    Dim dstIfsc As DataSet = New DataSet()

                    Me.frm_Print.cmb_fbank.Items.Clear()

                    cmdIfsc.Connection = con
                    cmdIfsc.CommandText = "SELECT distinct fbank FROM Irrig ORDER BY fbank"
                    adpIfsc.SelectCommand = cmdIfsc
                    adpIfsc.Fill(dstIfsc, "fbank")

                    n = dstIfsc.Tables("fbank").Rows.Count - 1
                    If dstIfsc.Tables("fbank").Rows.Count > 0 Then

                        For i As Integer = 0 To n

                            If dstIfsc.Tables("fbank").Rows(i).Item("fbank").ToString <> "" Then

                                Me.frm_Print.cmb_fbank.Items.Add(dstIfsc.Tables("fbank").Rows(i).Item("fbank").ToString)

                            End If

                        Next
                    End If

                Catch ex As Exception
                    MessageBox.Show("Error: " & ex.Message, "Fillcombos-fbank ")
                End Try
                '''''''''''bankBranch''''''''''''''''''''''''''''''''
                Try

                    Dim cmdbankBranch As OleDbCommand = New OleDbCommand()
                    Dim adpbankBranch As OleDbDataAdapter = New OleDbDataAdapter()
                    Dim dstbankBranch As DataSet = New DataSet()

                    Me.frm_Print.cmb_bankBranch.Items.Clear()

                    cmdbankBranch.Connection = con
                    cmdbankBranch.CommandText = "SELECT distinct bankBranch FROM Irrig ORDER BY bankBranch"
                    adpbankBranch.SelectCommand = cmdbankBranch
                    adpbankBranch.Fill(dstbankBranch, "bankBranch")

                    n = dstbankBranch.Tables("bankBranch").Rows.Count - 1
                    If dstbankBranch.Tables("bankBranch").Rows.Count > 0 Then

                        For i As Integer = 0 To n

                            If dstbankBranch.Tables("bankBranch").Rows(i).Item("bankBranch").ToString <> "" Then

                                Me.frm_Print.cmb_bankBranch.Items.Add(dstbankBranch.Tables("bankBranch").Rows(i).Item("bankBranch").ToString)

                            End If

                        Next
                    End If

                Catch ex As Exception
                    MessageBox.Show("Error: " & ex.Message, "Fillcombos-bankBranch ")
                End Try
                '''''''''''Ifsc''''''''''''''''''''''''''''''''
                Try

                    Dim cmdifsc1 As OleDbCommand = New OleDbCommand()
                    Dim adpifsc1 As OleDbDataAdapter = New OleDbDataAdapter()
                    Dim dstifsc1 As DataSet = New DataSet()

                    Me.frm_Print.cmb_Ifsc.Items.Clear()

                    cmdifsc1.Connection = con
                    cmdifsc1.CommandText = "SELECT distinct Ifsc FROM Irrig ORDER BY Ifsc"
                    adpifsc1.SelectCommand = cmdifsc1
                    ' The result table is named tblIfsc rather than after the column, so the
                    ' Tables lookups below must use that name while Item still uses the column
                    ' name Ifsc.
                    adpifsc1.Fill(dstifsc1, "tblIfsc")

                    n = dstifsc1.Tables("tblIfsc").Rows.Count - 1
                    If dstifsc1.Tables("tblIfsc").Rows.Count > 0 Then

                        For i As Integer = 0 To n

                            If dstifsc1.Tables("tblIfsc").Rows(i).Item("Ifsc").ToString <> "" Then

                                Me.frm_Print.cmb_Ifsc.Items.Add(dstifsc1.Tables("tblIfsc").Rows(i).Item("Ifsc").ToString)

                            End If

                        Next
                    End If

                Catch ex As Exception
                    MessageBox.Show("Error: " & ex.Message, "Fillcombos-bankIfsc ")
                End Try
                '''''''''''HName''''''''''''''''''''''''''''''''
                Try


                    Dim cmdp As OleDbCommand = New OleDbCommand()
                    Dim adpP As OleDbDataAdapter = New OleDbDataAdapter()
                    Dim dstp As DataSet = New DataSet()

                    Me.frm_Print.Cmb_supervisor.Items.Clear()

                    cmdp.Connection = con
                    cmdp.CommandText = "SELECT distinct HName FROM Irrig ORDER BY HName"
                    adpP.SelectCommand = cmdp
                    adpP.Fill(dstp, "HName")

                    n = dstp.Tables("HName").Rows.Count - 1
                    If dstp.Tables("HName").Rows.Count > 0 Then

                        For i As Integer = 0 To n

                            If dstp.Tables("HName").Rows(i).Item("HName").ToString <> "" Then

                                Me.frm_Print.Cmb_supervisor.Items.Add(dstp.Tables("HName").Rows(i).Item("HName").ToString)

                            End If

                        Next
                    End If

                Catch ex As Exception
                    MessageBox.Show("Error: " & ex.Message, "Fillcombos-HName (file Status)")
                End Try

                '------------------Add Supervisor item-------------------------------

                Me.frm_Print.Cmb_filestatus.Items.Clear()
                ' The status list is fixed, not queried. With cmb_Yojna showing "पोकरा" it holds 8
                ' items (Desk-4 to Desk-8 plus the three payment states); otherwise it holds 6
                ' (Desk-4 to Desk-6 plus the three).
                Me.frm_Print.Cmb_filestatus.Items.Add("Desk-4 (Supervisor)")

                ' Compared without Trim, so the scheme text must match exactly.
                If cmb_Yojna.Text = "पोकरा" Then

                    Me.frm_Print.Cmb_filestatus.Items.Add("Desk-5 (Account Officer)")
                    Me.frm_Print.Cmb_filestatus.Items.Add("Desk-6 (SDAO)")
                    Me.frm_Print.Cmb_filestatus.Items.Add("Desk-7 (Checker)")
                    Me.frm_Print.Cmb_filestatus.Items.Add("Desk-8 (मुंबई)")

                Else

                    Me.frm_Print.Cmb_filestatus.Items.Add("Desk-5 (मंडळ अधिकारी)")
                    Me.frm_Print.Cmb_filestatus.Items.Add("Desk-6 (TAO)")
                End If

                Me.frm_Print.Cmb_filestatus.Items.Add("Disburse Pending")

                Me.frm_Print.Cmb_filestatus.Items.Add("Payment Pending")
                Me.frm_Print.Cmb_filestatus.Items.Add("Payment जमा")
            End If
        End If

    End Sub
    ''' <summary>
    ''' Fills Cmb_PurParty on the main form with distinct Pur_Party values from Irrig, clearing it
    ''' first. It has no Try of its own, so a query error reaches the caller; in btn_New_Click that
    ''' is the Try that shows the "New" message.
    ''' </summary>
    Private Sub FillPurCombos()


        Dim cmdp As OleDbCommand = New OleDbCommand()
        Dim adpP As OleDbDataAdapter = New OleDbDataAdapter()
        Dim dstp As DataSet = New DataSet()

        Cmb_PurParty.Items.Clear()

        cmdp.Connection = con
        cmdp.CommandText = "SELECT distinct Pur_Party FROM Irrig ORDER BY Pur_Party"
        adpP.SelectCommand = cmdp
        adpP.Fill(dstp, "PurParty")

        n = dstp.Tables("PurParty").Rows.Count - 1
        If dstp.Tables("PurParty").Rows.Count > 0 Then

            For i As Integer = 0 To n

                If dstp.Tables("PurParty").Rows(i).Item("Pur_Party").ToString <> "" Then

                    Cmb_PurParty.Items.Add(dstp.Tables("PurParty").Rows(i).Item("Pur_Party").ToString)

                End If

            Next
        End If

    End Sub


    ''' <summary>
    ''' Fills the expense-name combo on frm_Voucher from the CashPmnt table, clearing it first. It
    ''' has no Try of its own and reads frm_Voucher without a Nothing check, so that form must exist
    ''' before the call.
    ''' </summary>
    Private Sub FillExpCombos()


        Dim cmdExp As OleDbCommand = New OleDbCommand()
        Dim adpExp As OleDbDataAdapter = New OleDbDataAdapter()
        Dim dstExp As DataSet = New DataSet()

        Me.frm_Voucher.Cmb_Exp_Name.Items.Clear()

        cmdExp.Connection = con
        cmdExp.CommandText = "SELECT distinct Exp_Name FROM CashPmnt ORDER BY Exp_Name"
        adpExp.SelectCommand = cmdExp
        adpExp.Fill(dstExp, "Expense")

        n = dstExp.Tables("Expense").Rows.Count - 1
        If dstExp.Tables("Expense").Rows.Count > 0 Then

            For i As Integer = 0 To n

                If dstExp.Tables("Expense").Rows(i).Item("Exp_Name").ToString <> "" Then

                    Me.frm_Voucher.Cmb_Exp_Name.Items.Add(dstExp.Tables("Expense").Rows(i).Item("Exp_Name").ToString)

                End If

            Next
        End If

    End Sub
    ''' <summary>
    ''' Reverses the lock set by btn_New_Click: the dealer and scheme combos become editable again
    ''' and both panels are hidden.
    ''' </summary>
    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        cmbDealer.Enabled = True
        cmb_Yojna.Enabled = True
        Panel1.Visible = False
        Panel2.Visible = False
        Me.frm_graph.Visible = False
        Me.frm_Bill.Visible = False
        Me.frm_Print.Visible = False
        Me.frm_Receipt.Visible = False

        ' The forms are hidden above while their references are still set, then released here.
        ' From now on FillCombos skips its frm_graph and frm_Print work until these fields are
        ' assigned again.
        Me.frm_graph = Nothing
        Me.frm_Bill = Nothing
        Me.frm_Print = Nothing
        Me.frm_Receipt = Nothing


    End Sub
    ''' <summary>
    ''' Switches the whole form's cursor to a hand while the pointer is over the item; the
    ''' MouseLeave handler below restores the default.
    ''' </summary>
    Private Sub NewToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Cursor = Cursors.Hand

    End Sub


    Private Sub NewToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Order matters: the loader is shown first, then the screen is reset and the lists refilled.
    ''' Only then are the combos locked, the panel shown and the buttons switched to the editing
    ''' state.
    ''' </summary>
    Private Sub btn_New_Click(sender As Object, e As EventArgs) Handles btn_New.Click

        ' The loader runs on its own thread. WaitOne blocks this thread until loaderReady is
        ' signalled, so none of the reset below starts before then.
        Dim th As New Threading.Thread(AddressOf ShowLoaderForm)
        th.Start()
        loaderReady.WaitOne()

        If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Then

            lbl_quotwise.Visible = True

        End If

        ' One Try covers the reset and all fill calls, so the first exception skips the rest of
        ' this block and shows a single message box; the code after End Try still runs.
        Try

            setwisesetting()
            clearAllText()
            FillMainCombos()
            checkYojana()

            showpaymentstatus()

            ' FillCombos is reached under four titles, but its frm_Print section acts only under
            ' "सबसिडी प्रकरणे"; its crop section depends only on frm_graph.
            If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Or Trim(lblTitle.Text) = "किरकोळ विक्री" Or Trim(lblTitle.Text) = "एक्स्ट्रा जमा पावती" Then
                FillCombos()
            End If

            If Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
                FillPurCombos()
            End If

            If Trim(lblTitle.Text) = "कॅश व्हाउचर" Then
                FillExpCombos()
            End If

        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "New ")
        End Try

        ' Locked for the duration of the new entry; CloseToolStripButton_Click turns them back on.
        cmbDealer.Enabled = False
        cmb_Yojna.Enabled = False

        ChkbNonISI.Checked = False

        Panel1.Visible = True
        ' FillExpCombos already ran inside the Try for this title. Because it clears the combo
        ' first, this second call produces the same list, and it runs outside the Try.
        If Trim(lblTitle.Text) = "कॅश व्हाउचर" Then
            FillExpCombos()
        End If

        cnewIrrig()

        ' Only Save and Close file stay enabled while a new entry is open.
        btn_New.Enabled = False
        btn_Open.Enabled = False
        btn_Save.Enabled = True
        btn_Closefile.Enabled = True
        btn_Delete.Enabled = False

        ' Gray flat styling marks New as the active action; the other four buttons are reset to
        ' the default colour and standard style.
        btn_New.BackColor = Color.Gray
        btn_Open.BackColor = DefaultBackColor
        btn_Save.BackColor = DefaultBackColor
        btn_Closefile.BackColor = DefaultBackColor
        btn_Delete.BackColor = DefaultBackColor

        btn_New.FlatStyle = FlatStyle.Flat
        btn_Open.FlatStyle = FlatStyle.Standard
        btn_Save.FlatStyle = FlatStyle.Standard
        btn_Closefile.FlatStyle = FlatStyle.Standard
        btn_Delete.FlatStyle = FlatStyle.Standard

        If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Then

            ' Reached only for "सबसिडी प्रकरणे" and "कोटेशन"; frm_Bill and frm_graph are used here
            ' without a Nothing check, so both must exist at this point.
            Me.frm_Bill.CheckBox2.Visible = True
            Me.frm_graph.BringToFront()

        End If
        ' Sets the loader's CloseForm flag only after every step above has run.
        loaderForm.CloseForm = True
    End Sub


    Private Sub checkYojana()


    End Sub


End Class
