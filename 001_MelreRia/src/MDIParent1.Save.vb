Imports System.Data.OleDb
Imports System.IO
Imports System.Threading

Partial Public Class MDIParent1
    Inherits Form

    ''' <summary>
    ''' Saves the record the main window is showing. The path is chosen from the trimmed text of
    ''' lblTitle: an extra receipt, a cash voucher, or one of four bill-style records (subsidy case,
    ''' quotation, retail sale, purchase challan). The bill-style records are stored in Irrig and
    ''' several child tables. Me.Tag carries the mode: "New" inserts rows, and any other value edits
    ''' the row found by its serial number. Each successful path sets Tag to "Open". Input checks
    ''' come first, then a loader form on its own thread, which the save paths close by setting
    ''' loaderForm.CloseForm.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        ' When blockDaccess returns True, nothing is validated or saved.
        If blockDaccess() Then Return
        ' A farmer name is required for subsidy cases, quotations, retail sales and extra
        ' receipts. Purchase challans and cash vouchers do not need one.
        If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Or Trim(lblTitle.Text) = "किरकोळ विक्री" Or Trim(lblTitle.Text) = "एक्स्ट्रा जमा पावती" Then
            ' Only exactly empty text fails this test. The text is not trimmed, so a name made
            ' only of spaces passes.
            If cmb_Farmer.Text = "" Then
                MessageBox.Show("शेतकऱ्याचे नांव टाका.", Me.Text)
                ' Focus moves to the empty field. The method then returns before the loader thread
                ' starts, so nothing has been written yet.
                cmb_Farmer.Focus()
                Return
            End If
        End If

        ' A cash voucher is checked on the voucher form's expense name instead of the farmer name,
        ' because the voucher path below writes no farmer fields.
        If Trim(lblTitle.Text) = "कॅश व्हाउचर" Then
            If frm_Voucher.Cmb_Exp_Name.Text = "" Then
                MessageBox.Show("खर्चाचे नांव टाका.", Me.Text)
                frm_Voucher.Cmb_Exp_Name.Focus()
                Return
            End If
        End If
        ' The set type is required for exactly the four titles that the bill branch below saves.
        ' Extra receipts and cash vouchers skip both this test and the serial number test.
        If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Or Trim(lblTitle.Text) = "किरकोळ विक्री" Or Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
            If cmb_SetType.Text = "" Then
                MessageBox.Show("संच प्रकार टाका.", Me.Text)
                cmb_SetType.Focus()
                Return
            End If
            ' Val gives 0 for empty text, so this check stops an empty serial number. Text such as
            ' "12abc" still passes as 12, but the CInt calls below throw on it.
            If Val(txt_SN.Text) = 0 Then
                ' Returning here leaves the form as it is and writes nothing, because the loader
                ' and all saving come later in the method.
                MessageBox.Show("Wrong Sr No. Close software and try again.", Me.Text)
                Return
            End If

        End If
        ' The loader starts only after every check above has passed, so a validation return never
        ' opens a loader.
        Dim LoaderThread As New Thread(New ThreadStart(AddressOf ShowLoaderForm))
        ' ShowLoaderForm runs on this new thread. The UI thread keeps going and does all of the
        ' saving below.
        LoaderThread.Start()
        ' This thread waits on loaderReady before doing any save work. Every later
        ' loaderForm.CloseForm assignment therefore comes after this wait.
        loaderReady.WaitOne()

        ' Extra receipt path. It builds one row of table_Extra_Rcpt from the receipt form and the
        ' main window's farmer fields, then writes it with Adptr_Extra_Rcpt.
        If Trim(lblTitle.Text) = "एक्स्ट्रा जमा पावती" Then
            ' createtableExtra_Rcpt runs before the table is searched or added to. It runs again
            ' after a new row is saved, so the new Sr_No can be read back.
            createtableExtra_Rcpt()

            ' The financial year is worked out from the receipt form's date, not from today's
            ' date.
            Dim selectedDate As Date = frm_Receipt.DateTimePicker1.Value
            Dim selectedMonth As Integer = DateAndTime.Month(selectedDate)

            Dim beginYear As String
            Dim endYear As String
            ' The financial year starts in April. Months 4 to 12 belong to the year that begins in
            ' the selected calendar year. Months 1 to 3 belong to the year that began the calendar
            ' year before.
            If selectedMonth >= 4 Then
                ' Year returns a number, which is stored as text here, and that text is what
                ' endYear.Substring cuts below. Example: a date in December 2024 gives beginYear
                ' "2024" and endYear "2025".
                beginYear = Year(selectedDate)
                endYear = Year(selectedDate) + 1
            Else
                ' Example: a date in January 2025 gives beginYear "2024" and endYear "2025". That
                ' is the same financial year as December 2024.
                beginYear = Year(selectedDate) - 1
                endYear = Year(selectedDate)
            End If

            ' Only the last two digits of the end year are kept. Example: year 2024 in March gives
            ' "2023-24", and in April gives "2024-25".
            Dim finYear = beginYear & "-" & endYear.Substring(endYear.Length - 2)
            ' The year is first shown on the receipt form and then read back from that box into
            ' IYear. The stored year therefore matches what the user sees.
            frm_Receipt.txt_year.Text = finYear

            Dim dr1 As DataRow
            Try
                ' A Tag of "New" adds a row. Any other value edits the row whose Sr_No is on the
                ' receipt form. If no row matches, indexing the empty result throws and the save
                ' stops with the error message.
                If Me.Tag = "New" Then
                    ' NewRow only builds a detached row with the table's columns. The row joins
                    ' the table when Rows.Add runs after its fields are filled.
                    dr1 = table_Extra_Rcpt.NewRow()
                Else
                    Dim the_query5() As DataRow
                    ' CLng runs before the filter text is built, so a non-numeric Sr_No throws
                    ' here instead of reaching Select. Example: Sr_No text "7" gives the filter
                    ' "Sr_No= 7".
                    the_query5 = table_Extra_Rcpt.Select("Sr_No= " & CLng(frm_Receipt.txt_SN.Text))
                    ' When several rows match, only the first one in the result is edited.
                    dr1 = the_query5(0)
                End If

                With dr1
                    ' CInt throws on an empty or non-numeric reference number, which stops the
                    ' save. The amount uses Val, which turns such text into 0 instead.
                    .Item("Ref_No") = CInt(frm_Receipt.txt_Ref_No.Text)
                    ' The picker's Value is stored whole, so the time of day is kept along with
                    ' the date.
                    .Item("RDate") = frm_Receipt.DateTimePicker1.Value
                    .Item("Rcpt_Amount") = Val(frm_Receipt.txt_Rcpt_Amount.Text)
                    .Item("Details") = frm_Receipt.txt_Details.Text
                    ' The farmer and location fields come from the main window's combos, not from
                    ' the receipt form.
                    .Item("farmer_name") = cmb_Farmer.Text
                    .Item("Village") = cmb_Village.Text
                    .Item("taluka") = cmb_Taluka.Text
                    .Item("dist") = cmb_Dist.Text
                    .Item("FarmerMobile") = txt_Mob.Text
                    .Item("IYear") = frm_Receipt.txt_year.Text
                    ' Dukan_name is written from the dealer combo on every save path in this
                    ' method.
                    .Item("Dukan_name") = cmbDealer.Text

                End With
                ' An edited row is already in the table, and the Item assignments above mark it as
                ' Modified. So only a new row needs to be added here.
                If Me.Tag = "New" Then
                    table_Extra_Rcpt.Rows.Add(dr1)
                End If
                ' Update writes only the changed rows of the whole table. It opens and closes the
                ' connection itself when the connection is closed.
                Adptr_Extra_Rcpt.Update(table_Extra_Rcpt)
                ' A new receipt keeps the Sr_No the database gave it, so saving it again edits that row.
                If Me.Tag = "New" Then
                    createtableExtra_Rcpt()
                    ' Compute returns the largest Sr_No in the reloaded table. This picks the new
                    ' receipt's number only while that number is the highest in the table.
                    frm_Receipt.txt_SN.Text = table_Extra_Rcpt.Compute("MAX(Sr_No)", "")
                End If
            Catch ex As Exception
                ' The connection is closed on every failure path because later steps call Open
                ' unconditionally, and Open throws on an already open connection.
                con.Close()
                ' Setting CloseForm before the message box removes the loader before the error is
                ' shown.
                loaderForm.CloseForm = True
                MessageBox.Show("Error:" + ex.Message, "Extra Receipt")
                ' Returning leaves Me.Tag as it was. A failed new receipt therefore stays in New
                ' mode, and the next save tries an insert again.
                Return
            End Try

            ' After a successful save the record counts as open. Saving it again then edits the
            ' same row instead of adding another.
            Me.Tag = "Open"
            loaderForm.CloseForm = True
            ' The confirmation joins the receipt form's label text with the reference number. The
            ' current title appears in the caption.
            MessageBox.Show(frm_Receipt.Label6.Text + " " + frm_Receipt.txt_Ref_No.Text + " सेव्ह झाले आहे.", "Peldenia Irrigation 2.0 : " + lblTitle.Text)
        ElseIf Trim(lblTitle.Text) = "कॅश व्हाउचर" Then
            ' Cash voucher path. It follows the same new-or-edit pattern as the extra receipt,
            ' using table_CashPmnt and Adptr_CashPmnt with fields taken from the voucher form.
            createtableCashPmnt()

            ' The voucher date drives the financial year. Example: a voucher dated in March 2025
            ' gives "2024-25".
            Dim selectedDate As Date = frm_Voucher.DateTimePicker1.Value
            Dim selectedMonth As Integer = DateAndTime.Month(selectedDate)

            Dim beginYear As String
            Dim endYear As String
            If selectedMonth >= 4 Then
                beginYear = Year(selectedDate)
                endYear = Year(selectedDate) + 1
            Else
                beginYear = Year(selectedDate) - 1
                endYear = Year(selectedDate)
            End If

            ' This is the same April-start year, taken from the voucher date.
            Dim finYear = beginYear & "-" & endYear.Substring(endYear.Length - 2)
            ' The year is shown on the voucher form first, then read back into IYear below.
            frm_Voucher.txt_year.Text = finYear

            Dim dr1 As DataRow
            Try
                If Me.Tag = "New" Then
                    dr1 = table_CashPmnt.NewRow()
                Else
                    Dim the_query5() As DataRow
                    ' An edit finds the voucher by the Sr_No on the voucher form. If nothing
                    ' matches, indexing the empty array throws, and the catch below reports it.
                    the_query5 = table_CashPmnt.Select("Sr_No= " & CLng(frm_Voucher.txt_SN.Text))
                    dr1 = the_query5(0)
                End If
                With dr1
                    ' CInt stops the save on an empty or non-numeric reference number. Paid_Amount
                    ' below uses Val instead and stores 0 for such text.
                    .Item("Ref_No") = CInt(frm_Voucher.txt_Ref_No.Text)
                    .Item("VDate") = frm_Voucher.DateTimePicker1.Value
                    ' The expense name required by the check at the top is stored as typed.
                    .Item("Exp_Name") = frm_Voucher.Cmb_Exp_Name.Text
                    .Item("Paid_Amount") = Val(frm_Voucher.txt_Paid_Amount.Text)
                    ' Narration takes the text of the voucher form's details box.
                    .Item("Narration") = frm_Voucher.txt_Details.Text
                    .Item("IYear") = frm_Voucher.txt_year.Text
                    .Item("Dukan_name") = cmbDealer.Text

                End With
                If Me.Tag = "New" Then
                    table_CashPmnt.Rows.Add(dr1)
                End If
                ' Update sends the changed rows of table_CashPmnt, which include the row just
                ' added or edited.
                Adptr_CashPmnt.Update(table_CashPmnt)
                ' A new voucher keeps the Sr_No the database gave it, for saving it again and Print Voucher.
                If Me.Tag = "New" Then
                    createtableCashPmnt()
                    ' After the reload, the highest Sr_No is taken as the new voucher's number,
                    ' the same way as in the receipt path.
                    frm_Voucher.txt_SN.Text = table_CashPmnt.Compute("MAX(Sr_No)", "")
                End If
            Catch ex As Exception
                con.Close()
                loaderForm.CloseForm = True
                ' Failure handling matches the receipt path. The loader closes, the error appears
                ' in a box titled for cash vouchers, and Me.Tag is left unchanged.
                MessageBox.Show("Error:" + ex.Message, "Cash Voucher")
                Return
            End Try

            ' A saved voucher switches to edit mode, so saving again updates the row with this
            ' Sr_No.
            Me.Tag = "Open"
            loaderForm.CloseForm = True
            ' The confirmation shows the voucher form's label text and the reference number.
            MessageBox.Show(frm_Voucher.Label6.Text + " " + frm_Voucher.txt_Ref_No.Text + " सेव्ह झाले आहे.", "Peldenia Irrigation 2.0 : " + lblTitle.Text)

        Else
            ' The quote-wise label is hidden at the start of every save through this branch.
            lbl_quotwise.Visible = False
            ' createtableirrig runs before table_Irrig is searched or added to below.
            createtableirrig()


            Dim sn As String = txtStringBillNo.Text + " " + txt_BillNo.Text
            ' All of the saving in this branch happens inside this test.
            If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Or Trim(lblTitle.Text) = "किरकोळ विक्री" Or Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
                ' Bill records take their financial year from the bill form's date. Example: a
                ' bill dated 1 April 2025 gives "2025-26", while one dated 31 March 2025 gives
                ' "2024-25".
                Dim selectedDate As Date = frm_Bill.DateTimePicker1.Value
                Dim selectedMonth As Integer = DateAndTime.Month(selectedDate)

                Dim beginYear As String
                Dim endYear As String
                If selectedMonth >= 4 Then
                    beginYear = Year(selectedDate)
                    endYear = Year(selectedDate) + 1
                Else
                    beginYear = Year(selectedDate) - 1
                    endYear = Year(selectedDate)
                End If

                ' This is the same April-start year, taken from the bill date and shared by the
                ' linked receipt below.
                Dim finYear = beginYear & "-" & endYear.Substring(endYear.Length - 2)
                ' The bill form's year box feeds Iyear on the Irrig row. It also feeds IYear on a
                ' linked receipt later in the save.
                frm_Bill.txt_year.Text = finYear

                Dim dr2 As DataRow
                Try
                    ' CInt throws on a serial number that is not plain numeric text. The handler
                    ' below then shows the error together with the serial text and Tag.
                    Dim SerialNumber = CInt(txt_SN.Text)
                    If Me.Tag = "New" Then
                        ' The new row stays detached until Rows.Add runs, after all of its fields
                        ' are set.
                        dr2 = table_Irrig.NewRow
                        ' Bill_No is set only on a new row. An existing row is found by it and
                        ' keeps it.
                        dr2.Item("Bill_No") = CInt(txt_SN.Text)
                    Else
                        Dim the_query5() As DataRow
                        ' Example: serial text "42" gives the filter "Bill_No = 42". With no
                        ' match, indexing the empty result throws, and the catch below shows the
                        ' serial number and Tag.
                        the_query5 = table_Irrig.Select("Bill_No = " & SerialNumber)
                        dr2 = the_query5(0)
                    End If
                    With dr2
                        ' IDate is set for all four record types and keeps the picker's time of
                        ' day.
                        .Item("IDate") = frm_Bill.DateTimePicker1.Value

                        ' Farmer details are written only for the three sales types. For a
                        ' purchase challan, these columns keep their stored values on edit, or
                        ' their column defaults on a new row.
                        If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Or Trim(lblTitle.Text) = "किरकोळ विक्री" Then
                            .Item("farmer_name") = cmb_Farmer.Text
                            .Item("Village") = cmb_Village.Text
                            .Item("Shivar") = cmb_Shivar.Text
                            .Item("taluka") = cmb_Taluka.Text
                            .Item("dist") = cmb_Dist.Text
                            .Item("FarmerMobile") = txt_Mob.Text
                            .Item("ApplicationId") = txt_Appid.Text
                            .Item("BenificiaryId") = txt_benef.Text
                        End If

                        If Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
                            ' Purchase challans store the supplier's name and GST number from the
                            ' main window instead of farmer details.
                            .Item("Pur_Party") = Cmb_PurParty.Text
                            .Item("Pur_Party_GSTN") = txt_PurGSTN.Text
                            ' The NumericUpDown's Text is stored, not its Value, so the column
                            ' receives the number as displayed text.
                            .Item("Pur_SprinklerSet") = NumericUD.Text
                            ' For a purchase challan, BillNo holds the supplier's bill number from
                            ' the combo, not the shop's own prefix and number.
                            .Item("BillNo") = cmb_PurBillNo.Text
                        Else
                            ' For sales records, BillNo is the prefix and the number joined with
                            ' no space. Example: prefix "A" and number "15" give "A15".
                            .Item("BillNo") = txtStringBillNo.Text + txt_BillNo.Text
                        End If
                        ' SanchPrakar is assigned before the test below. That test reads the value
                        ' back from the row, so it sees cmb_SetType.Text.
                        .Item("SanchPrakar") = cmb_SetType.Text
                        ' For the set type shown here, mainitem is not written, so on edit it
                        ' keeps its stored value.
                        If .Item("SanchPrakar") <> "ठिबक" Then
                            ' mainitem takes the main item chosen on the bill form.
                            .Item("mainitem") = frm_Bill.cmb_MainItem.Text
                        End If
                        ' Layout, crop and dripper data from the graph form are saved only for
                        ' subsidy cases and quotations. Retail sales and purchase challans leave
                        ' these columns untouched.
                        If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Then
                            ' The first four gat number boxes fill gat_no through gat_no3. The
                            ' fifth and sixth boxes go to Varsdar1 and Varsdar2 through the direct
                            ' UPDATE further down.
                            .Item("gat_no") = frm_graph.txt_GatNo1.Text
                            .Item("gat_no1") = frm_graph.txt_GatNo2.Text
                            .Item("gat_no2") = frm_graph.txt_GatNo3.Text
                            .Item("gat_no3") = frm_graph.txt_GatNo4.Text
                            .Item("crop_name") = frm_graph.cmb_Pik1.Text
                            .Item("crop_name2") = frm_graph.cmb_Pik2.Text
                            .Item("crop_name3") = frm_graph.cmb_Pik3.Text
                            .Item("crop_name4") = frm_graph.cmb_Pik4.Text
                            .Item("crop_name4") = frm_graph.cmb_Pik4.Text
                            ' Each pair below takes a lines box for the first column and the
                            ' matching crops box for the second. The pairs cover rows 1 to 4 of
                            ' the graph form's distance boxes.
                            .Item("lag1") = frm_graph.txtDist2lines1.Text
                            .Item("lag2") = frm_graph.txtDist2Crops1.Text
                            .Item("pipenofrom") = frm_graph.txtDist2lines2.Text
                            .Item("pipenoto") = frm_graph.txtDist2Crops2.Text
                            .Item("risernofrom") = frm_graph.txtDist2lines3.Text
                            .Item("risernoto") = frm_graph.txtDist2Crops3.Text
                            .Item("interval_get_water") = frm_graph.txtDist2lines4.Text
                            .Item("intgetw_const") = frm_graph.txtDist2Crops4.Text
                            .Item("scale1") = frm_graph.TxtScale.Text
                            .Item("Driper_Type") = frm_graph.cmb_Online1.Text
                            ' Dripper counts use Val, so an empty box stores 0. The other graph
                            ' fields above are stored as raw text.
                            .Item("Driper_per_Plant") = Val(frm_graph.Num_Dripper1.Text)
                            .Item("Driper_Type2") = frm_graph.cmb_Online2.Text
                            .Item("Driper_per_Plant2") = Val(frm_graph.Num_Dripper2.Text)
                            .Item("Driper_Type3") = frm_graph.cmb_Online3.Text
                            .Item("Driper_per_Plant3") = Val(frm_graph.Num_Dripper3.Text)
                            .Item("Driper_Type4") = frm_graph.cmb_Online4.Text
                            .Item("Driper_per_Plant4") = Val(frm_graph.Num_Dripper4.Text)

                            ' The first plot's four side-length boxes fill length, width,
                            ' pl_per_row and no_of_row, taken in the order north, west, south,
                            ' east.
                            .Item("length") = frm_graph.TBNorthLen1.Text
                            .Item("width") = frm_graph.TBWestLen1.Text
                            .Item("pl_per_row") = frm_graph.TBSouthLen1.Text
                            .Item("no_of_row") = frm_graph.TBEastLen1.Text
                            ' Ltr_Dir is False for the vertical option and True otherwise.
                            If frm_graph.Rad_LatDirectionVert1.Checked = True Then
                                .Item("Ltr_Dir1") = False
                            Else
                                .Item("Ltr_Dir1") = True
                            End If
                            ' The second to fourth lateral direction choices follow the same rule:
                            ' vertical stores False, and anything else stores True.
                            If frm_graph.Rad_LatDirectionVert2.Checked = True Then
                                .Item("Ltr_Dir2") = False
                            Else
                                .Item("Ltr_Dir2") = True
                            End If
                            If frm_graph.Rad_LatDirectionVert3.Checked = True Then
                                .Item("Ltr_Dir3") = False
                            Else
                                .Item("Ltr_Dir3") = True
                            End If
                            If frm_graph.Rad_LatDirectionVert4.Checked = True Then
                                .Item("Ltr_Dir4") = False
                            Else
                                .Item("Ltr_Dir4") = True
                            End If
                        End If
                        If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Then
                            ' When frm_Print is Nothing, no print-form field is touched. An edited
                            ' record then keeps its stored values for all of them.
                            If Not frm_Print Is Nothing Then
                                ' An unchecked date picker clears the stored date with DBNull
                                ' instead of saving the picker's value.
                                If frm_Print.DateTimePicker1.Checked Then
                                    .Item("ApplDate") = frm_Print.DateTimePicker1.Value
                                Else
                                    .Item("ApplDate") = DBNull.Value
                                End If
                                If frm_Print.DateTimePicker2.Checked Then
                                    .Item("irr_st_date") = frm_Print.DateTimePicker2.Value
                                Else
                                    .Item("irr_st_date") = DBNull.Value
                                End If
                                If frm_Print.DateTimePicker3.Checked Then
                                    .Item("PurvaSammati_Date") = frm_Print.DateTimePicker3.Value
                                Else
                                    .Item("PurvaSammati_Date") = DBNull.Value
                                End If
                                ' Area is stored as text: the h box, a dot, then the r box.
                                ' Example: 2 and 40 give "2.40". An empty r box leaves a trailing
                                ' dot.
                                .Item("tot_farm_area") = frm_Print.txt_8A_h.Text & "." & frm_Print.txt_8A_r.Text
                                .Item("tot_areaunder_drip_irr") = frm_Print.txt_DripArea_h.Text & "." & frm_Print.txt_DripArea_r.Text
                                .Item("tot_gat_area") = frm_Print.txt_712_h.Text & "." & frm_Print.txt_712_r.Text
                                ' The bank details are stored as the combo and box text, without
                                ' any checks.
                                .Item("fbank") = frm_Print.cmb_fbank.Text
                                .Item("ac_no") = frm_Print.txt_ac_no.Text
                                .Item("bankBranch") = frm_Print.cmb_bankBranch.Text
                                .Item("Ifsc") = frm_Print.cmb_Ifsc.Text
                                ' The two officer names come from ComboBox1 and ComboBox2 on the
                                ' print form.
                                .Item("up_adhikari") = frm_Print.ComboBox1.Text
                                .Item("Mandal_KrushiAdhi") = frm_Print.ComboBox2.Text

                                ' A witness is stored as four fields joined by "|" in a fixed
                                ' order. The fields must not contain "|" if they are to stay
                                ' separable.
                                .Item("Sakshidar1") = frm_Print.txt_Sakshidar1.Text & "|" & frm_Print.txt_rahnar1.Text & "|" & frm_Print.txt_taluka1.Text & "|" & frm_Print.txt_Dist1.Text
                                ' In the joined format, four empty boxes store "|||". A name with
                                ' the other three boxes empty stores the name followed by "|||".
                                .Item("Sakshidar2") = frm_Print.txt_Sakshidar2.Text & "|" & frm_Print.txt_rahnar2.Text & "|" & frm_Print.txt_taluka2.Text & "|" & frm_Print.txt_Dist2.Text
                                .Item("VihirMalak") = frm_Print.txt_VihirMalak.Text
                                .Item("FCast") = frm_Print.cmb_FCast.Text
                                .Item("Vargvari") = frm_Print.cmb_Vargvari.Text

                                .Item("el_eng") = frm_Print.cmb_el_eng.Text
                                .Item("water_depth") = frm_Print.Cmb_filestatus.Text
                                .Item("Fname") = frm_Print.txt_Fname.Text
                                .Item("HName") = frm_Print.Cmb_supervisor.Text
                                .Item("typeofsoil") = frm_Print.Cmb_typeofsoil.Text
                                .Item("driper_disc") = frm_Print.Cmb_driper_disc.Text

                            End If
                        End If
                        ' Yojna and its extra fields are written only while the combo is visible.
                        ' Otherwise the stored values are left unchanged.
                        If cmb_Yojna.Visible = True Then
                            ' Yojna is written only while the scheme combo is visible. Hiding the
                            ' combo keeps the stored scheme on edit.
                            .Item("Yojna") = cmb_Yojna.Text
                            ' Under the scheme shown, subsidy cases also store the address and BPL
                            ' fields from the print form.
                            If cmb_Yojna.Text = "पोकरा" Then
                                If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Then
                                    ' These extra address fields are saved only for subsidy cases
                                    ' under the scheme shown. Quotations under the same scheme do
                                    ' not save them.
                                    .Item("gaavSamuhno") = frm_Print.txt_gaavSamuhno.Text
                                    .Item("Houseno") = frm_Print.txt_Houseno.Text
                                    .Item("gallino") = frm_Print.txt_gallino.Text
                                    .Item("MuPost") = frm_Print.txt_MuPost.Text
                                    .Item("pinno") = frm_Print.txt_pinno.Text
                                    .Item("bplno") = frm_Print.txt_bplno.Text
                                    ' gsbdate always takes the picker's value, with no Checked
                                    ' test. Unlike ApplDate, it is never cleared to DBNull here.
                                    .Item("gsbdate") = frm_Print.DateTimePicker4.Value
                                    .Item("PurvaSammati_No") = frm_Print.txt_PurvaSammati_No.Text
                                End If
                            End If
                        End If
                        ' Quotations take the witnesses, well owner, name and application date
                        ' from the bill form instead of the print form. The witnesses use the same
                        ' "|"-joined format.
                        If Trim(lblTitle.Text) = "कोटेशन" Then
                            .Item("Sakshidar1") = frm_Bill.txt_Sakshidar1.Text & "|" & frm_Bill.txt_rahnar1.Text & "|" & frm_Bill.txt_taluka1.Text & "|" & frm_Bill.txt_Dist1.Text
                            .Item("Sakshidar2") = frm_Bill.txt_Sakshidar2.Text & "|" & frm_Bill.txt_rahnar2.Text & "|" & frm_Bill.txt_taluka2.Text & "|" & frm_Bill.txt_Dist2.Text
                            .Item("VihirMalak") = frm_Bill.txt_VihirMalak.Text
                            .Item("Fname") = frm_Bill.txt_Fname.Text
                            ' An unchecked picker stores DBNull in ApplDate, the same rule the
                            ' subsidy path applies with its own picker.
                            If frm_Bill.DateTimePicker2.Checked Then
                                .Item("ApplDate") = frm_Bill.DateTimePicker2.Value
                            Else
                                .Item("ApplDate") = DBNull.Value
                            End If
                        End If
                        ' AdharCardNo is written for every record type in this branch, including
                        ' purchase challans.
                        .Item("AdharCardNo") = txt_Adharno.Text
                        ' For these three set types, dukan_Add holds the model name from the bill
                        ' form instead of the shop address.
                        If cmb_SetType.Text = "पॉवर टिलर" Or cmb_SetType.Text = "पॉवर विडर" Or cmb_SetType.Text = "स्प्रे-पंप" Then
                            .Item("dukan_Add") = frm_Bill.txtModelName.Text
                        Else
                            .Item("dukan_Add") = txt_dukan_Add.Text
                        End If
                        ' The company, year and dealer are written for all four record types.
                        .Item("comp_name") = frm_Bill.cmb_Company.Text
                        ' Iyear takes the financial year that was just placed in the bill form's
                        ' year box.
                        .Item("Iyear") = frm_Bill.txt_year.Text
                        .Item("Dukan_name") = cmbDealer.Text
                        ' The trimmed title text itself is stored as the record type. Changing a
                        ' title's wording therefore changes the stored value.
                        .Item("ProjectType") = Trim(lblTitle.Text)
                        ' nonisiOn is written only while the checkbox is visible.
                        If ChkbNonISI.Visible Then
                            ' The checkbox state is stored as a Boolean, which is True when the
                            ' box is checked.
                            If ChkbNonISI.Checked Then
                                .Item("nonisiOn") = True
                            Else
                                .Item("nonisiOn") = False

                            End If
                        End If
                        ' Money fields use Val, so an empty or non-numeric total stores 0 instead
                        ' of failing.
                        .Item("amt") = Val(frm_Bill.txt_total.Text)
                        ' Two discount levels are kept. Each has a percentage (discp, discp2) and
                        ' an amount (disc, disc2), and all four are read with Val.
                        .Item("discp") = Val(frm_Bill.txt_discp.Text)
                        .Item("disc") = Val(frm_Bill.txt_discount_tot.Text)
                        .Item("discp2") = Val(frm_Bill.txt_discp2.Text)
                        .Item("disc2") = Val(frm_Bill.txt_discount_tot2.Text)
                        ' The installation charges and the net bill total are copied from the bill
                        ' form's totals. Nothing is recomputed here.
                        .Item("Inst_Charges") = Val(frm_Bill.txt_install_chrg.Text)
                        .Item("Bill_Amt") = Val(frm_Bill.txt_net_tot.Text)
                        ' cheque_no stores the text of the received-by combo as entered.
                        .Item("cheque_no") = frm_Bill.cmb_rcvd.Text
                        ' jama_amt is the amount received. It is read with Val, so empty text
                        ' stores 0.
                        .Item("jama_amt") = Val(frm_Bill.txtRcvd.Text)

                    End With
                    ' Only a new row is added here, because an edited row is already in
                    ' table_Irrig.
                    If Me.Tag = "New" Then
                        table_Irrig.Rows.Add(dr2)
                    End If
                    ' The row must reach the database before the UPDATE below, which finds it by
                    ' Bill_No. For a new record, this insert is what creates that row, so the two
                    ' steps cannot swap order.
                    Adptr_Irrig.Update(table_Irrig)
                    ' Subsidy cases and quotations write a few more Irrig columns with a direct
                    ' UPDATE on con. This runs after the adapter has stored the row.
                    If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Then
                        ' Ensure the connection is open

                        If con.State <> ConnectionState.Open Then
                            ' The adapter update above leaves the connection in the state it found
                            ' it. So the state is tested here rather than assumed.
                            con.Open()
                        End If
                        ' Subsidy cases also store anaudanaName and take crop_age from the print
                        ' form. Quotations take crop_age from the bill form instead.
                        If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Then
                            ' Create an OleDbCommand object for the UPDATE statement
                            Dim command As New OleDbCommand("UPDATE Irrig SET Varsdar1 = ?, Varsdar2 = ?, crop_age = ?, anaudanaName = ? WHERE Bill_No = ?", con)

                            ' Add parameters
                            command.Parameters.AddWithValue("?", frm_graph.txt_GatNo5.Text) ' Value for Varsdar1
                            ' Varsdar2 gets the sixth gat number box, and Varsdar1 above gets the
                            ' fifth.
                            command.Parameters.AddWithValue("?", frm_graph.txt_GatNo6.Text) ' Value for Varsdar2
                            ' crop_age is passed as the text of the NumericUpDown value.
                            command.Parameters.AddWithValue("?", frm_Print.NumericUpDown1.Value.ToString) ' Value for crop_age
                            ' anaudanaName is written only for subsidy cases, and its value comes
                            ' from the print form.
                            command.Parameters.AddWithValue("?", frm_Print.txtanaudanaName.Text)
                            ' OleDb binds parameters by position and ignores their names. This
                            ' value must stay last, matching the ? in the WHERE clause.
                            command.Parameters.AddWithValue("?", CInt(txt_SN.Text)) ' The Bill_No to identify the record

                            ' Execute the update command
                            command.ExecuteNonQuery()
                        Else
                            ' Create an OleDbCommand object for the UPDATE statement
                            Dim command As New OleDbCommand("UPDATE Irrig SET Varsdar1 = ?, Varsdar2 = ?, crop_age = ? WHERE Bill_No = ?", con)

                            ' Add parameters
                            command.Parameters.AddWithValue("?", frm_graph.txt_GatNo5.Text) ' Value for Varsdar1
                            ' The quotation UPDATE has four parameters instead of five. They are
                            ' still added in the order of the ? marks, from left to right.
                            command.Parameters.AddWithValue("?", frm_graph.txt_GatNo6.Text) ' Value for Varsdar2
                            ' Quotations take crop_age from the bill form's NumericUpDown, passed
                            ' as text.
                            command.Parameters.AddWithValue("?", frm_Bill.NumericUpDown1.Value.ToString) ' Value for crop_age
                            ' Bill_No is added last so that it binds to the ? in the WHERE clause.
                            command.Parameters.AddWithValue("?", CInt(txt_SN.Text)) ' The Bill_No to identify the record

                            ' Execute the update command
                            command.ExecuteNonQuery()

                        End If

                        ' Close the connection
                        con.Close()

                    End If

                Catch ex As Exception
                    ' A failed Irrig save closes the connection here, because an error thrown
                    ' after Open in the UPDATE step would otherwise leave it open.
                    con.Close()
                    ' The message includes the stack trace, serial text and Tag, to show which
                    ' record and which mode failed.
                    loaderForm.CloseForm = True
                    MessageBox.Show("Error: " & ex.Message & vbCrLf & "Location: " & ex.StackTrace & vbCrLf & "txt_SN: " & txt_SN.Text & vbCrLf & "Me.Tag: " & Me.Tag, "Irrig")

                    ' Returning here skips every child table, photo and bill line step. Me.Tag
                    ' also stays as it was.
                    Return
                End Try

                ' Each stage below opens, writes and closes on its own. On failure a stage shows a
                ' message and returns, and the stages before it stay stored.
                If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Then
                    ' Drawing controls are replaced as a whole. Every stored control for this
                    ' Bill_No is removed, then lines and picture boxes are written again from the
                    ' current drawing.
                    Dim deleteSql As String = "DELETE FROM GraphControls WHERE Bill_No = ?"
                    ' This delete runs outside the Try block below, with its own Open and Close.
                    Dim deleteCommand As New OleDbCommand(deleteSql, con)
                    ' Bill_No is passed as a parameter rather than joined into the SQL text.
                    deleteCommand.Parameters.AddWithValue("?", CInt(txt_SN.Text))

                    ' Open the connection
                    con.Open()

                    ' Execute the delete command
                    deleteCommand.ExecuteNonQuery()

                    ' Close the connection
                    con.Close()

                    ' One command object is reused for every inserted control, and its parameters
                    ' are cleared before each row.
                    Dim command As New OleDbCommand()
                    command.Connection = con
                    command.CommandText = "INSERT INTO GraphControls (Bill_No, controlname, array_no, textStr, x1, y1, w1, h1) VALUES (@Bill_No, @controlname, @array_no, @textStr, @x1, @y1, @w1, @h1)"

                    ' lines
                    Try
                        ' The connection stays open for the whole line loop and is closed once,
                        ' after the last line.
                        con.Open()
                        ' i numbers the lines from 0, in the order in which Shapes yields them.
                        Dim i As Integer = 0
                        ' Each line shape in the graph form's Shapes collection becomes one
                        ' GraphControls row.
                        For Each shape As frm_graph.LineShape In frm_graph.Shapes
                            ' Clearing is needed because the command is reused. Without it, each
                            ' pass would add eight more parameters, and positional binding would
                            ' keep reading the first eight, which hold the earlier values.
                            command.Parameters.Clear()
                            ' OleDb ignores the @ names and binds by position. The Add order must
                            ' therefore follow the column order in the INSERT text.
                            command.Parameters.AddWithValue("@Bill_No", CInt(txt_SN.Text))
                            ' For lines, controlname holds the line's type. The picture box rows
                            ' below store the control's Name instead.
                            command.Parameters.AddWithValue("@controlname", shape.LineType)
                            command.Parameters.AddWithValue("@array_no", i)
                            ' Lines carry no text, so textStr is stored as an empty string rather
                            ' than null.
                            command.Parameters.AddWithValue("@textStr", "")
                            ' x1 and y1 are the line's start point, in the graph form's
                            ' coordinates.
                            command.Parameters.AddWithValue("@x1", shape.StartPoint.X)
                            command.Parameters.AddWithValue("@y1", shape.StartPoint.Y)
                            ' A line is stored as its start point plus the offset to its end
                            ' point. Example: start (10, 20) and end (60, 5) store x1 10, y1 20,
                            ' w1 50 and h1 -15. Offsets can be negative.
                            command.Parameters.AddWithValue("@w1", shape.EndPoint.X - shape.StartPoint.X)
                            command.Parameters.AddWithValue("@h1", shape.EndPoint.Y - shape.StartPoint.Y)

                            ' Each line is sent as its own INSERT, with no transaction around
                            ' them. Lines written before a failure therefore stay stored.
                            command.ExecuteNonQuery()
                            i += 1
                        Next
                        ' The connection is closed between the two loops and opened again before
                        ' the picture boxes.
                        con.Close()

                        ' picturebox with text
                        command.Connection = con
                        ' The picture boxes use the same INSERT text and columns as the lines.
                        command.CommandText = "INSERT INTO GraphControls (Bill_No, controlname, array_no, textStr, x1, y1, w1, h1) VALUES (@Bill_No, @controlname, @array_no, @textStr, @x1, @y1, @w1, @h1)"
                        con.Open()
                        ' Every slot is scanned, and empty slots are skipped.
                        For i = 0 To frm_graph.Pic_Control.Length - 1
                            ' Pic_Control can hold slots set to Nothing. Only the filled slots are
                            ' saved.
                            If frm_graph.Pic_Control(i) IsNot Nothing Then
                                command.Parameters.Clear()
                                command.Parameters.AddWithValue("@Bill_No", CInt(txt_SN.Text))
                                ' controlname stores the picture box's Name.
                                command.Parameters.AddWithValue("@controlname", frm_graph.Pic_Control(i).Name)
                                ' array_no comes from the control's Tag, not from i. CInt throws
                                ' if the Tag is not numeric, which stops the rest of the drawing
                                ' save.
                                command.Parameters.AddWithValue("@array_no", CInt(frm_graph.Pic_Control(i).Tag))
                                ' textStr takes the name of the Duplicatecntrl element at the same
                                ' index, so the two arrays must stay aligned slot for slot.
                                command.Parameters.AddWithValue("@textStr", frm_graph.Duplicatecntrl(i).Name)
                                ' For picture boxes, x1 and y1 are the top-left corner, and w1 and
                                ' h1 are the width and height. The line rows above store a start
                                ' point and an offset instead.
                                command.Parameters.AddWithValue("@x1", frm_graph.Pic_Control(i).Location.X) 'X point of Picbox
                                command.Parameters.AddWithValue("@y1", frm_graph.Pic_Control(i).Location.Y)   ' Y point of Picbox
                                command.Parameters.AddWithValue("@w1", frm_graph.Pic_Control(i).Width)
                                command.Parameters.AddWithValue("@h1", frm_graph.Pic_Control(i).Height)
                                ' One row is inserted for each filled slot.
                                command.ExecuteNonQuery()
                            End If
                        Next
                        con.Close()

                    Catch ex As Exception
                        ' If this stage fails, the old GraphControls rows have already been
                        ' deleted. Only the rows inserted before the error remain for this
                        ' Bill_No.
                        con.Close()
                        loaderForm.CloseForm = True
                        MessageBox.Show("Error:" + ex.Message, "Graph Controls")
                        Return
                    End Try

                    ' Old plot rows are deleted only when the first plot exists. With no first
                    ' anchor, rows stored earlier for this Bill_No stay as they were.
                    If frm_graph.firstAnchor1 IsNot Nothing Then ' TO INSERT PLOT1 POINTS DATA
                        ' All PlotDetails rows for this Bill_No are removed before the plots are
                        ' written again.
                        Dim plotDeleteSql As String = "DELETE FROM PlotDetails WHERE Bill_No = ?"
                        Dim plotDeleteCommand As New OleDbCommand(plotDeleteSql, con)
                        plotDeleteCommand.Parameters.AddWithValue("?", CInt(txt_SN.Text))

                        ' Open the connection
                        con.Open()

                        ' Execute the delete command
                        plotDeleteCommand.ExecuteNonQuery()

                        ' Close the connection
                        con.Close()
                        ' One command builder serves all six plot inserts. It builds the insert
                        ' from the select command of Adptr_PlotDetails.
                        Dim Cmdbldr As New OleDbCommandBuilder
                        Cmdbldr.DataAdapter = Adptr_PlotDetails
                        Try
                            If frm_graph.firstAnchor1 IsNot Nothing Then
                                ' Each plot gets one PlotDetails row. Plot 1 is written whenever
                                ' its first anchor exists. Plots 2 to 6 also need text in their
                                ' own gat number box.
                                Dim dr As DataRow = ds_PlotDetails.Tables("PlotDetails").NewRow
                                With dr
                                    .Item("Bill_No") = CInt(txt_SN.Text)
                                    ' The second, third and fourth corner anchors are read without
                                    ' a Nothing test, so they must exist whenever the first one
                                    ' does. Otherwise the exception is reported as Plot Details 1.
                                    .Item("FiA_x1") = frm_graph.firstAnchor1.Location.X
                                    .Item("FiA_y1") = frm_graph.firstAnchor1.Location.Y
                                    .Item("SeA_x1") = frm_graph.secondAnchor1.Location.X
                                    .Item("SeA_y1") = frm_graph.secondAnchor1.Location.Y
                                    .Item("ThA_x1") = frm_graph.thirdAnchor1.Location.X
                                    .Item("ThA_y1") = frm_graph.thirdAnchor1.Location.Y
                                    .Item("FoA_x1") = frm_graph.fourthAnchor1.Location.X
                                    .Item("FoA_y1") = frm_graph.fourthAnchor1.Location.Y
                                    ' Each side group (No, So, Ea, We) is optional and is tested
                                    ' only by its first anchor. When that anchor exists, the other
                                    ' three of the group are read too. Columns of a missing group
                                    ' stay null in the new row.
                                    If frm_graph.NoAnchor1 IsNot Nothing Then
                                        ' North anchors 1 to 4 of plot 1 fill the No1 to No4
                                        ' columns.
                                        .Item("No1_x1") = frm_graph.NoAnchor1.Location.X
                                        .Item("No1_y1") = frm_graph.NoAnchor1.Location.Y
                                        .Item("No2_x1") = frm_graph.NoAnchor2.Location.X
                                        .Item("No2_y1") = frm_graph.NoAnchor2.Location.Y
                                        .Item("No3_x1") = frm_graph.NoAnchor3.Location.X
                                        .Item("No3_y1") = frm_graph.NoAnchor3.Location.Y
                                        .Item("No4_x1") = frm_graph.NoAnchor4.Location.X
                                        .Item("No4_y1") = frm_graph.NoAnchor4.Location.Y
                                    End If
                                    If frm_graph.SoAnchor1 IsNot Nothing Then
                                        .Item("So1_x1") = frm_graph.SoAnchor1.Location.X
                                        .Item("So1_y1") = frm_graph.SoAnchor1.Location.Y
                                        .Item("So2_x1") = frm_graph.SoAnchor2.Location.X
                                        .Item("So2_y1") = frm_graph.SoAnchor2.Location.Y
                                        .Item("So3_x1") = frm_graph.SoAnchor3.Location.X
                                        .Item("So3_y1") = frm_graph.SoAnchor3.Location.Y
                                        .Item("So4_x1") = frm_graph.SoAnchor4.Location.X
                                        .Item("So4_y1") = frm_graph.SoAnchor4.Location.Y
                                    End If
                                    If frm_graph.EaAnchor1 IsNot Nothing Then
                                        .Item("Ea1_x1") = frm_graph.EaAnchor1.Location.X
                                        .Item("Ea1_y1") = frm_graph.EaAnchor1.Location.Y
                                        .Item("Ea2_x1") = frm_graph.EaAnchor2.Location.X
                                        .Item("Ea2_y1") = frm_graph.EaAnchor2.Location.Y
                                        .Item("Ea3_x1") = frm_graph.EaAnchor3.Location.X
                                        .Item("Ea3_y1") = frm_graph.EaAnchor3.Location.Y
                                        .Item("Ea4_x1") = frm_graph.EaAnchor4.Location.X
                                        .Item("Ea4_y1") = frm_graph.EaAnchor4.Location.Y
                                    End If
                                    If frm_graph.WeAnchor1 IsNot Nothing Then
                                        .Item("We1_x1") = frm_graph.WeAnchor1.Location.X
                                        .Item("We1_y1") = frm_graph.WeAnchor1.Location.Y
                                        .Item("We2_x1") = frm_graph.WeAnchor2.Location.X
                                        .Item("We2_y1") = frm_graph.WeAnchor2.Location.Y
                                        .Item("We3_x1") = frm_graph.WeAnchor3.Location.X
                                        .Item("We3_y1") = frm_graph.WeAnchor3.Location.Y
                                        .Item("We4_x1") = frm_graph.WeAnchor4.Location.X
                                        .Item("We4_y1") = frm_graph.WeAnchor4.Location.Y
                                    End If
                                End With

                                ' Adding the row makes it the Added row that the Update below
                                ' inserts.
                                ds_PlotDetails.Tables("PlotDetails").Rows.Add(dr)
                                con.Open()
                                ' The command builder derives the insert from the adapter's
                                ' select. The new row is the only Added row in the table, so
                                ' Update inserts just this one.
                                Adptr_PlotDetails.InsertCommand = Cmdbldr.GetInsertCommand
                                Adptr_PlotDetails.Update(ds_PlotDetails, "PlotDetails")
                                ' The connection is closed after each plot, because the next
                                ' plot's block calls Open unconditionally.
                                con.Close()

                            End If
                        Catch ex As Exception
                            ' A failure in plot 1 stops the save before plots 2 to 6, the heirs,
                            ' the photos, the receipt and the bill lines.
                            con.Close()
                            loaderForm.CloseForm = True
                            MessageBox.Show("Error:" + ex.Message, "Plot Details 1")
                            Return
                        End Try
                        Try
                            ' Plot 2 needs both its first anchor and text in the second gat number
                            ' box. If either is missing, no row is written for it.
                            If frm_graph.firstAnchor2 IsNot Nothing Then
                                If Trim(frm_graph.txt_GatNo2.Text) <> "" Then
                                    Dim dr As DataRow = ds_PlotDetails.Tables("PlotDetails").NewRow
                                    With dr
                                        ' This row carries no plot number. Only the insert order
                                        ' follows the plot order.
                                        .Item("Bill_No") = CInt(txt_SN.Text)
                                        ' Plot 2 fills the same corner columns as plot 1, from the
                                        ' second set of anchors.
                                        .Item("FiA_x1") = frm_graph.firstAnchor2.Location.X
                                        .Item("FiA_y1") = frm_graph.firstAnchor2.Location.Y
                                        .Item("SeA_x1") = frm_graph.secondAnchor2.Location.X
                                        .Item("SeA_y1") = frm_graph.secondAnchor2.Location.Y
                                        .Item("ThA_x1") = frm_graph.thirdAnchor2.Location.X
                                        .Item("ThA_y1") = frm_graph.thirdAnchor2.Location.Y
                                        .Item("FoA_x1") = frm_graph.fourthAnchor2.Location.X
                                        .Item("FoA_y1") = frm_graph.fourthAnchor2.Location.Y
                                        ' Plot k uses side anchors 4k-3 to 4k. For plot 2 that is
                                        ' anchors 5 to 8, and for plot 3 anchors 9 to 12.
                                        If frm_graph.NoAnchor5 IsNot Nothing Then
                                            .Item("No1_x1") = frm_graph.NoAnchor5.Location.X
                                            .Item("No1_y1") = frm_graph.NoAnchor5.Location.Y
                                            .Item("No2_x1") = frm_graph.NoAnchor6.Location.X
                                            .Item("No2_y1") = frm_graph.NoAnchor6.Location.Y
                                            .Item("No3_x1") = frm_graph.NoAnchor7.Location.X
                                            .Item("No3_y1") = frm_graph.NoAnchor7.Location.Y
                                            .Item("No4_x1") = frm_graph.NoAnchor8.Location.X
                                            .Item("No4_y1") = frm_graph.NoAnchor8.Location.Y
                                        End If
                                        If frm_graph.SoAnchor5 IsNot Nothing Then
                                            .Item("So1_x1") = frm_graph.SoAnchor5.Location.X
                                            .Item("So1_y1") = frm_graph.SoAnchor5.Location.Y
                                            .Item("So2_x1") = frm_graph.SoAnchor6.Location.X
                                            .Item("So2_y1") = frm_graph.SoAnchor6.Location.Y
                                            .Item("So3_x1") = frm_graph.SoAnchor7.Location.X
                                            .Item("So3_y1") = frm_graph.SoAnchor7.Location.Y
                                            .Item("So4_x1") = frm_graph.SoAnchor8.Location.X
                                            .Item("So4_y1") = frm_graph.SoAnchor8.Location.Y
                                        End If
                                        If frm_graph.EaAnchor5 IsNot Nothing Then
                                            .Item("Ea1_x1") = frm_graph.EaAnchor5.Location.X
                                            .Item("Ea1_y1") = frm_graph.EaAnchor5.Location.Y
                                            .Item("Ea2_x1") = frm_graph.EaAnchor6.Location.X
                                            .Item("Ea2_y1") = frm_graph.EaAnchor6.Location.Y
                                            .Item("Ea3_x1") = frm_graph.EaAnchor7.Location.X
                                            .Item("Ea3_y1") = frm_graph.EaAnchor7.Location.Y
                                            .Item("Ea4_x1") = frm_graph.EaAnchor8.Location.X
                                            .Item("Ea4_y1") = frm_graph.EaAnchor8.Location.Y
                                        End If
                                        If frm_graph.WeAnchor5 IsNot Nothing Then
                                            .Item("We1_x1") = frm_graph.WeAnchor5.Location.X
                                            .Item("We1_y1") = frm_graph.WeAnchor5.Location.Y
                                            .Item("We2_x1") = frm_graph.WeAnchor6.Location.X
                                            .Item("We2_y1") = frm_graph.WeAnchor6.Location.Y
                                            .Item("We3_x1") = frm_graph.WeAnchor7.Location.X
                                            .Item("We3_y1") = frm_graph.WeAnchor7.Location.Y
                                            .Item("We4_x1") = frm_graph.WeAnchor8.Location.X
                                            .Item("We4_y1") = frm_graph.WeAnchor8.Location.Y
                                        End If

                                    End With

                                    ' The row goes into the same table that plot 1 used. Rows
                                    ' inserted earlier have already been accepted, so Update sends
                                    ' only this one.
                                    ds_PlotDetails.Tables("PlotDetails").Rows.Add(dr)
                                    con.Open()
                                    ' The insert command is assigned again for each plot, from the
                                    ' same builder.
                                    Adptr_PlotDetails.InsertCommand = Cmdbldr.GetInsertCommand

                                    Adptr_PlotDetails.Update(ds_PlotDetails, "PlotDetails")
                                    con.Close()
                                End If
                            End If
                        Catch ex As Exception

                            con.Close()
                            loaderForm.CloseForm = True
                            MessageBox.Show("Error:" + ex.Message, "Plot Details 2")
                            Return
                        End Try
                        Try
                            ' Plot 3 follows the plot 2 rules, using the third gat number box and
                            ' the anchors ending in 3.
                            If frm_graph.firstAnchor3 IsNot Nothing Then
                                If Trim(frm_graph.txt_GatNo3.Text) <> "" Then
                                    Dim dr As DataRow = ds_PlotDetails.Tables("PlotDetails").NewRow
                                    With dr
                                        .Item("Bill_No") = CInt(txt_SN.Text)
                                        .Item("FiA_x1") = frm_graph.firstAnchor3.Location.X
                                        .Item("FiA_y1") = frm_graph.firstAnchor3.Location.Y
                                        .Item("SeA_x1") = frm_graph.secondAnchor3.Location.X
                                        .Item("SeA_y1") = frm_graph.secondAnchor3.Location.Y
                                        .Item("ThA_x1") = frm_graph.thirdAnchor3.Location.X
                                        .Item("ThA_y1") = frm_graph.thirdAnchor3.Location.Y
                                        .Item("FoA_x1") = frm_graph.fourthAnchor3.Location.X
                                        .Item("FoA_y1") = frm_graph.fourthAnchor3.Location.Y
                                        ' North anchors 9 to 12 go to the same No1 to No4 columns
                                        ' that plot 1 fills from anchors 1 to 4.
                                        If frm_graph.NoAnchor9 IsNot Nothing Then
                                            .Item("No1_x1") = frm_graph.NoAnchor9.Location.X
                                            .Item("No1_y1") = frm_graph.NoAnchor9.Location.Y
                                            .Item("No2_x1") = frm_graph.NoAnchor10.Location.X
                                            .Item("No2_y1") = frm_graph.NoAnchor10.Location.Y
                                            .Item("No3_x1") = frm_graph.NoAnchor11.Location.X
                                            .Item("No3_y1") = frm_graph.NoAnchor11.Location.Y
                                            .Item("No4_x1") = frm_graph.NoAnchor12.Location.X
                                            .Item("No4_y1") = frm_graph.NoAnchor12.Location.Y
                                        End If
                                        If frm_graph.SoAnchor9 IsNot Nothing Then
                                            .Item("So1_x1") = frm_graph.SoAnchor9.Location.X
                                            .Item("So1_y1") = frm_graph.SoAnchor9.Location.Y
                                            .Item("So2_x1") = frm_graph.SoAnchor10.Location.X
                                            .Item("So2_y1") = frm_graph.SoAnchor10.Location.Y
                                            .Item("So3_x1") = frm_graph.SoAnchor11.Location.X
                                            .Item("So3_y1") = frm_graph.SoAnchor11.Location.Y
                                            .Item("So4_x1") = frm_graph.SoAnchor12.Location.X
                                            .Item("So4_y1") = frm_graph.SoAnchor12.Location.Y
                                        End If
                                        If frm_graph.EaAnchor9 IsNot Nothing Then
                                            .Item("Ea1_x1") = frm_graph.EaAnchor9.Location.X
                                            .Item("Ea1_y1") = frm_graph.EaAnchor9.Location.Y
                                            .Item("Ea2_x1") = frm_graph.EaAnchor10.Location.X
                                            .Item("Ea2_y1") = frm_graph.EaAnchor10.Location.Y
                                            .Item("Ea3_x1") = frm_graph.EaAnchor11.Location.X
                                            .Item("Ea3_y1") = frm_graph.EaAnchor11.Location.Y
                                            .Item("Ea4_x1") = frm_graph.EaAnchor12.Location.X
                                            .Item("Ea4_y1") = frm_graph.EaAnchor12.Location.Y
                                        End If
                                        If frm_graph.WeAnchor9 IsNot Nothing Then
                                            .Item("We1_x1") = frm_graph.WeAnchor9.Location.X
                                            .Item("We1_y1") = frm_graph.WeAnchor9.Location.Y
                                            .Item("We2_x1") = frm_graph.WeAnchor10.Location.X
                                            .Item("We2_y1") = frm_graph.WeAnchor10.Location.Y
                                            .Item("We3_x1") = frm_graph.WeAnchor11.Location.X
                                            .Item("We3_y1") = frm_graph.WeAnchor11.Location.Y
                                            .Item("We4_x1") = frm_graph.WeAnchor12.Location.X
                                            .Item("We4_y1") = frm_graph.WeAnchor12.Location.Y
                                        End If
                                    End With

                                    ds_PlotDetails.Tables("PlotDetails").Rows.Add(dr)
                                    con.Open()
                                    Adptr_PlotDetails.InsertCommand = Cmdbldr.GetInsertCommand

                                    Adptr_PlotDetails.Update(ds_PlotDetails, "PlotDetails")
                                    con.Close()
                                End If
                            End If
                        Catch ex As Exception

                            con.Close()
                            loaderForm.CloseForm = True
                            MessageBox.Show("Error:" + ex.Message, "Plot Details 3")
                            Return
                        End Try
                        Try
                            ' Plot 4 uses the fourth gat number box and side anchors 13 to 16.
                            If frm_graph.firstAnchor4 IsNot Nothing Then
                                If Trim(frm_graph.txt_GatNo4.Text) <> "" Then
                                    Dim dr As DataRow = ds_PlotDetails.Tables("PlotDetails").NewRow
                                    With dr
                                        .Item("Bill_No") = CInt(txt_SN.Text)
                                        .Item("FiA_x1") = frm_graph.firstAnchor4.Location.X
                                        .Item("FiA_y1") = frm_graph.firstAnchor4.Location.Y
                                        .Item("SeA_x1") = frm_graph.secondAnchor4.Location.X
                                        .Item("SeA_y1") = frm_graph.secondAnchor4.Location.Y
                                        .Item("ThA_x1") = frm_graph.thirdAnchor4.Location.X
                                        .Item("ThA_y1") = frm_graph.thirdAnchor4.Location.Y
                                        .Item("FoA_x1") = frm_graph.fourthAnchor4.Location.X
                                        .Item("FoA_y1") = frm_graph.fourthAnchor4.Location.Y
                                        If frm_graph.NoAnchor13 IsNot Nothing Then
                                            .Item("No1_x1") = frm_graph.NoAnchor13.Location.X
                                            .Item("No1_y1") = frm_graph.NoAnchor13.Location.Y
                                            .Item("No2_x1") = frm_graph.NoAnchor14.Location.X
                                            .Item("No2_y1") = frm_graph.NoAnchor14.Location.Y
                                            .Item("No3_x1") = frm_graph.NoAnchor15.Location.X
                                            .Item("No3_y1") = frm_graph.NoAnchor15.Location.Y
                                            .Item("No4_x1") = frm_graph.NoAnchor16.Location.X
                                            .Item("No4_y1") = frm_graph.NoAnchor16.Location.Y
                                        End If
                                        If frm_graph.SoAnchor13 IsNot Nothing Then
                                            .Item("So1_x1") = frm_graph.SoAnchor13.Location.X
                                            .Item("So1_y1") = frm_graph.SoAnchor13.Location.Y
                                            .Item("So2_x1") = frm_graph.SoAnchor14.Location.X
                                            .Item("So2_y1") = frm_graph.SoAnchor14.Location.Y
                                            .Item("So3_x1") = frm_graph.SoAnchor15.Location.X
                                            .Item("So3_y1") = frm_graph.SoAnchor15.Location.Y
                                            .Item("So4_x1") = frm_graph.SoAnchor16.Location.X
                                            .Item("So4_y1") = frm_graph.SoAnchor16.Location.Y
                                        End If
                                        If frm_graph.EaAnchor13 IsNot Nothing Then
                                            .Item("Ea1_x1") = frm_graph.EaAnchor13.Location.X
                                            .Item("Ea1_y1") = frm_graph.EaAnchor13.Location.Y
                                            .Item("Ea2_x1") = frm_graph.EaAnchor14.Location.X
                                            .Item("Ea2_y1") = frm_graph.EaAnchor14.Location.Y
                                            .Item("Ea3_x1") = frm_graph.EaAnchor15.Location.X
                                            .Item("Ea3_y1") = frm_graph.EaAnchor15.Location.Y
                                            .Item("Ea4_x1") = frm_graph.EaAnchor16.Location.X
                                            .Item("Ea4_y1") = frm_graph.EaAnchor16.Location.Y
                                        End If
                                        If frm_graph.WeAnchor13 IsNot Nothing Then
                                            .Item("We1_x1") = frm_graph.WeAnchor13.Location.X
                                            .Item("We1_y1") = frm_graph.WeAnchor13.Location.Y
                                            .Item("We2_x1") = frm_graph.WeAnchor14.Location.X
                                            .Item("We2_y1") = frm_graph.WeAnchor14.Location.Y
                                            .Item("We3_x1") = frm_graph.WeAnchor15.Location.X
                                            .Item("We3_y1") = frm_graph.WeAnchor15.Location.Y
                                            .Item("We4_x1") = frm_graph.WeAnchor16.Location.X
                                            .Item("We4_y1") = frm_graph.WeAnchor16.Location.Y
                                        End If
                                    End With

                                    ds_PlotDetails.Tables("PlotDetails").Rows.Add(dr)
                                    con.Open()
                                    Adptr_PlotDetails.InsertCommand = Cmdbldr.GetInsertCommand
                                    Adptr_PlotDetails.Update(ds_PlotDetails, "PlotDetails")
                                    con.Close()
                                End If
                            End If
                        Catch ex As Exception
                            con.Close()
                            loaderForm.CloseForm = True
                            MessageBox.Show("Error:" + ex.Message, "Plot Details 4")
                            Return
                        End Try

                        Try
                            ' Plot 5 depends on the fifth gat number box, the same box that was
                            ' saved to Varsdar1 above. It uses side anchors 17 to 20.
                            If frm_graph.firstAnchor5 IsNot Nothing Then
                                If Trim(frm_graph.txt_GatNo5.Text) <> "" Then
                                    Dim dr As DataRow = ds_PlotDetails.Tables("PlotDetails").NewRow
                                    With dr
                                        .Item("Bill_No") = CInt(txt_SN.Text)
                                        .Item("FiA_x1") = frm_graph.firstAnchor5.Location.X
                                        .Item("FiA_y1") = frm_graph.firstAnchor5.Location.Y
                                        .Item("SeA_x1") = frm_graph.secondAnchor5.Location.X
                                        .Item("SeA_y1") = frm_graph.secondAnchor5.Location.Y
                                        .Item("ThA_x1") = frm_graph.thirdAnchor5.Location.X
                                        .Item("ThA_y1") = frm_graph.thirdAnchor5.Location.Y
                                        .Item("FoA_x1") = frm_graph.fourthAnchor5.Location.X
                                        .Item("FoA_y1") = frm_graph.fourthAnchor5.Location.Y
                                        If frm_graph.NoAnchor17 IsNot Nothing Then
                                            .Item("No1_x1") = frm_graph.NoAnchor17.Location.X
                                            .Item("No1_y1") = frm_graph.NoAnchor17.Location.Y
                                            .Item("No2_x1") = frm_graph.NoAnchor18.Location.X
                                            .Item("No2_y1") = frm_graph.NoAnchor18.Location.Y
                                            .Item("No3_x1") = frm_graph.NoAnchor19.Location.X
                                            .Item("No3_y1") = frm_graph.NoAnchor19.Location.Y
                                            .Item("No4_x1") = frm_graph.NoAnchor20.Location.X
                                            .Item("No4_y1") = frm_graph.NoAnchor20.Location.Y
                                        End If
                                        If frm_graph.SoAnchor17 IsNot Nothing Then
                                            .Item("So1_x1") = frm_graph.SoAnchor17.Location.X
                                            .Item("So1_y1") = frm_graph.SoAnchor17.Location.Y
                                            .Item("So2_x1") = frm_graph.SoAnchor18.Location.X
                                            .Item("So2_y1") = frm_graph.SoAnchor18.Location.Y
                                            .Item("So3_x1") = frm_graph.SoAnchor19.Location.X
                                            .Item("So3_y1") = frm_graph.SoAnchor19.Location.Y
                                            .Item("So4_x1") = frm_graph.SoAnchor20.Location.X
                                            .Item("So4_y1") = frm_graph.SoAnchor20.Location.Y
                                        End If
                                        If frm_graph.EaAnchor17 IsNot Nothing Then
                                            .Item("Ea1_x1") = frm_graph.EaAnchor17.Location.X
                                            .Item("Ea1_y1") = frm_graph.EaAnchor17.Location.Y
                                            .Item("Ea2_x1") = frm_graph.EaAnchor18.Location.X
                                            .Item("Ea2_y1") = frm_graph.EaAnchor18.Location.Y
                                            .Item("Ea3_x1") = frm_graph.EaAnchor19.Location.X
                                            .Item("Ea3_y1") = frm_graph.EaAnchor19.Location.Y
                                            .Item("Ea4_x1") = frm_graph.EaAnchor20.Location.X
                                            .Item("Ea4_y1") = frm_graph.EaAnchor20.Location.Y
                                        End If
                                        If frm_graph.WeAnchor17 IsNot Nothing Then
                                            .Item("We1_x1") = frm_graph.WeAnchor17.Location.X
                                            .Item("We1_y1") = frm_graph.WeAnchor17.Location.Y
                                            .Item("We2_x1") = frm_graph.WeAnchor18.Location.X
                                            .Item("We2_y1") = frm_graph.WeAnchor18.Location.Y
                                            .Item("We3_x1") = frm_graph.WeAnchor19.Location.X
                                            .Item("We3_y1") = frm_graph.WeAnchor19.Location.Y
                                            .Item("We4_x1") = frm_graph.WeAnchor20.Location.X
                                            .Item("We4_y1") = frm_graph.WeAnchor20.Location.Y
                                        End If
                                    End With

                                    ds_PlotDetails.Tables("PlotDetails").Rows.Add(dr)
                                    con.Open()
                                    Adptr_PlotDetails.InsertCommand = Cmdbldr.GetInsertCommand
                                    Adptr_PlotDetails.Update(ds_PlotDetails, "PlotDetails")
                                    con.Close()
                                End If
                            End If
                        Catch ex As Exception
                            con.Close()
                            loaderForm.CloseForm = True
                            MessageBox.Show("Error:" + ex.Message, "Plot Details 4")
                            Return
                        End Try

                        Try
                            ' Plot 6 depends on the sixth gat number box, which was saved to
                            ' Varsdar2 above. It uses side anchors 21 to 24.
                            If frm_graph.firstAnchor6 IsNot Nothing Then
                                If Trim(frm_graph.txt_GatNo6.Text) <> "" Then
                                    Dim dr As DataRow = ds_PlotDetails.Tables("PlotDetails").NewRow
                                    With dr
                                        .Item("Bill_No") = CInt(txt_SN.Text)
                                        .Item("FiA_x1") = frm_graph.firstAnchor6.Location.X
                                        .Item("FiA_y1") = frm_graph.firstAnchor6.Location.Y
                                        .Item("SeA_x1") = frm_graph.secondAnchor6.Location.X
                                        .Item("SeA_y1") = frm_graph.secondAnchor6.Location.Y
                                        .Item("ThA_x1") = frm_graph.thirdAnchor6.Location.X
                                        .Item("ThA_y1") = frm_graph.thirdAnchor6.Location.Y
                                        .Item("FoA_x1") = frm_graph.fourthAnchor6.Location.X
                                        .Item("FoA_y1") = frm_graph.fourthAnchor6.Location.Y
                                        If frm_graph.NoAnchor21 IsNot Nothing Then
                                            .Item("No1_x1") = frm_graph.NoAnchor21.Location.X
                                            .Item("No1_y1") = frm_graph.NoAnchor21.Location.Y
                                            .Item("No2_x1") = frm_graph.NoAnchor22.Location.X
                                            .Item("No2_y1") = frm_graph.NoAnchor22.Location.Y
                                            .Item("No3_x1") = frm_graph.NoAnchor23.Location.X
                                            .Item("No3_y1") = frm_graph.NoAnchor23.Location.Y
                                            .Item("No4_x1") = frm_graph.NoAnchor24.Location.X
                                            .Item("No4_y1") = frm_graph.NoAnchor24.Location.Y
                                        End If
                                        If frm_graph.SoAnchor21 IsNot Nothing Then
                                            .Item("So1_x1") = frm_graph.SoAnchor21.Location.X
                                            .Item("So1_y1") = frm_graph.SoAnchor21.Location.Y
                                            .Item("So2_x1") = frm_graph.SoAnchor22.Location.X
                                            .Item("So2_y1") = frm_graph.SoAnchor22.Location.Y
                                            .Item("So3_x1") = frm_graph.SoAnchor23.Location.X
                                            .Item("So3_y1") = frm_graph.SoAnchor23.Location.Y
                                            .Item("So4_x1") = frm_graph.SoAnchor24.Location.X
                                            .Item("So4_y1") = frm_graph.SoAnchor24.Location.Y
                                        End If
                                        If frm_graph.EaAnchor21 IsNot Nothing Then
                                            .Item("Ea1_x1") = frm_graph.EaAnchor21.Location.X
                                            .Item("Ea1_y1") = frm_graph.EaAnchor21.Location.Y
                                            .Item("Ea2_x1") = frm_graph.EaAnchor22.Location.X
                                            .Item("Ea2_y1") = frm_graph.EaAnchor22.Location.Y
                                            .Item("Ea3_x1") = frm_graph.EaAnchor23.Location.X
                                            .Item("Ea3_y1") = frm_graph.EaAnchor23.Location.Y
                                            .Item("Ea4_x1") = frm_graph.EaAnchor24.Location.X
                                            .Item("Ea4_y1") = frm_graph.EaAnchor24.Location.Y
                                        End If

                                        ' West anchors 21 to 24 complete plot 6's side groups. As
                                        ' in every group, they are read only when the first anchor
                                        ' of the group exists.
                                        If frm_graph.WeAnchor21 IsNot Nothing Then
                                            .Item("We1_x1") = frm_graph.WeAnchor21.Location.X
                                            .Item("We1_y1") = frm_graph.WeAnchor21.Location.Y
                                            .Item("We2_x1") = frm_graph.WeAnchor22.Location.X
                                            .Item("We2_y1") = frm_graph.WeAnchor22.Location.Y
                                            .Item("We3_x1") = frm_graph.WeAnchor23.Location.X
                                            .Item("We3_y1") = frm_graph.WeAnchor23.Location.Y
                                            .Item("We4_x1") = frm_graph.WeAnchor24.Location.X
                                            .Item("We4_y1") = frm_graph.WeAnchor24.Location.Y
                                        End If
                                    End With

                                    ds_PlotDetails.Tables("PlotDetails").Rows.Add(dr)
                                    con.Open()
                                    Adptr_PlotDetails.InsertCommand = Cmdbldr.GetInsertCommand
                                    Adptr_PlotDetails.Update(ds_PlotDetails, "PlotDetails")
                                    con.Close()
                                End If
                            End If
                        Catch ex As Exception
                            con.Close()
                            loaderForm.CloseForm = True
                            MessageBox.Show("Error:" + ex.Message, "Plot Details 4")
                            Return
                        End Try
                    End If
                End If

                ' Heirs are replaced as a whole. All Varasdar_Mast rows for this Bill_No are
                ' deleted, and every non-empty grid cell is inserted again.
                If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Then

                    ' For subsidy heirs, this delete runs outside the Try block. Each non-empty
                    ' cell of the print form's grid is then inserted as its own Varasdar_Mast row.
                    Dim delSql = "DELETE FROM Varasdar_Mast WHERE Bill_No = ?"
                    Dim delcmd As New OleDbCommand(delSql, con)
                    delcmd.Parameters.AddWithValue("?", CInt(txt_SN.Text))
                    con.Open()
                    delcmd.ExecuteNonQuery()
                    con.Close()

                    Dim dr As DataRow
                    Dim Cmdbldr As New OleDbCommandBuilder
                    Cmdbldr.DataAdapter = Adptr_varasdar
                    Dim row As Integer
                    ' RowCount - 1 is the last row index. An empty grid gives -1, so the loop does
                    ' not run and the heirs stay deleted.
                    row = frm_Print.DataGridView1.RowCount - 1
                    Try
                        For index = 0 To row
                            ' An empty or Nothing cell compares equal to "" here, so blank rows
                            ' are skipped, including an unfilled last grid row.
                            If frm_Print.DataGridView1.Rows(index).Cells("Varasdar").Value <> "" Then
                                ' Each heir is a separate row that holds only Bill_No and the
                                ' name.
                                dr = ds_Varasdar_Mast.Tables("Varasdar_Mast").NewRow
                                With dr
                                    .Item("Bill_No") = CInt(txt_SN.Text)
                                    .Item("Varasdar") = frm_Print.DataGridView1.Rows(index).Cells("Varasdar").Value
                                End With

                                ds_Varasdar_Mast.Tables("Varasdar_Mast").Rows.Add(dr)
                                con.Open()
                                ' The insert command is taken from the builder on each pass.
                                ' Update then sends the one new Added row.
                                Adptr_varasdar.InsertCommand = Cmdbldr.GetInsertCommand
                                Adptr_varasdar.Update(ds_Varasdar_Mast, "Varasdar_Mast")
                                ' Open and Close wrap each heir insert, so the connection is
                                ' closed between rows.
                                con.Close()
                            End If
                        Next
                    Catch ex As Exception
                        con.Close()
                        loaderForm.CloseForm = True
                        ' On failure, the heirs inserted before the error stay and the rest are
                        ' missing, because the old rows were deleted first.
                        MessageBox.Show("Error:" + ex.Message, "Varasdar")
                        Return
                    End Try
                End If
                If Trim(lblTitle.Text) = "कोटेशन" Then
                    Dim delSql = "DELETE FROM Varasdar_Mast WHERE Bill_No = ?"
                    Dim delcmd As New OleDbCommand(delSql, con)
                    delcmd.Parameters.AddWithValue("?", CInt(txt_SN.Text))
                    con.Open()
                    delcmd.ExecuteNonQuery()
                    con.Close()

                    Dim dr As DataRow
                    Dim Cmdbldr As New OleDbCommandBuilder
                    Cmdbldr.DataAdapter = Adptr_varasdar
                    Dim row As Integer
                    ' Quotation heirs come from DataGridView2 on the bill form, not from the print
                    ' form.
                    row = frm_Bill.DataGridView2.RowCount - 1
                    Try
                        For index = 0 To row
                            ' Same rules as the subsidy heirs, but taken from the quotation grid.
                            If frm_Bill.DataGridView2.Rows(index).Cells("Varasdar").Value <> "" Then
                                dr = ds_Varasdar_Mast.Tables("Varasdar_Mast").NewRow
                                With dr
                                    .Item("Bill_No") = CInt(txt_SN.Text)
                                    .Item("Varasdar") = frm_Bill.DataGridView2.Rows(index).Cells("Varasdar").Value
                                End With

                                ds_Varasdar_Mast.Tables("Varasdar_Mast").Rows.Add(dr)
                                con.Open()
                                Adptr_varasdar.InsertCommand = Cmdbldr.GetInsertCommand
                                Adptr_varasdar.Update(ds_Varasdar_Mast, "Varasdar_Mast")
                                con.Close()
                            End If
                        Next
                    Catch ex As Exception
                        con.Close()
                        loaderForm.CloseForm = True
                        MessageBox.Show("Error:" + ex.Message, "Varasdar")
                        Return
                    End Try
                End If

                ' A quotation has one image, saved as photo.jpg in the record's folder.
                If Trim(lblTitle.Text) = "कोटेशन" Then
                    Try
                        ' Photos are kept in a folder named after the serial number under appPath.
                        Dim folderName As String = appPath & "\" & Trim(txt_SN.Text)
                        ' The folder is created on the first save. CreateDirectory also creates
                        ' any missing parent folders.
                        If Not Directory.Exists(folderName) Then
                            Directory.CreateDirectory(folderName)
                        End If

                        Dim PicPhotofullPath As String
                        PicPhotofullPath = appPath & "\" & Trim(txt_SN.Text) & "\photo.jpg"
                        ' The old file is deleted first. Clearing the picture then removes the
                        ' stored photo instead of keeping the previous one.
                        If System.IO.File.Exists(PicPhotofullPath) Then
                            System.IO.File.Delete(PicPhotofullPath)
                        End If
                        If frm_Bill.PicPhoto.Image IsNot Nothing Then
                            ' DrawToBitmap captures the control as it is displayed. The saved JPEG
                            ' therefore has the picture box's size, not the source image's
                            ' resolution. GDI+ takes the path as given, so it gets this system's
                            ' separators.
                            Using bmp As New Bitmap(frm_Bill.PicPhoto.Width, frm_Bill.PicPhoto.Height)
                                frm_Bill.PicPhoto.DrawToBitmap(bmp, New Rectangle(0, 0, frm_Bill.PicPhoto.Width, frm_Bill.PicPhoto.Height))
                                ' The file is written as JPEG, whatever format the loaded image
                                ' had.
                                bmp.Save(PicPhotofullPath.Replace("\"c, Path.DirectorySeparatorChar), System.Drawing.Imaging.ImageFormat.Jpeg)
                            End Using

                        End If
                    Catch ex As Exception
                        ' A photo error only shows a message. The method does not return and goes
                        ' on to the next stages.
                        MessageBox.Show(ex.Message, "PicPhoto Save")
                    End Try
                End If

                ' A subsidy case has four images, each with a fixed file name in the record
                ' folder. Each file is deleted first and written again from the form when its
                ' picture is present.
                If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Then
                    Try

                        ' Subsidy cases use the same per-record folder as quotations, named by the
                        ' trimmed serial number.
                        Dim folderName As String = appPath & "\" & Trim(txt_SN.Text)
                        If Not Directory.Exists(folderName) Then
                            Directory.CreateDirectory(folderName)
                        End If

                        'PicPhoto
                        Dim PicPhotofullPath As String
                        Dim PicFASAprovefullPath As String
                        Dim PicFASAprove2fullPath As String
                        Dim PicFASAprove3fullPath As String
                        ' The four files are photo.jpg and three tapasaniphoto files, all in that
                        ' folder.
                        PicPhotofullPath = appPath & "\" & Trim(txt_SN.Text) & "\photo.jpg"
                        PicFASAprovefullPath = appPath & "\" & Trim(txt_SN.Text) & "\tapasaniphoto.jpg"
                        PicFASAprove2fullPath = appPath & "\" & Trim(txt_SN.Text) & "\tapasaniphoto2.jpg"
                        PicFASAprove3fullPath = appPath & "\" & Trim(txt_SN.Text) & "\tapasaniphoto3.jpg"
                        ' The photo file is removed first, and written again only when PicPhoto
                        ' has an image.
                        If System.IO.File.Exists(PicPhotofullPath) Then
                            System.IO.File.Delete(PicPhotofullPath)
                        End If
                        If frm_Print.PicPhoto.Image IsNot Nothing Then
                            Using bmp As New Bitmap(frm_Print.PicPhoto.Width, frm_Print.PicPhoto.Height)
                                frm_Print.PicPhoto.DrawToBitmap(bmp, New Rectangle(0, 0, frm_Print.PicPhoto.Width, frm_Print.PicPhoto.Height))
                                bmp.Save(PicPhotofullPath.Replace("\"c, Path.DirectorySeparatorChar), System.Drawing.Imaging.ImageFormat.Jpeg)
                            End Using

                        End If
                        'tapasaniFAsaPhoto
                        If System.IO.File.Exists(PicFASAprovefullPath) Then
                            System.IO.File.Delete(PicFASAprovefullPath)
                        End If
                        If frm_Print.PictureBox2.Image IsNot Nothing Then
                            Using bmp As New Bitmap(frm_Print.PictureBox3.Width, frm_Print.PictureBox3.Height)
                                frm_Print.PictureBox3.DrawToBitmap(bmp, New Rectangle(0, 0, frm_Print.PictureBox3.Width, frm_Print.PictureBox3.Height))
                                bmp.Save(PicFASAprovefullPath.Replace("\"c, Path.DirectorySeparatorChar), System.Drawing.Imaging.ImageFormat.Jpeg)
                            End Using

                        End If

                        'tapasaniFAsaPhoto2
                        If System.IO.File.Exists(PicFASAprove2fullPath) Then
                            System.IO.File.Delete(PicFASAprove2fullPath)
                        End If
                        If frm_Print.PictureBox4.Image IsNot Nothing Then
                            Using bmp As New Bitmap(frm_Print.PictureBox5.Width, frm_Print.PictureBox5.Height)
                                frm_Print.PictureBox5.DrawToBitmap(bmp, New Rectangle(0, 0, frm_Print.PictureBox5.Width, frm_Print.PictureBox5.Height))
                                bmp.Save(PicFASAprove2fullPath.Replace("\"c, Path.DirectorySeparatorChar), System.Drawing.Imaging.ImageFormat.Jpeg)
                            End Using

                        End If

                        'tapasaniFAsaPhoto3
                        If System.IO.File.Exists(PicFASAprove3fullPath) Then
                            System.IO.File.Delete(PicFASAprove3fullPath)
                        End If
                        If frm_Print.PictureBox6.Image IsNot Nothing Then
                            Using bmp As New Bitmap(frm_Print.PictureBox7.Width, frm_Print.PictureBox7.Height)
                                frm_Print.PictureBox7.DrawToBitmap(bmp, New Rectangle(0, 0, frm_Print.PictureBox7.Width, frm_Print.PictureBox7.Height))
                                bmp.Save(PicFASAprove3fullPath.Replace("\"c, Path.DirectorySeparatorChar), System.Drawing.Imaging.ImageFormat.Jpeg)
                            End Using

                        End If

                    Catch ex As Exception
                        ' One Try block covers all four images. An error in one image skips the
                        ' images after it, but the save still continues.
                        MessageBox.Show(ex.Message, "PicPhoto Save")
                    End Try
                End If

                ' A subsidy case can carry a receipt. It is stored in table_Extra_Rcpt under the
                ' case's Bill_No.
                If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Then
                    Try
                        ' A linked receipt is written only when an amount has been typed. An empty
                        ' amount leaves any stored receipt unchanged.
                        If frm_Receipt.txt_Rcpt_Amount.Text <> "" Then
                            Dim dr As DataRow
                            ' blnOld records whether a receipt for this Bill_No is already in
                            ' table_Extra_Rcpt.
                            Dim blnOld As Boolean = False

                            ' The receipt linked to a subsidy case is found by Bill_No, not by
                            ' Sr_No. Saving again updates the first matching receipt instead of
                            ' adding another.
                            Dim dataView1() As DataRow = table_Extra_Rcpt.Select("Bill_No= " & CLng(txt_SN.Text))
                            ' Any match at all counts as an existing receipt.
                            If dataView1.Length > 0 Then
                                blnOld = True
                            Else
                                blnOld = False
                            End If

                            If blnOld = True Then
                                dr = dataView1(0)
                            Else
                                ' NewRow builds a detached row, which is added to the table only
                                ' when no receipt existed.
                                dr = table_Extra_Rcpt.NewRow()
                                ' A new receipt gets the case's Bill_No, so the next save finds
                                ' it.
                                dr.Item("Bill_No") = CInt(txt_SN.Text)
                            End If

                            With dr
                                ' When Panel2 is hidden, the receipt takes the bill's number and
                                ' date. Otherwise it takes its own reference number and date.
                                If frm_Receipt.Panel2.Visible = False Then
                                    ' CInt throws on a non-numeric bill number, and the catch
                                    ' below then ends the save.
                                    .Item("Ref_No") = CInt(txt_BillNo.Text)
                                    ' In this case RDate takes the bill date.
                                    .Item("RDate") = frm_Bill.DateTimePicker1.Value
                                Else
                                    .Item("Ref_No") = CInt(frm_Receipt.txt_Ref_No.Text)
                                    .Item("RDate") = frm_Receipt.DateTimePicker1.Value
                                End If

                                ' Val stores 0 when the amount text is not numeric, even though
                                ' that text passed the non-empty test.
                                .Item("Rcpt_Amount") = Val(frm_Receipt.txt_Rcpt_Amount.Text)
                                .Item("Details") = frm_Receipt.txt_Details.Text
                                .Item("farmer_name") = cmb_Farmer.Text
                                .Item("Village") = cmb_Village.Text
                                .Item("taluka") = cmb_Taluka.Text
                                .Item("dist") = cmb_Dist.Text
                                .Item("FarmerMobile") = txt_Mob.Text
                                ' The receipt's financial year comes from the bill date set above,
                                ' not from the receipt date.
                                .Item("IYear") = frm_Bill.txt_year.Text
                                .Item("Dukan_name") = cmbDealer.Text

                            End With
                            ' An existing receipt is already in the table, so only a new one is
                            ' added.
                            If blnOld = False Then
                                table_Extra_Rcpt.Rows.Add(dr)
                            End If
                            ' Update writes this receipt together with any other changed rows in
                            ' table_Extra_Rcpt.
                            Adptr_Extra_Rcpt.Update(table_Extra_Rcpt)
                        End If
                    Catch ex As Exception
                        con.Close()
                        loaderForm.CloseForm = True
                        MessageBox.Show("Error:" + ex.Message, "Receipt")
                        ' A receipt error returns before the bill lines are replaced, so the old
                        ' lines stay.
                        Return
                    End Try
                End If

                ' Invoice lines are replaced, not merged. All stored lines for this Bill_No are
                ' deleted, then only grid rows with a positive quantity are inserted. This runs
                ' for all four record types that reach this branch, including retail sales and
                ' purchase challans.
                Dim DelSql2 = "DELETE FROM Bill WHERE Bill_No = ?"
                ' Like the other deletes, this one runs outside a Try block, with its own Open and
                ' Close.
                Dim Delcmd2 As New OleDbCommand(DelSql2, con)
                Delcmd2.Parameters.AddWithValue("?", CInt(txt_SN.Text))
                con.Open()
                Delcmd2.ExecuteNonQuery()
                con.Close()


                ' createtablebill runs after the delete and before any line is added to the Bill
                ' table of ds_BillItems.
                createtablebill()

                Dim dr1 As DataRow
                Dim Cmdbldr2 As New OleDbCommandBuilder
                ' The builder derives the Bill insert from the select command of Adptr_BillItems.
                Cmdbldr2.DataAdapter = Adptr_BillItems
                Dim row1 As Integer
                ' This is the last row index of the bill form's item grid. An empty grid gives -1,
                ' and no lines are stored.
                row1 = frm_Bill.DataGridView1.RowCount - 1
                ' p counts the stored lines and gives each one its SN.
                Dim p As Integer = 0
                Try
                    For index = 0 To row1

                        ' Val turns empty or non-numeric quantities into 0, so such rows are
                        ' skipped like zero-quantity ones.
                        If Val(frm_Bill.DataGridView1.Rows(index).Cells("qty").Value) > 0 Then

                            dr1 = ds_BillItems.Tables("Bill").NewRow
                            With dr1
                                ' SN is renumbered from 1 over the stored lines only. Example:
                                ' grid rows with quantities 2, 0 and 5 store SN 1 and 2. The
                                ' zero-quantity row is dropped and leaves no gap in the numbering.
                                .Item("SN") = p + 1 ' SrNo
                                ' Every line carries the serial number as its Bill_No, matching
                                ' the Irrig row.
                                .Item("Bill_No") = CInt(txt_SN.Text)
                                ' Grid cell values are copied as they are, without conversion.
                                ' Only qty is passed through Val, and only for the test above.
                                .Item("item_sr") = frm_Bill.DataGridView1.Rows(index).Cells("item_sr").Value

                                ' Main_Item and Item_Name both take the ItemName cell.
                                .Item("Main_Item") = frm_Bill.DataGridView1.Rows(index).Cells("ItemName").Value
                                .Item("Item_Name") = frm_Bill.DataGridView1.Rows(index).Cells("ItemName").Value
                                .Item("Item_Size") = frm_Bill.DataGridView1.Rows(index).Cells("size_name").Value
                                ' Qty stores the cell value itself, not the Val result used in the
                                ' test.
                                .Item("Qty") = frm_Bill.DataGridView1.Rows(index).Cells("qty").Value
                                .Item("Rate") = frm_Bill.DataGridView1.Rows(index).Cells("sale_rate").Value
                                .Item("discp") = frm_Bill.DataGridView1.Rows(index).Cells("discp").Value
                                .Item("DiscAmt") = frm_Bill.DataGridView1.Rows(index).Cells("DiscAmt").Value
                                ' Amt takes the grid's total cell.
                                .Item("Amt") = frm_Bill.DataGridView1.Rows(index).Cells("total").Value
                                .Item("CMLNo") = frm_Bill.DataGridView1.Rows(index).Cells("CMLNo").Value
                                .Item("HSNCode") = frm_Bill.DataGridView1.Rows(index).Cells("HSNCode").Value
                                ' GST_Rate comes from the gst column.
                                .Item("GST_Rate") = frm_Bill.DataGridView1.Rows(index).Cells("gst").Value
                                .Item("Batch_No") = frm_Bill.DataGridView1.Rows(index).Cells("batchNo").Value
                                .Item("Comp_Name") = frm_Bill.DataGridView1.Rows(index).Cells("comp_name").Value
                                .Item("Comp_Rate") = frm_Bill.DataGridView1.Rows(index).Cells("com_rate").Value
                                .Item("comp_sr") = frm_Bill.DataGridView1.Rows(index).Cells("comp_sr").Value
                                .Item("BIS") = frm_Bill.DataGridView1.Rows(index).Cells("BIS").Value
                                'Model
                                If frm_Bill.DataGridView1.Rows(index).Cells("size_sr").Value IsNot DBNull.Value And frm_Bill.DataGridView1.Rows(index).Cells("size_sr").Value IsNot Nothing Then
                                    ' item_rate_sr takes size_sr when the cell holds a value. A
                                    ' DBNull or Nothing cell stores 0.
                                    .Item("item_rate_sr") = frm_Bill.DataGridView1.Rows(index).Cells("size_sr").Value
                                Else
                                    .Item("item_rate_sr") = 0
                                End If

                                ' Fetch Company Code
                                Dim CompCode As String = ""
                                ' Short_Name is looked up per line by company name. A blank
                                ' company, or a name with no match, stores an empty string.
                                If frm_Bill.DataGridView1.Rows(index).Cells("comp_name").Value IsNot Nothing AndAlso
                                    frm_Bill.DataGridView1.Rows(index).Cells("comp_name").Value IsNot DBNull.Value AndAlso
                                    Trim(frm_Bill.DataGridView1.Rows(index).Cells("comp_name").Value.ToString()) <> "" Then

                                    ' Short_Name is looked up by exact company name in
                                    ' default_company_trans.
                                    Dim SQLCompShort As String = "SELECT Short_Name FROM default_company_trans WHERE company_name=@company"
                                    Using shortcmd As New OleDbCommand(SQLCompShort, con)
                                        ' OleDb binds by position, so the @company name itself has
                                        ' no effect. The query has a single parameter.
                                        shortcmd.Parameters.AddWithValue("@company", frm_Bill.DataGridView1.Rows(index).Cells("comp_name").Value)
                                        ' The connection is opened here only if it is closed.
                                        If con.State = ConnectionState.Closed Then
                                            con.Open()
                                        End If
                                        ' ExecuteScalar returns Nothing when no row matches, which
                                        ' leaves CompCode empty. A stored null comes back as
                                        ' DBNull, whose ToString is an empty string, so that case
                                        ' also stores "".
                                        Dim result = shortcmd.ExecuteScalar()
                                        If result IsNot Nothing Then
                                            CompCode = result.ToString()
                                        End If
                                        con.Close()
                                    End Using
                                End If
                                .Item("Short_Name") = CompCode

                            End With

                            ds_BillItems.Tables("Bill").Rows.Add(dr1)
                            ' The connection must be closed here. The lookup above closes it after
                            ' use, and OleDbConnection.Open throws when the connection is already
                            ' open. Every unconditional Open in this method relies on the step
                            ' before it having closed the connection.
                            con.Open()
                            ' The insert command is assigned on every pass, from the same builder.
                            Adptr_BillItems.InsertCommand = Cmdbldr2.GetInsertCommand
                            ' Update sends only rows in the Added state and by default accepts
                            ' them once they succeed. So each call inserts just the line added
                            ' above, and lines added on earlier passes are not sent again.
                            Adptr_BillItems.Update(ds_BillItems, "Bill")
                            con.Close()
                            ' p grows only after a successful insert, so SN has no gaps.
                            p = p + 1
                        End If
                    Next
                Catch ex As Exception
                    con.Close()
                    loaderForm.CloseForm = True
                    ' On failure, the lines inserted earlier in the loop stay. The rest are
                    ' missing because the old lines were deleted, and Me.Tag is not set to Open.
                    MessageBox.Show("Error:" + ex.Message, "Bill")
                    Return
                End Try

                ' The record is marked open, so the next save edits these rows.
                Me.Tag = "Open"
                ' The loader closes before the confirmation box appears.
                loaderForm.CloseForm = True
                ' Purchase challans are confirmed by their supplier bill number. All other record
                ' types are confirmed by the sales bill number.
                If Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
                    ' Label12 and the supplier bill number identify the saved challan.
                    MessageBox.Show(Label12.Text + " " + cmb_PurBillNo.Text + " सेव्ह झाले आहे.", "Peldenia Irrigation 2.0 : " + lblTitle.Text)
                Else
                    ' Label1 and the number in txt_BillNo identify the saved record. The prefix is
                    ' not shown.
                    MessageBox.Show(Label1.Text + " " + txt_BillNo.Text + " सेव्ह झाले आहे.", "Peldenia Irrigation 2.0 : " + lblTitle.Text)
                End If

            End If
        End If
    End Sub

End Class
