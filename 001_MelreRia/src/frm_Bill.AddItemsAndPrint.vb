' Adds item rows to the bill grid and prints the bill through a report viewer dialog. Picking a
' company rebuilds DataGridView1 from defaultItemsTransTable, filtered by that company and by the
' set type chosen on mdiForm; the matches go into the shared foundAllItemsRows and the next grid
' index into rowi. The add-item overlay offers insert positions and fills its item list from the
' company picked in cmb_comp2. It then inserts the matching rows and renumbers the first column.
' Printing picks a window title and an .rdlc path from mdiForm's title label, set type and check
' box.
Partial Public Class frm_Bill
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Shows the add-item overlay and disables Panel5 and Panel7 so the bill can't be edited behind
    ''' it; the add, close and cancel handlers enable them again.
    ''' </summary>
    Private Sub btn_open_addMoreItems_Click(sender As Object, e As EventArgs) Handles btn_open_addMoreItems.Click
        Panel_Add_Item.Visible = True
        Panel_Add_Item.BringToFront()
        Panel5.Enabled = False
        Panel7.Enabled = False
        cmbPosition.Items.Clear()

        ' i is declared outside the loop so its value after Next can be offered as one extra
        ' position: with three data rows and no new row, Count is 3, the list holds 1 to 4, and 4
        ' means after the last row.
        Dim i As Integer
        For i = 1 To DataGridView1.Rows.Count

            ' The grid's placeholder new row gets no position of its own.
            If DataGridView1.Rows(i - 1).IsNewRow = True Then
                Continue For
            End If

            cmbPosition.Items.Add(i)
        Next
        cmbPosition.Items.Add(i)

        ' Preselects the highest position offered.
        If cmbPosition.Items.Count > 0 Then
            cmbPosition.SelectedIndex = cmbPosition.Items.Count - 1
        End If

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Panel_Add_Item.Visible = False
        Panel_Add_Item.SendToBack()
        Panel5.Enabled = True
        Panel7.Enabled = True

    End Sub

    Private Sub btn_addNewItem_Click(sender As Object, e As EventArgs) Handles btn_addNewItem.Click

        ' Each failed check shows a message and returns before the grid is touched, leaving the
        ' overlay open and the bill panels disabled.
        Try
            'check company and item items collection 
            If cmb_comp2.Items.Count = 0 Then
                MsgBox("Please Add Company!!!")
                Exit Sub
            End If
            If cmb_comp2.SelectedItem Is Nothing Then
                MsgBox("Please Select Company!!!")
                Exit Sub
            End If

            If cmb_itms.Items.Count = 0 Then
                MsgBox("This Company has no items!!!")
                Exit Sub
            End If

            If cmb_itms.SelectedItem Is Nothing Then
                MsgBox("Please select item!!!")
                Exit Sub
            End If

            ' Positions in cmbPosition are 1-based and Rows.Insert is 0-based, so choosing 3
            ' inserts at index 2.
            Dim gi As Integer = Val(cmbPosition.Text) - 1
            Dim itm_sr_suffix As String = cmb_itms.SelectedItem.value    'selected item sr for search row with same sr 
            Dim itm_name As String = cmb_itms.SelectedItem.text
            Dim comp_sr As String = cmb_comp2.SelectedItem.value    'selected item sr for search row with same sr 

            ' Sr_No is compared unquoted, so the selected value must be numeric text for Select to
            ' parse the filter.
            Dim strFilter As String = "Sr_No=" & itm_sr_suffix
            foundAllItemsRows = defaultItemsTransTable.Select(strFilter)

            ' Every match is inserted at the same index gi, so each later match lands above the
            ' ones inserted before it.
            For Each row As DataRow In foundAllItemsRows

                Dim r2 = create_New_row_object(row, comp_sr)

                Me.DataGridView1.Rows.Insert(gi, r2)
            Next

            'update sr no after adding items 
            For i = 0 To DataGridView1.Rows.Count - 1
                ' Serial numbers in the first cell are rewritten 1, 2, 3 from the top so inserted
                ' rows leave no gaps or repeats; the new row is skipped.
                If DataGridView1.Rows(i).IsNewRow = False Then
                    DataGridView1.Rows(i).Cells(0).Value = i + 1
                End If
            Next
            ' Scrolls the inserted block into view; the overlay is not hidden here, only the bill
            ' panels are re-enabled.
            Me.DataGridView1.FirstDisplayedScrollingRowIndex = gi

            Panel5.Enabled = True
            Panel7.Enabled = True


        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "btn_addNewItem_Click")
        End Try
    End Sub

    Private Sub cmb_comp2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_comp2.SelectedIndexChanged
        Try

            ' The item list is emptied on every company change, even when the new selection yields
            ' no company number.
            cmb_itms.Items.Clear()
            Dim ss As String = ""

            ' A missing selection or a DBNull value gives an empty string, and the check below
            ' then returns before any Select runs.
            ss = If((cmb_comp2.SelectedItem IsNot Nothing AndAlso cmb_comp2.SelectedItem.Value IsNot DBNull.Value), cmb_comp2.SelectedItem.Value.ToString(), "")

            Dim strFilter As String = "comp_sr=" & ss

            If Trim(ss) = "" Then
                Exit Sub
            End If

            foundAllItemsRows = defaultItemsTransTable.Select(strFilter)
            For Each row As DataRow In foundAllItemsRows


                Dim dispNAme As String = ""
                Dim comp_sr As String = ""

                ' Null cells become empty strings; Sr_No becomes each entry's value, which
                ' btn_addNewItem_Click uses to find the rows to insert.
                dispNAme = If((row("display_name") IsNot DBNull.Value), row("display_name").ToString(), "")
                comp_sr = If((row("Sr_No") IsNot DBNull.Value), row("Sr_No").ToString(), "")

                ' The mdiForm check box decides whether the list shows display_name or item_name.
                If mdiForm.ChkEbzt.Checked = True Then
                    cmb_itms.Items.Add(New ListItem(dispNAme, comp_sr))
                Else
                    cmb_itms.Items.Add(New ListItem(row("item_name"), comp_sr))
                End If


            Next
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "cmb_comp2_SelectedIndexChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Closes the overlay the same way as PictureBox1_Click, without adding anything.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Panel_Add_Item.Visible = False
        Panel_Add_Item.SendToBack()
        Panel5.Enabled = True
        Panel7.Enabled = True

    End Sub

    ''' <summary>
    ''' Has no Handles clause; cmb_Company_SelectionChangeCommitted attaches it and also calls it.
    ''' On Error Resume Next makes a failing statement skip to the next one instead of stopping the
    ''' rebuild.
    ''' </summary>
    Private Sub cmb_Company__SelectedIndexChanged(sender As Object, e As EventArgs)

        On Error Resume Next
        ' The grid and both item lists are cleared before refilling, so rows of the previously
        ' chosen company are not kept.
        DataGridView1.Rows.Clear()
        cmb_itms.Items.Clear()
        cmb_MainItem.Items.Clear()
        cmb_MainItem.Text = ""
        ' Emptied first, so a Select skipped for a missing company leaves nothing to add.
        foundAllItemsRows = New DataRow() {}

        Dim comp_sr As String
        Dim comp_name As String

        ' For "सर्व" the grid is built in two passes: all non-"तुषार" rows first in Bill_seq
        ' order, then the "तुषार" rows.
        If mdiForm.cmb_SetType.Text = "सर्व" Then

            comp_sr = cmb_Company.SelectedItem.value
            comp_name = cmb_Company.SelectedItem.text
            Dim strFilter As String = "comp_sr=" & comp_sr
            Dim strSort As String = "Bill_seq ASC"
            foundAllItemsRows = defaultItemsTransTable.Select(strFilter, strSort)

            ' Becomes True once any doubled item is added and stays False otherwise.
            dupliitem = False

            rowi = 0
            For Each row As DataRow In foundAllItemsRows    ' first add main items without -sr prefixes.

                If row("m_set_type") = "तुषार" Then
                    Continue For
                End If
                create_New_row(rowi, row, comp_sr) : rowi += 1
                ' Worked case: rows A, then B named with "Main / Submain", then a "तुषार" row C
                ' give grid rows A, B, B, C, and rowi ends at 4.
                If row("item_name").ToString.Contains("Main and Submain") Or row("item_name").ToString.Contains("Main / Submain") Then
                    dupliitem = True
                    create_New_row(rowi, row, comp_sr) : rowi += 1
                End If
            Next

            ' This second Select has no sort, so "तुषार" rows follow table order; they are
            ' appended through create_New_row_Size and their names fill cmb_MainItem.
            foundAllItemsRows = defaultItemsTransTable.Select(strFilter)
            For Each row As DataRow In foundAllItemsRows    'complete data grid view valued for all other item sets

                If row("m_set_type").ToString() = "तुषार" Then
                    cmb_MainItem.Items.Add(row("item_name"))

                    create_New_row_Size(rowi, row, comp_sr) : rowi += 1
                End If
            Next

        Else   'for specific item set type

            ' For "तुषार" alone only cmb_MainItem is filled; no grid rows are created and rowi is
            ' not reset.
            If mdiForm.cmb_SetType.Text = "तुषार" Then

                comp_sr = cmb_Company.SelectedItem.value
                comp_name = cmb_Company.SelectedItem.text
                Dim strFilter As String = "comp_sr=" & comp_sr
                foundAllItemsRows = defaultItemsTransTable.Select(strFilter)

                For Each row As DataRow In foundAllItemsRows    'complete data grid view valued for all other item sets

                    If row("m_set_type") = mdiForm.cmb_SetType.Text Then
                        cmb_MainItem.Items.Add(row("item_name"))

                    End If
                Next

            Else
                comp_sr = cmb_Company.SelectedItem.value
                comp_name = cmb_Company.SelectedItem.text
                Dim m_set_type As String = mdiForm.cmb_SetType.Text
                ' comp_sr goes in unquoted as a number, while the set type is quoted with
                ' apostrophes doubled so a name containing ' still parses.
                Dim strFilter As String = "comp_sr = " & comp_sr & " AND m_set_type = '" & m_set_type.Replace("'", "''") & "'"
                Dim strSort As String = "Bill_seq ASC"
                foundAllItemsRows = defaultItemsTransTable.Select(strFilter, strSort)

                dupliitem = False


                rowi = 0
                For Each row As DataRow In foundAllItemsRows    'complete data grid view valued for all other item sets


                    If row("m_set_type") = mdiForm.cmb_SetType.Text Then
                        create_New_row(rowi, row, comp_sr) : rowi += 1
                        If row("item_name").ToString.Contains("Main and Submain") Or row("item_name").ToString.Contains("Main / Submain") Then
                            dupliitem = True
                            create_New_row(rowi, row, comp_sr) : rowi += 1
                        End If
                    End If

                Next
            End If
        End If
    End Sub

    Private Sub cmb_Company_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmb_Company.SelectionChangeCommitted
        ' Removing before adding keeps one subscription: the new delegate equals the earlier one
        ' because it targets the same method on the same form, so repeated commits don't make each
        ' later index change rebuild the grid several times.
        RemoveHandler cmb_Company.SelectedIndexChanged, New System.EventHandler(AddressOf cmb_Company__SelectedIndexChanged)
        AddHandler cmb_Company.SelectedIndexChanged, New System.EventHandler(AddressOf cmb_Company__SelectedIndexChanged)
        ' Mono raises the pick's index change before this commit: the grid is built for it here too.
        cmb_Company__SelectedIndexChanged(sender, e)
    End Sub

#Region "Print Button "

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Print_bill()
    End Sub

    ''' <summary>
    ''' Opens a new frm_ReportViewer, sets its Text and Tag from mdiForm, shows it modally and
    ''' disposes it once closed.
    ''' </summary>
    Public Function Print_bill()

        With New frm_ReportViewer

            If Trim(mdiForm.lblTitle.Text) = "किरकोळ विक्री" Then
                .Text = "किरकोळ विक्री"
            End If
            If Trim(mdiForm.lblTitle.Text) = "कोटेशन" Then
                .Text = "कोटेशन"
            End If

            ' For these set types the title includes the set type: a quotation with "मोटर पंप"
            ' becomes "कोटेशन मोटर पंप"; under any other title the set type alone becomes the
            ' title.
            If mdiForm.cmb_SetType.Text = "एचडीपीई पाईप" Or mdiForm.cmb_SetType.Text = "पिव्हीसी पाईप" Or mdiForm.cmb_SetType.Text = "मोटर पंप" Or mdiForm.cmb_SetType.Text = "पॉवर टिलर" Or mdiForm.cmb_SetType.Text = "पॉवर विडर" Or mdiForm.cmb_SetType.Text = "स्प्रे-पंप" Or mdiForm.cmb_SetType.Text = "टोकन यंत्र" Or mdiForm.cmb_SetType.Text = "कुट्टी यंत्र" Or mdiForm.cmb_SetType.Text = "चाफ कटर" Or mdiForm.cmb_SetType.Text = "इतर" Then

                If Trim(mdiForm.lblTitle.Text) = "कोटेशन" Or Trim(mdiForm.lblTitle.Text) = "किरकोळ विक्री" Then
                    .Text = .Text + " " + mdiForm.cmb_SetType.Text
                Else
                    .Text = mdiForm.cmb_SetType.Text
                End If
            End If

            ' Tag receives a relative .rdlc path; for this title "तुषार" has its own layout, and
            ' otherwise Chkr_inline chooses the CML layout over the plain one.
            If Trim(mdiForm.lblTitle.Text) = "किरकोळ विक्री" Then

                If mdiForm.cmb_SetType.Text = "तुषार" Then

                    .Tag = "ReportsM\Rpt_TusharBillRetail.rdlc"
                Else
                    If mdiForm.Chkr_inline.Checked = True Then
                        .Tag = "ReportsM\Rpt_Bill_RetailCML.rdlc"
                    Else
                        .Tag = "ReportsM\Rpt_Bill_Retail.rdlc"
                    End If

                End If

            End If

            ' For quotations the listed machine types share Rpt_Bill_PT and all other types, pipes
            ' and pumps included, use Rpt_Bill; under any title other than these two, Tag is left
            ' unset.
            If Trim(mdiForm.lblTitle.Text) = "कोटेशन" Then
                If mdiForm.cmb_SetType.Text = "तुषार" Then

                    .Tag = "ReportsM\Rpt_TusharBill.rdlc"
                ElseIf Trim(mdiForm.cmb_SetType.Text) = "पॉवर टिलर" Or mdiForm.cmb_SetType.Text = "पॉवर विडर" Or mdiForm.cmb_SetType.Text = "स्प्रे-पंप" Or mdiForm.cmb_SetType.Text = "टोकन यंत्र" Or mdiForm.cmb_SetType.Text = "कुट्टी यंत्र" Or mdiForm.cmb_SetType.Text = "चाफ कटर" Then

                    .Tag = "ReportsM\Rpt_Bill_PT.rdlc"
                Else
                    .Tag = "ReportsM\Rpt_Bill.rdlc"
                End If
            End If




            ' ShowDialog blocks until the viewer closes, so Dispose runs only after the user has
            ' finished with the report.
            .ShowDialog()
            .Dispose()
        End With
    End Function

#End Region


End Class
