' Event handlers of the rates form that edit a company's items, their sized rates and some company
' fields in an OleDb database through the shared connection con. ListBox2 holds the chosen
' company, and a category list on each tab holds the chosen item. Most handlers read both
' selections, run parameterized commands, then reload with LoadAllCompanyRates and ShowMyRates or
' ShowCompanyItems so the grid and lists match the database. Each handler that touches the
' database opens con itself and closes it in Finally, and Open on an already open OleDbConnection
' throws. Overlay panels (item editor, sales engineer, short name) open by disabling Panel2 and
' bringing the panel forward, and close by the reverse steps.
Imports System.ComponentModel
Imports ListItem = MelreRia.frm_Bill.ListItem
Imports System.Data.OleDb
Imports System.Text
Partial Public Class frm_rate
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' This handler has no Handles clause, so it only saves while attached to CellValueChanged.
    ''' CellEndEdit and ShowMyRates detach it, so later value changes write nothing until it is
    ''' attached again.
    ''' </summary>
    Private Sub DataGridView1_cellvaluechanged(sender As Object, e As DataGridViewCellEventArgs)
        ' The category list is chosen by the tab's Tag string, not its index, so a Tag must equal
        ' one of these literals exactly, case included, for ListBox to be set.
        Dim currentTab As TabPage = TabControl1.SelectedTab
        Dim tab As String = currentTab.Tag
        Dim ListBox As ListBox
        Dim lst As Object
        If tab = "AllItems" Then
            ListBox = ListBox_allItems
            lst = ListBox_allItems.Items

        End If
        If tab = "Drip" Then
            ListBox = ListBox_drip
            lst = ListBox_drip.Items

        End If
        If tab = "Sprinkler" Then
            ListBox = ListBox_sprinkler
            lst = ListBox_sprinkler.Items

        End If
        If tab = "Micro-Sprinkler" Then
            ListBox = ListBox_microsp
            lst = ListBox_microsp.Items

        End If
        If tab = "Mini-Sprinkler" Then
            ListBox = ListBox_minisp
            lst = ListBox_minisp.Items

        End If
        If tab = "Rain-Gun" Then
            ListBox = ListBox_raingun
            lst = ListBox_raingun.Items

        End If
        If tab = "HDPE-Pipe" Then
            ListBox = ListBox_HDPE
            lst = ListBox_HDPE.Items

        End If
        If tab = "PVC-Pipe" Then
            ListBox = ListBox_PVC
            lst = ListBox_PVC.Items

        End If
        If tab = "MOTOR-Pump" Then
            ListBox = ListBox_motor
            lst = ListBox_motor.Items

        End If
        If tab = "Power-Tiller" Then
            ListBox = ListBox_powertiller
            lst = ListBox_powertiller.Items

        End If
        If tab = "Power-Weeder" Then
            ListBox = ListBox_powerweeder
            lst = ListBox_powerweeder.Items

        End If
        If tab = "SprayPump" Then
            ListBox = ListBox_SprayPump
            lst = ListBox_SprayPump.Items

        End If
        If tab = "Token-Yantra" Then
            ListBox = ListBox_tokenyantra
            lst = ListBox_tokenyantra.Items

        End If
        If tab = "Kutti-Yantra" Then
            ListBox = ListBox_kuttiyantra
            lst = ListBox_kuttiyantra.Items

        End If
        If tab = "Chaf-Cutter" Then
            ListBox = ListBox_Chafcutter
            lst = ListBox_Chafcutter.Items

        End If
        If tab = "Other" Then
            ListBox = ListBox_other
            lst = ListBox_other.Items

        End If


        ' Company is checked before item, so with neither selected only the company message shows;
        ' nothing is written or reloaded when either check fails.
        If ListBox2.SelectedItem Is Nothing Then
            MsgBox("Please Select Company to Add Item")
        ElseIf ListBox.SelectedItem Is Nothing Then
            MsgBox("Please Select Item to Add Rates")
        Else
            Try
                ' The selected entries are read late-bound, so they must expose Value and text
                ' members; comp_sr and item_sr become the links of a newly inserted rate row.
                Dim comp_sr = ListBox2.SelectedItem.Value ' Get the value of the selected item.
                Dim comp_name = ListBox2.SelectedItem.text
                Dim item_sr = ListBox.SelectedItem.Value ' Get the value of the selected item.
                Dim item_name = ListBox.SelectedItem.text
                Dim str1 As Object
                ' Column 0 holds the row's Sr_No. A row typed into the grid's new-row line has no
                ' value there, which picks the insert branch below, while an existing row carries
                ' its key and is updated in place.
                str1 = DataGridView1.Item(0, e.RowIndex).Value
                ' The values as edited: on Mono, a new row's Value still reads blank while its first
                ' edit is being saved.
                Dim size As Object = Trim(DataGridView1.Item(2, e.RowIndex).EditedFormattedValue)
                ' Val reads the leading number and ignores the rest, so "12.5 kg" gives 12.5 and a
                ' blank or non-numeric cell gives 0 instead of an error; size and CML are kept as
                ' text.
                Dim rate As Double = Val(DataGridView1.Item(3, e.RowIndex).EditedFormattedValue)
                Dim cml As Object = DataGridView1.Item(6, e.RowIndex).EditedFormattedValue
                Dim sale_rate As Double = Val(DataGridView1.Item(4, e.RowIndex).EditedFormattedValue)
                Dim gst As Double = Val(DataGridView1.Item(5, e.RowIndex).EditedFormattedValue)

                ' Opening only after the cell values are read keeps con open for just the one
                ' command, and the Finally below closes it even when the command throws.
                con.Open()

                If str1 Is Nothing Then
                    ' OleDb binds ? placeholders by position, so the AddWithValue calls must
                    ' follow this statement's column order; the @ names are labels only. Prefixing
                    ' "" turns a Nothing cell into an empty string before it is bound.
                    Dim str As String = "insert into default_rates_trans(comp_sr, item_sr, item_name, item_size, rate, sale_rate, gst, company_name, CMLNo) values (?, ?, ?, ?, ?, ?, ?, ?, ?)"
                    Dim cmd As OleDbCommand
                    cmd = New OleDbCommand(str, con)
                    cmd.Parameters.AddWithValue("@comp_sr", comp_sr)
                    cmd.Parameters.AddWithValue("@item_sr", item_sr)
                    cmd.Parameters.AddWithValue("@item_name", "" & item_name)
                    cmd.Parameters.AddWithValue("@item_size", "" & size)
                    cmd.Parameters.AddWithValue("@rate", rate)
                    cmd.Parameters.AddWithValue("@sale_rate", sale_rate)
                    cmd.Parameters.AddWithValue("@gst", gst)
                    cmd.Parameters.AddWithValue("@company_name", "" & comp_name)
                    cmd.Parameters.AddWithValue("@CMLNo", "" & cml)
                    cmd.ExecuteNonQuery()
                Else
                    ' An update changes only size, rates, GST and CML; the company and item links
                    ' stay as first inserted, and Sr_No, added last, fills the last placeholder.
                    Dim str As String = "update default_rates_trans set item_size=?, rate=?, sale_rate=?, gst=?, CMLNo=? where Sr_No=?"
                    Dim cmd As OleDbCommand
                    cmd = New OleDbCommand(str, con)
                    cmd.Parameters.AddWithValue("@item_size", "" & size)
                    cmd.Parameters.AddWithValue("@rate", rate)
                    cmd.Parameters.AddWithValue("@sale_rate", sale_rate)
                    cmd.Parameters.AddWithValue("@gst", gst)
                    cmd.Parameters.AddWithValue("@CMLNo", "" & cml)
                    cmd.Parameters.AddWithValue("@Sr_No", str1)
                    cmd.ExecuteNonQuery()
                End If
            Catch ex As Exception
                MessageBox.Show("Error: " & ex.Message, Me.Text)
            Finally
                con.Close()
            End Try
            ' The reload runs after the Try, so the grid shows the database state even when the
            ' write failed. It waits until the grid has finished the edit and the move (Enter, Tab,
            ' a click) that ended it: clearing the grid in the middle of them breaks the grid.
            BeginInvoke(New MethodInvoker(Sub()
                                              ' The same reload pair, in the same order, follows
                                              ' the delete and the GST reset, so every write path
                                              ' rebuilds the grid the same way.
                                              LoadAllCompanyRates()
                                              ShowMyRates()
                                          End Sub))
        End If

    End Sub

    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        ' Removing a handler that is not attached does nothing, so this runs harmlessly at every
        ' end of edit; a committed edit raises CellValueChanged before CellEndEdit, so the save
        ' still runs first.
        RemoveHandler DataGridView1.CellValueChanged, AddressOf DataGridView1_cellvaluechanged
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs)
        ' No Handles clause, so this runs only while attached with AddHandler; it copies the
        ' chosen combo entry's text as the item's display name.
        txt_displayName.Text = ComboBox1.SelectedItem.text

    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closes the item editor opened by Button5_Click and re-enables Panel2, which that handler
        ' disabled while the editor was open.
        Panel_Add_Item.Visible = False
        Panel_Add_Item.SendToBack()
        Panel2.Enabled = True

    End Sub

    ''' <summary>
    ''' Opens the item editor in edit mode for the company in ListBox2 and the item chosen on the
    ''' current tab, filling it from defaultItemTransTable without touching the database.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim selectedItem As String

        ' Validate list selection based on the active tab
        If ListBox2.SelectedItem Is Nothing Then
            MsgBox("Please Select Company & Item to edit!!!")

        Else
            ' Here the list is picked by tab index, unlike the Tag lookup in the grid handler; a
            ' list with no selection exits before the editor opens.
            If TabControl1.SelectedIndex = 0 Then
                If ListBox_allItems.SelectedItem Is Nothing Then
                    MsgBox("Please Select Item to edit!!!")
                    Exit Sub
                End If
                ' ToString of the selected entry serves as the item name, both as ComboBox1's text
                ' and in the item_name lookup further down.
                selectedItem = ListBox_allItems.SelectedItem.ToString()
            End If
            If TabControl1.SelectedIndex = 1 Then
                If ListBox_drip.SelectedItem Is Nothing Then
                    MsgBox("Please Select Item to edit!!!")
                    Exit Sub
                End If
                selectedItem = ListBox_drip.SelectedItem.ToString()
            End If
            If TabControl1.SelectedIndex = 2 Then
                If ListBox_sprinkler.SelectedItem Is Nothing Then
                    MsgBox("Please Select Item to edit!!!")
                    Exit Sub
                End If
                selectedItem = ListBox_sprinkler.SelectedItem.ToString()
            End If

            If TabControl1.SelectedIndex = 3 Then
                If ListBox_microsp.SelectedItem Is Nothing Then
                    MsgBox("Please Select Item to edit!!!")
                    Exit Sub
                End If
                selectedItem = ListBox_microsp.SelectedItem.ToString()
            End If

            If TabControl1.SelectedIndex = 4 Then
                If ListBox_minisp.SelectedItem Is Nothing Then
                    MsgBox("Please Select Item to edit!!!")
                    Exit Sub
                End If
                selectedItem = ListBox_minisp.SelectedItem.ToString()
            End If


            If TabControl1.SelectedIndex = 5 Then
                If ListBox_raingun.SelectedItem Is Nothing Then
                    MsgBox("Please Select Item to edit!!!")
                    Exit Sub
                End If
                selectedItem = ListBox_raingun.SelectedItem.ToString()
            End If


            If TabControl1.SelectedIndex = 6 Then
                If ListBox_HDPE.SelectedItem Is Nothing Then
                    MsgBox("Please Select Item to edit!!!")
                    Exit Sub
                End If
                selectedItem = ListBox_HDPE.SelectedItem.ToString()
            End If

            If TabControl1.SelectedIndex = 7 Then
                If ListBox_PVC.SelectedItem Is Nothing Then
                    MsgBox("Please Select Item to edit!!!")
                    Exit Sub
                End If
                selectedItem = ListBox_PVC.SelectedItem.ToString()
            End If

            If TabControl1.SelectedIndex = 8 Then
                If ListBox_motor.SelectedItem Is Nothing Then
                    MsgBox("Please Select Item to edit!!!")
                    Exit Sub
                End If
                selectedItem = ListBox_motor.SelectedItem.ToString()
            End If

            If TabControl1.SelectedIndex = 9 Then
                If ListBox_powertiller.SelectedItem Is Nothing Then
                    MsgBox("Please Select Item to edit!!!")
                    Exit Sub

                End If
                selectedItem = ListBox_powertiller.SelectedItem.ToString()
            End If

            If TabControl1.SelectedIndex = 10 Then
                If ListBox_powerweeder.SelectedItem Is Nothing Then
                    MsgBox("Please Select Item to edit!!!")
                    Exit Sub

                End If
                selectedItem = ListBox_powerweeder.SelectedItem.ToString()
            End If

            If TabControl1.SelectedIndex = 15 Then
                If ListBox_SprayPump.SelectedItem Is Nothing Then
                    MsgBox("Please Select Item to edit!!!")
                    Exit Sub

                End If
                selectedItem = ListBox_SprayPump.SelectedItem.ToString()
            End If

            If TabControl1.SelectedIndex = 11 Then
                If ListBox_tokenyantra.SelectedItem Is Nothing Then
                    MsgBox("Please Select Item to edit!!!")
                    Exit Sub

                End If
                selectedItem = ListBox_tokenyantra.SelectedItem.ToString()
            End If

            If TabControl1.SelectedIndex = 12 Then
                If ListBox_kuttiyantra.SelectedItem Is Nothing Then
                    MsgBox("Please Select Item to edit!!!")
                    Exit Sub

                End If
                selectedItem = ListBox_kuttiyantra.SelectedItem.ToString()
            End If

            If TabControl1.SelectedIndex = 13 Then
                If ListBox_Chafcutter.SelectedItem Is Nothing Then
                    MsgBox("Please Select Item to edit!!!")
                    Exit Sub

                End If
                selectedItem = ListBox_Chafcutter.SelectedItem.ToString()
            End If

            If TabControl1.SelectedIndex = 14 Then
                If ListBox_other.SelectedItem Is Nothing Then
                    MsgBox("Please Select Item to edit!!!")
                    Exit Sub

                End If
                selectedItem = ListBox_other.SelectedItem.ToString()
            End If

            ' Populate ComboBox1 with the items of the selected company
            ComboBox1.Items.Clear()

            Dim cr As String = ListBox2.SelectedItem.value
            Dim comp_name As String = ListBox2.SelectedItem.text

            Dim query As String
            If TabControl1.SelectedIndex = 0 Then

                ' The filter is a DataTable.Select expression, not SQL. The all-items tab keeps
                ' every item of the company; other tabs keep only rows whose m_set_type equals the
                ' tab's text, e.g. comp_sr = 7 AND m_set_type = 'Drip' for company 7 on a tab
                ' titled Drip.
                query = "comp_sr=" & cr
            Else
                query = "comp_sr = " & cr & " AND m_set_type = '" & TabControl1.SelectedTab.Text & "'"

            End If
            ' foundAllItemsRows is a form field, so these rows stay available to other handlers
            ' after this one returns.
            foundAllItemsRows = defaultItemTransTable.Select(query)

            For Each row As DataRow In foundAllItemsRows
                ' Each combo entry pairs the item name with its Sr_No in default_item_trans.
                ComboBox1.Items.Add(New ListItem(row("item_name"), CInt(row("Sr_No"))))
            Next

            ' Set text and enable the ComboBox
            ComboBox1.Text = selectedItem
            ' The combo shows the chosen item but is disabled, so the item cannot be switched in
            ' edit mode even though its list holds the company's other items.
            ComboBox1.Enabled = False
            ' Update UI
            Label8.Text = "Edit Item"
            ' Button7's caption and Label8 mark edit mode. The CML, HSN and BIS boxes are cleared
            ' first, so when no row matches below they stay blank instead of showing an earlier
            ' item's codes.
            Button7.Text = "Save Item"
            TextCML.Text = ""
            TextHSN.Text = ""
            TextBIS.Text = ""
            Label19.Visible = False
            ComboBox2.Visible = False
            lblAddItemCompName.Text = ListBox2.SelectedItem.text

            ' Display details for the selected company and item
            Dim CompName As String = lblAddItemCompName.Text
            ' Replace doubles each single quote so a name such as Men's Kit stays inside the
            ' quoted literal ('Men''s Kit'); the row is found by item name and company name, not
            ' by Sr_No.
            Dim foundRows() As DataRow = defaultItemTransTable.Select("item_name = '" & Replace(selectedItem, "'", "''") & "' and company_name='" & Replace(CompName, "'", "''") & "'")

            ' With no match, the display name keeps whatever text it held before while the code
            ' boxes stay blank.
            If foundRows.Length > 0 Then
                ' Assuming there's only one item with the given name and company name
                Dim RowEdit As DataRow = foundRows(0)

                ' Display details for the selected item
                txt_displayName.Text = RowEdit("display_name").ToString()

                ' Handle the CMLNo field separately
                If RowEdit("CMLNo") IsNot DBNull.Value Then
                    TextCML.Text = RowEdit("CMLNo").ToString()
                Else
                    TextCML.Text = String.Empty ' Handle DBNull case if necessary
                End If
                ' Handle the HSN field separately
                If RowEdit("HSN") IsNot DBNull.Value Then
                    TextHSN.Text = RowEdit("HSN").ToString()
                Else
                    TextHSN.Text = String.Empty ' Handle DBNull case if necessary
                End If
                ' Handle the BIS field separately
                If RowEdit("BIS") IsNot DBNull.Value Then
                    TextBIS.Text = RowEdit("BIS").ToString()
                Else
                    TextBIS.Text = String.Empty ' Handle DBNull case if necessary
                End If

            End If

            ' Show the panel
            Panel2.Enabled = False
            ' "/" yields a Double that the assignment rounds to an Integer: a form 701 high and a
            ' panel 300 high give 401 / 2 = 200.5, which rounds to 200 (banker's rounding to
            ' even). Only Top is set; Left stays as designed.
            Panel_Add_Item.Top = (Me.Height - Panel_Add_Item.Height) / 2
            Panel_Add_Item.Visible = True
            Panel_Add_Item.BringToFront()
            Panel_Add_Item.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Each category list refreshes the grid when its selection changes; clearing a selection
    ''' raises this event too, so ShowMyRates also runs with nothing selected.
    ''' </summary>
    Private Sub ListBox_drip_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_drip.SelectedIndexChanged
        ShowMyRates()
    End Sub

    Private Sub ListBox_sprinkler_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_sprinkler.SelectedIndexChanged
        ShowMyRates()
    End Sub

    Private Sub ListBox_microsp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_microsp.SelectedIndexChanged
        ShowMyRates()
    End Sub

    Private Sub ListBox_minisp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_minisp.SelectedIndexChanged
        ShowMyRates()
    End Sub

    Private Sub ListBox_raingun_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_raingun.SelectedIndexChanged
        ShowMyRates()
    End Sub

    ''' <summary>
    ''' One handler serves the remaining ten lists; sender is not read.
    ''' </summary>
    Private Sub ItemListBoxes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_HDPE.SelectedIndexChanged, ListBox_PVC.SelectedIndexChanged, ListBox_motor.SelectedIndexChanged, ListBox_powertiller.SelectedIndexChanged, ListBox_powerweeder.SelectedIndexChanged, ListBox_SprayPump.SelectedIndexChanged, ListBox_tokenyantra.SelectedIndexChanged, ListBox_kuttiyantra.SelectedIndexChanged, ListBox_Chafcutter.SelectedIndexChanged, ListBox_other.SelectedIndexChanged
        ShowMyRates()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Button8 and Button9 differ only in the sign passed to ShiftItems, -1 here and +1 there.
        ShiftItems(-1)
    End Sub

    Private Sub ListBox_allItems_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_allItems.SelectedIndexChanged
        ShowMyRates()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ShiftItems(+1)
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged

        ' Setting SelectedItem to Nothing raises SelectedIndexChanged on every list that had a
        ' selection, so ShowMyRates may run several times during a tab change; ListBox_allItems
        ' keeps its selection.
        ListBox_drip.SelectedItem = Nothing
        ListBox_sprinkler.SelectedItem = Nothing
        ListBox_microsp.SelectedItem = Nothing
        ListBox_minisp.SelectedItem = Nothing
        ListBox_raingun.SelectedItem = Nothing
        ListBox_HDPE.SelectedItem = Nothing
        ListBox_PVC.SelectedItem = Nothing
        ListBox_motor.SelectedItem = Nothing
        ListBox_powertiller.SelectedItem = Nothing
        ListBox_powerweeder.SelectedItem = Nothing
        ListBox_SprayPump.SelectedItem = Nothing
        ListBox_tokenyantra.SelectedItem = Nothing
        ListBox_kuttiyantra.SelectedItem = Nothing
        ListBox_Chafcutter.SelectedItem = Nothing
        ListBox_other.SelectedItem = Nothing
        Dim currentTab As TabPage = TabControl1.SelectedTab
        Dim tab As String = currentTab.Tag
        ' The ready-items import filters by the tab's text as m_set_type, and the all-items tab
        ' hides it along with the shift panel.
        If tab = "AllItems" Then
            Panel_Shift_items.Visible = False
            Btn_AddReadyItems.Visible = False

        Else
            Panel_Shift_items.Visible = True
            Btn_AddReadyItems.Visible = True
        End If

        ' Disabled after every tab change, whichever tab is chosen, even right after being made
        ' visible.
        Panel_Shift_items.Enabled = False
    End Sub

    ''' <summary>
    ''' Opens the sales engineer panel for the company in ListBox2, filling the name from
    ''' default_company_trans.SalesEng and the picture from appPath\&lt;name&gt;\Sign.jpg.
    ''' </summary>
    Private Sub Cmd_SalesEng_Click(sender As Object, e As EventArgs) Handles Cmd_SalesEng.Click
        If ListBox2.SelectedItem Is Nothing Then
            MsgBox("Please Select Company !!!")
        Else
            ' TextBox2 receives the company entry's ToString text.
            TextBox2.Text = ListBox2.SelectedItem.ToString
            Dim cr As String = ListBox2.SelectedItem.value


            Try
                Dim sqlQuery As String = "SELECT SalesEng FROM default_company_trans WHERE Sr_No = @selectedValue"
                con.Open()
                Using cmd As New OleDbCommand(sqlQuery, con)
                    cmd.Parameters.AddWithValue("@selectedValue", cr)

                    ' ExecuteScalar returns Nothing when no company row matches and DBNull when
                    ' SalesEng is null; both clear the name and the picture.
                    Dim signature As Object = cmd.ExecuteScalar()

                    If signature IsNot Nothing AndAlso signature IsNot DBNull.Value Then


                        TextBox3.Text = signature.ToString()

                        Dim targetFileName As String = "Sign.jpg"
                        ' The stored name doubles as a folder under appPath, giving
                        ' appPath\<name>\Sign.jpg, the same path Cmd_AddSalesEng_Click writes.
                        Dim folderPath As String = IO.Path.Combine(appPath, TextBox3.Text)
                        ' When that folder is missing, PictureBox4 is cleared.
                        If IO.Directory.Exists(folderPath) Then
                            Dim imagePath As String = IO.Path.Combine(folderPath, targetFileName)

                            If IO.File.Exists(imagePath) Then

                                ' The old image is disposed only after the new one is assigned, so
                                ' the PictureBox never holds a disposed image, and the file kept
                                ' open by its Image.FromFile is released.
                                Dim oldImage As Image = PictureBox4.Image
                                PictureBox4.Image = Image.FromFile(imagePath)
                                If oldImage IsNot Nothing Then oldImage.Dispose()

                            Else
                                PictureBox4.Image = Nothing
                            End If
                        Else
                            PictureBox4.Image = Nothing
                        End If
                    Else
                        TextBox3.Text = ""
                        PictureBox4.Image = Nothing
                    End If

                    TextBox3.Focus()

                End Using
            Catch ex As Exception
                ' After a database error the panel still opens below, with whatever the boxes
                ' held.
                MessageBox.Show("Error: " & ex.Message, "Cmd_SalesEng_Click")
            Finally
                con.Close()
            End Try

            Panel2.Enabled = False
            ' Same centring as the item editor: vertical only, rounded from a Double.
            Panel1.Top = (Me.Height - Panel1.Height) / 2
            Panel1.Visible = True
            Panel1.BringToFront()
            Panel1.Enabled = True


        End If
    End Sub
    ''' <summary>
    ''' Lets the user pick a signature picture and shows it in PictureBox4; nothing is written until
    ''' Cmd_AddSalesEng_Click saves it.
    ''' </summary>
    Private Sub Cmd_Browse_Click(sender As Object, e As EventArgs) Handles Cmd_Browse.Click
        ' Create OpenFileDialog to let the user choose the image file
        Dim openFileDialog As New OpenFileDialog()
        ' A filter string is "description|patterns", with patterns split by semicolons, so this
        ' one entry covers jpg, png and bmp files.
        openFileDialog.Filter = "Image Files of Signature of Sales Engineer (*.jpg; *.png; *.bmp)|*.jpg; *.png; *.bmp"

        ' Check if the user selected a file
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            ' Get the selected file path
            Dim selectedFilePath As String = openFileDialog.FileName

            ' Display the selected image in a PictureBox
            PictureBox4.Image = Image.FromFile(selectedFilePath)

        End If
    End Sub

    ''' <summary>
    ''' No Handles clause, so this runs only while attached; it rewrites the CML number with ASCII
    ''' digits as it is typed.
    ''' </summary>
    Private Sub TextCML_TextChanged(sender As Object, e As EventArgs)
        ' Convert Devanagari numerals to English numerals
        Dim englishText As String = ConvertGoogleNumericToEnglish(TextCML.Text)
        ' Assigning Text raises TextChanged again, but that second pass finds nothing left to
        ' convert and assigns the same string, which raises no further event, so the recursion
        ' stops after one extra call.
        TextCML.Text = englishText

        ' Reset the cursor position to the end of the text
        TextCML.SelectionStart = TextCML.Text.Length
        ' The caret is moved to the end on every change, so typing in the middle of the text jumps
        ' the caret to the end.
        TextCML.SelectionLength = 0
    End Sub
    ''' <summary>
    ''' Same conversion and caret handling as TextCML_TextChanged, for the BIS number.
    ''' </summary>
    Private Sub TextBIS_TextChanged(sender As Object, e As EventArgs)
        ' Convert Devanagari numerals to English numerals
        Dim englishText As String = ConvertGoogleNumericToEnglish(TextBIS.Text)
        TextBIS.Text = englishText

        ' Reset the cursor position to the end of the text
        TextBIS.SelectionStart = TextBIS.Text.Length
        TextBIS.SelectionLength = 0
    End Sub

    ''' <summary>
    ''' Maps each Devanagari digit in the text to its ASCII digit, e.g. "CM/L-१२३" gives "CM/L-123";
    ''' other characters, ASCII digits included, pass through unchanged, and an empty string gives
    ''' an empty string.
    ''' </summary>
    Private Function ConvertGoogleNumericToEnglish(googleText As String) As String
        ' Build the English text
        Dim englishText As New StringBuilder()

        ' Char.IsDigit is true for decimal digits of any script, so digits from other scripts
        ' reach ConvertDigitToEnglish too and come back unchanged from its Case Else.
        For Each character As Char In googleText
            ' Check if the character is a digit
            If Char.IsDigit(character) Then
                ' Convert the digit to English numeral
                englishText.Append(ConvertDigitToEnglish(character))
            Else
                ' Keep non-digit characters as is
                englishText.Append(character)
            End If
        Next

        Return englishText.ToString()
    End Function

    Private Function ConvertDigitToEnglish(digit As Char) As String
        ' Each Case matches exactly one Devanagari digit, so their order does not matter.
        Select Case digit
            Case "०"c
                Return "0"
            Case "१"c
                Return "1"
            Case "२"c
                Return "2"
            Case "३"c
                Return "3"
            Case "४"c
                Return "4"
            Case "५"c
                Return "5"
            Case "६"c
                Return "6"
            Case "७"c
                Return "7"
            Case "८"c
                Return "8"
            Case "९"c
                Return "9"
            Case Else
                ' Return other characters as is
                Return digit.ToString()
        End Select
    End Function

    ''' <summary>
    ''' Same conversion and caret handling as TextCML_TextChanged, for the HSN code.
    ''' </summary>
    Private Sub TextHSN_TextChanged(sender As Object, e As EventArgs)
        ' Convert Devanagari numerals to English numerals
        Dim englishText As String = ConvertGoogleNumericToEnglish(TextHSN.Text)
        TextHSN.Text = englishText

        ' Reset the cursor position to the end of the text
        TextHSN.SelectionStart = TextHSN.Text.Length
        TextHSN.SelectionLength = 0
    End Sub

    ''' <summary>
    ''' Selects the ListBox1 entries whose text contains TextBox1's text, ignoring case by lowering
    ''' both sides.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Dim Query As String = TextBox1.Text.ToLower()
        ' Clearing first drops entries that no longer match. An empty box matches every entry,
        ' since any string contains "". In a single-selection list each SetSelected replaces the
        ' previous one, leaving only the last match selected.
        ListBox1.ClearSelected()
        For i = 0 To ListBox1.Items.Count - 1
            Dim Text As String = ListBox1.Items(i).ToString.ToLower()

            If Text.Contains(Query) Then
                ListBox1.SetSelected(i, True)
            End If
        Next
    End Sub

    Private Sub ListBox1_Click(sender As Object, e As EventArgs) Handles ListBox1.Click
        ' Clicking the list, or releasing a key in it, copies the selected text into the search
        ' box, which re-runs TextBox1_TextChanged and keeps that entry selected.
        TextBox1.Text = ListBox1.Text
    End Sub

    Private Sub ListBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles ListBox1.KeyUp
        TextBox1.Text = ListBox1.Text
    End Sub

    ''' <summary>
    ''' Deletes the grid's current rate row from default_rates_trans by the Sr_No in column 0, then
    ''' reloads.
    ''' </summary>
    Private Sub Btn_DeleteItem_Size_Click(sender As Object, e As EventArgs) Handles Btn_DeleteItem_Size.Click
        Try
            If DataGridView1.CurrentRow IsNot Nothing Then
                Dim rowIndex As Integer = DataGridView1.CurrentRow.Index
                Dim Sr_No As Object = DataGridView1.Item(0, rowIndex).Value
                con.Open()
                Dim str1 As String = "delete from default_rates_trans where Sr_No=?"

                Dim cmd As OleDbCommand

                cmd = New OleDbCommand(str1, con)
                cmd.Parameters.AddWithValue("@Sr_No", Sr_No)
                cmd.ExecuteNonQuery()
                ' Closing here and again in Finally is harmless, since Close on a closed
                ' OleDbConnection does nothing.
                con.Close()
            Else
                MessageBox.Show("No Item-size selected")
            End If
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, Me.Text)
        Finally
            con.Close()
        End Try
        ' The reload runs even after a failed delete, so the grid shows the database either way.
        LoadAllCompanyRates()
        ShowMyRates()

    End Sub

    ''' <summary>
    ''' Saves the name in TextBox3 as the company's SalesEng and the picture in PictureBox4 as
    ''' appPath\<name>\Sign.jpg, where Cmd_SalesEng_Click reads them back.
    ''' </summary>
    Private Sub Cmd_AddSalesEng_Click(sender As Object, e As EventArgs) Handles Cmd_AddSalesEng.Click
        Try
            con.Open()
            ' The name is saved even with no picture; parameters bind by position, SalesEng first,
            ' then Sr_No.
            Using cmd As New OleDbCommand("UPDATE default_company_trans SET SalesEng = ? WHERE Sr_No = ?", con)
                cmd.Parameters.AddWithValue("@SalesEng", TextBox3.Text)
                cmd.Parameters.AddWithValue("@Sr_No", ListBox2.SelectedItem.value)
                cmd.ExecuteNonQuery()
            End Using

            ' A picture is written only under a non-blank name, because the name becomes the
            ' folder; CreateDirectory does nothing when the folder exists, and Save overwrites an
            ' existing Sign.jpg.
            If PictureBox4.Image IsNot Nothing AndAlso TextBox3.Text.Trim <> "" Then
                ' A copy is shown and saved, because an image read by Image.FromFile keeps its
                ' file (possibly this very Sign.jpg) open.
                Dim shown As Image = PictureBox4.Image
                PictureBox4.Image = New Bitmap(shown)
                shown.Dispose()
                Dim folderPath As String = IO.Path.Combine(appPath, TextBox3.Text)
                IO.Directory.CreateDirectory(folderPath)
                PictureBox4.Image.Save(IO.Path.Combine(folderPath, "Sign.jpg"), Imaging.ImageFormat.Jpeg)
            End If

            ' The panel closes only when every step succeeded; an exception skips this call and
            ' leaves the panel open with its contents.
            PictureBox2_Click(sender, e)
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "Cmd_AddSalesEng_Click")
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' Hides the sales engineer panel and re-enables Panel2, undoing Cmd_SalesEng_Click.
        Panel1.Visible = False
        Panel1.SendToBack()
        Panel2.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows the selected company's Short_Name, which a bill covering several companies prints
    ''' instead of the full name.
    ''' </summary>
    Private Sub btnShort_Click(sender As Object, e As EventArgs) Handles btnShort.Click
        ' Returns before con is opened, so the panel never opens without a company.
        If ListBox2.SelectedItem Is Nothing Then
            MsgBox("Please Select Company !!!")
            Exit Sub
        End If
        Try
            con.Open()
            Using cmd As New OleDbCommand("SELECT Short_Name FROM default_company_trans WHERE Sr_No = ?", con)
                cmd.Parameters.AddWithValue("@Sr_No", ListBox2.SelectedItem.value)
                ' A missing row and an empty Short_Name both show as blank.
                TBShort.Text = "" & cmd.ExecuteScalar()
            End Using
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "btnShort_Click")
        Finally
            con.Close()
        End Try

        ' The panel also opens after a failed read, with TBShort still holding its earlier text.
        Panel2.Enabled = False
        PanelShort.Visible = True
        PanelShort.BringToFront()
        TBShort.Focus()
    End Sub

    ''' <summary>
    ''' Stores TBShort's trimmed text as the company's Short_Name and closes the panel; a blank box
    ''' stores an empty name, and a failure leaves the panel open because PictureBox7_Click is
    ''' skipped.
    ''' </summary>
    Private Sub btnSaveShortName_Click(sender As Object, e As EventArgs) Handles btnSaveShortName.Click
        Try
            con.Open()
            Using cmd As New OleDbCommand("UPDATE default_company_trans SET Short_Name = ? WHERE Sr_No = ?", con)
                cmd.Parameters.AddWithValue("@Short_Name", TBShort.Text.Trim)
                cmd.Parameters.AddWithValue("@Sr_No", ListBox2.SelectedItem.value)
                cmd.ExecuteNonQuery()
            End Using
            PictureBox7_Click(sender, e)
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "btnSaveShortName_Click")
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        ' Hides the short-name panel and re-enables Panel2, undoing btnShort_Click.
        PanelShort.Visible = False
        PanelShort.SendToBack()
        Panel2.Enabled = True
    End Sub

    ''' <summary>
    ''' Sets the GST of every rate of every company to 5%.
    ''' </summary>
    Private Sub BtnGST5_Click(sender As Object, e As EventArgs) Handles BtnGST5.Click
        Try
            con.Open()
            ' With no WHERE clause this one statement rewrites every row at once.
            Dim cmd As New OleDbCommand("update default_rates_trans set gst=?", con)
            cmd.Parameters.AddWithValue("@gst", 5)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, Me.Text)
        Finally
            con.Close()
        End Try
        ' The reload runs even if the update failed.
        LoadAllCompanyRates()
        ShowMyRates()
    End Sub

    ''' <summary>
    ''' Adds to the selected company the master's items of the current tab's set type (m_set_type
    ''' is the tab's text) with their master rates, as btnAddNewComp_Click's import does for all
    ''' items. Items the company already has are left out.
    ''' </summary>
    Private Sub Btn_AddReadyItems_Click(sender As Object, e As EventArgs) Handles Btn_AddReadyItems.Click
        If ListBox2.SelectedItem Is Nothing Then
            MsgBox("Please Select Company to Add Item")
            Exit Sub
        End If
        ' The company value is converted to Integer here, so it must be numeric.
        Dim comp_sr As Integer = ListBox2.SelectedItem.value
        Dim comp_name As String = ListBox2.SelectedItem.text

        Try
            con.Open()

            ' New Sr_No values are computed here rather than by the database: with a current
            ' maximum of 41 the first new item gets 42, and an empty table returns DBNull, so
            ' numbering starts at 1.
            Dim maxItem As Object = New OleDbCommand("SELECT MAX(Sr_No) FROM default_item_trans", con).ExecuteScalar
            Dim firstNew As Integer = If(IsDBNull(maxItem), 1, Convert.ToInt32(maxItem) + 1)

            ' The inner query takes distinct item names from the master rates of comp_sr = 1,
            ' joins them to default_item_master for set type and Bill_seq, keeps the current tab's
            ' m_set_type, and drops names the company already has in default_item_trans.
            Dim sql_item As String = "SELECT itmMst.Sr_No as itemMast_sr, drm.item_name as item_name, itmMst.set_type as set_type, itmMst.m_set_type as m_set_type, itmMst.Bill_seq as Bill_seq FROM (SELECT DISTINCT item_name FROM default_rates_master WHERE comp_sr = 1) drm INNER JOIN default_item_master itmMst ON drm.item_name = itmMst.item_name WHERE itmMst.m_set_type = ? AND drm.item_name NOT IN (SELECT item_name FROM default_item_trans WHERE comp_sr = ?)"
            Dim readyItems As New DataTable()
            Using da As New OleDbDataAdapter(sql_item, con)
                ' Parameters bind by position: m_set_type fills the first ?, comp_sr the second,
                ' matching their order in the query text.
                da.SelectCommand.Parameters.AddWithValue("@m_set_type", TabControl1.SelectedTab.Text)
                da.SelectCommand.Parameters.AddWithValue("@comp_sr", comp_sr)
                da.Fill(readyItems)
            End Using

            ' Each ready item takes the next number: three rows with firstNew 42 become Sr_No 42,
            ' 43 and 44.
            Dim itemSr As Integer = firstNew
            For Each dr_item As DataRow In readyItems.Rows
                Dim item_cmd As New OleDbCommand("INSERT INTO default_item_trans (Sr_No, itemMast_sr, comp_sr, company_name, item_name, set_type, m_set_type, Bill_seq) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", con)
                item_cmd.Parameters.AddWithValue("@Sr_No", itemSr)
                item_cmd.Parameters.AddWithValue("@itemMast_sr", dr_item("itemMast_sr"))
                item_cmd.Parameters.AddWithValue("@comp_sr", comp_sr)
                item_cmd.Parameters.AddWithValue("@company_name", comp_name)
                item_cmd.Parameters.AddWithValue("@item_name", dr_item("item_name"))
                item_cmd.Parameters.AddWithValue("@set_type", dr_item("set_type"))
                item_cmd.Parameters.AddWithValue("@m_set_type", dr_item("m_set_type"))
                item_cmd.Parameters.AddWithValue("@Bill_seq", dr_item("Bill_seq"))
                item_cmd.ExecuteNonQuery()
                itemSr += 1
            Next

            ' Rates only for the items just added, whose Sr_No runs from firstNew.
            Dim sqlRates As String = "INSERT INTO default_rates_trans (comp_sr, item_sr, item_name, item_size, rate, sale_rate, gst, company_name) SELECT itmMst.comp_sr, itmMst.Sr_No as item_sr, drm.item_name, drm.item_size, drm.rate, drm.rate as sale_rate, drm.gst, itmMst.company_name FROM default_rates_master drm INNER JOIN default_item_trans itmMst ON drm.item_name = itmMst.item_name WHERE itmMst.comp_sr = ? and itmMst.Sr_No >= ? and drm.comp_sr = 1"
            ' This insert must follow the item inserts, because it joins default_item_trans by
            ' item name. sale_rate starts equal to the master rate, and drm.comp_sr = 1 limits it
            ' to the master's rate rows. With no ready items, no row has Sr_No >= firstNew, so
            ' nothing is inserted.
            Dim cmdRates As New OleDbCommand(sqlRates, con)
            cmdRates.Parameters.AddWithValue("@comp_sr", comp_sr)
            cmdRates.Parameters.AddWithValue("@Sr_No", firstNew)
            cmdRates.ExecuteNonQuery()

            ' As after a company's import: updateBISNo and convertitemtodisplayname open con
            ' themselves.
            con.Close()
            ' Closing con first keeps these helpers' own Open from throwing; the Close in Finally
            ' then finds con closed and does nothing.
            updateBISNo()
            convertitemtodisplayname()
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, Me.Text)
        Finally
            con.Close()
        End Try

        ' ShowCompanyItems refreshes the item lists, not only the grid, because the company may
        ' have gained items; it runs even after a failure.
        LoadAllCompanyRates()
        ShowCompanyItems()
    End Sub

    Private Sub frm_rate_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Closing this form shows frm_menu again; e is never read, so this handler never cancels
        ' the close.
        frm_menu.Show()
    End Sub

End Class
