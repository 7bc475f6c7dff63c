' Lets the user remove an item from the company picked in ListBox2, open a centred add-item panel,
' and save that panel either as a new item or as an edit to an existing company item. Each handler
' opens the shared connection con, runs its OleDb commands and closes it in Finally. It then calls
' LoadAllCompanyRates and ShowCompanyItems so the lists show the new data. Label8.Text is the mode
' flag between the panel and the save handler: Button6 sets it to "Add New Item", and any other
' caption makes Button7 update instead of insert. Panel2 stays disabled while Panel_Add_Item is
' showing, and closing or saving the panel enables it again.
Partial Public Class frm_rate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Finds the selected item on the active tab, asks for confirmation, then removes the item's
    ''' company row and its company rate rows.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        'Delete item from company

        Dim sno As Integer
        Dim default_item_name As String
        Dim comp_sr As String

        ' A company must be chosen first, because its value becomes comp_sr in the rate delete
        ' below.
        If ListBox2.SelectedItem Is Nothing Then
            MsgBox("Please Select Company & Item to delete!!!")
            Exit Sub
        End If


        ' Each tab index from 0 to 15 has its own list box, and only the one whose index matches
        ' runs. The order of the checks does not matter, since index 15 and index 11 can never
        ' both match.
        If TabControl1.SelectedIndex = 0 Then
            If ListBox_allItems.SelectedItem Is Nothing Then
                MsgBox("Please Select Item to delete!!!")
                Exit Sub
            Else
                default_item_name = ListBox_allItems.SelectedItem.ToString()
                ' The list item's value is taken as the Sr_No of the default_item_trans row, and
                ' the same number is used as item_sr in default_rates_trans.
                sno = ListBox_allItems.SelectedItem.value
            End If
        End If

        If TabControl1.SelectedIndex = 1 Then
            If ListBox_drip.SelectedItem Is Nothing Then
                MsgBox("Please Select Item to delete!!!")
                Exit Sub
            Else
                default_item_name = ListBox_drip.SelectedItem.ToString()
                sno = ListBox_drip.SelectedItem.value
            End If
        End If

        If TabControl1.SelectedIndex = 2 Then
            If ListBox_sprinkler.SelectedItem Is Nothing Then
                MsgBox("Please Select Item to delete!!!")
                Exit Sub
            Else
                default_item_name = ListBox_sprinkler.SelectedItem.ToString()
                sno = ListBox_sprinkler.SelectedItem.value
            End If
        End If

        If TabControl1.SelectedIndex = 3 Then
            If ListBox_microsp.SelectedItem Is Nothing Then
                MsgBox("Please Select Item to delete!!!")
                Exit Sub
            Else
                default_item_name = ListBox_microsp.SelectedItem.ToString()
                sno = ListBox_microsp.SelectedItem.value
            End If
        End If

        If TabControl1.SelectedIndex = 4 Then
            If ListBox_minisp.SelectedItem Is Nothing Then
                MsgBox("Please Select Item to delete!!!")
                Exit Sub
            Else
                default_item_name = ListBox_minisp.SelectedItem.ToString()
                sno = ListBox_minisp.SelectedItem.value
            End If
        End If

        If TabControl1.SelectedIndex = 5 Then
            If ListBox_raingun.SelectedItem Is Nothing Then
                MsgBox("Please Select Item to delete!!!")
                Exit Sub
            Else
                default_item_name = ListBox_raingun.SelectedItem.ToString()
                sno = ListBox_raingun.SelectedItem.value
            End If
        End If

        If TabControl1.SelectedIndex = 6 Then
            If ListBox_HDPE.SelectedItem Is Nothing Then
                MsgBox("Please Select Item to delete!!!")
                Exit Sub
            Else
                default_item_name = ListBox_HDPE.SelectedItem.ToString()
                sno = ListBox_HDPE.SelectedItem.value
            End If
        End If

        If TabControl1.SelectedIndex = 7 Then
            If ListBox_PVC.SelectedItem Is Nothing Then
                MsgBox("Please Select Item to delete!!!")
                Exit Sub
            Else
                default_item_name = ListBox_PVC.SelectedItem.ToString()
                sno = ListBox_PVC.SelectedItem.value
            End If
        End If

        If TabControl1.SelectedIndex = 8 Then
            If ListBox_motor.SelectedItem Is Nothing Then
                MsgBox("Please Select Item to delete!!!")
                Exit Sub
            Else
                default_item_name = ListBox_motor.SelectedItem.ToString()
                sno = ListBox_motor.SelectedItem.value
            End If
        End If

        If TabControl1.SelectedIndex = 9 Then
            If ListBox_powertiller.SelectedItem Is Nothing Then
                MsgBox("Please Select Item to delete!!!")
                Exit Sub
            Else
                default_item_name = ListBox_powertiller.SelectedItem.ToString()
                sno = ListBox_powertiller.SelectedItem.value
            End If
        End If

        If TabControl1.SelectedIndex = 10 Then
            If ListBox_powerweeder.SelectedItem Is Nothing Then
                MsgBox("Please Select Item to delete!!!")
                Exit Sub
            Else
                default_item_name = ListBox_powerweeder.SelectedItem.ToString()
                sno = ListBox_powerweeder.SelectedItem.value
            End If
        End If

        If TabControl1.SelectedIndex = 15 Then
            If ListBox_SprayPump.SelectedItem Is Nothing Then
                MsgBox("Please Select Item to delete!!!")
                Exit Sub
            Else
                default_item_name = ListBox_SprayPump.SelectedItem.ToString()
                sno = ListBox_SprayPump.SelectedItem.value
            End If
        End If

        If TabControl1.SelectedIndex = 11 Then
            If ListBox_tokenyantra.SelectedItem Is Nothing Then
                MsgBox("Please Select Item to delete!!!")
                Exit Sub
            Else
                default_item_name = ListBox_tokenyantra.SelectedItem.ToString()
                sno = ListBox_tokenyantra.SelectedItem.value
            End If
        End If

        If TabControl1.SelectedIndex = 12 Then
            If ListBox_kuttiyantra.SelectedItem Is Nothing Then
                MsgBox("Please Select Item to delete!!!")
                Exit Sub
            Else
                default_item_name = ListBox_kuttiyantra.SelectedItem.ToString()
                sno = ListBox_kuttiyantra.SelectedItem.value
            End If
        End If

        If TabControl1.SelectedIndex = 13 Then
            If ListBox_Chafcutter.SelectedItem Is Nothing Then
                MsgBox("Please Select Item to delete!!!")
                Exit Sub
            Else
                default_item_name = ListBox_Chafcutter.SelectedItem.ToString()
                sno = ListBox_Chafcutter.SelectedItem.value
            End If
        End If

        If TabControl1.SelectedIndex = 14 Then
            If ListBox_other.SelectedItem Is Nothing Then
                MsgBox("Please Select Item to delete!!!")
                Exit Sub
            Else
                default_item_name = ListBox_other.SelectedItem.ToString()
                sno = ListBox_other.SelectedItem.value
            End If
        End If

        ' ListBox2 items carry the company serial in value and its name in text, and the same
        ' pattern is used in Button6 and Button7.
        comp_sr = ListBox2.SelectedItem.value

        ' Nothing is deleted unless the user answers Yes. The dialog shows the item's display
        ' text, not its serial.
        Dim response As DialogResult = MessageBox.Show("Are you sure you want to delete '" & default_item_name & "'", "Confirm Deletion", MessageBoxButtons.YesNo, MessageBoxIcon.Question)


        If response = DialogResult.Yes Then

            Try
                con.Open()

                'delete from default_item_trans
                Dim cn As String = "delete FROM default_item_trans where Sr_No=" & sno
                ' Only the company-specific row is removed, and default_item_master keeps its
                ' entry. A later add that uses the same item_name will find that entry and reuse
                ' its Sr_No.
                Dim co As OleDb.OleDbCommand = New OleDb.OleDbCommand(cn, con)
                co.ExecuteNonQuery()

                'delete from default_rates_trans
                Dim cn0 As String = "delete FROM default_rates_trans where comp_sr=" & comp_sr & " and item_sr=" & sno
                ' Removes every rate row for this company and item pair, so no rates are left for
                ' an item the company no longer lists.
                Dim co0 As OleDb.OleDbCommand = New OleDb.OleDbCommand(cn0, con)
                co0.ExecuteNonQuery()

            Catch ex As Exception
                MessageBox.Show("Error: " & ex.Message)
            Finally
                ' Closing in Finally means the next handler can call con.Open again even if a
                ' delete failed.
                con.Close()
            End Try

            ' The refresh runs after the Try block, so the lists are reloaded whether the deletes
            ' succeeded or not.
            LoadAllCompanyRates()

            ShowCompanyItems()

        End If

    End Sub


    ''' <summary>
    ''' Prepares and shows Panel_Add_Item in add mode for the selected company. Button7 does the
    ''' actual saving.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        'add item to company
        If ListBox2.SelectedItem Is Nothing Then
            MsgBox("Please Select Company to Add Item")
        Else

            ' Reloads the rate data before the panel opens, so the lists match the database.
            LoadAllCompanyRates()

            ComboBox1.Enabled = True
            ' This caption is the mode flag that Button7 checks to choose between insert and
            ' update.
            Label8.Text = "Add New Item"
            Button7.Text = "Save Item"
            GroupBox4.Visible = True
            Label19.Visible = True
            ComboBox2.Visible = True

            ComboBox1.Text = ""
            ' The tab with the caption "सर्व" has no matching set type of its own, so the combo
            ' falls back to "ठिबक", which Button7 maps to "Drip". On any other tab the tab caption
            ' becomes the set type.
            If TabControl1.SelectedTab.Text = "सर्व" Then
                ComboBox2.Text = "ठिबक"
            Else
                ComboBox2.Text = TabControl1.SelectedTab.Text
            End If

            TextCML.Text = ""
            TextHSN.Text = ""
            TextBIS.Text = ""

            ' Shows the target company's name so the user can see which company the new item
            ' belongs to.
            lblAddItemCompName.Text = ListBox2.SelectedItem.text

            ' Disabling Panel2 keeps the main controls from being used while the add panel is
            ' open. PictureBox1 and a successful save enable it again.
            Panel2.Enabled = False

            ' Centres the panel in the form. For example, a form 600 high and a panel 300 high
            ' give Top = 150. The division returns a Double, which is rounded when it is stored as
            ' an Integer position.
            Panel_Add_Item.Top = (Me.Height - Panel_Add_Item.Height) / 2
            Panel_Add_Item.Left = (Me.Width - Panel_Add_Item.Width) / 2

            Panel_Add_Item.Visible = True
            Panel_Add_Item.BringToFront()

            Panel_Add_Item.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Closes the add panel without saving and gives control back to Panel2.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

        Panel_Add_Item.Visible = False
        Panel_Add_Item.SendToBack()
        Panel2.Enabled = True

    End Sub

    Private Sub PictureBox1_Click_1(sender As Object, e As EventArgs)

        Panel_Add_Item.Visible = False
        Panel_Add_Item.SendToBack()
        Panel2.Enabled = True

    End Sub

    ''' <summary>
    ''' Saves the panel. In add mode it makes sure the item exists in default_item_master and then
    ''' adds a default_item_trans row for the company. In any other mode it updates the display
    ''' name, CML, HSN and BIS of one default_item_trans row.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        'save item to company
        If ListBox2.SelectedItem Is Nothing Then
            MsgBox("Please Select Company to Add Item")
        Else
            Dim comp_sr As String
            Dim comp_name As String

            ' A display name is required in both modes, because it is also the last fallback for
            ' item_name.
            If txt_displayName.Text Is Nothing OrElse String.IsNullOrWhiteSpace(txt_displayName.Text) Then
                MsgBox("Please Enter Display Name!!!")

            Else
                Dim item_sr As Integer
                ' A set type is checked only in add mode, since the update never writes set_type.
                If Label8.Text = "Add New Item" Then
                    If ComboBox2.Text = "" Then
                        MsgBox("Please select Set Type!!!")
                        Exit Sub
                    End If
                End If
                comp_sr = ListBox2.SelectedItem.value
                comp_name = ListBox2.SelectedItem.text

                Dim item_name As String = ""
                ' Picking an existing item in the combo gives both its serial and its name. Typed
                ' text gives only a name, and the serial is then found or created below.
                If ComboBox1.SelectedItem IsNot Nothing Then
                    item_sr = CInt(ComboBox1.SelectedItem.Value)
                    item_name = ComboBox1.SelectedItem.text
                Else
                    item_name = ComboBox1.Text
                End If

                Dim display_name As String = txt_displayName.Text
                Dim hsn As String = TextHSN.Text
                Dim cml As String = TextCML.Text
                Dim bis As String = TextBIS.Text

                ' If the combo is left blank, the display name is also used as the master item
                ' name. For example, a display name of "Lateral 16mm" becomes item_name "Lateral
                ' 16mm".
                If Trim(item_name) = "" Then
                    item_name = display_name
                End If

                Try
                    con.Open()

                    ' The same caption set by Button6 chooses insert here. The update branch does
                    ' not hide or reset Label8.
                    If Label8.Text = "Add New Item" Then
                        'insert
                        Dim set_type As String = ""

                        ' Turns the Marathi set-type caption into the English code stored in
                        ' set_type. The caption itself is stored as m_set_type. A caption with no
                        ' matching case leaves set_type as an empty string.
                        Select Case ComboBox2.Text
                            Case "ठिबक"
                                set_type = "Drip"
                            Case "तुषार"
                                set_type = "Sprinkler"
                            Case "मायक्रो-स्प्रिंकलर"
                                set_type = "Micro-Sprinkler"
                            Case "मिनी-स्प्रिंकलर"
                                set_type = "Mini-Sprinkler"
                            Case "रेनगन", "रेन गन"
                                set_type = "Rain-Gun"
                            Case "एचडीपीई पाईप"
                                set_type = "HDPE-Pipe"
                            Case "पिव्हीसी पाईप"
                                set_type = "PVC-Pipe"
                            Case "मोटर पंप"
                                set_type = "Potor-Pump"
                            Case "पॉवर टिलर"
                                set_type = "Power-Tiller"
                            Case "पॉवर विडर"
                                set_type = "Power-Weeder"
                            Case "स्प्रे-पंप"
                                set_type = "SprayPump"
                            Case "टोकन यंत्र"
                                set_type = "Token-Yantra"
                            Case "कुट्टी यंत्र"
                                set_type = "Kutti-Yantra"
                            Case "चाफ कटर"
                                set_type = "Chaf-Cutter"
                            Case "इतर"
                                set_type = "Other"
                        End Select

                        '*****default_item_master*****
                        ' Check if item already exists
                        Dim checkItemMasterSql As String = "SELECT Sr_No FROM default_item_master WHERE item_name = @item_name"
                        ' The master row is looked up by exact item_name, so only one master entry
                        ' is kept per name, and every company that adds that name shares its
                        ' Sr_No.
                        Dim checkCmd As New OleDb.OleDbCommand(checkItemMasterSql, con)
                        checkCmd.Parameters.AddWithValue("@item_name", item_name)
                        Dim existingSr_No As Integer = -1

                        ' The Using block disposes of the reader before the next command runs on
                        ' the same open connection.
                        Using reader As OleDb.OleDbDataReader = checkCmd.ExecuteReader()

                            If reader.Read() Then
                                If Not reader.IsDBNull(0) Then
                                    existingSr_No = Convert.ToInt32(reader(0))
                                End If
                            End If
                        End Using

                        ' Any positive Sr_No found is reused. The -1 start value and a null Sr_No
                        ' both fall through to creating a new master row.
                        If existingSr_No > 0 Then
                            ' Item exists, use the existing Sr_No
                            item_sr = existingSr_No
                        Else
                            'Item does not exist, insert new Sr_No
                            Dim sqlMaxSrNo As String = "SELECT MAX(Sr_No) FROM default_item_master"
                            Dim cmdMaxSrNo As OleDb.OleDbCommand = New OleDb.OleDbCommand(sqlMaxSrNo, con)

                            Dim maxSrNosr_No As Object = cmdMaxSrNo.ExecuteScalar()

                            ' MAX returns DBNull on an empty table, so numbering starts at 1.
                            ' Otherwise it goes one past the highest serial: a highest Sr_No of 41
                            ' gives 42.
                            If IsDBNull(maxSrNosr_No) Then
                                item_sr = 1
                            Else
                                item_sr = Convert.ToInt32(maxSrNosr_No) + 1
                            End If

                            Dim sql As String = "INSERT INTO default_item_master (Sr_No, item_name, set_type, m_set_type, Bill_seq, HSN, BIS) VALUES (@Sr_No, @item_name, @set_type, @m_set_type, @Bill_seq, @HSN, @BIS)"

                            Dim cmd As OleDb.OleDbCommand = New OleDb.OleDbCommand(sql, con)

                            ' OleDb matches parameters by position, not by name, so these
                            ' AddWithValue calls must stay in the same order as the placeholders
                            ' in the INSERT.
                            cmd.Parameters.AddWithValue("@Sr_No", item_sr)
                            cmd.Parameters.AddWithValue("@item_name", item_name)
                            cmd.Parameters.AddWithValue("@set_type", set_type)
                            cmd.Parameters.AddWithValue("@m_set_type", ComboBox2.Text)
                            ' Bill_seq is always written as 1 for new items, both here and in the
                            ' trans insert.
                            cmd.Parameters.AddWithValue("@Bill_seq", 1)
                            cmd.Parameters.AddWithValue("@HSN", hsn)
                            cmd.Parameters.AddWithValue("@BIS", bis)

                            cmd.ExecuteNonQuery()
                        End If

                        '*****default_item_trans*****
                        Dim sqlMaxSrNoTran As String = "SELECT MAX(Sr_No) FROM default_item_trans"
                        ' The trans serial is found the same way as the master serial: DBNull
                        ' gives 1, otherwise MAX + 1.
                        Dim cmdMaxSrNoTran As OleDb.OleDbCommand = New OleDb.OleDbCommand(sqlMaxSrNoTran, con)

                        Dim maxSrNo As Object = cmdMaxSrNoTran.ExecuteScalar()
                        Dim trans_sr As Integer
                        If IsDBNull(maxSrNo) Then
                            trans_sr = 1
                        Else
                            trans_sr = Convert.ToInt32(maxSrNo) + 1
                        End If

                        ' The three serial numbers are put straight into the SQL text, while the
                        ' text columns are passed as parameters. Bill_seq is written as the
                        ' literal 1.
                        Dim sqlx As String = "INSERT INTO default_item_trans (Sr_No, itemMast_sr, comp_sr, company_name, item_name, display_name, CMLNo, HSN, set_type, m_set_type, Bill_seq, BIS) values (" & trans_sr & ", " & item_sr & ", " & comp_sr & ", @company_name, @item_name, @display_name, @CMLNo, @HSN, @set_type, @m_set_type, 1, @BIS)"
                        Dim cmdx As OleDb.OleDbCommand = New OleDb.OleDbCommand(sqlx, con)
                        ' Company name and the other text values are added in the same order as
                        ' their placeholders, because OleDb ignores the names.
                        cmdx.Parameters.AddWithValue("@company_name", If(comp_name, ""))
                        cmdx.Parameters.AddWithValue("@item_name", item_name)
                        cmdx.Parameters.AddWithValue("@display_name", display_name)
                        cmdx.Parameters.AddWithValue("@CMLNo", cml)
                        cmdx.Parameters.AddWithValue("@HSN", hsn)
                        cmdx.Parameters.AddWithValue("@set_type", set_type)
                        cmdx.Parameters.AddWithValue("@m_set_type", ComboBox2.Text)
                        cmdx.Parameters.AddWithValue("@BIS", bis)
                        cmdx.ExecuteNonQuery()

                    Else
                        'update
                        Dim sqlUpd As String = "Update default_item_trans set display_name = @display_name, CMLNo=@CMLNo, HSN=@HSN, BIS=@BIS where Sr_No=" & item_sr
                        ' Update mode edits the default_item_trans row whose Sr_No is item_sr,
                        ' which is taken from the ComboBox1 selection above. The four parameters
                        ' are added in the order their placeholders appear.
                        Dim cmdUpd As OleDb.OleDbCommand = New OleDb.OleDbCommand(sqlUpd, con)
                        cmdUpd.Parameters.AddWithValue("@display_name", display_name)
                        cmdUpd.Parameters.AddWithValue("@CMLNo", cml)
                        cmdUpd.Parameters.AddWithValue("@HSN", hsn)
                        cmdUpd.Parameters.AddWithValue("@BIS", bis)
                        cmdUpd.ExecuteNonQuery()

                    End If

                    ' The panel is hidden and Panel2 enabled only inside the Try, so a failed save
                    ' keeps the panel open with the user's input. The later Close in Finally is
                    ' harmless once the connection is already closed.
                    con.Close()

                    Panel_Add_Item.Visible = False
                    Panel_Add_Item.SendToBack()
                    Panel2.Enabled = True

                Catch ex As Exception
                    MessageBox.Show("Error: " & ex.Message)
                Finally
                    con.Close()
                End Try

                ' The lists are refreshed after every save attempt, whether it succeeded or not.
                LoadAllCompanyRates()
                ShowCompanyItems()

            End If

        End If

    End Sub

    Private Sub DataGridView1_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles DataGridView1.CellBeginEdit
        ' Removing the handler before adding it leaves exactly one subscription, so starting many
        ' edits does not make CellValueChanged run more than once per change. RemoveHandler does
        ' nothing if the handler is not attached.
        RemoveHandler DataGridView1.CellValueChanged, AddressOf DataGridView1_cellvaluechanged
        AddHandler DataGridView1.CellValueChanged, AddressOf DataGridView1_cellvaluechanged
    End Sub

End Class
