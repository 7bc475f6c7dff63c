' Keeps per-company rate lists for items grouped by category tabs. LoadAllCompanyRates copies the
' company, item and rate tables from the OLE DB database into in-memory DataTables, ShowMyCompany
' lists companies from that cache, and ShowMyRates fills the grid and labels for the chosen
' company and item. ShiftItems moves an item within its category list and saves the list order as
' Bill_seq, while Button3_Click deletes a company with its item and rate rows. The methods that
' query open and close the shared connection con themselves, so it must be closed when they start,
' and after any write LoadAllCompanyRates must run before the caches are read again.
Imports System.Data.OleDb
Imports ListItem = MelreRia.frm_Bill.ListItem

Partial Public Class frm_rate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the selected item's rates for the selected company: the tab's Tag picks the category
    ''' list box, rate rows come from the cached defaultRatesTransTable, and the item's details come
    ''' from a direct query on default_item_trans.
    ''' </summary>
    Function ShowMyRates()
        ' Any failing statement is skipped and the next one runs, so a category list with no
        ' selection leaves myitemname and mysrno empty and the method still finishes its reload.
        On Error Resume Next
        Panel_Shift_items.Enabled = True
        ' An edit cancelled with Esc raises no CellEndEdit under Mono: the reload must not save.
        RemoveHandler DataGridView1.CellValueChanged, AddressOf DataGridView1_cellvaluechanged

        DataGridView1.Rows.Clear()


        ' Retrieve the selected tab
        Dim selectedTab As TabPage = TabControl1.SelectedTab

        ' Access the tab's tag and the selected company
        Dim mytab As String = selectedTab.Tag
        ' SelectedItem is an Object, so .value is resolved at run time; it holds the company Sr_No
        ' that ShowMyCompany stored in the ListItem.
        Dim mycomp As Integer = ListBox2.SelectedItem.value

        Dim myitemname As String = ""
        Dim mysrno As String = ""

        ' Only the branch whose tag matches assigns the item. AllItems disables the shift panel
        ' because ShiftItems has no branch for that tab.
        If mytab = "AllItems" Then
            Panel_Shift_items.Enabled = False

            myitemname = ListBox_allItems.SelectedItem.text
            mysrno = ListBox_allItems.SelectedItem.value

        End If
        If mytab = "Drip" Then

            myitemname = ListBox_drip.SelectedItem.text
            mysrno = ListBox_drip.SelectedItem.value

        End If
        If mytab = "Sprinkler" Then

            myitemname = ListBox_sprinkler.SelectedItem.text
            mysrno = ListBox_sprinkler.SelectedItem.value

        End If
        If mytab = "Micro-Sprinkler" Then
            myitemname = ListBox_microsp.SelectedItem.text
            mysrno = ListBox_microsp.SelectedItem.value

        End If
        If mytab = "Mini-Sprinkler" Then
            myitemname = ListBox_minisp.SelectedItem.text
            mysrno = ListBox_minisp.SelectedItem.value

        End If
        If mytab = "Rain-Gun" Then
            myitemname = ListBox_raingun.SelectedItem.text
            mysrno = ListBox_raingun.SelectedItem.value

        End If
        If mytab = "HDPE-Pipe" Then
            myitemname = ListBox_HDPE.SelectedItem.text
            mysrno = ListBox_HDPE.SelectedItem.value

        End If
        If mytab = "PVC-Pipe" Then
            myitemname = ListBox_PVC.SelectedItem.text
            mysrno = ListBox_PVC.SelectedItem.value

        End If
        If mytab = "MOTOR-Pump" Then
            myitemname = ListBox_motor.SelectedItem.text
            mysrno = ListBox_motor.SelectedItem.value

        End If
        If mytab = "Power-Tiller" Then
            myitemname = ListBox_powertiller.SelectedItem.text
            mysrno = ListBox_powertiller.SelectedItem.value

        End If
        If mytab = "Power-Weeder" Then
            myitemname = ListBox_powerweeder.SelectedItem.text
            mysrno = ListBox_powerweeder.SelectedItem.value

        End If
        If mytab = "SprayPump" Then
            myitemname = ListBox_SprayPump.SelectedItem.text
            mysrno = ListBox_SprayPump.SelectedItem.value

        End If
        If mytab = "Token-Yantra" Then
            myitemname = ListBox_tokenyantra.SelectedItem.text
            mysrno = ListBox_tokenyantra.SelectedItem.value

        End If
        If mytab = "Kutti-Yantra" Then
            myitemname = ListBox_kuttiyantra.SelectedItem.text
            mysrno = ListBox_kuttiyantra.SelectedItem.value

        End If
        If mytab = "Chaf-Cutter" Then
            myitemname = ListBox_Chafcutter.SelectedItem.text
            mysrno = ListBox_Chafcutter.SelectedItem.value

        End If

        If mytab = "Other" Then
            myitemname = ListBox_other.SelectedItem.text
            mysrno = ListBox_other.SelectedItem.value

        End If




        Label3.Text = myitemname

        ' With mysrno "12" and mycomp 3 the filter is item_sr='12' and comp_sr=3; item_sr is
        ' compared as quoted text, comp_sr as a number, and Select searches the cache without a
        ' database call.
        Dim filterExpression As String = "item_sr='" & mysrno & "' and comp_sr=" & mycomp
        foundAllItemsRows = defaultRatesTransTable.Select(filterExpression)

        For Each row As DataRow In foundAllItemsRows
            ' Values are added in the grid's column order, so this argument list must change with
            ' the grid columns.
            DataGridView1.Rows.Add(row("Sr_No"), row("item_name").ToString(), row("item_size").ToString(), row("rate").ToString(), row("sale_rate").ToString(), row("gst").ToString(), row("CMLNo").ToString)
        Next


        ' OLE DB binds ? markers by position and ignores parameter names, so the AddWithValue
        ' calls below must stay in the order Sr_No, then comp_sr.
        Dim condition As String = "Sr_No=? and comp_sr=?"

        ' Load data into a DataTable
        Dim dataTable As New DataTable()

        ' Write your SQL query with the condition
        Dim sqlQuery As String = "SELECT * FROM default_item_trans WHERE " & condition

        ' Open the OLE DB connection
        con.Open()

        Using dataAdapter As New OleDbDataAdapter(sqlQuery, con)
            dataAdapter.SelectCommand.Parameters.AddWithValue("@Sr_No", CInt(mysrno))
            dataAdapter.SelectCommand.Parameters.AddWithValue("@comp_sr", mycomp)
            dataAdapter.Fill(dataTable)
        End Using

        ' Close the OLE DB connection
        con.Close()

        ' Cleared first so an item with no default_item_trans row shows blanks instead of the
        ' previous item's details.
        Label21.Text = ""
        Label22.Text = ""
        Label24.Text = ""
        Label27.Text = ""

        If dataTable.Rows.Count > 0 Then
            ' Only the first matching row is shown.
            Label21.Text = dataTable.Rows(0)("display_name")
            Label22.Text = dataTable.Rows(0)("CMLNo")
            Label24.Text = dataTable.Rows(0)("HSN")
            Label27.Text = dataTable.Rows(0)("BIS")

        End If


        DataGridView1.Visible = True

        Btn_DeleteItem_Size.Visible = True

    End Function

    ''' <summary>
    ''' Fills ListBox2 from the cached defaultCompanyTransTable, so LoadAllCompanyRates must have
    ''' run first. Each ListItem keeps the company name as text and Sr_No as value, which
    ''' ShowMyRates, ShiftItems and Button3_Click read back.
    ''' </summary>
    Function ShowMyCompany()
        Try

            ListBox2.Items.Clear()
            ListBox_drip.Items.Clear()

            ' Loop through the DataTable and add data to the ListBox
            For Each row As DataRow In defaultCompanyTransTable.Rows
                Dim displayText As String = row("company_name").ToString()

                ' Convert.ToInt32 throws on a non-numeric or null Sr_No; the Catch shows the
                ' message and the remaining companies are not added.
                Dim listItemValue As Integer = Convert.ToInt32(row("Sr_No"))

                ' Create a ListItem object and add it to the ListBox
                ListBox2.Items.Add(New ListItem(displayText, listItemValue))

            Next

        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        Finally
            con.Close()

        End Try


    End Function
    ''' <summary>
    ''' Moves the selected item of the current tab's list by ShiftBy positions (negative toward the
    ''' top), then writes the whole list order to default_item_trans.Bill_seq.
    ''' </summary>
    Function ShiftItems(ByVal ShiftBy As Integer)
        If ListBox2.SelectedItem Is Nothing Then
            MsgBox("Please Select Company !!!")
            Exit Function
        End If

        ' Retrieve the selected tab
        Dim selectedTab As TabPage = TabControl1.SelectedTab

        ' Access the tab's tag and the selected company
        Dim mytab As String = selectedTab.Tag
        Dim mycomp As Integer = ListBox2.SelectedItem.value

        ' Both variables stay Nothing when the tab tag matches none of the branches below.
        Dim targetListBox As ListBox
        Dim mylistbox_items As Object


        If mytab = "Drip" Then
            targetListBox = ListBox_drip
            mylistbox_items = ListBox_drip.Items

        End If
        If mytab = "Sprinkler" Then
            targetListBox = ListBox_sprinkler
            mylistbox_items = ListBox_sprinkler.Items

        End If
        If mytab = "Micro-Sprinkler" Then
            targetListBox = ListBox_microsp
            mylistbox_items = ListBox_microsp.Items

        End If
        If mytab = "Mini-Sprinkler" Then
            targetListBox = ListBox_minisp
            mylistbox_items = ListBox_minisp.Items

        End If
        If mytab = "Rain-Gun" Then
            targetListBox = ListBox_raingun
            mylistbox_items = ListBox_raingun.Items

        End If
        If mytab = "HDPE-Pipe" Then
            targetListBox = ListBox_HDPE
            mylistbox_items = ListBox_HDPE.Items

        End If
        If mytab = "PVC-Pipe" Then
            targetListBox = ListBox_PVC
            mylistbox_items = ListBox_PVC.Items

        End If
        If mytab = "MOTOR-Pump" Then
            targetListBox = ListBox_motor
            mylistbox_items = ListBox_motor.Items

        End If
        If mytab = "Power-Tiller" Then
            targetListBox = ListBox_powertiller
            mylistbox_items = ListBox_powertiller.Items

        End If
        If mytab = "Power-Weeder" Then
            targetListBox = ListBox_powerweeder
            mylistbox_items = ListBox_powerweeder.Items

        End If

        If mytab = "SprayPump" Then
            targetListBox = ListBox_SprayPump
            mylistbox_items = ListBox_SprayPump.Items

        End If

        If mytab = "Token-Yantra" Then
            targetListBox = ListBox_tokenyantra
            mylistbox_items = ListBox_tokenyantra.Items

        End If
        If mytab = "Kutti-Yantra" Then
            targetListBox = ListBox_kuttiyantra
            mylistbox_items = ListBox_kuttiyantra.Items

        End If
        If mytab = "Chaf-Cutter" Then
            targetListBox = ListBox_Chafcutter
            mylistbox_items = ListBox_Chafcutter.Items

        End If
        If mytab = "Other" Then
            targetListBox = ListBox_other
            mylistbox_items = ListBox_other.Items

        End If

        Dim selectedIndex As Integer = targetListBox.SelectedIndex

        ' With five items, index 4 and ShiftBy 1 give newIndex 5, which is not below 5, so nothing
        ' moves; index 2 and ShiftBy -1 give 1.
        If selectedIndex >= 0 AndAlso selectedIndex < targetListBox.Items.Count Then
            Dim newIndex As Integer = selectedIndex + ShiftBy

            If newIndex >= 0 AndAlso newIndex < targetListBox.Items.Count Then
                Dim selectedItem As Object = targetListBox.Items(selectedIndex)
                ' Removing first shifts the later items up, so inserting at newIndex lands the
                ' item exactly at that position.
                targetListBox.Items.RemoveAt(selectedIndex)
                targetListBox.Items.Insert(newIndex, selectedItem)
                ' Reselecting keeps the moved item selected, so repeated shifts keep moving the
                ' same item.
                targetListBox.SelectedIndex = newIndex


            End If
        End If

        Try
            con.Open()

            ' Loop through each item in the ListBox
            Dim seqcount As Integer = 1

            ' mylistbox_items is the same Items collection as targetListBox, so this loop sees the
            ' new order and numbers every item 1..n, even when no move happened. Each item's value
            ' is its default_item_trans Sr_No.
            For Each item In mylistbox_items

                Dim sqlUpdate As String = "update default_item_trans set Bill_seq=? where Sr_No=?"
                Dim updateCmd As New OleDbCommand(sqlUpdate, con)
                updateCmd.Parameters.AddWithValue("@Bill_seq", seqcount)
                updateCmd.Parameters.AddWithValue("@Sr_No", item.value)
                updateCmd.ExecuteNonQuery()

                seqcount = seqcount + 1

            Next

        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        Finally
            con.Close()
            ' In Finally so the caches are reloaded even after a failed update; con is closed
            ' first because LoadAllCompanyRates opens it again.
            LoadAllCompanyRates()

        End Try

    End Function

    ''' <summary>
    ''' Reloads the company, item and rate caches and ComboBox1's item master from the database, all
    ''' over one open connection.
    ''' </summary>
    Function LoadAllCompanyRates()

        ' Each reload starts from empty tables; if the database call fails, the tables stay empty.
        defaultRatesTransTable.Rows.Clear()
        defaultCompanyTransTable.Rows.Clear()
        defaultItemTransTable.Rows.Clear()


        Try

            con.Open()

            ' Retrieve data from the "defaultCompanyTransTable" table
            Dim selectQuery As String = "SELECT * FROM default_company_trans order by Sr_No"
            Dim selectCmd As New OleDbCommand(selectQuery, con)
            ' One adapter is reused with its SelectCommand swapped before each Fill; Fill leaves
            ' an already-open connection open, so all four reads run on the same open con.
            Adptr_Irrigation.SelectCommand = selectCmd
            Adptr_Irrigation.Fill(defaultCompanyTransTable)


            ' Retrieve data from the "defaultItemTransTable" table
            Dim itemsQuery As String = "SELECT * FROM default_item_trans order by Sr_No"
            Dim itemsCmd As New OleDbCommand(itemsQuery, con)
            Adptr_Irrigation.SelectCommand = itemsCmd
            Adptr_Irrigation.Fill(defaultItemTransTable)

            ' Retrieve data from the "defaultRatesTransTable" table
            Dim ratesQuery As String = "SELECT * FROM default_rates_trans order by Sr_No"
            Dim ratesCmd As New OleDbCommand(ratesQuery, con)
            Adptr_Irrigation.SelectCommand = ratesCmd
            Adptr_Irrigation.Fill(defaultRatesTransTable)


            ' Load the item master into the ComboBox
            Dim itemMasterQuery As String = "SELECT * FROM default_item_master order by Sr_No"
            Dim itemMasterCmd As New OleDbCommand(itemMasterQuery, con)
            Adptr_Irrigation.SelectCommand = itemMasterCmd

            Dim reader As OleDb.OleDbDataReader
            ' The item master goes straight into ComboBox1 through a DataReader rather than into a
            ' cached table; the reader is closed before the connection.
            reader = itemMasterCmd.ExecuteReader

            ComboBox1.Items.Clear()
            While reader.Read

                ' The Sr_No value is stored here as a string, unlike the integer values in
                ' ListBox2.
                ComboBox1.Items.Add(New ListItem(reader("item_name").ToString, reader("Sr_No").ToString))

            End While
            reader.Close()

        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        Finally
            con.Close()

        End Try
        TextBox1.Focus()


    End Function

    ''' <summary>
    ''' Deletes the selected company after confirmation, along with every item and rate row carrying
    ''' its Sr_No as comp_sr.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        If ListBox2.SelectedItem Is Nothing Then
            MsgBox("Please Select Company & Item to delete!!!")
            Exit Sub
        End If
        Dim itemToDelete As String = ListBox2.SelectedItem.ToString()

        ' Display a confirmation dialog
        Dim result As DialogResult = MessageBox.Show("Are you sure you want to delete '" & itemToDelete & "'", "Confirm Deletion", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If result = DialogResult.Yes Then
            ' Perform deletion logic here

            Try
                con.Open()

                Dim companysrno As String

                companysrno = ListBox2.SelectedItem.value


                ' The deletes run in the order company, items, rates; if one fails, the error is
                ' shown, the later deletes are skipped and the earlier ones stay done.
                Dim sqlDelCompany As String = "delete FROM default_company_trans where Sr_No=?"

                Dim delCompanyCmd As New OleDbCommand(sqlDelCompany, con)
                delCompanyCmd.Parameters.AddWithValue("@Sr_No", CInt(companysrno))
                delCompanyCmd.ExecuteNonQuery()

                Dim sqlDelItems As String = "delete FROM default_item_trans where comp_sr=?"

                Dim delItemsCmd As New OleDbCommand(sqlDelItems, con)
                delItemsCmd.Parameters.AddWithValue("@comp_sr", CInt(companysrno))
                delItemsCmd.ExecuteNonQuery()

                Dim sqlDelRates As String = "delete FROM default_rates_trans where comp_sr=?"

                Dim delRatesCmd As New OleDbCommand(sqlDelRates, con)
                delRatesCmd.Parameters.AddWithValue("@comp_sr", CInt(companysrno))
                delRatesCmd.ExecuteNonQuery()

            Catch ex As Exception
                MessageBox.Show("Error: " & ex.Message)
            Finally
                con.Close()

            End Try

        End If
        ' Runs whether or not the user confirmed. The caches are reloaded before ShowMyCompany
        ' because it reads defaultCompanyTransTable.
        LoadAllCompanyRates()

        ShowMyCompany()


    End Sub
End Class
