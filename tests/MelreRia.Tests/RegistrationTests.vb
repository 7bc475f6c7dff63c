Imports System.IO
Imports System.Net
Imports Xunit

''' <summary>
''' frm_Registration as the owner reopens it from the menu: the owner's details, the helper-code
''' look-up, the dealers, and the payment form, against the vendor's services stand-in (which refuses).
''' </summary>
Public Class RegistrationTests
    Implements IDisposable

    Private ReadOnly program As New TestProgram()
    Private ReadOnly vendor As Diagnostics.Process

    Public Sub New()
        ' Port 0 lets the system pick a free loopback port; the listener is stopped at once, so
        ' only the number is kept and handed to the stub as its command-line argument.
        Dim listener As New Sockets.TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Dim folder As String = TestProgram.ProgramFolder
        ' Walks up from the program folder, one parent directory at a time, until a folder holding
        ' the stub script is found.
        While Not File.Exists(Path.Combine(folder, "stubs", "VendorServices", "vendor_services.py"))
            folder = Path.GetDirectoryName(folder)
        End While
        ' The script path is quoted so a folder with spaces stays one argument, and the port
        ' follows it. UseShellExecute must be False for standard error to be redirected, which
        ' captures the stub's error output instead of letting it reach the console.
        vendor = Diagnostics.Process.Start(New ProcessStartInfo("/usr/bin/python3", """" & Path.Combine(folder, "stubs", "VendorServices", "vendor_services.py") & """ " & port) With {.UseShellExecute = False, .RedirectStandardError = True})
        ' Blocks until a TCP connect to the stub's port succeeds, so the form's first request
        ' cannot race the stub's start-up. A SocketException means nothing is listening yet, and
        ' the predicate returns False.
        program.Driver.WaitUntil(Function()
                                     Try
                                         ' Only whether the connect succeeds matters; the Using
                                         ' closes the client straight away.
                                         Using client As New Sockets.TcpClient("127.0.0.1", port)
                                             Return True
                                         End Using
                                     Catch ex As Sockets.SocketException
                                         Return False
                                     End Try
                                 End Function)
        ' The constructor runs again for each test, so these shared settings are reset each time.
        ' Test 114's unreachable ServerIP therefore does not carry over into the next test.
        For Each name As String In {"ServerIP", "PaymentServerIP"}
            Global.MelreRia.My.MySettings.Default(name) = "127.0.0.1"
        Next
        ' These URL settings carry the stub's port, so the dealer, licensing and order requests
        ' made through them reach the stub.
        For Each name As String In {"DealerServiceUrl", "LicensingUrl", "OrdersUrl"}
            Global.MelreRia.My.MySettings.Default(name) = "http://127.0.0.1:" & port
        Next
    End Sub

    ''' <summary>Opens the dealers from the menu, as the owner does once the program has a helper number.</summary>
    Private Function OpenFromMenu() As frm_Registration
        program.GiveHelperNumber()
        Dim menu As frm_menu = Global.MelreRia.My.MyProject.Forms.frm_menu
        menu.Show()
        FormDriver.Find(Of Button)(menu, "btn_Dealers").PerformClick()
        ' Single fails unless exactly one registration form is open, which also shows that a form
        ' closed earlier is gone.
        Return Application.OpenForms.OfType(Of frm_Registration)().Single()
    End Function

    ''' <summary>Shows the dealer and its registration tab, whose buttons open the payment form.</summary>
    Private Function OpenRegistrationTab() As frm_Registration
        Dim form As frm_Registration = OpenFromMenu()
        form.btn_ShowDealerDetails.PerformClick()
        form.TabControl1.SelectedTab = form.TabPage1
        Return form
    End Function

    ''' <summary>A dealer whose details pass saveDealer's checks.</summary>
    Private Sub AddFullDealer(name As String, Optional cnt As Integer = 1)
        ' The values match those FillDealer enters in the passing tests. cnt marks the current
        ' dealer: the row with 1 is the current row when the form opens, as tests 186 and 203
        ' show.
        program.Sql("INSERT INTO Dealer_Mast (Dealer_Name, D_Add, Jurisdiction, Dist, MobNo, OwnerName, GST_no, cnt) VALUES ('" & name & "', 'Main Road Pune', 'Haveli', 'Pune', '9876543210', 'Ram Patil', '27ABCDE1234F1Z5', " & cnt & ")")
    End Sub

    Private Sub FillDealer(form As frm_Registration, ParamArray values As String())
        ' The boxes are in Enter-key order, the same order test 126 asserts. Values map by
        ' position, so values(0) goes to txtDealer and values(4) to txtGst. Fewer than eight
        ' values leave the later boxes untouched.
        Dim boxes As TextBox() = {form.txtDealer, form.txtUpvibhagiya, form.txtJuris, form.txtDAdd, form.txtGst, form.txtDist, form.txtProp, form.txtMobile}
        For i As Integer = 0 To values.Length - 1
            boxes(i).Text = values(i)
        Next
    End Sub

    Private Function GridNames(form As frm_Registration) As String()
        ' Returns the Dealer_Name cell of each grid row, in display order.
        Return form.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Dealer_Name").Value)).ToArray()
    End Function

    <Fact>
    Public Sub TheOwnersDetailsAreShownAndSaved()
        Dim form As frm_Registration = OpenFromMenu()
        Assert.Equal("Test Owner", form.tbUsername.Text)
        Assert.Equal("9000000001", form.lblHelpNo.Text)
        ' The owner fields open read-only. btn_EditUser unlocks all of them except the dealer
        ' code, so the saved row still holds T1.
        Assert.False(form.tbUsername.Enabled)
        Assert.False(form.Btn_DealerCd.Visible)
        form.btn_EditUser.PerformClick()
        Assert.True(form.tbUsername.Enabled)
        Assert.False(form.tbDealercode.Enabled)
        form.tbUsername.Text = "Shree Owner"
        form.tbPassword.Text = "pw"
        form.tbUseradd.Text = "Baramati"
        form.tbUsermob.Text = "9822000000"
        form.btn_SaveOwner.PerformClick()
        Assert.Empty(program.Driver.Messages)
        ' Joining the six columns with '|' checks them all in one assertion. The dealer code and
        ' helper number come back unchanged because those fields stayed locked.
        Assert.Equal("Shree Owner|pw|T1|Baramati|9822000000|9000000001", program.Sql("SELECT UserName || '|' || Pswd || '|' || Dealer_Code || '|' || Address || '|' || MobileNo || '|' || Helpno FROM User_M"))
        Assert.False(form.tbUsername.Enabled)
        Assert.True(form.btn_EditUser.Visible)
    End Sub

    <Fact>
    Public Sub TheHelperCodeLookUpIsRefusedAndGivesNoHelperNumber()
        ' Without a helper number the program starts here (Module1.Main); the form is disposed at
        ' the end, never closed, since closing it would end the test host.
        Dim form As New frm_Registration
        form.Show()
        ' A form shown directly, without a helper number, offers the code look-up that the
        ' menu-opened form hides.
        Assert.True(form.Btn_DealerCd.Visible)
        form.tbDealercode.Text = "D100"
        form.Btn_DealerCd.PerformClick()
        ' The refused look-up puts its text in lblHelpNo and leaves the code box and button
        ' enabled, so the owner can try again.
        Assert.Equal("Invalid Code", form.lblHelpNo.Text)
        Assert.True(form.tbDealercode.Enabled)
        Assert.True(form.Btn_DealerCd.Enabled)
        ' Saving without an accepted helper code gives an error message, and Helpno stays empty.
        form.btn_SaveOwner.PerformClick()
        Assert.Equal({"Error: योग्य मदतनीस कोड टाका."}, program.Driver.Messages)
        Assert.Equal("", program.Sql("SELECT Helpno FROM User_M"))
    End Sub

    <Fact>
    Public Sub WithoutAConnectionToTheServerTheLookUpAsksNothing()
        ' A documentation address (RFC 5737, TEST-NET-2) that no one answers.
        Global.MelreRia.My.MySettings.Default("ServerIP") = "198.51.100.1"
        ' Only ServerIP is pointed at the unreachable address. The URL settings still reach the
        ' stub.
        Dim form As New frm_Registration
        form.Show()
        form.tbDealercode.Text = "D100"
        form.Btn_DealerCd.PerformClick()
        ' An unreachable server shows a connection message and leaves lblHelpNo empty. A server
        ' that answers and refuses sets it to "Invalid Code" instead.
        Assert.Equal({"No Internet Connection or Server is down"}, program.Driver.Messages)
        Assert.Equal("", form.lblHelpNo.Text)
    End Sub

    <Fact>
    Public Sub ANewDealerIsTypedInWithEnterAndSaved()
        Dim form As frm_Registration = OpenFromMenu()
        form.btn_AddNewDealer.PerformClick()
        ' Panel2 holds the dealer entry boxes and is hidden again after a successful save.
        Assert.True(form.Panel2.Visible)
        Dim order As New List(Of String)
        For Each box As TextBox In {form.txtDealer, form.txtUpvibhagiya, form.txtJuris, form.txtDAdd, form.txtGst, form.txtDist, form.txtProp, form.txtMobile}
            ' Each box is focused and then sent Enter. ActiveControl then names the control focus
            ' moved to, so the list records each box's successor, and the last box moves to
            ' btn_SaveDealer.
            box.Focus()
            FormDriver.Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            order.Add(form.ActiveControl.Name)
        Next
        Assert.Equal({"txtUpvibhagiya", "txtJuris", "txtDAdd", "txtGst", "txtDist", "txtProp", "txtMobile", "btn_SaveDealer"}, order)
        FillDealer(form, "Shree Krishna Agro", "SDO Pune", "Haveli", "Main Road Pune", "27ABCDE1234F1Z5", "Pune", "Ram Patil", "9876543210")
        form.btn_SaveDealer.PerformClick()
        Assert.Empty(program.Driver.Messages)
        Assert.False(form.Panel2.Visible)
        ' Each box must land in its own column; for example, txtUpvibhagiya's text goes to
        ' upvibhagiyaAdhi.
        Assert.Equal("Main Road Pune|Haveli|SDO Pune|Pune|9876543210|27ABCDE1234F1Z5|Ram Patil", program.Sql("SELECT D_Add || '|' || Jurisdiction || '|' || upvibhagiyaAdhi || '|' || Dist || '|' || MobNo || '|' || GST_no || '|' || OwnerName FROM Dealer_Mast WHERE Dealer_Name = 'Shree Krishna Agro'"))
        Assert.Equal({"Shree Krishna Agro"}, GridNames(form))
    End Sub

    <Fact>
    Public Sub ADealersLogoAndSignatureAreKeptInItsFolder()
        ' A 40×30 PNG in the data folder serves as the file picked in both browse dialogs.
        Dim picture As String = Path.Combine(program.DataFolder, "picture.png")
        Using image As New Bitmap(40, 30)
            image.Save(picture, Drawing.Imaging.ImageFormat.Png)
        End Using
        ' The images are expected in a folder named after the dealer under the program folder.
        ' Finally deletes it even when an assertion fails, so later tests start without it.
        Dim folder As String = Path.Combine(TestProgram.ProgramFolder, "Shree Krishna Agro")
        Try
            Dim form As frm_Registration = OpenFromMenu()
            form.btn_AddNewDealer.PerformClick()
            FillDealer(form, "Shree Krishna Agro", "SDO Pune", "Haveli", "Main Road Pune", "27ABCDE1234F1Z5", "Pune", "Ram Patil", "9876543210")
            For Each browse As Button In {form.btn_browseLogo, form.btn_browseSign}
                ' A file is queued before each click because each browse button opens its own
                ' dialog.
                FormDriver.ChooseFileInNextDialog(picture)
                browse.PerformClick()
            Next
            form.btn_SaveDealer.PerformClick()
            Assert.Empty(program.Driver.Messages)
            ' The saved names are logo.jpg and sign.jpg even though the chosen file is a PNG.
            Assert.True(File.Exists(Path.Combine(folder, "logo.jpg")) And File.Exists(Path.Combine(folder, "sign.jpg")))
            ' Showing the dealer again must load both images back into the picture boxes.
            form.btn_ShowDealerDetails.PerformClick()
            Assert.NotNull(form.PicLogo.Image)
            Assert.NotNull(form.PicSign.Image)
        Finally
            If Directory.Exists(folder) Then Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub ADealerIsEditedFromTheGrid()
        AddFullDealer("Shree Krishna Agro")
        Dim form As frm_Registration = OpenFromMenu()
        ' Showing details fills the boxes from the current row. Saving under an existing name then
        ' updates that row: the count stays 1 and the grid shows the new address.
        form.btn_ShowDealerDetails.PerformClick()
        Assert.Equal("Main Road Pune", form.txtDAdd.Text)
        form.txtDAdd.Text = "Station Road Pune"
        form.btn_SaveDealer.PerformClick()
        Assert.Empty(program.Driver.Messages)
        Assert.Equal(1L, program.Sql("SELECT COUNT(*) FROM Dealer_Mast"))
        Assert.Equal("Station Road Pune", program.Sql("SELECT D_Add FROM Dealer_Mast"))
        Assert.Equal("Station Road Pune", form.DataGridView1.Rows(0).Cells("D_Add").Value)
    End Sub

    <Fact>
    Public Sub TheShownDealerIsTheCurrentRowNextTime()
        AddFullDealer("Shree Krishna Agro", 1)
        AddFullDealer("Shree Ganesh Traders", 0)
        Dim form As frm_Registration = OpenFromMenu()
        ' The dealer inserted with cnt 1 is the current row when the form opens.
        Assert.Equal("Shree Krishna Agro", form.DataGridView1.CurrentRow.Cells("Dealer_Name").Value)
        form.DataGridView1.CurrentCell = form.DataGridView1.Rows(1).Cells("Dealer_Name")
        ' Double-clicking row 1 loads that dealer into the boxes.
        FormDriver.Raise(form.DataGridView1, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("Shree Ganesh Traders", form.txtDealer.Text)
        form.btn_SaveDealer.PerformClick()
        Assert.Empty(program.Driver.Messages)
        ' Saving moves the marker: the saved dealer gets cnt 1 and the other gets 0. Reopening
        ' through the menu then makes the saved dealer the current row.
        Assert.Equal("Shree Krishna Agro=0,Shree Ganesh Traders=1", program.Sql("SELECT group_concat(Dealer_Name || '=' || cnt) FROM Dealer_Mast"))
        form.Close()
        form = OpenFromMenu()
        Assert.Equal("Shree Ganesh Traders", form.DataGridView1.CurrentRow.Cells("Dealer_Name").Value)
    End Sub

    <Fact>
    Public Sub ANewDealerAddedAfterViewingAnotherIsTheCurrentOneAndTakesNotItsHsnOption()
        AddFullDealer("Shree Krishna Agro")
        program.Sql("UPDATE Dealer_Mast SET HSNCode = -1")
        Dim form As frm_Registration = OpenFromMenu()
        form.btn_ShowDealerDetails.PerformClick()
        Assert.True(form.CheckHsn.Checked)
        ' The new dealer must not inherit the viewed dealer's HSN option. It is stored with 0
        ' while the first dealer keeps -1, and as the last one saved it takes cnt 1 and becomes
        ' the current row.
        form.btn_CloseDealer.PerformClick()
        form.btn_AddNewDealer.PerformClick()
        FillDealer(form, "Shree Ganesh Traders", "SDO Baramati", "Baramati", "Bhigwan Road", "27ABCDE1234F1Z6", "Pune", "Shyam Patil", "9876500000")
        form.btn_SaveDealer.PerformClick()
        Assert.Empty(program.Driver.Messages)
        Assert.Equal("Shree Krishna Agro=0=-1,Shree Ganesh Traders=1=0", program.Sql("SELECT group_concat(Dealer_Name || '=' || cnt || '=' || HSNCode) FROM Dealer_Mast"))
        Assert.Equal("Shree Ganesh Traders", form.DataGridView1.CurrentRow.Cells("Dealer_Name").Value)
    End Sub

    <Fact>
    Public Sub ADealerIsDeleted()
        AddFullDealer("Shree Krishna Agro")
        Dim form As frm_Registration = OpenFromMenu()
        ' The answer is set before the click so the confirmation the delete raises returns Yes.
        program.Driver.Answer = DialogResult.Yes
        form.btn_DeleteDealer.PerformClick()
        Assert.Equal(0L, program.Sql("SELECT COUNT(*) FROM Dealer_Mast"))
        Assert.Empty(GridNames(form))
    End Sub

    <Fact>
    Public Sub ADealerWithPaymentsIsNotDeleted()
        AddFullDealer("Shree Krishna Agro")
        ' Once a registration is recorded for the dealer, the delete is refused with a message
        ' even after Yes, and the row stays.
        program.GiveRegistration("Shree Krishna Agro")
        Dim form As frm_Registration = OpenFromMenu()
        program.Driver.Answer = DialogResult.Yes
        form.btn_DeleteDealer.PerformClick()
        Assert.Equal({"'Shree Krishna Agro' ह्या डीलर चे रेकॉर्ड delete करू शकत नाही."}, program.Driver.Messages)
        Assert.Equal(1L, program.Sql("SELECT COUNT(*) FROM Dealer_Mast"))
    End Sub

    <Fact>
    Public Sub IncompleteDealerDetailsAreNotSaved()
        Dim form As frm_Registration = OpenFromMenu()
        form.btn_AddNewDealer.PerformClick()
        ' The only difference from test 126's valid entry is the seven-character GST number, and
        ' that alone makes the save fail. Panel2 stays open so the entry can be corrected.
        FillDealer(form, "Shree Krishna Agro", "SDO Pune", "Haveli", "Main Road Pune", "27ABCDE", "Pune", "Ram Patil", "9876543210")
        form.btn_SaveDealer.PerformClick()
        Assert.Equal({"Error: डिलरची माहिती अपूर्ण आहे. किंवा चुकीची आहे."}, program.Driver.Messages)
        Assert.True(form.Panel2.Visible)
        Assert.Equal(0L, program.Sql("SELECT COUNT(*) FROM Dealer_Mast"))
    End Sub

    <Fact>
    Public Sub ADuplicateDealerIsNotSaved()
        ' Reusing a name with different details makes the insert fail with a message naming the
        ' table. The original row keeps its address, and no second row is added.
        AddFullDealer("Shree Krishna Agro")
        Dim form As frm_Registration = OpenFromMenu()
        form.btn_AddNewDealer.PerformClick()
        FillDealer(form, "Shree Krishna Agro", "SDO Baramati", "Baramati", "Bhigwan Road", "27ABCDE1234F1Z6", "Pune", "Shyam Patil", "9876500000")
        form.btn_SaveDealer.PerformClick()
        Assert.Single(program.Driver.Messages)
        Assert.Contains("Table:Dealer_Mast", program.Driver.Messages(0))
        Assert.True(form.Panel2.Visible)
        Assert.Equal("Main Road Pune", program.Sql("SELECT group_concat(D_Add) FROM Dealer_Mast"))
    End Sub

    <Fact>
    Public Sub AOneTimeRegistrationIsPricedAndStaysUnregistered()
        AddFullDealer("Shree Krishna Agro")
        Dim form As frm_Registration = OpenRegistrationTab()
        Assert.False(form.Panel6.Enabled)
        form.CheckBox1.Checked = True
        FormDriver.WhileShown(Of frm_payment2)(
            Sub() form.Button5.PerformClick(),
            Sub(pay)
                Assert.Equal("Shree Krishna Agro", pay.lblDealer.Text)
                Assert.True(pay.Panel1.Visible)
                Assert.True(pay.CheckBox1.Visible And pay.CheckBox2.Visible)
                Assert.Equal("7080", pay.Lbl_AmountReg.Text)
                pay.txtDealerName.Text = "Shree Krishna Agro"
                pay.txtDealerAddress.Text = "Main Road Pune"
                pay.Txt_Mrn.Text = "MRN1"
                pay.Button1.PerformClick()
                Assert.Equal("Register Payment", pay.btn_RegLT.Text)
                Assert.False(pay.btn_RegLT.Enabled)
                ' The bill without GST: no 18%, and no online payment even when it was asked for.
                pay.CheckBox3.Checked = True
                pay.RadioButton1.Checked = True
                ' With RadioButton1 the amount drops to 6000 and CheckBox3 is hidden, so the
                ' button stays "Register Payment" even though CheckBox3 was checked. RadioButton2
                ' shows the box again.
                Assert.Equal("6000", pay.Lbl_AmountReg.Text)
                Assert.False(pay.CheckBox3.Visible)
                Assert.Equal("Register Payment", pay.btn_RegLT.Text)
                Assert.False(pay.btn_RegLT.Enabled)
                pay.RadioButton2.Checked = True
                Assert.True(pay.CheckBox3.Visible)
            End Sub)
        ' Messages are read after the dialog closes. The MRN refusal is the only one, and nothing
        ' is written to Payment_Mast.
        Assert.Equal({"Can't Find MRN Record. Try Again"}, program.Driver.Messages)
        Assert.Equal(0L, program.Sql("SELECT COUNT(*) FROM Payment_Mast"))
    End Sub

    <Fact>
    Public Sub AProductAlreadyRegisteredIsNotOfferedAgain()
        AddFullDealer("Shree Krishna Agro")
        ' A one-time registration already on record, with reg_no 7, changes what the payment form
        ' offers.
        program.Sql("INSERT INTO Payment_Mast (Dealer_Name, pDate, amount, mahadbt, pokra, pfor, reg_no) VALUES ('Shree Krishna Agro', '2024-04-01 10:00:00', 0, -1, 0, 'One Time Registration', 7)")
        Dim form As frm_Registration = OpenRegistrationTab()
        FormDriver.WhileShown(Of frm_payment2)(
            Sub() form.Button5.PerformClick(),
            Sub(pay)
                ' With the registration done, CheckBox1 is hidden, CheckBox2 starts checked, and
                ' the price changes accordingly.
                Assert.False(pay.CheckBox1.Visible)
                Assert.True(pay.CheckBox2.Visible And pay.CheckBox2.Checked)
                Assert.Equal("6490", pay.Lbl_AmountReg.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub AnAMCRenewalNeedsTheOneTimeRegistration()
        AddFullDealer("Shree Krishna Agro")
        program.Sql("INSERT INTO Payment_Mast (Dealer_Name, pDate, amount, mahadbt, pokra, pfor, reg_no) VALUES ('Shree Krishna Agro', '2024-04-01 10:00:00', 0, -1, 0, 'One Time Registration', 7)")
        Dim form As frm_Registration = OpenRegistrationTab()
        ' DataGridView2 lists the dealer's payments, here the single inserted row.
        Assert.Equal({"One Time Registration"}, form.DataGridView2.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("pfor").Value)))
        Assert.False(form.GroupBox1.Enabled)
        Assert.True(form.Panel6.Enabled)
        Assert.False(form.CheckBox1.Enabled)
        ' cmb_reg_no offers the AMC types; index 0 picks "MahaDBT" for Button6.
        Assert.Equal({"MahaDBT", "MahaDBT + Pokra"}, form.cmb_reg_no.Items.Cast(Of Object).Select(Function(i) i.ToString()))
        form.cmb_reg_no.SelectedIndex = 0
        FormDriver.WhileShown(Of frm_payment2)(
            Sub() form.Button6.PerformClick(),
            Sub(pay)
                Assert.True(pay.Panel5.Visible)
                Assert.Equal("MahaDBT", pay.LblAMCType.Text)
                ' The Tag carries 7, the same reg_no as the registration row inserted above.
                Assert.Equal(7, pay.LblAMCType.Tag)
                Assert.Equal("2360", pay.Lbl_AmountReg.Text)
            End Sub)
        Assert.Empty(program.Driver.Messages)
        ' Only opening and closing the AMC form adds no payment; the count is still the one
        ' inserted row.
        Assert.Equal(1L, program.Sql("SELECT COUNT(*) FROM Payment_Mast"))
    End Sub

    <Fact>
    Public Sub ThePaymentFormShowsTheTerms()
        AddFullDealer("Shree Krishna Agro")
        Dim form As frm_Registration = OpenRegistrationTab()
        ' The terms text is kept in an outer variable so it can be checked after both dialogs have
        ' closed.
        Dim terms As String = Nothing
        FormDriver.WhileShown(Of frm_payment2)(
            Sub() form.Button7.PerformClick(),
            Sub(pay)
                Assert.True(pay.Panel3.Visible)
                Assert.Equal("1062", pay.Lbl_AmountReg.Text)
                ' The link click opens the terms dialog while the payment form is still shown. Its
                ' OK button closes it before the outer callback ends.
                FormDriver.WhileShown(Of TermsnConditions)(
                    Sub() FormDriver.Raise(pay.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(pay.LinkLabel1.Links(0))),
                    Sub(dialog)
                        terms = dialog.txt_Terms.Text
                        dialog.btn_OK.PerformClick()
                    End Sub)
            End Sub)
        Assert.Contains("terms and conditions", terms)
    End Sub

    <Fact>
    Public Sub AnOnlinePaymentOpensTheOrderInTheBrowserAndStaysUnpaid()
        AddFullDealer("Shree Krishna Agro")
        ' Mono's Process.Start hands the payment link to xdg-open, which opens it with $BROWSER:
        ' here curl, saving the page.
        Dim page As String = Path.GetTempFileName()
        Dim browser As String = Environment.GetEnvironmentVariable("BROWSER")
        ' The environment is process-wide, so the old value is kept here and restored in Finally
        ' for later tests.
        Environment.SetEnvironmentVariable("BROWSER", "curl -s -o " & page)
        Try
            Dim form As frm_Registration = OpenRegistrationTab()
            FormDriver.WhileShown(Of frm_payment2)(
                Sub() form.Button5.PerformClick(),
                Sub(pay)
                    pay.txtDealerName.Text = "Shree Krishna Agro"
                    pay.txtDealerAddress.Text = "Main Road Pune"
                    ' Online payment is the default. CheckBox3 and CheckBox5 both checked turn the
                    ' button into "Pay Now (Online)".
                    Assert.True(pay.RadioButton2.Checked)
                    pay.CheckBox3.Checked = True
                    pay.CheckBox5.Checked = True
                    Assert.Equal("Pay Now (Online)", pay.btn_RegLT.Text)
                    pay.btn_RegLT.PerformClick()
                End Sub)
        Finally
            Environment.SetEnvironmentVariable("BROWSER", browser)
        End Try
        Dim messages As List(Of String) = program.Driver.Messages
        ' Four messages come in order: the generated order ID, the browser instructions, then
        ' "Invalid" and the closing thanks.
        Assert.Equal(4, messages.Count)
        Assert.StartsWith("Generated Order ID: ORD", messages(0))
        Dim order As String = messages(0).Substring("Generated Order ID: ".Length)
        Assert.StartsWith("1) First Complete payment process in your browser.", messages(1))
        Assert.Equal({"Invalid", "Thank you for Payment Registration"}, messages.Skip(2))
        Dim shown As String = File.ReadAllText(page)
        File.Delete(page)
        Assert.Contains("Order: " & order & vbLf & "Dealer: Shree Krishna Agro", shown)
        ' The order was only opened in the browser, so no payment row is recorded.
        Assert.Equal(0L, program.Sql("SELECT COUNT(*) FROM Payment_Mast"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        program.Dispose()
        ' The payment form's default instance is only hidden after its dialog: the next test gets a new one.
        Global.MelreRia.My.MyProject.Forms.frm_payment2 = Nothing
        ' Kill and WaitForExit end the stub before the next test's constructor starts another on a
        ' fresh port.
        vendor.Kill()
        vendor.WaitForExit()
        vendor.Dispose()
    End Sub
End Class
