' Lets a user pick a paid option and see its price, then creates an order on a remote server and
' opens its payment page in the browser. Once the browser closes, it asks the server for the
' order's status and stores a payment row in the local database. The form's Tag decides which
' panel Shown makes visible and which price list calcamount uses. The visible panel then sets the
' mode codes that createOrder sends and the fields it writes. Dealer and user details come from an
' open registration form, and the Pay button is enabled only through checktermsandamt.
Imports System.Management
Imports System.Net
Imports System.IO
Imports System.Net.NetworkInformation
Public Class frm_payment
    ''' <summary>
    ''' Looked up once, when this form object is built; if no registration form is open then it
    ''' stays Nothing, and createOrder and calcRegNo fail on their first field access.
    ''' </summary>
    Dim registrationForm As frm_Registration = Application.OpenForms().OfType(Of frm_Registration).FirstOrDefault()
    Dim Adptr_Irrigation2 As New OleDb.OleDbDataAdapter
    Dim ds2 As New DataSet

    ''' <summary>
    ''' Runs four steps in a fixed order, each using the reply of the one before: create the order,
    ''' wait for the browser, query the status, insert the payment row.
    ''' </summary>
    Sub createOrder()
        Dim amount As String = "0"
        If checkInternetConnection() = False Then
            MessageBox.Show("No Internet Connection or Server is down")
            Exit Sub
        End If
        Dim regMode As Byte = 0
        Dim noFilesMode As Byte = 0
        Dim softOption As String = ""
        ' These panel checks run one after another, so if more than one panel were visible, the
        ' last of Panel1, Panel5, Panel3 and Panel6 would set regMode.
        If Panel1.Visible = True Then
            regMode = 1
            noFilesMode = 0
            ' The digits are concatenated: both boxes ticked gives "12", only the first gives "1",
            ' only the second gives "2", and neither gives "".
            If CheckBox1.Checked = True Then
                softOption = "1"
            End If
            If CheckBox2.Checked = True Then
                softOption &= "2"
            End If
        End If
        If Panel5.Visible = True Then
            regMode = 3
            noFilesMode = 0
            ' Only the AMC mode sends a non-zero regNo, taken from the label's Tag; the
            ' registration mode keeps "0" and the recharge modes set it to "0".
            amount = LblAMCType.Tag
            If LblAMCType.Text = "MahaDBT + Pokra" Then
                softOption = "12"
            End If
            If LblAMCType.Text = "MahaDBT" Then
                softOption = "1"
            End If
            If LblAMCType.Text = "Pokra" Then
                softOption = "2"
            End If
        End If
        If Panel3.Visible = True Then
            regMode = 2
            amount = "0"
            If RadioButton5.Checked = True Then
                noFilesMode = 1
            End If
            If RadioButton6.Checked = True Then
                noFilesMode = 2
            End If
            If RadioButton7.Checked = True Then
                noFilesMode = 3
            End If

        End If
        If Panel6.Visible = True Then
            regMode = 4
            amount = "0"
        End If
        Dim macaddr As String
        ' GetMACAddress already catches its own errors and returns "nomac", so this fallback
        ' applies only if the call itself throws.
        Try
            macaddr = GetMACAddress()
        Catch myerror As Exception
            macaddr = "Nomac"
        End Try
        ' The query string carries the registration details, the mode codes, the MAC, the install
        ' folder and the two dealer text boxes; the server answers with plain text.
        Dim URI As String = My.Settings.OrdersUrl & "/createorder2.php?Dealer_Name=" & System.Uri.EscapeDataString(registrationForm.txtDealer.Text) & "&D_Add=" & System.Uri.EscapeDataString(registrationForm.txtDAdd.Text) & "&mobile=" & System.Uri.EscapeDataString(registrationForm.txtMobile.Text) & "&Jurisd=" & System.Uri.EscapeDataString(registrationForm.txtJuris.Text) & "&Dist=" & System.Uri.EscapeDataString(registrationForm.txtDist.Text) & "&username=" & System.Uri.EscapeDataString(registrationForm.tbUsername.Text) & "&usermobile=" & System.Uri.EscapeDataString(registrationForm.tbUsermob.Text) & "&useradd=" & System.Uri.EscapeDataString(registrationForm.tbUseradd.Text) & "&dealercode=" & System.Uri.EscapeDataString(registrationForm.tbDealercode.Text) & "&RegOption=" & regMode & "&NoofFilesoption=" & noFilesMode & "&software=Peldenia Irrigation 2.0&macaddr=" & macaddr & "&folderloc=" & appPath & "&softoption=" & softOption & "&prop=" & System.Uri.EscapeDataString(registrationForm.txtProp.Text) & "&gst=" & System.Uri.EscapeDataString(registrationForm.txtGst.Text) & "&regNo=" & amount & "&EDName=" & System.Uri.EscapeDataString(txtDealerName.Text) & "&EDAddress=" & System.Uri.EscapeDataString(txtDealerAddress.Text)
        ' Sets TLS 1.2 for the whole process before the first request is made.
        System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
        Dim request As HttpWebRequest = CType(WebRequest.Create(URI), HttpWebRequest)
        request.Method = "GET"
        Dim webResponse As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
        Dim webStream As Stream = webResponse.GetResponseStream()
        Dim responseReader As StreamReader = New StreamReader(webStream)
        Dim response As String = responseReader.ReadToEnd()
        responseReader.Close()
        webStream.Close()
        webResponse.Close()
        ' Any reply containing "Error" counts as a failure; otherwise the whole body is taken as
        ' the order id and reused in both later URLs.
        If response.Contains("Error") Then
            MessageBox.Show("Can't Generate Order. Try Again. " & response)
        Else
            MessageBox.Show("Generated Order ID: " & response)
            Dim orderId As String
            orderId = response

            Dim url As String = My.Settings.OrdersUrl & "/paytmgateway2.php?orderid=" & response
            ' Process.Start opens the URL in the default browser; it returns Nothing when an
            ' already running browser takes the URL, and then the wait below is skipped.
            Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start(url)
            MessageBox.Show("1) First Complete payment process in your browser. " & vbCrLf & " 2) To Operate this software, you have to close browser after payment completion.", "Peldenia Irrigation", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Blocks the UI thread in 100 ms sleeps until the launched browser process exits, so
            ' the status query runs only after the user closes that browser.
            Do While p IsNot Nothing AndAlso p.HasExited = False
                System.Threading.Thread.Sleep(100)
            Loop
            System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
            Dim requestStatus As HttpWebRequest = CType(WebRequest.Create(My.Settings.OrdersUrl & "/checkorderstatus2.php?OrderNo=" & response), HttpWebRequest)
            requestStatus.Method = "GET"
            Dim webResponseStatus As HttpWebResponse = CType(requestStatus.GetResponse(), HttpWebResponse)
            Dim webStreamStatus As Stream = webResponseStatus.GetResponseStream()
            Dim responseReaderStatus As StreamReader = New StreamReader(webStreamStatus)
            Dim resStatus As String = responseReaderStatus.ReadToEnd()
            responseReaderStatus.Close()
            webStreamStatus.Close()
            webResponseStatus.Close()
            ' "Invalid" or an empty reply means no row is written; any other text is converted to
            ' an Integer, so "4521" gives reg_no 4521, and non-numeric text throws here.
            If resStatus <> "Invalid" AndAlso resStatus <> "" Then
                Dim reg_no As Integer
                reg_no = resStatus
                Dim Adptr_PaymentMast As New OleDb.OleDbDataAdapter
                Dim rowPayment_Mast As DataRow
                Dim cmdPayment_Mast As New OleDb.OleDbCommand
                ' The command builder derives the INSERT from the SELECT * schema, which is why
                ' the whole table is loaded: the new row needs matching columns.
                Dim cbPayment_Mast As New OleDb.OleDbCommandBuilder
                Dim dsPayment_Mast As New DataSet
                cbPayment_Mast.DataAdapter = Adptr_PaymentMast
                Adptr_PaymentMast.SelectCommand = New OleDb.OleDbCommand("SELECT * FROM Payment_Mast", con)
                Adptr_PaymentMast.Fill(dsPayment_Mast, "Payment_Mast")
                rowPayment_Mast = dsPayment_Mast.Tables("Payment_Mast").NewRow()
                With rowPayment_Mast
                    .Item("Dealer_Name") = registrationForm.txtDealer.Text
                    .Item("pDate") = Date.Now
                    ' Fields follow the same panel choice made above; the recharge branches set
                    ' both flags and give no reg_no.
                    If Panel1.Visible = True Then

                        If CheckBox1.Checked = True Then
                            .Item("mahadbt") = True
                        End If
                        If CheckBox2.Checked = True Then
                            .Item("pokra") = True
                        End If
                        .Item("pfor") = "One Time Registration"
                        .Item("reg_no") = reg_no
                    ElseIf Panel5.Visible = True Then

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
                        .Item("reg_no") = reg_no
                    ElseIf Panel3.Visible = True Then
                        .Item("mahadbt") = True
                        .Item("pokra") = True
                        If RadioButton5.Checked = True Then
                            .Item("pfor") = "Recharge 15 files"
                        End If
                        If RadioButton6.Checked = True Then
                            .Item("pfor") = "Recharge 30 files"
                        End If
                        If RadioButton7.Checked = True Then
                            .Item("pfor") = "Recharge 50 files"
                        End If
                    ElseIf Panel6.Visible = True Then
                        .Item("mahadbt") = True
                        .Item("pokra") = True
                        .Item("pfor") = "Reports Recharge"
                    End If
                    ' Stores the price shown on the form, which calcamount computed, not the
                    ' amount string sent to the server.
                    .Item("amount") = Val(Lbl_AmountReg.Text)
                    .Item("orderId") = orderId
                End With
                dsPayment_Mast.Tables("Payment_Mast").Rows.Add(rowPayment_Mast)
                ' The shared connection is opened only around Update, so it must be closed on
                ' entry; Open on an already open OleDbConnection throws.
                con.Open()
                Adptr_PaymentMast.InsertCommand = cbPayment_Mast.GetInsertCommand()
                Adptr_PaymentMast.Update(dsPayment_Mast, "Payment_Mast")
                con.Close()
            End If
            ' Any non-empty reply, including "Invalid", is shown as it stands.
            If resStatus = "" Then
                MessageBox.Show("Not paid by you.")
            Else
                MessageBox.Show(resStatus)
            End If

            ' Closing fires frm_payment_Closed, which switches the registration form back to its
            ' first panel.
            Me.Close()
        End If
    End Sub


    ''' <summary>
    ''' Uses WMI to take the MAC of the first adapter with IPEnabled set and strips its colons, so
    ''' "00:1A:2B:3C:4D:5E" becomes "001A2B3C4D5E". Returns an empty string if no adapter qualifies,
    ''' and "nomac" on any exception.
    ''' </summary>
    Function GetMACAddress() As String
        Try
            Dim mc As ManagementClass = New ManagementClass("Win32_NetworkAdapterConfiguration")
            Dim moc As ManagementObjectCollection = mc.GetInstances()
            Dim MacAddress As String = String.Empty
            For Each mo As ManagementObject In moc
                If (MacAddress.Equals(String.Empty)) Then
                    If CBool(mo("IPEnabled")) Then MacAddress = mo("MacAddress").ToString()
                End If
                ' Every management object is disposed, including those after the first match.
                mo.Dispose()
            Next
            MacAddress = MacAddress.Replace(":", "")
            Return MacAddress
        Catch myerror As Exception
            Return "nomac"
        End Try
    End Function
    ''' <summary>
    ''' Pings the server address from settings and returns True only for a Success reply; the Load
    ''' handler, the Pay click and createOrder all call it.
    ''' </summary>
    Function checkInternetConnection() As Boolean
        On Error Resume Next
        Dim myping As New System.Net.NetworkInformation.Ping
        Dim pingip As String = My.Settings.ServerIP
        Dim pstatus As PingReply = myping.Send(pingip)
        If pstatus.Status = IPStatus.Success Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Concatenates the character codes of the first two characters of five registration fields; a
    ''' dealer name starting "AB" begins the result with "6566". Each field needs at least two
    ''' characters, or Substring throws.
    ''' </summary>
    Function calcRegNo() As String
        Dim calcid As String
        calcid = Asc(registrationForm.txtDealer.Text.Substring(0, 1)) & Asc(registrationForm.txtDealer.Text.Substring(1, 1)) & Asc(registrationForm.txtDAdd.Text.Substring(0, 1)) & Asc(registrationForm.txtDAdd.Text.Substring(1, 1)) & Asc(registrationForm.txtMobile.Text.Substring(0, 1)) & Asc(registrationForm.txtMobile.Text.Substring(1, 1)) & Asc(registrationForm.txtJuris.Text.Substring(0, 1)) & Asc(registrationForm.txtJuris.Text.Substring(1, 1)) & Asc(registrationForm.txtDist.Text.Substring(0, 1)) & Asc(registrationForm.txtDist.Text.Substring(1, 1))
        Return calcid
    End Function

    ''' <summary>
    ''' Builds the price from the Tag and the control states, writes it to Lbl_AmountReg and then
    ''' re-evaluates the Pay button. For example, Per File Recharge with RadioButton6 checked gives
    ''' 1500.
    ''' </summary>
    Sub calcamount()
        Dim amount As Integer = 0
        If Me.Tag = "One time Registration" Then
            ' A box counts only if it is both checked and visible, so a box hidden in Shown adds
            ' nothing; with neither box counted the amount stays 0 and Pay stays disabled.
            If CheckBox1.Checked And CheckBox1.Visible And CheckBox2.Checked And CheckBox2.Visible Then
                amount = 11800
            Else
                If CheckBox1.Checked And CheckBox1.Visible Then
                    amount = 7080
                ElseIf CheckBox2.Checked And CheckBox2.Visible Then
                    amount = 6490
                End If
            End If
        End If
        If Me.Tag = "AMC Renewal" Then
            ' Any label text other than these three leaves the amount at 0.
            If LblAMCType.Text = "MahaDBT + Pokra" Then
                amount = 3500
            Else
                If LblAMCType.Text = "MahaDBT" Then
                    amount = 2360
                ElseIf LblAMCType.Text = "Pokra" Then
                    amount = 2360
                End If

            End If

        End If
        If Me.Tag = "Per File Recharge" Then
            If RadioButton5.Checked Then
                amount = 900
            End If
            If RadioButton6.Checked Then
                amount = 1500
            End If
            If RadioButton7.Checked Then
                amount = 1750
            End If
        End If
        If Me.Tag = "Reports Recharge" Then
            amount = 1180
        End If
        ' The Integer is converted to text here, and Val in checktermsandamt and createOrder reads
        ' it back as a number.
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

    ''' <summary>
    ''' Centers the panels below Panel4, hides Panel1 and Panel3, then reveals the panel that
    ''' matches the Tag.
    ''' </summary>
    Private Sub frm_payment_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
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
            ' An option disabled on the registration form is hidden here; when the first one is,
            ' the second is pre-checked so a priced choice remains.
            If registrationForm.CheckBox1.Enabled = False Then
                CheckBox1.Visible = False
                CheckBox1.Checked = False
                CheckBox2.Checked = True
            End If
            If registrationForm.CheckBox2.Enabled = False Then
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
        If Me.Tag = "Reports Recharge" Then
            Panel6.Visible = True
        End If

        ' Setting Checked above may already have fired calcamount; this call makes sure the label
        ' is set even when no checkbox changed.
        calcamount()
    End Sub

    ''' <summary>
    ''' Looks up the registration form again rather than using the field, then restores its Panel1
    ''' view.
    ''' </summary>
    Private Sub frm_payment_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        Dim regForm As frm_Registration = Application.OpenForms().OfType(Of frm_Registration).FirstOrDefault()
        regForm.Panel2.Visible = False
        regForm.Panel1.Visible = True

    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        calcamount()
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        calcamount()
    End Sub

    Private Sub btn_RegLT_Click(sender As Object, e As EventArgs) Handles btn_RegLT.Click
        ' Both shop name and address must be filled in; the message asks for them in English.
        ' Focus goes to the address first and then to the name, so the name box wins when both are
        ' empty.
        If Trim(txtDealerName.Text) = "" Or Trim(txtDealerAddress.Text) = "" Then
            MessageBox.Show("डीलर चे नांव (Shop name) आणि पत्ता English मध्ये टाकणे आवश्यक आहे.")
            If Trim(txtDealerAddress.Text) = "" Then
                txtDealerAddress.Focus()
            End If
            If Trim(txtDealerName.Text) = "" Then
                txtDealerName.Focus()
            End If
            Exit Sub
        End If
        If checkInternetConnection() = False Then
            MessageBox.Show("No Internet Connection or Server is down")
            Exit Sub
        End If
        Call createOrder()
    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        checktermsandamt()
    End Sub

    ''' <summary>
    ''' The single rule for enabling Pay: the terms box is ticked and the shown price is above zero.
    ''' Both calcamount and the terms checkbox call it.
    ''' </summary>
    Private Sub checktermsandamt()
        If CheckBox5.Checked = True And Val(Lbl_AmountReg.Text) > 0 Then
            btn_RegLT.Enabled = True
        Else
            btn_RegLT.Enabled = False
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        TermsnConditions.ShowDialog()
    End Sub

    ''' <summary>
    ''' The check only warns; the form still loads and stays open when the ping fails.
    ''' </summary>
    Private Sub frm_payment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If checkInternetConnection() = False Then
            MessageBox.Show("No Internet Connection or Server is down")
            Exit Sub
        End If
    End Sub


End Class
