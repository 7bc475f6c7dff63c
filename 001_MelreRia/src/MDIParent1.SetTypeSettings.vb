Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills cmb_SetType with the set types of the current bill screen and scheme. Retail sales
    ''' and purchase challans take every item, so "सर्व" leads their list. The machinery types are
    ''' left out for a dealer registered for पोकरा, because frm_Print serves their forms from
    ''' ReportsM, the महा DBT folder, only. Other screens keep the designer's list; so does the
    ''' call that cmb_Yojna's designer text makes before lblTitle is set.
    ''' </summary>
    Public Sub changesettype()
        ' The title is trimmed once here, so padding in the designer text cannot change which
        ' screen matches.
        Dim title As String = Trim(lblTitle.Text)
        ' Leaving early keeps cmb_SetType's current items untouched on every other screen.
        If title <> "सबसिडी प्रकरणे" And title <> "कोटेशन" And title <> "किरकोळ विक्री" And title <> "खरेदी डिलीव्हरी चलन" Then Exit Sub

        ' Clearing first stops a second call from stacking a second copy of each entry.
        cmb_SetType.Items.Clear()
        If title = "किरकोळ विक्री" Or title = "खरेदी डिलीव्हरी चलन" Then
            cmb_SetType.Items.Add("सर्व")
        End If
        cmb_SetType.Items.AddRange(New Object() {"ठिबक", "तुषार", "मायक्रो-स्प्रिंकलर", "मिनी-स्प्रिंकलर", "रेन गन", "एचडीपीई पाईप", "पिव्हीसी पाईप", "मोटर पंप"})
        ' Worked count: a retail screen for a dealer not registered for पोकरा gets 1 + 8 + 6 + 1 =
        ' 16 entries, while a पोकरा subsidy screen gets 8 + 1 = 9.
        If dealerregtype <> "पोकरा" Then
            cmb_SetType.Items.AddRange(New Object() {"पॉवर टिलर", "पॉवर विडर", "स्प्रे-पंप", "टोकन यंत्र", "कुट्टी यंत्र", "चाफ कटर"})
        End If
        ' "इतर" is added last in every case, so it always closes the list.
        cmb_SetType.Items.Add("इतर")
    End Sub

    Private Sub setwisesetting()
        ' The height and colour are reset on every call, so moving from a 70-pixel screen back to
        ' a 38-pixel one shrinks Panel1 again.
        Panel1.Height = 38
        If Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
            Panel1.BackColor = Color.Orange
        Else
            Panel1.BackColor = Color.LightSkyBlue
        End If

        ' Subsidy and quotation screens share this block and differ only in colour, which print
        ' and receipt buttons they show, and the bill button's caption.
        If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Then
            Panel1.Height = 70
            Label13.Visible = True
            txt_Adharno.Visible = True
            Panel2.Visible = True
            If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Then
                Panel13.BackColor = Color.LightSkyBlue
                Panel1.BackColor = Color.LightSkyBlue
            Else
                Panel13.BackColor = Color.Goldenrod
                Panel1.BackColor = Color.Goldenrod
            End If
            Panel13.Visible = True
            Panel12.Visible = False
            btn_Graph.Visible = True
            Panel8.Visible = True
            Panel2.Visible = True
            btn_Graph.BackColor = Color.Gray
            btn_Bill.BackColor = Control.DefaultBackColor

            If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Then
                btn_Print.BackColor = Control.DefaultBackColor
                btn_Rcpt.BackColor = Control.DefaultBackColor
                btn_Print.ForeColor = Color.Black
                btn_Rcpt.ForeColor = Color.Black
                Panel8.Visible = True
                btn_Print.Visible = True
                btn_Rcpt.Visible = True
                ' frm_Print and frm_Receipt are built only when missing or closed. An already open
                ' window keeps its state and is not shown again.
                If frm_Print Is Nothing OrElse frm_Print.IsDisposed Then
                    frm_Print = New frm_Print()
                    frm_Print.MdiParent = Me
                    frm_Print.WindowState = FormWindowState.Maximized
                    frm_Print.Show()
                End If
                If frm_Receipt Is Nothing OrElse frm_Receipt.IsDisposed Then
                    frm_Receipt = New frm_Receipt()
                    frm_Receipt.MdiParent = Me
                    frm_Receipt.WindowState = FormWindowState.Maximized
                    frm_Receipt.Show()
                End If
                btn_Bill.Text = "बिल"
            Else
                Panel14.Visible = False
                btn_Rcpt.Visible = False
                Panel8.Visible = False
                btn_Print.Visible = False
                btn_Bill.Text = "कोटेशन"
            End If
            btn_Graph.ForeColor = Color.White
            btn_Bill.ForeColor = Color.Black

            ' frm_Bill must exist before the set-type block below, because that block writes
            ' straight into its controls.
            If frm_Bill Is Nothing OrElse frm_Bill.IsDisposed Then
                frm_Bill = New frm_Bill()
                frm_Bill.MdiParent = Me
                frm_Bill.WindowState = FormWindowState.Maximized
                frm_Bill.Show()
            End If
            ' The lines after this dereference frm_graph, so showfrmgraph has to leave that field
            ' set.
            showfrmgraph()
            frm_graph.Panel2.Visible = False
            frm_graph.Btn_fixPlot.Visible = True
            If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Then
                frm_graph.btnPrint1.Visible = False
                frm_graph.btnPrint2.Visible = False
            Else
                frm_graph.btnPrint1.Visible = True
                frm_graph.btnPrint2.Visible = True
            End If
            ' Example: a parent 1366 pixels wide with a 200-pixel Panel2 gives frm_graph 1366 -
            ' 400 = 966 pixels.
            frm_graph.Width = Width - Panel2.Width * 2
        End If

        If Trim(lblTitle.Text) = "किरकोळ विक्री" Or Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
            If Trim(lblTitle.Text) = "किरकोळ विक्री" Then
                Panel13.BackColor = Color.LightBlue
                Panel1.BackColor = Color.LightBlue
                Panel13.Visible = True
                Panel12.Visible = False
                Label4.Visible = False
                cmb_Shivar.Visible = False
                ' cmb_Shivar is hidden, so the village combo takes its slot 10 pixels to the left,
                ' and each control to its left is placed 5 pixels before the next. Example: Shivar
                ' at 600 puts Village at 590. A 60-pixel Label3 then sits at 525, a 200-pixel
                ' cmb_Farmer at 320, and Label2 starting at 100 stretches to 215.
                cmb_Village.Left = cmb_Shivar.Left - 10
                Label3.Left = cmb_Village.Left - Label3.Width - 5
                cmb_Farmer.Left = Label3.Left - cmb_Farmer.Width - 5
                Label2.Width = cmb_Farmer.Left - Label2.Left - 5
                Label2.Text = "शेतकरी/ सबडीलर:"
                Label13.Visible = True
                txt_Adharno.Visible = True
                txt_dukan_Add.Visible = True
                Label20.Visible = True
                Panel1.Height = 70
            ElseIf Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
                Panel12.Top = 0
                Panel12.Visible = True
                Panel13.Visible = False
            End If
            ChkbNonISI.Visible = True
            ' Retail and challan screens open only frm_Bill here, reusing it when it is already
            ' open.
            If frm_Bill Is Nothing OrElse frm_Bill.IsDisposed Then
                frm_Bill = New frm_Bill()
                frm_Bill.MdiParent = Me
                frm_Bill.WindowState = FormWindowState.Maximized
                frm_Bill.Show()
            End If
        End If


        ' Every title that reaches this block has passed one of the frm_Bill creation steps above,
        ' so frm_Bill is set when its controls are used below.
        If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Or Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Or Trim(lblTitle.Text) = "किरकोळ विक्री" Then
            If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Then
                ' Only these three machinery types show the model-name field on frm_Bill and hide
                ' the shop-address field on the parent.
                If cmb_SetType.Text = "पॉवर टिलर" Or cmb_SetType.Text = "पॉवर विडर" Or cmb_SetType.Text = "स्प्रे-पंप" Then
                    txt_dukan_Add.Visible = False
                    Label20.Visible = False
                    frm_Bill.txtModelName.Visible = True
                    frm_Bill.LabelModelName.Visible = True
                Else
                    txt_dukan_Add.Visible = True
                    Label20.Visible = True
                    frm_Bill.txtModelName.Visible = False
                    frm_Bill.LabelModelName.Visible = False
                End If
            End If

            If cmb_SetType.Text = "ठिबक" Then
                frm_Bill.cmb_MainItem.Visible = False
            Else
                frm_Bill.cmb_MainItem.Visible = True
            End If

            ' The headers and the CMLNo and BIS visibility go back to a common baseline on each
            ' call. The set-type branches below then change only what differs.
            frm_Bill.DataGridView1.Columns("CMLNo").HeaderText = "CML No.s"
            frm_Bill.DataGridView1.Columns("batchNo").HeaderText = "बॅच नं."

            frm_Bill.DataGridView1.Columns("CMLNo").Visible = False
            frm_Bill.DataGridView1.Columns("BIS").Visible = False

            ' This block and the one after the grid is cleared both set ItemName, size_name,
            ' Label14 and cmb_MainItem, so the later block decides what finally shows.
            If cmb_SetType.Text = "ठिबक" Or cmb_SetType.Text = "सर्व" Then
                frm_Bill.Label14.Visible = False
                frm_Bill.cmb_MainItem.Visible = False
                frm_Bill.DataGridView1.Columns("ItemName").Visible = True
                frm_Bill.DataGridView1.Columns("size_name").HeaderText = "आकार"
                frm_Bill.DataGridView1.Columns("size_name").Width = 250
                frm_Bill.DataGridView1.Columns("CMLNo").Visible = False
                frm_Bill.DataGridView1.Columns("BIS").Visible = False

            Else
                frm_Bill.Label14.Visible = True
                frm_Bill.cmb_MainItem.Visible = True
                frm_Bill.DataGridView1.Columns("ItemName").Visible = False
                frm_Bill.DataGridView1.Columns("size_name").HeaderText = "तपशील"
                If cmb_SetType.Text = "तुषार" Then
                    frm_Bill.DataGridView1.Columns("size_name").Width = 350
                End If
            End If

            If Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
                frm_Bill.Panel6.Visible = True
                frm_Bill.Label13.Text = "ट्रान्सपोर्ट चार्जेस :"
                ' Panel9 moves 32 pixels lower (415 versus 383) while Panel6 is visible on the
                ' challan screen.
                frm_Bill.Panel9.Top = 415
            Else
                frm_Bill.Panel6.Visible = False
                frm_Bill.Label13.Text = "इंस्टॉलेशन चार्जेस :"
                frm_Bill.Panel9.Top = 383
            End If

            ' The rows and the company and main-item choices are cleared because the columns
            ' change meaning with the set type. Rows already entered would otherwise sit under the
            ' new headers.
            frm_Bill.DataGridView1.Rows.Clear()
            frm_Bill.cmb_Company.Text = ""
            frm_Bill.cmb_MainItem.Items.Clear()
            frm_Bill.cmb_MainItem.Text = ""
            ' Column widths below are fractions of this width. Dividing with "/" gives a Double,
            ' which is rounded to the nearest integer on assignment.
            Dim DGVwidth As Integer = frm_Bill.DataGridView1.Width - 10
            If cmb_SetType.Text = "तुषार" Then
                frm_Bill.Label14.Visible = True
                frm_Bill.cmb_MainItem.Visible = True
                frm_Bill.DataGridView1.Columns("ItemName").Visible = False
                frm_Bill.DataGridView1.Columns("size_name").HeaderText = "तपशील"
                ' Example: a 1010-pixel grid gives DGVwidth 1000, so size_name becomes 1000 / 3.5
                ' = 285.7, rounded to 286.
                frm_Bill.DataGridView1.Columns("size_name").Width = DGVwidth / 3.5
                frm_Bill.DataGridView1.Columns("qty").HeaderText = "मी/संख्या"
                frm_Bill.DataGridView1.Columns("BIS").Visible = False
                frm_Bill.DataGridView1.Columns("CMLNo").Visible = True
            Else
                frm_Bill.Label14.Visible = False
                frm_Bill.cmb_MainItem.Visible = False
                frm_Bill.DataGridView1.Columns("ItemName").Visible = True
                frm_Bill.DataGridView1.Columns("size_name").Visible = True
                frm_Bill.DataGridView1.Columns("size_name").HeaderText = "आकार"
                ' With DGVwidth 1000, ItemName and size_name each get 200 pixels.
                frm_Bill.DataGridView1.Columns("ItemName").Width = DGVwidth / 5
                frm_Bill.DataGridView1.Columns("size_name").Width = DGVwidth / 5
                ' The challan title is tested too, so on that screen every set type except "तुषार"
                ' takes this branch. "ठिबक" there ends in the inner Else.
                If cmb_SetType.Text = "एचडीपीई पाईप" Or cmb_SetType.Text = "पिव्हीसी पाईप" Or cmb_SetType.Text = "मोटर पंप" Or cmb_SetType.Text = "पॉवर टिलर" Or cmb_SetType.Text = "पॉवर विडर" Or cmb_SetType.Text = "स्प्रे-पंप" Or cmb_SetType.Text = "टोकन यंत्र" Or cmb_SetType.Text = "कुट्टी यंत्र" Or cmb_SetType.Text = "चाफ कटर" Or cmb_SetType.Text = "इतर" Or cmb_SetType.Text = "" Or Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
                    frm_Bill.DataGridView1.Columns("com_rate").Visible = False
                    frm_Bill.DataGridView1.Columns("CMLNo").Visible = False
                    frm_Bill.DataGridView1.Columns("batchNo").Visible = True
                    ' The six machinery types reuse batchNo, CMLNo and BIS for machine
                    ' identifiers. Only the headers change, so the grid's column names stay fixed.
                    If cmb_SetType.Text = "पॉवर टिलर" Or cmb_SetType.Text = "पॉवर विडर" Or cmb_SetType.Text = "स्प्रे-पंप" Or cmb_SetType.Text = "टोकन यंत्र" Or cmb_SetType.Text = "कुट्टी यंत्र" Or cmb_SetType.Text = "चाफ कटर" Then
                        If cmb_SetType.Text = "टोकन यंत्र" Then
                            frm_Bill.DataGridView1.Columns("batchNo").HeaderText = "Model No."
                        Else
                            frm_Bill.DataGridView1.Columns("batchNo").HeaderText = "ENGINE SR.NO."
                        End If

                        frm_Bill.DataGridView1.Columns("CMLNo").Visible = True
                        If cmb_SetType.Text = "टोकन यंत्र" Then
                            frm_Bill.DataGridView1.Columns("CMLNo").HeaderText = "Year of Manuf."

                        ElseIf cmb_SetType.Text = "स्प्रे-पंप" Then
                            frm_Bill.DataGridView1.Columns("CMLNo").HeaderText = "CML No."
                        Else
                            frm_Bill.DataGridView1.Columns("CMLNo").HeaderText = "Center Code"
                        End If
                        frm_Bill.DataGridView1.Columns("qty").HeaderText = "संख्या"
                        ' With DGVwidth 1000, BIS, size_name and batchNo get 111 pixels each and
                        ' CMLNo gets 100.
                        frm_Bill.DataGridView1.Columns("BIS").Width = DGVwidth / 9
                        frm_Bill.DataGridView1.Columns("size_name").Width = DGVwidth / 9
                        frm_Bill.DataGridView1.Columns("batchNo").Width = DGVwidth / 9
                        frm_Bill.DataGridView1.Columns("CMLNo").Width = DGVwidth / 10
                        If cmb_SetType.Text = "टोकन यंत्र" Then
                            frm_Bill.DataGridView1.Columns("BIS").HeaderText = "Serial No./Chassis NO."
                        Else
                            frm_Bill.DataGridView1.Columns("BIS").HeaderText = "CHASSIS NO."
                        End If
                        If cmb_SetType.Text = "स्प्रे-पंप" Then
                            frm_Bill.DataGridView1.Columns("BIS").Visible = False
                        Else
                            frm_Bill.DataGridView1.Columns("BIS").Visible = True
                            ' BIS is moved to the display slot just before the one CMLNo holds at
                            ' this moment, and the other columns shift to make room.
                            frm_Bill.DataGridView1.Columns("BIS").DisplayIndex = frm_Bill.DataGridView1.Columns("CMLNo").DisplayIndex - 1
                        End If
                    Else
                        frm_Bill.DataGridView1.Columns("qty").HeaderText = "मी/संख्या"
                        frm_Bill.DataGridView1.Columns("batchNo").Visible = True
                        frm_Bill.DataGridView1.Columns("size_name").Visible = True
                    End If
                Else
                    frm_Bill.DataGridView1.Columns("com_rate").Visible = True
                    frm_Bill.DataGridView1.Columns("CMLNo").Visible = True
                    frm_Bill.DataGridView1.Columns("CMLNo").HeaderText = "CML No.s"
                    ' With DGVwidth 1000, the twelfths round to 83 pixels and CMLNo's fourteenth
                    ' to 71.
                    frm_Bill.DataGridView1.Columns("BIS").Width = DGVwidth / 12
                    frm_Bill.DataGridView1.Columns("size_name").Width = DGVwidth / 12
                    frm_Bill.DataGridView1.Columns("batchNo").Width = DGVwidth / 12
                    frm_Bill.DataGridView1.Columns("CMLNo").Width = DGVwidth / 14
                    If Trim(lblTitle.Text) = "किरकोळ विक्री" Then
                        frm_Bill.DataGridView1.Columns("batchNo").Visible = False
                    Else
                        frm_Bill.DataGridView1.Columns("batchNo").Visible = True
                    End If
                    frm_Bill.DataGridView1.Columns("qty").HeaderText = "मी/संख्या"
                End If
                ' Retail hides com_rate whatever branch ran above, including the one that had just
                ' shown it.
                If Trim(lblTitle.Text) = "किरकोळ विक्री" Then
                    frm_Bill.DataGridView1.Columns("com_rate").Visible = False
                End If
            End If

            If Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
                ' The same sale_rate column holds the purchase rate on the challan screen and the
                ' sale rate everywhere else.
                frm_Bill.DataGridView1.Columns("sale_rate").HeaderText = "खरेदी दर"
            Else
                frm_Bill.DataGridView1.Columns("sale_rate").HeaderText = "विक्री दर"
            End If
            If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Then
                frm_Bill.CheckBox2.Visible = True
                ' Non-plot set types, which include an empty selection, get the print buttons and
                ' skip the plot setup. The plot setup runs for the irrigation types, or for any
                ' type when Panel1 is hidden.
                If Panel1.Visible And (cmb_SetType.Text = "एचडीपीई पाईप" Or cmb_SetType.Text = "पिव्हीसी पाईप" Or cmb_SetType.Text = "मोटर पंप" Or cmb_SetType.Text = "पॉवर टिलर" Or cmb_SetType.Text = "पॉवर विडर" Or cmb_SetType.Text = "स्प्रे-पंप" Or cmb_SetType.Text = "टोकन यंत्र" Or cmb_SetType.Text = "कुट्टी यंत्र" Or cmb_SetType.Text = "चाफ कटर" Or cmb_SetType.Text = "इतर" Or cmb_SetType.Text = "") Then
                    frm_Bill.Btn_Print.Visible = True
                    frm_Bill.Btn_PrintDC2.Visible = True
                    frm_Bill.CheckBox2.Visible = False

                Else
                    ' All four plot combos are emptied first, so switching set types never mixes
                    ' the options of two types.
                    frm_graph.cmb_Online1.Items.Clear()
                    frm_graph.cmb_Online2.Items.Clear()
                    frm_graph.cmb_Online3.Items.Clear()
                    frm_graph.cmb_Online4.Items.Clear()
                    If cmb_SetType.Text = "ठिबक" Then
                        frm_graph.cmb_Online1.Items.Add("ऑनलाईन")
                        frm_graph.cmb_Online1.Items.Add("इनलाईन")
                        frm_graph.cmb_Online2.Items.Add("ऑनलाईन")
                        frm_graph.cmb_Online2.Items.Add("इनलाईन")
                        frm_graph.cmb_Online3.Items.Add("ऑनलाईन")
                        frm_graph.cmb_Online3.Items.Add("इनलाईन")
                        frm_graph.cmb_Online4.Items.Add("ऑनलाईन")
                        frm_graph.cmb_Online4.Items.Add("इनलाईन")
                        frm_graph.GroupBox7.Visible = True
                        frm_graph.GroupBox10.Visible = True
                        frm_graph.GroupBox14.Visible = True
                        frm_graph.GroupBox18.Visible = True
                        ' Drip opens the first tab with its four group boxes. Every other type
                        ' opens the second tab with those boxes hidden.
                        frm_graph.TabControl1.SelectedIndex = 0
                    Else
                        frm_graph.GroupBox7.Visible = False
                        frm_graph.GroupBox10.Visible = False
                        frm_graph.GroupBox14.Visible = False
                        frm_graph.GroupBox18.Visible = False
                        frm_graph.TabControl1.SelectedIndex = 1
                    End If

                    If cmb_SetType.Text = "तुषार" Then
                        frm_graph.cmb_Online1.Items.Add("स्प्रिंकलर")
                        frm_graph.cmb_Online1.Items.Add("रेनपोर्ट")
                        frm_graph.cmb_Online2.Items.Add("स्प्रिंकलर")
                        frm_graph.cmb_Online2.Items.Add("रेनपोर्ट")
                        frm_graph.cmb_Online3.Items.Add("स्प्रिंकलर")
                        frm_graph.cmb_Online3.Items.Add("रेनपोर्ट")
                        frm_graph.cmb_Online4.Items.Add("स्प्रिंकलर")
                        frm_graph.cmb_Online4.Items.Add("रेनपोर्ट")
                        ' Sprinkler seeds the first plot's fields with starting values. "रेन गन"
                        ' below sets one crop, one line and one total instead, and keeps the same
                        ' four 100 side lengths.
                        frm_graph.txtDist2lines1.Text = "12"
                        frm_graph.txtDist2Crops1.Text = "12"
                        frm_graph.txtCropinLine1.Text = "8"
                        frm_graph.txtTotLines1.Text = "1"
                        frm_graph.txtTotCrops1.Text = "8"
                        frm_graph.TBNorthLen1.Text = "100"
                        frm_graph.TBWestLen1.Text = "100"
                        frm_graph.TBEastLen1.Text = "100"
                        frm_graph.TBSouthLen1.Text = "100"
                    End If
                    If cmb_SetType.Text = "मायक्रो-स्प्रिंकलर" Then
                        frm_graph.cmb_Online1.Items.Add("मायक्रो-स्प्रिंकलर")
                        frm_graph.cmb_Online1.Items.Add("रेनपोर्ट")
                        frm_graph.cmb_Online2.Items.Add("मायक्रो-स्प्रिंकलर")
                        frm_graph.cmb_Online2.Items.Add("रेनपोर्ट")
                        frm_graph.cmb_Online3.Items.Add("मायक्रो-स्प्रिंकलर")
                        frm_graph.cmb_Online3.Items.Add("रेनपोर्ट")
                        frm_graph.cmb_Online4.Items.Add("मायक्रो-स्प्रिंकलर")
                        frm_graph.cmb_Online4.Items.Add("रेनपोर्ट")
                    End If
                    If cmb_SetType.Text = "मिनी-स्प्रिंकलर" Then
                        frm_graph.cmb_Online1.Items.Add("मिनी-स्प्रिंकलर")
                        frm_graph.cmb_Online1.Items.Add("रेनपोर्ट")
                        frm_graph.cmb_Online2.Items.Add("मिनी-स्प्रिंकलर")
                        frm_graph.cmb_Online2.Items.Add("रेनपोर्ट")
                        frm_graph.cmb_Online3.Items.Add("मिनी-स्प्रिंकलर")
                        frm_graph.cmb_Online3.Items.Add("रेनपोर्ट")
                        frm_graph.cmb_Online4.Items.Add("मिनी-स्प्रिंकलर")
                        frm_graph.cmb_Online4.Items.Add("रेनपोर्ट")
                    End If
                    If cmb_SetType.Text = "रेन गन" Then
                        frm_graph.cmb_Online1.Items.Add("रेन गन")
                        frm_graph.cmb_Online2.Items.Add("रेन गन")
                        frm_graph.cmb_Online3.Items.Add("रेन गन")
                        frm_graph.cmb_Online4.Items.Add("रेन गन")
                        frm_graph.txtCropinLine1.Text = "1"
                        frm_graph.txtTotLines1.Text = "1"
                        frm_graph.txtTotCrops1.Text = "1"
                        frm_graph.TBNorthLen1.Text = "100"
                        frm_graph.TBWestLen1.Text = "100"
                        frm_graph.TBEastLen1.Text = "100"
                        frm_graph.TBSouthLen1.Text = "100"
                    End If
                    ' The Count check matters because types that add no entries leave the combos
                    ' empty. Setting SelectedIndex to 0 on an empty list would throw.
                    If cmb_SetType.Text <> "" Then
                        If frm_graph.cmb_Online1.Items.Count > 0 Then frm_graph.cmb_Online1.SelectedIndex = 0
                        If frm_graph.cmb_Online2.Items.Count > 0 Then frm_graph.cmb_Online2.SelectedIndex = 0
                        If frm_graph.cmb_Online3.Items.Count > 0 Then frm_graph.cmb_Online3.SelectedIndex = 0
                        If frm_graph.cmb_Online4.Items.Count > 0 Then frm_graph.cmb_Online4.SelectedIndex = 0
                    End If

                    ' frm_Print was created above for the subsidy screen, so its print buttons can
                    ' be rebuilt here for the new set type.
                    If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Then
                        frm_Print.createprintbuttons()
                    End If
                End If
            End If

        End If


        ' The extra-receipt screen hides the bill number, Shivar and set-type controls. It then
        ' chains Label5 to txt_Mob left to right, each starting 5 pixels after the previous
        ' control ends. Example: a village combo at 300 and 150 pixels wide puts Label5 at 455.
        If Trim(lblTitle.Text) = "एक्स्ट्रा जमा पावती" Then
            Label1.Visible = False
            txtStringBillNo.Visible = False
            txt_BillNo.Visible = False
            Label4.Visible = False
            cmb_Shivar.Visible = False
            Label8.Visible = False
            cmb_SetType.Visible = False
            ChkbNonISI.Visible = False
            Label5.Left = cmb_Village.Left + cmb_Village.Width + 5
            cmb_Taluka.Left = Label5.Left + Label5.Width + 5
            Label6.Left = cmb_Taluka.Left + cmb_Taluka.Width + 5
            cmb_Dist.Left = Label6.Left + Label6.Width + 5
            Label7.Left = cmb_Dist.Left + cmb_Dist.Width + 5
            txt_Mob.Left = Label7.Left + Label7.Width + 5
            ' Unlike the subsidy path, an already open receipt or voucher window is brought to the
            ' front here instead of being left where it is.
            If frm_Receipt Is Nothing OrElse frm_Receipt.IsDisposed Then
                frm_Receipt = New frm_Receipt()
                frm_Receipt.MdiParent = Me
                frm_Receipt.WindowState = FormWindowState.Maximized
                frm_Receipt.Show()
            Else
                frm_Receipt.BringToFront()
            End If
            frm_Receipt.Panel2.Visible = True

        End If
        If Trim(lblTitle.Text) = "कॅश व्हाउचर" Then
            ' The cash-voucher screen hides the whole header strip.
            Panel1.Visible = False
            If frm_Voucher Is Nothing OrElse frm_Voucher.IsDisposed Then
                frm_Voucher = New frm_Voucher()
                frm_Voucher.MdiParent = Me
                frm_Voucher.WindowState = FormWindowState.Maximized
                frm_Voucher.Show()
            Else
                frm_Voucher.BringToFront()
            End If
        End If
    End Sub

End Class
