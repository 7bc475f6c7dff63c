' This partial MDI parent form resets and reloads child form fields depending on which screen is
' active, and it identifies that screen by the trimmed text of lblTitle. clearAllText blanks the
' header controls and the matching fields on frm_graph, frm_Bill, frm_Print, frm_Receipt or
' frm_Voucher. ShowReceipt, showvarasdar and showbill load a saved bill, keyed by the number in
' txt_SN (or txt_SN.Tag for bill lines), into those forms. showbill passes each line to
' create_New_row and then recalculates totals. All database access goes through the shared
' connection con, which each method opens and closes itself.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The method picks what to blank by comparing the trimmed title with fixed title strings. A
    ''' title that matches none of the branches leaves every control untouched, and the nested
    ''' checks inside the first branch narrow the clearing further per title.
    ''' </summary>
    Private Sub clearAllText()
        If (Trim(lblTitle.Text) = "सबसिडी प्रकरणे") Or (Trim(lblTitle.Text) = "कोटेशन") Or (Trim(lblTitle.Text) = "किरकोळ विक्री") Then
            ' txt_BillNo keeps its text while txt_SN.Tag is non-empty, since Tag then holds the
            ' bill number that showbill reads lines from.
            If txt_SN.Tag = "" Then txt_BillNo.Text = ""
            cmb_Farmer.Text = ""
            cmb_Village.Text = ""
            cmb_Shivar.Text = ""
            cmb_Taluka.Text = ""
            cmb_Dist.Text = ""
            txt_Mob.Text = ""
            cmb_SetType.Text = ""
            txt_Adharno.Text = ""
            txt_dukan_Add.Text = ""
            txt_Appid.Text = ""
            txt_benef.Text = ""

            If (Trim(lblTitle.Text) = "सबसिडी प्रकरणे") Or (Trim(lblTitle.Text) = "कोटेशन") Then
                ' frm_graph is tested for Nothing here, but frm_Bill is used unchecked below, so
                ' frm_Bill must already exist whenever one of the three billing titles is active.
                If frm_graph IsNot Nothing Then
                    frm_graph.txt_GatNo1.Text = ""
                    frm_graph.txt_GatNo2.Text = ""
                    frm_graph.txt_GatNo3.Text = ""
                    frm_graph.txt_GatNo4.Text = ""
                    frm_graph.cmb_Pik1.Text = ""
                    frm_graph.cmb_Pik2.Text = ""
                    frm_graph.cmb_Pik3.Text = ""
                    frm_graph.cmb_Pik4.Text = ""
                    frm_graph.clearplotgraph()
                End If
                frm_Bill.txt_Sakshidar1.Text = ""
                frm_Bill.txt_rahnar1.Text = ""
                frm_Bill.txt_taluka1.Text = ""
                frm_Bill.txt_Dist1.Text = ""

                frm_Bill.txt_Sakshidar2.Text = ""
                frm_Bill.txt_rahnar2.Text = ""
                frm_Bill.txt_taluka2.Text = ""
                frm_Bill.txt_Dist2.Text = ""
            End If

            If (Trim(lblTitle.Text) = "सबसिडी प्रकरणे") Then
                ' The frm_Print fields are cleared only for the first title, and only when that
                ' form has been created.
                If frm_Print IsNot Nothing Then
                    frm_Print.txt_VihirMalak.Text = ""
                    frm_Print.txt_8A_h.Text = ""
                    frm_Print.txt_8A_r.Text = ""
                    frm_Print.txt_DripArea_h.Text = ""
                    frm_Print.txt_DripArea_r.Text = ""
                    frm_Print.txt_712_h.Text = ""
                    frm_Print.txt_712_r.Text = ""

                    frm_Print.cmb_fbank.Text = ""
                    frm_Print.txt_ac_no.Text = ""
                    frm_Print.cmb_bankBranch.Text = ""
                    frm_Print.cmb_Ifsc.Text = ""

                    txt_Appid.Text = ""
                    txt_benef.Text = ""
                    frm_Print.ComboBox1.Text = ""
                    frm_Print.ComboBox2.Text = ""

                    frm_Print.txt_Sakshidar1.Text = ""
                    frm_Print.txt_rahnar1.Text = ""
                    frm_Print.txt_taluka1.Text = ""
                    frm_Print.txt_Dist1.Text = ""

                    frm_Print.txt_Sakshidar2.Text = ""
                    frm_Print.txt_rahnar2.Text = ""
                    frm_Print.txt_taluka2.Text = ""
                    frm_Print.txt_Dist2.Text = ""

                    frm_Print.txt_VihirMalak.Text = ""

                    frm_Print.cmb_FCast.Text = ""
                    frm_Print.cmb_Vargvari.Text = ""
                    frm_Print.cmb_el_eng.Text = ""
                End If

            End If
            ' This condition repeats the outer If, so it always holds here; the company and year
            ' on frm_Bill are cleared for all three billing titles.
            If (Trim(lblTitle.Text) = "सबसिडी प्रकरणे") Or (Trim(lblTitle.Text) = "कोटेशन") Or (Trim(lblTitle.Text) = "किरकोळ विक्री") Then
                frm_Bill.cmb_Company.Text = ""
                frm_Bill.txt_year.Text = ""
            End If

        ElseIf (Trim(lblTitle.Text) = "एक्स्ट्रा जमा पावती") Then
            ' This receipt branch clears only the farmer, village, taluka and district boxes of
            ' the header, then the receipt's own inputs.
            cmb_Farmer.Text = ""
            cmb_Village.Text = ""
            cmb_Taluka.Text = ""
            cmb_Dist.Text = ""

            frm_Receipt.txt_Ref_No.Text = ""
            frm_Receipt.txt_Rcpt_Amount.Text = ""
            frm_Receipt.txt_Details.Text = ""

        ElseIf (Trim(lblTitle.Text) = "कॅश व्हाउचर") Then
            ' The voucher branch touches nothing on the parent form, only frm_Voucher.
            frm_Voucher.txt_Ref_No.Text = ""
            frm_Voucher.Cmb_Exp_Name.Text = ""
            frm_Voucher.txt_Paid_Amount.Text = ""
            frm_Voucher.txt_Details.Text = ""
        ElseIf (Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन") Then
            ' The purchase branch resets the purchase header and sets the spinner back to 0, then
            ' also clears company and year on frm_Bill.
            cmb_PurBillNo.Text = ""
            Cmb_PurParty.Text = ""
            txt_PurGSTN.Text = ""
            NumericUD.Value = 0

            frm_Bill.cmb_Company.Text = ""
            frm_Bill.txt_year.Text = ""

        End If

    End Sub
    Private Sub ShowReceipt()
        ' table_Extra_Rcpt is filtered right after createtableExtra_Rcpt runs, so the lookup sees
        ' whatever that call leaves in the table.
        createtableExtra_Rcpt()
        ' For txt_SN "42" the filter is " Bill_No = 42"; empty or non-numeric text gives an
        ' invalid expression, and Select throws.
        Dim filterExp As String = " Bill_No = " & txt_SN.Text
        Dim rows As DataRow() = table_Extra_Rcpt.Select(filterExp)
        ' Only the first matching row is used; with no match the receipt boxes keep their previous
        ' contents.
        If rows.Length > 0 Then
            With rows(0)
                frm_Receipt.txt_Ref_No.Text = .Item("Ref_No")
                frm_Receipt.txt_Rcpt_Amount.Text = .Item("Rcpt_Amount")
                frm_Receipt.txt_Details.Text = .Item("Details")
            End With
        End If

    End Sub
    ''' <summary>
    ''' The method works in three independent stages keyed on the title: Varasdar_Mast rows into
    ''' frm_Print's grid, one Irrig row into frm_graph and frm_Print or frm_Bill, and Varasdar_Mast
    ''' rows into frm_Bill's second grid.
    ''' </summary>
    Private Sub showvarasdar()
        If (Trim(lblTitle.Text) = "सबसिडी प्रकरणे") Then
            frm_Print.DataGridView1.Rows.Clear()
            ' CLng runs before the Try, so a non-numeric txt_SN throws to the caller instead of
            ' reaching the message box.
            Dim selectQuery As String = "SELECT * FROM Varasdar_Mast where Bill_No=" & CLng(txt_SN.Text)
            Using selectCommand As New OleDbCommand(selectQuery, con)
                Try
                    con.Open()
                    Dim reader As OleDbDataReader = selectCommand.ExecuteReader()
                    While reader.Read()
                        ' Each record becomes one grid row whose first cell is the Varasdar value,
                        ' in reader order.
                        frm_Print.DataGridView1.Rows.Add(reader("Varasdar"))
                    End While
                Catch ex As Exception
                    ' An error only shows a message; the method still goes on to the Irrig stage.
                    MessageBox.Show("Error occurred while retrieving data: " & ex.Message, "Varasdar")
                Finally
                    con.Close()
                End Try
            End Using

        End If
        ' The connection is opened here and the Finally below closes it, even when a call
        ' throws. The reader is closed before the connection in both branches.
        If (Trim(lblTitle.Text) = "सबसिडी प्रकरणे") Or (Trim(lblTitle.Text) = "कोटेशन") Then
            con.Open()
            Try
            If (Trim(lblTitle.Text) = "सबसिडी प्रकरणे") Then
                Dim query As String = "SELECT Varsdar1, Varsdar2, crop_age, anaudanaName FROM Irrig WHERE Bill_No = ?"
                Dim reader3 As OleDbCommand
                reader3 = New OleDbCommand(query, con)
                ' OleDb binds "?" placeholders by position. CInt limits the bill number to the
                ' Int32 range and throws OverflowException beyond it, unlike the CLng used for the
                ' other queries.
                reader3.Parameters.AddWithValue("?", CInt(txt_SN.Text))
                Dim dataReader As OleDbDataReader = reader3.ExecuteReader()
                ' Only the first Irrig row for the bill is read; with none, the fields keep their
                ' earlier values.
                If dataReader.Read() Then
                    Me.frm_graph.txt_GatNo5.Text = If(IsDBNull(dataReader("Varsdar1")), "", dataReader("Varsdar1").ToString())
                    Me.frm_graph.txt_GatNo6.Text = If(IsDBNull(dataReader("Varsdar2")), "", dataReader("Varsdar2").ToString())
                    ' A NULL crop_age puts 40 into frm_Print's spinner. Any value outside the
                    ' spinner's Minimum and Maximum throws ArgumentOutOfRangeException.
                    Me.frm_Print.NumericUpDown1.Value = If(IsDBNull(dataReader("crop_age")), 40, dataReader("crop_age"))
                    Me.frm_Print.txtanaudanaName.Text = If(IsDBNull(dataReader("anaudanaName")), "", dataReader("anaudanaName").ToString())
                End If
                dataReader.Close()
            Else
                Dim query As String = "SELECT Varsdar1, Varsdar2, crop_age FROM Irrig WHERE Bill_No = ?"
                Dim reader3 As New OleDbCommand(query, con)
                reader3.Parameters.AddWithValue("?", CInt(txt_SN.Text))
                Dim dataReader As OleDbDataReader = reader3.ExecuteReader()
                If dataReader.Read() Then
                    Me.frm_graph.txt_GatNo5.Text = If(IsDBNull(dataReader("Varsdar1")), "", dataReader("Varsdar1").ToString())
                    Me.frm_graph.txt_GatNo6.Text = If(IsDBNull(dataReader("Varsdar2")), "", dataReader("Varsdar2").ToString())
                    ' For the quotation title, a NULL crop_age defaults to 16 instead, and it goes
                    ' to frm_Bill's spinner, not frm_Print's.
                    Me.frm_Bill.NumericUpDown1.Value = If(IsDBNull(dataReader("crop_age")), 16, dataReader("crop_age"))
                End If
                dataReader.Close()
            End If
            Finally
                con.Close()
            End Try

        End If
        ' This stage mirrors the first stage but fills frm_Bill.DataGridView2, with the same
        ' message-only error handling.
        If (Trim(lblTitle.Text) = "कोटेशन") Then
            frm_Bill.DataGridView2.Rows.Clear()
            Dim selectQuery As String = "SELECT * FROM Varasdar_Mast where Bill_No=" & CLng(txt_SN.Text)
            Using selectCommand As New OleDbCommand(selectQuery, con)
                Try
                    con.Open()
                    Dim reader As OleDbDataReader = selectCommand.ExecuteReader()
                    While reader.Read()
                        frm_Bill.DataGridView2.Rows.Add(reader("Varasdar"))
                    End While
                Catch ex As Exception
                    MessageBox.Show("Error occurred while retrieving data: " & ex.Message, "Varasdar")
                Finally
                    con.Close()
                End Try
            End Using
        End If


    End Sub
    ''' <summary>
    ''' The method clears the bill grid and loads the Bill rows for one bill number ordered by SN.
    ''' Each row is copied into a typed row, and create_New_row builds the grid row from it with a
    ''' 1-based serial. Totals are recalculated only after every row has been added.
    ''' </summary>
    Private Sub showbill()
        frm_Bill.DataGridView1.Rows.Clear()
        Dim adp1 As New OleDbDataAdapter
        Dim ds1 As New DataSet
        Dim cmd1 As New OleDbCommand
        cmd1.Connection = con
        ' When Tag is non-empty its bill number is used instead of the text, which matches
        ' clearAllText keeping txt_BillNo in that case.
        If txt_SN.Tag = "" Then
            cmd1.CommandText = "Select * from Bill where Bill_No=" & CLng(txt_SN.Text) & " order by SN"
        Else
            cmd1.CommandText = "Select * from Bill where Bill_No=" & CLng(txt_SN.Tag) & " order by SN"
        End If

        adp1.SelectCommand = cmd1
        ' Fill opens con itself when it is closed and closes it again afterwards.
        adp1.Fill(ds1, "Bill")

        ' No rows are ever added to table_New; NewRow only gives each copied line the column set
        ' and types that create_New_row reads.
        Dim table_New = New DataTable()

        table_New.Columns.Add("item_sr", GetType(Integer))
        table_New.Columns.Add("Comp_Name", GetType(String))
        table_New.Columns.Add("Item_Name", GetType(String))
        table_New.Columns.Add("HSNCode", GetType(String))
        table_New.Columns.Add("CMLNo", GetType(String))
        table_New.Columns.Add("Batch_No", GetType(String))
        table_New.Columns.Add("Qty", GetType(String))
        table_New.Columns.Add("Comp_Rate", GetType(String))
        table_New.Columns.Add("Rate", GetType(String))
        table_New.Columns.Add("discp", GetType(String))
        table_New.Columns.Add("DiscAmt", GetType(String))
        table_New.Columns.Add("Amt", GetType(String))
        table_New.Columns.Add("GST_Rate", GetType(String))
        table_New.Columns.Add("comp_sr", GetType(String))
        table_New.Columns.Add("item_rate_sr", GetType(Integer))
        table_New.Columns.Add("Item_Size", GetType(String))
        table_New.Columns.Add("BIS", GetType(String))

        ' i is the displayed serial, so the third line read shows 3 whatever its SN is.
        Dim i As Integer = 1
        For Each row As DataRow In ds1.Tables(("Bill")).Rows
            Dim newrow As DataRow = table_New.NewRow()
            newrow("item_sr") = row("item_sr")
            newrow("Comp_Name") = row("Comp_Name")
            newrow("Item_Name") = row("Item_Name")
            newrow("HSNCode") = row("HSNCode")
            newrow("CMLNo") = row("CMLNo")
            newrow("Batch_No") = row("Batch_No")
            newrow("Qty") = row("Qty")
            newrow("Comp_Rate") = row("Comp_Rate")
            newrow("Rate") = row("Rate")
            newrow("discp") = row("discp")
            newrow("DiscAmt") = row("DiscAmt")
            newrow("Amt") = row("Amt")
            newrow("GST_Rate") = row("GST_Rate")
            newrow("comp_sr") = row("comp_sr")
            newrow("item_rate_sr") = row("item_rate_sr")
            newrow("Item_Size") = row("Item_Size")
            newrow("BIS") = row("BIS")
            create_New_row(i, newrow)
            i += 1
        Next
        frm_Bill.Calc_tot()
        Return
    End Sub
    ''' <summary>
    ''' The function builds one DataGridView row and returns nothing useful. Cells are filled by
    ''' fixed index, so DataGridView1's column order must match, and cells 7 and 8 must be combo box
    ''' cells or DirectCast throws.
    ''' </summary>
    Function create_New_row(ByVal i As Integer, ByVal row As DataRow)
        Try
            ' For item_sr 5 and comp_sr 2 the filter is "item_sr=5 and comp_sr=2", which selects
            ' that item's rate options.
            Dim filterExp As String = "item_sr=" & row("item_sr") & " and comp_sr=" & row("comp_sr")
            Dim rows1() As DataRow = defaultRatesTransTable.Select(filterExp)
            Dim bis As String = ""
            ' The parameter name is ignored; OleDb binds the single "?" by position to item_sr.
            Using cmd As New OleDbCommand("SELECT BIS FROM default_item_trans WHERE Sr_No = ?", con)
                cmd.Parameters.AddWithValue("@p1", row("item_sr")) 'parameterie pass kela
                ' con is opened only if closed, but the Finally always closes it, even when a
                ' caller had it open.
                If con.State = ConnectionState.Closed Then con.Open()
                Dim result = cmd.ExecuteScalar()
                ' A missing row or a NULL BIS leaves the BIS cell empty.
                If result IsNot Nothing AndAlso result IsNot DBNull.Value Then
                    bis = result.ToString()
                End If
            End Using
            Dim row1 As New DataGridViewRow
            row1.CreateCells(frm_Bill.DataGridView1)
            Dim discAmtc As DataGridViewComboBoxCell = DirectCast(row1.Cells(7), DataGridViewComboBoxCell)
            Dim sizeComboBox As DataGridViewComboBoxCell = DirectCast(row1.Cells(8), DataGridViewComboBoxCell)
            ' With matching rate rows, cell 7 lists their Sr_No and cell 8 their sizes, and the
            ' saved item_rate_sr and Item_Size are selected. Without any, each combo gets one
            ' option: "0", or the row's own size.
            If rows1.Length > 0 Then
                For Each itemRow As DataRow In rows1
                    discAmtc.Items.Add(itemRow("Sr_No"))
                    sizeComboBox.Items.Add(itemRow("item_size").ToString())
                Next
                sizeComboBox.Value = row("Item_Size")
                discAmtc.Value = row("item_rate_sr")
            Else
                discAmtc.Items.Add("0")
                sizeComboBox.Items.Add(row("item_size").ToString())
                sizeComboBox.Value = row("Item_Size")
                discAmtc.Value = 0
            End If
            row1.Cells(0).Value = i
            row1.Cells(1).Value = row("item_sr")
            row1.Cells(2).Value = row("comp_sr")
            row1.Cells(3).Value = row("Comp_Name")
            row1.Cells(4).Value = row("Item_Name")
            row1.Cells(5).Value = row("HSNCode")
            row1.Cells(6).Value = row("CMLNo")
            row1.Cells(9).Value = row("Batch_No")
            row1.Cells(10).Value = row("Qty")
            row1.Cells(11).Value = row("Comp_Rate")
            row1.Cells(12).Value = row("Rate")
            row1.Cells(13).Value = row("discp")
            row1.Cells(14).Value = row("DiscAmt")
            row1.Cells(15).Value = row("Amt")
            row1.Cells(16).Value = row("GST_Rate")
            row1.Cells(17).Value = "x"
            row1.Cells(18).Value = bis
            frm_Bill.DataGridView1.Rows.Add(row1)

        Catch ex As Exception
            ' On error no row is added, but showbill's loop continues with the next line.
            MessageBox.Show("Error: " & ex.Message, "create_New_row MDIform")
        Finally
            con.Close()
        End Try
    End Function
    ''' <summary>
    ''' The handler runs showpaymentstatus first. It then marks the dealer whose name equals the
    ''' combo text with cnt 1 and every other dealer with 0, copies that dealer's flags into the
    ''' check boxes, and writes the cnt changes back to Dealer_Mast.
    ''' </summary>
    Private Sub cmbDealer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDealer.SelectedIndexChanged
        showpaymentstatus()
        Dim str As String = cmbDealer.Text
        ' With an empty dealer table, both the loop and the update are skipped.
        If ds_Dealer.Tables("Dealer_Mast").Rows.Count > 0 Then
            For Each R As DataRow In ds_Dealer.Tables("Dealer_Mast").Rows
                If R("Dealer_Name").ToString = str Then
                    R("cnt") = 1

                    ' Composition, HSNCode, PrintLabel and InstChargeOn are compared without
                    ' IsNull checks, so they are expected to hold a value for the selected dealer.
                    If R("Composition") = True Then
                        ChkComposition.Checked = True
                    Else
                        ChkComposition.Checked = False
                    End If
                    If R("HSNCode") = True Then
                        ChkHSNCode.Checked = True
                    Else
                        ChkHSNCode.Checked = False
                    End If
                    If R("PrintLabel") = True Then
                        ChkPrintHead.Checked = True
                    Else
                        ChkPrintHead.Checked = False
                    End If
                    ' A NULL r_lat shows "1" in the text box.
                    If IsDBNull(R("r_lat")) Then
                        TB_r_lat.Text = "1"
                    Else
                        TB_r_lat.Text = R("r_lat")
                    End If
                    If R("InstChargeOn") = True Then
                        ChkInstChargeOn.Checked = True
                    Else
                        ChkInstChargeOn.Checked = False
                    End If
                    ' These numeric flags count as set only when non-null and exactly 1; any other
                    ' value clears the box.
                    If Not R.IsNull("Ebzt") AndAlso CInt(R("Ebzt")) = 1 Then
                        ChkEbzt.Checked = True
                    Else
                        ChkEbzt.Checked = False
                    End If
                    If Not R.IsNull("Zfbs") AndAlso CInt(R("Zfbs")) = 1 Then
                        Chk_Disc.Checked = True
                    Else
                        Chk_Disc.Checked = False
                    End If

                    If Not R.IsNull("r_inline") AndAlso CInt(R("r_inline")) = 1 Then
                        Chkr_inline.Checked = True
                    Else
                        Chkr_inline.Checked = False
                    End If

                    If Not R.IsNull("r_pipe60") AndAlso CInt(R("r_pipe60")) = 1 Then
                        Check_DiscAmt.Checked = True
                    Else
                        Check_DiscAmt.Checked = False
                    End If


                    ' ShowBIS is treated as set only for -1, unlike the flags above that need 1.
                    If Not R.IsNull("ShowBIS") AndAlso CInt(R("ShowBIS")) = -1 Then
                        ChkShowBIS.Checked = True
                    Else
                        ChkShowBIS.Checked = False
                    End If

                Else
                    R("cnt") = 0
                End If
            Next
            ' The command builder derives the update command from Adptr_dealer's select command.
            ' Update then writes only the rows whose cnt actually changed.
            Dim cmd As OleDbCommandBuilder
            cmd = New OleDbCommandBuilder(Adptr_dealer)
            con.Open()
            Adptr_dealer.Update(ds_Dealer, "Dealer_Mast")
            con.Close()
        End If

    End Sub
End Class
