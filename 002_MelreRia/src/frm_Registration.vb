Imports System.Data.OleDb
Imports System.IO
Imports System.Data.SqlClient
Imports System.Net
Imports System.Management
Imports System.Net.Mail
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.StartPanel
Imports System.Net.NetworkInformation
''' <summary>
''' Keeps the single owner record of User_M and the Dealer_Mast list in step with the screen. It
''' uses OLE DB data adapters that Load fills into in-memory DataSets and that the save handlers
''' write back through command builders. Panel2 edits one dealer at a time: useractivity chooses
''' between inserting a new row ("A") and changing the row picked in DataGridView1 ("E"), and
''' saveDealer also writes the dealer's logo to a folder named after the dealer. Web requests check
''' a dealer code and a customer/MRN pair, and the conversion step writes the returned payments into
''' Payment_Mast, which showpaymentstatus then lists. Load must run before any save, because every
''' save edits rows already held in ds or ds2.
''' </summary>
Public Class frm_Registration
    ''' <summary>
    ''' Each adapter owns one table. The first carries User_M to and from ds, the second carries
    ''' Dealer_Mast to and from ds2, and the third reads the current dealer's Payment_Mast rows into
    ''' ds3. Their SELECT commands are set before any command builder is attached, because the
    ''' builders derive INSERT and UPDATE from those SELECTs.
    ''' </summary>
    Dim Adptr_Irrigation As New OleDbDataAdapter
    Dim Adptr_Irrigation2 As New OleDbDataAdapter
    Dim Adptr_Irrigation3 As New OleDbDataAdapter
    Dim ds As New DataSet
    Dim ds2 As New DataSet
    Dim ds3 As New DataSet
    ''' <summary>
    ''' Index of the last User_M row, set once in Load. It is -1 when the table is empty, which
    ''' makes ShowUserInfo leave the owner fields blank.
    ''' </summary>
    Dim n As Integer
    ''' <summary>
    ''' "A" while a new dealer is being entered, "E" while an existing dealer is shown for editing,
    ''' and "" once Panel2 is closed. saveDealer reads it to decide whether to create a row or look
    ''' one up.
    ''' </summary>
    Dim useractivity As String
    Dim rowIndex As Integer
    ''' <summary>
    ''' Becomes True only after saveDealer's Update call returns without an OleDbException.
    ''' btn_SaveDealer_Click closes the panel only in that case, so the entered data stays on screen
    ''' after a failed save.
    ''' </summary>
    Dim savedealerflag As Boolean
    ''' <summary>
    ''' Pairs a display string with an integer. ToString returns the string, so a list control that
    ''' shows items through ToString displays Text while Value stays available to the code.
    ''' </summary>
    Public Class ListItem
        Public Overloads Property Text As String
        Public Property Value As Integer
        Public Sub New(ByVal text As String, ByVal value As Integer)
            Me.Text = text
            Me.Value = value
        End Sub
        Public Overloads Overrides Function ToString() As String
            Return Text
        End Function
    End Class
    Private Sub btn_SaveOwner_Click(sender As Object, e As EventArgs) Handles btn_SaveOwner.Click
        ' A help number must already have been fetched through Btn_DealerCd. An empty label or the
        ' literal server reply "Invalid Code" stops the save before anything is written.
        If Trim(lblHelpNo.Text) = "" Or lblHelpNo.Text = "Invalid Code" Then
            MessageBox.Show("Error: योग्य मदतनीस कोड टाका.")
            Exit Sub
        End If

        If Trim(tbUsername.Text) = "" Or Trim(tbDealercode.Text) = "" Or Trim(tbUseradd.Text) = "" Or Trim(tbUsermob.Text) = "" Then
            MessageBox.Show("Error: माहिती अपूर्ण आहे.")
            Exit Sub
        End If
        Dim cmdbuilder As New OleDbCommandBuilder
        cmdbuilder.DataAdapter = Adptr_Irrigation
        ' Only the first User_M row is ever edited, so the table must already hold at least one
        ' row; the form never adds one.
        Dim dregister As DataRow = ds.Tables("User_M").Rows(0)
        With dregister
            .Item("UserName") = tbUsername.Text
            .Item("Pswd") = tbPassword.Text
            .Item("Dealer_Code") = tbDealercode.Text
            .Item("Address") = tbUseradd.Text
            .Item("MobileNo") = tbUsermob.Text
            ' Stores the address of the first IP-enabled adapter with colons stripped, as
            ' GetMACAddress returns it.
            .Item("Mac") = GetMACAddress()
            If Not (lblHelpNo.Text = "" Or lblHelpNo.Text = "Invalid Code") Then
                .Item("Helpno") = lblHelpNo.Text
            End If
        End With
        con.Open()
        Try
            ' The builder generates UPDATE from the SELECT * used in Load. OleDbCommandBuilder can
            ' do this only when User_M has a primary key or unique column.
            Adptr_Irrigation.UpdateCommand = cmdbuilder.GetUpdateCommand
            Adptr_Irrigation.Update(ds, "User_M")
            ' Fields are locked and dealer entry re-enabled only on success. After an exception
            ' the message is shown and the fields stay as they were.
            disableUser()
            btn_AddNewDealer.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message & ", Table:" & "User_M" & ", Source:" & ex.Source)
        End Try
        con.Close()
        btn_EditUser.Visible = True
        btn_EditUser.Enabled = True
    End Sub

    Private Sub btn_CloseDealer_Click(sender As Object, e As EventArgs) Handles btn_CloseDealer.Click
        Panel2.Visible = False
        Panel1.Visible = True
        useractivity = ""
        btn_AddNewDealer.Enabled = True
    End Sub

    Private Sub frm_Registration_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills both DataSets in one open of con. n is derived before the connection closes.
        ' ShowUserInfo depends on n, and showdatagrid depends on ds2 being filled.
        con.Open()
        Dim scmd As New OleDbCommand()
        scmd.Connection = con
        scmd.CommandText = "Select * from User_M"
        Adptr_Irrigation.SelectCommand = scmd
        Dim scmd2 As New OleDbCommand()
        scmd2.Connection = con
        scmd2.CommandText = "Select * from Dealer_Mast"
        Adptr_Irrigation2.SelectCommand = scmd2
        Adptr_Irrigation.Fill(ds, "User_M")
        Adptr_Irrigation2.Fill(ds2, "Dealer_Mast")
        n = ds.Tables("User_M").Rows.Count - 1
        con.Close()
        ' disableUser runs before ShowUserInfo, so ShowUserInfo can re-enable the save button and
        ' dealer-code entry when no help number is stored yet.
        disableUser()
        ShowUserInfo()
        btn_EditUser.Enabled = True
        btn_EditUser.BringToFront()
        showdatagrid()
    End Sub

    ''' <summary>
    ''' Queries WMI for every network adapter configuration. The MAC of the first adapter reporting
    ''' IPEnabled is kept, and later adapters are only disposed. For example "AA:BB:CC:DD:EE:FF"
    ''' becomes "AABBCCDDEEFF". If no adapter is IP-enabled, an empty string is returned.
    ''' </summary>
    Function GetMACAddress() As String
        Dim mc As ManagementClass = New ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim moc As ManagementObjectCollection = mc.GetInstances()
        Dim MACAddress As String = ""
        For Each mo As ManagementObject In moc
            If (MACAddress.Equals("")) Then
                If CBool(mo("IPEnabled")) = True Then MACAddress = mo("MacAddress").ToString()
            End If
            mo.Dispose()
        Next
        MACAddress = MACAddress.Replace(":", "")
        Return MACAddress
    End Function

    Sub showdatagrid()
        ' Binding regenerates one column per Dealer_Mast field. The loop then hides every column
        ' except the six named ones, and the indexed lookups below need those names to exist in
        ' the table.
        DataGridView1.DataSource = ds2.Tables("Dealer_Mast")
        For Each column As DataGridViewColumn In DataGridView1.Columns
            If column.Name = "Dealer_Name" _
                Or column.Name = "D_Add" _
                Or column.Name = "Jurisdiction" _
                Or column.Name = "Dist" _
                Or column.Name = "MobNo" _
                Or column.Name = "GST_no" Then
                column.Visible = True
            Else
                column.Visible = False
            End If
        Next
        DataGridView1.Columns("Dealer_Name").HeaderText = "डिलर चे नांव "
        DataGridView1.Columns("D_Add").HeaderText = "संपूर्ण पत्ता "
        DataGridView1.Columns("Jurisdiction").HeaderText = "न्याय अधिकार क्षेत्र  "
        DataGridView1.Columns("Dist").HeaderText = "जिल्हा  "
        DataGridView1.Columns("MobNo").HeaderText = "Mobile No.  "
        DataGridView1.Columns("GST_no").HeaderText = "GST No."
        DataGridView1.Columns("Dealer_Name").Width = 240
        DataGridView1.Columns("D_Add").Width = 230
    End Sub

    Sub disableUser()
        ' Dealer code is not touched here; ShowUserInfo decides whether it stays editable.
        tbUsername.Enabled = False
        tbUseradd.Enabled = False
        tbPassword.Enabled = False
        tbUsermob.Enabled = False
        btn_SaveOwner.Enabled = False
    End Sub

    Sub enableUser()
        tbUsername.Enabled = True
        tbUseradd.Enabled = True
        tbPassword.Enabled = True
        tbUsermob.Enabled = True
        ' Save stays disabled here, so btn_EditUser_Click enables it separately after calling
        ' this.
        btn_EditUser.Enabled = False
        btn_SaveOwner.Enabled = False
    End Sub

    Sub ShowUserInfo()
        ' Any failing line is skipped and the next one runs. A DBNull field that cannot convert to
        ' text therefore leaves that box with its previous content instead of stopping the load.
        On Error Resume Next
        If n >= 0 Then
            With ds.Tables("User_M").Rows(0)
                tbUsername.Text = .Item("UserName")
                tbPassword.Text = .Item("Pswd")
                tbDealercode.Text = .Item("Dealer_Code")
                tbUseradd.Text = .Item("Address")
                tbUsermob.Text = .Item("MobileNo")
                lblHelpNo.Text = .Item("Helpno")
            End With
            ' An empty help number means registration is not finished. The dealer-code box, the
            ' lookup button and the owner save button are opened so the code can be verified;
            ' otherwise the code is locked.
            If lblHelpNo.Text = "" Then
                tbDealercode.Enabled = True
                Btn_DealerCd.Visible = True
                btn_SaveOwner.Visible = True
                btn_SaveOwner.Enabled = True
            Else
                tbDealercode.Enabled = False
                Btn_DealerCd.Visible = False
            End If
        End If
    End Sub

    Private Sub btn_EditUser_Click(sender As Object, e As EventArgs) Handles btn_EditUser.Click
        ' Dealer entry is blocked while the owner record is being edited, and btn_SaveOwner_Click
        ' enables it again after a successful save.
        btn_AddNewDealer.Enabled = False
        enableUser()
        tbUsername.Focus()
        btn_EditUser.Visible = False
        btn_SaveOwner.Visible = True
        btn_SaveOwner.Enabled = True
    End Sub

    Private Sub frm_Registration_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' State is compared as a number, so any state other than Closed (0) counts as true and
        ' closes the shared connection.
        If con.State Then con.Close()
        ' With no help number, End stops the whole application, not only this form.
        If Trim(lblHelpNo.Text) = "" Then End
    End Sub

    Private Sub btn_AddNewDealer_Click(sender As Object, e As EventArgs) Handles btn_AddNewDealer.Click
        ' Panel2 is moved to the top and cleared, and the logo is removed, so a new dealer starts
        ' empty in add mode.
        Panel2.Top = 0
        Panel2.Visible = True
        useractivity = "A"
        btn_AddNewDealer.Enabled = False
        cleardealerText()
        PicLogo.Image = Nothing
        txtDealer.Focus()
    End Sub

    Private Sub btn_SaveDealer_Click(sender As Object, e As EventArgs) Handles btn_SaveDealer.Click
        saveDealer()
        If savedealerflag = True Then
            Panel2.Visible = False
            Panel1.Visible = True
            useractivity = ""
            btn_AddNewDealer.Enabled = True
        End If
    End Sub

    Sub saveDealer()
        ' Reset first, so an early exit on failed validation leaves the flag False.
        savedealerflag = False
        Dim ddealer As DataRow
        txtDealer.Text = Trim(txtDealer.Text)
        ' Minimum lengths after trimming: name at least 6 characters, address 2, district 1,
        ' jurisdiction 2, mobile 10, owner 4, GST 15. For example, a 15-character GST number
        ' passes and a 14-character one is rejected.
        If Trim(txtDealer.Text).Length <= 5 _
            Or Trim(txtDAdd.Text).Length <= 1 _
            Or Trim(txtDist.Text).Length < 1 _
            Or Trim(txtJuris.Text).Length <= 1 _
            Or Trim(txtMobile.Text).Length <= 9 _
            Or Trim(txtProp.Text).Length <= 3 _
            Or Trim(txtGst.Text).Length <= 14 Then
            MessageBox.Show("Error: डिलरची माहिती अपूर्ण आहे. किंवा चुकीची आहे.", Me.Text)
            Exit Sub
        End If
        Dim cmdbuilder As New OleDbCommandBuilder
        cmdbuilder.DataAdapter = Adptr_Irrigation2
        ' Callers must have set useractivity to "A" or "E"; these two branches are the only places
        ' ddealer gets a row.
        If useractivity = "A" Then
            ddealer = ds2.Tables("Dealer_Mast").NewRow
        End If
        If useractivity = "E" Then
            Dim cell0item As String = DataGridView1.CurrentRow.Cells(0).Value.ToString
            ' The grid's first cell of the current row is matched against Dealer_Name. Single
            ' quotes are doubled for DataTable.Select filter syntax, so A'B becomes 'A''B'. Only
            ' the first match is used.
            ddealer = ds2.Tables("Dealer_Mast").Select("Dealer_Name = '" & cell0item.Replace("'", "''") & "'")(0)
        End If

        With ddealer
            ' Values go straight into the row held in ds2, so in edit mode the in-memory row
            ' changes before the database update is attempted.
            .Item("Dealer_Name") = txtDealer.Text
            .Item("D_Add") = txtDAdd.Text
            .Item("Jurisdiction") = txtJuris.Text
            .Item("upvibhagiyaAdhi") = txtUpvibhagiya.Text
            .Item("Dist") = txtDist.Text
            .Item("MobNo") = txtMobile.Text
            .Item("GST_no") = txtGst.Text
            .Item("BankName") = txtBankname.Text
            .Item("Account_Name") = txtAcname.Text
            .Item("Account_Number") = txtAcnum.Text
            .Item("IFSC_Code") = txtIfsc.Text
            .Item("scheme") = txtYojna.Text
            .Item("OwnerName") = txtProp.Text
            If CheckComposition.Checked Then
                .Item("Composition") = True
            Else
                .Item("Composition") = False
            End If
            If CheckPrinthead.Checked Then
                .Item("PrintLabel") = True
            Else
                .Item("PrintLabel") = False
            End If
            If CheckHsn.Checked Then
                .Item("HSNCode") = True
            Else
                .Item("HSNCode") = False
            End If
            If CheckSms.Checked Then
                .Item("DefaultSMSoff") = True
            Else
                .Item("DefaultSMSoff") = False
            End If
            .Item("mac_add") = GetMACAddress()
            ' Records the folder under which the logo folder is created.
            .Item("folder_loc") = appPath
        End With
        ' Save PicLogo
        Try
            ' The logo folder is named after the dealer name as typed. A renamed dealer therefore
            ' gets a new folder, and ShowDealer looks only under the current name.
            Dim folderPath As String = appPath & "\" & txtDealer.Text
            If Not Directory.Exists(folderPath) Then
                Directory.CreateDirectory(folderPath)
            End If
            Dim savePath As String = appPath & "\" & txtDealer.Text & "\logo.jpg"
            If File.Exists(savePath) Then
                File.Delete(savePath)
            End If
            ' The PictureBox is rendered at its own size, so the saved JPEG is what the control
            ' displays, not the file originally chosen. The old file is deleted first so Save can
            ' overwrite it. A failure here only shows a message, and the database save below still
            ' runs.
            Using bmp As New Bitmap(PicLogo.Width, PicLogo.Height)
                PicLogo.DrawToBitmap(bmp, New Rectangle(0, 0, PicLogo.Width, PicLogo.Height))
                bmp.Save(savePath, System.Drawing.Imaging.ImageFormat.Jpeg)
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Logo Save")
        End Try
        'Save Data matter
        Try
            If useractivity = "A" Then
                ' A new row must be attached to the table before Update, or the adapter sees no
                ' pending insert. In edit mode the row is already in the table and marked
                ' Modified.
                ds2.Tables("Dealer_Mast").Rows.Add(ddealer)
                Adptr_Irrigation2.InsertCommand = cmdbuilder.GetInsertCommand
            End If
            If useractivity = "E" Then
                If Not (DataGridView1.CurrentRow Is Nothing) Then
                    Adptr_Irrigation2.UpdateCommand = cmdbuilder.GetUpdateCommand
                Else
                    MessageBox.Show("No Dealer selected")
                End If
            End If
            con.Open()
            ' Update sends every pending change in Dealer_Mast, not only this dealer's row.
            Adptr_Irrigation2.Update(ds2, "Dealer_Mast")
            btn_AddNewDealer.Enabled = True
            savedealerflag = True
        Catch ex As System.Data.OleDb.OleDbException
            MessageBox.Show(ex.Message & ", Table:" & "Dealer_Mast" & ", Source:" & ex.Errors.ToString)
            ' A failed insert is taken out of ds2 so the grid does not list a dealer that was
            ' never stored. Only OleDbException is caught here.
            If useractivity = "A" AndAlso ddealer.RowState = DataRowState.Added Then
                ds2.Tables("Dealer_Mast").Rows.Remove(ddealer)
            End If
        End Try
        con.Close()
    End Sub

    Private Sub btn_ShowDealerDetails_Click(sender As Object, e As EventArgs) Handles btn_ShowDealerDetails.Click
        ShowDealer()
    End Sub
    Sub ShowDealer()
        ' Errors such as no current grid row or DBNull fields skip the failing line and let the
        ' rest of the panel load.
        On Error Resume Next
        Dim cell0item As String
        savedealerflag = False
        Panel1.Visible = False
        Panel2.Top = 0
        Panel2.Visible = True
        ' Entering edit mode here is what lets saveDealer later look up the same row by the grid's
        ' current cell.
        useractivity = "E"
        btn_AddNewDealer.Enabled = False
        cell0item = DataGridView1.CurrentRow.Cells(0).Value.ToString
        Dim ddealer As DataRow = ds2.Tables("Dealer_Mast").Select("Dealer_Name = '" & cell0item.Replace("'", "''") & "'")(0)
        cleardealerText()
        With ddealer
            txtDealer.Text = .Item("Dealer_Name")
            txtDAdd.Text = .Item("D_Add")
            txtJuris.Text = .Item("Jurisdiction")
            txtUpvibhagiya.Text = .Item("upvibhagiyaAdhi")
            txtDist.Text = .Item("Dist")
            txtMobile.Text = .Item("MobNo")
            txtGst.Text = .Item("GST_no")
            txtBankname.Text = .Item("BankName")
            txtAcname.Text = .Item("Account_Name")
            txtAcnum.Text = .Item("Account_Number")
            txtIfsc.Text = .Item("IFSC_Code")
            txtYojna.Text = .Item("scheme")
            txtProp.Text = .Item("OwnerName")

            If .Item("PrintLabel") = True Then CheckPrinthead.Checked = True Else CheckPrinthead.Checked = False
            If .Item("Composition") = True Then CheckComposition.Checked = True Else CheckComposition.Checked = False
            If .Item("HSNCode") = True Then CheckHsn.Checked = True Else CheckHsn.Checked = False
            ' Composition, print label and HSN are compared with True, while the SMS flag is
            ' compared with the number 1.
            If .Item("DefaultSMSoff") = 1 Then CheckSms.Checked = True Else CheckSms.Checked = False

            ' calcRegNo is built from the fields just loaded. If the stored Reg_No differs, the
            ' first tab is selected; if it matches, the second tab is shown.
            If .Item("Reg_No") <> calcRegNo() Then
                TabControl1.SelectedIndex = 0
            Else
                TabControl1.SelectedIndex = 1
            End If
        End With
        'Read data of PicLogo
        Dim imageFilePath As String = appPath & "\" & txtDealer.Text & "\logo.jpg"
        If File.Exists(imageFilePath) = True Then
            ' The bytes are read into memory and copied into a new Bitmap. Image.FromStream needs
            ' its stream for the image's lifetime, and the copy lets both be disposed without
            ' keeping logo.jpg locked, so saveDealer can delete and rewrite it.
            Using ms As New MemoryStream(File.ReadAllBytes(imageFilePath))
                Using myImage As Image = Image.FromStream(ms)
                    PicLogo.Image = New Bitmap(myImage)
                End Using
            End Using
        Else
            PicLogo.Image = Nothing
        End If
        Call showpaymentstatus()
    End Sub
    Private Sub showpaymentstatus()
        ' Clear empties the rows but keeps the "payment" table, so Fill reloads only this dealer's
        ' payments.
        ds3.Clear()
        con.Open()
        Dim scmd As New OleDbCommand()
        scmd.Connection = con
        scmd.CommandText = "Select * from Payment_Mast where Dealer_Name=?"
        ' OLE DB parameters are positional: the value binds to the single ? by order, and the name
        ' is ignored.
        scmd.Parameters.AddWithValue("Dealer_Name", txtDealer.Text)
        Adptr_Irrigation3.SelectCommand = scmd
        Adptr_Irrigation3.Fill(ds3, "payment")
        con.Close()
        If ds3.Tables("payment").Rows.Count > 0 Then
            ' With payments already present, GroupBox1 is disabled and the grid is shown; with
            ' none, GroupBox1 stays usable.
            GroupBox1.Enabled = False
            ' Resetting DataSource to Nothing first makes the grid rebuild its columns, so the
            ' visibility loop and header lookups act on fresh columns.
            DataGridView2.DataSource = Nothing
            DataGridView2.DataSource = ds3.Tables("payment")
            For Each column As DataGridViewColumn In DataGridView2.Columns
                If column.Name = "Dealer_Name" Or column.Name = "Sr_No" Then
                    column.Visible = False
                Else
                    column.Visible = True
                End If
            Next
            DataGridView2.Columns("pDate").HeaderText = "दिनांक"
            DataGridView2.Columns("amount").HeaderText = "रक्कम"
            DataGridView2.Columns("mahadbt").HeaderText = "महा dbt"
            DataGridView2.Columns("pokra").HeaderText = "पोकरा"
            DataGridView2.Columns("pfor").HeaderText = "तपशील"
            DataGridView2.Columns("orderId").HeaderText = "Order Id/ MRN No."
        Else
            GroupBox1.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Concatenates the character codes of the first two characters of five fields in a fixed
    ''' order. For example, a dealer name starting "Ra" contributes "82" then "97", giving "8297"
    ''' before the address codes. Each field needs at least two characters, or Substring throws.
    ''' rcode starts as Nothing, which &amp;= treats as an empty string.
    ''' </summary>
    Function calcRegNo() As String
        Dim code As String
        Dim rcode As String
        code = Asc(txtDealer.Text.Substring(0, 1))
        rcode &= code
        code = Asc(txtDealer.Text.Substring(1, 1))
        rcode &= code
        code = Asc(txtDAdd.Text.Substring(0, 1))
        rcode &= code
        code = Asc(txtDAdd.Text.Substring(1, 1))
        rcode &= code
        code = Asc(txtMobile.Text.Substring(0, 1))
        rcode &= code
        code = Asc(txtMobile.Text.Substring(1, 1))
        rcode &= code
        code = Asc(txtJuris.Text.Substring(0, 1))
        rcode &= code
        code = Asc(txtJuris.Text.Substring(1, 1))
        rcode &= code
        code = Asc(txtDist.Text.Substring(0, 1))
        rcode &= code
        code = Asc(txtDist.Text.Substring(1, 1))
        rcode &= code
        Return rcode
    End Function
    Sub cleardealerText()
        Dim c As Control = GetNextControl(Me, True)
        ' Only text boxes placed directly in Panel2 are cleared; boxes inside nested containers
        ' keep their text.
        For Each txt As TextBox In Panel2.Controls.OfType(Of TextBox)()
            c = txt
            c.Text = ""
        Next
        CheckPrinthead.Checked = False
        CheckComposition.Checked = False
        CheckHsn.Checked = False
        CheckSms.Checked = False
        Panel5.Enabled = True
    End Sub

    Private Sub btn_browseLogo_Click(sender As Object, e As EventArgs) Handles btn_browseLogo.Click
        Dim oFile As OpenFileDialog = New OpenFileDialog
        oFile.Filter = "Image Files (*.bmp;*.jpg;*.jpeg,*.png)|*.bmp;*.jpg;*.jpeg;*.png"
        If oFile.ShowDialog() = DialogResult.OK Then
            ' The image is copied into a new Bitmap so the chosen file is not left locked once the
            ' stream is disposed.
            Using ms As New MemoryStream(File.ReadAllBytes(oFile.FileName)), myImage As Image = Image.FromStream(ms)
                PicLogo.Image = New Bitmap(myImage)
            End Using
        End If
    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ShowDealer()
        End If
    End Sub

    Private Sub DataGridView1_DoubleClick(sender As Object, e As EventArgs) Handles DataGridView1.DoubleClick
        ShowDealer()
    End Sub
    Function checkInternetConnection() As Boolean
        ' If Send throws, reply stays Nothing and the Return line fails too. Resume Next skips it,
        ' so the function returns the Boolean default, False.
        On Error Resume Next
        Dim ping As New Ping()
        Dim host As String = "203.0.113.15"
        Dim reply As PingReply = ping.Send(host)
        Return reply.Status = IPStatus.Success
    End Function

    Private Sub Btn_DealerCd_Click(sender As Object, e As EventArgs) Handles Btn_DealerCd.Click
        If checkInternetConnection() = False Then
            MessageBox.Show("No Internet Connection or Server is down")
            Exit Sub
        End If

        ' Posts the dealer code as a form field and puts the raw reply into lblHelpNo. Only the
        ' exact text "Invalid Code" counts as failure; any other reply is accepted as the help
        ' number.
        Dim client As New System.Net.WebClient
        client.Headers("Content-Type") = "application/x-www-form-urlencoded"
        Dim posdata As String = "dcode=" & tbDealercode.Text
        Dim resp As String = client.UploadString("http://dealers.example/database/getdealermob.php", "POST", posdata)
        lblHelpNo.Text = resp
        If resp = "Invalid Code" Then
            tbDealercode.Enabled = True
            Btn_DealerCd.Enabled = True
        Else
            tbDealercode.Enabled = False
            Btn_DealerCd.Enabled = False
            ' Triggers the owner save with the new help number. PerformClick fires only when
            ' btn_SaveOwner is enabled and visible, which ShowUserInfo arranges when no help
            ' number is stored.
            btn_SaveOwner.PerformClick()
        End If
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Panel6 is shown whether or not saveDealer succeeded; savedealerflag is not checked here.
        saveDealer()
        Panel6.Visible = True
    End Sub


    Private Sub Btn_ChkCustId_Click(sender As Object, e As EventArgs) Handles Btn_ChkCustId.Click
        ' All three inputs and a successful ping are required before the lookup request is sent.
        If Trim(Txt_CustId.Text) = "" Or Trim(Txt_Password.Text) = "" Or Trim(Txt_Mrn.Text) = "" Then
            MessageBox.Show("Incomplete Data to check")
            Exit Sub
        End If
        If checkInternetConnection() = False Then
            MessageBox.Show("No Internet Connection or Server is down")
            Exit Sub
        End If
        Try
            Dim customerId As String = Txt_CustId.Text
            Dim pswd As String = Txt_Password.Text
            Dim mrnNo As String = Txt_Mrn.Text

            ' Create a WebRequest to the PHP script
            Dim request As HttpWebRequest = WebRequest.Create($"https://registration.example/checkreginfo2.php?custid={customerId}&pswd={pswd}&mrn={mrnNo}")
            request.Method = "GET"

            ' Get the response from the PHP script
            Dim response As HttpWebResponse = request.GetResponse()
            Dim responseStream As Stream = response.GetResponseStream()
            Dim reader As New StreamReader(responseStream)
            Dim responseText As String = reader.ReadToEnd()
            reader.Close()
            responseStream.Close()
            response.Close()

            ' The reply is checked for the two error markers before it is treated as data.
            If responseText.Contains("ErrorCust") Then
                MessageBox.Show("Can't Find Customer Record. Try Again")
                Exit Sub
            End If

            If responseText.Contains("ErrorMrn") Then
                MessageBox.Show("Can't Find MRN Record. Try Again")
                Exit Sub
            End If


            ' Parse the response to get Customer Name and MRN Amount
            Dim parts() As String = responseText.Split("|"c)
            Label22.Text = parts(0)
            Label23.Text = parts(1)

            ' Locking the check inputs and enabling conversion keeps the conversion tied to the
            ' customer and MRN that were just verified.
            GroupBox2.Enabled = False
            Btn_StartConversion.Enabled = True

        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try

    End Sub

    Private Sub Btn_StartConversion_Click(sender As Object, e As EventArgs) Handles Btn_StartConversion.Click
        Try
            Dim rCustId As String = Txt_CustId.Text
            Dim rMrn As String = Txt_Mrn.Text
            Dim rDealerCode As String = tbDealercode.Text
            Dim rGst As String = txtGst.Text
            Dim rMobile As String = txtMobile.Text
            Dim rDealer As String = txtDealer.Text

            ' These checks only show a message; the request below is still sent with the empty
            ' value.
            If Trim(rCustId) = "" Then
                MessageBox.Show("Invalid customer Id")
            End If
            If Trim(rMrn) = "" Then
                MessageBox.Show("Invalid mrn")
            End If
            If Trim(rDealerCode) = "" Then
                MessageBox.Show("Invalid dealer code")
            End If
            If Trim(rGst) = "" Then
                MessageBox.Show("Invalid gstn Number")
            End If
            If Trim(rMobile) = "" Then
                MessageBox.Show("Invalid mobile no")
            End If
            If Trim(rDealer) = "" Then
                MessageBox.Show("Invalid dealer")
            End If

            ' Sets TLS 1.2 for every later request in the process, not only this one.
            System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
            Dim request As HttpWebRequest = WebRequest.Create($"https://registration.example/Fetchreginfo2.php?custid={rCustId}&mrn={rMrn}&dealercode={rDealerCode}&gstnNumber={rGst}&mobileno={rMobile}&Dealer={rDealer}")
            request.Method = "GET"

            Dim response As HttpWebResponse = request.GetResponse()
            Dim responseStream As Stream = response.GetResponseStream()
            Dim reader As New StreamReader(responseStream)
            Dim responseText As String = reader.ReadToEnd()
            reader.Close()
            responseStream.Close()
            response.Close()

            'Write data to payment table
            Dim pRecords() As String = responseText.Split("*"c)
            For Each Str As String In pRecords
                If Str = "" Then Exit For
                Dim Str_data() As String = Str.Split("|"c)
                ' Insert data into the database
                con.Open()
                ' The parameters below must be added in the same order as the column list, because
                ' the ? placeholders bind by position.
                Dim scmd As New OleDbCommand("INSERT INTO Payment_Mast (Dealer_Name, pDate, amount, mahadbt, pokra, pfor, orderId, reg_no) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", con)
                scmd.Parameters.AddWithValue("Dealer_Name", txtDealer.Text)
                scmd.Parameters.AddWithValue("pDate", Str_data(2))
                scmd.Parameters.AddWithValue("amount", Str_data(3))
                ' The exact longer payee name marks pokra, while any other text containing the
                ' shorter prefix marks mahadbt. The exact match is tested first because the longer
                ' name also contains the prefix.
                If Trim(Str_data(4)) = "Peldenia Irrigation GK" Then
                    scmd.Parameters.AddWithValue("mahadbt", False)
                    scmd.Parameters.AddWithValue("pokra", True)
                ElseIf Trim(Str_data(4)).ToString.Contains("Peldenia Irrigation") Then
                    scmd.Parameters.AddWithValue("mahadbt", True)
                    scmd.Parameters.AddWithValue("pokra", False)
                End If
                If Str_data(0) = "Reg" Then
                    scmd.Parameters.AddWithValue("pfor", "One Time Registration")
                ElseIf Str_data(0) = "Amc" Then
                    scmd.Parameters.AddWithValue("pfor", "AMC Renewal")
                End If
                ' A registration record stores "Reg, New MRN: " plus the entered MRN; any other
                ' type stores field 0 as is, such as "Amc".
                If Str_data(0) = "Reg" Then
                    scmd.Parameters.AddWithValue("orderId", Str_data(0) & ", New MRN: " & Txt_Mrn.Text)
                Else
                    scmd.Parameters.AddWithValue("orderId", Str_data(0))
                End If
                scmd.Parameters.AddWithValue("reg_no", Txt_CustId.Text)

                scmd.ExecuteNonQuery()
                con.Close()
            Next
            Btn_StartConversion.Enabled = False
            MessageBox.Show("Congratulations! Dealer registration converted successfully!", Me.Text)
            Call showpaymentstatus()
        Catch ex As Exception
            ' On any error the button is disabled and the shared connection is closed, so it is
            ' not left open after an interrupted loop.
            Btn_StartConversion.Enabled = False
            MessageBox.Show("Error: " & ex.Message, Me.Text)
            con.Close()
        End Try

    End Sub

End Class
