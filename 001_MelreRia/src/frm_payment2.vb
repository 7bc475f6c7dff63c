Imports System.IO
Imports System.Management
Imports System.Net
Imports System.Net.NetworkInformation

''' <summary>
''' Lets the user pay for one of three offerings (one-time registration, renewal, or a file
''' recharge), chosen by the form's Tag, which decides which panel is shown and how the amount is
''' computed. Dealer and user details are read from the open registration form and sent as query
''' parameters to a licensing server, and the registration number it returns is saved as a new
''' Payment_Mast row. The submit button's caption decides the path: createOrder opens a browser
''' payment page and polls the order status once the browser exits, while createOrder2 registers an
''' offline payment whose amount must first match the one returned by the MRN lookup in
''' Button1_Click_1. calcamount and checktermsandamt run after almost every control change and
''' together set the amount label and the button's caption and enabled state.
''' </summary>
Public Class frm_payment2
    ''' <summary>
    ''' Captured once, when this form is created, as the first open frm_Registration. Every order
    ''' method reads its text boxes, so that form must already be open; otherwise this stays Nothing
    ''' and the first member access on it throws.
    ''' </summary>
    Dim registrationForm As frm_Registration = Application.OpenForms().OfType(Of frm_Registration)().FirstOrDefault()
    Dim Adptr_Irrigation2 As New OleDb.OleDbDataAdapter
    Dim ds2 As New DataSet


    Sub createOrder2()
        ' Sent as regNo. It stays "0" except for a renewal, where it is taken from LblAMCType.Tag.
        Dim AMCType As String = "0"
        ' The colon puts both statements on the If line, so the message and Exit Sub run only when
        ' the ping check fails.
        If checkInternetConnection() = False Then MessageBox.Show("No Internet Connection or Server is down") : Exit Sub
        Dim RegOption As Byte = 0
        Dim NoofFilesoption As Byte = 0
        Dim Softoptions As String = ""
        Dim gstapplicable As Byte = 0


        ' Shown makes one panel visible to match the Tag. The blocks are plain Ifs, so a later
        ' visible panel overrides an earlier one. Softoptions concatenates the codes: both boxes
        ' checked gives "12", and only CheckBox2 checked gives "2".
        If Panel1.Visible = True Then
            RegOption = 1
            NoofFilesoption = 0
            If CheckBox1.Checked = True Then Softoptions = "1"
            If CheckBox2.Checked = True Then Softoptions = Softoptions + "2"

        End If

        ' For a renewal, the label caption is mapped to the same option codes as the checkboxes:
        ' "12", "1" or "2".
        If (Panel5.Visible = True) Then
            RegOption = 3
            NoofFilesoption = 0
            AMCType = LblAMCType.Tag
            If LblAMCType.Text = "MahaDBT + Pokra" Then Softoptions = "12"
            If LblAMCType.Text = "MahaDBT" Then Softoptions = "1"
            If LblAMCType.Text = "Pokra" Then Softoptions = "2"
        End If
        ' Radio buttons 5, 6, 7 and 3 map to codes 1 to 4, matching the 15, 30, 50 and 100 file
        ' captions written to pfor below. The code stays 0 if none is checked.
        If (Panel3.Visible = True) Then
            RegOption = 2
            AMCType = "0"
            If RadioButton5.Checked = True Then NoofFilesoption = 1
            If RadioButton6.Checked = True Then NoofFilesoption = 2
            If RadioButton7.Checked = True Then NoofFilesoption = 3
            If RadioButton3.Checked = True Then NoofFilesoption = 4
        End If

        ' GetMACAddress already catches its own errors and returns "nomac". This outer fallback
        ' only covers anything thrown outside its Try.
        Dim UsedMAC As String
        Try
            UsedMAC = GetMACAddress()
        Catch ex As Exception
            UsedMAC = "Nomac"
        End Try

        ' 18 is the same percentage that calcamount adds when RadioButton2 is checked. The two
        ' radio buttons keep the flag sent to the server in step with the displayed amount.
        If RadioButton1.Checked = True Then
            gstapplicable = 0
        Else
            gstapplicable = 18
        End If
        ' User-typed text goes through Uri.EscapeDataString, so spaces or an ampersand cannot
        ' split the query. The numeric codes, MAC and option string are appended as they are.
        ' Unlike createOrder, this request also sends the MRN and the GST percentage.
        Dim url As String = My.Settings.LicensingUrl & "/PaymentRegister.php?Dealer_Name=" & Uri.EscapeDataString(registrationForm.txtDealer.Text) & "&D_Add=" & Uri.EscapeDataString(registrationForm.txtDAdd.Text) & "&mobile=" & Uri.EscapeDataString(registrationForm.txtMobile.Text) & "&Jurisd=" & Uri.EscapeDataString(registrationForm.txtJuris.Text) & "&Dist=" & Uri.EscapeDataString(registrationForm.txtDist.Text) & "&username=" & Uri.EscapeDataString(registrationForm.tbUsername.Text) & "&usermobile=" & Uri.EscapeDataString(registrationForm.tbUsermob.Text) & "&useradd=" & Uri.EscapeDataString(registrationForm.tbUseradd.Text) & "&dealercode=" & Uri.EscapeDataString(registrationForm.tbDealercode.Text) & "&RegOption=" & RegOption & "&NoofFilesoption=" & NoofFilesoption & "&software=Peldenia Irrigation 2.0" & "&macaddr=" & UsedMAC & "&folderloc=" & appPath & "&softoption=" & Softoptions & "&prop=" & Uri.EscapeDataString(registrationForm.txtProp.Text) & "&gst=" & Uri.EscapeDataString(registrationForm.txtGst.Text) & "&regNo=" & AMCType & "&EDName=" & Uri.EscapeDataString(txtDealerName.Text) & "&EDAddress=" & Uri.EscapeDataString(txtDealerAddress.Text) & "&mrn_no=" & Uri.EscapeDataString(Txt_Mrn.Text) & "&gstp=" & gstapplicable

        ' Sets the process-wide protocol to TLS 1.2 before the request is created.
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
        ' GetResponse throws a WebException on a failed connection or an error status. Nothing
        ' here catches it, so it propagates to btn_RegLT_Click.
        Dim httpRequest = DirectCast(HttpWebRequest.Create(url), HttpWebRequest)
        httpRequest.Method = "GET"

        ' Get the response
        Dim httpResponse = DirectCast(httpRequest.GetResponse(), HttpWebResponse)

        ' Read the response content
        Dim responseStream = httpResponse.GetResponseStream()
        Dim reader = New StreamReader(responseStream)
        Dim responseBody = reader.ReadToEnd()

        ' Close the request and response
        reader.Close()
        responseStream.Close()
        httpResponse.Close()

        ' Any body containing "Error" counts as a failure. The method returns without closing the
        ' form, so the user can retry.
        If responseBody.Contains("Error") Then
            MessageBox.Show("Can't Register. Try Again. " & responseBody)
            Exit Sub
        End If

        MessageBox.Show("Registered Payment." & responseBody)

        ' Any body other than "Invalid" is treated as the registration number, so it must parse as
        ' an Integer for CType to succeed.
        If responseBody <> "Invalid" Then
            Dim RegNo As Integer = CType(responseBody, Integer)
            Dim adp As New OleDb.OleDbDataAdapter
            Dim dr As DataRow
            Dim cmd As New OleDb.OleDbCommand
            Dim cb As New OleDb.OleDbCommandBuilder
            Dim ds As New DataSet

            ' Binding the builder to the adapter lets GetInsertCommand derive an INSERT statement
            ' from the columns returned by the SELECT below.
            cb.DataAdapter = adp

            adp.SelectCommand = New OleDb.OleDbCommand("SELECT * FROM Payment_Mast", con)
            ' Loads the whole table to obtain its schema, so that NewRow produces a row with every
            ' Payment_Mast column.
            adp.Fill(ds, "Payment_Mast")
            dr = ds.Tables("Payment_Mast").NewRow

            ' ElseIf records only the first visible panel, in the order registration, renewal,
            ' recharge, whereas the URL code above lets the last visible panel win.
            With dr
                .Item("Dealer_Name") = registrationForm.txtDealer.Text
                .Item("pDate") = Date.Now
                If Panel1.Visible Then
                    If CheckBox1.Checked Then .Item("mahadbt") = True
                    If CheckBox2.Checked Then .Item("pokra") = True
                    .Item("pfor") = "One Time Registration"
                    .Item("reg_no") = RegNo

                ElseIf Panel5.Visible Then
                    If LblAMCType.Text = "MahaDBT + Pokra" Then
                        .Item("mahadbt") = True
                        .Item("pokra") = True
                    End If
                    If LblAMCType.Text = "MahaDBT" Then
                        .Item("mahadbt") = True
                    End If
                    If LblAMCType.Text = "Pokra" Then
                        .Item("pokra") = True
                    End If
                    .Item("pfor") = "AMC Renewal"
                    .Item("reg_no") = RegNo

                ElseIf Panel3.Visible Then
                    .Item("mahadbt") = True
                    .Item("pokra") = True
                    If RadioButton5.Checked Then .Item("pfor") = "Recharge 15 files"
                    If RadioButton6.Checked Then .Item("pfor") = "Recharge 30 files"
                    If RadioButton7.Checked Then .Item("pfor") = "Recharge 50 files"
                    If RadioButton3.Checked Then .Item("pfor") = "Recharge 100 files"
                End If
                ' Val reads the leading number from the label that calcamount filled, so the
                ' stored amount already includes any GST surcharge.
                .Item("amount") = Val(Lbl_AmountReg.Text)

            End With


            ds.Tables("Payment_Mast").Rows.Add(dr)

            ' The connection is opened explicitly around Update and closed right after, so it is
            ' left closed for other code that shares con.
            con.Open()
            adp.InsertCommand = cb.GetInsertCommand
            adp.Update(ds, "Payment_Mast")
            con.Close()
        End If

        ' Closing raises frm_payment_Closed, which switches the registration form's panels back.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Online path. The server first returns an order id, the gateway page for that id opens in the
    ''' browser, and after the browser exits a status check returns the registration number or
    ''' "Invalid", which is then recorded like createOrder2 does but with the order id.
    ''' </summary>
    Sub createOrder()
        Dim AMCType As String = "0"
        If checkInternetConnection() = False Then MessageBox.Show("No Internet Connection or Server is down") : Exit Sub

        Dim RegOption As Byte = 0
        Dim NoofFilesoption As Byte = 0
        Dim Softoptions As String = ""
        Dim gstapplicable As Byte = 0


        If Panel1.Visible = True Then
            RegOption = 1
            NoofFilesoption = 0
            If CheckBox1.Checked = True Then Softoptions = "1"
            If CheckBox2.Checked = True Then Softoptions = Softoptions + "2"

        End If

        If (Panel5.Visible = True) Then
            RegOption = 3
            NoofFilesoption = 0
            AMCType = LblAMCType.Tag
            If LblAMCType.Text = "MahaDBT + Pokra" Then Softoptions = "12"
            If LblAMCType.Text = "MahaDBT" Then Softoptions = "1"
            If LblAMCType.Text = "Pokra" Then Softoptions = "2"
        End If
        If (Panel3.Visible = True) Then
            RegOption = 2
            AMCType = "0"
            If RadioButton5.Checked = True Then NoofFilesoption = 1
            If RadioButton6.Checked = True Then NoofFilesoption = 2
            If RadioButton7.Checked = True Then NoofFilesoption = 3
            If RadioButton3.Checked = True Then NoofFilesoption = 4
        End If

        Dim UsedMAC As String
        Try
            UsedMAC = GetMACAddress()
        Catch ex As Exception
            UsedMAC = "Nomac"
        End Try

        ' Same parameters as createOrder2 except mrn_no and gstp, sent to the order-creation
        ' script.
        Dim url As String = My.Settings.LicensingUrl & "/createorder2.php?Dealer_Name=" & Uri.EscapeDataString(registrationForm.txtDealer.Text) & "&D_Add=" & Uri.EscapeDataString(registrationForm.txtDAdd.Text) & "&mobile=" & Uri.EscapeDataString(registrationForm.txtMobile.Text) & "&Jurisd=" & Uri.EscapeDataString(registrationForm.txtJuris.Text) & "&Dist=" & Uri.EscapeDataString(registrationForm.txtDist.Text) & "&username=" & Uri.EscapeDataString(registrationForm.tbUsername.Text) & "&usermobile=" & Uri.EscapeDataString(registrationForm.tbUsermob.Text) & "&useradd=" & Uri.EscapeDataString(registrationForm.tbUseradd.Text) & "&dealercode=" & Uri.EscapeDataString(registrationForm.tbDealercode.Text) & "&RegOption=" & RegOption & "&NoofFilesoption=" & NoofFilesoption & "&software=Peldenia Irrigation 2.0" & "&macaddr=" & UsedMAC & "&folderloc=" & appPath & "&softoption=" & Softoptions & "&prop=" & Uri.EscapeDataString(registrationForm.txtProp.Text) & "&gst=" & Uri.EscapeDataString(registrationForm.txtGst.Text) & "&regNo=" & AMCType & "&EDName=" & Uri.EscapeDataString(txtDealerName.Text) & "&EDAddress=" & Uri.EscapeDataString(txtDealerAddress.Text)
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
        Dim httpRequest = DirectCast(HttpWebRequest.Create(url), HttpWebRequest)
        httpRequest.Method = "GET"

        ' Get the response
        Dim httpResponse = DirectCast(httpRequest.GetResponse(), HttpWebResponse)

        ' Read the response content
        Dim responseStream = httpResponse.GetResponseStream()
        Dim reader = New StreamReader(responseStream)
        Dim responseBody = reader.ReadToEnd()

        ' Close the request and response
        reader.Close()
        responseStream.Close()
        httpResponse.Close()

        ' As in createOrder2, any body containing "Error" stops the flow before the browser is
        ' opened.
        If responseBody.Contains("Error") Then
            MessageBox.Show("Can't Generate Order. Try Again." & responseBody)
            Exit Sub
        Else
            MessageBox.Show("Generated Order ID: " & responseBody)
        End If

        ' Kept so the saved row can be linked to the gateway order through the orderId column.
        Dim Orderno As String = responseBody
        Dim paymentLink As String = My.Settings.LicensingUrl & "/paytmgateway2.php?orderid=" & responseBody
        ' Open the payment link in a web browser
        Dim myProcess As Process = Process.Start(paymentLink)
        ' This modal box blocks until OK is pressed, so the user reads the instructions before the
        ' wait begins.
        MessageBox.Show("1) First Complete payment process in your browser. " & Chr(13) & Chr(10) & " 2) To Operate this software, you have to close browser after payment completion.", "Peldenia Irrigation", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' Polls every 100 ms on the UI thread, so the form is frozen until the browser process
        ' exits. That is why the message tells the user to close the browser after paying.
        While Not myProcess.HasExited
            Threading.Thread.Sleep(100)
        End While
        ' Check the order status
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
        ' The status is checked once, immediately after the browser closes, using the order id
        ' returned by the first request.
        Dim request = DirectCast(HttpWebRequest.Create(My.Settings.LicensingUrl & "/checkorderstatus2.php?OrderNo=" & responseBody), HttpWebRequest)
        request.Method = "GET"

        ' Get the response
        Dim response = DirectCast(request.GetResponse(), HttpWebResponse)

        ' Read the response content
        Dim ResponseStrm = response.GetResponseStream()
        Dim stmrdr = New StreamReader(ResponseStrm)
        Dim responsetxt = stmrdr.ReadToEnd()

        ' Close the request and response
        stmrdr.Close()
        ResponseStrm.Close()
        response.Close()

        ' Anything other than "Invalid" must parse as an Integer registration number, as in
        ' createOrder2.
        If responsetxt <> "Invalid" Then
            Dim RegNo As Integer = CType(responsetxt, Integer)
            Dim adp As New OleDb.OleDbDataAdapter
            Dim dr As DataRow
            Dim cmd As New OleDb.OleDbCommand
            Dim cb As New OleDb.OleDbCommandBuilder
            Dim ds As New DataSet

            cb.DataAdapter = adp

            adp.SelectCommand = New OleDb.OleDbCommand("SELECT * FROM Payment_Mast", con)
            adp.Fill(ds, "Payment_Mast")
            dr = ds.Tables("Payment_Mast").NewRow

            With dr
                .Item("Dealer_Name") = registrationForm.txtDealer.Text
                .Item("pDate") = Date.Now
                If Panel1.Visible Then
                    If CheckBox1.Checked Then .Item("mahadbt") = True
                    If CheckBox2.Checked Then .Item("pokra") = True
                    .Item("pfor") = "One Time Registration"
                    .Item("reg_no") = RegNo

                ElseIf Panel5.Visible Then
                    If LblAMCType.Text = "MahaDBT + Pokra" Then
                        .Item("mahadbt") = True
                        .Item("pokra") = True
                    End If
                    If LblAMCType.Text = "MahaDBT" Then
                        .Item("mahadbt") = True
                    End If
                    If LblAMCType.Text = "Pokra" Then
                        .Item("pokra") = True
                    End If
                    .Item("pfor") = "AMC Renewal"
                    .Item("reg_no") = RegNo

                ElseIf Panel3.Visible Then
                    .Item("mahadbt") = True
                    .Item("pokra") = True
                    If RadioButton5.Checked Then .Item("pfor") = "Recharge 15 files"
                    If RadioButton6.Checked Then .Item("pfor") = "Recharge 30 files"
                    If RadioButton7.Checked Then .Item("pfor") = "Recharge 50 files"
                    If RadioButton3.Checked Then .Item("pfor") = "Recharge 100 files"
                End If
                .Item("amount") = Val(Lbl_AmountReg.Text)
                ' Only the online path fills orderId, which distinguishes these rows from offline
                ' registrations.
                .Item("orderId") = Orderno

            End With


            ds.Tables("Payment_Mast").Rows.Add(dr)

            con.Open()
            adp.InsertCommand = cb.GetInsertCommand
            adp.Update(ds, "Payment_Mast")
            con.Close()
        End If

        ' An empty body is reported as unpaid. Otherwise the raw server text is shown, whether it
        ' is the number or "Invalid".
        If responsetxt = "" Then
            MessageBox.Show("Not paid by you.")
        Else
            MessageBox.Show(responsetxt)
        End If



        Me.Close()
    End Sub

    ''' <summary>
    ''' Queries WMI adapter configurations and returns the MAC address of the first IP-enabled
    ''' adapter in enumeration order, with the colons removed; for example "00:1A:2B:3C:4D:5E"
    ''' becomes "001A2B3C4D5E". It returns "" if no adapter is IP-enabled and "nomac" if the query
    ''' throws.
    ''' </summary>
    Function GetMACAddress() As String
        Try
            Dim oMC As ManagementClass = New ManagementClass("Win32_NetworkAdapterConfiguration")
            Dim oMOC As ManagementObjectCollection = oMC.GetInstances
            Dim smac As String = ""

            For Each objMO As ManagementObject In oMOC

                ' Once a MAC is found, later adapters are skipped, but each object is still
                ' disposed at the end of the loop.
                If smac.Equals("") Then
                    If CBool(objMO("IPEnabled")) Then
                        smac = objMO("MacAddress").ToString
                    End If
                End If

                objMO.Dispose()
            Next

            smac = smac.Replace(":", "")
            GetMACAddress = smac

        Catch ex As Exception
            GetMACAddress = "nomac"
        End Try
    End Function

    ''' <summary>
    ''' Pings the host in the PaymentServerIP setting. Every caller shows the same message and stops
    ''' when this returns False, so no web request is attempted without a successful ping.
    ''' </summary>
    Function checkInternetConnection() As Boolean
        On Error Resume Next

        Dim p As Ping = New Ping
        Dim address As String = My.Settings.PaymentServerIP
        Dim reply As System.Net.NetworkInformation.PingReply = p.Send(address)
        If reply.Status = IPStatus.Success Then
            checkInternetConnection = True
        Else
            checkInternetConnection = False
        End If
    End Function

    ''' <summary>
    ''' Joins the decimal character codes of the first two characters of five registration fields;
    ''' for example, a dealer name starting "Ab" contributes "6598". Each field needs at least two
    ''' characters, or Substring throws.
    ''' </summary>
    Function calcRegNo() As String
        calcRegNo = (Asc(registrationForm.txtDealer.Text.Substring(0, 1)) & Asc(registrationForm.txtDealer.Text.Substring(1, 1)) & Asc(registrationForm.txtDAdd.Text.Substring(0, 1)) & Asc(registrationForm.txtDAdd.Text.Substring(1, 1)) & Asc(registrationForm.txtMobile.Text.Substring(0, 1)) & Asc(registrationForm.txtMobile.Text.Substring(1, 1)) & Asc(registrationForm.txtJuris.Text.Substring(0, 1)) & Asc(registrationForm.txtJuris.Text.Substring(1, 1)) & Asc(registrationForm.txtDist.Text.Substring(0, 1)) & Asc(registrationForm.txtDist.Text.Substring(1, 1)))
    End Function

    ''' <summary>
    ''' Sets the base price from the form's Tag and the current selections, adds 18% when
    ''' RadioButton2 is checked, writes the result to Lbl_AmountReg, and then re-evaluates the
    ''' submit button. The Tag comparisons are exact and case-sensitive.
    ''' </summary>
    Sub calcamount()
        Dim amount As Integer = 0

        If Me.Tag = "One time Registration" Then
            ' Visibility matters as well as the checked state: Shown hides a disabled checkbox, so
            ' a hidden option never adds to the price. Both options cost 10000, otherwise
            ' CheckBox1 costs 6000 and CheckBox2 costs 5500.
            If CheckBox1.Checked And CheckBox1.Visible And CheckBox2.Checked And CheckBox2.Visible Then
                amount = 10000
            Else
                If CheckBox1.Checked And CheckBox1.Visible Then
                    amount = 6000
                ElseIf CheckBox2.Checked And CheckBox2.Visible Then
                    amount = 5500
                End If
            End If
        End If

        ' A renewal costs 2900 for the combined caption and 2000 for either single caption. Any
        ' other caption leaves the amount at 0.
        If Me.Tag = "AMC Renewal" Then
            If LblAMCType.Text = "MahaDBT + Pokra" Then
                amount = 2900
            Else
                If LblAMCType.Text = "MahaDBT" Then
                    amount = 2000
                ElseIf LblAMCType.Text = "Pokra" Then
                    amount = 2000
                End If
            End If
        End If

        ' These are separate Ifs, so if more than one were checked the last one would win. Radio
        ' buttons in one container are exclusive, so normally only one applies.
        If Me.Tag = "Per File Recharge" Then
            If RadioButton5.Checked Then
                amount = 900
            End If
            If RadioButton6.Checked Then
                amount = 1500
            End If
            If RadioButton7.Checked Then
                amount = 2250
            End If
            If RadioButton3.Checked Then
                amount = 4000
            End If
        End If
        ' CheckBox3 is offered only with the surcharge option. Example: 6000 + 6000 * 18 / 100 =
        ' 7080, and 2900 becomes 3422. CInt rounds any fractional result.
        If RadioButton2.Checked Then
            CheckBox3.Visible = True
            amount = CInt(amount + amount * 18 / 100)
        Else
            CheckBox3.Visible = False

        End If

        ' The Integer is converted to text implicitly. Everything else reads this label back with
        ' Val.
        Lbl_AmountReg.Text = amount
        checktermsandamt()
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        calcamount()
    End Sub

    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton6.CheckedChanged
        calcamount()
    End Sub

    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged
        calcamount()
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        calcamount()
    End Sub

    ''' <summary>
    ''' Runs after Load. It centres the three panels horizontally under Panel4, shows the panel that
    ''' matches the Tag, and recomputes the amount, because the checkbox changes below may already
    ''' have triggered calcamount before the panels were set.
    ''' </summary>
    Private Sub frm_payment_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        CheckBox1.Visible = True
        CheckBox2.Visible = True
        Panel1.Left = (Me.Width - Panel1.Width) / 2
        Panel3.Left = (Me.Width - Panel3.Width) / 2
        Panel5.Left = (Me.Width - Panel5.Width) / 2

        Panel1.Top = Panel4.Height + 1
        Panel3.Top = Panel4.Height + 1
        Panel5.Top = Panel4.Height + 1

        Panel1.Visible = False
        Panel3.Visible = False
        If Me.Tag = "One time Registration" Then
            Panel1.Visible = True
            ' A disabled option is hidden and unchecked. If CheckBox1 is the disabled one,
            ' CheckBox2 is checked so that a priced option remains selected.
            If CheckBox1.Enabled = False Then
                CheckBox1.Visible = False
                CheckBox1.Checked = False
                CheckBox2.Checked = True
            End If

            If CheckBox2.Enabled = False Then
                CheckBox2.Visible = False
                CheckBox2.Checked = False

            End If
        End If

        If Me.Tag = "AMC Renewal" Then
            Panel5.Visible = True
        End If

        If Me.Tag = "Per File Recharge" Then
            Panel3.Visible = True
        End If
        calcamount()
    End Sub


    ''' <summary>
    ''' Looks up the registration form again and swaps its panels back, hiding Panel2 and showing
    ''' Panel1.
    ''' </summary>
    Private Sub frm_payment_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        Dim frm As frm_Registration = Application.OpenForms().OfType(Of frm_Registration)().FirstOrDefault()
        frm.Panel2.Visible = False
        frm.Panel1.Visible = True
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        calcamount()
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        calcamount()
    End Sub


    ''' <summary>
    ''' Checks that the dealer shop name and address are filled in (the message asks for them in
    ''' English). The name field's Focus call runs last, so it takes focus when both are empty.
    ''' </summary>
    Private Sub btn_RegLT_Click(sender As Object, e As EventArgs) Handles btn_RegLT.Click
        If Trim(txtDealerName.Text) = "" Or Trim(txtDealerAddress.Text) = "" Then
            MessageBox.Show("डीलर चे नांव (Shop name) आणि पत्ता English मध्ये टाकणे आवश्यक आहे.")
            If Trim(txtDealerAddress.Text) = "" Then txtDealerAddress.Focus()
            If Trim(txtDealerName.Text) = "" Then txtDealerName.Focus()
            Exit Sub
        End If
        If checkInternetConnection() = False Then MessageBox.Show("No Internet Connection or Server is down") : Exit Sub
        ' Without the surcharge option, the computed amount must equal the amount returned by the
        ' MRN lookup in Label30.
        If RadioButton2.Checked = False Then
            If Val(Lbl_AmountReg.Text) <> Val(Label30.Text) Then MessageBox.Show("Amount value does not match") : Exit Sub
        End If
        ' The caption set by checktermsandamt selects the online order flow or the offline
        ' registration.
        If btn_RegLT.Text = "Pay Now (Online)" Then

            createOrder()

        Else
            createOrder2()
        End If


        ' Runs whenever the chosen method returns, including its early exits.
        MessageBox.Show("Thank you for Payment Registration")

    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        checktermsandamt()
    End Sub

    ''' <summary>
    ''' Acts only while CheckBox5 is checked; otherwise the button keeps its current state. With
    ''' RadioButton2 and CheckBox3 both checked, the button becomes the online "Pay Now (Online)"
    ''' with GroupBox2 hidden. Every other case shows GroupBox2 and enables "Register Payment" only
    ''' when the amount is positive and equals Label30; for example, 7080 against "7080" enables it,
    ''' while an empty Label30 gives Val 0 and disables it.
    ''' </summary>
    Private Sub checktermsandamt()
        If CheckBox5.Checked Then
            If RadioButton2.Checked = True Then
                If CheckBox3.Checked Then
                    btn_RegLT.Enabled = True
                    GroupBox2.Visible = False
                    btn_RegLT.Text = "Pay Now (Online)"
                Else
                    btn_RegLT.Text = "Register Payment"
                    GroupBox2.Visible = True
                    If Val(Lbl_AmountReg.Text) > 0 And Val(Lbl_AmountReg.Text) = Val(Label30.Text) Then
                        btn_RegLT.Enabled = True
                    Else
                        btn_RegLT.Enabled = False
                    End If

                End If
            Else
                btn_RegLT.Text = "Register Payment"
                GroupBox2.Visible = True
                If Val(Lbl_AmountReg.Text) > 0 And Val(Lbl_AmountReg.Text) = Val(Label30.Text) Then
                    btn_RegLT.Enabled = True
                Else
                    btn_RegLT.Enabled = False
                End If

            End If
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        TermsnConditions.ShowDialog()
    End Sub

    ''' <summary>
    ''' Clears the MRN box and Label30 so that no amount match exists until a lookup succeeds. If
    ''' the ping fails, the handler exits before clearing them.
    ''' </summary>
    Private Sub frm_payment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim mynet As Boolean = checkInternetConnection()
        If mynet = False Then MessageBox.Show("No Internet Connection or Server is down") : Exit Sub
        Txt_Mrn.Text = ""
        Label30.Text = ""

    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        calcamount()
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        calcamount()
    End Sub

    ''' <summary>
    ''' Looks up the MRN on the server. A body containing "ErrorMrn" means no record was found.
    ''' Otherwise the body becomes Label30, the amount the offline payment must match, and the
    ''' button state is refreshed. Any exception is shown as a message.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        If Trim(Txt_Mrn.Text) = "" Then MessageBox.Show("Incomplete Data to check") : Exit Sub
        If checkInternetConnection() = False Then MessageBox.Show("No Internet Connection or Server is down") : Exit Sub
        Try
            Dim MRN As String = Txt_Mrn.Text


            Dim request As HttpWebRequest = DirectCast(WebRequest.Create($"{My.Settings.LicensingUrl}/checkmrn.php?mrn={MRN}"), HttpWebRequest)
            request.Method = "GET"
            Dim response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
            Dim ResponseStrm As Stream = response.GetResponseStream()
            Dim stmrdr As StreamReader = New StreamReader(ResponseStrm)
            Dim responsetxt As String = stmrdr.ReadToEnd()
            stmrdr.Close()
            ResponseStrm.Close()
            response.Close()
            If responsetxt.Contains("ErrorMrn") Then
                MessageBox.Show("Can't Find MRN Record. Try Again")
                Exit Sub

            Else
                Label30.Text = responsetxt
                checktermsandamt()
            End If
        Catch ex As Exception
            MessageBox.Show($"Error: {ex.Message}")
        End Try
    End Sub

    ''' <summary>
    ''' Toggling this reruns calcamount, which ends in checktermsandamt and switches the button
    ''' between the online and offline captions.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        calcamount()
    End Sub
End Class
