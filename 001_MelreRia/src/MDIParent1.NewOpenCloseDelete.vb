' Handles the record commands of the main window: preparing a new record, opening, closing and
' deleting one. cnewIrrig picks its behaviour from the trimmed lblTitle text. It proposes the next
' serial, bill or reference number from the last stored row, and seeds the child forms with values
' carried over from that row. btn_Delete_Click removes the main row by serial number, then
' DeleteOtherTables removes rows keyed the same way from the dependent tables. Close and delete
' both end by dropping the child-form references. All database work shares the connection con, and
' the last-used command button is shown gray and flat.
Imports System.Data.OleDb
Imports System.Text.RegularExpressions

Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the run of digits at the very end of a bill string, or 0 when the text is empty or
    ''' does not end in digits. For example, "AB/ 12" gives 12 and "12A" gives 0. A digit run too
    ''' long for Integer makes CInt throw, which the caller's Try catches.
    ''' </summary>
    Private Function GetLastBillNumber(billText As String) As Integer

        If String.IsNullOrWhiteSpace(billText) Then Return 0
        billText = billText.Trim()
        ' Trimming first means the \s* only matters for inner spacing before the digits. The
        ' capture needs at least one digit anchored at the end.
        Dim m As Match = Regex.Match(billText, "(\d+)\s*$")
        If m.Success Then
            Return CInt(m.Groups(1).Value)
        End If
        Return 0
    End Function

    Private Sub cnewIrrig()

        ' Builds the financial-year label used for Iyear and the txt_year boxes. In month 4 or
        ' later of year N, hy = N and lyy = N+1. Earlier months shift both back one year. The
        ' label is hy, a dash, and the last two characters of lyy.
        Dim aDate As Date = Date.Now
        Dim aMonth As Integer = Month(aDate)
        Dim hy, lyy As String
        If aMonth >= 4 Then
            hy = Year(aDate)
            lyy = Year(aDate) + 1
        Else
            hy = Year(aDate) - 1
            lyy = Year(aDate)
        End If


        ' Extra receipts only need the next reference number. It is the Ref_No of the last row in
        ' table_Extra_Rcpt plus one, or 1 when the table is empty.
        If Trim(lblTitle.Text) = "एक्स्ट्रा जमा पावती" Then

            createtableExtra_Rcpt()
            Try
                Dim lcref As Integer = 0
                If table_Extra_Rcpt.Rows.Count > 0 Then
                    Dim dr As DataRow = table_Extra_Rcpt.Rows(table_Extra_Rcpt.Rows.Count - 1)

                    lcref = Convert.ToInt32(dr.Item("Ref_No"))
                End If

                frm_Receipt.txt_Ref_No.Text = lcref + 1


                frm_Receipt.txt_year.Text = hy & "-" & lyy.Substring(lyy.Length - 2)

                frm_Receipt.txt_Ref_No.Focus()

            Catch ex As Exception
                MessageBox.Show("Error: " & ex.Message, "cnewIrrig-Extrarcpt")
            End Try

        ElseIf Trim(lblTitle.Text) = "कॅश व्हाउचर" Then

            ' Cash vouchers follow the same pattern as extra receipts, using table_CashPmnt and
            ' frm_Voucher.
            createtableCashPmnt()
            Try
                Dim lcref As Integer = 0
                If table_CashPmnt.Rows.Count > 0 Then
                    Dim dr As DataRow = table_CashPmnt.Rows(table_CashPmnt.Rows.Count - 1)

                    lcref = Convert.ToInt32(dr.Item("Ref_No"))
                End If

                frm_Voucher.txt_Ref_No.Text = lcref + 1


                frm_Voucher.txt_year.Text = hy & "-" & lyy.Substring(lyy.Length - 2)

                frm_Voucher.txt_Ref_No.Focus()

            Catch ex As Exception
                MessageBox.Show("Error: " & ex.Message, "cnewIrrig-cashvoucher")
            End Try

        Else

            ' All other titles are handled by the Irrig path. The serial comes from the last
            ' table_Irrig row, while the display bill number is counted separately per dealer,
            ' project type and year.
            createtableirrig()

            Dim lcsr As Integer
            Dim lcbill As Integer
            Dim lcSetType, lcconnection, lcled, lched, lcdriper_disc As String
            lcSetType = ""
            lcconnection = ""
            lcled = ""
            lched = ""
            lcdriper_disc = ""

            ' Besides the serial, the last record's set type, connection, spacings and driper_disc
            ' are carried over as defaults for the new record. DBNull fields become "" or 0.
            If (table_Irrig.Rows.Count > 0) Then

                '*************For Serial number
                Dim dr As DataRow = table_Irrig.Rows(table_Irrig.Rows.Count - 1)
                lcsr = If(IsDBNull(dr.Item("Bill_No")), 0, CInt(dr.Item("Bill_No")))

                lcSetType = If(IsDBNull(dr.Item("SanchPrakar")), "", dr.Item("SanchPrakar").ToString())
                lcconnection = If(IsDBNull(dr.Item("Driper_Type")), "", dr.Item("Driper_Type").ToString())
                lcled = If(IsDBNull(dr.Item("lag1")), "", dr.Item("lag1").ToString())
                lched = If(IsDBNull(dr.Item("lag2")), "", dr.Item("lag2").ToString())
                lcdriper_disc = If(IsDBNull(dr.Item("driper_disc")), "", dr.Item("driper_disc").ToString())


                ' For this title the per-project query below is skipped.
                If Trim(lblTitle.Text) <> "खरेदी डिलीव्हरी चलन" Then

                    Try

                        '*************************For billno for Each PrjType -begin

                        Dim conReadtable As OleDbDataAdapter = New OleDbDataAdapter
                        Dim dsRead As New DataSet
                        Dim cmdRead As OleDbCommand = New OleDbCommand
                        cmdRead.Connection = con
                        ' These two titles share one bill sequence, so either project type counts.
                        ' Every other title counts only rows whose ProjectType equals
                        ' lblTitle.Text.
                        If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "किरकोळ विक्री" Then
                            cmdRead.CommandText = "Select BillNo, Dukan_name, ProjectType from Irrig where Dukan_name=?" & " and (ProjectType='सबसिडी प्रकरणे' or ProjectType='किरकोळ विक्री') and Iyear='" & hy & "-" & lyy.Substring(lyy.Length - 2) & "' order by Bill_No"
                            cmdRead.Parameters.AddWithValue("?", cmbDealer.Text)
                        Else
                            ' OleDb binds "?" placeholders by position, so the AddWithValue calls
                            ' must stay in this order: dealer first, then project type.
                            cmdRead.CommandText = "Select BillNo, Dukan_name, ProjectType from Irrig where Dukan_name=?" & " and ProjectType=?" & " and Iyear='" & hy & "-" & lyy.Substring(lyy.Length - 2) & "' order by Bill_No"
                            cmdRead.Parameters.AddWithValue("?", cmbDealer.Text)
                            cmdRead.Parameters.AddWithValue("?", lblTitle.Text)
                        End If
                        conReadtable.SelectCommand = cmdRead
                        ' Fill opens and closes con itself when it is closed, so no explicit Open
                        ' is needed here.
                        conReadtable.Fill(dsRead, "PrjType")

                        ' Rows are ordered by Bill_No, so the last row is the most recent one. Its
                        ' trailing digits, plus one, become the next bill number. Every new year
                        ' label restarts the count at 1.
                        If dsRead.Tables("PrjType").Rows.Count > 0 Then
                            Dim DtRow As DataRow = dsRead.Tables("PrjType").Rows(dsRead.Tables("PrjType").Rows.Count - 1)
                            lcbill = GetLastBillNumber(DtRow.Item("BillNo").ToString())
                        Else
                            lcbill = 0
                        End If

                    Catch ex As Exception
                        MessageBox.Show("Error: " & ex.Message, "cnewIrrig- As per project type")
                    End Try

                End If
            Else
                ' With no earlier record, numbering starts at 1 and the drip defaults are used.
                lcsr = 0
                lcbill = 0
                lcSetType = "ठिबक"
                lcled = "2.74"
                lched = "1.82"
            End If


            ' An earlier record with blank values still gets the same defaults as an empty table.
            If lcSetType = "" Or IsNothing(lcSetType) Then
                lcSetType = "ठिबक"
            End If
            '***********************************************FOR Serial No          


            If lcled = "" Or IsNothing(lcled) Then
                lcled = "2.74"
            End If

            If lched = "" Or IsNothing(lched) Then
                lched = "1.82"
            End If

            ' txt_SN and txt_BillNo hold the proposed numbers. Lines that delete later reuse
            ' txt_SN as the key.
            txt_SN.Text = lcsr + 1
            txt_BillNo.Text = lcbill + 1

            cmb_SetType.Text = lcSetType

            ' Runs after cmb_SetType.Text has been assigned the chosen set type.
            setwisesetting()
            ' For "तुषार" the graph's first plot gets fixed spacing, crop counts and 100-unit
            ' sides in place of the carried-over values.
            If lcSetType = "तुषार" Then
                If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Then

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
            End If
            If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Then
                ' A subsidy record also proposes the next extra-receipt reference number, but only
                ' while frm_Receipt is still referenced.
                If Not frm_Receipt Is Nothing Then
                    createtableExtra_Rcpt()
                    Try
                        Dim lcRref As Integer
                        If (table_Extra_Rcpt.Rows.Count > 0) Then
                            Dim dr As DataRow =
                            table_Extra_Rcpt.Rows(table_Extra_Rcpt.Rows.Count - 1)
                            lcRref = Convert.ToInt32(dr.Item("Ref_No"))
                        Else
                            lcRref = 0
                        End If
                        frm_Receipt.txt_Ref_No.Text = lcRref + 1
                    Catch ex As Exception
                        MessageBox.Show("Error: " & ex.Message, "cnewIrrig-subsidyproject")
                    End Try
                End If
            End If


            frm_Bill.txt_year.Text = hy & "-" & lyy.Substring(lyy.Length - 2)

            If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Then

                Try

                    frm_graph.Panel21.Visible = True
                    frm_graph.Panel21.Top = frm_graph.Btn_fixPlot.Top
                    ' This second assignment replaces the Top set just before it.
                    frm_graph.Panel21.Top = frm_graph.Btn_Show4Sides1.Top + 50
                    frm_graph.Panel21.Left = frm_graph.Panel3.Left - frm_graph.Panel21.Width

                    cmb_Farmer.Enabled = True


                    ' Copies the last record's connection and spacings into the graph, then
                    ' recalculates all six plots so their sides and crop counts match.
                    frm_graph.cmb_Online1.Text = lcconnection
                    frm_graph.txtDist2lines1.Text = lcled
                    frm_graph.txtDist2Crops1.Text = lched
                    If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Then
                        frm_Print.Cmb_driper_disc.Text = lcdriper_disc
                    End If

                    frm_graph.calcSides1()
                    frm_graph.calccrops1()

                    frm_graph.calcSides2()
                    frm_graph.calccrops2()

                    frm_graph.calcSides3()
                    frm_graph.calccrops3()

                    frm_graph.calcSides4()
                    frm_graph.calccrops4()

                    frm_graph.calcSides5()
                    frm_graph.calccrops5()

                    frm_graph.calcSides6()
                    frm_graph.calccrops6()


                    ' The spacing boxes were overwritten with carried-over values above, so the
                    ' fixed "तुषार" values are applied again after the recalculation.
                    If lcSetType = "तुषार" Then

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

                Catch ex As Exception

                End Try

            End If
            '**************************************

        End If
        ' Set after every branch, marking that the form now holds a new, unsaved record.
        Me.Tag = "New"

    End Sub

    ''' <summary>
    ''' Passes the current title, image, dealer and (when visible) Yojna into frm_open, then shows
    ''' it modally. This method returns only after frm_open closes.
    ''' </summary>
    Private Sub btn_Open_Click(sender As Object, e As EventArgs) Handles btn_Open.Click

        frm_open.lblTitle.Text = lblTitle.Text
        ' Clears frm_open.Tag before the dialog opens, so no value left from an earlier opening is
        ' carried into this one.
        frm_open.Tag = ""

        frm_open.picTitle.Image = picTitle.Image

        frm_open.lbl_Dealer.Text = cmbDealer.Text
        If cmb_Yojna.Visible Then
            frm_open.lbl_Yojna.Text = cmb_Yojna.Text
            frm_open.lbl_Yojna.Visible = True
        Else
            frm_open.lbl_Yojna.Visible = False
        End If


        ' Highlights Open as the active command and resets the other four buttons to the default
        ' look.
        btn_New.BackColor = Control.DefaultBackColor
        btn_Open.BackColor = Color.Gray
        btn_Save.BackColor = Control.DefaultBackColor
        btn_Closefile.BackColor = Control.DefaultBackColor
        btn_Delete.BackColor = Control.DefaultBackColor

        btn_New.FlatStyle = FlatStyle.Standard
        btn_Open.FlatStyle = FlatStyle.Flat
        btn_Save.FlatStyle = FlatStyle.Standard
        btn_Closefile.FlatStyle = FlatStyle.Standard
        btn_Delete.FlatStyle = FlatStyle.Standard

        frm_open.ShowDialog()

    End Sub

    ''' <summary>
    ''' Returns the window to the no-record state. Only New and Open stay usable, the dealer and
    ''' Yojna choices are unlocked again, both panels are hidden and the child forms are dropped.
    ''' </summary>
    Private Sub btn_Closefile_Click(sender As Object, e As EventArgs) Handles btn_Closefile.Click

        btn_New.Enabled = True
        btn_Open.Enabled = True
        btn_Save.Enabled = False
        btn_Closefile.Enabled = False
        btn_Delete.Enabled = False

        btn_New.BackColor = Control.DefaultBackColor
        btn_Open.BackColor = Control.DefaultBackColor
        btn_Save.BackColor = Control.DefaultBackColor
        btn_Closefile.BackColor = Color.Gray
        btn_Delete.BackColor = Control.DefaultBackColor

        btn_New.FlatStyle = FlatStyle.Standard
        btn_Open.FlatStyle = FlatStyle.Standard
        btn_Save.FlatStyle = FlatStyle.Standard
        btn_Closefile.FlatStyle = FlatStyle.Flat
        btn_Delete.FlatStyle = FlatStyle.Standard

        cmbDealer.Enabled = True
        cmb_Yojna.Enabled = True

        Panel1.Visible = False
        Panel2.Visible = False

        Disposechildforms()

        lbl_quotwise.Visible = False

    End Sub

    Private Sub Disposechildforms()
        ' With errors resumed, a failure on one form does not stop the remaining forms from being
        ' hidden and released.
        On Error Resume Next

        If Not frm_graph Is Nothing Then
            frm_graph.Visible = False
            ' Hides each child form and sets its reference to Nothing, so the next new or opened
            ' record works with a fresh reference.
            frm_graph = Nothing
        End If

        If Not frm_Bill Is Nothing Then
            frm_Bill.Visible = False
            frm_Bill = Nothing
        End If

        If Not frm_Print Is Nothing Then
            frm_Print.Visible = False
            frm_Print = Nothing
        End If

        If Not frm_Receipt Is Nothing Then
            frm_Receipt.Visible = False
            frm_Receipt = Nothing
        End If

        If Not frm_Voucher Is Nothing Then
            frm_Voucher.Visible = False
            frm_Voucher = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Extra receipts are deleted by Sr_No from frm_Receipt, cash vouchers by the Sr_No in txt_SN.
    ''' All other types are deleted by the serial number in txt_SN. The confirmation message shows
    ''' the number the user sees instead.
    ''' </summary>
    Private Sub btn_Delete_Click(sender As Object, e As EventArgs) Handles btn_Delete.Click

        ' Any failing statement is skipped and execution continues with the next one. That is why
        ' the delete result is checked through Err below.
        On Error Resume Next
        '*****************Confirmation for delete
        Dim billNo As String
        Dim x As String
        Dim t As Long

        ' Only picks the confirmation text and the key t. Cash vouchers fall into the last case,
        ' so their key also comes from txt_SN.
        If Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
            billNo = txt_BillNo.Text
            t = CLng(txt_SN.Text)
            x = "खरेदी चलन नं.: "
        ElseIf Trim(lblTitle.Text) = "एक्स्ट्रा जमा पावती" Then
            billNo = frm_Receipt.txt_Ref_No.Text
            t = CLng(frm_Receipt.txt_SN.Text)
            x = "जमा पावती नं.: "
        Else
            billNo = txtStringBillNo.Text & " " & txt_BillNo.Text
            t = CLng(txt_SN.Text)
            x = "बिल नं.: "
        End If

        Dim result As DialogResult = MessageBox.Show(x & billNo & vbCrLf & "हे रेकॉर्ड खरंच नष्ट करायचे आहे का ?", "Delete Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If result = DialogResult.Yes Then

            Dim sqlqr As String

            Dim Cmd As OleDbCommand

            If Trim(lblTitle.Text) = "एक्स्ट्रा जमा पावती" Then
                ' Here t comes from frm_Receipt.txt_SN, not from this form's txt_SN.
                sqlqr = "DELETE FROM Extra_Rcpt WHERE Sr_No = " & t
                Cmd = New OleDbCommand(sqlqr, con)
            ElseIf Trim(lblTitle.Text) = "कॅश व्हाउचर" Then
                Cmd = New OleDbCommand("DELETE FROM CashPmnt WHERE Sr_No = ?", con)
                Cmd.Parameters.AddWithValue("?", t)
            Else
                ' Irrig stores the serial in Bill_No, so deleting by t removes the record whose
                ' serial is shown in txt_SN.
                sqlqr = "DELETE FROM Irrig WHERE Bill_No = " & t
                Cmd = New OleDbCommand(sqlqr, con)
            End If

            con.Open()
            ' Clearing first means Err reflects only the delete itself, not an earlier skipped
            ' error. On failure the connection is closed and nothing else is deleted or reset.
            Err.Clear()
            Cmd.ExecuteNonQuery()
            If Err.Number <> 0 Then
                MessageBox.Show("Error: " & Err.Description, "Delete", MessageBoxButtons.OK, MessageBoxIcon.Error)
                con.Close()
                Exit Sub
            End If
            con.Close()

            ' An extra receipt has no dependent rows, so only its form is released. Every other
            ' title deletes its dependent rows through DeleteOtherTables.
            If Trim(lblTitle.Text) = "एक्स्ट्रा जमा पावती" Then

                frm_Receipt.Visible = False
                frm_Receipt = Nothing
            Else

                DeleteOtherTables()

            End If

            ' Subsidy and quotation records also drop the graph and print forms. Subsidy records
            ' additionally drop the receipt form.
            If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Then
                frm_graph.Visible = False

                frm_Print.Visible = False

                frm_graph = Nothing
                frm_Print = Nothing

                If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Then
                    frm_Receipt.Visible = False

                    frm_Receipt = Nothing
                End If

            End If

            ' frm_Bill is released after every successful delete, whatever the title.
            frm_Bill.Visible = False

            frm_Bill = Nothing

            MessageBox.Show(x & billNo.ToString() & vbCrLf & "हे रेकॉर्ड नष्ट झाले आहे. ते पुन्हा बघता येणार नाही.", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)

            lbl_quotwise.Visible = False

            ' Leaves the same button and panel state as closing a file, except that Delete is the
            ' highlighted button.
            btn_New.Enabled = True
            btn_Open.Enabled = True
            btn_Save.Enabled = False
            btn_Closefile.Enabled = False
            btn_Delete.Enabled = False

            btn_New.BackColor = Control.DefaultBackColor
            btn_Open.BackColor = Control.DefaultBackColor
            btn_Save.BackColor = Control.DefaultBackColor
            btn_Closefile.BackColor = Control.DefaultBackColor
            btn_Delete.BackColor = Color.Gray

            btn_New.FlatStyle = FlatStyle.Standard
            btn_Open.FlatStyle = FlatStyle.Standard
            btn_Save.FlatStyle = FlatStyle.Standard
            btn_Closefile.FlatStyle = FlatStyle.Standard
            btn_Delete.FlatStyle = FlatStyle.Flat

            cmbDealer.Enabled = True
            cmb_Yojna.Enabled = True

            Panel1.Visible = False
            Panel2.Visible = False

        Else

            Exit Sub

        End If

        '*******************

    End Sub

    ''' <summary>
    ''' Deletes the rows tied to the current record from the dependent tables, keyed by the serial
    ''' in txt_SN. Titles not listed here, such as cash vouchers, have nothing extra to delete. With
    ''' errors resumed, one failing statement does not stop the others, and each batch still closes
    ''' the connection.
    ''' </summary>
    Private Sub DeleteOtherTables()
        On Error Resume Next

        If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Or Trim(lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Or Trim(lblTitle.Text) = "किरकोळ विक्री" Then

            Dim sqlqr As String = "DELETE FROM Bill WHERE Bill_No = ?"
            Dim Cmd As New OleDbCommand(sqlqr, con)
            ' The serial is passed as text, and the provider converts it to Bill_No's type when
            ' the command runs.
            Cmd.Parameters.AddWithValue("?", txt_SN.Text)

            con.Open()
            Cmd.ExecuteNonQuery()
            con.Close()

            ' Only subsidy and quotation records have heir, plot and graph-control rows. These
            ' three deletes run inside one open of the connection.
            If Trim(lblTitle.Text) = "सबसिडी प्रकरणे" Or Trim(lblTitle.Text) = "कोटेशन" Then
                Dim sqlQ1 As String = "DELETE FROM Varasdar_Mast WHERE Bill_No = ?"
                Dim sqlQ2 As String = "DELETE FROM PlotDetails WHERE Bill_No = ?"
                Dim sqlQ3 As String = "DELETE FROM GraphControls WHERE Bill_No = ?"

                Dim Cmd1 As New OleDbCommand(sqlQ1, con)
                Dim Cmd2 As New OleDbCommand(sqlQ2, con)
                Dim Cmd3 As New OleDbCommand(sqlQ3, con)
                Cmd1.Parameters.AddWithValue("?", txt_SN.Text)
                Cmd2.Parameters.AddWithValue("?", txt_SN.Text)
                Cmd3.Parameters.AddWithValue("?", txt_SN.Text)

                con.Open()
                Cmd1.ExecuteNonQuery()
                Cmd2.ExecuteNonQuery()
                Cmd3.ExecuteNonQuery()
                con.Close()

            End If
        End If

    End Sub

End Class
