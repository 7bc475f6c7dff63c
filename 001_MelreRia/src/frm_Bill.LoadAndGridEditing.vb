' Sets up the bill-entry form's item grid and handles edits made in it. On load it refills three
' default tables (companies, items, rates) from the database through the shared connection and
' adapter, then fills the company combos from the company table. It then shows or hides grid
' columns and the tax boxes according to the parent MDI form's title label, set-type combo and
' check boxes. Picking an entry in the combo at column 8 looks up its rate row and copies CMLNo,
' Sr_No and the rates into that row. Deleting a row renumbers the serial column, and both deleting
' and hovering over cells recompute totals through Calc_tot.
Imports System.Windows.Forms

Imports System.Management
Imports System.Drawing.Image
Imports System.Security.Cryptography

Imports System.Drawing.Imaging
Imports System.Xml.Serialization

Imports Microsoft.ReportingServices.RdlExpressions.ExpressionHostObjectModel
Imports System.Data.OleDb


Imports system.Data
Imports DGVPrinterHelper
Imports System.Resources

Partial Public Class frm_Bill
    Inherits System.Windows.Forms.Form

#Region "Load Section"
    Private Sub frm_Bill_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The parent is found by name among the open forms; every later visibility check reads its
        ' controls, so a missing parent makes those reads fail.
        mdiForm = CType(System.Windows.Forms.Application.OpenForms("MDIParent1"), MDIParent1)

        Me.WindowState = FormWindowState.Maximized

        ' Fill appends rows, so the tables are emptied first; without this, reloading the form
        ' would duplicate every default row and company entry.
        defaultRatesTransTable.Rows.Clear()
        defaultCompanyTransTable.Rows.Clear()
        defaultItemsTransTable.Rows.Clear()

        Try
            'Load Tables
            con.Open()

            'For Default Company
            Dim Sql_defcomp As String = "SELECT * FROM default_company_trans"
            Dim command_defcomp As OleDb.OleDbCommand = New OleDb.OleDbCommand(Sql_defcomp, con)
            ' One adapter is reused for all three reads by swapping its SelectCommand before each
            ' Fill; each Fill must use the command set just before it.
            Adptr_Irrigation.SelectCommand = command_defcomp
            Adptr_Irrigation.Fill(defaultCompanyTransTable)

            'For Default Items
            Dim Sql_defitem As String = "SELECT * FROM default_item_trans order by Bill_seq"
            Dim command_defitem As OleDb.OleDbCommand = New OleDb.OleDbCommand(Sql_defitem, con)
            Adptr_Irrigation.SelectCommand = command_defitem
            Adptr_Irrigation.Fill(defaultItemsTransTable)

            'For Default Rate
            Dim Sql_defrate As String = "SELECT * FROM default_rates_trans"
            Dim command_defrate As OleDb.OleDbCommand = New OleDb.OleDbCommand(Sql_defrate, con)
            Adptr_Irrigation.SelectCommand = command_defrate
            Adptr_Irrigation.Fill(defaultRatesTransTable)

            con.Close()

            ' This must run after the company table is filled, since the combos are built from its
            ' rows.
            ShowMyCompany()

            'Add Column to DGV form
            For Each column As DataGridViewColumn In DataGridView1.Columns
                ' Only the column whose header is "comp_sr" gets a show/hide entry in the context
                ' menu.
                If column.HeaderText = "comp_sr" Then
                    Dim menuItem As New ToolStripMenuItem("Menu Item")

                    menuItem.Text = column.HeaderText
                    menuItem.Checked = column.Visible
                    ' The Tag keeps the column itself so the click handler can toggle it without
                    ' searching by name.
                    menuItem.Tag = column
                    AddHandler menuItem.Click, AddressOf Me.ColumnMenuItem_Click
                    columnContextMenu.Items.Add(menuItem)
                End If
            Next
            DataGridView1.ContextMenuStrip = columnContextMenu


            isDGVLoading = False


            'DGV column settings
            Dim colwidth As Integer = DataGridView1.Width - 40

            For Each column As DataGridViewColumn In DataGridView1.Columns
                If column.Name = "ItemName" Then
                    column.Width = (colwidth / 4)
                End If
                ' Checks run one after another on the same column, so a later check overrides an
                ' earlier one. For CMLNo the title check comes last and decides the final state.
                ' For com_rate the set-type checks come last, so they can hide a column that the
                ' title check showed.
                If column.Name = "size_name" Then
                    column.Width = (colwidth / 4)
                    If Trim(mdiForm.cmb_SetType.Text) = "मोटर पंप" Then
                        column.Visible = False
                    End If
                End If
                If column.Name = "batchNo" Then
                    If Trim(mdiForm.lblTitle.Text) = "सबसिडी प्रकरणे" Then
                        column.Visible = True
                    Else
                        column.Visible = False
                    End If
                    If Trim(mdiForm.cmb_SetType.Text) = "मोटर पंप" Or Trim(mdiForm.cmb_SetType.Text) = "इतर" Then
                        column.HeaderText = "सीरियल नंबर"
                        column.Width = (colwidth / 4)
                    End If
                End If
                If column.Name = "HSNCode" Then

                    ' Only the first and the last two comparisons trim the text. The others need
                    ' an exact match, so trailing spaces stop those set types from hiding HSNCode.
                    If Trim(mdiForm.cmb_SetType.Text) = "पॉवर टिलर" Or mdiForm.cmb_SetType.Text = "टोकन यंत्र" Or mdiForm.cmb_SetType.Text = "कुट्टी यंत्र" Or mdiForm.cmb_SetType.Text = "चाफ कटर" Or Trim(mdiForm.cmb_SetType.Text) = "मोटर पंप" Or Trim(mdiForm.cmb_SetType.Text) = "इतर" Then
                        column.Visible = False
                    Else
                        If mdiForm.ChkHSNCode.Checked Then
                            column.Visible = True
                        Else
                            column.Visible = False
                        End If
                    End If
                End If
                If column.Name = "CMLNo" Then
                    If Trim(mdiForm.cmb_SetType.Text) = "मोटर पंप" Or Trim(mdiForm.cmb_SetType.Text) = "इतर" Then
                        column.Visible = False
                    End If
                    If Trim(mdiForm.lblTitle.Text) = "किरकोळ विक्री" Then
                        column.Visible = True
                    Else
                        column.Visible = False
                    End If
                End If
                If column.Name = "com_rate" Then
                    If Trim(mdiForm.lblTitle.Text) = "सबसिडी प्रकरणे" Then
                        column.Visible = True
                    Else
                        column.Visible = False
                    End If
                    If (Trim(mdiForm.cmb_SetType.Text) = "पॉवर टिलर" Or mdiForm.cmb_SetType.Text = "पॉवर विडर" Or mdiForm.cmb_SetType.Text = "स्प्रे-पंप" Or mdiForm.cmb_SetType.Text = "टोकन यंत्र" Or mdiForm.cmb_SetType.Text = "कुट्टी यंत्र" Or mdiForm.cmb_SetType.Text = "चाफ कटर") Then
                        column.Visible = False
                    End If
                    If Trim(mdiForm.cmb_SetType.Text) = "मोटर पंप" Or Trim(mdiForm.cmb_SetType.Text) = "इतर" Then
                        column.Visible = False
                    End If

                End If
                If column.Name = "discp" Then
                    If Trim(mdiForm.lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
                        column.Visible = True
                    Else
                        If mdiForm.Chk_Disc.Checked Then
                            column.Visible = True
                        Else
                            column.Visible = False
                        End If
                    End If

                End If
                ' DiscAmt is changed only under the challan title; for other titles it keeps
                ' whatever visibility it already has.
                If column.Name = "DiscAmt" Then
                    If Trim(mdiForm.lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
                        If mdiForm.Check_DiscAmt.Checked Then
                            column.Visible = True
                        Else
                            column.Visible = False
                        End If
                    End If
                End If
                If column.Name = "gst" Then
                    If Trim(mdiForm.lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
                        column.Visible = True
                    Else
                        If mdiForm.ChkComposition.Checked Then
                            column.Visible = False
                        Else
                            column.Visible = True
                        End If

                    End If

                End If
            Next

        Catch ex As Exception

            MessageBox.Show("Error: " & ex.Message, "frm_Bill_Load")
        Finally
            ' Close runs again here so that an exception partway through the reads cannot leave
            ' the shared connection open.
            con.Close()

        End Try
        ' The group box caption and the CGST/SGST boxes follow the same rule as the gst column.
        ' They are shown for the challan title, and otherwise hidden only when composition is
        ' checked.
        If Trim(mdiForm.lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
            GroupBox1.Text = "दिले:"
        Else
            GroupBox1.Text = "मिळाले:"
        End If

        If Trim(mdiForm.lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
            txt_cgst.Visible = True
            txt_sgst.Visible = True
            Label8.Visible = True
            Label9.Visible = True
        Else
            If mdiForm.ChkComposition.Checked Then
                txt_cgst.Visible = False
                txt_sgst.Visible = False
                Label8.Visible = False
                Label9.Visible = False
            Else
                txt_cgst.Visible = True
                txt_sgst.Visible = True
                Label8.Visible = True
                Label9.Visible = True
            End If
        End If
        changebillcolor()

    End Sub

    ' Toggle column visibility when a menu item is clicked
    Private Sub ColumnMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim menuItem As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim column As DataGridViewColumn = CType(menuItem.Tag, DataGridViewColumn)
        ' Tag holds the column stored when the menu was built, and the menu tick is kept equal to
        ' its new visibility.
        column.Visible = Not column.Visible
        menuItem.Checked = column.Visible
    End Sub


    Function ShowMyCompany()

        Try
            ' Each item pairs a company name with its Sr_No. Convert.ToInt32 throws on a null or
            ' non-numeric Sr_No, which ends the loop and shows the message.
            cmb_Company.Items.Clear()

            'For Defualt Rows
            For Each row As System.Data.DataRow In defaultCompanyTransTable.Rows
                Dim company_name_display As String = row("company_name").ToString()
                Dim Sr_No_forSQL As Int32 = Convert.ToInt32(row("Sr_No"))
                cmb_Company.Items.Add(New ListItem(company_name_display, Sr_No_forSQL))
                cmb_comp2.Items.Add(New ListItem(company_name_display, Sr_No_forSQL))
            Next
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "ShowMyCompany")
        End Try
    End Function



#End Region

#Region "Control's Events"

    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        Try
            If TypeOf e.Control Is DataGridViewComboBoxEditingControl Then
                Dim comboBox As DataGridViewComboBoxEditingControl = TryCast(e.Control, DataGridViewComboBoxEditingControl)
                ' Only column index 8 triggers the rate lookup. Moving or inserting columns would
                ' change which combo does this. Mono joins the control to its grid only after this
                ' event, so the grid's own current cell is read.
                If DataGridView1.CurrentCellAddress.X = 8 Then
                    ' The grid reuses one combo editing control across edits. Removing the handler
                    ' before adding it leaves exactly one subscription, so the lookup does not run
                    ' several times per selection.
                    RemoveHandler comboBox.SelectionChangeCommitted, New EventHandler(AddressOf ComboBox_SelectionChangeCommitted)
                    AddHandler comboBox.SelectionChangeCommitted, New EventHandler(AddressOf ComboBox_SelectionChangeCommitted)
                End If
            End If
        Catch ex As Exception

            MessageBox.Show("Error: " & ex.Message, "DataGridView1_EditingControlShowing")
        End Try
    End Sub


    Private Sub DataGridView1_CellMouseEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellMouseEnter

        Try



            ' Negative indexes mean the header row or row-header column, which have no cell to
            ' test.
            If e.ColumnIndex < 0 OrElse e.RowIndex < 0 Then Return

            Dim cell As System.Windows.Forms.DataGridViewCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)

            If TypeOf cell Is System.Windows.Forms.DataGridViewButtonCell Then
                DataGridView1.Cursor = Cursors.Hand
            Else
                DataGridView1.Cursor = Cursors.Default
            End If

            ' Totals are recomputed on every cell the mouse enters, not only after edits.
            Calc_tot()
        Catch ex As Exception

            MessageBox.Show("Error: " & ex.Message, "DataGridView1_CellMouseEnter")
        End Try
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try


            Dim buttonColumn As DataGridViewButtonColumn = TryCast(Me.DataGridView1.Columns(e.ColumnIndex), DataGridViewButtonColumn)
            If buttonColumn Is Nothing OrElse e.RowIndex < 0 Then Return
            ' Only the button column named "delete" removes a row; other button columns do nothing
            ' here.
            If Me.DataGridView1.Columns(e.ColumnIndex).Name = "delete" Then
                Dim row As Integer = e.RowIndex
                Me.DataGridView1.Rows.Remove(Me.DataGridView1.CurrentRow)
                'Renumber the row
                Dim rowCount As Integer = 1
                ' Column 0 holds a 1-based serial. Example: removing the second of four rows
                ' leaves three rows, which are renumbered 1, 2, 3.
                For Each row_DGV As DataGridViewRow In Me.DataGridView1.Rows
                    row_DGV.Cells(0).Value = rowCount
                    rowCount += 1
                Next
                Calc_tot()

            End If

        Catch ex As Exception

            MessageBox.Show("Error: " & ex.Message, "DataGridView1_CellContentClick")
        End Try
    End Sub


    'Runs when you choose something from the Comboview
    Private Sub ComboBox_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs)

        Try


            Dim comboEditingControl As DataGridViewComboBoxEditingControl = TryCast(sender, DataGridViewComboBoxEditingControl)
            If comboEditingControl.EditingControlDataGridView.CurrentCellAddress.X = 8 Then
                Dim row_uc As DataGridViewRow = Me.DataGridView1.CurrentRow
                Dim comboCell As DataGridViewComboBoxCell = DirectCast(Me.DataGridView1.CurrentCell, DataGridViewComboBoxCell)

                ' Get the index of the selected item
                Dim selectedIndex As Integer = comboCell.Items.IndexOf(comboCell.EditedFormattedValue)

                ' Get the selected value (the .Value) of the combo box in that index

                Dim chosenItem As DataGridViewComboBoxCell = DirectCast(row_uc.Cells(7), DataGridViewComboBoxCell)
                ' This relies on column 7's combo items being in the same order as column 8's, so
                ' the same index gives the matching Sr_No. If the text was not found, the index is
                ' -1, this line throws, and the Catch shows the error.
                Dim selectedValue As String = chosenItem.Items(selectedIndex)

                Dim searchQuery As String = "Sr_No=" & selectedValue

                ' Select returns an empty array when no rate has this Sr_No, so indexing (0)
                ' throws and the Catch reports it. A non-numeric value makes the filter expression
                ' itself fail in the same way.
                Dim rateRow As DataRow = defaultRatesTransTable.[Select](searchQuery)(0)


                ' Comparing with "" in VB is also true for a Tag that is Nothing, so CMLNo is
                ' filled unless the cell's Tag holds a non-empty value.
                If row_uc.Cells(6).Tag = "" Then
                    row_uc.Cells(6).Value = rateRow("CMLNo")
                End If


                row_uc.Cells(7).Value = rateRow("Sr_No")
                row_uc.Cells(11).Value = rateRow("rate")


                ' Under the challan title, column 12 gets the purchase rate like column 11. For
                ' every other title it gets sale_rate.
                If Trim(mdiForm.lblTitle.Text) = "खरेदी डिलीव्हरी चलन" Then
                    row_uc.Cells(12).Value = rateRow("rate")
                Else
                    row_uc.Cells(12).Value = rateRow("sale_rate")

                End If

            End If
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "ComboBox_SelectionChangeCommitted")
        End Try
    End Sub
#End Region

End Class
