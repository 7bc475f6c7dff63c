Imports System.IO
Imports Xunit

''' <summary>
''' The company rate book (frm_rate, from frm_menu's rates button): each job through the form's own
''' buttons, lists and grid, on the test's own copy of the database, which holds one master company
''' with four drip and two sprinkler items and their rates.
''' </summary>
Public Class RateBookTests

    ' Opens the rate book as the program does: the menu's rates button.
    Private Shared Function OpenRates() As frm_rate
        ' The menu comes from the My.Forms default instance and is shown before its button is
        ' clicked.
        Dim menu As frm_menu = Global.MelreRia.My.MyProject.Forms.frm_menu
        menu.Show()
        menu.btn_Rates.PerformClick()
        ' Single fails unless the click left exactly one frm_rate open.
        Return Application.OpenForms.OfType(Of frm_rate).Single()
    End Function

    ' Adds the master's company through the Add New Company panel, then chooses it.
    Private Shared Sub AddCompany(form As frm_rate, withRates As Boolean)
        ' Button2 opens the panel. Index 0 of ListBox1 is the master's only company, and CheckBox1
        ' decides whether its items and rates are copied as well.
        form.Button2.PerformClick()
        form.ListBox1.SelectedIndex = 0
        form.CheckBox1.Checked = withRates
        form.btnAddNewComp.PerformClick()
        ' Choosing the added company in ListBox2 is what the company's jobs check for. Without it,
        ' each job asks for a company, as the last tests show.
        form.ListBox2.SelectedIndex = 0
    End Sub

    Private Shared Sub ChooseItem(form As frm_rate, tab As TabPage, list As ListBox, name As String)
        ' FindStringExact returns -1 for a name that is not listed, and SelectedIndex -1 leaves
        ' nothing selected.
        form.TabControl1.SelectedTab = tab
        list.SelectedIndex = list.FindStringExact(name)
    End Sub

    ' Types into a grid cell as a person would, and leaves it.
    Private Shared Sub TypeInCell(grid As DataGridView, row As Integer, col As Integer, text As String)
        ' BeginEdit(True) opens the editor with its text selected. EndEdit then commits the typed
        ' text through the grid's end-edit events, and DoEvents runs whatever the form has queued
        ' on the message loop.
        grid.CurrentCell = grid.Rows(row).Cells(col)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.EndEdit()
        Application.DoEvents()
    End Sub

    ' A click on a control that has no PerformClick (the panels' close icons).
    Private Shared Sub Click(control As Control)
        ' OnClick is protected, so FormDriver.Raise calls it by name to fire the Click handlers.
        FormDriver.Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    Private Shared Function Names(list As ListBox) As String()
        ' Entries are compared by their text, taken through ToString.
        Return list.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray()
    End Function

    <Fact>
    Public Sub AddingACompanyWithItsDefaultRatesCopiesTheMastersItemsAndRates()
        ' Using disposes both resources at the end of each test, the form first.
        Using program As New TestProgram(), form = OpenRates()
            AddCompany(form, True)

            Assert.Empty(program.Driver.Messages)
            ' There is exactly one company row, with Sr_No 1 and comp_sr 1, holding the master's
            ' name and state.
            Assert.Equal("1|1|Sample Irrigation Company|Maharashtra", program.Sql("SELECT group_concat(Sr_No || '|' || comp_sr || '|' || company_name || '|' || state) FROM default_company_trans"))
            ' Six items are copied: the master's four drip and two sprinkler items.
            Assert.Equal(6L, program.Sql("SELECT COUNT(*) FROM default_item_trans WHERE comp_sr = 1 AND company_name = 'Sample Irrigation Company'"))
            ' The join matches each rate to its item by both Sr_No and name. All six rates start
            ' with sale_rate equal to rate.
            Assert.Equal(6L, program.Sql("SELECT COUNT(*) FROM default_rates_trans r JOIN default_item_trans i ON r.item_sr = i.Sr_No AND r.item_name = i.item_name WHERE r.comp_sr = 1 AND r.sale_rate = r.rate"))
            ' updateBISNo and convertitemtodisplayname ran after the import.
            Assert.Equal("IS-13487|ड्रीपर", program.Sql("SELECT BIS || '|' || display_name FROM default_item_trans WHERE item_name = 'Dripper'"))
            ' The lists are refilled: the company list, all six items, then each tab's own items.
            Assert.Equal({"Sample Irrigation Company"}, Names(form.ListBox2))
            Assert.Equal(6, form.ListBox_allItems.Items.Count)
            Assert.Equal({"PVC Pipe", "Plain Lateral", "Dripper", "Screen Filter"}, Names(form.ListBox_drip))
            Assert.Equal({"HDPE Pipe", "Sprinkler Nozzle"}, Names(form.ListBox_sprinkler))
        End Using
    End Sub

    <Fact>
    Public Sub ADiscFilterNamedInSmallLettersGetsItsBisCode()
        Using program As New TestProgram(), form = OpenRates()
            ' The master gains an item named in small letters, with one rate, before the company
            ' is added with its rates.
            program.Sql("INSERT INTO default_item_master (item_name, set_type, m_set_type, Bill_seq) VALUES ('Disc filter', 'Drip', 'ठिबक', 5)")
            program.Sql("INSERT INTO default_rates_master (comp_sr, item_name, item_size, rate, gst, company_name) VALUES (1, 'Disc filter', '2 inch', 900, 18, 'Sample Irrigation Company')")
            AddCompany(form, True)

            ' The item still gets its BIS code. ifnull turns a missing code into an empty string,
            ' so the comparison fails plainly.
            Assert.Equal("IS-12785", program.Sql("SELECT ifnull(BIS, '') FROM default_item_trans WHERE item_name = 'Disc filter'"))
        End Using
    End Sub

    <Fact>
    Public Sub AddingACompanyWithoutItsDefaultRatesAddsTheCompanyAlone()
        Using program As New TestProgram(), form = OpenRates()
            AddCompany(form, False)

            ' Only the company row is written. Items and rates stay empty, and the all-items list
            ' shows nothing.
            Assert.Equal(1L, program.Sql("SELECT COUNT(*) FROM default_company_trans"))
            Assert.Equal(0L, program.Sql("SELECT COUNT(*) FROM default_item_trans"))
            Assert.Equal(0L, program.Sql("SELECT COUNT(*) FROM default_rates_trans"))
            Assert.Equal({"Sample Irrigation Company"}, Names(form.ListBox2))
            Assert.Empty(form.ListBox_allItems.Items)
        End Using
    End Sub

    <Fact>
    Public Sub AddingACompanyTwiceSaysItExistsAndAddsNothing()
        Using program As New TestProgram(), form = OpenRates()
            AddCompany(form, True)
            AddCompany(form, True)

            ' The second add stops at one message, and the counts stay at one company and six
            ' items.
            Assert.Equal({"Record already exists."}, program.Driver.Messages)
            Assert.Equal(1L, program.Sql("SELECT COUNT(*) FROM default_company_trans"))
            Assert.Equal(6L, program.Sql("SELECT COUNT(*) FROM default_item_trans"))
            Assert.Single(form.ListBox2.Items)
        End Using
    End Sub

    <Fact>
    Public Sub DeletingACompanyRemovesItsItemsAndRates()
        Using program As New TestProgram(), form = OpenRates()
            AddCompany(form, True)
            ' Answer Yes replies to the confirmation, and the confirmation's own text is recorded
            ' as a message.
            program.Driver.Answer = DialogResult.Yes
            form.Button3.PerformClick()

            Assert.Equal({"Are you sure you want to delete 'Sample Irrigation Company'"}, program.Driver.Messages)
            ' The company's row, its items and its rates are all deleted.
            For Each table In {"default_company_trans", "default_item_trans", "default_rates_trans"}
                Assert.Equal(0L, program.Sql("SELECT COUNT(*) FROM " & table))
            Next
            Assert.Empty(form.ListBox2.Items)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAnItemOnItsTabShowsItsRatesAndDetails()
        Using program As New TestProgram(), form = OpenRates()
            AddCompany(form, True)
            ChooseItem(form, form.tab_drip, form.ListBox_drip, "Dripper")

            Assert.True(form.DataGridView1.Visible)
            Dim row = form.DataGridView1.Rows(0)
            ' Grid columns 1 to 5 hold item name, size, rate, sale rate and GST. The Dripper's one
            ' size has rate and sale rate 3, and GST 12.
            Assert.Equal({"Dripper", "4 LPH", "3", "3", "12"}, Enumerable.Range(1, 5).Select(Function(c) CStr(row.Cells(c).Value)).ToArray())
            ' The three labels show the item name, the display name and the BIS code.
            Assert.Equal({"Dripper", "ड्रीपर", "IS-13487"}, {form.Label3.Text, form.Label21.Text, form.Label27.Text})
        End Using
    End Sub

    <Fact>
    Public Sub AddingAnItemOnATabAndTypingItsSizeAndRateSavesThem()
        Using program As New TestProgram(), form = OpenRates()
            AddCompany(form, False)
            form.TabControl1.SelectedTab = form.tab_kuttiyantra
            ' Button6 opens the add panel with ComboBox2 already set to this tab's set type.
            form.Button6.PerformClick()
            Assert.Equal("कुट्टी यंत्र", form.ComboBox2.Text)
            form.ComboBox1.Text = "Kutti Machine 2HP"
            form.txt_displayName.Text = "कुट्टी मशीन"
            form.TextHSN.Text = "8436"
            ' The master held six items, so the new one becomes Sr_No 7 in default_item_master.
            ' The company's item row points at it through itemMast_sr.
            form.Button7.PerformClick()

            Assert.Empty(program.Driver.Messages)
            Assert.Equal("7|Kutti-Yantra|कुट्टी यंत्र", program.Sql("SELECT Sr_No || '|' || set_type || '|' || m_set_type FROM default_item_master WHERE item_name = 'Kutti Machine 2HP'"))
            Assert.Equal("1|7|1|कुट्टी मशीन|8436", program.Sql("SELECT group_concat(Sr_No || '|' || itemMast_sr || '|' || comp_sr || '|' || display_name || '|' || HSN) FROM default_item_trans"))
            Assert.Equal({"Kutti Machine 2HP"}, Names(form.ListBox_kuttiyantra))

            ' A size typed in the grid's new row is inserted, then its rate typed beside it.
            ChooseItem(form, form.tab_kuttiyantra, form.ListBox_kuttiyantra, "Kutti Machine 2HP")
            Dim grid = form.DataGridView1
            ' Typing a size into the new row inserts a rate row. The rate typed next, in row 0,
            ' column 3, updates that same row.
            TypeInCell(grid, grid.NewRowIndex, 2, "2 HP")
            TypeInCell(grid, 0, 3, "18000")

            Assert.Empty(program.Driver.Messages)
            ' The rate is stored as a real number, so it reads back as 18000.0 while the grid
            ' shows 18000.
            Assert.Equal("1|1|Kutti Machine 2HP|2 HP|18000.0|Sample Irrigation Company", program.Sql("SELECT group_concat(comp_sr || '|' || item_sr || '|' || item_name || '|' || item_size || '|' || rate || '|' || company_name) FROM default_rates_trans"))
            Assert.Equal({"2 HP", "18000"}, {CStr(grid.Rows(0).Cells(2).Value), CStr(grid.Rows(0).Cells(3).Value)})
        End Using
    End Sub

    <Fact>
    Public Sub AddingAnItemTheMasterHasUsesTheMastersItem()
        Using program As New TestProgram(), form = OpenRates()
            AddCompany(form, False)
            form.TabControl1.SelectedTab = form.tab_drip
            form.Button6.PerformClick()
            ' ComboBox1 offers the master's six items.
            Assert.Equal(6, form.ComboBox1.Items.Count)
            form.ComboBox1.Text = "Dripper"
            form.txt_displayName.Text = "ड्रीपर"
            form.Button7.PerformClick()

            ' Choosing a name the master already holds adds no master row. The item row links to
            ' Dripper's master Sr_No, 3.
            Assert.Equal(6L, program.Sql("SELECT COUNT(*) FROM default_item_master"))
            Assert.Equal(3L, program.Sql("SELECT itemMast_sr FROM default_item_trans WHERE item_name = 'Dripper'"))
            Assert.Equal({"Dripper"}, Names(form.ListBox_drip))
        End Using
    End Sub

    <Fact>
    Public Sub EditingAnItemSavesItsDisplayNameCmlHsnAndBis()
        Using program As New TestProgram(), form = OpenRates()
            AddCompany(form, True)
            ChooseItem(form, form.tab_drip, form.ListBox_drip, "Dripper")
            ' Button5 loads the chosen item into the edit panel.
            form.Button5.PerformClick()
            Assert.Equal({"Dripper", "ड्रीपर", "IS-13487"}, {form.ComboBox1.Text, form.txt_displayName.Text, form.TextBIS.Text})
            form.txt_displayName.Text = "ड्रीपर 4 LPH"
            form.TextCML.Text = "CML-7788"
            form.TextHSN.Text = "84248200"
            form.TextBIS.Text = "IS-13487:2019"
            form.Button7.PerformClick()

            Assert.Empty(program.Driver.Messages)
            Assert.Equal("ड्रीपर 4 LPH|CML-7788|84248200|IS-13487:2019", program.Sql("SELECT display_name || '|' || CMLNo || '|' || HSN || '|' || BIS FROM default_item_trans WHERE item_name = 'Dripper'"))
            Assert.False(form.Panel_Add_Item.Visible)
            ' The item is chosen again so that the labels are filled anew.
            ChooseItem(form, form.tab_drip, form.ListBox_drip, "Dripper")
            Assert.Equal({"ड्रीपर 4 LPH", "CML-7788", "84248200", "IS-13487:2019"}, {form.Label21.Text, form.Label22.Text, form.Label24.Text, form.Label27.Text})
        End Using
    End Sub

    <Fact>
    Public Sub DeletingAnItemRemovesItAndItsRates()
        Using program As New TestProgram(), form = OpenRates()
            AddCompany(form, True)
            ChooseItem(form, form.tab_drip, form.ListBox_drip, "Dripper")
            program.Driver.Answer = DialogResult.Yes
            ' Button4 deletes the chosen item, since the confirmation is answered Yes.
            form.Button4.PerformClick()

            Assert.Equal({"Are you sure you want to delete 'Dripper'"}, program.Driver.Messages)
            Assert.Equal(0L, program.Sql("SELECT COUNT(*) FROM default_item_trans WHERE item_name = 'Dripper'"))
            Assert.Equal(0L, program.Sql("SELECT COUNT(*) FROM default_rates_trans WHERE item_name = 'Dripper'"))
            ' Only Dripper's one rate goes, so five of the six remain.
            Assert.Equal(5L, program.Sql("SELECT COUNT(*) FROM default_rates_trans"))
            Assert.Equal({"PVC Pipe", "Plain Lateral", "Screen Filter"}, Names(form.ListBox_drip))
        End Using
    End Sub

    <Fact>
    Public Sub MovingAnItemUpRenumbersItsTabsBillOrder()
        Using program As New TestProgram(), form = OpenRates()
            AddCompany(form, True)
            ChooseItem(form, form.tab_drip, form.ListBox_drip, "Dripper")
            ' Button8 moves Dripper from third to second, swapping it with Plain Lateral in both
            ' the list and Bill_seq.
            form.Button8.PerformClick()

            Assert.Equal({"PVC Pipe", "Dripper", "Plain Lateral", "Screen Filter"}, Names(form.ListBox_drip))
            Assert.Equal("PVC Pipe,Dripper,Plain Lateral,Screen Filter", program.Sql("SELECT group_concat(item_name) FROM (SELECT item_name FROM default_item_trans WHERE set_type = 'Drip' ORDER BY Bill_seq)"))
        End Using
    End Sub

    <Fact>
    Public Sub MovingAnItemUpOnTheOtherTabRenumbersItsBillOrder()
        Using program As New TestProgram(), form = OpenRates()
            AddCompany(form, False)
            ' The two items are added in turn on the Other tab, so Pressure Gauge comes second.
            For Each name In {"Water Meter", "Pressure Gauge"}
                form.TabControl1.SelectedTab = form.tab_other
                form.Button6.PerformClick()
                form.ComboBox1.Text = name
                form.txt_displayName.Text = name
                form.Button7.PerformClick()
            Next
            Assert.Equal({"Water Meter", "Pressure Gauge"}, Names(form.ListBox_other))
            ChooseItem(form, form.tab_other, form.ListBox_other, "Pressure Gauge")
            ' Button8 moves Pressure Gauge above Water Meter, and the swap reaches Bill_seq as
            ' well.
            form.Button8.PerformClick()

            Assert.Empty(program.Driver.Messages)
            Assert.Equal({"Pressure Gauge", "Water Meter"}, Names(form.ListBox_other))
            Assert.Equal("Pressure Gauge,Water Meter", program.Sql("SELECT group_concat(item_name) FROM (SELECT item_name FROM default_item_trans WHERE set_type = 'Other' ORDER BY Bill_seq)"))
        End Using
    End Sub

    <Fact>
    Public Sub MovingAnItemLeftShownAfterItsCompanyIsDeletedAsksForACompany()
        Using program As New TestProgram(), form = OpenRates()
            AddCompany(form, True)
            program.Driver.Answer = DialogResult.Yes
            form.Button3.PerformClick()
            ChooseItem(form, form.tab_sprinkler, form.ListBox_sprinkler, "Sprinkler Nozzle")
            ' With the company gone, Button8 asks for a company and changes nothing.
            form.Button8.PerformClick()

            Assert.Equal({"Are you sure you want to delete 'Sample Irrigation Company'", "Please Select Company !!!"}, program.Driver.Messages)
            Assert.Equal(0L, program.Sql("SELECT COUNT(*) FROM default_item_trans"))
        End Using
    End Sub

    <Fact>
    Public Sub EditingARateInTheGridUpdatesIt()
        Using program As New TestProgram(), form = OpenRates()
            AddCompany(form, True)
            ChooseItem(form, form.tab_drip, form.ListBox_drip, "PVC Pipe")
            ' Column 4 is the sale rate and column 6 the CML number. Each typed value is saved to
            ' the rate row on its own.
            TypeInCell(form.DataGridView1, 0, 4, "135.5")
            TypeInCell(form.DataGridView1, 0, 6, "CML-55")

            ' The rate stays at 120 and GST at 12, while the sale rate and CML change.
            Assert.Equal("63 mm|120.0|135.5|12.0|CML-55", program.Sql("SELECT group_concat(item_size || '|' || rate || '|' || sale_rate || '|' || gst || '|' || CMLNo) FROM default_rates_trans WHERE item_name = 'PVC Pipe'"))
            Assert.Equal({"135.5", "CML-55"}, {CStr(form.DataGridView1.Rows(0).Cells(4).Value), CStr(form.DataGridView1.Rows(0).Cells(6).Value)})
        End Using
    End Sub

    <Fact>
    Public Sub EscOnARateBeingEditedSavesNothingWhenAnotherItemIsChosen()
        Using program As New TestProgram(), form = OpenRates()
            AddCompany(form, True)
            ChooseItem(form, form.tab_drip, form.ListBox_drip, "PVC Pipe")
            Dim rates As String = "SELECT group_concat(item_size || '|' || rate || '|' || sale_rate || '|' || gst) FROM default_rates_trans"
            Dim before As Object = program.Sql(rates)
            Dim grid = form.DataGridView1
            ' An edit of the rate is opened and then cancelled with no end-edit event. Choosing
            ' another item must not save the abandoned 999.
            grid.CurrentCell = grid.Rows(0).Cells(3)
            grid.BeginEdit(True)
            grid.EditingControl.Text = "999"
            grid.CancelEdit() ' as Esc does: under Mono no CellEndEdit follows
            ChooseItem(form, form.tab_sprinkler, form.ListBox_sprinkler, "HDPE Pipe")

            Assert.Empty(program.Driver.Messages)
            ' The rates text is compared whole, before and after.
            Assert.Equal(before, program.Sql(rates))
        End Using
    End Sub

    <Fact>
    Public Sub ASizeTypedAfterAnEditCancelledWithEscIsSavedOnce()
        Using program As New TestProgram(), form = OpenRates()
            AddCompany(form, True)
            ChooseItem(form, form.tab_drip, form.ListBox_drip, "PVC Pipe")
            Dim grid = form.DataGridView1
            grid.CurrentCell = grid.Rows(0).Cells(3)
            grid.BeginEdit(True)
            grid.CancelEdit() ' as Esc does: under Mono no CellEndEdit follows
            ' A new size typed after the cancelled edit must be inserted exactly once.
            TypeInCell(grid, grid.NewRowIndex, 2, "90 mm")

            Assert.Empty(program.Driver.Messages)
            Assert.Equal(1L, program.Sql("SELECT COUNT(*) FROM default_rates_trans WHERE item_size = '90 mm'"))
        End Using
    End Sub

    <Fact>
    Public Sub DeletingASizeRemovesItsRate()
        Using program As New TestProgram(), form = OpenRates()
            AddCompany(form, True)
            ChooseItem(form, form.tab_drip, form.ListBox_drip, "PVC Pipe")
            ' The current cell picks the size to delete: row 0, in the size column.
            form.DataGridView1.CurrentCell = form.DataGridView1.Rows(0).Cells(2)
            form.Btn_DeleteItem_Size.PerformClick()

            Assert.Equal(0L, program.Sql("SELECT COUNT(*) FROM default_rates_trans WHERE item_name = 'PVC Pipe'"))
            Assert.Equal(5L, program.Sql("SELECT COUNT(*) FROM default_rates_trans"))
            ' Only the grid's blank new row is left.
            Assert.True(form.DataGridView1.Rows.Cast(Of DataGridViewRow).All(Function(r) r.IsNewRow))
        End Using
    End Sub

    <Fact>
    Public Sub SalesEngineersNameAndSignatureAreSavedAndShownAgain()
        Using program As New TestProgram(), form = OpenRates()
            AddCompany(form, False)
            ' A 120 × 40 signature with a blue bar is written as the file the browse dialog will
            ' return.
            Dim picked As String = Path.Combine(program.DataFolder, "picked.png")
            Using sign As New Bitmap(120, 40), g As Graphics = Graphics.FromImage(sign)
                g.FillRectangle(Brushes.Blue, 10, 10, 60, 10)
                sign.Save(picked, Imaging.ImageFormat.Png)
            End Using
            ' The signature lands in a folder named after the engineer under appPath, and Finally
            ' removes that folder.
            Dim folder As String = Path.Combine(appPath, "Ramesh Patil")
            Try
                form.Cmd_SalesEng.PerformClick()
                Assert.True(form.Panel1.Visible)
                Assert.Equal("", form.TextBox3.Text)
                form.TextBox3.Text = "Ramesh Patil"
                ' The path is queued so that the next file dialog returns it without a person.
                FormDriver.ChooseFileInNextDialog(picked)
                form.Cmd_Browse.PerformClick()
                Assert.NotNull(form.PictureBox4.Image)
                ' Adding writes the name to default_company_trans and the image to Sign.jpg in
                ' that folder, then hides Panel1.
                form.Cmd_AddSalesEng.PerformClick()

                Assert.Empty(program.Driver.Messages)
                Assert.Equal("Ramesh Patil", program.Sql("SELECT SalesEng FROM default_company_trans"))
                Using saved As Image = Image.FromFile(Path.Combine(folder, "Sign.jpg"))
                    Assert.Equal(New Size(120, 40), saved.Size)
                End Using
                Assert.False(form.Panel1.Visible)

                ' The picture is cleared, so reopening the panel must load the signature from the
                ' folder again.
                form.PictureBox4.Image = Nothing
                form.Cmd_SalesEng.PerformClick()
                Assert.Equal("Ramesh Patil", form.TextBox3.Text)
                Assert.Equal(New Size(120, 40), form.PictureBox4.Image.Size)
                ' The image loaded from the folder is disposed before Finally deletes the folder.
                form.PictureBox4.Image.Dispose()
                ' PictureBox2 is the panel's close icon. Closing the panel hides Panel1 and
                ' re-enables Panel2.
                Click(form.PictureBox2)
                Assert.False(form.Panel1.Visible)
                Assert.True(form.Panel2.Enabled)
            Finally
                If Directory.Exists(folder) Then Directory.Delete(folder, True)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ASalesEngineerWithoutASignatureFolderShowsNoSignature()
        Using program As New TestProgram(), form = OpenRates()
            AddCompany(form, False)
            program.Sql("UPDATE default_company_trans SET SalesEng = 'Suresh Jadhav'")
            ' The picture left from before must be cleared when this engineer has no folder.
            form.PictureBox4.Image = New Bitmap(120, 40) ' another company's signature, shown before
            form.Cmd_SalesEng.PerformClick()

            Assert.Equal("Suresh Jadhav", form.TextBox3.Text)
            Assert.Null(form.PictureBox4.Image)
        End Using
    End Sub

    <Fact>
    Public Sub ShortNameIsSavedAndShownAgain()
        Using program As New TestProgram(), form = OpenRates()
            AddCompany(form, False)
            ' btnShort opens PanelShort with an empty box, because the company has no short name
            ' yet.
            form.btnShort.PerformClick()
            Assert.True(form.PanelShort.Visible)
            Assert.Equal("", form.TBShort.Text)
            form.TBShort.Text = "SIC"
            form.btnSaveShortName.PerformClick()

            Assert.Equal("SIC", program.Sql("SELECT Short_Name FROM default_company_trans"))
            Assert.False(form.PanelShort.Visible)
            ' Saving hides the panel and re-enables Panel2.
            Assert.True(form.Panel2.Enabled)
            form.btnShort.PerformClick()
            Assert.Equal("SIC", form.TBShort.Text)
            Click(form.PictureBox7)
            Assert.False(form.PanelShort.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub GstFivePercentSetsEveryRatesGst()
        Using program As New TestProgram(), form = OpenRates()
            AddCompany(form, True)
            ChooseItem(form, form.tab_drip, form.ListBox_drip, "PVC Pipe")
            ' BtnGST5 sets GST to 5 on all six rates, not only the chosen item's, and refreshes
            ' the grid's column 5.
            form.BtnGST5.PerformClick()

            Assert.Equal("5.0", program.Sql("SELECT group_concat(DISTINCT gst) FROM default_rates_trans"))
            Assert.Equal(6L, program.Sql("SELECT COUNT(*) FROM default_rates_trans"))
            Assert.Equal("5", CStr(form.DataGridView1.Rows(0).Cells(5).Value))
        End Using
    End Sub

    <Fact>
    Public Sub ReadyItemsAddTheTabsMasterItemsWithTheirRatesOnce()
        Using program As New TestProgram(), form = OpenRates()
            AddCompany(form, False)
            form.TabControl1.SelectedTab = form.tab_drip
            Assert.True(form.Btn_AddReadyItems.Visible)
            ' Pressed twice, the button still adds the drip tab's four items only once, and the
            ' sprinkler tab stays empty.
            form.Btn_AddReadyItems.PerformClick()
            form.Btn_AddReadyItems.PerformClick()

            Assert.Empty(program.Driver.Messages)
            Assert.Equal({"PVC Pipe", "Plain Lateral", "Dripper", "Screen Filter"}, Names(form.ListBox_drip))
            Assert.Empty(form.ListBox_sprinkler.Items)
            Assert.Equal(4L, program.Sql("SELECT COUNT(*) FROM default_item_trans WHERE comp_sr = 1 AND set_type = 'Drip'"))
            Assert.Equal(4L, program.Sql("SELECT COUNT(*) FROM default_rates_trans r JOIN default_item_trans i ON r.item_sr = i.Sr_No AND r.item_name = i.item_name WHERE r.comp_sr = 1 AND r.company_name = 'Sample Irrigation Company'"))
            ' The ready items get the same BIS code and display name as a full import does.
            Assert.Equal("IS-13487|ड्रीपर", program.Sql("SELECT BIS || '|' || display_name FROM default_item_trans WHERE item_name = 'Dripper'"))
            ChooseItem(form, form.tab_drip, form.ListBox_drip, "Dripper")
            Assert.Equal("4 LPH", CStr(form.DataGridView1.Rows(0).Cells(2).Value))
        End Using
    End Sub

    <Fact>
    Public Sub WithoutACompanyChosenTheCompanysJobsAskForOneAndChangeNothing()
        Using program As New TestProgram(), form = OpenRates()
            ' Each press maps, in order, to one message. Button3, Button6, Button5, Button4,
            ' Cmd_SalesEng and btnShort give the first six, and btnAddNewComp with nothing chosen
            ' in ListBox1 gives the seventh.
            For Each button In {form.Button3, form.Button6, form.Button5, form.Button4, form.Cmd_SalesEng, form.btnShort}
                button.PerformClick()
            Next
            form.Button2.PerformClick()
            form.btnAddNewComp.PerformClick()

            Assert.Equal({"Please Select Company & Item to delete!!!", "Please Select Company to Add Item", "Please Select Company & Item to edit!!!",
                          "Please Select Company & Item to delete!!!", "Please Select Company !!!", "Please Select Company !!!",
                          "Please Select Company!!!"}, program.Driver.Messages)
            ' No company row is written, and none of the three panels opens.
            Assert.Equal(0L, program.Sql("SELECT COUNT(*) FROM default_company_trans"))
            Assert.False(form.Panel1.Visible)
            Assert.False(form.PanelShort.Visible)
            Assert.False(form.Panel_Add_Item.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AnItemNeedsAnItemChosenAndADisplayName()
        Using program As New TestProgram(), form = OpenRates()
            AddCompany(form, True)
            form.TabControl1.SelectedTab = form.tab_drip
            ' No item is chosen on the tab, so edit and delete each refuse with their own message.
            form.Button5.PerformClick()
            form.Button4.PerformClick()
            form.Button6.PerformClick()
            form.ComboBox1.Text = "Lateral Joiner"
            ' An item name without a display name is refused. Both counts stay at six and the add
            ' panel stays open.
            form.Button7.PerformClick()

            Assert.Equal({"Please Select Item to edit!!!", "Please Select Item to delete!!!", "Please Enter Display Name!!!"}, program.Driver.Messages)
            Assert.Equal(6L, program.Sql("SELECT COUNT(*) FROM default_item_trans"))
            Assert.Equal(6L, program.Sql("SELECT COUNT(*) FROM default_item_master"))
            Assert.True(form.Panel_Add_Item.Visible)
        End Using
    End Sub
End Class
