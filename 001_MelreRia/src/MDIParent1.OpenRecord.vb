' Loads one saved record into the main window and its child forms, choosing what to load from the
' trimmed text of lblTitle. For the four bill titles it finds the row in table_Irrig by Bill_No,
' splits the stored bill number into a letter prefix and a numeric part, and spreads the columns
' across the main form, frm_Bill, frm_graph and frm_Print. For the receipt and voucher titles it
' reads table_Extra_Rcpt or table_CashPmnt by Sr_No into frm_Receipt or frm_Voucher. Photos kept
' under appPath, in a folder named after txt_SN, are then loaded. A loader form runs on its own
' thread for the whole call and is told to close at the end, and Me.Tag decides whether the record
' number comes from txt_SN.Text or txt_SN.Tag.
Imports System.IO
Imports System.Drawing.Imaging
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports iTextSharp.tool.xml
Imports System.Printing
Imports System.Drawing.Printing
Imports System.Data.OleDb
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    Public Sub openfile()
        ' Any runtime error, such as a missing column, a DBNull that cannot be converted or a
        ' Split index out of range, is skipped and execution goes on with the next statement, so a
        ' record with gaps still loads its other fields and the loader still reaches CloseForm at
        ' the end.
        On Error Resume Next
        ' ShowLoaderForm runs on a separate thread, and WaitOne blocks here until loaderReady is
        ' signalled, so the loader is on screen before the slow field loading starts.
        Dim newWindowThread = New System.Threading.Thread(AddressOf Me.ShowLoaderForm)
        newWindowThread.Start()
        loaderReady.WaitOne()
        cmbDealer.Enabled = False
        cmb_Yojna.Enabled = False
        lbl_quotwise.Visible = False
        ' Only these four titles are looked up in table_Irrig; the receipt and voucher titles are
        ' handled by the blocks further down.
        If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Or Trim(lblTitle.Text) = "किरकोळ विक्री" Or Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then

            ' Runs before the lookup below, which reads table_Irrig.
            createtableirrig()
            Dim Billno As Integer
            ' In "Open" mode the number typed in txt_SN.Text is used, otherwise the one held in
            ' txt_SN.Tag; both are converted to Integer, and if the text is not numeric the error
            ' is skipped and Billno stays 0, so the lookup searches for Bill_No = 0.
            If Me.Tag = "Open" Then
                Billno = txt_SN.Text
            Else
                Billno = txt_SN.Tag
            End If
            Dim foundRows() As System.Data.DataRow
            ' The filter is built by joining the number into the text; only the first matching row
            ' is used below.
            foundRows = table_Irrig.Select("Bill_No = " & Billno)
            If foundRows.Length > 0 Then

                Dim foundcashier As DataRow
                foundcashier = foundRows(0)

                ' The fields are cleared only after a row is found.
                clearAllText()

                With foundcashier
                    Dim strBillNo As String = !BillNo
                    Dim BillChar As String = ""
                    Dim BillNumber As String = ""
                    Dim ind As Integer = -1
                    ' Scans from the last character backwards to the first non-digit. For "AB123"
                    ' the scan passes 3, 2 and 1, stops at 'B' with ind = 1, giving prefix "AB"
                    ' and number 123; for "456" ind stays -1, the prefix is empty and Substring(0)
                    ' gives 456.
                    For i As Integer = strBillNo.Length - 1 To 0 Step -1
                        If Char.IsDigit(strBillNo(i)) = False Then
                            ind = i
                            Exit For
                        End If
                    Next
                    Dim tmpBillChar As String = ""
                    If ind >= 0 Then
                        tmpBillChar = strBillNo.Substring(0, ind + 1)
                    End If
                    ' If the stored number ends with a non-digit, for example "12A", ind is 2 and
                    ' Substring(3) is empty, the conversion fails and billing stays 0.
                    Dim billing As Integer = strBillNo.Substring(ind + 1)
                    ' The purchase title fills only the purchase party fields; the other three
                    ' titles fill the farmer fields in the Else branch.
                    If Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
                        cmb_PurBillNo.Text = strBillNo
                        Cmb_PurParty.Text = !Pur_Party
                        txt_PurGSTN.Text = !Pur_Party_GSTN
                        NumericUD.Text = !Pur_SprinklerSet
                        cmb_SetType.Text = !SanchPrakar
                        ' Called after cmb_SetType.Text is set, so it works with the loaded set
                        ' type.
                        setwisesetting()
                        ' The stored date is applied only when the screen is not in "New" mode;
                        ' the same rule is applied again for all titles after this If.
                        If Me.Tag <> "New" Then frm_Bill.DateTimePicker1.Value = !IDate
                    Else
                        ' The prefix and number are shown only in "Open" mode; in other modes the
                        ' bill number boxes are left as they are.
                        If Me.Tag = "Open" Then
                            txtStringBillNo.Text = tmpBillChar
                            txt_BillNo.Text = billing
                        End If
                        cmb_Farmer.Text = !farmer_name
                        cmb_Village.Text = !Village
                        cmb_Shivar.Text = !Shivar
                        cmb_Taluka.Text = !taluka
                        cmb_Dist.Text = !dist
                        txt_Mob.Text = !FarmerMobile
                        cmb_SetType.Text = !SanchPrakar
                        txt_Appid.Text = !ApplicationId
                        txt_benef.Text = !BenificiaryId
                        ' Called after cmb_SetType.Text is set, and before the combo lists are
                        ' filled.
                        setwisesetting()
                        FillMainCombos()
                        If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Or Trim(lblTitle.Text) = "किरकोळ विक्री" Or Trim(lblTitle.Text) = "एक्स्ट्रा जमा पावती" Then
                            FillCombos()
                        End If
                        If Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
                            FillPurCombos()
                        End If
                        If Trim(lblTitle.Text) = "कॅश व्हाउचर" Then

                            FillExpCombos()

                        End If


                        ' Both titles fill frm_graph with the data for four plots: gat numbers,
                        ' crop names and the four pairs of spacing boxes.
                        If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Then
                            frm_graph.txt_GatNo1.Text = !gat_no
                            frm_graph.txt_GatNo2.Text = !gat_no1
                            frm_graph.txt_GatNo3.Text = !gat_no2
                            frm_graph.txt_GatNo4.Text = !gat_no3
                            frm_graph.cmb_Pik1.Text = !crop_name
                            frm_graph.cmb_Pik2.Text = !crop_name2
                            frm_graph.cmb_Pik3.Text = !crop_name3
                            frm_graph.cmb_Pik4.Text = !crop_name4

                            frm_graph.txtDist2lines1.Text = !lag1
                            frm_graph.txtDist2Crops1.Text = !lag2
                            frm_graph.txtDist2lines2.Text = !pipenofrom
                            frm_graph.txtDist2Crops2.Text = !pipenoto
                            frm_graph.txtDist2lines3.Text = !risernofrom
                            frm_graph.txtDist2Crops3.Text = !risernoto
                            frm_graph.txtDist2lines4.Text = !interval_get_water
                            frm_graph.txtDist2Crops4.Text = !intgetw_const

                            frm_graph.TBNorthLen1.Tag = !length
                            frm_graph.TBWestLen1.Tag = !width
                            frm_graph.TBSouthLen1.Tag = !pl_per_row
                            frm_graph.TBEastLen1.Tag = !no_of_row
                            frm_graph.TxtScale.Text = !scale1
                            ' Only plot 1 gets defaults: a null or empty dripper type shows
                            ' "ऑनलाईन" and a null or zero drippers-per-plant count shows "2";
                            ' plots 2 to 4 copy the stored values as they are.
                            If IsDBNull(!Driper_Type) Or !Driper_Type = "" Then
                                frm_graph.cmb_Online1.Text = "ऑनलाईन"
                            Else
                                frm_graph.cmb_Online1.Text = !Driper_Type
                            End If

                            If IsDBNull(!Driper_per_Plant) Or !Driper_per_Plant = 0 Then
                                frm_graph.Num_Dripper1.Text = "2"
                            Else
                                frm_graph.Num_Dripper1.Text = !Driper_per_Plant
                            End If
                            frm_graph.cmb_Online2.Text = !Driper_Type2
                            frm_graph.Num_Dripper2.Text = !Driper_per_Plant2

                            frm_graph.cmb_Online3.Text = !Driper_Type3
                            frm_graph.Num_Dripper3.Text = !Driper_per_Plant3

                            frm_graph.cmb_Online4.Text = !Driper_Type4
                            frm_graph.Num_Dripper4.Text = !Driper_per_Plant4

                            ' Each plot's Ltr_Dir flag selects a radio button: null or False
                            ' checks the vertical one, True checks the horizontal one.
                            If IsDBNull(!Ltr_Dir1) Or !Ltr_Dir1 = False Then
                                frm_graph.Rad_LatDirectionVert1.Checked = True
                            Else
                                frm_graph.Rad_LatDirectionHori1.Checked = True
                            End If
                            If IsDBNull(!Ltr_Dir2) Or !Ltr_Dir2 = False Then
                                frm_graph.Rad_LatDirectionVert2.Checked = True
                            Else
                                frm_graph.Rad_LatDirectionHori2.Checked = True
                            End If

                            If IsDBNull(!Ltr_Dir3) Or !Ltr_Dir3 = False Then
                                frm_graph.Rad_LatDirectionVert3.Checked = True
                            Else
                                frm_graph.Rad_LatDirectionHori3.Checked = True
                            End If
                            If IsDBNull(!Ltr_Dir4) Or !Ltr_Dir4 = False Then
                                frm_graph.Rad_LatDirectionVert4.Checked = True
                            Else
                                frm_graph.Rad_LatDirectionHori4.Checked = True
                            End If
                            ' The two print buttons on frm_graph are hidden for the subsidy title
                            ' and shown for the quotation title.
                            If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Then
                                frm_graph.btnPrint1.Visible = False
                                frm_graph.btnPrint2.Visible = False
                            Else
                                frm_graph.btnPrint1.Visible = True
                                frm_graph.btnPrint2.Visible = True
                            End If

                            If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Then
                                ' The literal #12:00:00 AM# with no date part is midnight of 1
                                ' January 0001, the default DateTime; a stored value equal to it
                                ' means no date, so the picker is unchecked instead of set.
                                Dim dateValue As DateTime = Convert.ToDateTime(foundcashier!ApplDate)
                                If Date.Compare(dateValue, #12:00:00 AM#) = 0 Then
                                    frm_Print.DateTimePicker1.Checked = False
                                Else
                                    frm_Print.DateTimePicker1.Value = dateValue
                                End If

                                Dim dateValue1 As DateTime = Convert.ToDateTime(foundcashier!irr_st_date)
                                If Date.Compare(dateValue1, #12:00:00 AM#) = 0 Then
                                    frm_Print.DateTimePicker2.Checked = False
                                Else
                                    frm_Print.DateTimePicker2.Value = !irr_st_date
                                End If

                                Dim dateValue2 As DateTime = Convert.ToDateTime(foundcashier!PurvaSammati_Date)
                                If Date.Compare(dateValue2, #12:00:00 AM#) = 0 Then
                                    frm_Print.DateTimePicker3.Checked = False
                                Else
                                    frm_Print.DateTimePicker3.Value = !PurvaSammati_Date
                                End If

                                ' Each area is stored as text with a dot; the part before the dot
                                ' goes to the _h box and the part after it to the _r box, so
                                ' "2.40" gives "2" and "40". A value with no dot splits into one
                                ' element, ar(1) fails and the _r box is not set.
                                Dim ar() As String
                                Dim tmp As String = !tot_farm_area
                                ar = tmp.Split(".")
                                frm_Print.txt_8A_h.Text = ar(0)
                                frm_Print.txt_8A_r.Text = ar(1)

                                Dim ar1() As String
                                Dim tmp1 As String = !tot_areaunder_drip_irr
                                ar1 = tmp1.Split(".")
                                frm_Print.txt_DripArea_h.Text = ar1(0)
                                frm_Print.txt_DripArea_r.Text = ar1(1)

                                Dim ar2() As String
                                Dim tmp2 As String = !tot_gat_area
                                ar2 = tmp2.Split(".")
                                frm_Print.txt_712_h.Text = ar2(0)
                                frm_Print.txt_712_r.Text = ar2(1)


                                frm_Print.cmb_fbank.Text = !fbank
                                frm_Print.txt_ac_no.Text = !ac_no
                                frm_Print.cmb_bankBranch.Text = !bankBranch
                                frm_Print.cmb_Ifsc.Text = !Ifsc
                                frm_Print.ComboBox1.Text = !up_adhikari
                                frm_Print.ComboBox2.Text = !Mandal_KrushiAdhi

                                ' Each witness is stored as one pipe-separated string holding
                                ' name, txt_rahnar, taluka and district in that order, for example
                                ' "A|B|C|D". With fewer than four parts none of the four boxes is
                                ' set; parts after the fourth are ignored.
                                Dim Sakshidars() As String

                                Dim strSakshidar1 As String = foundcashier!Sakshidar1.ToString
                                Sakshidars = strSakshidar1.Split("|")
                                If Sakshidars.Length >= 4 Then
                                    frm_Print.txt_Sakshidar1.Text = Sakshidars(0)
                                    frm_Print.txt_rahnar1.Text = Sakshidars(1)
                                    frm_Print.txt_taluka1.Text = Sakshidars(2)
                                    frm_Print.txt_Dist1.Text = Sakshidars(3)
                                End If

                                Dim Sakshidars2() As String
                                Dim strSakshidar2 As String = foundcashier!Sakshidar2.ToString
                                Sakshidars2 = strSakshidar2.Split("|")
                                If Sakshidars2.Length >= 4 Then
                                    frm_Print.txt_Sakshidar2.Text = Sakshidars2(0)
                                    frm_Print.txt_rahnar2.Text = Sakshidars2(1)
                                    frm_Print.txt_taluka2.Text = Sakshidars2(2)
                                    frm_Print.txt_Dist2.Text = Sakshidars2(3)
                                End If

                                frm_Print.txt_VihirMalak.Text = !VihirMalak
                                frm_Print.cmb_FCast.Text = !FCast
                                frm_Print.cmb_Vargvari.Text = !Vargvari
                                frm_Print.cmb_el_eng.Text = !el_eng
                                frm_Print.Cmb_filestatus.Text = !water_depth
                                frm_Print.txt_Fname.Text = !Fname
                                frm_Print.Cmb_supervisor.Text = !HName
                                ' These extra address fields and the gsbdate picker are loaded
                                ' only when the record's Yojna is "पोकरा".
                                If foundcashier!Yojna = "पोकरा" Then
                                    frm_Print.txt_gaavSamuhno.Text = !gaavSamuhno
                                    frm_Print.txt_Houseno.Text = !Houseno
                                    frm_Print.txt_gallino.Text = !gallino
                                    frm_Print.txt_MuPost.Text = !MuPost
                                    frm_Print.txt_pinno.Text = !pinno
                                    frm_Print.txt_bplno.Text = !bplno
                                    frm_Print.DateTimePicker4.Value = !gsbdate
                                    frm_Print.Cmb_typeofsoil.Text = !typeofsoil

                                End If
                                frm_Print.Cmb_driper_disc.Text = !driper_disc
                                frm_Print.txt_PurvaSammati_No.Text = !PurvaSammati_No
                            End If
                        End If
                        ' The quotation title loads the same two witness strings, using the same
                        ' four-part rule, together with VihirMalak, Fname and ApplDate, but into
                        ' frm_Bill instead of frm_Print.
                        If Trim(lblTitle.Text) = "कोटेशन" Then
                            Dim Sakshidars() As String

                            Dim strSakshidar1 As String = foundcashier!Sakshidar1.ToString
                            Sakshidars = strSakshidar1.Split("|")
                            If Sakshidars.Length >= 4 Then
                                frm_Bill.txt_Sakshidar1.Text = Sakshidars(0)
                                frm_Bill.txt_rahnar1.Text = Sakshidars(1)
                                frm_Bill.txt_taluka1.Text = Sakshidars(2)
                                frm_Bill.txt_Dist1.Text = Sakshidars(3)
                            End If

                            Dim Sakshidars2() As String

                            Dim strSakshidar2 As String = foundcashier!Sakshidar2.ToString
                            Sakshidars2 = strSakshidar2.Split("|")
                            If Sakshidars2.Length >= 4 Then
                                frm_Bill.txt_Sakshidar2.Text = Sakshidars2(0)
                                frm_Bill.txt_rahnar2.Text = Sakshidars2(1)
                                frm_Bill.txt_taluka2.Text = Sakshidars2(2)
                                frm_Bill.txt_Dist2.Text = Sakshidars2(3)
                            End If

                            frm_Bill.txt_VihirMalak.Text = !VihirMalak
                            frm_Bill.txt_Fname.Text = !Fname
                            Dim dateValue1 As DateTime = Convert.ToDateTime(foundcashier!ApplDate)
                            ' Same no-date rule as above: the default DateTime unchecks
                            ' frm_Bill.DateTimePicker2.
                            If Date.Compare(dateValue1, #12:00:00 AM#) = 0 Then
                                frm_Bill.DateTimePicker2.Checked = False
                            Else
                                frm_Bill.DateTimePicker2.Value = dateValue1
                            End If
                        End If

                        txt_Adharno.Text = !AdharCardNo
                        ' The dukan_Add column goes into frm_Bill.txtModelName for these three set
                        ' types and into txt_dukan_Add for every other set type.
                        If cmb_SetType.Text = "पॉवर टिलर" Or cmb_SetType.Text = "पॉवर विडर" Or cmb_SetType.Text = "स्प्रे-पंप" Then
                            frm_Bill.txtModelName.Text = !dukan_Add
                        Else
                            txt_dukan_Add.Text = !dukan_Add
                        End If


                    End If
                    ' The main item is loaded for every set type except "ठिबक".
                    If foundcashier!SanchPrakar <> "ठिबक" Then
                        frm_Bill.cmb_MainItem.Text = !mainitem
                    End If
                    ' In "New" mode frm_Bill.DateTimePicker1 keeps its current value; any other
                    ' mode loads the stored IDate.
                    If Me.Tag = "New" Then
                    Else
                        frm_Bill.DateTimePicker1.Value = !IDate
                    End If

                    ' The totals, discounts and amount received are copied as stored; the discount
                    ' amount may be recomputed from its percentage after showbill.
                    frm_Bill.cmb_Company.Text = !comp_name
                    frm_Bill.txt_year.Text = !IYear
                    frm_Bill.txt_total.Text = !amt
                    frm_Bill.txt_discount_tot.Text = !disc
                    frm_Bill.txt_discp.Text = !discp
                    frm_Bill.txt_discount_tot2.Text = !disc2
                    frm_Bill.txt_discp2.Text = !discp2
                    frm_Bill.txt_install_chrg.Text = !Inst_Charges
                    frm_Bill.txt_net_tot.Text = !Bill_Amt
                    frm_Bill.cmb_rcvd.Text = !cheque_no
                    frm_Bill.txtRcvd.Text = !jama_amt
                    ' Yojna is loaded only when its combo is visible, so a hidden combo keeps its
                    ' previous text.
                    If cmb_Yojna.Visible Then
                        cmb_Yojna.Text = !Yojna
                    End If

                    ' The non-ISI checkbox is shown and set from nonisiOn only for the purchase
                    ' and retail sale titles; for the others it is hidden.
                    If Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Or Trim(lblTitle.Text) = "किरकोळ विक्री" Then
                        ChkbNonISI.Visible = True
                        If !nonisiOn = True Then
                            ChkbNonISI.Checked = True
                        Else
                            ChkbNonISI.Checked = False
                        End If

                    Else
                        ChkbNonISI.Visible = False
                    End If

                End With
                ' The graph is redrawn and the six crop calculations run only after every field
                ' above has been filled.
                If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Then
                    frm_graph.showgraph()
                    frm_graph.calccrops1()
                    frm_graph.calccrops2()
                    frm_graph.calccrops3()
                    frm_graph.calccrops4()
                    frm_graph.calccrops5()
                    frm_graph.calccrops6()
                End If
            End If
            ' Runs whether or not a matching row was found.
            showbill()
            ' When a discount percentage is set, the discount amount is recomputed from the total
            ' and replaces the stored value: a total of 25000 at 10 percent gives 2500. A zero or
            ' blank percentage keeps the stored amount.
            If Val(frm_Bill.txt_discp.Text) > 0 Then
                frm_Bill.txt_discount_tot.Text = Val(frm_Bill.txt_total.Text) * Val(frm_Bill.txt_discp.Text) / 100
            End If
            If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Then
                ' showvarasdar runs only when txt_SN.Tag is empty, and ShowReceipt only for the
                ' subsidy title in that case.
                If txt_SN.Tag = "" Then
                    showvarasdar()
                    If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Then
                        ShowReceipt()
                    End If
                End If
                cmb_Farmer.Enabled = True
            End If
        End If

        ' Extra receipts are read from table_Extra_Rcpt by Sr_No into frm_Receipt, together with
        ' the farmer's name and address fields on the main form.
        If Trim(lblTitle.Text) = "एक्स्ट्रा जमा पावती" Then
            setwisesetting()
            createtableirrig()
            createtableExtra_Rcpt()
            Dim Rcpt_No As Integer
            ' Rcpt_No is set only in "Open" mode; in any other mode it stays 0 and the lookup
            ' searches for Sr_No = 0.
            If Me.Tag = "Open" Then
                Rcpt_No = txt_SN.Text
                frm_Receipt.txt_SN.Text = Rcpt_No
            End If
            Dim foundRows() As System.Data.DataRow
            foundRows = table_Extra_Rcpt.Select("Sr_No = " & Rcpt_No)
            If foundRows.Length > 0 Then
                Dim foundcashier As DataRow
                foundcashier = foundRows(0)
                clearAllText()

                With foundcashier
                    frm_Receipt.txt_Ref_No.Text = !Ref_No
                    frm_Receipt.DateTimePicker1.Value = !RDate
                    frm_Receipt.txt_Rcpt_Amount.Text = !Rcpt_Amount
                    frm_Receipt.txt_Details.Text = !Details
                    frm_Receipt.txt_year.Text = !IYear
                    cmb_Farmer.Text = !farmer_name
                    cmb_Village.Text = !Village
                    cmb_Shivar.Text = !Shivar
                    cmb_Taluka.Text = !taluka
                    cmb_Dist.Text = !dist
                    txt_Mob.Text = !FarmerMobile
                End With
            End If
            ' Focus goes to the reference number box whether or not a row was found.
            frm_Receipt.txt_Ref_No.Focus()
        End If
        ' Cash vouchers are read from table_CashPmnt by Sr_No into frm_Voucher; as with receipts,
        ' Payment_No is set only in "Open" mode and is 0 otherwise.
        If Trim(lblTitle.Text) = "कॅश व्हाउचर" Then
            setwisesetting()
            createtableCashPmnt()
            Dim Payment_No As Integer
            If Me.Tag = "Open" Then
                Payment_No = txt_SN.Text
                frm_Voucher.txt_SN.Text = Payment_No
            End If
            Dim foundRows() As System.Data.DataRow
            foundRows = table_CashPmnt.Select("Sr_No = " & Payment_No)
            If foundRows.Length > 0 Then
                Dim foundcashier As DataRow
                foundcashier = foundRows(0)
                clearAllText()

                With foundcashier
                    frm_Voucher.txt_Ref_No.Text = !Ref_No
                    frm_Voucher.DateTimePicker1.Value = !VDate
                    frm_Voucher.Cmb_Exp_Name.Text = !Exp_Name
                    frm_Voucher.txt_Paid_Amount.Text = !Paid_Amount
                    frm_Voucher.txt_Details.Text = !Narration
                    frm_Voucher.txt_year.Text = !IYear
                End With
            End If
            frm_Voucher.txt_Ref_No.Focus()
        End If

        ' The quotation photo is looked for at appPath\<txt_SN>\photo.jpg; when the file is
        ' missing, the picture box is cleared.
        If Trim(lblTitle.Text) = "कोटेशन" Then
            Dim strPicFilePath As String
            strPicFilePath = appPath & "\" & Trim(txt_SN.Text) & "\" & "photo.jpg"
            If System.IO.File.Exists(strPicFilePath) Then
                ' The file is read fully into memory and the decoded image is copied into a new
                ' Bitmap, so the file is not kept locked and the picture stays usable after the
                ' stream and source image are disposed at End Using.
                Using ms As New MemoryStream(System.IO.File.ReadAllBytes(strPicFilePath)), source As System.Drawing.Image = System.Drawing.Image.FromStream(ms)
                    Dim PicPhoto As System.Drawing.Image = New System.Drawing.Bitmap(source)
                    frm_Bill.PicPhoto.Image = PicPhoto
                End Using
            Else
                frm_Bill.PicPhoto.Image = Nothing
            End If
        End If
        ' The subsidy title loads four images from the record's folder into frm_Print, each by the
        ' same read, copy and dispose pattern; a missing file clears its boxes.
        If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Then
            Dim strPicFilePath As String
            strPicFilePath = appPath & "\" & Trim(txt_SN.Text) & "\" & "photo.jpg"
            If System.IO.File.Exists(strPicFilePath) Then
                Using ms As New MemoryStream(System.IO.File.ReadAllBytes(strPicFilePath)), source As System.Drawing.Image = System.Drawing.Image.FromStream(ms)
                    Dim PicPhoto As System.Drawing.Image = New System.Drawing.Bitmap(source)
                    frm_Print.PicPhoto.Image = PicPhoto
                End Using
            Else
                frm_Print.PicPhoto.Image = Nothing
            End If
            Dim strPic2FilePath As String
            strPic2FilePath = appPath & "\" & Trim(txt_SN.Text) & "\" & "tapasaniphoto.jpg"
            ' Each tapasani photo is shown in two picture boxes, and both boxes share the same
            ' Bitmap object.
            If System.IO.File.Exists(strPic2FilePath) Then
                Using ms As New MemoryStream(System.IO.File.ReadAllBytes(strPic2FilePath)), source As System.Drawing.Image = System.Drawing.Image.FromStream(ms)
                    Dim Pic2Photo As System.Drawing.Image = New System.Drawing.Bitmap(source)
                    frm_Print.PictureBox2.Image = Pic2Photo
                    frm_Print.PictureBox3.Image = Pic2Photo
                End Using
            Else
                frm_Print.PictureBox2.Image = Nothing
                frm_Print.PictureBox3.Image = Nothing
            End If
            Dim strPic3FilePath As String
            strPic3FilePath = appPath & "\" & Trim(txt_SN.Text) & "\" & "tapasaniphoto2.jpg"
            If System.IO.File.Exists(strPic3FilePath) Then
                Using ms As New MemoryStream(System.IO.File.ReadAllBytes(strPic3FilePath)), source As System.Drawing.Image = System.Drawing.Image.FromStream(ms)
                    Dim Pic3Photo As System.Drawing.Image = New System.Drawing.Bitmap(source)
                    frm_Print.PictureBox4.Image = Pic3Photo
                    frm_Print.PictureBox5.Image = Pic3Photo
                End Using
            Else
                frm_Print.PictureBox4.Image = Nothing
                frm_Print.PictureBox5.Image = Nothing
            End If
            Dim strPic4FilePath As String
            strPic4FilePath = appPath & "\" & Trim(txt_SN.Text) & "\" & "tapasaniphoto3.jpg"
            If System.IO.File.Exists(strPic4FilePath) Then
                Using ms As New MemoryStream(System.IO.File.ReadAllBytes(strPic4FilePath)), source As System.Drawing.Image = System.Drawing.Image.FromStream(ms)
                    Dim Pic4Photo As System.Drawing.Image = New System.Drawing.Bitmap(source)
                    frm_Print.PictureBox6.Image = Pic4Photo
                    frm_Print.PictureBox7.Image = Pic4Photo

                End Using
            Else
                frm_Print.PictureBox6.Image = Nothing
                frm_Print.PictureBox7.Image = Nothing
            End If
        End If
        ' For the two graph titles, frm_graph is brought in front of the other child forms.
        If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Then
            frm_graph.BringToFront()
        End If

        ' Tells the loader thread to close its form; because errors are skipped, this line is
        ' reached even when loading fails partway.
        loaderForm.CloseForm = True
    End Sub

    ''' <summary>
    ''' Shows plot 1's stored length, width, plants per row and row count, which openfile leaves in
    ''' the Tag of frm_graph's side boxes, as their text.
    ''' </summary>
    Public Sub showlenwi()
        frm_graph.showlenwid()
    End Sub

End Class
