Imports System.IO
Imports Xunit

''' <summary>
''' MDIParent1's records in each mode: New, Save (behind the payment check), Open through frm_open,
''' Delete and Close, with frm_Receipt and frm_Voucher; the dealer and scheme choices and the keys.
''' </summary>
Public Class RecordTests

    ''' <summary>
    ''' ProjectType values of the three modes, as Irrig stores them and as frm_open shows them in
    ''' its title. SQL results are compared against these constants, so they must match the
    ''' program's text exactly.
    ''' </summary>
    Private Const Subsidy As String = "सबसिडी प्रकरणे"
    Private Const Retail As String = "किरकोळ विक्री"
    Private Const Quotation As String = "कोटेशन"

    ''' <summary>The program's financial year of a date, as "2024-25" from April 2024 to March 2025.</summary>
    Private Shared Function FinancialYear(day As Date) As String
        ' April starts a year. For 15 April 2024 the month is 4, so first is 2024 and the result
        ' is "2024-25". For 31 March 2024 the month is 3, so first is 2023 and the result is
        ' "2023-24".
        Dim first As Integer = If(day.Month >= 4, day.Year, day.Year - 1)
        ' Substring(2) keeps the last two digits of a four-digit year, so 2025 becomes "25".
        Return first & "-" & (first + 1).ToString().Substring(2)
    End Function

    ''' <summary>The shown child form of a kind (closed records leave hidden ones behind).</summary>
    Private Shared Function Child(Of T As Form)(mdi As MDIParent1) As T
        ' Single throws when there is no visible form of the kind or when there are two. A mode
        ' that doesn't show the form, or that leaves an old one visible, therefore fails the
        ' calling test here.
        Return mdi.MdiChildren.OfType(Of T)().Single(Function(f) f.Visible)
    End Function

    ''' <summary>
    ''' Any() also counts hidden frm_graph children left by earlier records. After a later New, the
    ''' wait can end at once because edpiY is already set.
    ''' </summary>
    Private Shared Sub NewRecord(program As TestProgram, mdi As MDIParent1)
        ' PerformClick runs the button's Click handlers even though no window is focused.
        mdi.btn_New.PerformClick()
        ' The drawing measures with the screen's DPI, which its first paint records.
        If mdi.MdiChildren.OfType(Of frm_graph)().Any() Then program.Driver.WaitUntil(Function() edpiY <> 0)
    End Sub

    ''' <summary>A key pressed in a control (or the form, which previews its controls' keys), through its KeyDown handlers.</summary>
    Private Shared Sub Press(target As Control, key As Keys)
        ' With Keys.Control Or Keys.N, the KeyEventArgs reports Control as True and KeyCode as N,
        ' so handlers that test those see a Ctrl+N.
        FormDriver.Raise(target, "OnKeyDown", New KeyEventArgs(key))
    End Sub

    ''' <summary>A line of frm_Bill's grid as its item choice fills it: 10 m of 63 mm PVC pipe at 120.</summary>
    Private Shared Sub AddBillLine(bill As frm_Bill)
        ' The values follow the grid's column order. Quantity 10 at rate 120 gives the amount
        ' 1200, and later checks read "PVC Pipe" from ItemName and 10 from qty. The save stores it
        ' as Bill row SN 1 with Qty 10.0.
        bill.DataGridView1.Rows.Add(1, 1, 1, "Sample Irrigation Company", "PVC Pipe", "3917", "CML-1", Nothing, Nothing, "B1", 10, 100, 120, 0, 0, 1200, 12, "x", "IS-4985")
    End Sub

    ''' <summary>Closes the record, then opens the one that frm_open shows first, as the owner does.</summary>
    Private Shared Sub Reopen(mdi As MDIParent1)
        ' Closing first re-enables Open (Close leaves New and Open on). Without it, the Open click
        ' would find the button disabled.
        mdi.btn_Closefile.PerformClick()
        ' The first action shows frm_open. The second runs on the shown window and opens its
        ' current row, the first one listed.
        FormDriver.WhileShown(Of frm_open)(AddressOf mdi.btn_Open.PerformClick, Sub(window) window.btn_OpenFile.PerformClick())
    End Sub

    Private Shared Function Count(program As TestProgram, table As String) As Integer
        ' The table name is joined into the SQL and always comes from a literal in these tests.
        ' COUNT(*) arrives as an object, so CInt turns it into a number.
        Return CInt(program.Sql("SELECT COUNT(*) FROM " & table))
    End Function

    <Fact>
    Public Sub NewTakesTheNextNumbersOfTheDealerAndYearAndShowsTheModesForms()
        Using program As New TestProgram()
            program.AddDealer()
            program.AddDealer("Other Dealer")
            ' Taken from the clock, so the expectations below follow the day the suite runs on.
            Dim year As String = FinancialYear(Date.Now)
            ' Subsidy cases and retail sales count one series per dealer and year; quotations their own.
            For Each row In {(7, "SB 7", Subsidy, "Test Dealer", year), (8, "9", Retail, "Test Dealer", year), (9, "3", Quotation, "Test Dealer", year),
                             (10, "20", Subsidy, "Other Dealer", year), (11, "50", Subsidy, "Test Dealer", FinancialYear(Date.Now.AddYears(-1)))}
                ' Bill_No is the running record number for all dealers and years. BillNo is the
                ' shown number, and "SB 7" has a text prefix before 7.
                program.Sql("INSERT INTO Irrig (Bill_No, BillNo, ProjectType, Dukan_name, Iyear) VALUES (" & row.Item1 & ", '" & row.Item2 & "', '" & row.Item3 & "', '" & row.Item4 & "', '" & row.Item5 & "')")
            Next
            ' This receipt row has no dealer or year, yet it still sets the next reference.
            ' Receipt numbers count across all rows, as the extra-receipt test also shows with
            ' another dealer's row.
            program.Sql("INSERT INTO Extra_Rcpt (Ref_No) VALUES (4)")

            Dim mdi As MDIParent1 = program.OpenMode("btn_Subsidy")
            ' The dealer is chosen before New, because New fixes the numbering for the dealer that
            ' is selected at that moment.
            mdi.cmbDealer.SelectedItem = "Test Dealer"
            NewRecord(program, mdi)
            ' 12 is one more than the largest Bill_No, 11. That row belongs to last year's case,
            ' so this count ignores dealer and year.
            Assert.Equal("12", mdi.txt_SN.Text)
            ' 10 is one more than 9. The subsidy and retail rows of this dealer and year share one
            ' series, and "SB 7" counts as 7 under its prefix. The other dealer's 20 and last
            ' year's 50 are left out.
            Assert.Equal("10", mdi.txt_BillNo.Text)
            ' 5 follows the receipt reference 4 seeded above.
            Assert.Equal("5", Child(Of frm_Receipt)(mdi).txt_Ref_No.Text)
            Assert.Equal(year, Child(Of frm_Bill)(mdi).txt_year.Text)
            ' A subsidy case shows four forms (drawing, print, bill and receipt), the same count
            ' that the close test checks after a second New.
            Assert.True(Child(Of frm_graph)(mdi).Visible And Child(Of frm_Print)(mdi).Visible)
            ' The expected values are listed in the order New, Open, Save, Close, Delete. Delete
            ' stays off for an unsaved record and only turns on once a saved case is opened.
            Assert.Equal({False, False, True, True, False}, {mdi.btn_New.Enabled, mdi.btn_Open.Enabled, mdi.btn_Save.Enabled, mdi.btn_Closefile.Enabled, mdi.btn_Delete.Enabled})
            ' Dealer and scheme are locked while a record is open, so the numbering taken at New
            ' cannot change under it.
            Assert.False(mdi.cmbDealer.Enabled Or mdi.cmb_Yojna.Enabled)
            ' The form is closed so the next mode gets a fresh MDIParent1 on the same database.
            mdi.Close()

            mdi = program.OpenMode("btn_Quotation")
            ' The dealer chosen in the subsidy window is the one selected here, without being
            ' picked again.
            Assert.Equal("Test Dealer", mdi.cmbDealer.Text)
            NewRecord(program, mdi)
            ' Quotations keep their own series, so the seeded quotation 3 leads to 4, not to the
            ' subsidy's 10.
            Assert.Equal("4", mdi.txt_BillNo.Text)
            ' OrderBy makes the check independent of the order in which the children were created.
            Assert.Equal({"frm_Bill", "frm_graph"}, mdi.MdiChildren.Where(Function(f) f.Visible).Select(Function(f) f.Name).OrderBy(Function(n) n))
            ' Messages collects every message box the program raised. An empty list means New gave
            ' no warnings.
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub SaveOfANewCaseIsRefusedWithoutAPayment()
        Using program As New TestProgram()
            program.AddDealer()
            Dim mdi As MDIParent1 = program.OpenMode("btn_Subsidy")
            NewRecord(program, mdi)
            mdi.cmb_Farmer.Text = "Ram Patil"
            mdi.btn_Save.PerformClick()
            ' This is the one message raised. The save stops at the payment check before anything
            ' is written.
            Assert.Equal({"Not Registered" & vbNewLine & "कृपया ह्या डीलर ला महा DBT साठी Register करा. किंवा Files Recharge करा."}, program.Driver.Messages)
            Assert.Equal(0, Count(program, "Irrig"))
            ' Save stays enabled, so the same record can be saved once the dealer pays.
            Assert.True(mdi.btn_Save.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ASavedSubsidyCaseOpensWithItsDrawingHeirsReceiptPhotoAndBill()
        Using program As New TestProgram()
            ' The photo checks below look for a folder named by Bill_No under this path.
            appPath = program.DataFolder ' photos are kept under appPath
            program.AddDealer()
            ' Gives the dealer a payment that lets saves through.
            program.GiveRegistration()
            Dim mdi As MDIParent1 = program.OpenMode("btn_Subsidy")
            NewRecord(program, mdi)
            mdi.cmb_Farmer.Text = "Ram Patil"
            mdi.cmb_Village.Text = "Wagholi"
            mdi.txt_Mob.Text = "9822000000"
            Dim graph As frm_graph = Child(Of frm_graph)(mdi)
            graph.txt_GatNo1.Text = "112"
            ' This box is stored as Varsdar1, as the Irrig query below shows, and TBNorthLen1 is
            ' stored as length.
            graph.txt_GatNo5.Text = "Sita Patil"
            graph.TBNorthLen1.Text = "40"
            graph.TBSouthLen1.Text = "40"
            ' Draws the plot from the entered sides, which fills Shapes and Pic_Control.
            graph.btn_ReadyGraph.PerformClick()
            ' Counted before saving, so the saved rows and the redrawn record can be compared with
            ' the drawing as it was.
            Dim lines As Integer = graph.Shapes.Count
            ' Pic_Control can hold Nothing slots, so only the filled ones are counted.
            Dim symbols As Integer = graph.Pic_Control.Count(Function(p) p IsNot Nothing)
            Dim print As frm_Print = Child(Of frm_Print)(mdi)
            ' Rows of this grid become Varasdar_Mast rows under the case's Bill_No.
            print.DataGridView1.Rows.Add("Gita Patil")
            print.txt_ac_no.Text = "12345"
            ' PicPhoto is saved as photo.jpg in the record's folder.
            print.PicPhoto.Image = New Bitmap(40, 40)
            ' An inspection photo goes to both of its boxes, as frm_Print's picker puts it.
            print.PictureBox2.Image = New Bitmap(40, 40)
            ' PictureBox2 is saved as tapasaniphoto.jpg. PictureBox4 gets no image and is still
            ' empty after reopening.
            print.PictureBox3.Image = print.PictureBox2.Image
            ' This amount is saved as an Extra_Rcpt row tied to Bill_No 1, with reference 1.
            Child(Of frm_Receipt)(mdi).txt_Rcpt_Amount.Text = "5000"
            AddBillLine(Child(Of frm_Bill)(mdi))
            mdi.btn_Save.PerformClick()

            ' The single message names bill number 1.
            Assert.Equal({"बिल क्र.: 1 सेव्ह झाले आहे."}, program.Driver.Messages)
            ' SQLite's || joins the columns into one string. The first two fields are Bill_No and
            ' BillNo, both 1 on an empty database, and Yojna holds the default scheme.
            Assert.Equal("1|1|Ram Patil|Wagholi|112|40|Sita Patil|12345|" & Subsidy & "|महा DBT|" & FinancialYear(Date.Now),
                         program.Sql("SELECT Bill_No||'|'||BillNo||'|'||farmer_name||'|'||Village||'|'||gat_no||'|'||length||'|'||Varsdar1||'|'||ac_no||'|'||ProjectType||'|'||Yojna||'|'||Iyear FROM Irrig"))
            Assert.Equal("Gita Patil", program.Sql("SELECT Varasdar FROM Varasdar_Mast WHERE Bill_No = 1"))
            ' Every drawn line and every filled symbol becomes one GraphControls row.
            Assert.Equal(lines + symbols, CInt(program.Sql("SELECT COUNT(*) FROM GraphControls WHERE Bill_No = 1")))
            Assert.Equal(1, CInt(program.Sql("SELECT COUNT(*) FROM PlotDetails WHERE Bill_No = 1 AND FiA_x1 IS NOT NULL")))
            ' Rcpt_Amount comes back as 5000.0 because the stored value is a real number.
            Assert.Equal("1|5000.0", program.Sql("SELECT Ref_No||'|'||Rcpt_Amount FROM Extra_Rcpt WHERE Bill_No = 1"))
            Assert.Equal("1|PVC Pipe|10.0", program.Sql("SELECT SN||'|'||Item_Name||'|'||Qty FROM Bill WHERE Bill_No = 1"))
            Assert.True(File.Exists(Path.Combine(program.DataFolder, "1", "photo.jpg")))
            Assert.True(File.Exists(Path.Combine(program.DataFolder, "1", "tapasaniphoto.jpg")))

            ' Saved again, the open record is edited in place.
            mdi.btn_Save.PerformClick()
            ' Each of the four tables still has one row, so the second save updated the open
            ' record's rows instead of adding more.
            Assert.Equal({1, 1, 1, 1}, {Count(program, "Irrig"), Count(program, "Bill"), Count(program, "Extra_Rcpt"), Count(program, "PlotDetails")})

            mdi.btn_Closefile.PerformClick()
            FormDriver.WhileShown(Of frm_open)(AddressOf mdi.btn_Open.PerformClick,
                         Sub(window)
                             ' Only the current year appears, because the list comes from this
                             ' dealer's saved records.
                             Assert.Equal({FinancialYear(Date.Now)}, window.cmb_Year.Items.Cast(Of String))
                             Assert.Equal("Ram Patil", window.DataGridView1.CurrentRow.Cells("farmer_name").Value)
                             window.btn_OpenFile.PerformClick()
                         End Sub)
            ' These fields are read back from the Irrig row.
            Assert.Equal({"1", "Ram Patil", "Wagholi", "9822000000"}, {mdi.txt_SN.Text, mdi.cmb_Farmer.Text, mdi.cmb_Village.Text, mdi.txt_Mob.Text})
            ' Delete is available now that a saved case is open.
            Assert.True(mdi.btn_Delete.Enabled)
            graph = Child(Of frm_graph)(mdi)
            Assert.Equal({"112", "Sita Patil", "40"}, {graph.txt_GatNo1.Text, graph.txt_GatNo5.Text, graph.TBNorthLen1.Text})
            ' The redrawn record must have as many lines and symbols as before the save, or the
            ' drawing was rebuilt differently from the saved rows.
            Assert.Equal(lines, graph.Shapes.Count)
            Assert.Equal(symbols, graph.Pic_Control.Count(Function(p) p IsNot Nothing))
            Assert.NotNull(graph.firstAnchor1)
            print = Child(Of frm_Print)(mdi)
            Assert.Equal("Gita Patil", print.DataGridView1.Rows(0).Cells("Varasdar").Value)
            Assert.Equal("12345", print.txt_ac_no.Text)
            Assert.NotNull(print.PicPhoto.Image)
            Assert.NotNull(print.PictureBox2.Image)
            ' Only boxes whose photo file exists get an image on opening.
            Assert.Null(print.PictureBox4.Image)
            ' 5000.0 is stored, but the box shows "5000".
            Assert.Equal("5000", Child(Of frm_Receipt)(mdi).txt_Rcpt_Amount.Text)
            Dim bill As frm_Bill = Child(Of frm_Bill)(mdi)
            ' CStr(10.0) gives "10", so the check holds whether the cell holds a number or text.
            Assert.Equal({"PVC Pipe", "10"}, {CStr(bill.DataGridView1.Rows(0).Cells("ItemName").Value), CStr(bill.DataGridView1.Rows(0).Cells("qty").Value)})
        End Using
    End Sub

    <Fact>
    Public Sub AQuotationKeepsItsWitnessesHeirsAndPhotoOnTheBillForm()
        Using program As New TestProgram()
            appPath = program.DataFolder ' photos are kept under appPath
            program.AddDealer()
            program.GiveRegistration()
            Dim mdi As MDIParent1 = program.OpenMode("btn_Quotation")
            NewRecord(program, mdi)
            mdi.cmb_Farmer.Text = "Shyam Jadhav"
            Dim bill As frm_Bill = Child(Of frm_Bill)(mdi)
            bill.txt_Sakshidar1.Text = "Mohan"
            bill.txt_VihirMalak.Text = "Shyam"
            ' Saved as crop_age.
            bill.NumericUpDown1.Value = 18
            ' In quotation mode the heirs are entered on the bill form, and they still go to
            ' Varasdar_Mast.
            bill.DataGridView2.Rows.Add("Rekha Jadhav")
            bill.PicPhoto.Image = New Bitmap(40, 40)
            mdi.btn_Save.PerformClick()
            ' The query adds three separators, but the expected text has six. Sakshidar1 itself
            ' therefore holds the first witness followed by three empty parts joined with "|".
            Assert.Equal("कोटेशन|Mohan||||Shyam|18", program.Sql("SELECT ProjectType||'|'||Sakshidar1||'|'||VihirMalak||'|'||crop_age FROM Irrig"))
            Assert.Equal("Rekha Jadhav", program.Sql("SELECT Varasdar FROM Varasdar_Mast WHERE Bill_No = 1"))
            ' The photo is stored in the same per-record folder as a subsidy case's photo.
            Assert.True(File.Exists(Path.Combine(program.DataFolder, "1", "photo.jpg")))

            Reopen(mdi)
            bill = Child(Of frm_Bill)(mdi)
            Assert.Equal({"Shyam Jadhav", "Mohan", "Shyam", "18"}, {mdi.cmb_Farmer.Text, bill.txt_Sakshidar1.Text, bill.txt_VihirMalak.Text, bill.NumericUpDown1.Value.ToString()})
            Assert.Equal("Rekha Jadhav", bill.DataGridView2.Rows(0).Cells("Varasdar").Value)
            Assert.NotNull(bill.PicPhoto.Image)
        End Using
    End Sub

    <Fact>
    Public Sub ARetailSaleOpensByDoubleClick()
        Using program As New TestProgram()
            program.AddDealer()
            program.GiveRegistration()
            Dim mdi As MDIParent1 = program.OpenMode("btn_Retail")
            NewRecord(program, mdi)
            ' A retail sale shows only the bill form.
            Assert.Equal({"frm_Bill"}, mdi.MdiChildren.Where(Function(f) f.Visible).Select(Function(f) f.Name))
            mdi.cmb_Farmer.Text = "Ganesh Shinde"
            ' A checked box is stored as -1 in nonisiOn, the value of True in VB.
            mdi.ChkbNonISI.Checked = True
            AddBillLine(Child(Of frm_Bill)(mdi))
            mdi.btn_Save.PerformClick()
            ' The retail ProjectType is stored along with the farmer and the flag.
            Assert.Equal(Retail & "|Ganesh Shinde|-1", program.Sql("SELECT ProjectType||'|'||farmer_name||'|'||nonisiOn FROM Irrig"))
            Assert.Equal(1, Count(program, "Bill"))

            mdi.btn_Closefile.PerformClick()
            FormDriver.WhileShown(Of frm_open)(AddressOf mdi.btn_Open.PerformClick,
                         Sub(window)
                             Dim grid As DataGridView = window.DataGridView1
                             ' The column comes from the current cell, so the double-click lands
                             ' on a visible column of row 0. The handler opens the record without
                             ' the Open button.
                             FormDriver.Raise(grid, "OnCellDoubleClick", New DataGridViewCellEventArgs(grid.CurrentCell.ColumnIndex, 0))
                         End Sub)
            Assert.Equal("Ganesh Shinde", mdi.cmb_Farmer.Text)
            Assert.True(mdi.ChkbNonISI.Checked)
            Assert.Equal("PVC Pipe", Child(Of frm_Bill)(mdi).DataGridView1.Rows(0).Cells("ItemName").Value)
        End Using
    End Sub

    <Fact>
    Public Sub APurchaseChallanKeepsItsSupplier()
        Using program As New TestProgram()
            program.AddDealer()
            program.GiveRegistration()
            Dim mdi As MDIParent1 = program.OpenMode("btn_PurChallan")
            NewRecord(program, mdi)
            ' In this mode the supplier's invoice number is what the record stores as BillNo.
            mdi.cmb_PurBillNo.Text = "INV-77"
            mdi.Cmb_PurParty.Text = "Jain Pipes"
            mdi.txt_PurGSTN.Text = "27ABCDE1234F1Z5"
            ' Saved as Pur_SprinklerSet.
            mdi.NumericUD.Value = 2
            AddBillLine(Child(Of frm_Bill)(mdi))
            mdi.btn_Save.PerformClick()
            ' The message begins with whatever text the mode gives Label12, followed by the
            ' invoice number.
            Assert.Equal({mdi.Label12.Text & " INV-77 सेव्ह झाले आहे."}, program.Driver.Messages)
            Assert.Equal("INV-77|Jain Pipes|27ABCDE1234F1Z5|2", program.Sql("SELECT BillNo||'|'||Pur_Party||'|'||Pur_Party_GSTN||'|'||Pur_SprinklerSet FROM Irrig"))

            Reopen(mdi)
            Assert.Equal({"INV-77", "Jain Pipes", "27ABCDE1234F1Z5", "2"}, {mdi.cmb_PurBillNo.Text, mdi.Cmb_PurParty.Text, mdi.txt_PurGSTN.Text, mdi.NumericUD.Value.ToString()})
            ' The grid's empty new-row placeholder is left out, so the count is just the saved
            ' line.
            Assert.Equal(1, Child(Of frm_Bill)(mdi).DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        End Using
    End Sub

    <Fact>
    Public Sub ASupplierSavedWithoutAGstnIsChosenAgain()
        Using program As New TestProgram()
            program.AddDealer()
            ' The supplier is saved with no Pur_Party_GSTN, so that column is null.
            program.Sql("INSERT INTO Irrig (Bill_No, BillNo, Pur_Party, Dukan_name, ProjectType) VALUES (1, 'INV-1', 'Jain Pipes', 'Test Dealer', 'खरेदी डिलीव्हरी चलन')")
            Dim mdi As MDIParent1 = program.OpenMode("btn_PurChallan")
            NewRecord(program, mdi)
            ' Choosing the supplier fills the GSTN box from the stored row, and a null becomes an
            ' empty box rather than an error.
            mdi.Cmb_PurParty.SelectedItem = "Jain Pipes"
            Assert.Equal("", mdi.txt_PurGSTN.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ABillNumberWithAOneLetterPrefixOpensWithItsPrefix()
        Using program As New TestProgram()
            program.AddDealer()
            program.GiveRegistration()
            Dim mdi As MDIParent1 = program.OpenMode("btn_Retail")
            NewRecord(program, mdi)
            ' The prefix is joined to the number, so prefix "R" and number 1 are stored as "R1".
            mdi.txtStringBillNo.Text = "R"
            mdi.cmb_Farmer.Text = "Ganesh Shinde"
            mdi.btn_Save.PerformClick()
            Assert.Equal("R1", program.Sql("SELECT BillNo FROM Irrig"))

            Reopen(mdi)
            ' On opening, the stored "R1" is split back into the prefix "R" and the number "1".
            Assert.Equal({"R", "1"}, {mdi.txtStringBillNo.Text, mdi.txt_BillNo.Text})
        End Using
    End Sub

    <Fact>
    Public Sub AnExtraReceiptIsSavedOpenedEditedAndDeleted()
        Using program As New TestProgram()
            program.AddDealer()
            program.GiveRegistration()
            ' This row belongs to another dealer and year, yet 6 still makes the next reference 7.
            program.Sql("INSERT INTO Extra_Rcpt (Ref_No, Dukan_name, IYear) VALUES (6, 'Other Dealer', '2020-21')")
            Dim mdi As MDIParent1 = program.OpenMode("btn_ExtraRcpt")
            NewRecord(program, mdi)
            Dim receipt As frm_Receipt = Child(Of frm_Receipt)(mdi)
            ' The year shown follows today's date until the receipt date is changed.
            Assert.Equal({"7", FinancialYear(Date.Now)}, {receipt.txt_Ref_No.Text, receipt.txt_year.Text})
            mdi.cmb_Farmer.Text = "Sunil More"
            receipt.txt_Rcpt_Amount.Text = "700"
            ' The year is the receipt date's financial year, which ends in March.
            receipt.DateTimePicker1.Value = New Date(2024, 3, 31)
            mdi.btn_Save.PerformClick()
            ' Saved again before it is closed, the new receipt edits its own row.
            receipt.txt_Details.Text = "Advance"
            mdi.btn_Save.PerformClick()
            ' The seeded row holds Sr_No 1, so the new receipt is Sr_No 2.
            Assert.Equal("7|700.0|Advance|Sunil More|Test Dealer|2023-24", program.Sql("SELECT Ref_No||'|'||Rcpt_Amount||'|'||Details||'|'||farmer_name||'|'||Dukan_name||'|'||IYear FROM Extra_Rcpt WHERE Sr_No = 2"))

            Reopen(mdi)
            receipt = Child(Of frm_Receipt)(mdi)
            ' Rcpt_Amount is stored as 700.0, but the box shows "700".
            Assert.Equal({"7", "700", "Advance", "Sunil More"}, {receipt.txt_Ref_No.Text, receipt.txt_Rcpt_Amount.Text, receipt.txt_Details.Text, mdi.cmb_Farmer.Text})
            receipt.txt_Rcpt_Amount.Text = "750"
            mdi.btn_Save.PerformClick()
            ' group_concat over Sr_No 2 returns the single edited amount.
            Assert.Equal("750.0", program.Sql("SELECT group_concat(Rcpt_Amount) FROM Extra_Rcpt WHERE Sr_No = 2"))

            ' The driver answers the confirmation box, and Yes lets the delete go ahead.
            program.Driver.Answer = DialogResult.Yes
            mdi.btn_Delete.PerformClick()
            ' The remaining row is the other dealer's seeded receipt, so only the open receipt was
            ' removed.
            Assert.Equal(1, Count(program, "Extra_Rcpt"))
            Assert.True(mdi.btn_New.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ACashVoucherIsSavedOpenedEditedAndDeleted()
        Using program As New TestProgram()
            program.AddDealer()
            program.GiveRegistration()
            ' This Irrig row is there so the voucher delete can be seen to leave cases alone.
            program.Sql("INSERT INTO Irrig (Bill_No, farmer_name) VALUES (1, 'Ram Patil')")
            Dim mdi As MDIParent1 = program.OpenMode("btn_Voucher")
            NewRecord(program, mdi)
            Dim voucher As frm_Voucher = Child(Of frm_Voucher)(mdi)
            ' CashPmnt is empty, so the first reference is 1.
            Assert.Equal({"1", FinancialYear(Date.Now)}, {voucher.txt_Ref_No.Text, voucher.txt_year.Text})
            voucher.Cmb_Exp_Name.Text = "Diesel"
            voucher.txt_Paid_Amount.Text = "250"
            mdi.btn_Save.PerformClick()
            voucher.txt_Details.Text = "Tractor"
            mdi.btn_Save.PerformClick()
            ' txt_Details is stored as Narration.
            Assert.Equal("1|Diesel|250.0|Tractor|Test Dealer", program.Sql("SELECT Ref_No||'|'||Exp_Name||'|'||Paid_Amount||'|'||Narration||'|'||Dukan_name FROM CashPmnt"))

            Reopen(mdi)
            voucher = Child(Of frm_Voucher)(mdi)
            Assert.Equal({"1", "Diesel", "250", "Tractor"}, {voucher.txt_Ref_No.Text, voucher.Cmb_Exp_Name.Text, voucher.txt_Paid_Amount.Text, voucher.txt_Details.Text})
            voucher.txt_Paid_Amount.Text = "300"
            mdi.btn_Save.PerformClick()
            ' group_concat covers the whole table. A second insert would show up as two values,
            ' such as "250.0,300.0".
            Assert.Equal("300.0", program.Sql("SELECT group_concat(Paid_Amount) FROM CashPmnt"))

            program.Driver.Answer = DialogResult.Yes
            mdi.btn_Delete.PerformClick()
            ' Only the voucher is removed, and the Irrig row stays.
            Assert.Equal({0, 1}, {Count(program, "CashPmnt"), Count(program, "Irrig")})

            ' A second new voucher prints its own row, not that of the hidden voucher forms before it.
            NewRecord(program, mdi)
            ' Child picks the visible new form, because the earlier voucher forms are still
            ' children but hidden.
            voucher = Child(Of frm_Voucher)(mdi)
            voucher.Cmb_Exp_Name.Text = "Petrol"
            mdi.btn_Save.PerformClick()
            ' Inside the report viewer, the grid is found through Find, and the first row of its
            ' bound DataTable must be the new voucher's.
            FormDriver.WhileShown(Of frm_ReportViewer)(AddressOf voucher.Btn_Print.PerformClick,
                         Sub(viewer) Assert.Equal("Petrol", CType(FormDriver.Find(Of DataGridView)(viewer.ReportViewer1, "Rows").DataSource, DataTable).Rows(0)("Exp_Name")))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheCaseAndItsRows()
        Using program As New TestProgram()
            appPath = program.DataFolder ' photos are kept under appPath
            program.AddDealer()
            program.GiveRegistration()
            Dim mdi As MDIParent1 = program.OpenMode("btn_Subsidy")
            NewRecord(program, mdi)
            mdi.cmb_Farmer.Text = "Ram Patil"
            ' The drawing gives the case GraphControls and PlotDetails rows, and its heir gives a
            ' Varasdar_Mast row, so the delete has rows in every table to remove.
            Child(Of frm_graph)(mdi).btn_ReadyGraph.PerformClick()
            Child(Of frm_Print)(mdi).DataGridView1.Rows.Add("Gita Patil")
            AddBillLine(Child(Of frm_Bill)(mdi))
            mdi.btn_Save.PerformClick()
            mdi.btn_Closefile.PerformClick()
            ' With no record open, Delete is off.
            Assert.False(mdi.btn_Delete.Enabled)
            FormDriver.WhileShown(Of frm_open)(AddressOf mdi.btn_Open.PerformClick, Sub(window) window.btn_OpenFile.PerformClick())

            ' Answered No, nothing goes.
            program.Driver.Answer = DialogResult.No
            mdi.btn_Delete.PerformClick()
            ' After No, the case is still there.
            Assert.Equal(1, Count(program, "Irrig"))
            program.Driver.Answer = DialogResult.Yes
            mdi.btn_Delete.PerformClick()
            ' Deleting the case removes its rows from all five tables that key on Bill_No.
            Assert.Equal({0, 0, 0, 0, 0}, {Count(program, "Irrig"), Count(program, "Bill"), Count(program, "Varasdar_Mast"), Count(program, "PlotDetails"), Count(program, "GraphControls")})
            ' The last message names bill number 1, after two spaces.
            Assert.Equal("बिल नं.:  1" & vbCrLf & "हे रेकॉर्ड नष्ट झाले आहे. ते पुन्हा बघता येणार नाही.", program.Driver.Messages.Last())
            ' Panel1 is hidden once no record is open.
            Assert.False(mdi.Panel1.Visible)
            ' The expected values are in the order New, Open, Save.
            Assert.Equal({True, True, False}, {mdi.btn_New.Enabled, mdi.btn_Open.Enabled, mdi.btn_Save.Enabled})
        End Using
    End Sub

    <Fact>
    Public Sub CloseLeavesNoRecordOpen()
        ' No registration is needed, since nothing is saved.
        Using program As New TestProgram()
            program.AddDealer()
            Dim mdi As MDIParent1 = program.OpenMode("btn_Subsidy")
            NewRecord(program, mdi)
            mdi.btn_Closefile.PerformClick()
            ' Forms of the closed record may remain as hidden children, but none stays visible.
            Assert.Empty(mdi.MdiChildren.Where(Function(f) f.Visible))
            Assert.False(mdi.Panel1.Visible Or mdi.lbl_quotwise.Visible)
            Assert.Equal({True, True, False, False, False}, {mdi.btn_New.Enabled, mdi.btn_Open.Enabled, mdi.btn_Save.Enabled, mdi.btn_Closefile.Enabled, mdi.btn_Delete.Enabled})
            ' Dealer and scheme can be chosen again once the record is closed.
            Assert.True(mdi.cmbDealer.Enabled And mdi.cmb_Yojna.Enabled)
            ' A new record then gets new forms.
            NewRecord(program, mdi)
            ' The four visible forms are the new record's. The old ones stay hidden and are not
            ' counted.
            Assert.Equal(4, mdi.MdiChildren.Count(Function(f) f.Visible))
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub EachScreenButtonTellsItsOwnLoadingWindowToClose()
        Using program As New TestProgram()
            program.AddDealer()
            program.GiveRegistration()
            Dim mdi As MDIParent1 = program.OpenMode("btn_Subsidy")
            NewRecord(program, mdi)
            ' The loading window is made on a thread of its own (and not shown under Mono); MDIParent1 keeps it in a private field.
            Dim loader As Reflection.FieldInfo = GetType(MDIParent1).GetField("loaderForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            For Each button As Button In {mdi.btn_Graph, mdi.btn_Bill, mdi.btn_Print, mdi.btn_Rcpt}
                ' The current value is kept so that a new loading window can be told apart from
                ' the old one.
                Dim before As Object = loader.GetValue(mdi)
                button.PerformClick()
                ' IsNot compares references, so the wait ends only when the field holds a
                ' different window object.
                program.Driver.WaitUntil(Function() loader.GetValue(mdi) IsNot before)
                ' The button's name is the assertion message, so a failure shows which button it
                ' was.
                Assert.True(CType(loader.GetValue(mdi), LoaderForm).CloseForm, button.Name)
            Next
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub TheOpenWindowListsTheDealersYearAndCompanyAndSearchesFarmers()
        Using program As New TestProgram()
            program.AddDealer()
            ' These rows supply the names listed in cmb_Company.
            program.Sql("INSERT INTO default_company_trans (comp_sr, company_name) VALUES (1, 'Jain Irrigation'), (2, 'Netafim')")
            Dim year As String = FinancialYear(Date.Now)
            ' Two rows are this dealer's cases this year, one is from an older year and one
            ' belongs to another dealer.
            For Each row In {(1, "1", "Ram Patil", "Jain Irrigation", "Test Dealer", year), (2, "2", "Shyam Jadhav", "Netafim", "Test Dealer", year),
                             (3, "3", "Hari More", "Netafim", "Test Dealer", "2019-20"), (4, "4", "Other Farmer", "Netafim", "Other Dealer", year)}
                program.Sql("INSERT INTO Irrig (Bill_No, BillNo, farmer_name, comp_name, Dukan_name, Iyear, ProjectType, IDate) VALUES (" & row.Item1 & ", '" & row.Item2 & "', '" & row.Item3 & "', '" & row.Item4 & "', '" & row.Item5 & "', '" & row.Item6 & "', '" & Retail & "', '2024-05-01 00:00:00')")
            Next
            Dim mdi As MDIParent1 = program.OpenMode("btn_Retail")
            FormDriver.WhileShown(Of frm_open)(AddressOf mdi.btn_Open.PerformClick,
                         Sub(window)
                             ' The years come only from this dealer's rows. Descending order puts
                             ' the current year before "2019-20".
                             Assert.Equal({year, "2019-20"}, window.cmb_Year.Items.Cast(Of String).OrderByDescending(Function(y) y))
                             ' The current year is selected by default.
                             Assert.Equal(year, window.cmb_Year.Text)
                             ' Two rows: this dealer's cases in the selected year.
                             Assert.Equal(2, window.DataGridView1.Rows.Count)
                             window.cmb_Company.SelectedItem = "Netafim"
                             ' The company filter leaves only the case with that company.
                             Assert.Equal({"Shyam Jadhav"}, window.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("farmer_name").Value)))
                             window.cmb_Company.SelectedItem = "All"
                             window.Btn_Search.PerformClick()
                             ' The search button shows Panel6.
                             Assert.True(window.Panel6.Visible)
                             ' Lower-case text finds the capitalised name, so the search ignores
                             ' case.
                             window.TextBox1.Text = "patil"
                             Press(window.TextBox1, Keys.Enter)
                             ' Exactly one of the listed cases matches the search text.
                             Assert.Equal("Total Results:1", window.LblSearchResult.Text)
                             Assert.Equal("Ram Patil", window.DataGridView1.CurrentRow.Cells("farmer_name").Value)
                             window.btn_OpenFile.PerformClick()
                         End Sub)
            ' The matched case is opened, with Bill_No 1.
            Assert.Equal({"1", "Ram Patil"}, {mdi.txt_SN.Text, mdi.cmb_Farmer.Text})
        End Using
    End Sub

    <Fact>
    Public Sub WithNoRecordsTheOpenWindowSaysSoAndCloses()
        Using program As New TestProgram()
            program.AddDealer()
            Dim mdi As MDIParent1 = program.OpenMode("btn_Voucher")
            ' There are no vouchers yet, so Open only reports that and goes no further.
            mdi.btn_Open.PerformClick()
            ' The message begins with the dealer's name.
            Assert.Equal({"Test Dealer ह्या डीलर चे" & vbCrLf & "कॅश व्हाउचर चे कोणतेही रेकॉर्ड बनविलेले नाही."}, program.Driver.Messages)
            ' No frm_open is left open after the message.
            Assert.False(Application.OpenForms.OfType(Of frm_open)().Any())
            Assert.True(mdi.btn_New.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AQuotationStartsASubsidyCase()
        Using program As New TestProgram()
            appPath = program.DataFolder ' photos are kept under appPath
            program.AddDealer()
            program.GiveRegistration()
            Dim mdi As MDIParent1 = program.OpenMode("btn_Quotation")
            NewRecord(program, mdi)
            mdi.cmb_Farmer.Text = "Shyam Jadhav"
            mdi.cmb_Village.Text = "Loni"
            AddBillLine(Child(Of frm_Bill)(mdi))
            mdi.btn_Save.PerformClick()
            ' Closing the quotation window leaves its saved record in the database for the subsidy
            ' mode to find.
            mdi.Close()

            mdi = program.OpenMode("btn_Subsidy")
            NewRecord(program, mdi)
            ' The link shows in subsidy mode on New once a quotation has been saved. Closing the
            ' record hides it again.
            Assert.True(mdi.lbl_quotwise.Visible)
            ' OnLinkClicked is raised with the label's first link, as a click on it would do.
            FormDriver.WhileShown(Of frm_open)(Sub() FormDriver.Raise(mdi.lbl_quotwise, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(mdi.lbl_quotwise.Links(0))),
                         Sub(window)
                             ' frm_open lists quotations here, so its title is the quotation type.
                             Assert.Equal(Quotation, window.lblTitle.Text)
                             window.btn_OpenFile.PerformClick()
                         End Sub)
            ' The case keeps its own numbers and takes the quotation's farmer and bill.
            Assert.Equal({"2", "1", "Shyam Jadhav", "Loni"}, {mdi.txt_SN.Text, mdi.txt_BillNo.Text, mdi.cmb_Farmer.Text, mdi.cmb_Village.Text})
            Assert.Equal("PVC Pipe", Child(Of frm_Bill)(mdi).DataGridView1.Rows(0).Cells("ItemName").Value)
            mdi.btn_Save.PerformClick()
            ' The inner ORDER BY sorts the rows so group_concat joins them by Bill_No. The
            ' quotation stays as it was, and the case becomes a second row.
            Assert.Equal("1|" & Quotation & "|Shyam Jadhav;2|" & Subsidy & "|Shyam Jadhav", program.Sql("SELECT group_concat(Bill_No||'|'||ProjectType||'|'||farmer_name, ';') FROM (SELECT * FROM Irrig ORDER BY Bill_No)"))
            ' The bill line is copied to the case, so each record has its own Bill row.
            Assert.Equal(2, Count(program, "Bill"))
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingADealerCopiesItsFlagsAndPaymentStatus()
        Using program As New TestProgram()
            program.AddDealer()
            program.AddDealer("Pokra Dealer")
            ' The flags are stored as -1 or 1, cnt starts at 0, and r_lat is 2.5.
            program.Sql("UPDATE Dealer_Mast SET Composition = -1, HSNCode = -1, PrintLabel = -1, InstChargeOn = -1, Ebzt = 1, Zfbs = 1, r_Inline = 1, r_pipe60 = 1, ShowBIS = -1, r_lat = 2.5, cnt = 0 WHERE Dealer_Name = 'Pokra Dealer'")
            ' This payment is dated now and sets pokra but not mahadbt.
            program.Sql("INSERT INTO Payment_Mast (Dealer_Name, pDate, amount, mahadbt, pokra, pfor) VALUES ('Pokra Dealer', '" & Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & "', 0, 0, -1, 'One Time Registration')")
            Dim mdi As MDIParent1 = program.OpenMode("btn_Subsidy")
            ' The first dealer has no payment on record, so the status bar says it is not
            ' registered.
            Assert.Equal({"Test Dealer", "Not Registered"}, {mdi.cmbDealer.Text, mdi.ToolStripStatusLabel.Text})
            Assert.False(mdi.ChkComposition.Checked)

            mdi.cmbDealer.SelectedItem = "Pokra Dealer"
            ' Both -1 and 1 stored values come through as checked boxes.
            Assert.Equal({True, True, True, True, True, True, True, True, True}, {mdi.ChkComposition.Checked, mdi.ChkHSNCode.Checked, mdi.ChkPrintHead.Checked, mdi.ChkInstChargeOn.Checked, mdi.ChkEbzt.Checked, mdi.Chk_Disc.Checked, mdi.Chkr_inline.Checked, mdi.Check_DiscAmt.Checked, mdi.ChkShowBIS.Checked})
            Assert.Equal("2.5", mdi.TB_r_lat.Text)
            ' Choosing the dealer raises its cnt to 1, while the other stays at 0. The next
            ' opening then selects the dealer chosen here.
            Assert.Equal("Test Dealer:0,Pokra Dealer:1", program.Sql("SELECT group_concat(Dealer_Name||':'||cnt) FROM Dealer_Mast"))
            ' Registered for पोकरा only: महा DBT is not registered; पोकरा is, and leaves out the machines.
            Assert.Equal("Not Registered", mdi.lblExpiry.Text)
            mdi.cmb_Yojna.SelectedItem = "पोकरा"
            Assert.False(mdi.lblExpiry.Visible)
            ' The date is the payment date plus 365 days in dd/MM/yyyy. The payment is dated now,
            ' so this is today plus 365 days.
            Assert.Equal("पोकरा Valid till: " & Date.Now.AddDays(365).ToString("dd/MM/yyyy"), mdi.ToolStripStatusLabel.Text)
            ' Each list check looks for one of the set types, so changing the scheme changes the
            ' list's contents.
            Assert.DoesNotContain("पॉवर टिलर", mdi.cmb_SetType.Items.Cast(Of String))
            Assert.Contains("तुषार", mdi.cmb_SetType.Items.Cast(Of String))
            mdi.Close()

            ' The chosen dealer comes back next time, with the scheme it is registered for.
            mdi = program.OpenMode("btn_Subsidy")
            ' The scheme is chosen to match the dealer's registration.
            Assert.Equal({"Pokra Dealer", "पोकरा"}, {mdi.cmbDealer.Text, mdi.cmb_Yojna.Text})
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub ARechargeCountsTheRemainingFilesAndRefusesSavesWhenUsedUp()
        Using program As New TestProgram()
            program.AddDealer()
            ' This recharge is for 15 files.
            program.Sql("INSERT INTO Payment_Mast (Dealer_Name, pDate, amount, mahadbt, pokra, pfor) VALUES ('Test Dealer', '2024-05-01 00:00:00', 1500, -1, 0, 'Recharge 15 files')")
            For i As Integer = 1 To 13
                program.Sql("INSERT INTO Irrig (Bill_No, Dukan_name, ProjectType, Yojna) VALUES (" & i & ", 'Test Dealer', '" & Subsidy & "', 'महा DBT')")
            Next
            Dim mdi As MDIParent1 = program.OpenMode("btn_Subsidy")
            ' 13 saved cases of this dealer's scheme leave 15 − 13 = 2.
            Assert.Equal("Remaining Files: 2", mdi.ToolStripStatusLabel.Text)
            ' The expiry label stays hidden while files remain.
            Assert.False(mdi.lblExpiry.Visible)

            program.Sql("INSERT INTO Irrig (Bill_No, Dukan_name, ProjectType, Yojna) VALUES (14, 'Test Dealer', '" & Subsidy & "', 'महा DBT'), (15, 'Test Dealer', '" & Subsidy & "', 'महा DBT')")
            ' New reads the count again and now finds 15 cases, which leaves 0.
            NewRecord(program, mdi)
            Assert.Equal({"File Recharge Expired", "Remaining Files: 0"}, {mdi.lblExpiry.Text, mdi.ToolStripStatusLabel.Text})
            mdi.cmb_Farmer.Text = "Ram Patil"
            mdi.btn_Save.PerformClick()
            Assert.Equal({"File Recharge Expired" & vbNewLine & "कृपया Files Recharge करा."}, program.Driver.Messages)
            ' The count is still the seeded 15, so the refused save added nothing.
            Assert.Equal(15, Count(program, "Irrig"))
        End Using
    End Sub

    <Fact>
    Public Sub AnExpiredRegistrationIsToldOnEverySaveAndTheCaseIsStillSaved()
        Using program As New TestProgram()
            appPath = program.DataFolder
            program.AddDealer()
            ' The registration was paid 400 days ago, past the 365 days it lasts.
            program.Sql("INSERT INTO Payment_Mast (Dealer_Name, pDate, amount, mahadbt, pokra, pfor) VALUES ('Test Dealer', '" & Date.Now.AddDays(-400).ToString("yyyy-MM-dd HH:mm:ss") & "', 0, -1, 0, 'One Time Registration')")
            Dim mdi As MDIParent1 = program.OpenMode("btn_Subsidy")
            NewRecord(program, mdi)
            Assert.Equal("महा DBT Registration Expired", mdi.lblExpiry.Text)
            mdi.cmb_Farmer.Text = "Ram Patil"
            mdi.btn_Save.PerformClick()
            mdi.btn_Save.PerformClick()
            ' Saves still go through, and the second one edits the same case rather than adding
            ' one.
            Assert.Equal(1, Count(program, "Irrig"))
            ' Each save shows the renewal message again.
            Assert.Equal(2, program.Driver.Messages.Where(Function(m) m.Contains("AMC Renew")).Count())
        End Using
    End Sub

    <Fact>
    Public Sub CtrlKeysRunTheRecordButtons()
        Using program As New TestProgram()
            appPath = program.DataFolder ' photos are kept under appPath
            program.AddDealer()
            program.GiveRegistration()
            Dim mdi As MDIParent1 = program.OpenMode("btn_Subsidy")
            ' Pressed on MDIParent1 itself. Each Ctrl key stands in for one record button.
            Press(mdi, Keys.Control Or Keys.N)
            ' SN 1 means New ran.
            Assert.Equal("1", mdi.txt_SN.Text)
            mdi.cmb_Farmer.Text = "Ram Patil"
            Press(mdi, Keys.Control Or Keys.S)
            Assert.Equal(1, Count(program, "Irrig"))
            Press(mdi, Keys.Control Or Keys.B)
            ' Ctrl+B closes the record, so Panel1 is hidden.
            Assert.False(mdi.Panel1.Visible)
            FormDriver.WhileShown(Of frm_open)(Sub() Press(mdi, Keys.Control Or Keys.O), Sub(window) window.btn_OpenFile.PerformClick())
            Assert.Equal("Ram Patil", mdi.cmb_Farmer.Text)
            program.Driver.Answer = DialogResult.Yes
            Press(mdi, Keys.Control Or Keys.D)
            ' Ctrl+D deletes after the driver answers Yes.
            Assert.Equal(0, Count(program, "Irrig"))
        End Using
    End Sub

    <Fact>
    Public Sub EnterMovesThroughTheEntryFields()
        Using program As New TestProgram()
            program.AddDealer()
            Dim mdi As MDIParent1 = program.OpenMode("btn_Subsidy")
            NewRecord(program, mdi)
            ' Fields in the order that Enter moves focus through them.
            Dim order As Control() = {mdi.txtStringBillNo, mdi.txt_BillNo, mdi.cmb_Farmer, mdi.cmb_Village, mdi.cmb_Shivar, mdi.cmb_Taluka, mdi.cmb_Dist, mdi.txt_Mob, mdi.cmb_SetType, mdi.txt_Adharno}
            ' The loop stops one before the end, because the last field has no next field to
            ' check.
            For i As Integer = 0 To order.Length - 2
                Press(order(i), Keys.Enter)
                ' The field's name is the assertion message, so a failure shows where focus did
                ' not arrive.
                Assert.True(order(i + 1).Focused, order(i + 1).Name)
            Next
            mdi.Close()

            mdi = program.OpenMode("btn_ExtraRcpt")
            NewRecord(program, mdi)
            Dim receipt As frm_Receipt = Child(Of frm_Receipt)(mdi)
            Press(receipt.txt_Ref_No, Keys.Enter)
            Assert.True(receipt.DateTimePicker1.Focused)
            Press(receipt.DateTimePicker1, Keys.Enter)
            ' Enter in the amount box moves focus to the details box.
            Press(receipt.txt_Rcpt_Amount, Keys.Enter)
            Assert.True(receipt.txt_Details.Focused)
            mdi.Close()

            mdi = program.OpenMode("btn_Voucher")
            NewRecord(program, mdi)
            Dim voucher As frm_Voucher = Child(Of frm_Voucher)(mdi)
            Press(voucher.DateTimePicker1, Keys.Enter)
            ' Enter on the voucher's date moves focus to the expense name.
            Assert.True(voucher.Cmb_Exp_Name.Focused)
            Press(voucher.Cmb_Exp_Name, Keys.Enter)
            Press(voucher.txt_Paid_Amount, Keys.Enter)
            ' Enter in the amount box moves focus to the details box.
            Assert.True(voucher.txt_Details.Focused)
        End Using
    End Sub
End Class
