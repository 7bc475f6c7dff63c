' Adds the company chosen in ListBox1 to default_company_trans. It can also copy the item list and
' rates of the template company whose comp_sr is 1 into the new company, and it then rewrites BIS
' codes and display names across all of default_item_trans. All database work shares the form
' connection con, and each step opens and closes it itself, so the steps must run one after
' another with the connection closed between them. Other handlers open and close the add-company
' panel, and Panel2 is disabled while that panel is shown. ShowCompanyItems sorts the in-memory
' defaultItemTransTable rows for the company chosen in ListBox2 into one list box per product
' category.
Imports System.Data.OleDb
Imports ListItem = MelreRia.frm_Bill.ListItem

Partial Public Class frm_rate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With nothing selected the handler only shows a message and never touches the database. The
    ''' panel is hidden and Panel2 re-enabled before any query, so they stay that way even when an
    ''' insert fails. The refresh calls after the Try run in every case, including an error or a
    ''' duplicate company.
    ''' </summary>
    Private Sub btnAddNewComp_Click(sender As Object, e As EventArgs) Handles btnAddNewComp.Click

        If (ListBox1.SelectedItem Is Nothing) Then
            MsgBox("Please Select Company!!!")
        Else

            ' value and text are read late-bound from the selected list item. CompNo is
            ' concatenated straight into the SQL text below, so it must be a numeric string.
            Dim CompNo As String = ListBox1.SelectedItem.value
            Dim CompName As String = ListBox1.SelectedItem.text
            Dim compItemInserted As String = ""

            Panel_Add_Company.Visible = False
            Panel_Add_Company.SendToBack()
            Panel2.Enabled = True


            Try

                con.Open()

                'Add Company in default_company_trans
                Dim checkCompno As String = "SELECT comp_sr FROM default_company_trans where comp_sr=" & CompNo
                Using row As New System.Data.OleDb.OleDbCommand(checkCompno, con)
                    ' ExecuteScalar returns the comp_sr of the first matching row, or Nothing when
                    ' there is none, and Convert.ToInt32 turns Nothing into 0. Any positive result
                    ' therefore means the company is already present and nothing is inserted.
                    Dim rowCount As Integer = Convert.ToInt32(row.ExecuteScalar)
                    If rowCount > 0 Then
                        MessageBox.Show("Record already exists.")
                    Else

                        ' The new row's Sr_No is one past the highest existing Sr_No. For example,
                        ' a highest value of 7 gives newID 8, and an empty table reads as "0" and
                        ' gives 1.
                        Dim lastSrNo As String = "select TOP 1 Sr_No from default_company_trans ORDER BY Sr_No DESC"
                        Dim sr As New OleDbCommand(lastSrNo, con)
                        Dim srno As OleDbDataReader
                        srno = sr.ExecuteReader

                        Dim lastSrText As String
                        If srno.HasRows Then
                            srno.Read()
                            lastSrText = srno("Sr_No").ToString
                        Else
                            lastSrText = "0"
                        End If

                        If lastSrText Is DBNull.Value Then
                            GoTo jump1
                        Else
                            Dim snumber As Integer = Convert.ToInt32(lastSrText)
                            Dim newID As Integer = snumber + 1

                            ' Copies company_name and state from the master row whose Sr_No equals
                            ' CompNo, storing CompNo as comp_sr and newID as the row's own Sr_No.
                            ' The item and rate rows added below for this company use newID as
                            ' their comp_sr, not CompNo.
                            Dim comptrans As String = "insert into default_company_trans (Sr_No, comp_sr, company_name, state) SELECT " & newID & " as Sr_No, " & CompNo & " as comp_sr, company_name, state FROM default_company_master where Sr_No=" & CompNo
                            Dim cmd As New OleDbCommand(comptrans, con)
                            cmd.ExecuteNonQuery()


                            Dim sql As String = "SELECT top 1 item_name FROM default_rates_master WHERE company_name = ?"
                            Dim sqlCom As New OleDbCommand(sql, con)
                            sqlCom.Parameters.AddWithValue("@company_name", If(CompName, ""))
                            Dim dr As OleDbDataReader = sqlCom.ExecuteReader()

                            ' compItemInserted is the comp_sr of the source company whose rates
                            ' are copied below, and it is fixed at 1, matching the comp_sr 1 in
                            ' the item query.
                            compItemInserted = "1"


                            ' Items and rates are copied only when CheckBox1 is ticked; otherwise
                            ' the company row is the only insert.
                            If CheckBox1.Checked = True Then

                                'Add company items in default_item_trans

                                Dim maxItemQuery As String = "SELECT MAX(Sr_No) FROM default_item_trans"
                                Dim maxItemCommand As New OleDbCommand(maxItemQuery, con)
                                Dim maxItemCommandResult As Object = maxItemCommand.ExecuteScalar

                                ' MAX returns DBNull on an empty table, so numbering then starts
                                ' at 1. Otherwise it continues from the highest: MAX 40 makes the
                                ' first new row 41, and itemSr rises by one per inserted item.
                                Dim itemSr As Integer
                                If IsDBNull(maxItemCommandResult) Then
                                    itemSr = 1
                                Else
                                    itemSr = Convert.ToInt32(maxItemCommandResult) + 1
                                End If

                                ' Picks each distinct item name priced for the template company
                                ' (comp_sr 1 in default_rates_master) that also exists in
                                ' default_item_master, along with its master Sr_No, both set types
                                ' and Bill_seq. Names with no master row are skipped by the inner
                                ' join.
                                Dim sql_item As String = "SELECT itmMst.Sr_No as itemMast_sr, drm.item_name as item_name, itmMst.set_type as set_type, itmMst.m_set_type as m_set_type, itmMst.Bill_seq as Bill_seq FROM (SELECT DISTINCT item_name FROM default_rates_master WHERE comp_sr = 1) drm INNER JOIN default_item_master itmMst ON drm.item_name = itmMst.item_name"
                                Dim sqlCom_item As New OleDbCommand(sql_item, con)
                                Dim dr_item As OleDbDataReader = sqlCom_item.ExecuteReader()


                                While dr_item.Read()


                                    Dim Sr_no_item As Integer = itemSr

                                    ' Numeric columns are concatenated into the SQL, while the
                                    ' four text columns go in as positional parameters. OleDb
                                    ' binds ? markers by position, not by name, so the
                                    ' AddWithValue calls below must stay in the same order as the
                                    ' question marks.
                                    Dim item_query As String = "INSERT INTO default_item_trans (Sr_No, itemMast_sr, comp_sr, company_name, item_name, set_type, m_set_type, Bill_seq) VALUES (" & (Sr_no_item) & ", " & dr_item.Item("itemMast_sr").ToString & ", " & newID & ", ?, ?, ?, ?, " & dr_item.Item("Bill_seq").ToString & ")"

                                    Dim item_cmd As New OleDbCommand(item_query, con)
                                    item_cmd.Parameters.AddWithValue("@company_name", If(CompName, ""))
                                    item_cmd.Parameters.AddWithValue("@item_name", dr_item.Item("item_name").ToString)
                                    item_cmd.Parameters.AddWithValue("@set_type", dr_item.Item("set_type").ToString)
                                    item_cmd.Parameters.AddWithValue("@m_set_type", dr_item.Item("m_set_type").ToString)
                                    item_cmd.ExecuteNonQuery()

                                    ' Each inserted item takes the next number, so with a starting
                                    ' MAX of 40 and three items the new rows get 41, 42 and 43.
                                    itemSr += 1
                                End While
                                srno.Close()


                                'Add company rates in default_rates_trans
                                Dim strQueryComp As String = "INSERT INTO default_rates_trans (comp_sr, item_sr, item_name, item_size, rate, sale_rate, gst, company_name) SELECT " & newID & " as comp_sr, itmMst.Sr_No as item_sr, drm.item_name, drm.item_size, drm.rate, drm.rate as sale_rate, drm.gst, ? FROM default_rates_master drm INNER JOIN default_item_trans itmMst ON drm.item_name = itmMst.item_name WHERE itmMst.comp_sr = " & newID & " and drm.comp_sr = " & compItemInserted
                                ' Copies every size, rate and gst row of the template company for
                                ' the items just inserted. The join on item name supplies each new
                                ' default_item_trans Sr_No as item_sr, and sale_rate starts equal
                                ' to rate. The join finds nothing unless the item rows above were
                                ' already inserted, so this must run after the loop.
                                Dim sqlCommand As New OleDbCommand(strQueryComp, con)
                                sqlCommand.Parameters.AddWithValue("@company_name", If(CompName, ""))
                                sqlCommand.ExecuteNonQuery()

                            End If
                            Console.WriteLine("Last Inserted ID: " & newID)

                        End If
                    End If
                End Using
