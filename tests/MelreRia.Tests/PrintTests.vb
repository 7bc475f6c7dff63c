Imports Xunit

''' <summary>The print documents of a subsidy case: frm_Print's report buttons, the viewer, the scheme choice.</summary>
Public Class PrintTests

    ''' <summary>A saved subsidy case (Bill_No 1) with two bill lines, as MDIParent1's Save writes it.</summary>
    Private Shared Sub AddSubsidyCase(program As TestProgram, Optional setType As String = "ठिबक", Optional yojna As String = "महा DBT")
        ' Bill_Amt 1180 is the sum of the two Bill lines below: 500 × 2 = 1000, plus 1 × 180 =
        ' 180. The scheme and set type are spliced into the SQL text as they are, so a caller's
        ' value must hold no single quote.
        program.Sql("INSERT INTO Irrig (Bill_No, BillNo, farmer_name, IDate, Village, taluka, dist, gat_no, Iyear, Dukan_name, ProjectType, Yojna, SanchPrakar, comp_name, Bill_Amt) VALUES " &
                    "(1, '7', 'Ramesh Patil', '2024-06-10 00:00:00', 'Wagholi', 'Haveli', 'Pune', '12', '2024-25', 'Test Dealer', 'सबसिडी प्रकरणे', '" & yojna & "', '" & setType & "', 'Sample Irrigation Company', 1180)")
        ' Both lines carry Bill_No 1, the key of the Irrig row above, so opening case 1 brings
        ' them along.
        program.Sql("INSERT INTO Bill (Bill_No, SN, item_sr, Main_Item, Item_Name, Item_Size, Qty, Rate, discp, DiscAmt, Amt, CMLNo, HSNCode, GST_Rate, Batch_No, Comp_Name, Comp_Rate, comp_sr, BIS, item_rate_sr, Short_Name) VALUES " &
                    "(1, 1, 1, 'Inline Lateral', 'Inline Lateral', '16 mm', 500, 2, 0, 0, 1000, '', '3917', 12, '', 'Sample Irrigation Company', 2, 1, '', 1, '')," &
                    "(1, 2, 2, 'Screen Filter', 'Screen Filter', '1 inch', 1, 180, 0, 0, 180, '', '8421', 12, '', 'Sample Irrigation Company', 180, 1, '', 2, '')")
    End Sub

    ''' <summary>Opens the record as frm_open does and presses MDIParent1's print button.</summary>
    Private Shared Function OpenPrint(program As TestProgram) As frm_Print
        Dim mdi As MDIParent1 = program.OpenMode("btn_Subsidy")
        ' Tag and txt_SN are set before openfile, which takes no arguments, so that case 1 is the
        ' one opened.
        mdi.Tag = "Open"
        mdi.txt_SN.Text = "1"
        mdi.openfile()
        mdi.btn_Print.PerformClick()
        ' Single fails if the print button opened no frm_Print, or more than one.
        Return Application.OpenForms.OfType(Of frm_Print)().Single()
    End Function

    ''' <summary>Runs the click that shows the report window; returns its parameter and row grids' tables.</summary>
    Private Shared Function ShownReport(click As Action) As DataTable()
        Dim shown As DataTable() = Nothing
        ' The tables are copied while the viewer is still shown. Index 0 of the result holds the
        ' Parameters grid and index 1 the Rows grid. A grid with no DataTable bound yields an
        ' empty table rather than Nothing.
        FormDriver.WhileShown(Of frm_ReportViewer)(click,
            Sub(viewer) shown = {"Parameters", "Rows"}.Select(Function(n) If(CType(FormDriver.Find(Of DataGridView)(viewer.ReportViewer1, n).DataSource, DataTable), New DataTable).Copy()).ToArray())
        Return shown
    End Function

    <Fact>
    Public Sub PrintShowsTheReportButtonsOfTheRecordsSchemeAndSetTypeAndTheBillOfItsLines()
        Using program As New TestProgram()
            program.AddDealer()
            program.GiveRegistration()
            AddSubsidyCase(program)
            Dim print As frm_Print = OpenPrint(program)
            Dim buttons = print.Panel_Print.Controls.OfType(Of Button)().ToList()
            ' With the default set type and scheme, the panel gets seven report buttons in this
            ' order, and buttons(0) is the bill.
            Assert.Equal({"बिल", "हमीपत्र", "अपाक शपथपत्र", "स्वयं घोषणापत्र", "सामाईक क्षेत्र संमतीपत्र", "ओलिताचे घोषणापत्र", "DC"}, buttons.Select(Function(b) b.Text))
            Dim report = ShownReport(Sub() buttons(0).PerformClick())
            ' Parameters arrive as rows of Name and Value, so the dealer name is found by
            ' selecting on its Name.
            Assert.Equal("Test Dealer", report(0).Select("Name = 'dealername'")(0)("Value"))
            ' There is one report row per Bill line, and each row also carries the case's own
            ' fields, such as farmer_name.
            Assert.Equal({"Inline Lateral", "Screen Filter"}, report(1).Rows.Cast(Of DataRow)().Select(Function(r) r("Item_Name").ToString()))
            Assert.Equal("Ramesh Patil", report(1).Rows(0)("farmer_name"))
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub ASecondRecordPrintsItsOwnAreaAndPrintAllPutsItsReportListIntoOnePdf()
        Using program As New TestProgram()
            program.AddDealer()
            program.GiveRegistration()
            ' A first new record prints every report; it is closed, a report turned off, and a second drawn 55 m by 220 m.
            Dim mdi As MDIParent1 = program.OpenMode("btn_Subsidy")
            mdi.btn_New.PerformClick()
            mdi.btn_Print.PerformClick()
            mdi.btn_Closefile.PerformClick()
            ' reports:=True sends the statement to the database that holds Reports_Mast. Turning
            ' DC off leaves six reports for the second record.
            program.Sql("UPDATE Reports_Mast SET On_Off = 0 WHERE ReportTitle = 'DC'", reports:=True)
            mdi.btn_New.PerformClick()
            ' Filtering on Visible picks the second record's drawing out of the MDI children.
            Dim graph As frm_graph = mdi.MdiChildren.OfType(Of frm_graph)().Single(Function(f) f.Visible)
            graph.TBWestLen1.Text = "220"
            graph.TBEastLen1.Text = "220"
            mdi.btn_Print.PerformClick()
            Dim print As frm_Print = mdi.MdiChildren.OfType(Of frm_Print)().Single(Function(f) f.Visible)
            ' 55 × 220 = 12100 m², or 1.21 ha, which is shown as "1" in the hectare box and "21"
            ' in the second box.
            Assert.Equal({"1", "21"}, {print.txt_DripArea_h.Text, print.txt_DripArea_r.Text})
            ' Seven reports less DC gives six buttons.
            Assert.Equal(6, print.Panel_Print.Controls.Count)
            Dim pdf As String = IO.Path.Combine(TestProgram.ProgramFolder, "PDF", "All.pdf")
            Try
                ' Print All and its choice of printer or PDF show once Print Preview is unticked.
                print.CheckBoxPrint.Checked = False
                print.RdbPDF.Checked = True
                print.Btn_PrintAll.PerformClick()
                ' Print All's viewers are waited out before the PDF is read. The only message left
                ' is the path of the file that was written.
                program.Driver.WaitUntil(Function() Not Application.OpenForms.OfType(Of frm_ReportViewer)().Any())
                Assert.Equal({appPath & "\PDF\All.pdf"}, program.Driver.Messages)
                Using document = UglyToad.PdfPig.PdfDocument.Open(pdf)
                    ' There must be one PDF page per report button still on.
                    Assert.Equal(print.Panel_Print.Controls.Count, document.NumberOfPages)
                End Using
            Finally
                ' The file is deleted in Finally, so a failed assertion does not leave All.pdf
                ' behind for the next run.
                IO.File.Delete(pdf)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TheDripAreaAddsEveryPlotThatHasAGatNumber()
        Using program As New TestProgram()
            program.AddDealer()
            program.GiveRegistration()
            Dim mdi As MDIParent1 = program.OpenMode("btn_Subsidy")
            mdi.btn_New.PerformClick()
            Dim graph As frm_graph = mdi.MdiChildren.OfType(Of frm_graph)().Single()
            ' Plot 1 is 55 m by 55 m (0.30 ha); plot 6 holds 1.50 ha.
            graph.txt_GatNo6.Text = "106"
            graph.txtHector6.Text = "1"
            graph.txtAcre6.Text = "50"
            mdi.btn_Print.PerformClick()
            Dim print As frm_Print = mdi.MdiChildren.OfType(Of frm_Print)().Single()
            ' Plot 1's 55 × 55 = 3025 m² counts as 0.30 ha. Plot 6 adds 1.50 ha because its gat
            ' number is filled in. The total of 1.80 ha splits into "1" and "80".
            Assert.Equal({"1", "80"}, {print.txt_DripArea_h.Text, print.txt_DripArea_r.Text})
        End Using
    End Sub

    <Fact>
    Public Sub WithTheDrawingClosedPrintStillMakesTheReportButtons()
        Using program As New TestProgram()
            program.AddDealer()
            program.GiveRegistration()
            Dim mdi As MDIParent1 = program.OpenMode("btn_Subsidy")
            mdi.btn_New.PerformClick()
            ' The new record's drawing is closed before printing, so the report buttons must not
            ' depend on that form.
            mdi.MdiChildren.OfType(Of frm_graph)().Single().Close()
            mdi.btn_Print.PerformClick()
            Dim print As frm_Print = mdi.MdiChildren.OfType(Of frm_Print)().Single()
            ' All seven reports still appear, with no error message.
            Assert.Equal(7, print.Panel_Print.Controls.Count)
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub PrintSettingTurnsAReportOffInReportsMastAndItsButtonGoes()
        Using program As New TestProgram()
            program.AddDealer()
            program.GiveRegistration()
            AddSubsidyCase(program)
            Dim print As frm_Print = OpenPrint(program)
            ' Button1 fills DataGridView2 with the Reports_Mast rows for this record, all of them
            ' switched on at first.
            print.Button1.PerformClick()
            ' The grid's trailing blank row for new entries is skipped.
            Dim rows = print.DataGridView2.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).ToList()
            Assert.Equal({"बिल", "हमीपत्र", "अपाक शपथपत्र", "स्वयं घोषणापत्र", "सामाईक क्षेत्र संमतीपत्र", "ओलिताचे घोषणापत्र", "DC"}, rows.Select(Function(r) r.Cells("ReportTitle").Value))
            Assert.True(rows.All(Function(r) CBool(r.Cells("On_Off").Value)))
            rows.Single(Function(r) r.Cells("ReportTitle").Value = "अपाक शपथपत्र").Cells("On_Off").Value = False
            ' Saving writes the grid back to Reports_Mast and reports success exactly once.
            print.Btn_SavePrintSetting.PerformClick()
            Assert.Equal({"Changes saved successfully!"}, program.Driver.Messages)
            ' Only the report that was switched off changes, and its neighbour stays on.
            Assert.False(program.Sql("SELECT On_Off FROM Reports_Mast WHERE ReportTitle = 'अपाक शपथपत्र'", reports:=True))
            Assert.True(program.Sql("SELECT On_Off FROM Reports_Mast WHERE ReportTitle = 'हमीपत्र'", reports:=True))
            Dim mdi As MDIParent1 = Application.OpenForms.OfType(Of MDIParent1)().Single()
            ' Pressing print again rebuilds the same frm_Print panel from Reports_Mast, so the
            ' button that was switched off is gone and six remain.
            mdi.btn_Print.PerformClick()
            Assert.Equal({"बिल", "हमीपत्र", "स्वयं घोषणापत्र", "सामाईक क्षेत्र संमतीपत्र", "ओलिताचे घोषणापत्र", "DC"}, print.Panel_Print.Controls.OfType(Of Button)().Select(Function(b) b.Text))
        End Using
    End Sub

    <Fact>
    Public Sub PrintSettingListsTheReportsOfAMachineryRecordsButtons()
        Using program As New TestProgram()
            program.AddDealer()
            program.GiveRegistration()
            AddSubsidyCase(program, setType:="चाफ कटर")
            Dim print As frm_Print = OpenPrint(program)
            print.Button1.PerformClick()
            Dim rows = print.DataGridView2.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow)
            ' With this set type the grid holds only three reports, and the panel's buttons carry
            ' the same titles in the same order.
            Assert.Equal({"बिल", "DC", "हमीपत्र यांत्रिकीकरण"}, rows.Select(Function(r) CStr(r.Cells("ReportTitle").Value)))
            Assert.Equal(rows.Select(Function(r) CStr(r.Cells("ReportTitle").Value)), print.Panel_Print.Controls.OfType(Of Button)().Select(Function(b) b.Text))
        End Using
    End Sub

    <Fact>
    Public Sub CompanyPagesShowTheRecord()
        Using program As New TestProgram()
            program.AddDealer()
            program.GiveRegistration()
            AddSubsidyCase(program)
            Dim print As frm_Print = OpenPrint(program)
            ' Btn_Company_pages shows Panel15, whose four report buttons are each checked against
            ' the same case.
            print.Btn_Company_pages.PerformClick()
            Assert.True(print.Panel15.Visible)
            For Each page As Button In {print.Btn_CompanyAgreement, print.Btn_DealerAgreement, print.Btn_SetActive, print.BtnServiceCoupan}
                ' Each page's report must carry both the case's row and the dealer parameter.
                Dim report = ShownReport(AddressOf page.PerformClick)
                Assert.Equal("Ramesh Patil", report(1).Rows(0)("farmer_name"))
                Assert.Equal("Test Dealer", report(0).Select("Name = 'dealername'")(0)("Value"))
            Next
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub APokraRecordGetsThePokraReports()
        Using program As New TestProgram()
            program.AddDealer()
            program.GiveRegistration()
            AddSubsidyCase(program, yojna:="पोकरा")
            Dim print As frm_Print = OpenPrint(program)
            Dim buttons = print.Panel_Print.Controls.OfType(Of Button)().ToList()
            ' This scheme gives two reports, each Tag a path under ReportsP. The Tags are
            ' compared, not the button texts.
            Assert.Equal({"ReportsP\Rpt_Bill.rdlc", "ReportsP\PRpt_Parishisht15_sammatiPatra.rdlc"}, buttons.Select(Function(b) b.Tag))
            Assert.True(print.Panel12.Visible)
            Dim report = ShownReport(Sub() buttons(1).PerformClick())
            Assert.Equal("Ramesh Patil", report(1).Rows(0)("farmer_name"))
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub AMissingReportFileIsShownInTheReportWindow()
        Using program As New TestProgram()
            program.AddDealer()
            program.GiveRegistration()
            AddSubsidyCase(program)
            ' RDLC_Name now names a file that does not exist, so the DC report cannot load.
            program.Sql("UPDATE Reports_Mast SET RDLC_Name = 'Rpt_Missing.rdlc' WHERE ReportTitle = 'DC'", reports:=True)
            Dim print As frm_Print = OpenPrint(program)
            Dim dc As Button = print.Panel_Print.Controls.OfType(Of Button)().Single(Function(b) b.Text = "DC")
            Dim report = ShownReport(AddressOf dc.PerformClick)
            ' The failure comes back as one row whose Error column names the file, not as a
            ' message box, so Messages stays empty.
            Assert.Contains("Rpt_Missing.rdlc", CStr(report(1).Rows.Cast(Of DataRow).Single()("Error")))
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub WithoutARegistrationPrintIsRefused()
        Using program As New TestProgram()
            program.AddDealer()
            AddSubsidyCase(program)
            Dim mdi As MDIParent1 = program.OpenMode("btn_Subsidy")
            mdi.Tag = "Open"
            mdi.txt_SN.Text = "1"
            mdi.openfile()
            ' Messages raised while opening are cleared, so the single message left is the print
            ' refusal.
            program.Driver.Messages.Clear()
            mdi.btn_Print.PerformClick()
            Assert.Contains("Register", Assert.Single(program.Driver.Messages))
            ' After the refusal the print button is not turned gray.
            Assert.NotEqual(Color.Gray, mdi.btn_Print.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub TheSchemeChosenIsReadBackOnTheNextLoad()
        Using program As New TestProgram()
            program.AddDealer()
            Dim mdi As MDIParent1 = program.OpenMode("btn_Subsidy")
            ' A fresh subsidy session starts on this scheme.
            Assert.Equal("महा DBT", mdi.cmb_Yojna.Text)
            ' As the owner picks it from the list.
            mdi.cmb_Yojna.SelectedIndex = 1
            ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, which
            ' WinForms raises only for a user's choice, so the handler is reached through
            ' OnSelectionChangeCommitted.
            FormDriver.Raise(mdi.cmb_Yojna, "OnSelectionChangeCommitted", EventArgs.Empty)
            ' The chosen index, 1, is stored in sentemail's emailid.
            Assert.Equal("1", program.Sql("SELECT emailid FROM sentemail"))
            mdi.Close()
            ' A fresh MDIParent1 reads index 1 back and shows the second scheme.
            Assert.Equal("पोकरा", program.OpenMode("btn_Subsidy").cmb_Yojna.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheVoucherPrintShowsTheOpenVoucher()
        Using program As New TestProgram()
            program.AddDealer()
            ' This voucher has Sr_No 1, which openfile loads below.
            program.Sql("INSERT INTO CashPmnt (Sr_No, Ref_No, VDate, Exp_Name, Paid_Amount, Narration, Dukan_name, IYear) VALUES (1, 3, '2024-06-12 00:00:00', 'Diesel', 500, 'Tractor hire', 'Test Dealer', '2024-25')")
            Dim mdi As MDIParent1 = program.OpenMode("btn_Voucher")
            mdi.btn_New.PerformClick()
            mdi.Tag = "Open"
            mdi.txt_SN.Text = "1"
            mdi.openfile()
            Dim voucher As frm_Voucher = Application.OpenForms.OfType(Of frm_Voucher)().Single()
            Dim report = ShownReport(AddressOf voucher.Btn_Print.PerformClick)
            Assert.Equal("Diesel", report(1).Rows(0)("Exp_Name"))
            ' The literal is a Single so that it equals the boxed column value. A Double 500 would
            ' not be equal when compared as Object.
            Assert.Equal(500.0F, report(1).Rows(0)("Paid_Amount"))
            Assert.Equal("Test Dealer", report(0).Select("Name = 'dealername'")(0)("Value"))
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub TheDrawingPrintShowsTheRecordWithItsDrawing()
        Using program As New TestProgram()
            program.AddDealer()
            program.GiveRegistration()
            AddSubsidyCase(program)
            ' The case is moved to the quotation project type so that Quotation mode opens it.
            program.Sql("UPDATE Irrig SET ProjectType = 'कोटेशन'")
            Dim mdi As MDIParent1 = program.OpenMode("btn_Quotation")
            mdi.Tag = "Open"
            mdi.txt_SN.Text = "1"
            mdi.openfile()
            Dim graph As frm_graph = Application.OpenForms.OfType(Of frm_graph)().Single()
            Try
                ' btnPrint2 prints the record together with the picture in Pic1.
                Dim report = ShownReport(AddressOf graph.btnPrint2.PerformClick)
                Assert.Equal("Ramesh Patil", report(1).Rows(0)("farmer_name"))
                ' The drawing column holds an Image as wide as Pic1.
                Assert.Equal(graph.Pic1.Width, CType(report(1).Rows(0)("drawing"), Image).Width)
                Assert.Empty(program.Driver.Messages)
            Finally
                ' The drawing print leaves drawingblank.png in the current folder, and this
                ' removes it even when an assertion fails.
                IO.File.Delete("drawingblank.png")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AMachineryRecordGetsTheMachineryReports()
        Using program As New TestProgram()
            program.AddDealer()
            program.GiveRegistration()
            AddSubsidyCase(program, setType:="पॉवर टिलर")
            Dim print As frm_Print = OpenPrint(program)
            Dim buttons = print.Panel_Print.Controls.OfType(Of Button)().ToList()
            ' This machinery set type gets three reports, each Tag a path under ReportsM.
            Assert.Equal({"ReportsM\Rpt_Bill_PT.rdlc", "ReportsM\Rpt_dc_PT.rdlc", "ReportsM\Rpt_PT_Hamipatra5.rdlc"}, buttons.Select(Function(b) b.Tag))
            Dim report = ShownReport(Sub() buttons(0).PerformClick())
            ' The bill report shows both Bill lines.
            Assert.Equal(2, report(1).Rows.Count)
            Assert.Empty(program.Driver.Messages)
        End Using
    End Sub

End Class
