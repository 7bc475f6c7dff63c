Imports Xunit

''' <summary>frm_Bill's jobs, in MDIParent1 opened from the menu and a new record made with New.</summary>
Public Class BillTests

    ''' <summary>The sample company put in the rate book the way frm_rate copies it from the master tables.</summary>
    Private Shared Sub AddCompany(program As TestProgram)
        ' Copies company 1 from the master into the rate book under Sr_No 1, which is the comp_sr
        ' that the next two statements hard-code.
        program.Sql("INSERT INTO default_company_trans (Sr_No, comp_sr, company_name, state) SELECT 1, Sr_No, company_name, state FROM default_company_master WHERE Sr_No = 1")
        ' Every master item becomes a rate-book item of company 1. Its master Sr_No is reused as
        ' both Sr_No and itemMast_sr, so the item_sr values the grid shows follow the master
        ' numbering. The company name written here is the one the tests expect in comp_name.
        program.Sql("INSERT INTO default_item_trans (Sr_No, itemMast_sr, comp_sr, company_name, item_name, set_type, m_set_type, Bill_seq, HSN, BIS) SELECT Sr_No, Sr_No, 1, 'Sample Irrigation Company', item_name, set_type, m_set_type, Bill_seq, HSN, BIS FROM default_item_master")
        ' Rates join to the new items by item_name to pick up item_sr, and the inner join drops
        ' any master rate whose name matches no item. sale_rate starts equal to rate, which is why
        ' com_rate and sale_rate agree in the first test.
        program.Sql("INSERT INTO default_rates_trans (comp_sr, item_sr, item_name, item_size, rate, sale_rate, gst, company_name) SELECT 1, it.Sr_No, drm.item_name, drm.item_size, drm.rate, drm.rate, drm.gst, 'Sample Irrigation Company' FROM default_rates_master drm INNER JOIN default_item_trans it ON drm.item_name = it.item_name")
    End Sub

    ''' <summary>Opens a mode from the menu, makes a new record and brings the bill to the front.</summary>
    Private Shared Function NewBill(program As TestProgram, mode As String, Optional setType As String = Nothing) As frm_Bill
        Dim mdi As MDIParent1 = program.OpenMode(mode)
        ' New opens the bill form and, as later tests rely on, a drawing form as children of this
        ' MDI parent.
        mdi.btn_New.PerformClick()
        ' The set type is chosen after New and before the company, so the company pick fills the
        ' grid for it. IndexOf gives -1 for an unknown name, which clears the selection.
        If setType IsNot Nothing Then mdi.cmb_SetType.SelectedIndex = mdi.cmb_SetType.Items.IndexOf(setType)
        ' Single throws unless exactly one bill form is among the children, so NewBill suits a
        ' fresh program; after a closed record the tests filter on Visible instead.
        Dim bill As frm_Bill = mdi.MdiChildren.OfType(Of frm_Bill)().Single()
        bill.BringToFront()
        Return bill
    End Function

    ''' <summary>What Mono's drop-down list does when the user clicks an item.</summary>
    Private Shared Sub Pick(combo As ComboBox, index As Integer)
        ' Setting SelectedIndex raises SelectedIndexChanged only when the index really changes, so
        ' the old state is noted first.
        Dim change As Boolean = combo.SelectedIndex <> index
        combo.SelectedIndex = index
        ' SelectionChangeCommitted is raised for every pick, as a user's click raises it, while a
        ' programmatic SelectedIndex change does not.
        FormDriver.Raise(combo, "OnSelectionChangeCommitted", EventArgs.Empty)
        ' Re-picking the same item would otherwise run no SelectedIndexChanged handler. The
        ' sprinkler test picks index 0 twice and relies on this to see the grid rebuilt.
        If Not change Then FormDriver.Raise(combo, "OnSelectedIndexChanged", EventArgs.Empty)
    End Sub

    Private Shared Function Cell(bill As frm_Bill, row As Integer, column As String) As String
        ' Convert.ToString turns an empty cell (Nothing or DBNull) into an empty string, so cells
        ' compare as text whatever type the grid stored.
        Return Convert.ToString(bill.DataGridView1.Rows(row).Cells(column).Value)
    End Function

    Private Shared Function Column(bill As frm_Bill, name As String) As String()
        ' Gives one string per grid row, in row order, so the array asserts also check the row
        ' count.
        Return bill.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) Convert.ToString(r.Cells(name).Value)).ToArray()
    End Function

    <Fact>
    Public Sub ChoosingACompanyFillsTheGridWithItsItemsSizesAndRates()
        Using program As New TestProgram()
            program.AddDealer()
            AddCompany(program)
            Dim bill As frm_Bill = NewBill(program, "btn_Subsidy")
            ' With one company in the rate book, the combo holds exactly that name.
            Assert.Equal({"Sample Irrigation Company"}, bill.cmb_Company.Items.Cast(Of Object).Select(Function(i) i.ToString()))
            ' Pick raises the selection events even if index 0 is already shown, so the grid is
            ' filled either way.
            Pick(bill.cmb_Company, 0)
            ' The drip set's items in Bill_seq order, each with its one size and rates, as Save reads them.
            Assert.Equal({"1", "2", "3", "4"}, Column(bill, "sr"))
            Assert.Equal({"PVC Pipe", "Plain Lateral", "Dripper", "Screen Filter"}, Column(bill, "ItemName"))
            Assert.Equal({"63 mm", "16 mm", "4 LPH", "25 m3/hr"}, Column(bill, "size_name"))
            Assert.Equal({"120", "9.5", "3", "4500"}, Column(bill, "sale_rate"))
            ' com_rate takes the rate-book rate and sale_rate its sale_rate; AddCompany made them
            ' equal.
            Assert.Equal({"120", "9.5", "3", "4500"}, Column(bill, "com_rate"))
            Assert.Equal({"12", "12", "12", "12"}, Column(bill, "gst"))
            ' item_sr is the rate-book item number, which AddCompany copied from the master's
            ' Sr_No.
            Assert.Equal({"1", "2", "3", "4"}, Column(bill, "item_sr"))
            Assert.Equal("Sample Irrigation Company", Cell(bill, 0, "comp_name"))
            Assert.Equal("3917", Cell(bill, 0, "HSNCode"))
            Assert.Equal("IS-4985", Cell(bill, 0, "BIS"))
            ' size_sr is the Sr_No of the rate row chosen for the line. It is read back from the
            ' database because the table assigns it.
            Assert.Equal(CStr(program.Sql("SELECT Sr_No FROM default_rates_trans WHERE item_size = '63 mm'")), Cell(bill, 0, "size_sr"))
            ' Nothing was reported to the user while the grid was filled.
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub ClearingTheCompanyLeavesTheGridEmpty()
        Using program As New TestProgram()
            program.AddDealer()
            AddCompany(program)
            Dim bill As frm_Bill = NewBill(program, "btn_Subsidy")
            Pick(bill.cmb_Company, 0)
            ' The grid has one row per drip item after the company pick, which is the state the
            ' clearing must undo.
            Assert.Equal(4, bill.DataGridView1.Rows.Count)
            ' What Windows does when a set type or New clears the company's text; Mono keeps the index.
            bill.cmb_Company.SelectedIndex = -1
            ' No company is chosen any more: the grid stays empty and no error shows.
            Assert.Equal(0, bill.DataGridView1.Rows.Count)
            ' An empty company must not lead to a message box.
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAnotherSizeTakesItsRatesAndCmlNumber()
        Using program As New TestProgram()
            program.AddDealer()
            AddCompany(program)
            ' Adds a second size for item 1. Its rate of 150 differs from its sale_rate of 160,
            ' and it has a CML number, so each asserted value shows which column it came from.
            program.Sql("INSERT INTO default_rates_trans (comp_sr, item_sr, item_name, item_size, rate, sale_rate, gst, company_name, CMLNo) VALUES (1, 1, 'PVC Pipe', '75 mm', 150, 160, 12, 'Sample Irrigation Company', 'CML-75')")
            Dim bill As frm_Bill = NewBill(program, "btn_Subsidy")
            Pick(bill.cmb_Company, 0)
            ' The quantity is set before the size, so the size change has to recompute the line
            ' total with the new rate.
            bill.DataGridView1.Rows(0).Cells("qty").Value = "10"
            ' Making the size cell current and beginning an edit makes the grid create its combo
            ' editing control.
            bill.DataGridView1.CurrentCell = bill.DataGridView1.Rows(0).Cells("size_name")
            bill.DataGridView1.BeginEdit(True)
            ' A combo column's editing control is a ComboBox; index 1 is the second size, 75 mm,
            ' after the 63 mm one.
            Pick(CType(bill.DataGridView1.EditingControl, ComboBox), 1)
            ' EndEdit commits the picked size back into the cell.
            bill.DataGridView1.EndEdit()
            Assert.Equal("75 mm", Cell(bill, 0, "size_name"))
            Assert.Equal(CStr(program.Sql("SELECT Sr_No FROM default_rates_trans WHERE item_sr = 1 AND item_size = '75 mm'")), Cell(bill, 0, "size_sr"))
            Assert.Equal("150", Cell(bill, 0, "com_rate"))
            Assert.Equal("160", Cell(bill, 0, "sale_rate"))
            Assert.Equal("CML-75", Cell(bill, 0, "CMLNo"))
            ' 10 × 160 = 1600.00, so the total uses the sale rate and not the 150 rate.
            Assert.Equal("1600.00", bill.txt_total.Text)
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub QuantitiesGiveTheLineTotalsGstAndRoundedNet()
        Using program As New TestProgram()
            program.AddDealer()
            AddCompany(program)
            Dim bill As frm_Bill = NewBill(program, "btn_Subsidy")
            Pick(bill.cmb_Company, 0)
            bill.DataGridView1.Rows(0).Cells("qty").Value = "10"
            bill.DataGridView1.Rows(1).Cells("qty").Value = "७"    ' typed in Marathi digits
            ' The cell holds the ASCII digit after the edit, so the totals parse it as 7.
            Assert.Equal("7", Cell(bill, 1, "qty"))
            ' 10 × 120 = 1200. Line totals are shown unformatted, while the text boxes use two
            ' decimals.
            Assert.Equal("1200", Cell(bill, 0, "total"))
            ' 7 × 9.5 = 66.5.
            Assert.Equal("66.5", Cell(bill, 1, "total"))
            ' 1266.50 with 12% GST split in two: 75.99 + 75.99; 1418.48 rounds to 1418.
            Assert.Equal("1266.50", bill.txt_total.Text)
            Assert.Equal("75.99", bill.txt_cgst.Text)
            Assert.Equal("75.99", bill.txt_sgst.Text)
            Assert.Equal("1418.00", bill.txt_net_tot.Text)
            ' Round-off is the unrounded net less the rounded one: 1418.48 − 1418 = 0.48. Rounding
            ' up gives a negative value, as the discount test shows.
            Assert.Equal("0.48", bill.txt_roundoff.Text)
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub LineAndBillDiscountsComeOffTheTotalAndTheGstBase()
        Using program As New TestProgram()
            program.AddDealer()
            program.Sql("UPDATE Dealer_Mast SET Zfbs = 1")    ' the dealer bills with a discount column
            AddCompany(program)
            Dim bill As frm_Bill = NewBill(program, "btn_Subsidy")
            ' The discp column is shown for this dealer before any company is picked.
            Assert.True(bill.DataGridView1.Columns("discp").Visible)
            Pick(bill.cmb_Company, 0)
            bill.DataGridView1.Rows(0).Cells("qty").Value = "10"
            bill.DataGridView1.Rows(1).Cells("qty").Value = "7"
            ' Puts a 10% discount on the first line only.
            bill.DataGridView1.Rows(0).Cells("discp").Value = "10"
            ' 10% of 10 × 120 = 120.00, kept in DiscAmt with two decimals.
            Assert.Equal("120.00", Cell(bill, 0, "DiscAmt"))
            ' The line total is after its discount: 1200 − 120 = 1080.
            Assert.Equal("1080", Cell(bill, 0, "total"))
            ' 1080 plus 66.50 from seven laterals at 9.5.
            Assert.Equal("1146.50", bill.txt_total.Text)
            ' Adds a 10% bill discount on top of the line discount.
            bill.txt_discp.Text = "10"
            ' 10% of 1146.50 off; GST on (1080 + 66.50) less 10% = 1031.85: 61.91 each; 1155.67 rounds to 1156.
            Assert.Equal("114.65", bill.txt_discount_tot.Text)
            ' 1031.85 × 6% = 61.911, shown as 61.91.
            Assert.Equal("61.91", bill.txt_cgst.Text)
            Assert.Equal("1156.00", bill.txt_net_tot.Text)
            ' 1146.50 − 114.65 + 2 × 61.91 = 1155.67; rounding up to 1156 gives a round-off of
            ' −0.33.
            Assert.Equal("-0.33", bill.txt_roundoff.Text)
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub InstallationChargesAreAddedToTheNet()
        Using program As New TestProgram()
            program.AddDealer()
            AddCompany(program)
            Dim bill As frm_Bill = NewBill(program, "btn_Subsidy")
            Pick(bill.cmb_Company, 0)
            bill.DataGridView1.Rows(0).Cells("qty").Value = "10"
            ' Installation of 500 on 1200 worth of pipe.
            bill.txt_install_chrg.Text = "500"
            ' 72 is 6% of the 1200 of goods alone.
            Assert.Equal("72.00", bill.txt_cgst.Text)    ' no GST on a subsidy bill's installation
            ' 1200 + 72 + 72 + 500 = 1844.
            Assert.Equal("1844.00", bill.txt_net_tot.Text)
        End Using
    End Sub

    <Fact>
    Public Sub APurchaseChallanChargesGstOnTransportAndTakesTheSecondDiscount()
        Using program As New TestProgram()
            program.AddDealer()
            program.Sql("UPDATE Dealer_Mast SET Composition = -1")    ' kept on a purchase challan all the same
            AddCompany(program)
            Dim bill As frm_Bill = NewBill(program, "btn_PurChallan")
            Assert.True(bill.Panel6.Visible)
            Pick(bill.cmb_Company, 0)
            ' Unlike a composition dealer's subsidy bill, the purchase challan keeps the 12% GST.
            Assert.Equal("12", Cell(bill, 0, "gst"))
            bill.DataGridView1.Rows(0).Cells("qty").Value = "10"
            bill.txt_install_chrg.Text = "500"
            ' 1200 at 12% and transport at the lines' 12%: 72 + 30 each.
            Assert.Equal("102.00", bill.txt_cgst.Text)
            ' 1200 + 2 × 102 + 500 = 1904.
            Assert.Equal("1904.00", bill.txt_net_tot.Text)
            ' Takes 100 off the goods total.
            bill.txt_discount_tot2.Text = "100"
            ' The second discount also comes off the GST base: 1100 at 12% gives 66 + 30 each.
            Assert.Equal("96.00", bill.txt_cgst.Text)
            ' 1200 − 100 + 2 × 96 + 500 = 1792.
            Assert.Equal("1792.00", bill.txt_net_tot.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ACompositionDealerBillsWithoutGst()
        Using program As New TestProgram()
            program.AddDealer()
            program.Sql("UPDATE Dealer_Mast SET Composition = -1")
            AddCompany(program)
            Dim bill As frm_Bill = NewBill(program, "btn_Subsidy")
            ' For a composition dealer, the GST column and the CGST box are hidden from the start,
            ' before any company is picked.
            Assert.False(bill.DataGridView1.Columns("gst").Visible)
            Assert.False(bill.txt_cgst.Visible)
            Pick(bill.cmb_Company, 0)
            ' Each line's GST is set to 0 even though the rate book holds 12.
            Assert.Equal({"0", "0", "0", "0"}, Column(bill, "gst"))
            bill.DataGridView1.Rows(0).Cells("qty").Value = "10"
            Assert.Equal("0.00", bill.txt_cgst.Text)
            ' 10 × 120 with no tax and no rounding difference.
            Assert.Equal("1200.00", bill.txt_net_tot.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AllSetTypesListEveryItemDoublingTheMainSubmainPipeAndKeepingAnItemWithoutARate()
        Using program As New TestProgram()
            program.AddDealer()
            AddCompany(program)
            ' Item 7 gets Bill_seq 0 so it sorts before the drip items, and item 8 is given no
            ' rate row at all.
            program.Sql("INSERT INTO default_item_trans (Sr_No, itemMast_sr, comp_sr, company_name, item_name, set_type, m_set_type, Bill_seq) VALUES (7, 7, 1, 'Sample Irrigation Company', 'PVC Pipe Main / Submain', 'Drip', 'ठिबक', 0), (8, 8, 1, 'Sample Irrigation Company', 'Venturi', 'Drip', 'ठिबक', 9)")
            ' Two sizes of item 7, 75 mm and then 63 mm.
            program.Sql("INSERT INTO default_rates_trans (comp_sr, item_sr, item_name, item_size, rate, sale_rate, gst, company_name) VALUES (1, 7, 'PVC Pipe Main / Submain', '75 mm', 150, 150, 12, 'Sample Irrigation Company'), (1, 7, 'PVC Pipe Main / Submain', '63 mm', 110, 110, 12, 'Sample Irrigation Company')")
            ' The all set type, chosen from cmb_SetType before the company.
            Dim bill As frm_Bill = NewBill(program, "btn_Retail", "सर्व")
            Pick(bill.cmb_Company, 0)
            ' Item 7 appears once per size, Venturi keeps its place after the drip items though it
            ' has no rate, and HDPE Pipe and Sprinkler Nozzle follow from the master.
            Assert.Equal({"PVC Pipe Main / Submain", "PVC Pipe Main / Submain", "PVC Pipe", "Plain Lateral", "Dripper", "Screen Filter", "Venturi", "HDPE Pipe", "Sprinkler Nozzle"}, Column(bill, "ItemName"))
            ' The first two rows take item 7's two sizes, one each.
            Assert.Equal({"75 mm", "63 mm"}, Column(bill, "size_name").Take(2))
            ' Serial numbers run from 1 to 9 over all rows, the doubled item included.
            Assert.Equal({"1", "2", "3", "4", "5", "6", "7", "8", "9"}, Column(bill, "sr"))
            ' Row 6 is Venturi; with no rate row, its sale rate is 0 rather than empty.
            Assert.Equal("0", Cell(bill, 6, "sale_rate"))
            ' The main-item list is still filled in this set type.
            Assert.Equal({"HDPE Pipe", "Sprinkler Nozzle"}, bill.cmb_MainItem.Items.Cast(Of Object).Select(Function(i) i.ToString()))
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub ASprinklerSetListsTheSizesOfTheChosenMainItem()
        Using program As New TestProgram()
            program.AddDealer()
            AddCompany(program)
            ' A second size, 1 inch, for item 6, Sprinkler Nozzle.
            program.Sql("INSERT INTO default_rates_trans (comp_sr, item_sr, item_name, item_size, rate, sale_rate, gst, company_name) VALUES (1, 6, 'Sprinkler Nozzle', '1 inch', 300, 300, 12, 'Sample Irrigation Company')")
            ' The sprinkler set type, chosen before the company.
            Dim bill As frm_Bill = NewBill(program, "btn_Subsidy", "तुषार")
            Pick(bill.cmb_Company, 0)
            ' In this set type, picking the company lists nothing until a main item is picked.
            Assert.Equal(0, bill.DataGridView1.Rows.Count)
            Assert.Equal({"HDPE Pipe", "Sprinkler Nozzle"}, bill.cmb_MainItem.Items.Cast(Of Object).Select(Function(i) i.ToString()))
            ' Index 1 is Sprinkler Nozzle; its rows are one per size, the master's size first and
            ' then the inserted one.
            Pick(bill.cmb_MainItem, 1)
            Assert.Equal({"3/4 inch", "1 inch"}, Column(bill, "size_name"))
            Assert.Equal({"1", "2"}, Column(bill, "sr"))
            ' Going back to HDPE Pipe replaces the grid's rows instead of appending to them.
            Pick(bill.cmb_MainItem, 0)
            Assert.Equal({"75 mm"}, Column(bill, "size_name"))
            ' The same index again: Pick raises SelectedIndexChanged itself, and the grid is
            ' rebuilt with its one row, not doubled.
            Pick(bill.cmb_MainItem, 0)
            Assert.Equal({"75 mm"}, Column(bill, "size_name"))
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub TheDeleteButtonRemovesALineAndRenumbers()
        Using program As New TestProgram()
            program.AddDealer()
            AddCompany(program)
            Dim bill As frm_Bill = NewBill(program, "btn_Subsidy")
            Pick(bill.cmb_Company, 0)
            bill.DataGridView1.Rows(0).Cells("qty").Value = "10"
            bill.DataGridView1.Rows(1).Cells("qty").Value = "10"
            ' The current cell is put on the second line's delete button, which is the line the
            ' click is for.
            bill.DataGridView1.CurrentCell = bill.DataGridView1.Rows(1).Cells("delete")
            ' The click is raised with the delete column's index and row 1, as a press of the
            ' grid's button would be.
            FormDriver.Raise(bill.DataGridView1, "OnCellContentClick", New DataGridViewCellEventArgs(bill.DataGridView1.Columns("delete").Index, 1))
            ' Plain Lateral, the second line, is gone.
            Assert.Equal({"PVC Pipe", "Dripper", "Screen Filter"}, Column(bill, "ItemName"))
            Assert.Equal({"1", "2", "3"}, Column(bill, "sr"))
            ' Only the first line's 1200 remains; the deleted line's 10 × 9.5 = 95 has left the
            ' total.
            Assert.Equal("1200.00", bill.txt_total.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddMoreItemsPutsTheChosenItemAtTheChosenPosition()
        Using program As New TestProgram()
            program.AddDealer()
            AddCompany(program)
            Dim bill As frm_Bill = NewBill(program, "btn_Subsidy")
            Pick(bill.cmb_Company, 0)
            ' Opens the add-items panel over the bill.
            bill.btn_open_addMoreItems.PerformClick()
            Assert.True(bill.Panel_Add_Item.Visible)
            ' Positions run from 1 to one past the four current lines.
            Assert.Equal({1, 2, 3, 4, 5}, bill.cmbPosition.Items.Cast(Of Integer))
            ' The default position is the end.
            Assert.Equal("5", bill.cmbPosition.Text)
            ' Text typed into the company box before a pick must not lead to a message, as the
            ' next assert checks.
            bill.cmb_comp2.Text = "Sam"    ' typed before the company is picked
            Assert.Empty(program.Driver.Messages)
            ' Picking the company lists its six rate-book items.
            Pick(bill.cmb_comp2, 0)
            Assert.Equal(6, bill.cmb_itms.Items.Count)
            ' Index 4 is HDPE Pipe, as the grid shows below.
            Pick(bill.cmb_itms, 4)
            ' Index 1 is position 2.
            bill.cmbPosition.SelectedIndex = 1
            bill.btn_addNewItem.PerformClick()
            Assert.Equal({"PVC Pipe", "HDPE Pipe", "Plain Lateral", "Dripper", "Screen Filter"}, Column(bill, "ItemName"))
            Assert.Equal({"1", "2", "3", "4", "5"}, Column(bill, "sr"))
            ' The inserted line takes its item's rate-book size and sale rate.
            Assert.Equal("75 mm", Cell(bill, 1, "size_name"))
            Assert.Equal("1500", Cell(bill, 1, "sale_rate"))
            ' Clicking PictureBox1 closes the panel.
            FormDriver.Raise(bill.PictureBox1, "OnClick", EventArgs.Empty)
            Assert.False(bill.Panel_Add_Item.Visible)
            ' Panel7 is enabled once the panel has closed.
            Assert.True(bill.Panel7.Enabled)
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub TheFittingLineIsAPercentOfTheCurrentTotal()
        Using program As New TestProgram()
            program.AddDealer()
            AddCompany(program)
            Dim bill As frm_Bill = NewBill(program, "btn_Subsidy")
            Pick(bill.cmb_Company, 0)
            bill.DataGridView1.Rows(0).Cells("qty").Value = "10"
            ' A bill date in the period when fittings take 12% GST.
            bill.DateTimePicker1.Value = New Date(2025, 9, 1)
            bill.Btn_Fitting.PerformClick()
            Assert.True(bill.Panel_Fitting.Visible)
            Assert.Equal("60", bill.txt_fittingAmt.Text)    ' 5% of 1200
            Assert.Equal("12", bill.cmb_GST.Text)    ' GST on fittings before 22 Sep 2025
            bill.btn_AddFitting.PerformClick()
            Assert.False(bill.Panel_Fitting.Visible)
            ' The fitting line is appended as the fifth row.
            Assert.Equal("Fitting and Accessories: 5%", Cell(bill, 4, "ItemName"))
            ' Serial 5, quantity 1, the 60 as both rate and total, and the chosen GST.
            Assert.Equal({"5", "1", "60", "60", "12"}, {Cell(bill, 4, "sr"), Cell(bill, 4, "qty"), Cell(bill, 4, "sale_rate"), Cell(bill, 4, "total"), Cell(bill, 4, "gst")})
            ' 1200 + 60.
            Assert.Equal("1260.00", bill.txt_total.Text)
            ' The first line becomes 20 × 120 = 2400. With the 60 fitting line still in the grid,
            ' the total is 2460, so the earlier fitting counts in the new base.
            bill.DataGridView1.Rows(0).Cells("qty").Value = "20"
            ' A later bill date, for which fittings take 5% GST.
            bill.DateTimePicker1.Value = New Date(2025, 10, 1)
            bill.Btn_Fitting.PerformClick()
            Assert.Equal("123", bill.txt_fittingAmt.Text)    ' 5% of the new 2460
            Assert.Equal("5", bill.cmb_GST.Text)
            ' Closing without adding leaves the five rows as they were.
            bill.btn_CloseFitting.PerformClick()
            Assert.Equal(5, bill.DataGridView1.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub QuantitiesComeFromTheDrawing()
        Using program As New TestProgram()
            program.AddDealer()
            AddCompany(program)
            Dim bill As frm_Bill = NewBill(program, "btn_Subsidy")
            ' Asks for drawing quantities before a company is chosen.
            bill.CheckBox2.Checked = True
            ' The box unchecks itself when it cannot fill.
            Assert.False(bill.CheckBox2.Checked)    ' nothing to fill before a company is chosen
            Assert.Equal({"First select Company"}, program.Driver.Messages)
            ' The quantities of a second record come from its own drawing, not the closed first one's.
            Dim mdi As MDIParent1 = bill.MdiParent
            ' Closing the record and making a new one brings up a fresh bill form and drawing
            ' form.
            mdi.btn_Closefile.PerformClick()
            mdi.btn_New.PerformClick()
            ' The Visible filter picks the new record's bill even if the closed one is still among
            ' the MDI children.
            bill = mdi.MdiChildren.OfType(Of frm_Bill)().Single(Function(f) f.Visible)
            ' Likewise, the visible drawing is the new record's.
            Dim graph As frm_graph = mdi.MdiChildren.OfType(Of frm_graph)().Single(Function(f) f.Visible)
            ' West and east sides of 70 m, so the lateral figure differs from the default 55.
            graph.TBWestLen1.Text = "70"
            graph.TBEastLen1.Text = "70"
            Pick(bill.cmb_Company, 0)
            ' Online drippers for plot 1.
            graph.cmb_Online1.Text = "ऑनलाईन"
            ' The ready layout puts a vertical main line on the drawing for the PVC quantity to
            ' measure.
            graph.btn_ReadyGraph.PerformClick()
            ' The fill runs now that both a company and a drawing exist.
            bill.CheckBox2.Checked = True
            ' The one vertical main line of the layout.
            Dim main As frm_graph.LineShape = graph.Shapes.OfType(Of frm_graph.LineShape)().Single(Function(s) s.LineType = "Pic_MainV")
            ' The main line's pixel length times the scale over 10; the next assert divides this
            ' by pixels per metre to get metres.
            Dim mainLength As Integer = CInt(Math.Abs(main.EndPoint.Y - main.StartPoint.Y) * Val(graph.TxtScale.Text) / 10)
            ' The one PVC row takes the main line's length, the laterals the plots' rows, the drippers the plants.
            Assert.Equal(CStr(CInt(mainLength / CInt(edpiX * 0.0394))), Cell(bill, 0, "qty"))
            ' Laterals: the 70 m west side times the plot's number of lines.
            Assert.Equal(CStr(Val(graph.TBWestLen1.Text) * Val(graph.txtTotLines1.Text)), Cell(bill, 1, "qty"))
            ' Plants times drippers per plant.
            Assert.Equal(CStr(Val(graph.txtTotCrops1.Text) * graph.Num_Dripper1.Value), Cell(bill, 2, "qty"))
            Assert.Equal("1", Cell(bill, 3, "qty"))    ' one screen filter drawn
            ' The lateral quantity is not zero, so the equality above is not met by two empty
            ' counts.
            Assert.NotEqual("0", Cell(bill, 1, "qty"))
            Assert.NotEqual("0.00", bill.txt_total.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HorizontalLateralsOfEveryFilledPlotAreCounted()
        Using program As New TestProgram()
            program.AddDealer()
            AddCompany(program)
            Dim bill As frm_Bill = NewBill(program, "btn_Subsidy")
            ' New opened a drawing form alongside the bill.
            Dim graph As frm_graph = bill.MdiParent.MdiChildren.OfType(Of frm_graph)().Single()
            program.Driver.WaitUntil(Function() edpiX <> 0)    ' the drawing's first paint records the DPI
            Pick(bill.cmb_Company, 0)
            graph.cmb_Online1.Text = "ऑनलाईन"
            ' The direction button turns the laterals horizontal, as the next line checks.
            graph.btn_Dishabadal.PerformClick()
            Assert.True(graph.Rad_LatDirectionHori1.Checked)
            ' Plots 5 and 6 are filled in with a Gat number, a north side and a line count.
            graph.txt_GatNo5.Text = "105"
            graph.TBNorthLen5.Text = "40"
            graph.txtTotLines5.Text = "20"
            graph.txt_GatNo6.Text = "106"
            graph.TBNorthLen6.Text = "30"
            graph.txtTotLines6.Text = "10"
            bill.CheckBox2.Checked = True
            ' Plot 1's laterals along its north side, and 40 x 20 + 30 x 10 for plots 5 and 6.
            Assert.Equal(CStr(Val(graph.TBNorthLen1.Text) * Val(graph.txtTotLines1.Text) + 1100), Cell(bill, 1, "qty"))
            ' No message was raised while counting several plots.
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub WithTheDrawingClosedTheBoxAsksForIt()
        Using program As New TestProgram()
            program.AddDealer()
            AddCompany(program)
            Dim bill As frm_Bill = NewBill(program, "btn_Subsidy")
            Pick(bill.cmb_Company, 0)
            ' The drawing form is closed while the bill stays open.
            bill.MdiParent.MdiChildren.OfType(Of frm_graph)().Single().Close()
            bill.CheckBox2.Checked = True
            ' The box unchecks itself, and the message asks for the drawing.
            Assert.False(bill.CheckBox2.Checked)
            Assert.Equal({"First open Graph"}, program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub AQuotationKeepsHeirsWitnessesAndTheBeneficiarysPhoto()
        Using program As New TestProgram()
            program.AddDealer()
            AddCompany(program)
            ' Quotation mode.
            Dim bill As frm_Bill = NewBill(program, "btn_Quotation")
            ' Button7 appears in quotation mode and opens Panel10.
            Assert.True(bill.Button7.Visible)
            bill.Button7.PerformClick()
            Assert.True(bill.Panel10.Visible)
            ' Panel10 is centred across the form: its left is (form width − panel width) \ 2, with
            ' one pixel allowed either way for the integer division.
            Assert.InRange(bill.Panel10.Left, (bill.Width - bill.Panel10.Width) \ 2 - 1, (bill.Width - bill.Panel10.Width) \ 2 + 1)
            bill.Btn_CloseVarasdar.PerformClick()
            Assert.False(bill.Panel10.Visible)

            ' The photo is written inside the test's data folder.
            Dim photo As String = IO.Path.Combine(program.DataFolder, "photo.png")
            ' A 40 × 30 bitmap, so the loaded picture can be recognised by its size.
            Using image As New Bitmap(40, 30)
                image.Save(photo, Drawing.Imaging.ImageFormat.Png)
            End Using
            ' The next file dialog answers with this path instead of waiting for a user.
            FormDriver.ChooseFileInNextDialog(photo)
            ' The photo's group box is visible in quotation mode.
            Assert.True(bill.GroupBox4.Visible)
            ' Clicking the picture opens the file dialog and loads the chosen file.
            FormDriver.Raise(bill.PicPhoto, "OnClick", EventArgs.Empty)
            ' The loaded image keeps its 40 × 30 size.
            Assert.Equal(New Size(40, 30), bill.PicPhoto.Image.Size)
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub
End Class