jump1:
                ' The connection is closed before the two helpers because each one opens con
                ' itself, and opening an already open OleDbConnection throws. The jump label also
                ' arrives here, skipping straight past the inserts.
                con.Close()
                ' Both helpers load and rewrite every row of default_item_trans, not only the new
                ' company's rows.
                updateBISNo()
                convertitemtodisplayname()
            Catch ex As Exception
                MessageBox.Show("Error: " & ex.Message)

            Finally
                con.Close()
            End Try

            LoadAllCompanyRates()
            ShowMyCompany()
        End If
    End Sub


    ''' <summary>
    ''' Loads all of default_item_trans into a DataTable, sets its BIS column from keywords in each
    ''' item name, and writes the rows back with an UPDATE built by OleDbCommandBuilder. The builder
    ''' needs the SELECT to return the table's primary key, which SELECT * does when the table has
    ''' one.
    ''' </summary>
    Private Sub updateBISNo()
        Try
            Dim selectQueryForUpdatingBIS As String = "SELECT * FROM default_item_trans"

            con.Open()

            Using da As New OleDbDataAdapter(selectQueryForUpdatingBIS, con)

                Dim dt As New DataTable()
                da.Fill(dt)

                For Each dr As DataRow In dt.Rows

                    Dim itemName As String = dr.Item("item_name").ToString


                    ' The first matching branch wins, and a name that matches none keeps its
                    ' current BIS value. Contains is case-sensitive, which is why some keywords
                    ' are tested in two spellings or capitalisations. For example, "16mm Emitting
                    ' Pipe" gets IS-13488, while "Online Dripper" falls through to IS-13487.
                    If itemName.Contains("Emitting") Or itemName.Contains("Emmitting") Then
                        dr("BIS") = "IS-13488"
                    ElseIf itemName.Contains("PVC Pipe") Then
                        dr("BIS") = "IS-4985"
                    ElseIf itemName.Contains("Plain Lateral") Then
                        dr("BIS") = "IS-12786"
                    ElseIf itemName.Contains("Disc Filter") Or itemName.Contains("Disc filter") Or itemName.Contains("Screen Filter") Or itemName.Contains("Screen filter") Then
                        dr("BIS") = "IS-12785"
                    ElseIf itemName.Contains("Sand Filter") Or itemName.Contains("Sand filter") Then
                        dr("BIS") = "IS-14606"
                    ElseIf itemName.Contains("Emitter") Or itemName.Contains("Dripper") Then
                        dr("BIS") = "IS-13487"
                    ElseIf itemName.Contains("Portable Sprinkler") Then
                        dr("BIS") = "IS-14151"
                    ElseIf itemName.Contains("Mini Sprinkler") Then
                        dr("BIS") = "IS-14605"
                    End If

                Next

                Dim commandBuilder As New OleDbCommandBuilder(da)
                da.UpdateCommand = commandBuilder.GetUpdateCommand()
                ' Update sends the rows edited in the loop back to the database with the generated
                ' UPDATE command. Any exception from it is caught below and shown with this
                ' method's name as the caption.
                da.Update(dt)
            End Using

            con.Close()

        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "UpdateBISNo")
        Finally
            ' Close the connection in the Finally block to ensure it's always executed
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Gives every item without a display name the Marathi name that frm_Bill's quantity fill
    ''' also recognises, or else its own item name. frm_Bill shows display_name when ChkEbzt
    ''' ("Items मराठी") is set. Names typed in the item panel are kept.
    ''' </summary>
    Private Sub convertitemtodisplayname()
        Try
            con.Open()

            Using da As New OleDbDataAdapter("SELECT * FROM default_item_trans", con)

                Dim dt As New DataTable()
                da.Fill(dt)

                For Each dr As DataRow In dt.Rows
                    ' A display_name that is non-blank after trimming is left as it is; a null or
                    ' blank value reads as "" here and gets filled.
                    If dr.Item("display_name").ToString.Trim <> "" Then Continue For

                    Dim itemName As String = dr.Item("item_name").ToString
                    ' Falls back to the item name itself, so after this loop every row has a
                    ' display name, even items matching no keyword.
                    Dim displayName As String = itemName

                    ' The English names are the ones frm_Bill matches.
                    If itemName.Contains("By Pass Assembly") Then
                        displayName = "बायपास असेंब्ली"
                    ElseIf itemName.Contains("Ventury") Then
                        displayName = "संपूर्ण व्हेन्चुरी असेंब्ली"
                    ElseIf itemName.Contains("Fertilizer Tank") Then
                        displayName = "फर्टिलायझर टँक"
                    ElseIf itemName.Contains("Ball Valve") Or itemName.Contains("Control Valve") Then
                        ' Ball Valve and Control Valve map to one shared Marathi name, so both
                        ' kinds of item show identically when the Marathi option is used.
                        displayName = "कंट्रोल व्हाल्व"
                    ElseIf itemName.Contains("Flush Valve") Then
                        displayName = "फ्लश व्हाल्व"
                    ElseIf itemName.Contains("Screen Filter") Or itemName.Contains("Screen filter") Then
                        displayName = "स्क्रीन फिल्टर"
                    ElseIf itemName.Contains("Sand Filter") Or itemName.Contains("Sand filter") Then
                        displayName = "सॅण्ड फिल्टर"
                    ElseIf itemName.Contains("Disc filter") Or itemName.Contains("Disc Filter") Then
                        displayName = "डिस्क फिल्टर"
                    ElseIf itemName.Contains("Portable Sprinkler") Then
                        displayName = "तुषार सिंचन सेट"
                    ElseIf itemName.Contains("HDPE Pipe") Then
                        displayName = "HDPE पाईप"
                    ElseIf itemName.Contains("PVC Pipe") Then
                        displayName = "पीव्हीसी पाईप"
                    ElseIf itemName.Contains("Emitter") Or itemName.Contains("Dripper") Then
                        ' "Emitting Pipe" contains neither "Emitter" nor "Dripper", so this
                        ' earlier test does not catch it and the inline-lateral branch below stays
                        ' reachable.
                        displayName = "ड्रीपर"
                    ElseIf itemName.Contains("Emitting Pipe") Then
                        displayName = "इनलाईन लॅटरल"
                    ElseIf itemName.Contains("Plain Lateral") Then
                        displayName = "प्लेन लॅटरल"
                    End If
                    dr("display_name") = displayName
                Next

                Dim commandBuilder As New OleDbCommandBuilder(da)
                da.UpdateCommand = commandBuilder.GetUpdateCommand()
                ' Only display_name was edited, so the generated UPDATE writes that column back
                ' for the rows changed in the loop.
                da.Update(dt)
            End Using

            con.Close()

        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "convertitemtodisplayname")
        Finally
            con.Close()
        End Try
    End Sub

    'Close with ESC key
    Private Sub frm_rate_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Escape does the same as clicking PictureBox3: it hides the add-company panel and
        ' re-enables Panel2. The panel state is reset even if it was already hidden.
        If e.KeyCode = Keys.Escape Then
            Panel_Add_Company.Visible = False
            Panel_Add_Company.SendToBack()
            Panel2.Enabled = True
        End If
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Panel_Add_Company.Visible = False
        Panel_Add_Company.SendToBack()
        Panel2.Enabled = True
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Panel2 is disabled while the panel is open so that only the panel takes input. The close
        ' picture box, Escape and the add button each re-enable it.
        Panel2.Enabled = False
        ' Centres the panel on the form. The "/" operator gives a Double that is converted to
        ' Integer on assignment: for example, a form height of 600 and a panel height of 300 give
        ' Top 150.
        Panel_Add_Company.Top = (Me.Height - Panel_Add_Company.Height) / 2
        Panel_Add_Company.Left = (Me.Width - Panel_Add_Company.Width) / 2
        Panel_Add_Company.Visible = True
        Panel_Add_Company.BringToFront()
        Panel_Add_Company.Enabled = True
        TextBox1.Focus()
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox2.SelectedIndexChanged
        ' Rebuilds the category lists for the newly selected company, then hides the grid and the
        ' two item buttons.
        ShowCompanyItems()
        Me.DataGridView1.Visible = False
        Me.Btn_DeleteItem_Size.Visible = False

        Me.Btn_AddReadyItems.Visible = False

    End Sub

    ''' <summary>
    ''' Declared as a Function with no return type and no Return statement, so it returns Nothing;
    ''' it is used only for its effect on the form's lists, labels and row fields.
    ''' </summary>
    Public Function ShowCompanyItems()
        ListBox_allItems.Items.Clear()
        ListBox_drip.Items.Clear()
        ListBox_sprinkler.Items.Clear()
        ListBox_microsp.Items.Clear()
        ListBox_minisp.Items.Clear()
        ListBox_raingun.Items.Clear()
        ListBox_HDPE.Items.Clear()
        ListBox_PVC.Items.Clear()
        ListBox_motor.Items.Clear()
        ListBox_powertiller.Items.Clear()
        ListBox_powerweeder.Items.Clear()
        ListBox_SprayPump.Items.Clear()
        ListBox_tokenyantra.Items.Clear()
        ListBox_kuttiyantra.Items.Clear()
        ListBox_Chafcutter.Items.Clear()
        ListBox_other.Items.Clear()


        ' The grid is emptied together with the lists, so no rows from the previously selected
        ' company remain.
        Me.DataGridView1.Rows.Clear()


        ' Reads ListBox2's selection late-bound, so running this with no selected item throws
        ' here, before any list is refilled.
        Dim CompNo As String = ListBox2.SelectedItem.value
        Dim CompName As String = ListBox2.SelectedItem.text


        Label4.Text = CompName
        Label12.Text = CompName

        '-------- all items -------

        Dim findItems As String = "comp_sr=" & CompNo
        ' Filters the in-memory defaultItemTransTable rather than the database, so the lists
        ' reflect the table as it was last loaded. The matched row arrays are kept in form-level
        ' fields, which always hold the results for the most recently shown company.
        foundAllItemsRows = defaultItemTransTable.Select(findItems)

        ' The count covers every item of the company, including items whose set types match none
        ' of the category lists below.
        Label13.Text = foundAllItemsRows.Length

        For Each foundRow In foundAllItemsRows
            Me.ListBox_allItems.Items.Add(New ListItem(foundRow("item_name"), foundRow("Sr_No")))
        Next

        '------ drip items ----
        Dim finddripItems As String = "comp_sr=" & CompNo & " and set_type='Drip'"
        ' Every category list shares this sort, so items appear in ascending Bill_seq order. The
        ' all-items list above is built without a sort order.
        Dim findOrderBy As String = "Bill_seq ASC" ' Use "DESC" for descending order

        ' The first five categories filter on set_type with English values, and the rest filter on
        ' m_set_type with Marathi values. One item can therefore appear in two category lists, for
        ' example Drip and HDPE.
        foundDripItemsRows = defaultItemTransTable.Select(finddripItems, findOrderBy)
        For Each foundRow In foundDripItemsRows
            Me.ListBox_drip.Items.Add(New ListItem(foundRow("item_name"), foundRow("Sr_No")))
        Next

        '------ sprinkler items ----
        Dim findsprinklerItems As String = "comp_sr=" & CompNo & " and set_type='Sprinkler'"
        foundSprinklerItemsRows = defaultItemTransTable.Select(findsprinklerItems, findOrderBy)
        For Each foundRow In foundSprinklerItemsRows
            Me.ListBox_sprinkler.Items.Add(New ListItem(foundRow("item_name"), foundRow("Sr_No")))
        Next

        '------ microsp items ----
        Dim findmicrospItems As String = "comp_sr=" & CompNo & " and set_type='Micro-Sprinkler'"
        foundMicroSPItemsRows = defaultItemTransTable.Select(findmicrospItems, findOrderBy)
        For Each foundRow In foundMicroSPItemsRows
            Me.ListBox_microsp.Items.Add(New ListItem(foundRow("item_name"), foundRow("Sr_No")))
        Next

        '------ minisp items ----
        Dim findminispItems As String = "comp_sr=" & CompNo & " and set_type='Mini-Sprinkler'"
        foundMiniSPItemsRows = defaultItemTransTable.Select(findminispItems, findOrderBy)
        For Each foundRow In foundMiniSPItemsRows
            Me.ListBox_minisp.Items.Add(New ListItem(foundRow("item_name"), foundRow("Sr_No")))
        Next

        '------ rain gun items ----
        Dim findrainGunItems As String = "comp_sr=" & CompNo & " and set_type='Rain-Gun'"
        foundRainGunItemsRows = defaultItemTransTable.Select(findrainGunItems, findOrderBy)
        For Each foundRow In foundRainGunItemsRows
            Me.ListBox_raingun.Items.Add(New ListItem(foundRow("item_name"), foundRow("Sr_No")))
        Next

        '------ HDPE items ----
        Dim findHDPEItems As String = "comp_sr=" & CompNo & " and m_set_type='एचडीपीई पाईप'"
        foundHDPEItemsRows = defaultItemTransTable.Select(findHDPEItems, findOrderBy)
        For Each foundRow In foundHDPEItemsRows
            Me.ListBox_HDPE.Items.Add(New ListItem(foundRow("item_name"), foundRow("Sr_No")))
        Next

        '------ PVC items ----
        Dim findPVCItems As String = "comp_sr=" & CompNo & " and m_set_type='पिव्हीसी पाईप'"
        foundPVCItemsRows = defaultItemTransTable.Select(findPVCItems, findOrderBy)
        For Each foundRow In foundPVCItemsRows
            Me.ListBox_PVC.Items.Add(New ListItem(foundRow("item_name"), foundRow("Sr_No")))
        Next

        '------ Motor items ----
        Dim findMotorItems As String = "comp_sr=" & CompNo & " and m_set_type='मोटर पंप'"
        foundMotorItemsRows = defaultItemTransTable.Select(findMotorItems, findOrderBy)
        For Each foundRow In foundMotorItemsRows
            Me.ListBox_motor.Items.Add(New ListItem(foundRow("item_name"), foundRow("Sr_No")))
        Next

        '------ Powertiller items ----
        Dim findPowertillerItems As String = "comp_sr=" & CompNo & " and m_set_type='पॉवर टिलर'"
        foundPowertillerItemsRows = defaultItemTransTable.Select(findPowertillerItems, findOrderBy)
        For Each foundRow In foundPowertillerItemsRows
            Me.ListBox_powertiller.Items.Add(New ListItem(foundRow("item_name"), foundRow("Sr_No")))
        Next

        '------ Powerviders items ----
        Dim findPowerviderItems As String = "comp_sr=" & CompNo & " and m_set_type='पॉवर विडर'"
        foundPowerviderItemsRows = defaultItemTransTable.Select(findPowerviderItems, findOrderBy)
        For Each foundRow In foundPowerviderItemsRows
            Me.ListBox_powerweeder.Items.Add(New ListItem(foundRow("item_name"), foundRow("Sr_No")))
        Next

        '------ Spray Pump items ----
        Dim findSprayPumpItems As String = "comp_sr=" & CompNo & " and m_set_type='स्प्रे-पंप'"
        foundSprayPumpItemsRows = defaultItemTransTable.Select(findSprayPumpItems, findOrderBy)
        For Each foundRow In foundSprayPumpItemsRows
            Me.ListBox_SprayPump.Items.Add(New ListItem(foundRow("item_name"), foundRow("Sr_No")))
        Next


        '------ Tokenyantra items ----
        Dim findTokenyantraItems As String = "comp_sr=" & CompNo & " and m_set_type='टोकन यंत्र'"
        foundTokenyantraItemsRows = defaultItemTransTable.Select(findTokenyantraItems, findOrderBy)
        For Each foundRow In foundTokenyantraItemsRows
            Me.ListBox_tokenyantra.Items.Add(New ListItem(foundRow("item_name"), foundRow("Sr_No")))
        Next

        '------ puttiyantra items ----
        Dim findPuttiyantraItems As String = "comp_sr=" & CompNo & " and m_set_type='कुट्टी यंत्र'"
        foundPuttiyantraItemsRows = defaultItemTransTable.Select(findPuttiyantraItems, findOrderBy)
        For Each foundRow In foundPuttiyantraItemsRows
            Me.ListBox_kuttiyantra.Items.Add(New ListItem(foundRow("item_name"), foundRow("Sr_No")))
        Next

        '------ chafcutter items ----
        Dim findChafcutterItems As String = "comp_sr=" & CompNo & " and m_set_type='चाफ कटर'"
        foundChafcutterItemsRows = defaultItemTransTable.Select(findChafcutterItems, findOrderBy)
        For Each foundRow In foundChafcutterItemsRows
            Me.ListBox_Chafcutter.Items.Add(New ListItem(foundRow("item_name"), foundRow("Sr_No")))
        Next


        '------ other items ----
        Dim findOtherItems As String = "comp_sr=" & CompNo & " and m_set_type='इतर'"
        ' Only rows whose m_set_type exactly equals this value land in the other list. An item
        ' with an unlisted m_set_type appears only in the all-items list.
        foundOtherItemsRows = defaultItemTransTable.Select(findOtherItems, findOrderBy)
        For Each foundRow In foundOtherItemsRows
            Me.ListBox_other.Items.Add(New ListItem(foundRow("item_name"), foundRow("Sr_No")))
        Next


    End Function

End Class
